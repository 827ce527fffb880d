' Computes and shows the live ratio of productive time to counted time, the piece count and the
' colored machine status on the monitor form, and drives output channels 0 to 3 of Ausgangsmodul
' to match. NG_Anzeige sums the rows of DiagrammTabelle, adds the open interval since letzterTakt,
' and always ends by calling Statusanzeige, which sets colors, the reason and type boxes and the
' outputs from produktiv, Pauseaktiv and the selected reason. The other handlers check the server
' before opening windows or on a timer, list each finished cycle and refresh the piece sum, map a
' chosen reason to its type, derive ProdModi from three setting flags, and on closing book the
' open interval into the history. They share form fields such as produktiv, letzterTakt, Stueck,
' SummeStueck and ProdModi.
Imports DELib
Imports System.Threading
Partial Public Class Monitor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Has two nearly identical branches: for ProdModi above 3, every stored duration is weighted
    ''' by the row's Mitarbeiter and the open interval by MA_Anzahl; otherwise durations are summed
    ''' unweighted and the piece label is also refreshed.
    ''' </summary>
    Public Sub NG_Anzeige()

        Dim NGIst As Decimal = 0 'NG
        Dim aktTeam As String = lblTeamName.Text
        Dim ZeitSumOhneStör As Decimal = 0
        Dim prodZeit As Decimal = 0
        ' Taken once so the open interval is measured against a single instant for the whole
        ' calculation.
        Dim aktJetzt As Date = Now
        Dim StillZeit As Decimal = 0
        Dim ProdZeitJetzt As Decimal = 0
        Dim StueckAnzeige As String
        Dim AbzgStillAktuell As Decimal
        Dim StueckProVorg As Decimal = 0


        ' When the setting keineProd is on and the "no production" reason is shown, the open
        ' interval is not counted at all.
        Dim ProdNG As Boolean = My.Settings.keineProd And cbStoergrund.Text = My.Resources.ProjektStrings.keineProdStr

        If ProdModi > 3 Then 'mit Signaleingang.

            For Each ZeileDiagramm As DataRow In DiagrammTabelle.Rows

                AbzgStillAktuell = 0

                ' A stop whose text is a planned stop reason in TabellegeplStill gets up to
                ' maxgeplant times 60 deducted, capped at its Dauer. Example: maxgeplant 10 gives
                ' 600; Dauer 420 deducts 420 so the row adds nothing; Dauer 900 deducts 600 and
                ' adds 300.
                If CByte(ZeileDiagramm("Vorgang")) = 3 Then 'Störung habe den geplanten Stillstand abgezogen

                    ' Single quotes are doubled so a reason containing an apostrophe still forms a
                    ' valid DataTable filter.
                    If TabellegeplStill.Select("Stoergrund = '" & ZeileDiagramm("Text").ToString().Replace("'", "''") & "'").Length > 0 Then
                        AbzgStillAktuell = CDec(TabellegeplStill.Select("Stoergrund = '" & ZeileDiagramm("Text").ToString().Replace("'", "''") & "'")(0)("maxgeplant")) * 60
                        ' The cap to Dauer only applies when the looked-up deduction is positive.
                        If AbzgStillAktuell > 0 Then
                            If CDec(ZeileDiagramm("Dauer")) < AbzgStillAktuell Then AbzgStillAktuell = CDec(ZeileDiagramm("Dauer"))
                        End If
                    End If

                End If

                ' Vorgang 5 rows are excluded from the denominator; the closing handler writes
                ' Vorgang 5 for pauses.
                If CByte(ZeileDiagramm("Vorgang")) <> 5 Then ZeitSumOhneStör += (CDec(ZeileDiagramm("Dauer")) - AbzgStillAktuell) * CInt(ZeileDiagramm("Mitarbeiter"))

                ' The numerator takes only productive rows at their full Dauer, with no
                ' planned-stop deduction.
                If CBool(ZeileDiagramm("produktiv")) Then prodZeit += CDec(ZeileDiagramm("Dauer")) * CInt(ZeileDiagramm("Mitarbeiter"))

            Next

            'Die Stillstandszeit bis jetzt absolut in Sekunden.
            If ProdNG Then
                StillZeit = 0
            Else
                ' Weighted by MA_Anzahl so the open interval is on the same person-time scale as
                ' the stored rows.
                StillZeit = aktJetzt.Subtract(letzterTakt).TotalSeconds * MA_Anzahl
            End If

            'Die Prodzeit bis jetzt absolut in Sekunden.
            If produktiv And Not (ProdModi = 6) Then
                ' The open interval counts as productive only when running and not in mode 6; in
                ' mode 6 it enters only the denominator.
                ProdZeitJetzt = StillZeit
            End If

            ' Guards the division; when the total is not positive the label keeps its previous
            ' text.
            If (ZeitSumOhneStör + StillZeit) > 0 Then
                AbzgStillAktuell = 0
                ' Live mode applies only during a running shift without a pause; otherwise the
                ' evaluation branch uses only the stored rows.
                If Not Pauseaktiv And btnSchichtEnde.Enabled Then

                    ' Index 2 is the planned-stop type (see cbStoergrund_SelectedIndexChanged);
                    ' the current reason's maxgeplant times MA_Anzahl times 60 is deducted, capped
                    ' at StillZeit. Example: maxgeplant 5 and MA_Anzahl 2 give 600; with StillZeit
                    ' 240 the whole open stop is deducted.
                    If cbStoertyp.SelectedIndex = 2 Then
                        If (cbStoergrund.SelectedItem IsNot Nothing) Then
                            If TabellegeplStill.Select("Stoergrund = '" & cbStoergrund.SelectedItem.ToString().Replace("'", "''") & "'").Length > 0 Then
                                AbzgStillAktuell = CDec(TabellegeplStill.Select("Stoergrund = '" & cbStoergrund.SelectedItem.ToString().Replace("'", "''") & "'")(0)("maxgeplant")) * MA_Anzahl * 60
                                If AbzgStillAktuell > 0 Then
                                    If StillZeit < AbzgStillAktuell Then AbzgStillAktuell = StillZeit
                                End If
                            End If
                        End If
                    End If
                    If (ZeitSumOhneStör + StillZeit - AbzgStillAktuell) > 0 Then
                        ' Example: prodZeit 3000, ProdZeitJetzt 0, ZeitSumOhneStör 3600, StillZeit
                        ' 400, no deduction: 3000 / 4000 * 100 = 75 %.
                        NGIst = (prodZeit + ProdZeitJetzt) / (ZeitSumOhneStör + StillZeit - AbzgStillAktuell) * 100
                    End If

                Else ' Auswertungsmodus
                    ' The open interval is ignored here; only finished rows count.
                    If ZeitSumOhneStör > 0 Then NGIst = prodZeit / ZeitSumOhneStör * 100
                End If
                ' NGIst stays 0 when the inner denominator is not positive, so the label then
                ' shows 0 %.
                NGIst = Math.Round(NGIst, 2)
                lblNGIST.Text = NGIst.ToString & " %"
            End If 'verhindert Div/0

        Else  'keine Unterscheidung zwischen MA-Anz. in Prozentrechnung.
            ' Same row logic as above, but without multiplying by Mitarbeiter.
            For Each ZeileDiagramm As DataRow In DiagrammTabelle.Rows

                AbzgStillAktuell = 0

                If CByte(ZeileDiagramm("Vorgang")) = 3 Then 'Störung habe den geplanten Stillstand abgezogen

                    If TabellegeplStill.Select("Stoergrund = '" & ZeileDiagramm("Text").ToString().Replace("'", "''") & "'").Length > 0 Then
                        AbzgStillAktuell = CDec(TabellegeplStill.Select("Stoergrund = '" & ZeileDiagramm("Text").ToString().Replace("'", "''") & "'")(0)("maxgeplant")) * 60
                        If AbzgStillAktuell > 0 Then
                            If CDec(ZeileDiagramm("Dauer")) < AbzgStillAktuell Then AbzgStillAktuell = CDec(ZeileDiagramm("Dauer"))
                        End If
                    End If

                End If

                If CByte(ZeileDiagramm("Vorgang")) <> 5 Then ZeitSumOhneStör += CDec(ZeileDiagramm("Dauer")) - AbzgStillAktuell
                If CBool(ZeileDiagramm("produktiv")) Then prodZeit += CDec(ZeileDiagramm("Dauer"))

            Next
            'Die Stillstandszeit bis jetzt absolut in Sekunden.
            If ProdNG Then
                StillZeit = 0
            Else
                ' Unweighted, matching the unweighted row sums of this branch.
                StillZeit = aktJetzt.Subtract(letzterTakt).TotalSeconds
            End If


            'Die Prodzeit bis jetzt absolut in Sekunden.
            If produktiv And Not (ProdModi = 6) Then
                ProdZeitJetzt = StillZeit
            End If
            If (ZeitSumOhneStör + StillZeit) > 0 Then
                AbzgStillAktuell = 0
                If Not Pauseaktiv And btnSchichtEnde.Enabled Then

                    If cbStoertyp.SelectedIndex = 2 Then
                        If (cbStoergrund.SelectedItem IsNot Nothing) Then
                            If TabellegeplStill.Select("Stoergrund = '" & cbStoergrund.SelectedItem.ToString().Replace("'", "''") & "'").Length > 0 Then
                                ' Unlike the weighted branch, the planned-stop deduction is not
                                ' multiplied by MA_Anzahl here.
                                AbzgStillAktuell = CDec(TabellegeplStill.Select("Stoergrund = '" & cbStoergrund.SelectedItem.ToString().Replace("'", "''") & "'")(0)("maxgeplant")) * 60
                                If AbzgStillAktuell > 0 Then
                                    If StillZeit < AbzgStillAktuell Then AbzgStillAktuell = StillZeit
                                End If
                            End If
                        End If
                    End If

                    If (ZeitSumOhneStör + StillZeit - AbzgStillAktuell) > 0 Then
                        NGIst = (prodZeit + ProdZeitJetzt) / (ZeitSumOhneStör + StillZeit - AbzgStillAktuell) * 100
                    End If

                    ' Bad pieces are appended to the label as " / n" only when there are any.
                    If Schlechtstueck > 0 Then
                        StueckAnzeige = " / " & Schlechtstueck.ToString
                    Else
                        StueckAnzeige = ""
                    End If
                    ' A SignalStueck below 8 enables the counter: the value from DapiDIGetCounter
                    ' for that channel is multiplied by Stueck to give pieces not yet in
                    ' SummeStueck.
                    If SignalStueck < 8 Then
                        StueckProVorg = CInt(DapiDIGetCounter(Eingangsmodul, SignalStueck, 0)) * Stueck
                    End If

                    ' For ModiLaufm, the running interval is extrapolated: ProdZeitJetzt / Taktmax
                    ' * Stueck is added. Example: 30 / 60 * 2 adds 1.00 to SummeStueck. A
                    ' Stueckanzeige_Modus other than 0 subtracts the bad pieces.
                    If ModiLaufm Then
                        If My.Settings.Stueckanzeige_Modus = 0 Then
                            lblStueck.Text = (SummeStueck + Math.Round((ProdZeitJetzt / Taktmax) * Stueck, 2)).ToString & StueckAnzeige
                        Else
                            lblStueck.Text = (SummeStueck - CDec(Schlechtstueck) + Math.Round((ProdZeitJetzt / Taktmax) * Stueck, 2)).ToString & StueckAnzeige
                        End If
                    Else
                        If My.Settings.Stueckanzeige_Modus = 0 Then
                            ' Convert.ToInt32 on a Decimal rounds to the nearest integer, halves
                            ' to even, so 12.5 shows as 12.
                            lblStueck.Text = Convert.ToInt32(SummeStueck + StueckProVorg).ToString & StueckAnzeige
                        Else
                            lblStueck.Text = Convert.ToInt32(SummeStueck + StueckProVorg - CDec(Schlechtstueck)).ToString & StueckAnzeige
                        End If
                    End If

                Else

                    If ZeitSumOhneStör > 0 Then NGIst = prodZeit / ZeitSumOhneStör * 100

                End If
                NGIst = Math.Round(NGIst, 2)
                lblNGIST.Text = NGIst.ToString & " %"
            End If


        End If 'Ende kein Signaleingang

        ' Runs even when the division guard skipped the label, so colors and outputs always follow
        ' the current state.
        Statusanzeige()

    End Sub

    ''' <summary>
    ''' Chooses the display by priority: produktiv, then Pauseaktiv, then idle or stop. The four
    ''' output calls set exactly one index to 1: index 2 when productive, 1 during a pause, 0 when
    ''' idle, 3 on a stop.
    ''' </summary>
    Private Sub Statusanzeige()

        '. Farbanzeige
        If produktiv Then
            pbproduktiv.BackColor = Color.Green
            If ProdModi < 6 Then
                lblZeitSumme.BackColor = Color.Green
                lblZeitSumme.Visible = True
            End If
            ' While producing, the reason falls back to the unexplained reason with type 3 unless
            ' the fixed-stop box is ticked. Setting SelectedItem to a different item raises
            ' cbStoergrund_SelectedIndexChanged, which writes the reason to the server.
            If chbStoerungfix.Checked = False Then 'Bei fester Störung diese nicht verändern.
                cbStoergrund.Enabled = True
                cbStoertyp.Enabled = True
                cbStoergrund.SelectedItem = My.Resources.ProjektStrings.unbegruendetStr
                cbStoertyp.SelectedIndex = 3

                ' Disabled only after the values are set, so the user cannot change the reason
                ' while production runs.
                cbStoergrund.Enabled = False
                cbStoertyp.Enabled = False
            End If

            btnStoerneu.Enabled = False

            ' A reason-entry window left open from a stop is closed once production resumes.
            Stoergrunderfassung.Close()

            'Ausgangsmodul
            If Ausgangsmodul <> 0 Then
                DapiDOSet1(Ausgangsmodul, 0, 0)
                DapiDOSet1(Ausgangsmodul, 1, 0)
                DapiDOSet1(Ausgangsmodul, 2, 1)
                DapiDOSet1(Ausgangsmodul, 3, 0)
            End If

        ElseIf Pauseaktiv Then
            pbproduktiv.BackColor = Color.Blue
            If ProdModi < 6 Then
                lblZeitSumme.BackColor = Color.Blue
                lblZeitSumme.Visible = True
            End If


            cbStoergrund.SelectedItem = My.Resources.ProjektStrings.unbegruendetStr
            cbStoertyp.SelectedIndex = 3
            cbStoergrund.Enabled = False
            cbStoertyp.Enabled = False


            btnStoerneu.Enabled = False


            'Ausgangsmodul
            If Ausgangsmodul <> 0 Then
                DapiDOSet1(Ausgangsmodul, 0, 0)
                DapiDOSet1(Ausgangsmodul, 1, 1)
                DapiDOSet1(Ausgangsmodul, 2, 0)
                DapiDOSet1(Ausgangsmodul, 3, 0)
            End If
        Else

            cbStoergrund.Enabled = True
            cbStoertyp.Enabled = True

            ' Idle (gray, timer label hidden) when no shift has been started or the "no
            ' production" reason is active under keineProd; any other non-productive, non-pause
            ' state is a stop.
            If btnSchichtStart.Enabled Or (My.Settings.keineProd And cbStoergrund.Text = My.Resources.ProjektStrings.keineProdStr) Then


                pbproduktiv.BackColor = Color.DarkGray
                lblZeitSumme.Visible = False


                'Ausgangsmodul
                If Ausgangsmodul <> 0 Then
                    DapiDOSet1(Ausgangsmodul, 0, 1)
                    DapiDOSet1(Ausgangsmodul, 1, 0)
                    DapiDOSet1(Ausgangsmodul, 2, 0)
                    DapiDOSet1(Ausgangsmodul, 3, 0)
                End If

            Else 'Störung
                pbproduktiv.BackColor = Color.Red
                If ProdModi < 6 Then
                    lblZeitSumme.BackColor = Color.Red
                    lblZeitSumme.Visible = True
                End If


                btnStoerneu.Enabled = True

                'Ausgangsmodul
                If Ausgangsmodul <> 0 Then
                    DapiDOSet1(Ausgangsmodul, 0, 0)
                    DapiDOSet1(Ausgangsmodul, 1, 0)
                    DapiDOSet1(Ausgangsmodul, 2, 0)
                    DapiDOSet1(Ausgangsmodul, 3, 1)
                End If

                ' With simple reason entry, an unexplained stop opens the reason window; the
                ' Visible check keeps it from being reopened on every call.
                If cbStoergrund.Text = My.Resources.ProjektStrings.unbegruendetStr And einfacheSGEIngabe AndAlso Stoergrunderfassung.Visible = False Then

                    Try 'nur ausführen wenn eine Verbindung besteht
                        ' Only a connection probe: the value is discarded, and a failure stops
                        ' TimerDiagrammzeichnen and leaves the window closed.
                        Dim datumServer = DatumZeitTableAdapter.GetDatumZeit
                        Dim serverZeit As Date = datumServer.Value
                    Catch ex As Exception
                        log_schreiben(ex.Message, TraceEventType.Error)
                        Stoergrunderfassung.Close()
                        TimerDiagrammzeichnen.Enabled = False
                        MsgBox("Verbindung zum Server ist fehlgeschlagen!", vbOKOnly, "Achtung")
                        Exit Sub
                    End Try

                    Stoergrunderfassung.Show()

                End If

            End If
        End If

    End Sub

    ''' <summary>
    ''' Each tick reads the server time, stores the local offset in Zeitdifferenz, shows the server
    ''' date and refreshes the note. Example for the day check: StartTag on a Monday and server date
    ''' on Wednesday gives 2, which ends the shift; Tuesday gives 1 and does not.
    ''' </summary>
    Private Sub TimerDatum_PushBem_Tick(sender As Object, e As EventArgs) Handles TimerDatum_PushBem.Tick

        Dim serverZeit As Date

        Try
            Dim datumServer = DatumZeitTableAdapter.GetDatumZeit
            serverZeit = datumServer.Value
        Catch ex As Exception
            log_schreiben(ex.Message, TraceEventType.Error)
            Stoergrunderfassung.Close()
            ' On failure nothing is updated, so Zeitdifferenz keeps its last value.
            Exit Sub
        End Try


        'Verschiebung eintragen 
        Zeitdifferenz = Now.Subtract(serverZeit)


        lblDatum.Text = serverZeit.ToString("dd.MM.yyyy")

        If btnBemerkung.Visible Then Nachricht_anzeigen(2)

        If CByte(DateDiff("d", StartTag, serverZeit.Date)) > 1 Then
            ' Set before the shift-end call; the closing handler uses it to decide whether the
            ' start row can be deleted.
            EndeStartautom = True
            btnSchichtEnde_Click(Nothing, Nothing)
            MsgBox("Maximale Schichtlänge erreicht, bitte neue Schicht starten!", vbOKOnly, "Achtung")
        End If

    End Sub

    ''' <summary>
    ''' Adds Takte list rows, each showing TaktZeit / Takte rounded to one decimal. Example:
    ''' TaktZeit -12, Takte 3, not productive gives three blue "Zeitgewinn" rows of 4.0. It then
    ''' reloads SummeStueck from the server and updates the piece label, the piece factor and the
    ''' workpiece id.
    ''' </summary>
    Private Sub lv_eintragen(TaktZeit As Decimal, Takte As Integer)
        Dim StatusText As String
        Dim StatusFarbe As Color
        Dim StueckAnzeige As String
        Dim StueckProVorg As Decimal = 0

        If produktiv Then
            StatusText = My.Resources.ProjektStrings.ProduktionStr
            StatusFarbe = Color.Green
        Else
            If TaktZeit > 0 Then
                StatusText = My.Resources.ProjektStrings.StillstandStr
                StatusFarbe = Color.Red
            Else
                StatusText = "Zeitgewinn"
                StatusFarbe = Color.Blue
            End If
        End If
        ' The sign only picks the status text; rows always show the absolute time.
        If TaktZeit < 0 Then TaktZeit *= -1

        For x As Integer = 1 To Takte
            With lvTakt.Items.Add((Math.Round(TaktZeit / Takte, 1)).ToString("0.0"))
                .UseItemStyleForSubItems = False
                .SubItems.Add(StatusText).ForeColor = StatusFarbe
            End With
        Next
        ' Scrolls so the newest row is visible.
        lvTakt.TopItem = lvTakt.Items(lvTakt.Items.Count - 1)

        If Schlechtstueck > 0 Then
            StueckAnzeige = " / " & Schlechtstueck.ToString
        Else
            StueckAnzeige = ""
        End If

        Try
            ' The stored piece sum for the shift start day, team and shift number, rounded to two
            ' decimals.
            SummeStueck = Math.Round(CDec(NG_HistorieTableAdapter.GetprodStueck(StartTag, lblTeamName.Text, CByte(lblSchicht.Text))), 2)

            If SignalStueck < 8 Then
                StueckProVorg = CInt(DapiDIGetCounter(Eingangsmodul, SignalStueck, 0)) * Stueck
            End If
            If ModiLaufm Then
                If My.Settings.Stueckanzeige_Modus = 0 Then
                    ' No extrapolation here, since this runs after a cycle has been listed.
                    lblStueck.Text = SummeStueck.ToString & StueckAnzeige
                Else
                    lblStueck.Text = (SummeStueck - CDec(Schlechtstueck)).ToString & StueckAnzeige
                End If

            Else
                If My.Settings.Stueckanzeige_Modus = 0 Then
                    lblStueck.Text = Convert.ToInt32(SummeStueck + StueckProVorg).ToString & StueckAnzeige
                Else
                    lblStueck.Text = Convert.ToInt32(SummeStueck + StueckProVorg - CDec(Schlechtstueck)).ToString & StueckAnzeige
                End If
            End If

        Catch ex As Exception
            log_schreiben(ex.Message, TraceEventType.Error)
            Stoergrunderfassung.Close()
            TimerDiagrammzeichnen.Enabled = False
            MsgBox("Verbindung zum Server ist fehlgeschlagen!", vbOKOnly, "Achtung")
            Exit Sub
        End Try

        ' Applied only after the label was computed with the old factor; a server failure exits
        ' earlier and leaves Stueck and Werkstueckaktuell unchanged.
        Stueck = Stueckneu

        ' The general workpiece is stored as id 0; any other uses IDNummer from the first matching
        ' row.
        If cbWerkstueck.Text = My.Resources.ProjektStrings.allgWerkstueckStr Then
            Werkstueckaktuell = 0
        Else
            Werkstueckaktuell = CInt(NG_WerkstueckdatenTableAdapter.GetZeileWerkstueck(lblTeamName.Text, cbWerkstueck.Text).Rows(0)("IDNummer"))
        End If

    End Sub

    ''' <summary>
    ''' Probes the server before opening the overview, and on failure stops TimerDiagrammzeichnen
    ''' instead of opening it.
    ''' </summary>
    Private Sub btnStoeruebersicht_Click(sender As Object, e As EventArgs) Handles btnStoeruebersicht.Click
        'Listenauswertung

        Try
            Dim datumServer = DatumZeitTableAdapter.GetDatumZeit
            Dim serverZeit As Date = datumServer.Value
        Catch ex As Exception
            log_schreiben(ex.Message, TraceEventType.Error)
            TimerDiagrammzeichnen.Enabled = False
            MsgBox("Verbindung zum Server ist fehlgeschlagen!", vbOKOnly, "Achtung")
            Exit Sub
        End Try

        Uebersicht_Stoerungen.Show()
        Uebersicht_Stoerungen.lblTeam.Text = lblTeamName.Text

    End Sub

    ''' <summary>
    ''' Saves the chosen reason to the server first; if that fails, the type box is not updated. The
    ''' four built-in reasons map to indexes 3, 0, 1 and 2; other reasons use their stored Stoertyp
    ''' minus 1, so Stoertyp 2 selects index 1, matching the SelectedIndex + 1 written on closing.
    ''' </summary>
    Private Sub cbStoergrund_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbStoergrund.SelectedIndexChanged

        cbStoertyp.Focus()
        Try
            NG_EinstellungenTableAdapter.UpdateaktStoerung(cbStoergrund.Text, lblTeamName.Text)
        Catch ex As Exception
            log_schreiben(ex.Message, TraceEventType.Error)
            MsgBox("Verbindung zum Server ist fehlgeschlagen!", vbOKOnly, "Achtung")
            Exit Sub
        End Try

        Select Case cbStoergrund.Text

            Case My.Resources.ProjektStrings.unbegruendetStr
                cbStoertyp.SelectedIndex = 3
            Case My.Resources.ProjektStrings.sonstorganisatStoerStr
                cbStoertyp.SelectedIndex = 0
            Case My.Resources.ProjektStrings.sonsttechnischeStoerStr
                cbStoertyp.SelectedIndex = 1
            Case My.Resources.ProjektStrings.sonstgeplanterStillstandStr
                cbStoertyp.SelectedIndex = 2
            Case My.Resources.ProjektStrings.keineProdStr

                If My.Settings.keineProd = True Then
                    'Den zugehörigen Typ Unbegründet zuweisen.
                    cbStoertyp.SelectedIndex = 3
                Else
                    ' Without keineProd, the "no production" reason is treated like any other
                    ' listed reason.
                    cbStoertyp.SelectedIndex = CByte(NG_StoergrundlisteTableAdapter.GetZeileStoergrund(lblTeamName.Text, cbStoergrund.Text).Rows(0)("Stoertyp")) - 1
                End If


            Case Else
                cbStoertyp.SelectedIndex = CByte(NG_StoergrundlisteTableAdapter.GetZeileStoergrund(lblTeamName.Text, cbStoergrund.Text).Rows(0)("Stoertyp")) - 1
        End Select

        ' Under keineProd, choosing or leaving that reason switches between idle and stop, so
        ' status and display are refreshed at once.
        If My.Settings.keineProd Then
            Update_Status()
            Statusanzeige()
        End If

        Tabelleaktualisieren()

    End Sub

    Private Sub btnAuswertungen_Click(sender As Object, e As EventArgs) Handles btnAuswertungen.Click
        ' Activate brings the window to the front when it is already open.
        AuswertungenUebersicht.Show()
        AuswertungenUebersicht.Activate()
    End Sub

    ''' <summary>
    ''' Maps the settings flags Maschine, Signaleingang and TaktSignal to ProdModi: all three give
    ''' 1, Maschine with Signaleingang gives 2, Maschine alone 3, Signaleingang without Maschine 4
    ''' regardless of TaktSignal, TaktSignal alone 5, none 6. NG_Anzeige uses values above 3 for the
    ''' weighted branch, and 6 changes how the open interval is booked.
    ''' </summary>
    Private Sub Produktionsmodus()
        If ZeileEinst("Maschine") Then

            If ZeileEinst("Signaleingang") Then

                If ZeileEinst("TaktSignal") Then
                    ProdModi = 1 ' ohne Takt
                Else
                    ProdModi = 2 ' nur Signal
                End If

            Else
                ProdModi = 3 'nur Maschine
            End If


        Else
            If ZeileEinst("Signaleingang") Then

                ProdModi = 4 'Eingangssignal ohne Maschine
            Else
                If ZeileEinst("TaktSignal") Then
                    ProdModi = 5 'Takt bei Leertakt ohne Signal und Maschine
                Else
                    ProdModi = 6 'Kein Eingangssignal und kein Takt
                End If

            End If

        End If


    End Sub

    Private Sub btnEinstellungen_Click(sender As Object, e As EventArgs) Handles btnEinstellungen.Click
        Einstellungen.Show()
        Einstellungen.Activate()
    End Sub

    Private Sub btnzurueck_Click(sender As Object, e As EventArgs) Handles btnzurueck.Click
        NGMain.Close()
    End Sub

    ''' <summary>
    ''' During a running shift, asks for confirmation: Yes books the open interval and sets the team
    ''' status to 1, No cancels closing. The outputs are then cleared.
    ''' </summary>
    Private Sub Monitor_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        ' Programm beenden.

        Dim result As MsgBoxResult
        ' One instant for all intervals written below.
        Dim jetzt As Date = Now

        ' A failed server read here is logged and does not raise out of Closing.
        Dim serverZeit As Date
        Try
            Dim datumServer = DatumZeitTableAdapter.GetDatumZeit
            serverZeit = datumServer.Value
        Catch ex As Exception
            log_schreiben(ex.Message, TraceEventType.Error)
        End Try

        ' Same "no production" test as in NG_Anzeige.
        Dim ProdNG As Boolean = cbStoergrund.Text = My.Resources.ProjektStrings.keineProdStr And My.Settings.keineProd

        If btnSchichtEnde.Enabled = True Then 'Keine neue Schicht wurde gestartet oder dasProgramm vorzeitig verlassen.
            result = MsgBox("Soll das Programm wirklich geschlossen werden?", vbYesNo, "Abfrage")
            Select Case result

                ' If the team's last history row is still the start row, the shift was ended
                ' automatically and the reason is unexplained, the start row is deleted instead of
                ' booking an interval.
                Case vbYes

                    'gestartete Daten wieder löschen :

                    'Halte Überprüfung nicht schön, trotzdem Einbau- abgespeicherte Daten wieder löschen.
                    'wenn keine Änderung zu dem letzten Eintrag seit dem Starten war, Eintrag löschen.
                    If (IDStarttakt = CInt(NG_HistorieTableAdapter.GetletzteZeile(lblTeamName.Text).Rows(0)("IDNummer"))) And EndeStartautom = True And cbStoergrund.Text = My.Resources.ProjektStrings.unbegruendetStr Then

                        NG_HistorieTableAdapter.DeleteZeile(IDStarttakt)

                    Else 'alte oder Eingangssignal vorhanden

                        ' The counter is read with last argument 1 here, unlike 0 in the display
                        ' code; the result times Stueck becomes the piece count to book.
                        If SignalStueck < 8 Then
                            Stueck = CInt(DapiDIGetCounter(Eingangsmodul, SignalStueck, 1)) * Stueck
                        End If

                        ' As at the shift end: mode 6 books each plan share at its signal, so the
                        ' time since the last signal is a stop and carries no pieces.
                        If ProdModi = 6 Then produktiv = False

                        ' For a stop, counted pieces are first booked as a productive row with
                        ' duration 0, then the stop itself: Vorgang 5 for a pause, otherwise type
                        ' SelectedIndex + 1 with the reason text, skipped under "no production".
                        If produktiv = False Then
                            'Ungeplanten Stillstand eintragen 
                            If SignalStueck < 8 And Stueck > 0 Then
                                NG_HistorieTableAdapter.InsertStatus(TeamID, True, 0, 0, "", CByte(lblSchicht.Text), MA_Anzahl, DateDiff("d", StartTag, serverZeit.Date), ProdModi, Stueck, Werkstueckaktuell)
                            End If

                            If Pauseaktiv Then
                                NG_HistorieTableAdapter.InsertStatus(TeamID, produktiv, 5, jetzt.Subtract(letzterTakt).TotalSeconds, "", CByte(lblSchicht.Text), MA_Anzahl, DateDiff("d", StartTag, serverZeit.Date), ProdModi, 0, 0)
                                Tabelleaktualisieren()
                            Else
                                If ProdNG = False Then
                                    NG_HistorieTableAdapter.InsertStatus(TeamID, produktiv, cbStoertyp.SelectedIndex + 1, jetzt.Subtract(letzterTakt).TotalSeconds, cbStoergrund.Text, CByte(lblSchicht.Text), MA_Anzahl, DateDiff("d", StartTag, serverZeit.Date), ProdModi, 0, Werkstueckaktuell)
                                End If
                                Tabelleaktualisieren()
                            End If
                        Else 'Produktiv
                            'Der Stueckzählerstand wird an Laufmeter weitergegeben.
                            If ModiLaufm Then Stueck = Math.Round(((CDec(jetzt.Subtract(letzterTakt).TotalSeconds) / Taktmax) * Stueck), 2)
                            'Alle Produktivdaten aufzeichnen, Taktzeit hier zunächst alle Steigend.
                            NG_HistorieTableAdapter.InsertStatus(TeamID, produktiv, 0, jetzt.Subtract(letzterTakt).TotalSeconds, "", CByte(lblSchicht.Text), MA_Anzahl, DateDiff("d", StartTag, serverZeit.Date), ProdModi, Stueck, Werkstueckaktuell)

                            ' For ModiLaufm the pieces booked above were derived from time: 90 s,
                            ' Taktmax 60 and Stueck 2 give 3.00.
                            Tabelleaktualisieren()
                        End If


                    End If
                    ' Written after either path, including when the start row was deleted.
                    NG_EinstellungenTableAdapter.UpdateStatus(1, lblTeamName.Text)

                Case vbNo
                    ' Returns before the outputs are reset, so they keep their state while the
                    ' form stays open.
                    e.Cancel = True
                    Exit Sub
            End Select

        End If

        'Ausgangsmodul
        If Ausgangsmodul <> 0 Then
            ' All four outputs are set to 0 on every completed close, whether or not a shift was
            ' running.
            DapiDOSet1(Ausgangsmodul, 0, 0)
            DapiDOSet1(Ausgangsmodul, 1, 0)
            DapiDOSet1(Ausgangsmodul, 2, 0)
            DapiDOSet1(Ausgangsmodul, 3, 0)
        End If

    End Sub


End Class
