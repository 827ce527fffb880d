' Starts or resumes a team's shift on the monitor form. SchichtStarten matches the team's key code
' against the decoded list on the Einstellungen form, then loads cycle and piece targets from the
' chosen workpiece or the team settings. It then prepares the data source for the production mode,
' either counter-module timers or the planning-time interface file. Every early exit comes before
' the history start row is written and the shift buttons are switched, so a rejected start leaves
' the history and buttons unchanged. The day offset stored in that row is what a later resume
' (BezVorgang 11) subtracts to recover the shift's start day.
Imports System.IO
Partial Public Class Monitor
    Inherits System.Windows.Forms.Form

    'Variablen zur Schnittstellensteuerung

    Sub SchichtStarten(BezVorgang As Byte)
        Dim KeyCodeTeam As String
        Try
            ' Any failure of the lookup, including ToString on a missing result, lands in the
            ' Catch and aborts the start before anything is written.
            KeyCodeTeam = NG_EinstellungenTableAdapter.GetKeyCode(lblTeamName.Text).ToString
        Catch ex As Exception
            log_schreiben(ex.Message, Diagnostics.TraceEventType.Error)
            MsgBox("Verbindung zum Server ist fehlgeschlagen!", MsgBoxStyle.OkOnly, "Achtung")
            Exit Sub
        End Try
        Dim Freigabe As Boolean = False
        Dim Schrittgeschw As Decimal
        Dim Dateipfad As String = "Schnittstelle\" & lblTeamName.Text & ".txt"
        Dim Datumakt As Date = DatumZeitTableAdapter.GetDatumZeit
        Dim Timeraktuell As Date = Now
        Dim TabHistorie As New DataTable
        Dim TabWerkstueck As New DataTable

        ' Local clock minus server clock, dates kept. For example, local 08:00:05 against
        ' server 08:00:00 gives 5 seconds.
        Zeitdifferenz = Timeraktuell.Subtract(Datumakt)
        ' Both placeholder values count as "no key stored"; a key that appears on more than one
        ' team is rejected as well.
        If KeyCodeTeam = "-------------------" Or KeyCodeTeam = "-------dummy-------" Then
            MsgBox("Es wurde kein KEY-Code zum Aufzeichnen von Daten für dieses Team hinterlegt. Bitte wenden sie sich an ihren Administrator!", MsgBoxStyle.OkOnly, "Achtung")
            Exit Sub
        ElseIf CInt(NG_EinstellungenTableAdapter.GetAnzahlCodes(KeyCodeTeam)) > 1 Then
            MsgBox("Der verwendete KEY-Code dieses Teams ist mehrmals angegeben worden. Bitte wenden sie sich an ihren Administrator!", MsgBoxStyle.OkOnly, "Achtung")
            Exit Sub
        End If
        ' Each list entry is hex-encoded and decoded before comparing, and the first match unlocks
        ' the start. An empty list leaves Freigabe False and aborts.
        For Each zeile As String In Einstellungen.lbKeyCode.Items
            If KeyCodeTeam = HexToString(zeile) Then
                Freigabe = True
                Exit For
            End If
        Next zeile

        If Freigabe = False Then
            MsgBox("Der hinterlegte KEY-Code ist nicht gültig. Bitte wenden sie sich an ihren Administrator!", MsgBoxStyle.OkOnly, "Achtung")
            Exit Sub
        End If
        Takteauslassen = My.Settings.Takte_auslassen

        einfacheSGEIngabe = ZeileEinst("einfacheSGEingabe")
        If ProdModi > 3 Then
            MA_Anzahl = NG_MitarbeiterlisteTableAdapter.GetMA_Anzahl(lblTeamName.Text)
        End If
        If btnplus.Visible = True Then
            ' When the plus button is shown, the count before the slash in the label (for example
            ' "3" from "3/5") replaces any value read from the database above.
            MA_Anzahl = Split(lblMAAnz.Text, "/")(0)
        End If
        ' The general workpiece, or a named workpiece with no stored row, falls back to the team's
        ' settings and sets Werkstueckaktuell to 0.
        If cbWerkstueck.Text = My.Resources.ProjektStrings.allgWerkstueckStr Then
            Taktmax = ZeileEinst("Taktzeit")
            Stueck = ZeileEinst("Stueck")
            Werkstueckaktuell = 0
            If chbStueckanzeige.Visible = True Then
                TaktSchnitt = NG_Einstellungen_TaktSchnittTableAdapter.GetZeileTeam(lblTeamName.Text).Rows(0)("TaktSchnitt")
            End If
        Else
            TabWerkstueck = NG_WerkstueckdatenTableAdapter.GetZeileWerkstueck(lblTeamName.Text, cbWerkstueck.Text)
            If TabWerkstueck.Rows.Count > 0 Then
                Taktmax = TabWerkstueck.Rows(0)("Taktzeit")
                Stueck = TabWerkstueck.Rows(0)("Stueck")
                Werkstueckaktuell = TabWerkstueck.Rows(0)("IDNummer")
                If chbStueckanzeige.Visible = True Then
                    TaktSchnitt = NG_WerkstueckdatenTaktSchnittTableAdapter.GetTaktSchnitt(TabWerkstueck.Rows(0)("IDNummer")).Value
                End If
            Else
                Taktmax = ZeileEinst("Taktzeit")
                Stueck = ZeileEinst("Stueck")
                Werkstueckaktuell = 0
                If chbStueckanzeige.Visible = True Then
                    TaktSchnitt = NG_Einstellungen_TaktSchnittTableAdapter.GetZeileTeam(lblTeamName.Text).Rows(0)("TaktSchnitt")
                End If
            End If

        End If
        ' Zeitdifferenz, Takteauslassen, Taktmax and Stueck have already been assigned by the time
        ' this check can abort.
        If ProdModi > 3 And MA_Anzahl = 0 Then
            MsgBox("Bitte mindestens einen Mitarbeiter für den Schichtstart zuweisen!", MsgBoxStyle.OkOnly, "Achtung")
            Exit Sub
        End If
        If My.Settings.Takt_manuell_starten = True Then
            btnTaktstart.Visible = True
        End If
        lvTakt.Items.Clear()
        If BezVorgang = 11 Then
            TabHistorie = NG_HistorieTableAdapter.GetletzteZeile(lblTeamName.Text)
            ' A resume is only allowed in the same production mode that the last history row was
            ' written with.
            If CInt(TabHistorie.Rows(0)("Modus")) <> ProdModi Then
                MsgBox("Der eingestellte Produktionsmodus stimmt nicht mit dem Modus der fortzuführenden Schicht überein. Bitte Modus wechseln oder neue Schicht starten!", MsgBoxStyle.OkOnly, "Achtung")
                Exit Sub
            End If
            StartTag = CDate(TabHistorie.Rows(0)("Datum")).AddDays(CInt(TabHistorie.Rows(0)("Tagwechsel")) * -1)
            Schichtaktuell = TabHistorie.Rows(0)("Schicht")
        Else
            StartTag = Datumakt.Date
        End If
        Select Case ProdModi
            Case 0
                SignalWaage = False
                TimerStatusAbfrage.Enabled = True
                TimerPlanzeiten.Enabled = False
                If Eingangsmodul = 0 Then   'Keine Taktgenerierung aktiv (nur Stückzahl)
                    Wiegenaktiv = True
                    TimerWaage.Enabled = True
                End If


                If Eingangsmodul > 0 Then   'Störungszähler abholen
                    pbpresse.Visible = True
                    ' The counter values are read into locals here, unlike the mode 1, 2, 4
                    ' branch, which also sets counter handling.
                    Dim StartWertSignal As Integer = DELib.DapiDIGetCounter(Eingangsmodul, SignalChannel, 1)
                    Dim StartWertSchlecht As Integer = DELib.DapiDIGetCounter(Eingangsmodul, Signalschlecht, 1)
                    Dim Startwertvorgang As Integer = DELib.DapiDIGetCounter(Eingangsmodul, 7, 1)
                    Dim Startwertfehler As Integer = DELib.DapiDIGetCounter(Eingangsmodul, 6, 1)
                End If
            Case 3, 5, 6
                ' The delete is tried up to ten times. A successful delete makes the next
                ' File.Exists false and ends the loop, and a message appears only if the tenth
                ' attempt also fails.
                For I = 1 To 10
                    If File.Exists(Dateipfad) Then
                        Try
                            My.Computer.FileSystem.DeleteFile(Dateipfad)
                        Catch
                            If I = 10 Then
                                MsgBox("Alte Planzeiten konnten nicht gelöscht werden!", MsgBoxStyle.OkOnly, "Achtung!")
                            End If
                        End Try
                    Else
                        Exit For
                    End If
                Next
                ' Old planning-time rows for the team are cleared too, so the planning timer
                ' starts from an empty transfer.
                NG_ZeitübergabeTableAdapter.DeleteTeamName(lblTeamName.Text)
                TimerStatusAbfrage.Enabled = False
                TimerPlanzeiten.Enabled = True
            Case 1, 2, 4
                Modul_bestimmen()
                ' With no module found, the start stops here, before the history insert and the
                ' button changes.
                If Eingangsmodul = 0 Then
                    TimerStatusAbfrage.Enabled = False
                    Exit Sub
                End If
                'Variablen mit den Zählerständen initialisieren (Stückzahl, Stückzahl Schlecht Vorgang, Fehlercode
                Dim StartWertSignal As Integer = DELib.DapiDIGetCounter(Eingangsmodul, SignalChannel, 1)
                Dim StartWertSchlecht As Integer = DELib.DapiDIGetCounter(Eingangsmodul, Signalschlecht, 1)
                If SignalStueck < 8 Then    'Zähler für kleine Stückzahl wird als Schnittstelle verwendet
                    Dim StartWertStueck As Integer = DELib.DapiDIGetCounter(Eingangsmodul, SignalStueck, 1)
                End If
                Try
                    ' Errors from the counter-handling command are swallowed, so the start
                    ' continues with the module's current setting.
                    DELib.DapiSpecialCommand(Eingangsmodul, 10, 1, My.Settings.Modul_Abfrageintervall, 0)    'Counterhandling einstellen
                Catch
                End Try
                TimerStatusAbfrage.Enabled = True
                TimerPlanzeiten.Enabled = False
        End Select
        produktiv = False
        ' Rows are filtered by the start day, current shift and team, so a resumed shift picks up
        ' the rejects already booked for it.
        TabHistorie = NG_HistorieTableAdapter.GetZeilevonVorgang(6, StartTag.Date, Schichtaktuell, lblTeamName.Text)
        Schlechtstueck = 0
        If TabHistorie.Rows.Count > 0 Then
            For Each zeile As DataRow In TabHistorie.Rows
                Schlechtstueck += CInt(zeile("Stueck"))    'Ausschussmenge aufsummieren
            Next
        End If

        ' Both reference times use the local clock, not the server time.
        letzterTakt = Timeraktuell 'Setzen der letzten Statusänderung auf Startzeit der Schicht
        letzteStoerung = Timeraktuell

        ' The last argument before the mode is the day offset between StartTag and the server
        ' date: 0 for a new shift, and 1 when resuming a shift begun the previous day.
        NG_HistorieTableAdapter.InsertStatus(TeamID, produktiv, BezVorgang, 0, " ", Schichtaktuell, MA_Anzahl, DateDiff("d", StartTag, Datumakt.Date), ProdModi, 0, 0)
        btnSchichtStart.Enabled = False
        btnSchichtEnde.Enabled = True
        btnPause.Enabled = True
        btnStorno.Enabled = True

        Tabelleaktualisieren()

        lblNG.Text = ZeileEinst("Nutzungsgrad").ToString & " %"         'Einstellungen aktualiersieren
        ' A negative efficiency setting hides both the value label and its caption.
        If CDec(ZeileEinst("Nutzungsgrad")) < 0 Then lblNG.Visible = False : Label5.Visible = False Else lblNG.Visible = True : Label5.Visible = True
        lblSchicht.Text = Schichtaktuell.ToString
        lblStueck.Text = "0"
        lblNGIST.Text = "00,00 %"

        NG_EinstellungenTableAdapter.UpdateStatus(3, lblTeamName.Text)    'Status bei Teameinstellungen ändern
        Dim SchlechtText As String
        If Schlechtstueck > 0 Then SchlechtText = " / " & Schlechtstueck.ToString Else SchlechtText = ""
        ' This recomputes the displayed total from history, so a resumed shift shows its earlier
        ' output rather than the "0" set above.
        SummeStueck = NG_HistorieTableAdapter.GetprodStueck(StartTag, lblTeamName.Text, lblSchicht.Text)
        SummeStueck = Math.Round(SummeStueck, 2)

        If ModiLaufm = True Then    'Anzeige des Durchführunsgwertes
            If My.Settings.Stueckanzeige_Modus = 0 Then
                lblStueck.Text = SummeStueck.ToString & SchlechtText
            Else
                lblStueck.Text = (SummeStueck - Schlechtstueck).ToString & SchlechtText
            End If
        Else
            ' Non-length modes show whole pieces via CInt, which rounds. With a total of 12.6, two
            ' rejects and display mode 1, CInt(10.6) gives "11 / 2".
            If My.Settings.Stueckanzeige_Modus = 0 Then
                lblStueck.Text = CInt(SummeStueck).ToString & SchlechtText
            Else
                lblStueck.Text = CInt(SummeStueck - Schlechtstueck).ToString & SchlechtText

            End If

        End If

        'Letzte Zustandsänderungen aus History verschieben (wird als Schichtstart gesehen)
        If BezVorgang = 10 Then
            IDStarttakt = NG_HistorieTableAdapter.GetletzteZeile(lblTeamName.Text).Rows(0)("IDNummer")
            alteDaten_verschieben(Datumakt)
        End If
        If btnBemerkung.Visible = True Then Nachricht_anzeigen(1)

    End Sub

    ''' <summary>
    ''' The diary window covers one month up to the date shown on the form, with both ends passed as
    ''' dd.MM.yyyy strings. Status 1 queries by shift, and any other value uses the general query
    ''' with a "%" wildcard. The reader form is opened only when rows exist, and it receives the
    ''' table and the status.
    ''' </summary>
    Private Sub Nachricht_anzeigen(StatusLesen As Byte)
        Dim Tabtagbuch As New DataTable
        If StatusLesen = 1 Then
            Tabtagbuch = NG_TagebuchTableAdapter.GetStatus1(CDate(lblDatum.Text).AddMonths(-1).ToString("dd.MM.yyyy"), lblTeamName.Text, lblSchicht.Text, CDate(lblDatum.Text).ToString("dd.MM.yyyy"))
        Else
            Tabtagbuch = NG_TagebuchTableAdapter.GetZeilenTagebuch(CDate(lblDatum.Text).AddMonths(-1).ToString("dd.MM.yyyy"), CDate(lblDatum.Text).ToString("dd.MM.yyyy"), "%", lblTeamName.Text, 0, 99, 2, 2)
        End If
        If Tabtagbuch.Rows.Count > 0 Then
            Nachricht_lesen.TabelleTagebuchlesen = Tabtagbuch
            Nachricht_lesen.Status = StatusLesen
            Nachricht_lesen.Show()
        End If
    End Sub
End Class
