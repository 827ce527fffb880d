' Lets a user pick a team, date and shift number, then loads that shift's start row, first cycle
' and last cycle from either the NG_Historie_ALT table or the NG_Historie table and shows their
' times and piece counts. aktualisieren fills IDStart, IDersterTakt, IDletzterTakt, ZeileTakt and
' SchlechtSt. btnspeichern_Click relies on those values to rewrite the three rows' times and
' durations and to post the change in reject count. Changing team, date or shift number reruns
' aktualisieren, and so does deleting a shift. An ID of -1 marks a part with nothing to edit,
' which blocks saving.
Imports System.ComponentModel

Public Class Schichtbearbeiten
    ''' <summary>
    ''' Row ID of the shift's start row. It is 0 while searching, -1 once aktualisieren finds no
    ''' shift, and positive when loaded.
    ''' </summary>
    Dim IDStart As Integer
    ''' <summary>
    ''' Row ID of the shift's first cycle. Its end is not editable, but its duration is recomputed
    ''' from the new shift start when saving.
    ''' </summary>
    Dim IDersterTakt As Integer
    ''' <summary>
    ''' Row ID of the shift's last cycle. It is set to -1 when there is none or when that row's
    ''' Dauer is 0.
    ''' </summary>
    Dim IDletzterTakt As Integer
    Public uebergabe As Integer
    ''' <summary>
    ''' Reject count as last loaded or saved; saving inserts only the change against it.
    ''' </summary>
    Dim SchlechtSt As Integer
    ''' <summary>
    ''' Last history row read by aktualisieren. After a full load this is the last cycle, and saving
    ''' copies its date, time, team, worker and mode fields into the reject-correction row.
    ''' </summary>
    Dim ZeileTakt As DataRow

    ''' <summary>
    ''' Which teams are offered depends on NGMain.Rechte. Admins and the resource value alleStr see
    ''' every team in NG_Einstellungen. A group login sees the active teams of its group. Anyone
    ''' else sees only the team named by the rights string.
    ''' </summary>
    Private Sub letzter_Takt_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = NGMain
        Dim dtRechte As New DataTable
        'Daten aufbereiten
        If NGMain.Rechte <> "AdminRecht" And NGMain.Rechte <> My.Resources.ProjektStrings.alleStr Then
            If NGMain.BereichGruppe Then
                dtRechte = NG_EinstellungenTableAdapter.GetZeilenaktiveGruppe(NGMain.Rechte)
                For Each Zeile As DataRow In dtRechte.Rows
                    cbTeam.Items.Add(Zeile("TeamName"))
                Next
            Else
                cbTeam.Items.Add(NGMain.Rechte)
            End If
        Else
            For Each Zeile As DataRow In NG_EinstellungenTableAdapter.GetData.Rows
                cbTeam.Items.Add(Zeile("TeamName"))
            Next
        End If
        ' Assigning dtpDatum.Value raises its ValueChanged event when the value changes, so
        ' aktualisieren can already run here before any team is selected.
        dtpDatum.Value = DatumZeitTableAdapter.GetDatum
        dtpTaktendeEnde.Value = DatumZeitTableAdapter.GetDatumZeit
        ' uebergabe is public. It holds 5 while this form runs and is set to 10 before the fault
        ' overview opens.
        uebergabe = 5
    End Sub

    Private Sub btnzurueck_Click(sender As Object, e As EventArgs) Handles btnzurueck.Click
        Me.Close()
    End Sub

    Private Sub cbTeam_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbTeam.SelectedIndexChanged
        aktualisieren()
    End Sub

    Sub aktualisieren()
        'Funktion um den letzten Takt und die letzte Schicht des Teams zu finden 
        If nudSchicht.Text = "" Then Exit Sub
        Dim SchichtNr As Byte = nudSchicht.Text
        Dim Uhrzeit As DateTime = DatumZeitTableAdapter.GetDatumZeit
        Dim AnzahlSt As Integer
        Dim ZeilevonVorgang As DataTable
        Dim dtMinMax As New DataTable, ZeileAnfang As DataRow
        Dim dtMaxMin As New DataTable
        Dim dtSumme As New DataTable

        ' These are reset so that a shift found in neither table leaves both IDs at 0 and falls
        ' into the clearing blocks below.
        IDStart = 0
        IDletzterTakt = 0
        ' The result holds rows tagged Reihe MIN, MAX and Start. A positive MIN ID means the shift
        ' exists in NG_Historie_ALT, and that table is then used for every lookup of the start
        ' side.
        dtMaxMin = SQL_Abfragen.SQL_Anweisung(SQL_Abfragen.TextMAXMIN, dtpDatum.Value.Date, cbTeam.Text, SchichtNr)
        If CInt(dtMaxMin.Select("Reihe='MIN'")(0).Item("IDNummer")) > 0 Then
            IDersterTakt = dtMaxMin.Select("Reihe='MIN'")(0).Item("IDNummer")
            ZeileTakt = NG_Historie_ALTTableAdapter.GetZeileIDNummer(IDersterTakt).Rows(0)
            IDStart = dtMaxMin.Select("Reihe='Start'")(0).Item("IDNummer")
            ' Cycles exist but no start row does. The user can delete the shift, after which
            ' aktualisieren reloads, or decline, which leaves without filling the form.
            If IDStart = 0 Then
                If MsgBox("Daten für diese Schicht beschädigt. Soll die Schicht gelöscht werden?", vbYesNo, "Abfrage") = MsgBoxResult.Yes Then
                    Dim TeamID As Integer = NG_EinstellungenTableAdapter.GetZeileTeam(cbTeam.Text).Rows(0).Item("IDNummer")
                    NG_Historie_ALTTableAdapter.DeleteSchicht(dtpDatum.Value, TeamID, CType(nudSchicht.Text, Byte?))
                    MsgBox("Daten wurden gelöscht!", vbOKOnly, "Info")
                    aktualisieren()
                    Exit Sub
                Else
                    Exit Sub
                End If
            End If
            ZeileAnfang = NG_Historie_ALTTableAdapter.GetZeileIDNummer(IDStart).Rows(0)
            dtSumme = SQL_Abfragen.SQL_Anweisung(SQL_Abfragen.TextSummen, dtpDatum.Value.Date, cbTeam.Text, SchichtNr)
            ' A missing STK or STORNO row means no pieces or rejects were booked, so the count
            ' becomes 0.
            If dtSumme.Select("Reihe = 'STK'").Length = 0 Then
                AnzahlSt = 0
            Else
                AnzahlSt = dtSumme.Select("Reihe='STK'")(0).Item("Summe")
            End If
            If dtSumme.Select("Reihe = 'STORNO'").Length = 0 Then
                SchlechtSt = 0
            Else
                SchlechtSt = dtSumme.Select("Reihe='STORNO'")(0).Item("Summe")
            End If
            ' ReadOnly = Nothing is False for a Boolean, so each read-only box is unlocked just
            ' for the assignment and locked again afterwards.
            tbVorgangStart.ReadOnly = Nothing
            tbVorgangStart.Text = Auswertungen.VorgangID_zu_Text(ZeileTakt.Item("Vorgang"))
            If tbVorgangStart.Text = "P" Then tbVorgangStart.Text = "Produktion"
            tbVorgangStart.ReadOnly = True
            tbTextStart.ReadOnly = Nothing
            tbTextStart.Text = ZeileTakt.Item("Text").ToString
            tbTextStart.ReadOnly = True
            tbTaktEndeStart.ReadOnly = Nothing
            ' The first cycle's end is shown as text in the form hh:mm:ss dd.MM.yyyy. The save
            ' parses this text back with CDate.
            tbTaktEndeStart.Text = CType(ZeileTakt.Item("Zeit"), TimeSpan).ToString("hh\:mm\:ss") & " " & CDate(ZeileTakt.Item("Datum")).ToString("dd.MM.yyyy")
            tbTaktEndeStart.ReadOnly = True
            ' The start row's date and time columns are joined into one DateTime, which becomes
            ' the value the user edits.
            dtpTaktstartStart.Value = CDate(CDate(ZeileAnfang.Item("Datum")).ToString("dd.MM.yyyy") & " " & CType(ZeileAnfang.Item("Zeit"), TimeSpan).ToString("hh\:mm\:ss"))
            lblStueck.Text = AnzahlSt.ToString()
            tbSchlechtSt.Text = SchlechtSt.ToString
        Else
            ' This falls back to NG_Historie, which uses the same MIN/MAX/Start layout, when
            ' NG_Historie_ALT has no cycle for this shift.
            dtMinMax = MaxiDsTableAdapter.GetMINMAXHIST(cbTeam.Text, SchichtNr, dtpDatum.Value.Date)
            If CInt(dtMinMax.Select("Reihe='MIN'")(0).Item("IDNummer")) > 0 Then
                IDersterTakt = dtMinMax.Select("Reihe='MIN'")(0).Item("IDNummer")
                ZeileTakt = NG_HistorieTableAdapter.GetZeileIDNummer(IDersterTakt).Rows(0)
                IDStart = dtMinMax.Select("Reihe='Start'")(0).Item("IDNummer")
                If IDStart = 0 Then
                    If MsgBox("Daten für diese Schicht beschädigt. Soll die Schicht gelöscht werden?", vbYesNo, "Abfrage") = MsgBoxResult.Yes Then
                        Dim TeamID As Integer = NG_EinstellungenTableAdapter.GetZeileTeam(cbTeam.Text).Rows(0).Item("IDNummer")
                        NG_HistorieTableAdapter.DeleteSchicht(dtpDatum.Value, TeamID, CType(nudSchicht.Text, Byte?))
                        MsgBox("Daten wurden gelöscht!", vbOKOnly, "Info")
                        aktualisieren()
                        Exit Sub
                    Else
                        Exit Sub
                    End If
                End If
                ZeileAnfang = NG_HistorieTableAdapter.GetZeileIDNummer(IDStart).Rows(0)
                AnzahlSt = NG_HistorieTableAdapter.GetprodStueck(dtpDatum.Value.Date, cbTeam.Text, SchichtNr)
                ' Rejects here are the summed Stueck of the shift's rows with process code 6. The
                ' save uses the same code for its correction rows, so earlier corrections are
                ' counted in.
                ZeilevonVorgang = NG_HistorieTableAdapter.GetZeilevonVorgang(6, dtpDatum.Value.Date, SchichtNr, cbTeam.Text)
                SchlechtSt = 0
                If ZeilevonVorgang.Rows.Count > 0 Then
                    For Each Zeile As DataRow In ZeilevonVorgang.Rows
                        SchlechtSt += Zeile.Item("Stueck")
                    Next
                End If
                tbVorgangStart.ReadOnly = Nothing
                tbVorgangStart.Text = Auswertungen.VorgangID_zu_Text(ZeileTakt.Item("Vorgang"))
                If tbVorgangStart.Text = "P" Then tbVorgangStart.Text = "Produktion"
                tbVorgangStart.ReadOnly = True
                tbTextStart.ReadOnly = Nothing
                tbTextStart.Text = ZeileTakt.Item("Text").ToString
                tbTextStart.ReadOnly = True
                tbTaktEndeStart.ReadOnly = Nothing
                tbTaktEndeStart.Text = CType(ZeileTakt.Item("Zeit"), TimeSpan).ToString("hh\:mm\:ss") & " " & CDate(ZeileTakt.Item("Datum")).ToString("dd.MM.yyyy")
                tbTaktEndeStart.ReadOnly = True
                dtpTaktstartStart.Value = CDate(CDate(ZeileAnfang.Item("Datum")).ToString("dd.MM.yyyy") & " " & CType(ZeileAnfang.Item("Zeit"), TimeSpan).ToString("hh\:mm\:ss"))
                lblStueck.Text = AnzahlSt.ToString()
                tbSchlechtSt.Text = SchlechtSt.ToString
            End If
        End If
        ' No start row was found in either table. The form shows the current time and zero counts
        ' and marks both IDs -1. The emptied tbVorgangStart also stops save and delete.
        If IDStart = 0 Then
            tbVorgangStart.ReadOnly = Nothing
            tbVorgangStart.Text = ""
            tbVorgangStart.ReadOnly = True
            tbTextStart.ReadOnly = Nothing
            tbTextStart.Text = ""
            tbTextStart.ReadOnly = True
            tbTaktEndeStart.ReadOnly = Nothing
            tbTaktEndeStart.Text = Uhrzeit.ToString("HH:mm:ss dd.MM.yyyy")
            tbTaktEndeStart.ReadOnly = True
            dtpTaktstartStart.Value = Uhrzeit
            IDStart = -1
            IDersterTakt = -1
            lblStueck.Text = "0"
            tbSchlechtSt.Text = "0"
        End If
        ' The last cycle is taken from NG_Historie_ALT when that table gives a positive MAX ID.
        ' Only otherwise is dtMinMax consulted.
        If CInt(dtMaxMin.Select("Reihe='MAX'")(0).Item("IDNummer")) > 0 Then
            IDletzterTakt = dtMaxMin.Select("Reihe='MAX'")(0).Item("IDNummer")
            ZeileTakt = NG_Historie_ALTTableAdapter.GetZeileIDNummer(IDletzterTakt).Rows(0)
            tbVorgangEnde.ReadOnly = Nothing
            tbVorgangEnde.Text = Auswertungen.VorgangID_zu_Text(ZeileTakt.Item("Vorgang"))
            If tbVorgangEnde.Text = "P" Then tbVorgangEnde.Text = "Produktion"
            tbVorgangEnde.ReadOnly = True
            tbTextEnde.ReadOnly = Nothing
            tbTextEnde.Text = ZeileTakt.Item("Text").ToString
            tbTextEnde.ReadOnly = True
            dtpTaktendeEnde.Value = CDate(CDate(ZeileTakt.Item("Datum")).ToString("dd.MM.yyyy") & " " & ZeileTakt.Item("Zeit").ToString)
            tbTaktStartEnde.ReadOnly = Nothing
            ' The last cycle's start is its end minus Dauer seconds. For example, an end of
            ' 14:00:00 with Dauer 90 shows 13:58:30.
            tbTaktStartEnde.Text = dtpTaktendeEnde.Value.Subtract(TimeSpan.FromSeconds(ZeileTakt.Item("Dauer"))).ToString("H:mm:ss dd.MM.yyyy")
            tbTaktStartEnde.ReadOnly = True
            ' A last row with Dauer 0 counts as having no completed last cycle. The end fields
            ' then show the current time, and IDletzterTakt becomes -1, which blocks saving.
            If CDbl(ZeileTakt.Item("Dauer")) = 0 Then
                tbVorgangEnde.ReadOnly = Nothing
                tbVorgangEnde.Text = ""
                tbVorgangEnde.ReadOnly = True
                tbTextEnde.ReadOnly = Nothing
                tbTextEnde.Text = ""
                tbTextEnde.ReadOnly = True
                tbTaktStartEnde.ReadOnly = Nothing
                tbTaktStartEnde.Text = Uhrzeit.ToString("H:mm:ss dd.MM.yyyy")
                tbTaktStartEnde.ReadOnly = True
                dtpTaktendeEnde.Value = Uhrzeit
                IDletzterTakt = -1
            End If
        ElseIf CInt(dtMinMax.Select("Reihe='MAX'")(0).Item("IDNummer")) > 0 Then
            IDletzterTakt = dtMinMax.Select("Reihe='MAX'")(0).Item("IDNummer")
            ZeileTakt = NG_HistorieTableAdapter.GetZeileIDNummer(IDletzterTakt).Rows(0)
            tbVorgangEnde.ReadOnly = Nothing
            tbVorgangEnde.Text = Auswertungen.VorgangID_zu_Text(ZeileTakt.Item("Vorgang"))
            If tbVorgangEnde.Text = "P" Then tbVorgangEnde.Text = "Produktion"
            tbVorgangEnde.ReadOnly = True
            tbTextEnde.ReadOnly = Nothing
            tbTextEnde.Text = ZeileTakt.Item("Text").ToString
            tbTextEnde.ReadOnly = True
            dtpTaktendeEnde.Value = CDate(CDate(ZeileTakt.Item("Datum")).ToString("dd.MM.yyyy") & " " & ZeileTakt.Item("Zeit").ToString)
            tbTaktStartEnde.ReadOnly = Nothing
            tbTaktStartEnde.Text = dtpTaktendeEnde.Value.Subtract(TimeSpan.FromSeconds(ZeileTakt.Item("Dauer"))).ToString("H:mm:ss dd.MM.yyyy")
            tbTaktStartEnde.ReadOnly = True
            If CDbl(ZeileTakt.Item("Dauer")) = 0 Then
                tbVorgangEnde.ReadOnly = Nothing
                tbVorgangEnde.Text = ""
                tbVorgangEnde.ReadOnly = True
                tbTextEnde.ReadOnly = Nothing
                tbTextEnde.Text = ""
                tbTextEnde.ReadOnly = True
                tbTaktStartEnde.ReadOnly = Nothing
                tbTaktStartEnde.Text = Uhrzeit.ToString("H:mm:ss dd.MM.yyyy")
                tbTaktStartEnde.ReadOnly = True
                dtpTaktendeEnde.Value = Uhrzeit
                IDletzterTakt = -1
            End If
        End If
        ' Neither table gave a positive MAX ID, so the end side is cleared the same way.
        If IDletzterTakt = 0 Then
            tbVorgangEnde.ReadOnly = Nothing
            tbVorgangEnde.Text = ""
            tbVorgangEnde.ReadOnly = True
            tbTextEnde.ReadOnly = Nothing
            tbTextEnde.Text = ""
            tbTextEnde.ReadOnly = True
            tbTaktStartEnde.ReadOnly = Nothing
            tbTaktStartEnde.Text = Uhrzeit.ToString("H:mm:ss dd.MM.yyyy")
            tbTaktStartEnde.ReadOnly = True
            dtpTaktendeEnde.Value = Uhrzeit
            IDletzterTakt = -1
        End If

    End Sub

    Private Sub dtpDatum_ValueChanged(sender As Object, e As EventArgs) Handles dtpDatum.ValueChanged
        aktualisieren()
    End Sub

    Private Sub btnspeichern_Click(sender As Object, e As EventArgs) Handles btnspeichern.Click
        Dim MinimumZeit As String
        ' An empty process box means aktualisieren found no shift start.
        If tbVorgangStart.Text = "" Then
            MsgBox("Keine Daten zum Ändern vorhanden", vbOKOnly, "Achtung!")
            Exit Sub
        End If
        ' This is the earliest date the team has in NG_Historie. A shift date before it is saved
        ' to NG_Historie_ALT instead.
        MinimumZeit = NG_HistorieTableAdapter.GetminDatum(cbTeam.Text).ToString
        ' The new shift start may not come after the first cycle's end, and the new shift end may
        ' not come before the last cycle's start, so no recomputed duration turns negative.
        If dtpTaktstartStart.Value > CDate(tbTaktEndeStart.Text) Then
            MsgBox("Die neue Zeit darf nicht nach dem Taktende liegen!", vbOKOnly, "Achtung")
            Exit Sub
        End If
        If dtpTaktendeEnde.Value < CDate(tbTaktStartEnde.Text) Then
            MsgBox("Die neue Zeit darf nicht vor dem Taktstart liegen!", vbOKOnly, "Achtung")
            Exit Sub
        End If
        If Not IsNumeric(tbSchlechtSt.Text) Then
            MsgBox("Bitte für Schlechtstück nur Zahlen eingeben!", vbOKOnly, "Achtung")
            Exit Sub
        End If
        ' Saving needs all three rows. Any ID of -1 makes the click do nothing further and shows
        ' no message.
        If (IDStart > 0) And (IDersterTakt > 0) And (IDletzterTakt > 0) Then
            If dtpDatum.Value.Date < CDate(MinimumZeit) Then
                ' Each UpdateTakt call receives the duration in seconds, date, time of day, day
                ' offset from the shift date and row ID. The start row keeps duration 0. The first
                ' cycle's duration is its fixed end minus the new start: 06:02:30 minus 06:00:00
                ' gives 150. The last cycle's duration is the new end minus its fixed start. A
                ' time on the day after the shift date gives offset 1.
                NG_Historie_ALTTableAdapter.UpdateTakt(0, dtpTaktstartStart.Value.Date.ToString, dtpTaktstartStart.Value.TimeOfDay.ToString, dtpTaktstartStart.Value.Date.Subtract(dtpDatum.Value.Date).TotalDays, IDStart)
                NG_Historie_ALTTableAdapter.UpdateTakt(CDate(tbTaktEndeStart.Text).Subtract(dtpTaktstartStart.Value).TotalSeconds, CDate(tbTaktEndeStart.Text).Date.ToString, CDate(tbTaktEndeStart.Text).TimeOfDay.ToString, CDate(tbTaktEndeStart.Text).Date.Subtract(dtpDatum.Value.Date).TotalDays, IDersterTakt)
                NG_Historie_ALTTableAdapter.UpdateTakt(dtpTaktendeEnde.Value.Subtract(CDate(tbTaktStartEnde.Text)).TotalSeconds, dtpTaktendeEnde.Value.Date.ToString, dtpTaktendeEnde.Value.TimeOfDay.ToString, dtpTaktendeEnde.Value.Date.Subtract(dtpDatum.Value.Date).TotalDays, IDletzterTakt)
                ' Only the difference to the loaded reject count is inserted. For example, stored
                ' 3 and entered 5 inserts 2, while entered 1 inserts -2. The row copies its fields
                ' from ZeileTakt.
                If CDec(tbSchlechtSt.Text) - SchlechtSt <> 0 Then NG_Historie_ALTTableAdapter.InsertDaten(ZeileTakt.Item("Datum").ToString, ZeileTakt.Item("Zeit").ToString, ZeileTakt.Item("TeamID"), False, 6, 0, "", CType(nudSchicht.Text, Byte?), ZeileTakt.Item("Mitarbeiter"), ZeileTakt.Item("Tagwechsel"), ZeileTakt.Item("Modus"), CDec(tbSchlechtSt.Text) - SchlechtSt, 0)
            Else
                NG_HistorieTableAdapter.UpdateTakt(0, dtpTaktstartStart.Value.Date.ToString, dtpTaktstartStart.Value.TimeOfDay.ToString, dtpTaktstartStart.Value.Date.Subtract(dtpDatum.Value.Date).TotalDays, IDStart)
                NG_HistorieTableAdapter.UpdateTakt(CDate(tbTaktEndeStart.Text).Subtract(dtpTaktstartStart.Value).TotalSeconds, CDate(tbTaktEndeStart.Text).Date.ToString, CDate(tbTaktEndeStart.Text).TimeOfDay.ToString, CDate(tbTaktEndeStart.Text).Date.Subtract(dtpDatum.Value.Date).TotalDays, IDersterTakt)
                NG_HistorieTableAdapter.UpdateTakt(dtpTaktendeEnde.Value.Subtract(CDate(tbTaktStartEnde.Text)).TotalSeconds, dtpTaktendeEnde.Value.Date.ToString, dtpTaktendeEnde.Value.TimeOfDay.ToString, dtpTaktendeEnde.Value.Date.Subtract(dtpDatum.Value.Date).TotalDays, IDletzterTakt)
                If CDec(tbSchlechtSt.Text) - SchlechtSt <> 0 Then NG_HistorieTableAdapter.InsertStatusDatumZeit(ZeileTakt.Item("Datum").ToString, ZeileTakt.Item("Zeit").ToString, ZeileTakt.Item("TeamID"), False, 6, 0, "", CType(nudSchicht.Text, Byte?), ZeileTakt.Item("Mitarbeiter"), ZeileTakt.Item("Tagwechsel"), ZeileTakt.Item("Modus"), CDec(tbSchlechtSt.Text) - SchlechtSt, 0)
            End If
            ' The saved count becomes the new baseline, so a second save does not insert the same
            ' difference again.
            SchlechtSt = CInt(CDec(tbSchlechtSt.Text))
            MsgBox("Speichern erfolgreich!", vbOKOnly, "Info")
        End If
    End Sub

    Private Sub btnStoerungen_Click(sender As Object, e As EventArgs) Handles btnStoerungen.Click
        ' uebergabe is set to 10 before Uebersicht_Stoerungen is shown, and that form then
        ' receives this form's team name.
        uebergabe = 10
        Uebersicht_Stoerungen.Show()
        Uebersicht_Stoerungen.lblTeam.Text = cbTeam.Text
    End Sub

    ''' <summary>
    ''' Closing this form brings AuswertungenUebersicht up again.
    ''' </summary>
    Private Sub Form_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        AuswertungenUebersicht.Show()
    End Sub

    Private Sub btnloeschen_Click(sender As Object, e As EventArgs) Handles btnloeschen.Click
        Dim TeamID As Integer

        If tbVorgangStart.Text = "" Then
            MsgBox("Keine Schicht zum löschen ausgewählt", vbOKOnly, "Achtung!")
            Exit Sub
        End If
        TeamID = NG_EinstellungenTableAdapter.GetZeileTeam(cbTeam.Text).Rows(0).Item("IDNummer")
        ' This is the last row of the selected shift in NG_Historie. It is compared below with the
        ' team's overall last row.
        Dim dtLetzteZeile As DataTable = NG_HistorieTableAdapter.GetletzteZeileDatumSchicht(cbTeam.Text, CByte(nudSchicht.Text), dtpDatum.Value.Date)
        ' A shift counts as still running when the team's status from NG_Einstellungen is above 1
        ' and the team's newest NG_Historie row is this shift's last row. Such a shift is not
        ' deleted.
        If dtLetzteZeile.Rows.Count > 0 AndAlso (CInt(NG_EinstellungenTableAdapter.GetStatus(cbTeam.Text)) > 1 And CInt(NG_HistorieTableAdapter.GetletzteZeile(cbTeam.Text).Rows(0).Item("IDNummer")) = CInt(dtLetzteZeile.Rows(0).Item("IDNummer"))) Then
            MsgBox("Diese Schicht kann nicht gelöscht werden, da sie noch aktiv ist. Zum Löschen bitte Schicht vorher beenden.", vbOKOnly, "Achtung!")
            Exit Sub
        End If
        If MsgBox("Soll die Schicht wirklich unwiederruflich gelöscht werden?", vbYesNo, "Abfrage") = MsgBoxResult.Yes Then
            ' The shift is removed from both history tables, since aktualisieren may have loaded
            ' it from either one.
            NG_HistorieTableAdapter.DeleteSchicht(dtpDatum.Value, TeamID, CType(nudSchicht.Text, Byte?))
            NG_Historie_ALTTableAdapter.DeleteSchicht(dtpDatum.Value, TeamID, CType(nudSchicht.Text, Byte?))
            MsgBox("Daten wurden gelöscht!", vbOKOnly, "Info")
            aktualisieren()
        End If

    End Sub

    Private Sub pbBrasanex_Click(sender As Object, e As EventArgs) Handles pbBrasanex.Click
        ' Clicking the picture opens a fixed web address through the shell.
        Process.Start("www.hersteller.example")
    End Sub

    ''' <summary>
    ''' This handles TextChanged, not ValueChanged, so each typed character reloads the shift.
    ''' </summary>
    Private Sub nudSchicht_ValueChanged(sender As Object, e As EventArgs) Handles nudSchicht.TextChanged
        aktualisieren()
    End Sub
End Class
