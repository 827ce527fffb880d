' Runs the weighing station of a production monitor form and its I/O module setup. A one-shot
' TimerWaage triggers a scale query, Waage_abfragen parses each reply, stores weights through
' table adapters, shows a pass or fail dialog via Warnung_erstellen, and can set digital output 7
' once enough parts have been weighed. Form fields such as Waagebelegt, Wiegenaktiv,
' Teilgewechselt, Zaehler_Waage and the TimerWaage interval carry the weighing state from one tick
' to the next. Modul_bestimmen opens the Eingangsmodul and Ausgangsmodul handles that this path
' relies on. The other handlers book disruptions and reject parts with server time, open the
' remark form, and switch chart and timer flags.
Partial Public Class Monitor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills and shows the weighing dialog, then greys out and disables the scale button until
    ''' Waage_abfragen gets a usable reply again. The range shown is Soll ± Toleranz: Soll 50 and
    ''' Toleranz 2 display "Soll: 48 - 52".
    ''' </summary>
    Private Sub Warnung_erstellen(ByVal Soll As Decimal, ByVal IST As Decimal, ByVal Toleranz As Decimal, ByVal OK As Boolean, ByVal Zusatz As String)
        WaageWarnung.lblMessungen.Text = Zusatz
        If My.Settings.Waage_log = True Then log_Waage("Ergebnis vom Wiegen: " & IST & " Freigabe: " & OK)
        If OK = False Then
            ' A failed weight keeps the dialog open until the operator confirms with the visible
            ' OK button.
            WaageWarnung.lblWarnung.Text = "Gewicht außerhalb der Toleranz!" & vbNewLine & "Soll: " & Soll - Toleranz & " - " & Soll + Toleranz & "   IST: " & IST
            WaageWarnung.BackColor = Color.Crimson
            WaageWarnung.btnOK.Visible = True
        Else
            WaageWarnung.lblWarnung.Text = "Gewicht ist OK!" & vbNewLine & "Soll: " & Soll - Toleranz & " - " & Soll + Toleranz & "   IST: " & IST
            WaageWarnung.BackColor = Color.MediumSeaGreen
            ' A passing weight needs no confirmation: the dialog closes itself after 3000 ms.
            WaageWarnung.TimerSchließen.Interval = 3000
            WaageWarnung.TimerSchließen.Enabled = True
            ' Without an input module the dialog is shown at a fixed 825×400.
            If Eingangsmodul = 0 Then WaageWarnung.Size = New Size(825, 400)
            WaageWarnung.btnOK.Visible = False
        End If
        WaageWarnung.Show()
        ' The button stays disabled until Waage_abfragen receives a reply that is not "nix".
        btnwaage.Enabled = False
        btnwaage.BackgroundImage = My.Resources.Symbol_Waage_grau
    End Sub

    ''' <summary>
    ''' Handles one scale reply as a small state machine. While nothing is on the scale, a stable
    ''' reading within tolerance marks the scale occupied. While occupied, it watches for the part
    ''' to be removed. Every exit that should keep polling re-enables TimerWaage, because the tick
    ''' handler switched it off.
    ''' </summary>
    Private Sub Waage_abfragen()
        Dim Antwort As String = ""
        Dim messung As String = ""

        ' "nix" means no reply: nothing changes, and Timer_Timeout keeps running so it can report
        ' the silence.
        Antwort = Waage_Antwort_empfangen()
        If Antwort <> "nix" Then
            Timer_Timeout.Enabled = False
            btnwaage.Enabled = True
            btnwaage.BackgroundImage = My.Resources.Symbol_Waage_grün

            ' Replies of 30 characters or fewer are logged as errors and not parsed. Polling
            ' restarts here only while Wiegenaktiv is set.
            If Antwort = "" Or Antwort.Length <= 30 Then
                log_schreiben("Antwort von Waage: " & Antwort, TraceEventType.[Error])
                If Wiegenaktiv = True Then TimerWaage.Enabled = True
                Exit Sub
            Else
                ' From here on the reply is at least 31 characters, so Substring(23, 8) for the
                ' weight and Substring(3, 1) for the flag cannot run past its end.
                Waage_verbunden()
                If Waagebelegt = True Then
                    ' The weight is read from characters 23–30, with "." replaced by "," before
                    ' CDec parses it. The part counts as removed once the reading drops 2 below
                    ' the lower limit. With Soll 50 and Toleranz 2, that means below 46.
                    If CDec(Replace((Antwort.Substring(23, 8)), ".", ",")) < (GewichtSoll - Toleranz - 2) Then
                        TimerWaage.Enabled = False
                        Waagebelegt = False
                        WaageWarnung.Close()
                        TimerWaage.Interval = My.Settings.Timer_Waage
                        ' Without an input module, removal only resets the state and resumes
                        ' normal polling. Counting and the press output are skipped.
                        If Eingangsmodul = 0 Then
                            TimerWaage.Enabled = True
                            Exit Sub
                        End If
                        ' With an input module, polling is not restarted here. Wiegenaktiv is
                        ' cleared, so weighing must be started again elsewhere.
                        Teilgewechselt = True
                        Wiegenaktiv = False
                        TimerWaage.Interval = My.Settings.Timer_Waage

                        ' Only when the count reaches StueckvonWaage is output 7 set and the
                        ' counter reset. Below that, the method just ends.
                        If Zaehler_Waage >= StueckvonWaage Then

                            Try
                                DELib.DapiDOSet1(Ausgangsmodul, 7, 1)
                                pbpresse.Image = My.Resources.pressegruen
                                If My.Settings.Waage_log = True Then log_Waage("Presse wird freigegeben")
                            Catch
                                ' ModulOK makes the "module not found" box appear only once per
                                ' failure. AnzeigeBox stops message boxes from stacking.
                                If ModulOK = True Then
                                    ModulOK = False
                                    If AnzeigeBox = False Then
                                        AnzeigeBox = True
                                        MsgBox("Modul wurde nicht gefunden!", , "Achtung")
                                        AnzeigeBox = False
                                    End If
                                End If

                            End Try
                            Zaehler_Waage = 0

                            Exit Sub
                        End If
                    Else
                        ' The part is still on the scale, so the next check follows after 100 ms.
                        TimerWaage.Enabled = False
                        TimerWaage.Interval = 100
                        TimerWaage.Enabled = True
                        Exit Sub
                    End If
                Else
                    ' A reading under 10, or a 1 at character 3, is not evaluated. Polling
                    ' continues at the configured interval.
                    If CDec(Replace((Antwort.Substring(23, 8)), ".", ",")) < 10 Or CDec(Antwort.Substring(3, 1)) = 1 Then
                        TimerWaage.Enabled = False
                        TimerWaage.Interval = My.Settings.Timer_Waage
                        TimerWaage.Enabled = True
                        Exit Sub
                    Else
                        ' Server time is used for the day offset. If the server cannot be reached,
                        ' the method exits without re-enabling TimerWaage.
                        Dim Zeit As Date
                        Try
                            Zeit = DatumZeitTableAdapter.GetDatumZeit()
                        Catch ex As Exception
                            log_schreiben(ex.Message, TraceEventType.[Error])
                            MsgBox("Verbindung zum Server ist fehlgeschlagen!", , "Achtung")
                            Exit Sub
                        End Try

                        ' Out of tolerance means below Soll − Toleranz or above Soll + Toleranz,
                        ' so both limits themselves pass. A failing weight is stored and shown,
                        ' but polling is not restarted here.
                        If (CDec(Replace((Antwort.Substring(23, 8)), ".", ",")) < (GewichtSoll - Toleranz) Or CDec(Replace((Antwort.Substring(23, 8)), ".", ",")) > (GewichtSoll + Toleranz)) Then
                            If Eingangsmodul > 0 Then messung = "Messung: " & Zaehler_Waage.ToString & "/" & StueckvonWaage.ToString
                            ' The last argument is the number of day boundaries between StartTag
                            ' and the server date.
                            Waage_HistorieTableAdapter.InsertGewicht(TeamID, Schichtaktuell, Replace((Antwort.Substring(23, 8)), ".", ","), GewichtSoll, WerkstaufWaage, DateDiff("d", StartTag, Zeit.Date))
                            Warnung_erstellen(GewichtSoll, Replace((Antwort.Substring(23, 8)), ".", ","), Toleranz, False, messung)
                            Exit Sub
                        Else
                            ' A passing weight marks the scale occupied and switches to 100 ms
                            ' polling, so the removal check in the branch above takes over.
                            SignalWaage = True
                            TimerWaage.Enabled = False
                            Waagebelegt = True
                            Teilgewechselt = False
                            TimerWaage.Interval = 100
                            TimerWaage.Enabled = True
                            ' The count is only kept with an input module. For example, with
                            ' StueckvonWaage 3, the third good part adds the note that the press
                            ' will be released after the part change.
                            If Eingangsmodul > 0 Then
                                Zaehler_Waage += 1
                                messung = "Messung: " & Zaehler_Waage.ToString & "/" & StueckvonWaage.ToString
                            End If
                            If Zaehler_Waage >= StueckvonWaage Then messung = messung & " Presse wird nach Werkstückwechsel freigegeben"
                            Waage_HistorieTableAdapter.InsertGewicht(TeamID, Schichtaktuell, Replace((Antwort.Substring(23, 8)), ".", ","), GewichtSoll, WerkstaufWaage, DateDiff("d", StartTag, Zeit.Date))

                            Warnung_erstellen(GewichtSoll, Replace((Antwort.Substring(23, 8)), ".", ","), Toleranz, True, messung)

                            Exit Sub
                        End If
                    End If
                End If


            End If
        End If
    End Sub

    ''' <summary>
    ''' The timer works as one-shot: it is stopped before each query, and only the paths in
    ''' Waage_abfragen that re-enable it continue polling.
    ''' </summary>
    Public Sub TimerWaage_Tick(sender As Object, e As EventArgs) Handles TimerWaage.Tick
        TimerWaage.Enabled = False
        Waage_Befehl_senden(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Books a disruption for the time since the last cycle, then starts a new interval from now.
    ''' </summary>
    Private Sub btnStoerneu_Click(sender As Object, e As EventArgs) Handles btnStoerneu.Click
        Dim Zeit As Date
        ' The status type is the list position plus one: the first entry gives 1.
        Dim Art As Byte = cbStoertyp.SelectedIndex + 1
        Dim GrundT As String = cbStoergrund.Text
        Dim GrundZ As Date
        Dim DauerZ As Decimal

        Try
            Zeit = DatumZeitTableAdapter.GetDatumZeit()
        Catch ex As Exception
            log_schreiben(ex.Message, TraceEventType.[Error])
            MsgBox("Verbindung zum Server ist fehlgeschlagen!", , "Achtung")
            Exit Sub
        End Try


        GrundZ = Now
        Takteauslassen = My.Settings.Takte_auslassen
        ' The duration uses the local clock and letzterTakt, while the day offset below uses
        ' server time.
        DauerZ = GrundZ.Subtract(letzterTakt).TotalSeconds

        ' Choosing the "no production" reason, when enabled in settings, books type 11 with zero
        ' duration and a blank reason instead.
        If cbStoergrund.Text = My.Resources.ProjektStrings.keineProdStr And My.Settings.keineProd = True Then
            Art = 11
            DauerZ = 0
            GrundT = " "
        End If
        NG_HistorieTableAdapter.InsertStatus(TeamID, produktiv, Art, DauerZ, GrundT, lblSchicht.Text, MA_Anzahl, DateDiff("d", StartTag, Zeit.Date), ProdModi, 0, Werkstueckaktuell)

        'Zaehler für Anzeige setzen
        lv_eintragen(DauerZ, 1)

        cbStoergrund.SelectedIndex = 0
        produktiv = False
        ' Resetting letzterTakt makes the next booked duration start at this moment.
        letzterTakt = GrundZ
        Tabelleaktualisieren()

    End Sub

    ''' <summary>
    ''' Opens the digital I/O module through DELib and sets Eingangsmodul, Ausgangsmodul and
    ''' ModulID, where a handle of 0 means not opened. An empty IP tries local module IDs in a fixed
    ''' order. "DELIB" tries a different list. Any other value is treated as a network address.
    ''' </summary>
    Private Sub Modul_bestimmen()
        Try

            Select Case IP
                Case ""
                    Eingangsmodul = DELib.DapiOpenModule(14, 0)
                    If Eingangsmodul > 0 Then
                        ModulID = 14
                        Ausgangsmodul = DELib.DapiOpenModule(14, 1)
                    End If
                    ' Each fallback runs only while Eingangsmodul is still 0. ModulID is assigned
                    ' before the outcome is known, so after a total failure it holds the last ID
                    ' tried until it is reset below.
                    If Eingangsmodul = 0 Then
                        Eingangsmodul = DELib.DapiOpenModule(15, 0)
                        ModulID = 15
                        Ausgangsmodul = Eingangsmodul
                    End If
                    If Eingangsmodul = 0 Then
                        Eingangsmodul = DELib.DapiOpenModule(41, 0)
                        ModulID = 41
                        Ausgangsmodul = Eingangsmodul
                    End If
                    If Eingangsmodul = 0 Then
                        ' Module 9 is paired with output channel 1 of module 14 as Ausgangsmodul.
                        Eingangsmodul = DELib.DapiOpenModule(9, 0)
                        ModulID = 9
                        Ausgangsmodul = DELib.DapiOpenModule(14, 1)
                    End If
                    If Eingangsmodul = 0 Then
                        Eingangsmodul = DELib.DapiOpenModule(39, 0)
                        ModulID = 39
                        Ausgangsmodul = DELib.DapiOpenModule(39, 1)
                    End If
                Case "DELIB"
                    Eingangsmodul = DELib.DapiOpenModule(27, 0)
                    If Eingangsmodul > 0 Then
                        ModulID = 27
                        Ausgangsmodul = DELib.DapiOpenModule(27, 1)
                    End If
                    If Eingangsmodul = 0 Then
                        Eingangsmodul = DELib.DapiOpenModule(22, 0)
                        ModulID = 22
                        Ausgangsmodul = Eingangsmodul
                    End If
                    If Eingangsmodul = 0 Then
                        Eingangsmodul = DELib.DapiOpenModule(41, 0)
                        ModulID = 41
                        Ausgangsmodul = Eingangsmodul
                    End If
                    If Eingangsmodul = 0 Then
                        Eingangsmodul = DELib.DapiOpenModule(39, 0)
                        ModulID = 39
                        Ausgangsmodul = DELib.DapiOpenModule(39, 1)
                    End If
                Case Else
                    Dim ModuleOptions As DELib.DAPI_OPENMODULEEX_STRUCT
                    ModuleOptions = New DELib.DAPI_OPENMODULEEX_STRUCT
                    ModuleOptions.address = IP
                    ' A network module uses port 9912 and a 3000 ms timeout. The wait cursor
                    ' covers the blocking open calls.
                    ModuleOptions.portno = 9912 'Standard Portnummer
                    ModuleOptions.timeout = 3000 ' Standard Timeout in ms
                    Me.Cursor = Cursors.WaitCursor
                    Eingangsmodul = DELib.DapiOpenModuleEx(27, 0, ModuleOptions, 0)
                    ModulID = 27
                    If Eingangsmodul = 0 Then
                        Eingangsmodul = DELib.DapiOpenModuleEx(39, 0, ModuleOptions, 0)
                        ModulID = 39
                    End If
                    If Eingangsmodul = 0 Then
                        Eingangsmodul = DELib.DapiOpenModuleEx(22, 0, ModuleOptions, 0)
                        ModulID = 22
                    End If
                    If Eingangsmodul = 0 Then
                        Eingangsmodul = DELib.DapiOpenModuleEx(41, 0, ModuleOptions, 0)
                        ModulID = 41
                    End If
                    ' Over the network, input and output share one handle.
                    Ausgangsmodul = Eingangsmodul
                    Me.Cursor = Cursors.Default
            End Select
        Catch
            Me.Cursor = Cursors.Default
            ' Exceptions from DELib only block the shift start when a production mode is set or an
            ' IP is configured. The condition amounts to ProdModi <> 0 Or IP <> "".
            If ProdModi <> 0 Or (ProdModi = 0 And IP <> "") Then
                MsgBox("Die nötigen Treiber für das Modul wurden nicht gefunden!", , "Achtung")
                btnSchichtStart.Enabled = False
                Exit Sub
            End If

        End Try
        If ProdModi <> 0 Or (ProdModi = 0 And IP <> "") Then
            If Eingangsmodul = 0 Then
                ModulID = 0
                TimerStatusAbfrage.Enabled = False
                ' ModulOK makes the warning appear only once per failure. It is also suppressed
                ' while EndeStartautom is set.
                If ModulOK = True Then
                    ModulOK = False
                    If AnzeigeBox = False And EndeStartautom = False Then
                        AnzeigeBox = True
                        MsgBox("Modul wurde nicht gefunden!", , "Achtung")
                        AnzeigeBox = False
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' One-shot delay before the scale connection is closed.
    ''' </summary>
    Private Sub Timer_Waageneu_Tick(sender As Object, e As EventArgs) Handles Timer_Waageneu.Tick
        Timer_Waageneu.Enabled = False
        Waage_trennen()
    End Sub

    Private Sub chbStueckanzeige_CheckedChanged(sender As Object, e As EventArgs) Handles chbStueckanzeige.CheckedChanged
        If chbStueckanzeige.Checked Then
            chMonitor.ChartAreas("ChartArea1").AxisY.Title = "Stück"
        Else
            chMonitor.ChartAreas("ChartArea1").AxisY.Title = "produktive Zeit [min]"
        End If
        ' Calls the chart timer's handler directly so the new axis title is drawn at once.
        TimerDiagrammzeichnen_Tick(Nothing, Nothing)

    End Sub

    ''' <summary>
    ''' Fires only if no reply other than "nix" arrived, since Waage_abfragen switches this timer
    ''' off on every such reply.
    ''' </summary>
    Private Sub Timer_Timeout_Tick(sender As Object, e As EventArgs) Handles Timer_Timeout.Tick
        Timer_Timeout.Enabled = False
        Dim infotext As String = "Daten können von der Waage nicht empfangen werden!"
        Info_Waage.Show()
        Info_Waage.lblInfo.Text = infotext
        log_schreiben("Timeout Waage - " & infotext, TraceEventType.Error)
    End Sub

    ''' <summary>
    ''' Books rejected parts as status type 6 with zero duration. The local Schlechtstueck total
    ''' only grows after the insert succeeds.
    ''' </summary>
    Sub Schlechtteile_buchen(ByVal Stueck As Decimal)
        Try
            Dim Zeit As Date
            Zeit = DatumZeitTableAdapter.GetDatumZeit()
            NG_HistorieTableAdapter.InsertStatus(TeamID, False, 6, 0, "", lblSchicht.Text, MA_Anzahl, DateDiff("d", StartTag, Zeit.Date), ProdModi, Stueck, Werkstueckaktuell)
            Schlechtstueck += CInt(Stueck)
            NG_Anzeige()
        Catch ex As Exception
            log_schreiben(ex.Message, TraceEventType.[Error])
            TimerStatusAbfrage.Enabled = False
            TimerTakt.Enabled = False
            TimerDiagrammzeichnen.Enabled = False
            Stoergrunderfassung.Close()
            MsgBox("Verbindung zum Server ist fehlgeschlagen!", , "Achtung")
            ' After a failed insert, only the status timer is switched back on. The cycle and
            ' chart timers stay stopped.
            TimerStatusAbfrage.Enabled = True
        End Try

    End Sub

    ''' <summary>
    ''' Each call points the shared default file writer at "Waage_log" in the startup folder and
    ''' flushes after every entry. The setting stays on the writer afterwards.
    ''' </summary>
    Sub log_Waage(Text As String)
        My.Application.Log.DefaultFileLogWriter.BaseFileName = IO.Path.Combine(Application.StartupPath, "Waage_log")
        My.Application.Log.DefaultFileLogWriter.AutoFlush = True
        My.Application.Log.WriteEntry(Now() & " " & Text)
    End Sub

    Private Sub btnTaktstart_Click(sender As Object, e As EventArgs) Handles btnTaktstart.Click
        Signalmanuell = True
    End Sub

    Private Sub Timer_Zusatzzeit_Tick(sender As Object, e As EventArgs) Handles Timer_Zusatzzeit.Tick
        Zusatzzeitaktiv = False
        Timer_Zusatzzeit.Enabled = False
    End Sub

    ''' <summary>
    ''' Prepares and opens the remark form using server time. If the server cannot be reached, the
    ''' form is not opened.
    ''' </summary>
    Private Sub btnBemerkung_Click(sender As Object, e As EventArgs) Handles btnBemerkung.Click
        Dim Zeit As Date
        Dim Result As Date?
        Try
            Result = DatumZeitTableAdapter.GetDatumZeit()
            Zeit = Result
        Catch ex As Exception
            log_schreiben(ex.Message, TraceEventType.[Error])
            MsgBox("Verbindung zum Server ist fehlgeschlagen!", , "Achtung")
            Exit Sub
        End Try

        For Each ZeileTeam As DataRow In NG_EinstellungenTableAdapter.GetData.Rows
            Bemerkung.cbTeamlesen.Items.Add(ZeileTeam("TeamName"))
            Bemerkung.cbTeamschreiben.Items.Add(ZeileTeam("TeamName"))
        Next

        ' The "from" date defaults to one month before the server's current date.
        Bemerkung.dtpvon.Value = Zeit.Date.AddMonths(-1)
        Bemerkung.cbTeamschreiben.Text = lblTeamName.Text
        Bemerkung.cbTeamlesen.Text = lblTeamName.Text

        Bemerkung.lblDatum.Text = lblDatum.Text
        Bemerkung.lblZeit.Text = Now.ToString("HH.mm") & " Uhr"
        Bemerkung.lblSchicht.Text = lblSchicht.Text
        ' The day offset since StartTag is passed as a Byte rendered as text.
        Bemerkung.lblTagwechsel.Text = CByte(DateDiff("d", StartTag, Zeit.Date)).ToString
        Bemerkung.lblTeamID.Text = TeamID.ToString
        Bemerkung.Show()
    End Sub

    ''' <summary>
    ''' Releases the designer components container before the base form is disposed. Finally makes
    ''' sure the base dispose runs even if that step throws.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
