' Polls a digital I/O module on a form timer, decides in each tick whether a production cycle
' happened, and books each qualifying cycle as a status row in the history table, stamped with the
' database server's time. Production mode ProdModi picks the input: in mode 0 the counters and the
' weighing and fallback channels are read, modes 1 and 4 read pulse counters, and mode 2 reads the
' input level. Mode 2 books a row when a phase turns from unproductive to productive and another
' when it turns back. The timer stops itself at the start of a tick and is re-enabled before each
' Exit Sub and at the end, so a tick that waits on a ping, a database call or a message box never
' runs twice at once. Shared fields carry state between ticks: ModulOK, AnzeigeBox, letzterTakt,
' letzteStoerung, produktiv, the pause flags and Takteauslassen.
Partial Public Class Monitor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each tick turns inputs into stk_takt (cycles) and stk_schlecht (scrap) and then runs one of
    ''' three paths. A cycle that counts books a row and restarts the countdown; in mode 2 the end
    ''' of a productive phase books a row; otherwise the polling interval drops to 100 ms.
    ''' </summary>
    Private Sub TimerStatusAbfrage_Tick(sender As Object, e As EventArgs) Handles TimerStatusAbfrage.Tick

        Dim Taktende As Date
        Dim stk_takt As Integer = 0
        Dim stk_schlecht As Integer = 0
        Dim Taktzeit, zusatzzeit As Decimal
        Dim Modi_Ursache As Byte = 0
        Dim Anmerkung As String = ""
        ' Starts as the pieces per cycle, is multiplied by the number of cycles when one is
        ' booked, and is set to 0 for the first cycle after a buffered pause or after a stop.
        Dim StückProdModi As Decimal = Stueck

        zusatzzeit = 0
        ' Stopped so that no second tick can start while this one runs; each early exit below must
        ' switch it on again.
        TimerStatusAbfrage.Enabled = False
        Select Case ProdModi

            Case 0 'Rüsten
                ' A one-shot flag set outside this method counts as one cycle and is cleared at
                ' once. With an input module present, the counter read below overwrites it.
                If SignalWaage Then stk_takt = 1
                SignalWaage = False

                If Eingangsmodul > 0 Then

                    Dim wiegensignal As Integer = 0
                    Dim rueckfallsignal As Integer = 0

                    Try
                        stk_takt = DapiDIGetCounter(Eingangsmodul, SignalChannel, 1)
                        stk_schlecht = DapiDIGetCounter(Eingangsmodul, Signalschlecht, 1)
                        wiegensignal = DapiDIGetCounter(Eingangsmodul, 7, 1)
                        rueckfallsignal = DapiDIGetCounter(Eingangsmodul, 6, 1)
                    Catch
                        If ModulOK Then
                            ModulOK = False
                            ' The timer runs again before the modal box opens, so polling goes on;
                            ' a later tick that succeeds sends Enter to close this box.
                            TimerStatusAbfrage.Enabled = True
                            ' AnzeigeBox keeps a second "module not found" box from stacking on
                            ' the first, and the ModulOK check shows the box only when the module
                            ' goes from working to failed.
                            If AnzeigeBox = False Then
                                AnzeigeBox = True
                                MsgBox("Modul wurde nicht gefunden!", vbOKOnly, "Achtung")
                                AnzeigeBox = False
                            End If
                        End If
                        TimerStatusAbfrage.Enabled = True
                        Exit Sub
                    End Try


                    If wiegensignal > 0 Then
                        If My.Settings.Waage_log Then Call log_Waage("Auftrag zum Wiegen von Presse erhalten")
                        ' Weighing starts only after the part was changed; otherwise a warning is
                        ' shown with polling paused.
                        If Teilgewechselt Then
                            Wiegenaktiv = True
                            TimerWaage.Enabled = True

                        Else
                            TimerStatusAbfrage.Enabled = False
                            MsgBox("Werkstück wurde noch nicht getauscht!", vbOKOnly, "Achtung")
                            TimerStatusAbfrage.Enabled = True
                        End If
                    End If

                    If rueckfallsignal > 0 Then
                        Try
                            ' The fallback signal clears output 7 and shows the press in red.
                            DapiDOSet1(Ausgangsmodul, 7, 0)
                            pbpresse.Image = My.Resources.presserot
                        Catch
                            If ModulOK Then
                                ModulOK = False
                                TimerStatusAbfrage.Enabled = True
                                If AnzeigeBox = False Then
                                    AnzeigeBox = True
                                    MsgBox("Modul wurde nicht gefunden!", vbOKOnly, "Achtung")
                                    AnzeigeBox = False
                                End If
                            End If
                            TimerStatusAbfrage.Enabled = True
                            Exit Sub
                        End Try
                    End If
                End If
            Case 1, 4 'Prod un teils produktiv
                Try
                    ' With no IP, the module is reached through ModulID; otherwise it is a network
                    ' module at IP.
                    If IP = "" Then
                        ' The module is opened anew on every tick; the handle of the tick before
                        ' is closed first, if one was opened and the outputs don't use it too.
                        If Eingangsmodul <> 0 And Eingangsmodul <> Ausgangsmodul Then DapiCloseModule(Eingangsmodul)
                        Eingangsmodul = DapiOpenModule(ModulID, 0)
                        If Eingangsmodul = 0 Then
                            If ModulOK Then
                                ModulOK = False
                                TimerStatusAbfrage.Enabled = True
                                If AnzeigeBox = False Then
                                    AnzeigeBox = True
                                    MsgBox("Modul wurde nicht gefunden!", vbOKOnly, "Achtung")
                                    AnzeigeBox = False
                                End If
                            End If
                            TimerStatusAbfrage.Enabled = True
                            Exit Sub
                        End If
                    Else

                        ' The ping can hold the UI thread for up to 3 seconds, because this is a
                        ' form timer tick.
                        Dim IP_online As Boolean = My.Computer.Network.Ping(IP, 3000)                 '3 Sekunden 
                        ' A network handle is opened again only after a failure, so it is kept
                        ' across ticks while ModulOK stays true; ModulOK turns true again after a
                        ' good read.
                        If IP_online And Not ModulOK Then
                            Dim ConParams = New DAPI_OPENMODULEEX_STRUCT With {.address = IP, .portno = 9912, .timeout = 3000}
                            Eingangsmodul = DapiOpenModuleEx(27, 0, ConParams, 0)
                        End If
                        ' An offline network module fails without any message box, unlike the
                        ' local module.
                        If Not IP_online Then
                            If ModulOK Then
                                ModulOK = False
                            End If
                            TimerStatusAbfrage.Enabled = True
                            Exit Sub
                        End If
                    End If


                    stk_takt = DapiDIGetCounter(Eingangsmodul, SignalChannel, 1)
                    stk_schlecht = DapiDIGetCounter(Eingangsmodul, Signalschlecht, 1)
                    ' A count above 500 counts as nothing, e.g. 612 becomes 0.
                    If stk_takt > 500 Then stk_takt = 0
                    If stk_schlecht > 500 Then stk_schlecht = 0

                    ' While a pause is buffered, a real pulse ends the buffering. With no pulse,
                    ' the pause button forces one cycle, so the pause branch below can close the
                    ' pause without calling Pause(False). Stuecknachpause then makes the next real
                    ' cycle book 0 pieces.
                    If PuffernachPause > 0 Then 'Wenn Pausezeit im Takt gepuffert werden soll wird hier Takt abgekürzt
                        If stk_takt > 0 Then
                            PuffernachPause = 0
                            If Stuecknachpause Then Pauseaktiv = False
                        End If
                        If stk_takt = 0 And ButtonPausegedr Then
                            stk_takt = 1
                            Stuecknachpause = True
                            ButtonPausegedr = False
                            Pauseaktiv = True 'Pause muss erst durch Button aktiviert werden 
                        End If
                    End If
                    ' A manual signal forces exactly one cycle in this tick.
                    If Signalmanuell Then stk_takt = 1
                    Signalmanuell = False
                Catch
                    If ModulOK Then ModulOK = False
                    TimerStatusAbfrage.Enabled = True
                    Exit Sub
                End Try
            ' Mode 2 reads the level of the input, not a counter, so stk_takt is 1 as long as the
            ' signal is high. With an IP set, the handle already open is used.
            Case 2 'Nicht Produktiv
                Try
                    If IP = "" Then
                        ' The module is opened anew on every tick; the handle of the tick before
                        ' is closed first, if one was opened and the outputs don't use it too.
                        If Eingangsmodul <> 0 And Eingangsmodul <> Ausgangsmodul Then DapiCloseModule(Eingangsmodul)
                        Eingangsmodul = DapiOpenModule(ModulID, 0)
                        If Eingangsmodul = 0 Then
                            If ModulOK Then
                                ModulOK = False
                                TimerStatusAbfrage.Enabled = True
                                If AnzeigeBox = False Then
                                    AnzeigeBox = True
                                    MsgBox("Modul wurde nicht gefunden!", vbOKOnly, "Achtung")
                                    AnzeigeBox = False
                                End If
                            End If
                            TimerStatusAbfrage.Enabled = True
                            Exit Sub
                        End If
                    End If
                    stk_takt = DapiDIGet1(Eingangsmodul, SignalChannel)
                Catch
                    If ModulOK Then
                        ModulOK = False
                        TimerStatusAbfrage.Enabled = True
                        If AnzeigeBox = False Then
                            AnzeigeBox = True
                            MsgBox("Modul wurde nicht gefunden!", vbOKOnly, "Achtung")
                            AnzeigeBox = False
                        End If
                    End If
                    TimerStatusAbfrage.Enabled = True
                    Exit Sub
                End Try
        End Select
        ' Only a tick whose reads succeeded gets this far.
        ModulOK = True
        If AnzeigeBox Then
            ' Closes a "module not found" box left open by an earlier failing tick by sending
            ' Enter to the active window.
            My.Computer.Keyboard.SendKeys("{ENTER}")
            AnzeigeBox = False

        End If


        ' Scrap is booked in every tick that read it; it stands for the cycle only in a tick
        ' without a good cycle.
        If stk_schlecht > 0 Then
            Call Schlechtteile_buchen(stk_schlecht)
            ' With the setting on, scrap alone makes the cycle, e.g. stk_takt 0 and stk_schlecht 2
            ' give stk_takt 2.
            If My.Settings.Takt_von_Schlechtteil And stk_takt = 0 Then stk_takt = stk_schlecht
        End If

        Taktende = Now

        ' Pulses closer together than mindest_Taktzeit milliseconds count as no cycle, e.g. a
        ' setting of 1500 needs more than 1.5 s since letzterTakt; such a tick takes the Else
        ' path.
        If stk_takt > 0 And CType(Taktende.Subtract(letzterTakt).TotalSeconds, Decimal) > My.Settings.mindest_Taktzeit / 1000 Then

            ' An interval above 200 ms marks the extra-time feature as in use; a real cycle stops
            ' that timer and sets Zusatzzeitaktiv.
            If Timer_Zusatzzeit.Interval > 200 Then
                Timer_Zusatzzeit.Enabled = False
                Zusatzzeitaktiv = True
            End If

            ' Qualifying cycles are skipped until the counter reaches Takte_auslassen, and it is
            ' reset after each booking outside mode 2. With a setting of 2, every third cycle is
            ' booked; letzterTakt moves only on a booking, so its Taktzeit spans all three.
            If Takteauslassen >= My.Settings.Takte_auslassen Then
                Dim Taktstart As Date
                Try
                    ' The start time comes from the database server, so Zeitdifferenz is the
                    ' offset between local and server clock, e.g. 08:00:05 local against
                    ' 08:00:02 server gives 3 s.
                    Taktstart = DatumZeitTableAdapter.GetDatumZeit.Value
                Catch ex As Exception
                    log_schreiben(ex.Message, TraceEventType.Error)
                    TimerStatusAbfrage.Enabled = False
                    TimerTakt.Enabled = False
                    TimerDiagrammzeichnen.Enabled = False
                    Stoergrunderfassung.Close()
                    MsgBox("Verbindung zum Server ist fehlgeschlagen!", , "Achtung")
                    TimerStatusAbfrage.Enabled = True
                    Exit Sub
                End Try
                ' e.g. Stueck 2 and three cycles in one tick give 6 pieces.
                StückProdModi = StückProdModi * stk_takt

                btnTaktstart.Visible = False
                If ProdModi <> 2 Then
                    ' After a booked cycle the next poll comes in 1.8 s; ticks without a cycle
                    ' poll every 100 ms.
                    TimerStatusAbfrage.Interval = 1800
                    Takteauslassen = 0
                End If
                Zeitdifferenz = Taktende.Subtract(Taktstart)
                TimerTakt.Enabled = False
                Timerpbar.Enabled = False
                pbarTaktzeit.Value = 0
                ' A cycle during a pause ends the pause and writes no history row. It also
                ' restores Stueck from Stueckneu and looks up the current workpiece ID.
                If Pauseaktiv Then 'Pausezeit muss abgebrochen werden
                    Stueck = Stueckneu
                    ' The general workpiece text stands for ID 0; any other text is looked up for
                    ' this team.
                    If cbWerkstueck.Text = My.Resources.ProjektStrings.allgWerkstueckStr Then
                        Werkstueckaktuell = 0
                    Else
                        Try
                            Werkstueckaktuell = NG_WerkstueckdatenTableAdapter.GetZeileWerkstueck(lblTeamName.Text, cbWerkstueck.Text).Rows(0).Item("IDNummer")
                        Catch ex As Exception
                            log_schreiben(ex.Message, TraceEventType.Error)
                            TimerStatusAbfrage.Enabled = False
                            TimerTakt.Enabled = False
                            TimerDiagrammzeichnen.Enabled = False
                            Stoergrunderfassung.Close()
                            MsgBox("Verbindung zum Server ist fehlgeschlagen!", , "Achtung")
                            TimerStatusAbfrage.Enabled = True
                            Exit Sub
                        End Try
                    End If
                    ' Pause(False) is skipped while buffered pause time is still running.
                    If PuffernachPause = 0 Then
                        Call Pause(False)

                    End If
                    Pauseaktiv = False
                    produktiv = True
                    Call Tabelleaktualisieren()

                Else

                    ' Modes 0, 1 and 4 book every cycle. Mode 2 books here only when an
                    ' unproductive phase turns productive.
                    If ProdModi < 2 Or ProdModi = 4 Or (ProdModi = 2 And produktiv = False) Then

                        If Stuecknachpause Then
                            StückProdModi = 0
                            Stuecknachpause = False
                        End If

                        ' When the state was unproductive, the row records the stop from the combo
                        ' boxes: the cause is the index plus 1, so no selection (-1) gives 0.
                        ' Pieces are 0, and the stop timer restarts here.
                        If Not produktiv Then
                            Modi_Ursache = cbStoertyp.SelectedIndex + 1
                            Anmerkung = cbStoergrund.Text
                            StückProdModi = 0
                            letzteStoerung = Taktende
                        End If

                        ' Seconds since the last booked cycle; letzterTakt then moves on for the
                        ' next cycle.
                        Taktzeit = Taktende.Subtract(letzterTakt).TotalSeconds
                        letzterTakt = Taktende

                        ' With the setting on, the "no production" reason books cause 11 with a
                        ' time of 0.
                        If cbStoergrund.Text = My.Resources.ProjektStrings.keineProdStr And My.Settings.keineProd Then
                            Modi_Ursache = 11 'Hier können weitere Merkwürdige Ursache mitgeführt und die entsprechenden Takte wieder aus der Historie gelöch werden
                            Taktzeit = 0
                            Anmerkung = " "
                        End If
                        Try
                            ' produktiv is still the old state here. The day index counts from
                            ' StartTag to the server date, e.g. two days later gives 2.
                            NG_HistorieTableAdapter.InsertStatus(TeamID, produktiv, Modi_Ursache, Taktzeit, Anmerkung, lblSchicht.Text, MA_Anzahl, DateDiff("d", StartTag, Taktstart.Date), CByte(ProdModi), StückProdModi, Werkstueckaktuell)
                        Catch ex As Exception
                            log_schreiben(ex.Message, TraceEventType.Error)
                            TimerStatusAbfrage.Enabled = False
                            TimerTakt.Enabled = False
                            TimerDiagrammzeichnen.Enabled = False
                            Stoergrunderfassung.Close()
                            MsgBox("Verbindung zum Server ist fehlgeschlagen!", , "Achtung")
                            TimerStatusAbfrage.Enabled = True
                            Exit Sub
                        End Try
                        Call ZeilezuTabelle(Modi_Ursache, Taktzeit, Anmerkung, StückProdModi)
                        lv_eintragen(Taktzeit, stk_takt)
                        ' Time left from a fast productive cycle lengthens the next countdown.
                        ' e.g. Taktmax 60 with Taktzeit 50 gives 10 s when btnplus is shown; with
                        ' btnplus hidden, Taktzeit 25 and 2 workers also give 10 s.
                        If My.Settings.Zeit_Puffern And produktiv Then
                            If btnplus.Visible = False Then
                                zusatzzeit = Taktmax - Taktzeit * MA_Anzahl
                            Else
                                zusatzzeit = Taktmax - Taktzeit
                            End If
                        End If


                        ' In mode 4 the worker count is read again after each booked cycle, so the
                        ' next countdown uses the current team size.
                        If ProdModi > 3 Then
                            Try
                                MA_Anzahl = NG_MitarbeiterlisteTableAdapter.GetMA_Anzahl(lblTeamName.Text)
                            Catch ex As Exception
                                log_schreiben(ex.Message, TraceEventType.Error)
                                TimerStatusAbfrage.Enabled = False
                                TimerTakt.Enabled = False
                                TimerDiagrammzeichnen.Enabled = False
                                Stoergrunderfassung.Close()
                                MsgBox("Verbindung zum Server ist fehlgeschlagen!", , "Achtung")
                                TimerStatusAbfrage.Enabled = True
                                Exit Sub
                            End Try
                        End If
                        produktiv = True
                        ' The chart is redrawn in full only after cycles longer than 3 s; shorter
                        ' ones just refresh the status.
                        If Taktzeit > 3 Then
                            Call TimerDiagrammzeichnen_Tick(Nothing, Nothing) 'Diagramm einmal zeichnen
                        Else
                            Call Statusanzeige()
                        End If
                    End If
                End If
                produktiv = True
                ' In mode 0 each booked cycle clears output 7 again and shows the press in red. A
                ' module error here shows the box but does not exit, so the countdown below still
                ' starts.
                If ProdModi = 0 And Eingangsmodul > 0 Then
                    Try
                        DapiDOSet1(Ausgangsmodul, 7, 0)
                        pbpresse.Image = My.Resources.presserot
                        If My.Settings.Waage_log Then Call log_Waage("Presse wird gesperrt")
                    Catch
                        If ModulOK Then
                            ModulOK = False
                            If AnzeigeBox = False Then
                                AnzeigeBox = True
                                MsgBox("Modul wurde nicht gefunden!", vbOKOnly, "Achtung")
                                AnzeigeBox = False
                            End If
                        End If
                    End Try
                End If

                ' Countdown for modes 0, 1 and 4: e.g. Taktmax 60 with 3 workers and btnplus
                ' hidden gives 20000 ms, plus 10000 ms for 10 s of extra time.
                If ProdModi < 2 Or ProdModi = 4 Then
                    If PuffernachPause > 0 Then
                        TimerTakt.Interval = PuffernachPause * 1000 ' soviel Zeit fehlt noch
                    Else
                        If btnplus.Visible = False Then
                            TimerTakt.Interval = Taktmax / MA_Anzahl * 1000
                        Else
                            TimerTakt.Interval = Taktmax * 1000
                        End If

                        If zusatzzeit > 0 Then
                            TimerTakt.Interval += CInt(zusatzzeit * 1000)
                        End If


                    End If

                    ' The progress bar starts full at the interval in milliseconds.
                    pbarTaktzeit.Maximum = TimerTakt.Interval
                    pbarTaktzeit.Value = pbarTaktzeit.Maximum
                    TimerTakt.Enabled = True
                    Timerpbar.Enabled = True
                End If
                Call Update_Status()

            Else
                ' A cycle that was skipped is counted; mode 2 never skips.
                If ProdModi <> 2 Then Takteauslassen += 1
            End If

        Else        'Takt kommt nicht
            ' No cycle was accepted, so polling goes back to 100 ms.
            TimerStatusAbfrage.Interval = 100

            If ProdModi = 2 And produktiv Then
                'Timer_Zusatzzeit starten
                If Timer_Zusatzzeit.Interval > 200 Then
                    ' In a productive mode 2 phase with the signal gone, the extra-time timer
                    ' starts once, if that feature is in use and Zusatzzeitaktiv is set.
                    If Timer_Zusatzzeit.Enabled = False And Zusatzzeitaktiv Then

                        Timer_Zusatzzeit.Enabled = True
                    End If
                End If
            End If


            ' Once Zusatzzeitaktiv is false, the productive phase ends: it is booked with
            ' produktiv still true, cause 0 and an empty remark, and the state turns unproductive.
            If ProdModi = 2 And produktiv And Not Zusatzzeitaktiv Then
                'Modi wechselt von produktiv auf unproduktiv'
                Dim Taktstart As Date
                Try
                    Taktstart = DatumZeitTableAdapter.GetDatumZeit.Value
                Catch ex As Exception
                    log_schreiben(ex.Message, TraceEventType.Error)
                    TimerStatusAbfrage.Enabled = False
                    TimerTakt.Enabled = False
                    TimerDiagrammzeichnen.Enabled = False
                    Stoergrunderfassung.Close()
                    MsgBox("Verbindung zum Server ist fehlgeschlagen!", , "Achtung")
                    TimerStatusAbfrage.Enabled = True
                    Exit Sub
                End Try
                Taktende = Now
                Zeitdifferenz = Taktende.Subtract(Taktstart)
                Taktzeit = Taktende.Subtract(letzterTakt).TotalSeconds

                ' A SignalStueck of 8 or more skips the piece counter. The pieces of the phase go
                ' to StückProdModi, so the field Stueck keeps the pieces per cycle.
                If SignalStueck < 8 Then
                    ' e.g. a count of 4 with Stueck 2 gives 8 pieces.
                    StückProdModi = CInt(DapiDIGetCounter(Eingangsmodul, SignalStueck, 1)) * Stueck
                End If
                If ModiLaufm Then
                    ' Pieces are scaled by phase length against Taktmax, e.g. Taktzeit 90, Taktmax
                    ' 60 and 2 pieces give 3.
                    StückProdModi = Math.Round(Taktzeit / Taktmax * StückProdModi, 2)
                End If

                letzterTakt = Taktende
                ' Both time marks restart, so the run-time label below counts from the end of the
                ' phase.
                letzteStoerung = Taktende

                Try
                    NG_HistorieTableAdapter.InsertStatus(TeamID, produktiv, Modi_Ursache, Taktzeit, Anmerkung, lblSchicht.Text, MA_Anzahl, DateDiff("d", StartTag, Taktstart.Date), CByte(ProdModi), StückProdModi, Werkstueckaktuell)
                Catch ex As Exception
                    log_schreiben(ex.Message, TraceEventType.Error)
                    TimerStatusAbfrage.Enabled = False
                    TimerTakt.Enabled = False
                    TimerDiagrammzeichnen.Enabled = False
                    Stoergrunderfassung.Close()
                    MsgBox("Verbindung zum Server ist fehlgeschlagen!", , "Achtung")
                    TimerStatusAbfrage.Enabled = True
                    Exit Sub
                End Try
                Call ZeilezuTabelle(Modi_Ursache, Taktzeit, Anmerkung, StückProdModi)
                ' The phase goes into the list as a single cycle.
                lv_eintragen(Taktzeit, 1)

                produktiv = False
                If Taktzeit > 3 Then
                    Call TimerDiagrammzeichnen_Tick(Nothing, Nothing)               'Diagramm einmal zeichnen
                Else
                    Call Statusanzeige()
                End If
                Call Update_Status()

            End If
        End If
        TimerStatusAbfrage.Enabled = True
        ' Shows the time since letzteStoerung as mm:ss, e.g. 135 s gives "02:15"; from 100 minutes
        ' on, the minutes show three digits.
        lblZeitSumme.Text = Fix(CInt(Taktende.Subtract(letzteStoerung).TotalSeconds) / 60).ToString("00") & ":" & (CInt(Taktende.Subtract(letzteStoerung).TotalSeconds) Mod 60).ToString("00")
    End Sub

End Class
