' Books production cycles for one team by polling for handed-over cycle times and timing each
' cycle with a one-shot timer. TimerPlanzeiten_Tick takes a new cycle time, piece count and
' workpiece from a text file named after the team or from the team's first database row. It then
' writes the interval since letzterTakt to the history table and arms TimerTakt for the next
' cycle. If TimerTakt fires before a new handover arrives, TimerTakt_Tick books the interval,
' stops itself and leaves produktiv False. Both handlers share letzterTakt, letzteStoerung,
' produktiv, Taktmax, Stueck and MA_Anzahl, and both read the server time first and abort if that
' fails.
Imports System.IO

Partial Public Class Monitor
    Inherits System.Windows.Forms.Form

#Region "Timer_Tick"

    ''' <summary>
    ''' Polling handler: runs the whole handover only when the file or a database row exists, but
    ''' refreshes the elapsed-time label on every tick.
    ''' </summary>
    Private Sub TimerPlanzeiten_Tick(sender As Object, e As EventArgs) Handles TimerPlanzeiten.Tick
        Dim idplanzeit As Integer

        Dim plzeile As DataRow
        Dim Zeit As Decimal

        ' Status code written to history: 0 stays for a productive interval, the disturbance type
        ' index plus one for a non-productive one, 11 for no production.
        Dim StoerungVorhanden As Byte = 0 'Störung nicht gefunden
        Dim Uebergabetext As String = ""

        Dim Daten As String
        Dim teile() As String
        Dim pfad As String = My.Settings.Pfad_Zeituebergabe & "\" & lblTeamName.Text & ".txt"
        Dim plneu As String
        Dim pstueckneu As String
        Dim werkstuecknamealt As String
        Dim neueZeit As Boolean
        Dim Startzeit As DateTime
        Dim AktuelleZeit As DateTime
        Dim Uebergabestueck As Decimal
        Dim ze As String
        Dim neueWerkstueck As Boolean = False
        Dim pz As Integer = 0
        Dim pfT As Decimal
        pfT = 0
        Try
            ' The server date feeds the day offset DateDiff("d", StartTag, Startzeit.Date) in
            ' every history insert; local Now measures the intervals.
            Startzeit = DatumZeitTableAdapter.GetDatumZeit
            AktuelleZeit = Now
        Catch ex As Exception
            log_schreiben(ex.Message, TraceEventType.Error)
            TimerPlanzeiten.Enabled = False
            TimerTakt.Enabled = False
            TimerDiagrammzeichnen.Enabled = False
            Stoergrunderfassung.Close()
            MsgBox("Verbindung zum Server ist fehlgeschlagen!", , "Achtung")
            ' Only polling is switched back on, so the next tick retries the server; TimerTakt
            ' stays off until a handover arms it again.
            TimerPlanzeiten.Enabled = True
            Exit Sub
        End Try

        If NG_ZeitübergabeTableAdapter.GetPlanzeiten(lblTeamName.Text).Rows.Count > 0 Or File.Exists(pfad) Then
            'Zeit
            Zeitdifferenz = AktuelleZeit.Subtract(Startzeit)
            ' Off while the handover runs, so no further tick starts midway; the Finally block
            ' turns it back on for every exit path.
            TimerPlanzeiten.Enabled = False
            Try

            If File.Exists(pfad) Then
                Try
                    Daten = My.Computer.FileSystem.ReadAllText(pfad, System.Text.Encoding.Default)
                    ze = Daten
                    ' Counts semicolons to pick the file layout: "90" has none, "90;3" has one,
                    ' "90;3;name" has two.
                    For i As Integer = 0 To ze.Length - 1
                        'sicherstellen, dass ausschließlich die Anzahl an Rohteilen übergeben wird, welche für den jeweiligen Takt gedacht sind.
                        If CType(ze(i), String) = ";" Then
                            pz += 1
                        End If
                    Next

                    If pz > 0 Then
                        'neues Schema, mit Werkstückübergabe
                        teile = Daten.Split(";"c)
                        ' Points become commas before CDec, e.g. "120.5;3" gives plneu "120,5" and
                        ' pstueckneu "3".
                        plneu = Replace(teile(0), ".", ",")
                        pstueckneu = Replace(teile(1), ".", ",")
                        If pz > 1 Then 'Werkstückname wird nur übergeben und ausgewertet, wenn er auch bei Verlängerung mit übergeben wird.
                            werkstuecknamealt = teile(2)

                            If Not werkstuecknamealt Is Nothing Then
                                ' A name missing from the combo list falls back to the general
                                ' workpiece, so the selection always holds a known entry.
                                For Each item As String In cbWerkstueck.Items
                                    If item = werkstuecknamealt Then
                                        neueWerkstueck = True
                                    End If
                                Next
                                If Not neueWerkstueck Then
                                    'Für den Fall, dass bei der Verlängerung ein anderer Workspace verwendet wird, wo das jetzige Werkstück nicht angelegt oder an der Maschine nicht zugelassen ist, wird das Allgemeine Werkstück verwendet
                                    cbWerkstueck.Text = My.Resources.ProjektStrings.allgWerkstueckStr
                                Else
                                    cbWerkstueck.Text = werkstuecknamealt
                                End If
                            End If
                        End If
                        If Not pstueckneu Is Nothing Then
                            Stueckneu = CDec(pstueckneu)
                        End If
                    Else
                        'Bei Verlängerung von Takt zu Takt wird ohne Werkstücktrennung gearbeitet
                        'Altes Schema, ohne Werkstückübergabe
                        plneu = Replace(Daten, ".", ",")
                    End If

                    ' A non-numeric or non-positive time leaves Taktmax unchanged.
                    If IsNumeric(plneu) AndAlso CDec(plneu) > 0 Then
                        Taktmax = CDec(plneu)
                    End If

                    plneu = ""
                    pstueckneu = ""
                    ' The file is deleted only after it was parsed. A read error leaves it in
                    ' place, and the next tick reads it again. Content that cannot be parsed is
                    ' logged and deleted.
                    My.Computer.FileSystem.DeleteFile(pfad)
                Catch ex As Exception
                    log_schreiben(ex.Message, TraceEventType.Error)
                    ' An IOException keeps the file for a retry; any other error, such as a failed
                    ' conversion, removes it so it cannot fail on every tick.
                    If Not TypeOf ex Is IOException Then File.Delete(pfad)
                    TimerPlanzeiten.Enabled = True
                    Exit Sub
                End Try
            End If

            ' The database row is read after the file, so its positive Zeit and Stueck override
            ' values taken from the file.
            If NG_ZeitübergabeTableAdapter.GetPlanzeiten(lblTeamName.Text).Rows.Count > 0 Then
                plzeile = NG_ZeitübergabeTableAdapter.GetPlanzeiten(lblTeamName.Text).Rows(0)
                idplanzeit = CInt(plzeile("Idnummer"))
                If Not IsDBNull(plzeile("Werkstueck")) Then
                    werkstuecknamealt = plzeile("Werkstueck").ToString
                Else
                    ' An empty name matches no combo item unless an empty one exists, so it
                    ' selects the general workpiece.
                    werkstuecknamealt = ""
                End If
                neueWerkstueck = False

                If Not werkstuecknamealt Is Nothing Then
                    For Each item As String In cbWerkstueck.Items
                        If item = werkstuecknamealt Then
                            neueWerkstueck = True
                        End If
                    Next
                    If Not neueWerkstueck Then
                        'Für den Fall, dass bei der Verlängerung ein anderer Workspace verwendet wird, wo das jetzige Werkstück nicht angelegt oder an der Maschine nicht zugelassen ist, wird das Allgemeine Werkstück verwendet
                        cbWerkstueck.Text = My.Resources.ProjektStrings.allgWerkstueckStr
                    Else
                        cbWerkstueck.Text = werkstuecknamealt
                    End If
                End If

                If Not IsDBNull(plzeile("Zeit")) Then
                    If CType(plzeile("Zeit"), Decimal) > 0 Then
                        Taktmax = CDec(plzeile("Zeit"))
                    End If
                End If
                If Not IsDBNull(plzeile("Stueck")) Then
                    If CType(plzeile("Stueck"), Decimal) > 0 Then
                        Stueckneu = CDec(plzeile("Stueck"))
                    End If
                End If
            End If

            'Takt
            TimerTakt.Enabled = False
            Timerpbar.Enabled = False
            ' The running cycle is cancelled before the handover row is deleted; a new cycle is
            ' armed further down.
            pbarTaktzeit.Value = 0

            'Zeitsignal wieder löschen
            NG_ZeitübergabeTableAdapter.DeleteZeit(idplanzeit)

            ' A handover during a pause ends the pause and takes over the planned piece count,
            ' without booking the elapsed time.
            If Pauseaktiv Then
                Stueck = Stueckneu 'neue Stückzahlplanung für Pause übernehmen
                If cbWerkstueck.Text = My.Resources.ProjektStrings.allgWerkstueckStr Then
                    Werkstueckaktuell = 0
                Else
                    ' Uses IDNummer of the first row found for the team and the selected
                    ' workpiece.
                    Werkstueckaktuell = CInt(NG_WerkstueckdatenTableAdapter.GetZeileWerkstueck(lblTeamName.Text, cbWerkstueck.Text).Rows(0).Item("IDNummer"))
                End If
                Pause(False)

                produktiv = True
                If ProdModi = 6 Then
                    letzterTakt = AktuelleZeit

                    ' Mode 6 writes a negative non-productive row of type 4 and a positive
                    ' productive row of the same per-worker cycle time, Taktmax / MA_Anzahl.
                    NG_HistorieTableAdapter.InsertStatus(TeamID, False, 4, Taktmax / MA_Anzahl * (-1), My.Resources.ProjektStrings.unbegruendetStr, CByte(lblSchicht.Text), MA_Anzahl, DateDiff("d", StartTag, Startzeit.Date), ProdModi, 0, 0)
                    NG_HistorieTableAdapter.InsertStatus(TeamID, True, 0, Taktmax / MA_Anzahl, "", CByte(lblSchicht.Text), MA_Anzahl, DateDiff("d", StartTag, Startzeit.Date), ProdModi, Stueckneu, Werkstueckaktuell)
                    produktiv = True

                    Call lv_eintragen(Taktmax / MA_Anzahl, 1)

                End If
                Call Tabelleaktualisieren()

            Else
                ' Seconds since the last booked cycle, e.g. 150 s.
                Zeit = AktuelleZeit.Subtract(letzterTakt).TotalSeconds

                If ProdModi = 6 Then
                    produktiv = False
                    ' In mode 6 only the excess over the per-worker cycle counts as disturbance:
                    ' Taktmax 120, MA_Anzahl 2, 150 s elapsed gives 150 - 60 = 90.
                    Zeit = Zeit - Taktmax / MA_Anzahl
                End If

                If Not produktiv Then
                    ' Adding one keeps 0 reserved for productive rows; with no type selected the
                    ' index -1 gives 0.
                    StoerungVorhanden = CByte(cbStoertyp.SelectedIndex + 1)
                    Uebergabetext = cbStoergrund.Text
                    Uebergabestueck = 0
                    ' Resets the clock shown in lblZeitSumme.
                    letzteStoerung = AktuelleZeit
                Else
                    Uebergabestueck = Stueck

                End If

                letzterTakt = AktuelleZeit

                ' The no-production reason, when enabled in the settings, books status 11 with
                ' zero time instead of a disturbance.
                If cbStoergrund.Text = My.Resources.ProjektStrings.keineProdStr And My.Settings.keineProd Then
                    StoerungVorhanden = 11
                    Zeit = 0
                    Uebergabetext = " "
                End If

                NG_HistorieTableAdapter.InsertStatus(TeamID, produktiv, StoerungVorhanden, Zeit, Uebergabetext, CByte(lblSchicht.Text), MA_Anzahl, DateDiff("d", StartTag, Startzeit.Date), ProdModi, Uebergabestueck, Werkstueckaktuell)
                ZeilezuTabelle(StoerungVorhanden, Zeit, Uebergabetext, Uebergabestueck)

                ' Forces produktiv False so mode 6 never buffers time below.
                If ProdModi = 6 Then
                    produktiv = False
                End If

                Call lv_eintragen(Zeit, 1)

                ' Unused cycle time is carried into the next cycle: Taktmax 120, MA_Anzahl 2, Zeit
                ' 45 gives pfT 15.
                If My.Settings.Zeit_Puffern And produktiv Then
                    If Not btnplus.Visible Then
                        'Wird bei getakteten Prozessen die Taktzeit des Pufferns übernommen.
                        pfT = Taktmax / MA_Anzahl - Zeit
                    Else
                        pfT = Taktmax - Zeit
                    End If
                End If
                produktiv = True

                ' Intervals over 3 s redraw the diagram; shorter ones only refresh the status
                ' display.
                If Zeit > 3 Then
                    TimerDiagrammzeichnen_Tick(Nothing, Nothing)
                Else
                    Statusanzeige()
                End If

                ' Mode 6 books the next cycle as productive immediately instead of arming
                ' TimerTakt.
                If ProdModi = 6 Then
                    letzterTakt = AktuelleZeit
                    NG_HistorieTableAdapter.InsertStatus(TeamID, True, 0, Taktmax / MA_Anzahl, "", CByte(lblSchicht.Text), MA_Anzahl, DateDiff("d", StartTag, Startzeit.Date), ProdModi, Stueck, Werkstueckaktuell)
                    produktiv = True
                    Tabelleaktualisieren()
                    Call lv_eintragen(Taktmax / MA_Anzahl, 1)
                End If
            End If


            ' The headcount is refreshed before the timer interval below is derived from it;
            ' MA_Anzahl must not be zero there.
            If ProdModi > 3 Then 'Dynamisch MA-Anzahl
                MA_Anzahl = CInt(NG_MitarbeiterlisteTableAdapter.GetMA_Anzahl(lblTeamName.Text))
            End If

            If Not ProdModi = 6 Then
                If Not btnplus.Visible Then
                    ' Taktmax 120 and MA_Anzahl 2 give 60000 ms; with pfT 15 the interval grows to
                    ' 75000 ms.
                    TimerTakt.Interval = Convert.ToInt32(Taktmax / MA_Anzahl * 1000)
                Else
                    TimerTakt.Interval = Convert.ToInt32(Taktmax * 1000)
                End If

                If pfT > 0 Then
                    TimerTakt.Interval += Convert.ToInt32(pfT * 1000)
                End If

                ' The progress bar maximum equals the interval and the bar starts full.
                pbarTaktzeit.Maximum = TimerTakt.Interval
                pbarTaktzeit.Value = pbarTaktzeit.Maximum
                TimerTakt.Enabled = True
                Timerpbar.Enabled = True
            End If
            Call Update_Status()

            Finally
                TimerPlanzeiten.Enabled = True
            End Try
        End If

        ' Shows minutes and seconds since letzteStoerung: 125 s gives "02:05".
        lblZeitSumme.Text = Fix(CInt(AktuelleZeit.Subtract(letzteStoerung).TotalSeconds) / 60).ToString("00") & ":" & (CInt(AktuelleZeit.Subtract(letzteStoerung).TotalSeconds) Mod 60).ToString("00")

    End Sub

    ''' <summary>
    ''' One-shot handler for a cycle that ran out without a handover; it stops itself, and in the
    ''' shown code only TimerPlanzeiten_Tick re-arms it.
    ''' </summary>
    Private Sub TimerTakt_Tick(sender As Object, e As EventArgs) Handles TimerTakt.Tick
        Dim Zeit As Decimal
        ' Pieces booked for this cycle, the current planned count unless the cycle follows a
        ' pause.
        Dim StueckTakt As Decimal = Stueck
        Dim Startzeit As DateTime
        Dim AktuelleZeit As DateTime

        Try
            Startzeit = DatumZeitTableAdapter.GetDatumZeit
        Catch ex As Exception
            ' Unlike the polling handler, nothing here re-enables a timer, so cycle timing stops
            ' until a handover arrives.
            log_schreiben(ex.Message, TraceEventType.Error)
            produktiv = False
            TimerTakt.Enabled = False
            Timerpbar.Enabled = False
            TimerDiagrammzeichnen.Enabled = False
            pbarTaktzeit.Value = 0
            MsgBox("Verbindung zum Server ist fehlgeschlagen!", , "Achtung")
            Exit Sub
        End Try

        AktuelleZeit = Now
        Zeitdifferenz = AktuelleZeit.Subtract(Startzeit)
        'Pufferübernahme nach Pause
        If PuffernachPause > 0 Then
            ' The first cycle after a pause is booked with zero pieces, and the pause flags are
            ' cleared so this happens once.
            StueckTakt = 0
            PuffernachPause = 0
            Pauseaktiv = False
        End If

        Zeit = AktuelleZeit.Subtract(letzterTakt).TotalSeconds

        letzterTakt = AktuelleZeit
        ' Both clocks restart here, so the next handover measures from this moment.
        letzteStoerung = AktuelleZeit
        ' Books the interval as status 0 with the produktiv value set before this tick.
        NG_HistorieTableAdapter.InsertStatus(TeamID, produktiv, 0, Zeit, "", CByte(lblSchicht.Text), MA_Anzahl, DateDiff("d", StartTag, Startzeit.Date), ProdModi, StueckTakt, Werkstueckaktuell)
        ZeilezuTabelle(0, Zeit, "", StueckTakt)

        Call lv_eintragen(Zeit, 1)

        If ProdModi > 3 Then 'Dynamisch MA-Anzahl
            MA_Anzahl = CInt(NG_MitarbeiterlisteTableAdapter.GetMA_Anzahl(lblTeamName.Text))
        End If

        ' Time running past this point counts as non-productive at the next handover, unless mode
        ' 6 or a pause changes it.
        produktiv = False

        TimerTakt.Enabled = False
        Timerpbar.Enabled = False
        pbarTaktzeit.Value = 0

        If Zeit > 3 Then
            TimerDiagrammzeichnen_Tick(Nothing, Nothing)
        Else
            Statusanzeige()
        End If

        Call Update_Status()

    End Sub
#End Region

End Class
