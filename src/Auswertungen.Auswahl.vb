' Builds the selection and print side of an evaluation form for one work team or group of teams.
' The print button checks the team choice, refreshes the data when needed and refills the
' disturbance lists, then picks the page orientation and prints after the printer dialog is
' confirmed. Stoergrundliste_fuellen fills the shared ListeStoerungen tables by category, and the
' print button clears them first so stale rows never mix in. The radio-button and combo handlers
' keep the team, group, diagram and export controls consistent with each other. Werte_summieren
' sums the time rows of SummeAbfrage for one team, shift range and date range, then derives the
' availability, performance, quality and OEE percentages through its ByRef parameters.
Imports System.ComponentModel

Partial Public Class Auswertungen
    Inherits System.Windows.Forms.Form


    Private Sub btnDrucken_Click(sender As Object, e As EventArgs) Handles btnDrucken.Click
        ' A team is only required while its combo is enabled, because a chosen group disables the
        ' team combo and the print then works on the group.
        If cbTeam.Text = "" And cbTeam.Enabled Then
            MsgBox("Bitte Arbeitsplatz auswählen!", 0, "Achtung")
            Exit Sub
        End If
        ' Unless the panel has exactly this width, the data is refreshed and the print state is
        ' rebuilt from the first team row; at that width the current state is printed as it
        ' stands.
        If Not plAuswertung.Width = 1800 Then
            btnaktualisieren_Click(Nothing, Nothing)
            ' All five lists are emptied first because Stoergrundliste_fuellen assigns only the
            ' lists that its chosen category touches, and the others would otherwise keep rows
            ' from an earlier run.
            ListeStoerungenunb.Clear()
            ListeStoerungenorg.Clear()
            ListeStoerungentech.Clear()
            ListeStoerungengepl.Clear()
            ListeStoerungenalle.Clear()
            aktTeamzeile = 0
            ' Row 0 of TabelleGruppe matches aktTeamzeile being reset to 0, so printing starts
            ' with the first team's disturbances.
            Stoergrundliste_fuellen(TabelleGruppe.Rows(aktTeamzeile)("TeamName").ToString)
            Seitenanzahl = 0
        End If

        AnzeigeDrucken.DefaultPageSettings.Landscape = False
        ' Landscape is used for the cycle evaluation and for the wide-panel layout, and portrait
        ' otherwise.
        If rbTakte.Checked Or plAuswertung.Width = 1800 Then AnzeigeDrucken.DefaultPageSettings.Landscape = True
        ' Records whether the team combo was active at print time, so the print run can tell a
        ' single-team printout from a group printout.
        cbTeamAktiv = cbTeam.Enabled
        ' Mono's print preview leaves its own controller on the document.
        AnzeigeDrucken.PrintController = New Printing.StandardPrintController
        ' Printing starts only when the user confirms the printer dialog, and cancelling leaves
        ' everything as it is.
        If Druckereinstellungen.ShowDialog = DialogResult.OK Then AnzeigeDrucken.Print()

    End Sub
    ''' <summary>
    ''' Loads disturbance rows for one team into the shared tables, using the date pickers, the
    ''' shift range and the workpiece filter. CByte throws if a shift field holds text or a value
    ''' outside 0 to 255.
    ''' </summary>
    Private Sub Stoergrundliste_fuellen(ByVal TeamName As String)
        ' The top-three option overrides the category combo and loads only the combined list,
        ' leaving the four category tables untouched.
        If chbtopdrei.Checked Then
            ListeStoerungenalle = SQL_Abfragen.SQL_AnweisungBereich(SQL_Abfragen.TextStoerungAlle, dtpvon.Value.Date, dtpbis.Value.Date, TeamName, CByte(nudvonSchicht.Text), CByte(nudbisSchicht.Text), FilterWerkstueck, "keine Gruppe", 1)
            Exit Sub
        End If
        ' Index 0 loads everything once and splits it locally, while indexes 1 to 4 each query one
        ' category by passing that number as the last argument.
        Select Case cbStoerungen.SelectedIndex
            Case 0
                ListeStoerungenalle = SQL_Abfragen.SQL_AnweisungBereich(SQL_Abfragen.TextStoerungAlle, dtpvon.Value.Date, dtpbis.Value.Date, TeamName, CByte(nudvonSchicht.Text), CByte(nudbisSchicht.Text), FilterWerkstueck, "keine Gruppe", 1)
                ' The Length check comes first because CopyToDataTable throws on an empty row set,
                ' so a category with no rows keeps its earlier (cleared) table. A sort given
                ' without a direction is ascending, the same as the explicit ASC below.
                If ListeStoerungenalle.Select("Vorgang = 4").Length > 0 Then ListeStoerungenunb = ListeStoerungenalle.Select("Vorgang = 4", "SummeZeit").CopyToDataTable
                If ListeStoerungenalle.Select("Vorgang = 1").Length > 0 Then ListeStoerungenorg = ListeStoerungenalle.Select("Vorgang = 1", "SummeZeit ASC").CopyToDataTable
                If ListeStoerungenalle.Select("Vorgang = 2").Length > 0 Then ListeStoerungentech = ListeStoerungenalle.Select("Vorgang = 2", "SummeZeit ASC").CopyToDataTable
                If ListeStoerungenalle.Select("Vorgang = 3").Length > 0 Then ListeStoerungengepl = ListeStoerungenalle.Select("Vorgang = 3", "SummeZeit ASC").CopyToDataTable
            Case 1
                ListeStoerungenorg = SQL_Abfragen.SQL_AnweisungBereich(SQL_Abfragen.TextSoerungenFilter, dtpvon.Value.Date, dtpbis.Value.Date, TeamName, CByte(nudvonSchicht.Text), CByte(nudbisSchicht.Text), FilterWerkstueck, "keine Gruppe", 1)
            Case 2
                ListeStoerungentech = SQL_Abfragen.SQL_AnweisungBereich(SQL_Abfragen.TextSoerungenFilter, dtpvon.Value.Date, dtpbis.Value.Date, TeamName, CByte(nudvonSchicht.Text), CByte(nudbisSchicht.Text), FilterWerkstueck, "keine Gruppe", 2)
            Case 3
                ListeStoerungengepl = SQL_Abfragen.SQL_AnweisungBereich(SQL_Abfragen.TextSoerungenFilter, dtpvon.Value.Date, dtpbis.Value.Date, TeamName, CByte(nudvonSchicht.Text), CByte(nudbisSchicht.Text), FilterWerkstueck, "keine Gruppe", 3)
            Case 4
                ' Category 4 fills the same list as Vorgang 4 in the split above, so both paths
                ' agree on which table each category lands in.
                ListeStoerungenunb = SQL_Abfragen.SQL_AnweisungBereich(SQL_Abfragen.TextSoerungenFilter, dtpvon.Value.Date, dtpbis.Value.Date, TeamName, CByte(nudvonSchicht.Text), CByte(nudbisSchicht.Text), FilterWerkstueck, "keine Gruppe", 4)
        End Select
    End Sub
    Private Sub Form_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        ' Closing this form brings the overview form back into view.
        AuswertungenUebersicht.Show()
    End Sub

    Private Sub btnEinstellungen_Click(sender As Object, e As EventArgs) Handles btnEinstellungen.Click
        AnzeigenEinstellungen.Show()
    End Sub


    Private Sub cbTeam_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbTeam.SelectedIndexChanged
        ' Rebuilds the workpiece list for the chosen team: two fixed entries first, then one entry
        ' per workpiece row returned for that team.
        cbWerkstueck.Items.Clear()
        cbWerkstueck.Items.Add(My.Resources.ProjektStrings.alleStr)
        cbWerkstueck.Items.Add(My.Resources.ProjektStrings.allgWerkstueckStr)
        For Each Zeile As DataRow In NG_WerkstueckdatenTableAdapter.GetTeamZeilen(cbTeam.Text)
            cbWerkstueck.Items.Add(Zeile("Werkstueck"))
        Next
        ' Selects the first fixed entry, so a new team always starts with the broadest workpiece
        ' filter.
        cbWerkstueck.SelectedIndex = 0
    End Sub

    Private Sub aktualisieren(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        ' F5 runs the same refresh as the refresh button, with no sender or event arguments.
        If e.KeyCode = Keys.F5 Then btnaktualisieren_Click(Nothing, Nothing)
    End Sub

    Private Sub rbStoerungen_CheckedChanged(sender As Object, e As EventArgs) Handles rbStoerungen.CheckedChanged
        If rbStoerungen.Checked Then
            plStoerungen.Enabled = True
            plTrend.Enabled = False
            chbWaage.Enabled = False
            btnexcel.Enabled = False
            cbStoerungen.Enabled = True
            chbtopdrei.Enabled = True
            cbGruppe.Enabled = True
            ' With a group chosen, the disturbance view is limited to the list form and the
            ' diagram option is locked.
            If cbGruppe.Text <> "" Then
                rbListe.Checked = True
                rbDiagramm.Enabled = False
            End If
        Else
            ' Top-three only applies to the disturbance view, so it is disabled whenever that view
            ' is left.
            chbtopdrei.Enabled = False
        End If
    End Sub

    Private Sub rbTrend_CheckedChanged(sender As Object, e As EventArgs) Handles rbTrend.CheckedChanged
        If rbTrend.Checked Then
            plStoerungen.Enabled = False
            plTrend.Enabled = True
            cbGruppe.Enabled = True
            cbStoerungen.Enabled = False
            chbWaage.Enabled = True
            btnexcel.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The cycle view works per team only, so it disables the group combo and re-enables the team
    ''' combo.
    ''' </summary>
    Private Sub rbTakte_CheckedChanged(sender As Object, e As EventArgs) Handles rbTakte.CheckedChanged
        If rbTakte.Checked Then
            plStoerungen.Enabled = False
            plTrend.Enabled = False
            chbWaage.Enabled = True
            btnexcel.Enabled = True
            cbStoerungen.Enabled = False
            cbGruppe.Enabled = False
            cbTeam.Enabled = True
        Else
            ' On leaving the cycle view, the team combo is enabled again only when no group is
            ' chosen, matching cbGruppe_SelectedIndexChanged.
            cbGruppe.Enabled = True
            If cbGruppe.Text = "" Then
                cbTeam.Enabled = True
            Else
                cbTeam.Enabled = False
            End If

        End If
    End Sub

    ''' <summary>
    ''' Every figure comes from SummeAbfrage rows matching one series code (Reihe), the team, the
    ''' inclusive shift range and the inclusive date range. Example: EZ 500, GEPLST 60, NOK 10, PZ
    ''' 300 with 100 pieces, TECHST 40, ORGST 30, LFZEIT 20, and STORNO with time 0 and 5 pieces.
    ''' This gives Einsatzzeit 450, unbegr 70, VFZeit 130, VF 71.11, LF 93.75, QFZeit 15, QF 95 and
    ''' OEE 63.33.
    ''' </summary>
    Private Sub Werte_summieren(ByVal Teamaktuell As String, ByVal Schichtvon As Byte, ByVal Schichtbis As Byte, ByVal Tagvon As Date, ByVal Tagbis As Date, ByRef EinsatzzeitBer As Double, ByRef ProdZeitBer As Double, ByRef organStoerBer As Double, ByRef technStoerBer As Double, ByRef NOKBer As Double, ByRef geplSTillOKBer As Double, ByRef unbegrStoerBer As Double, ByRef LFZeitBer As Double, ByRef VFZeitBer As Double, ByRef StueckzahlBer As Decimal, ByRef NGBer As Double, ByRef QFBer As Double, ByRef OEEBer As Double, ByRef orgVerfuegbarkeitBer As Double, ByRef techVerfuegbarkeitBer As Double, ByRef VerlustgeplantBer As Double, ByRef VFBer As Double, ByRef LFBer As Double, ByRef QFZeitBer As Double, ByRef QFStueckBer As Int32)
        'Summierung der Werte
        'Prodzeit
        Dim MyCInfo As New Globalization.CultureInfo("en-US")
        ' The Select count is checked before each Compute because SUM over no matching rows gives
        ' DBNull, which cannot be assigned to a number. Dates are written in a fixed en-US format
        ' inside # delimiters, so the filter parses the same on any machine culture.
        If SummeAbfrage.Select("Reihe = 'PZ' AND Team='" & Teamaktuell & "' and Schicht >= " & Schichtvon & " and Schicht <= " & Schichtbis & " and Datum >= #" & Tagvon.ToString("dd MMM yyyy", MyCInfo) & "# and Datum <= #" & Tagbis.ToString("dd MMM yyyy", MyCInfo) & "#").Length = 0 Then

            ProdZeitBer = 0
            StueckzahlBer = 0
        Else
            ProdZeitBer = SummeAbfrage.Compute("SUM(Summe)", "Reihe = 'PZ' AND Team='" & Teamaktuell & "' and Schicht >= " & Schichtvon.ToString & " and Schicht <= " & Schichtbis.ToString & " and Datum >= #" & Tagvon.ToString("dd MMM yyyy", MyCInfo) & "# and Datum <= #" & Tagbis.ToString("dd MMM yyyy", MyCInfo) & "#")
            StueckzahlBer = SummeAbfrage.Compute("SUM(Stueck)", "Reihe = 'PZ' AND Team='" & Teamaktuell & "' and Schicht >= " & Schichtvon.ToString & " and Schicht <= " & Schichtbis.ToString & " and Datum >= #" & Tagvon.ToString("dd MMM yyyy", MyCInfo) & "# and Datum <= #" & Tagbis.ToString("dd MMM yyyy", MyCInfo) & "#")
        End If
        If SummeAbfrage.Select("Reihe = 'ORGST' AND Team='" & Teamaktuell & "' and Schicht >= " & Schichtvon.ToString & " and Schicht <= " & Schichtbis.ToString & " and Datum >= #" & Tagvon.ToString("dd MMM yyyy", MyCInfo) & "# and Datum <= #" & Tagbis.ToString("dd MMM yyyy", MyCInfo) & "#").Length = 0 Then
            organStoerBer = 0
        Else
            organStoerBer = SummeAbfrage.Compute("SUM(Summe)", "Reihe = 'ORGST' AND Team='" & Teamaktuell & "' and Schicht >= " & Schichtvon.ToString & " and Schicht <= " & Schichtbis.ToString & " and Datum >= #" & Tagvon.ToString("dd MMM yyyy", MyCInfo) & "# and Datum <= #" & Tagbis.ToString("dd MMM yyyy", MyCInfo) & "#")
        End If
        If SummeAbfrage.Select("Reihe = 'TECHST' AND Team='" & Teamaktuell & "' and Schicht >= " & Schichtvon.ToString & " and Schicht <= " & Schichtbis.ToString & " and Datum >= #" & Tagvon.ToString("dd MMM yyyy", MyCInfo) & "# and Datum <= #" & Tagbis.ToString("dd MMM yyyy", MyCInfo) & "#").Length = 0 Then
            technStoerBer = 0
        Else
            technStoerBer = SummeAbfrage.Compute("SUM(Summe)", "Reihe = 'TECHST' AND Team='" & Teamaktuell & "' and Schicht >= " & Schichtvon.ToString & " and Schicht <= " & Schichtbis.ToString & " and Datum >= #" & Tagvon.ToString("dd MMM yyyy", MyCInfo) & "# and Datum <= #" & Tagbis.ToString("dd MMM yyyy", MyCInfo) & "#")
        End If
        If SummeAbfrage.Select("Reihe = 'NOK' AND Team='" & Teamaktuell & "' and Schicht >= " & Schichtvon.ToString & " and Schicht <= " & Schichtbis.ToString & " and Datum >= #" & Tagvon.ToString("dd MMM yyyy", MyCInfo) & "# and Datum <= #" & Tagbis.ToString("dd MMM yyyy", MyCInfo) & "#").Length = 0 Then
            NOKBer = 0
        Else
            NOKBer = SummeAbfrage.Compute("SUM(Summe)", "Reihe = 'NOK' AND Team='" & Teamaktuell & "' and Schicht >= " & Schichtvon.ToString & " and Schicht <= " & Schichtbis.ToString & " and Datum >= #" & Tagvon.ToString("dd MMM yyyy", MyCInfo) & "# and Datum <= #" & Tagbis.ToString("dd MMM yyyy", MyCInfo) & "#")
        End If
        If SummeAbfrage.Select("Reihe = 'GEPLST' AND Team='" & Teamaktuell & "' and Schicht >= " & Schichtvon.ToString & " and Schicht <= " & Schichtbis.ToString & " and Datum >= #" & Tagvon.ToString("dd MMM yyyy", MyCInfo) & "# and Datum <= #" & Tagbis.ToString("dd MMM yyyy", MyCInfo) & "#").Length = 0 Then
            geplSTillOKBer = 0
        Else
            ' Planned downtime is counted net of NOK time, so NOK is not subtracted twice further
            ' down.
            geplSTillOKBer = SummeAbfrage.Compute("SUM(Summe)", "Reihe = 'GEPLST' AND Team='" & Teamaktuell & "' and Schicht >= " & Schichtvon.ToString & " and Schicht <= " & Schichtbis.ToString & " and Datum >= #" & Tagvon.ToString("dd MMM yyyy", MyCInfo) & "# and Datum <= #" & Tagbis.ToString("dd MMM yyyy", MyCInfo) & "#") - NOKBer
        End If
        If SummeAbfrage.Select("Reihe = 'EZ' AND Team='" & Teamaktuell & "' and Schicht >= " & Schichtvon.ToString & " and Schicht <= " & Schichtbis.ToString & " and Datum >= #" & Tagvon.ToString("dd MMM yyyy", MyCInfo) & "# and Datum <= #" & Tagbis.ToString("dd MMM yyyy", MyCInfo) & "#").Length = 0 Then
            EinsatzzeitBer = 0
        Else
            ' Working time excludes the net planned downtime, and every percentage below is taken
            ' against this reduced time.
            EinsatzzeitBer = SummeAbfrage.Compute("SUM(Summe)", "Reihe = 'EZ' AND Team='" & Teamaktuell & "' and Schicht >= " & Schichtvon.ToString & " and Schicht <= " & Schichtbis.ToString & " and Datum >= #" & Tagvon.ToString("dd MMM yyyy", MyCInfo) & "# and Datum <= #" & Tagbis.ToString("dd MMM yyyy", MyCInfo) & "#") - geplSTillOKBer
        End If
        ' Unexplained downtime is whatever working time is left after production, technical,
        ' organisational and NOK time. It becomes negative if the booked times exceed working
        ' time.
        unbegrStoerBer = EinsatzzeitBer - ProdZeitBer - technStoerBer - organStoerBer - NOKBer
        If SummeAbfrage.Select("Reihe = 'LFZEIT' AND Team='" & Teamaktuell & "' and Schicht >= " & Schichtvon.ToString & " and Schicht <= " & Schichtbis.ToString & " and Datum >= #" & Tagvon.ToString("dd MMM yyyy", MyCInfo) & "# and Datum <= #" & Tagbis.ToString("dd MMM yyyy", MyCInfo) & "#").Length = 0 Then
            LFZeitBer = 0
        Else
            LFZeitBer = SummeAbfrage.Compute("SUM(Summe)", "Reihe = 'LFZEIT' AND Team='" & Teamaktuell & "' and Schicht >= " & Schichtvon.ToString & " and Schicht <= " & Schichtbis.ToString & " and Datum >= #" & Tagvon.ToString("dd MMM yyyy", MyCInfo) & "# and Datum <= #" & Tagbis.ToString("dd MMM yyyy", MyCInfo) & "#")
        End If
        ' Availability loss is all downtime minus the LFZEIT time, which is instead charged to
        ' performance in LFBer.
        VFZeitBer = organStoerBer + technStoerBer + NOKBer + unbegrStoerBer - LFZeitBer
        ' With zero or negative working time these percentages are not assigned, so the ByRef
        ' variables keep whatever values the caller passed in.
        If EinsatzzeitBer > 0 Then
            NGBer = ProdZeitBer / EinsatzzeitBer * 100
            orgVerfuegbarkeitBer = (EinsatzzeitBer - organStoerBer) / EinsatzzeitBer * 100
            techVerfuegbarkeitBer = (EinsatzzeitBer - technStoerBer) / EinsatzzeitBer * 100
            VerlustgeplantBer = (EinsatzzeitBer - NOKBer) / EinsatzzeitBer * 100
            VFBer = (EinsatzzeitBer - VFZeitBer) / EinsatzzeitBer * 100
        End If

        ' Guards the performance rate against division by zero when all of the working time is
        ' lost to downtime.
        If EinsatzzeitBer - VFZeitBer = 0 Then
            LFBer = 0
        Else
            LFBer = (EinsatzzeitBer - VFZeitBer - LFZeitBer) / (EinsatzzeitBer - VFZeitBer) * 100
        End If


        If SummeAbfrage.Select("Reihe = 'STORNO' AND Team='" & Teamaktuell & "' and Schicht >= " & Schichtvon.ToString & " and Schicht <= " & Schichtbis.ToString & " and Datum >= #" & Tagvon.ToString("dd MMM yyyy", MyCInfo) & "# and Datum <= #" & Tagbis.ToString("dd MMM yyyy", MyCInfo) & "#").Length = 0 Then
            QFZeitBer = 0
            QFStueckBer = 0
        Else
            QFZeitBer = SummeAbfrage.Compute("SUM(Summe)", "Reihe = 'STORNO' AND Team='" & Teamaktuell & "' and Schicht >= " & Schichtvon.ToString & " and Schicht <= " & Schichtbis.ToString & " and Datum >= #" & Tagvon.ToString("dd MMM yyyy", MyCInfo) & "# and Datum <= #" & Tagbis.ToString("dd MMM yyyy", MyCInfo) & "#")
            QFStueckBer = SummeAbfrage.Compute("SUM(Stueck)", "Reihe = 'STORNO' AND Team='" & Teamaktuell & "' and Schicht >= " & Schichtvon.ToString & " and Schicht <= " & Schichtbis.ToString & " and Datum >= #" & Tagvon.ToString("dd MMM yyyy", MyCInfo) & "# and Datum <= #" & Tagbis.ToString("dd MMM yyyy", MyCInfo) & "#")
        End If
        ' When only cancelled pieces are booked (time 0), their time is estimated from the average
        ' time per produced piece. Otherwise quality is production time over production plus
        ' cancelled time. Without production time, quality is taken as 100 percent.
        If ProdZeitBer > 0 Then
            If QFZeitBer = 0 And QFStueckBer > 0 Then
                QFZeitBer = ProdZeitBer / StueckzahlBer * QFStueckBer
                QFBer = (ProdZeitBer - QFZeitBer) / ProdZeitBer * 100
            Else
                QFBer = ProdZeitBer / (ProdZeitBer + QFZeitBer) * 100
            End If
        Else
            QFZeitBer = 0
            QFBer = 100
        End If

        ' Dividing by 10000 turns the product of three percentages back into one percentage, for
        ' example 71.11 × 93.75 × 95 / 10000 = 63.33.
        OEEBer = VFBer * LFBer * QFBer / 10000
    End Sub

    Private Sub cbGruppe_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbGruppe.SelectedIndexChanged
        ' Mirrors the rule in rbTakte_CheckedChanged: choosing a group disables the team combo,
        ' and in the disturbance view it also forces the list form.
        If cbGruppe.Text = "" Then
            cbTeam.Enabled = True
            If rbStoerungen.Checked Then rbDiagramm.Enabled = True
        Else
            cbTeam.Enabled = False
            If rbStoerungen.Checked Then
                rbListe.Checked = True
                rbDiagramm.Enabled = False
            End If
        End If
    End Sub
    Private Sub pbBrasanex_Click(sender As Object, e As EventArgs) Handles pbBrasanex.Click
        ' Hands a web address rather than a file path to Process.Start, so the system opens it
        ' with its default handler.
        System.Diagnostics.Process.Start("www.consulting.example")

    End Sub

End Class
