' This partial of the Monitor form covers workpiece selection, automatic shift start and end from
' a weekly schedule table, status codes written to the settings table, the in-memory history table
' behind the chart, the staff counter buttons and a TCP link to a scale. Database access goes
' through table adapters. When a call fails, most handlers log the error with log_schreiben, stop
' the chart timer, show a message and return. Choosing a workpiece sets WerkstaufWaage,
' GewichtSoll and Toleranz for the scale. The scale path runs Waage_verbinden, then
' Waage_Befehl_senden, then Waage_Antwort_empfangen, and Waage_trennen closes the connection and
' reconnects after any send or read failure.
Imports System.Data
Imports System.Data.OleDb
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.IO
Imports System.Net.Sockets

Partial Public Class Monitor
    Inherits System.Windows.Forms.Form

#Region "Form laden, Textbox änderungen und Timer"
    ''' <summary>
    ''' Reads the team's row for the chosen workpiece and from it sets the cycle time, the piece
    ''' count and, when piece display is on, the average cycle value; it then prepares the scale
    ''' data.
    ''' </summary>
    Private Sub cbWerkstueck_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbWerkstueck.SelectedIndexChanged
        Dim Zeile As New DataTable
        Try
            Zeile = NG_WerkstueckdatenTableAdapter.GetZeileWerkstueck(lblTeamName.Text, cbWerkstueck.Text) 'erst beim ändern
        Catch ex As Exception
            log_schreiben(ex.Message, TraceEventType.Error)
            TimerDiagrammzeichnen.Enabled = False
            MsgBox("Verbindung zum Server ist fehlgeschlagen!", MsgBoxStyle.OkOnly, "Achtung")
            Exit Sub
        End Try

        ' If no workpiece row exists for this team and name, the cycle time and piece count fall
        ' back to the team's settings row ZeileEinst.
        If Zeile.Rows.Count > 0 Then
            Taktmax = Zeile.Rows(0).Item("Taktzeit")
            Stueckneu = Zeile.Rows(0).Item("Stueck")
            If chbStueckanzeige.Visible Then
                ' The average cycle value is loaded only while chbStueckanzeige is visible, the
                ' same condition under which ZeilezuTabelle writes the TaktSchnitt column.
                TaktSchnitt = NG_WerkstueckdatenTaktSchnittTableAdapter.GetTaktSchnitt(Zeile.Rows(0).Item("IDNummer")).Value
            End If
        Else
            Taktmax = ZeileEinst.Item("Taktzeit")
            Stueckneu = ZeileEinst.Item("Stueck")
            If chbStueckanzeige.Visible Then
                TaktSchnitt = NG_Einstellungen_TaktSchnittTableAdapter.GetZeileTeam(lblTeamName.Text).Rows(0).Item("TaktSchnitt")
            End If
        End If

        ' Scale data is prepared only when the form holds a control named btnWaage; otherwise the
        ' lookup yields no control and this block is skipped.
        If Me.Contains(Me.Controls("btnWaage")) Then
            ' The generic workpiece entry has no scale assignment, so WerkstaufWaage 0 stands for
            ' "no weight", and Waage_Befehl_senden refuses to send a command in that case.
            If (cbWerkstueck.Text = My.Resources.ProjektStrings.allgWerkstueckStr) Then
                WerkstaufWaage = 0
            Else
                Try
                    WerkstaufWaage = NG_WerkstueckdatenTableAdapter.GetZeileWerkstueck(lblTeamName.Text, cbWerkstueck.Text).Rows(0).Item("IDNummer")
                    StueckvonWaage = NG_WerkstueckdatenTableAdapter.GetZeileWerkstueck(lblTeamName.Text, cbWerkstueck.Text).Rows(0).Item("Stueck")

                Catch ex As Exception
                    log_schreiben(ex.Message, TraceEventType.Error)
                    ' On failure the status, cycle and chart timers are stopped around the message
                    ' box, and only the status timer is turned back on afterwards.
                    TimerStatusAbfrage.Enabled = False
                    TimerTakt.Enabled = False
                    TimerDiagrammzeichnen.Enabled = False
                    Stoergrunderfassung.Close()
                    MsgBox("Verbindung zum Server ist fehlgeschlagen!", MsgBoxStyle.OkOnly, "Achtung")
                    TimerStatusAbfrage.Enabled = True

                    Exit Sub
                End Try

            End If

            ' A missing or empty stored weight resets WerkstaufWaage to 0, which turns weighing
            ' off for this workpiece; otherwise the target weight and tolerance are read for it.
            If IsDBNull(Werkstueck_GewichtTableAdapter.GetGewicht(WerkstaufWaage)) Or (Werkstueck_GewichtTableAdapter.GetGewicht(WerkstaufWaage).ToString = "") Then
                WerkstaufWaage = 0
                Exit Sub
            Else
                GewichtSoll = Werkstueck_GewichtTableAdapter.GetGewicht(WerkstaufWaage).Value
                Toleranz = Werkstueck_GewichtTableAdapter.GetToleranz(WerkstaufWaage).Value
            End If

        End If
    End Sub

    ''' <summary>
    ''' Fills the drop-down from the team's workpiece rows each time it opens, adding only names not
    ''' yet in the list, so repeated opening creates no duplicates; items already there are never
    ''' removed.
    ''' </summary>
    Private Sub cbWerkstueck_dropdown(sender As Object, e As EventArgs) Handles cbWerkstueck.DropDown
        Dim doppelt As Boolean
        Dim Table As New DataTable
        Try
            Table = NG_WerkstueckdatenTableAdapter.GetTeamZeilen(lblTeamName.Text)
        Catch ex As Exception
            log_schreiben(ex.Message, TraceEventType.Error)
            TimerDiagrammzeichnen.Enabled = False
            MsgBox("Verbindung zum Server ist fehlgeschlagen!", MsgBoxStyle.OkOnly, "Achtung")
            Exit Sub
        End Try

        For Each TabRow As DataRow In Table.Rows
            doppelt = False
            For Each sName As String In cbWerkstueck.Items
                If TabRow("Werkstueck").ToString = sName Then doppelt = True
            Next
            If Not doppelt Then
                cbWerkstueck.Items.Add(TabRow("Werkstueck").ToString)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Runs once per second and compares schedule times at minute precision against the local clock
    ''' shifted by Zeitdifferenz.
    ''' </summary>
    Private Sub TimerSchichtmodell_Tick(sender As Object, e As EventArgs) Handles TimerSchichtmodell.Tick
        TimerSchichtmodell.Interval = 1000 'jede Sekunde
        Dim akt_Zeit As DateTime
        akt_Zeit = Now.Subtract(Zeitdifferenz)
        ' A shift is running when the start button is disabled and Schichtaktuell is above 0; its
        ' row is picked by the weekday of StartTag (Sunday is 0), so a shift that runs past
        ' midnight still ends by its start day's schedule.
        If Not btnSchichtStart.Enabled And Schichtaktuell > 0 Then
            'eine Schicht läuft
            If (SchichtZeiten.Rows(StartTag.DayOfWeek).Item("Ende" & Schichtaktuell).ToString <> SchichtZeiten.Rows(StartTag.DayOfWeek).Item("Start" & Schichtaktuell).ToString) Then
                ' A shift whose start and end times are equal counts as unscheduled; when the end
                ' minute is reached, the end button handler runs with EndeStartautom set to mark
                ' it as automatic.
                If akt_Zeit.TimeOfDay.ToString("hh\:mm") = CType(SchichtZeiten.Rows(StartTag.DayOfWeek).Item("Ende" & Schichtaktuell), TimeSpan).ToString("hh\:mm") Then
                    'Schicht ist gegen Ende
                    'Schicht beenden und nächste Schicht starten
                    EndeStartautom = True
                    btnSchichtEnde_Click(Nothing, Nothing)
                End If
            End If
        End If
        ' With no shift running, shifts 1 to 3 of today's row are checked in order, and only the
        ' first one whose start minute matches now is acted on.
        If SchichtZeiten.Rows.Count > 0 And btnSchichtStart.Enabled = True Then
            For i = 1 To 3
                If SchichtZeiten.Rows(akt_Zeit.DayOfWeek).Item("Ende" & i).ToString <> SchichtZeiten.Rows(akt_Zeit.DayOfWeek).Item("Start" & i).ToString Then
                    If akt_Zeit.TimeOfDay.ToString("hh\:mm") = CType(SchichtZeiten.Rows(akt_Zeit.DayOfWeek).Item("Start" & i), TimeSpan).ToString("hh\:mm") Then

                        Dim Zeile_letzte As DataTable
                        Try
                            Zeile_letzte = NG_HistorieTableAdapter.GetletzteZeileHeute(lblTeamName.Text)
                        Catch ex As Exception
                            log_schreiben(ex.Message, TraceEventType.Error)
                            Stoergrunderfassung.Close()
                            TimerDiagrammzeichnen.Enabled = False
                            MsgBox("Verbindung zum Server ist fehlgeschlagen!", MsgBoxStyle.OkOnly, "Achtung")
                            Exit Sub
                        End Try

                        ' The last history row of today shows which shift was already recorded;
                        ' with no row, 0 means none.
                        If Zeile_letzte.Rows.Count > 0 Then
                            Schichtaktuell = Zeile_letzte.Rows(0).Item("Schicht")
                        Else
                            Schichtaktuell = 0
                        End If
                        ' Example when shift 2's start is reached: recorded shift 1 starts shift 2
                        ' with code 10, recorded 2 restarts it with code 11 as a shift change, and
                        ' recorded 3 only shows the message.
                        Select Case Schichtaktuell
                            Case Is < i 'es wurde noch keine Schicht gestartet
                                'schicht starten
                                Schichtaktuell = i
                                EndeStartautom = True
                                SchichtStarten(10)
                                Exit Sub 'nur die erste Schicht starten, die laut Zeitplan anliegt
                            Case i
                                EndeStartautom = True
                                SchichtStarten(11) 'Schichtwechsel
                                Exit Sub 'nur die erste Schicht starten, die laut Zeitplan anliegt
                            Case Is > i
                                ' 60100 ms is just over one minute, so the next tick falls in a
                                ' later minute and the same message is not raised again; the first
                                ' line of the tick sets the interval back to 1000.
                                TimerSchichtmodell.Interval = 60 * 1000 + 100
                                MsgBox("Die Schicht wird nicht automatisch gestartet," &
                                       " da schon mehr Schichten aufgezeichnet wurden als für diesen Zeitpunkt vorgesehen sind!", vbOKOnly, "Info")
                                Exit Sub
                        End Select
                    End If
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' Writes the team's status code: 2 productive, 4 pause, 1 no production (only when the
    ''' keineProd setting is on and that reason is selected), otherwise 3; productive takes priority
    ''' over pause.
    ''' </summary>
    Private Sub Update_Status()
        If produktiv Then
            Try
                NG_EinstellungenTableAdapter.UpdateStatus(2, lblTeamName.Text)
            Catch ex As Exception
                log_schreiben(ex.Message, TraceEventType.Error)
                Stoergrunderfassung.Close()
                TimerDiagrammzeichnen.Enabled = False
                MsgBox("Verbindung zum Server ist fehlgeschlagen!", MsgBoxStyle.OkOnly, "Achtung")
                Exit Sub
            End Try
        ElseIf Pauseaktiv Then
            Try
                NG_EinstellungenTableAdapter.UpdateStatus(4, lblTeamName.Text)
            Catch ex As Exception
                log_schreiben(ex.Message, TraceEventType.Error)
                Stoergrunderfassung.Close()
                TimerDiagrammzeichnen.Enabled = False
                MsgBox("Verbindung zum Server ist fehlgeschlagen!", MsgBoxStyle.OkOnly, "Achtung")
                Exit Sub
            End Try
        Else
            Try
                If My.Settings.keineProd And (cbStoergrund.Text = My.Resources.ProjektStrings.keineProdStr) Then
                    NG_EinstellungenTableAdapter.UpdateStatus(1, lblTeamName.Text)
                Else
                    NG_EinstellungenTableAdapter.UpdateStatus(3, lblTeamName.Text)
                End If
            Catch ex As Exception
                log_schreiben(ex.Message, TraceEventType.Error)
                Stoergrunderfassung.Close()
                TimerDiagrammzeichnen.Enabled = False
                MsgBox("Verbindung zum Server ist fehlgeschlagen!", MsgBoxStyle.OkOnly, "Achtung")
                Exit Sub
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Reloads the chart table for the current shift and StartTag's date, choosing the query that
    ''' includes the TaktSchnitt column when piece display is on, then reloads the planned-downtime
    ''' table and redraws by calling the chart tick handler directly.
    ''' </summary>
    Public Sub Tabelleaktualisieren()
        'Datatable aktualisieren
        DiagrammTabelle.Clear()
        Try
            If Not chbStueckanzeige.Visible Then
                DiagrammTabelle = NG_HistorieTableAdapter.Get_IST_Verlauf(Schichtaktuell, StartTag.Date, lblTeamName.Text)
            Else
                DiagrammTabelle = NG_Historie_TaktSchnittTableAdapter.GetTabellemitTaktSchnitt(Schichtaktuell,
                                                                                        StartTag.Date, lblTeamName.Text)
            End If

        Catch ex As Exception
            log_schreiben(ex.Message, TraceEventType.Error)
            Stoergrunderfassung.Close()
            TimerDiagrammzeichnen.Enabled = False
            MsgBox("Verbindung zum Server ist fehlgeschlagen!", MsgBoxStyle.OkOnly, "Achtung")
            Exit Sub
        End Try

        '*********************************************************************
        TabellegeplStill.Clear()
        TabellegeplStill = NG_StoergrundlisteTableAdapter.Getmaxgeplant(lblTeamName.Text)
        TimerDiagrammzeichnen_Tick(Nothing, Nothing)

    End Sub

    ''' <summary>
    ''' Appends one event row to the local chart table only; the fields mirror the history table
    ''' loaded by Tabelleaktualisieren, so that table must be loaded first.
    ''' </summary>
    Private Sub ZeilezuTabelle(ByVal Vorgang As Byte, ByVal Dauer As Decimal, ByVal Text As String, ByVal Teile As Decimal)
        Dim NeueZeile As DataRow
        NeueZeile = DiagrammTabelle.NewRow()
        Dim DatumZeit As DateTime
        DatumZeit = (Now.Subtract(Zeitdifferenz)).ToString("dd.MM.yyyy HH:mm:ss.ff")
        ' The new ID is the current maximum plus one, for example 41 becomes 42.
        NeueZeile.Item("IDNummer") = CInt(DiagrammTabelle.Compute("MAX(IDNummer)", Nothing)) + 1
        NeueZeile.Item("Datum") = DatumZeit.Date
        NeueZeile.Item("Zeit") = DatumZeit.TimeOfDay
        NeueZeile.Item("TeamID") = TeamID
        NeueZeile.Item("TeamName") = lblTeamName.Text
        NeueZeile.Item("produktiv") = produktiv
        NeueZeile.Item("Vorgang") = Vorgang
        NeueZeile.Item("Dauer") = Dauer
        NeueZeile.Item("Text") = Text
        NeueZeile.Item("Schicht") = lblSchicht.Text
        NeueZeile.Item("Mitarbeiter") = CByte(MA_Anzahl)
        ' Tagwechsel counts calendar days since the shift's start day; a shift started Monday
        ' 22:00 with a row at Tuesday 01:30 gives 1.
        NeueZeile.Item("Tagwechsel") = CByte(DateDiff("d", StartTag, DatumZeit.Date))
        NeueZeile.Item("Modus") = CByte(ProdModi)
        NeueZeile.Item("Stueck") = Teile
        NeueZeile.Item("WerkstueckID") = Werkstueckaktuell
        ' The TaktSchnitt column exists only in the table loaded by the TaktSchnitt query, so it
        ' is written under the same visibility condition.
        If chbStueckanzeige.Visible Then
            NeueZeile.Item("TaktSchnitt") = TaktSchnitt
        End If

        DiagrammTabelle.Rows.Add(NeueZeile)

    End Sub

    ''' <summary>
    ''' Copies the team's history into the ALT table with the day before aktDatum as the cutoff
    ''' date, then deletes it from the live table; the delete runs only when the copy did not throw,
    ''' because a failed copy exits first.
    ''' </summary>
    Private Sub alteDaten_verschieben(aktDatum As DateTime)
        'Speicher freimachen in der SQL-Datenbank
        Try
            NG_Historie_ALTTableAdapter.InHistoryALTkopieren(aktDatum.Date.AddDays(-1), TeamID)
        Catch ex As Exception
            log_schreiben(ex.Message, TraceEventType.Error)
            MsgBox("Verschieben der alten Daten fehlgeschlagen!", MsgBoxStyle.OkOnly, "Achtung")
            Exit Sub
        End Try

        NG_HistorieTableAdapter.DeletealteDaten(aktDatum.Date.AddDays(-1), TeamID)
    End Sub

    ''' <summary>
    ''' The reason and type boxes are locked only while production runs and the fixed-fault box is
    ''' unchecked; in every other state they stay editable.
    ''' </summary>
    Private Sub chbStoerungfix_CheckedChanged(sender As Object, e As EventArgs) Handles chbStoerungfix.CheckedChanged
        If Not chbStoerungfix.Checked And produktiv Then
            cbStoergrund.Enabled = False
            cbStoertyp.Enabled = False
        Else
            cbStoergrund.Enabled = True
            cbStoertyp.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Switching between whole-shift and partial view only needs a redraw from the data already
    ''' loaded.
    ''' </summary>
    Private Sub chbganzeSchicht_CheckedChanged(sender As Object, e As EventArgs) Handles chbganzeSchicht.CheckedChanged
        TimerDiagrammzeichnen_Tick(Nothing, Nothing)
    End Sub

    Private Sub btnStorno_Click(sender As Object, e As EventArgs) Handles btnStorno.Click
        Try
            ' The date query only serves to check that the server responds; if it fails, the
            ' reject-entry form is not opened.
            Dim datum As DateTime = DatumZeitTableAdapter.GetDatumZeit
        Catch ex As Exception
            log_schreiben(ex.Message, TraceEventType.Error)
            MsgBox("Verbindung zum Server ist fehlgeschlagen!", MsgBoxStyle.OkOnly, "Achtung")
            Exit Sub
        End Try

        btnzurueck.Enabled = False

        ' Fills the reject-entry form with team, shift start date, shift and the current reject
        ' count before showing it.
        Schlechtstueck_eingeben.lblTeam.Text = lblTeamName.Text
        Schlechtstueck_eingeben.lblDatum.Text = StartTag.ToString("dd.MM.yyyy")
        Schlechtstueck_eingeben.lblSchicht.Text = lblSchicht.Text
        Schlechtstueck_eingeben.lblAusschuss.Text = Schlechtstueck.ToString
        Schlechtstueck_eingeben.tbStueck.Text = Schlechtstueck.ToString

        Schlechtstueck_eingeben.Show()
    End Sub

    Private Sub pbBrasanex_Click(sender As Object, e As EventArgs) Handles pbBrasanex.Click
        Process.Start("www.consulting.example")
    End Sub

    ''' <summary>
    ''' Advances the bar one step and, if enabled, draws its value in seconds rounded up on top, for
    ''' example 12345 shows "13 sek"; the text is not stored, so it is drawn again on every tick.
    ''' </summary>
    Private Sub Timerpbar_Tick(sender As Object, e As EventArgs) Handles Timerpbar.Tick
        pbarTaktzeit.PerformStep()
        If My.Settings.Status_Taktzeit_anzeigen Then
            Using g As System.Drawing.Graphics = pbarTaktzeit.CreateGraphics, f As New System.Drawing.Font("Microsoft Sans Serif", 12, System.Drawing.FontStyle.Bold)
                g.DrawString(Math.Ceiling((pbarTaktzeit.Value) / 1000).ToString + " sek", f,
                System.Drawing.Brushes.Black, New PointF(CInt(pbarTaktzeit.Width / 2 - 20), 6))
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Keeps the background logo at one third of the background width with the image's aspect
    ''' ratio; width 900 gives 300, and a 400x200 image then gets height 150.
    ''' </summary>
    Private Sub Form_andere_Größe() Handles Me.Resize
        If pbLogoHG.Visible Then
            pbLogoHG.Width = pbHintergrund.Width / 3
            pbLogoHG.Height = (pbLogoHG.Width * pbLogoHG.Image.Height) / pbLogoHG.Image.Width

        End If
    End Sub

    ''' <summary>
    ''' Sets the log file to "error" in the startup folder on each call and flushes each entry at
    ''' once; the timestamp is the uncorrected local time, not shifted by Zeitdifferenz.
    ''' </summary>
    Public Sub log_schreiben(Text As String, Art As TraceEventType)
        'Logfile-Einstellungen

        My.Application.Log.DefaultFileLogWriter.BaseFileName = IO.Path.Combine(Application.StartupPath, "error")
        My.Application.Log.DefaultFileLogWriter.AutoFlush = True
        My.Application.Log.WriteEntry(Now & " " & Text, Art)
    End Sub

#End Region

#Region "+ UND - Button (die Bewerterbezeichung muss erhalten bleiben)"
    ''' <summary>
    ''' The label holds the staff count, optionally followed by "/" and a second value that is kept;
    ''' "3/5" becomes "2/5" and MA_Anzahl becomes 2, never below 1.
    ''' </summary>
    Private Sub btnminus_Click(sender As Object, e As EventArgs) Handles btnminus.Click
        If CInt(Split(lblMAAnz.Text, "/")(0)) > 1 Then
            If Split(lblMAAnz.Text, "/").Length > 1 Then
                lblMAAnz.Text = (CInt(Split(lblMAAnz.Text, "/")(0)) - 1).ToString & "/" & Split(lblMAAnz.Text, "/")(1)
            Else
                lblMAAnz.Text = (CInt(lblMAAnz.Text) - 1).ToString
            End If
            MA_Anzahl = Split(lblMAAnz.Text, "/")(0)
        End If
    End Sub

    ''' <summary>
    ''' Same as minus in the other direction, with an upper limit of 99, so "98/5" becomes "99/5"
    ''' and a further click does nothing.
    ''' </summary>
    Private Sub btnplus_Click(sender As Object, e As EventArgs) Handles btnplus.Click
        If CInt(Split(lblMAAnz.Text, "/")(0)) < 99 Then
            If Split(lblMAAnz.Text, "/").Length > 1 Then
                lblMAAnz.Text = (CInt(Split(lblMAAnz.Text, "/")(0)) + 1).ToString & "/" & Split(lblMAAnz.Text, "/")(1)
            Else
                lblMAAnz.Text = (CInt(lblMAAnz.Text) + 1).ToString
            End If
            MA_Anzahl = Split(lblMAAnz.Text, "/")(0)

        End If
    End Sub
    Private Sub btnMAuebersicht_Click(sender As Object, e As EventArgs) Handles btnMAuebersicht.Click
        Mitarbeiter_Uebersicht.Show()
    End Sub

#End Region

#Region "Waage"
    'Client Objekt, Network stream , stream reader, writer
    Private Sub Waage_verbinden()

        ' A new client is created for each attempt, with 2 second send and receive timeouts.
        client = New TcpClient
        client.SendTimeout = 2000
        client.ReceiveTimeout = 2000

        Try
            Dim Werkstuecktable As DataTable = Waage_EinstellungenTableAdapter.GetZeileWaage(lblTeamName.Text)
            Cursor = Cursors.WaitCursor
            ' IP and port come from the team's first scale-settings row; the connect call blocks,
            ' so a wait cursor is shown during it.
            client.Connect(Werkstuecktable.Rows(0).Item("IPNummer").ToString(), Werkstuecktable.Rows(0).Item("Port"))
            Cursor = Cursors.Default
            If client.Connected Then

                stream = client.GetStream()
                streamw = New StreamWriter(stream)
                streamr = New StreamReader(stream)
                ' The 6 second read timeout limits how long ReadLine in Waage_Antwort_empfangen
                ' blocks.
                stream.ReadTimeout = 6000
                stream.WriteTimeout = 2000
                Waage_verbunden()
                ' Periodic weighing starts only when Wiegenaktiv has been set, for example by
                ' btnWaage_click.
                If Wiegenaktiv Then
                    TimerWaage.Enabled = True
                End If

            Else
                ' Retries go through Timer_Waageneu, up to 4 when the connect returns unconnected
                ' and up to 2 after an exception; after that the symbol turns red, a message
                ' appears and the counter resets, and Waage_verbunden also resets it on success.
                If WaageVerbTest < 4 Then
                    WaageVerbTest += 1
                    Timer_Waageneu.Enabled = True
                Else
                    WaageVerbTest = 0
                    btnwaage.BackgroundImage = My.Resources.Symbol_Waage_rot
                    MessageBox.Show("Verbindung mit Waage nicht möglich!")
                End If
            End If
        Catch ex As Exception
            log_schreiben(ex.Message, TraceEventType.Error)
            Cursor = Cursors.Default
            If WaageVerbTest < 2 Then
                WaageVerbTest += 1
                Timer_Waageneu.Enabled = True
            Else
                WaageVerbTest = 0
                btnwaage.BackgroundImage = My.Resources.Symbol_Waage_rot
                MessageBox.Show("Verbindung mit Waage nicht möglich!")
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Closes reader, writer, network stream and client, marks the scale red and reconnects at
    ''' once; callers run this after any send or read error.
    ''' </summary>
    Private Sub Waage_trennen()
        If Not IsNothing(stream) Then

            streamr.Close()
            streamr.Dispose()

            streamw.Close()
            streamw.Dispose()

            stream.Close()
            stream.Dispose()
        End If

        client.Close()

        btnwaage.Enabled = True
        btnwaage.BackgroundImage = My.Resources.Symbol_Waage_rot
        Waage_verbinden()

    End Sub

    Private Sub Waage_verbunden()
        btnwaage.BackgroundImage = My.Resources.Symbol_Waage_grün
        btnwaage.Enabled = True
        WaageVerbTest = 0
    End Sub

    Private Sub btnWaage_click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If My.Settings.Waage_log Then
            log_Waage("Button Waage wurde gedrückt")
        End If

        ' Periodic weighing is switched on only when an input module is set and the part has
        ' changed; the command is sent either way.
        If Eingangsmodul > 0 And Teilgewechselt Then
            Wiegenaktiv = True
        End If
        Waage_Befehl_senden()
    End Sub

    ''' <summary>
    ''' The optional sender and e give this method an event-handler signature so it can also be
    ''' called directly; the periodic scale timer is stopped while a command is in progress.
    ''' </summary>
    Private Sub Waage_Befehl_senden(Optional sender As System.Object = Nothing, Optional e As System.EventArgs = Nothing)
        TimerWaage.Enabled = False
        If WerkstaufWaage = 0 Then
            MsgBox("Es wurde für dieses Werkstück kein Gewicht hinterlegt!", vbOKOnly, "Achtung")
            Exit Sub
        End If
        Dim Befehl As String
        ' "<RN>" is sent normally and "<RM>" while Waagebelegt is set.
        Befehl = "<RN>"
        If Waagebelegt Then
            Befehl = "<RM>"
        End If
        ' Grey and disabled marks the wait for a reply; Waage_verbunden sets the button back to
        ' green and enabled.
        btnwaage.BackgroundImage = My.Resources.Symbol_Waage_grau
        btnwaage.Enabled = False
        Try
            ' Buffered reader data is dropped before sending, so an earlier line is not taken as
            ' the reply to this command.
            streamr.DiscardBufferedData()
            stream.Flush()
            streamw.WriteLine(Befehl)
            Info_Waage.Close()
            streamw.Flush()

        Catch ex As Exception
            log_schreiben("Fehler Waage Befehl senden" & ex.Message, TraceEventType.Error)
            Waage_trennen()
            Exit Sub
        End Try

        ' Stopped again by a reply; a read that fails leaves it running, and its tick reports
        ' the missing data in Info_Waage.
        Timer_Timeout.Enabled = True
        Waage_abfragen()

    End Sub

    ''' <summary>
    ''' Returns one line from the scale, waiting up to the stream's 6 second read timeout; on
    ''' failure it reconnects and returns "nix", which callers must check for instead of a reading.
    ''' </summary>
    Private Function Waage_Antwort_empfangen() As String

        Dim empfangen As String
        Try
            empfangen = streamr.ReadLine()

        Catch ex As Exception
            log_schreiben("Fehler Waage Werte lesen" & ex.Message, TraceEventType.Error)
            Waage_trennen()
            Return "nix"
        End Try
        Return empfangen
    End Function

#End Region
End Class
