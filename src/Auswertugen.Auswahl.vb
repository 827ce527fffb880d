' Builds the evaluation form's printed list, printing and disruption-reason lookup, switches input
' controls by report mode, and totals time records into availability, performance, quality and OEE
' figures. Each list row is drawn as labels at the shared position
' PosZeilenAnzegeH/PosZeilenAnzegeV, which moves down after each row. Before printing, the three
' ListeStoerungen tables are cleared and refilled unless plAuswertung is 1800 wide.
' Werte_summieren takes a table of time records and returns every total and ratio through ByRef
' parameters.
Imports System.ComponentModel
Imports EltaTor.Tuning_DatenbankDataSetTableAdapters

Partial Public Class Auswertugen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws one list row as three labels (text, time, count) at the current position in
    ''' plAuswertung, then moves the position down for the next row.
    ''' </summary>
    Private Sub Zeile_Auswert_einfg(Zeile As DataRow)
        'füllt die Liste für den Druck
        Dim Lb As New Label
        Dim Minuten As Double

        Minuten = Zeile!SummeZeit

        ' Negative sums are shown as zero.
        If Minuten < 0 Then Minuten = 0

        plAuswertung.Controls.Add(Lb)

        ' Pads the text with spaces before cutting it to 40 characters, so short texts still allow
        ' Substring(0, 40) and longer ones are truncated.
        Lb.Text = (Zeile!Text.ToString + "                                                                                                    ").ToString.Substring(0, 40) 'Zeile einfügen
        Lb.Size = New System.Drawing.Size(400, 30)
        ' The columns sit at offsets 20, 450 and 720 from PosZeilenAnzegeH, all on the same row.
        Lb.Location = New System.Drawing.Point(PosZeilenAnzegeH + 20, PosZeilenAnzegeV)
        Lb.Font = New Font("Arial", 11, FontStyle.Regular)
        Lb.TextAlign = ContentAlignment.MiddleLeft
        Lb.Name = "Liste"

        Lb = New Label
        plAuswertung.Controls.Add(Lb)

        With Lb
            ' The stored sum is divided by 60 before display, e.g. 150 becomes 2.50 followed by "
            ' min.".
            .Text = (Minuten / 60).ToString("0.00") & " min."
            .Size = New System.Drawing.Size(100, 30)
            .Location = New System.Drawing.Point(PosZeilenAnzegeH + 450, PosZeilenAnzegeV)
            .Font = New Font("Arial", 11, FontStyle.Regular)
            .AutoSize = False
            .TextAlign = ContentAlignment.MiddleRight
            .Name = "Liste"
        End With

        Lb = New Label

        plAuswertung.Controls.Add(Lb)

        Lb.Text = Zeile.Item("Anzahl").ToString 'Zeile einfügen
        Lb.Size = New System.Drawing.Size(100, 30)
        Lb.Location = New System.Drawing.Point(PosZeilenAnzegeH + 720, PosZeilenAnzegeV)
        Lb.Font = New Font("Arial", 11, FontStyle.Regular)
        Lb.AutoSize = False
        Lb.TextAlign = ContentAlignment.MiddleRight
        Lb.Name = "Liste"

        Lb = New Label

        ' Moves down by the 30-pixel label height, so the next call draws directly below this row.
        PosZeilenAnzegeV += 30 'nach unten gehen
    End Sub

    Private Sub btnDrucken_Click(sender As Object, e As EventArgs) Handles btnDrucken.Click

        ' A workplace is required only while cbTeam is enabled; in trend mode with a group chosen,
        ' cbTeam is disabled and this check is skipped.
        If cbTeam.Text = "" And cbTeam.Enabled Then Call MsgBox("Bitte Arbeitsplatz auswählen!", , "Achtung") : Exit Sub

        ' Unless the panel is in its 1800-wide layout, the display is refreshed, the three
        ' disruption lists are rebuilt and the page counter restarts before printing.
        If plAuswertung.Width <> 1800 Then
            Call btnaktualisieren_Click(Nothing, Nothing)
            ListeStoerungenunb.Clear()
            ListeStoerungenorg.Clear()
            ListeStoerungentech.Clear()
            Call Stoergrundliste_fuellen()
            Seitenanzahl = 0
        End If

        AnzeigeDrucken.DefaultPageSettings.Landscape = False
        ' Cycle reports and the wide layout print in landscape; everything else prints in
        ' portrait.
        If rbTakte.Checked Or plAuswertung.Width = 1800 Then AnzeigeDrucken.DefaultPageSettings.Landscape = True

        ' Prints only if the printer dialog is confirmed.
        If Druckereinstellungen.ShowDialog = DialogResult.OK Then
            AnzeigeDrucken.Print()
        End If

    End Sub

    ''' <summary>
    ''' Fills the unspecified, organisational and technical disruption tables with the same shift,
    ''' team, date and workpiece filters, varying only the category name.
    ''' </summary>
    Private Sub Stoergrundliste_fuellen()

        ListeStoerungenunb = NG_StoergruendeFilter_BeideTableAdapter.GetStoergruendeFilter(tbvonSchicht.Text, tbbisSchicht.Text, cbTeam.Text, My.Resources.ProjektStrings.StoerungStr, dtpvon.Value.Date, dtpbis.Value.Date, FilterWerkstueck)

        ListeStoerungenorg = NG_StoergruendeFilter_BeideTableAdapter.GetStoergruendeFilter(tbvonSchicht.Text, tbbisSchicht.Text, cbTeam.Text, My.Resources.ProjektStrings.organisatStoerStr, dtpvon.Value.Date, dtpbis.Value.Date, FilterWerkstueck)

        ListeStoerungentech = NG_StoergruendeFilter_BeideTableAdapter.GetStoergruendeFilter(tbvonSchicht.Text, tbbisSchicht.Text, cbTeam.Text, My.Resources.ProjektStrings.technischeStoerStr, dtpvon.Value.Date, dtpbis.Value.Date, FilterWerkstueck)

        ' If all three queries return nothing, the data may use the category names of the other
        ' language, so the queries are repeated with those names.
        If ListeStoerungenunb.Rows.Count = 0 And ListeStoerungenorg.Rows.Count = 0 And ListeStoerungentech.Rows.Count = 0 Then

            ' Only the two listed resource values lead to a retry; any other value leaves the
            ' lists empty.
            Select Case My.Resources.ProjektStrings.StoerungStr 'wenn neue Stördatei für ganze Schicht neu

                Case "Störung"

                    ListeStoerungenunb = NG_StoergruendeFilter_BeideTableAdapter.GetStoergruendeFilter(tbvonSchicht.Text, tbbisSchicht.Text, cbTeam.Text, "Prestoj", dtpvon.Value.Date, dtpbis.Value.Date, FilterWerkstueck)
                    ListeStoerungenorg = NG_StoergruendeFilter_BeideTableAdapter.GetStoergruendeFilter(tbvonSchicht.Text, tbbisSchicht.Text, cbTeam.Text, "Organizačný prestoj", dtpvon.Value.Date, dtpbis.Value.Date, FilterWerkstueck)
                    ListeStoerungentech = NG_StoergruendeFilter_BeideTableAdapter.GetStoergruendeFilter(tbvonSchicht.Text, tbbisSchicht.Text, cbTeam.Text, "Technický prestoj", dtpvon.Value.Date, dtpbis.Value.Date, FilterWerkstueck)

                Case "Prestoj"

                    ListeStoerungenunb = NG_StoergruendeFilter_BeideTableAdapter.GetStoergruendeFilter(tbvonSchicht.Text, tbbisSchicht.Text, cbTeam.Text, "Störung", dtpvon.Value.Date, dtpbis.Value.Date, FilterWerkstueck)
                    ListeStoerungenorg = NG_StoergruendeFilter_BeideTableAdapter.GetStoergruendeFilter(tbvonSchicht.Text, tbbisSchicht.Text, cbTeam.Text, "organisat. Störung", dtpvon.Value.Date, dtpbis.Value.Date, FilterWerkstueck)
                    ListeStoerungentech = NG_StoergruendeFilter_BeideTableAdapter.GetStoergruendeFilter(tbvonSchicht.Text, tbbisSchicht.Text, cbTeam.Text, "technische Störung", dtpvon.Value.Date, dtpbis.Value.Date, FilterWerkstueck)

            End Select

        End If
    End Sub

    ''' <summary>
    ''' Brings the overview form back when this form closes.
    ''' </summary>
    Private Sub Form_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        AuswertungenUebersicht.Show()
    End Sub

    Private Sub btnEinstellungen_Click(sender As Object, e As EventArgs) Handles btnEinstellungen.Click
        AnzeigenEinstellungen.Show()
    End Sub

    ''' <summary>
    ''' Rebuilds the workpiece choices for the selected team: an empty entry, the general entry from
    ''' the resources, then each workpiece the team query returns.
    ''' </summary>
    Private Sub cbTeam_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbTeam.SelectedIndexChanged

        cbWerkstueck.Items.Clear()
        cbWerkstueck.Text = ""

        cbWerkstueck.Items.Add("")
        cbWerkstueck.Items.Add(My.Resources.ProjektStrings.allgWerkstueckStr)

        For Each Zeile As DataRow In NG_WerkstueckdatenTableAdapter.GetTeamZeilen(cbTeam.Text)

            cbWerkstueck.Items.Add(Zeile!Werkstueck)

        Next

    End Sub

    Private Sub aktualisieren(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode

            ' F5 runs the same refresh as the refresh button.
            Case Keys.F5

                Call btnaktualisieren_Click(Nothing, Nothing)

        End Select
    End Sub

    ''' <summary>
    ''' Disruption mode enables only the disruption panel; the scale option and Excel export are
    ''' turned off.
    ''' </summary>
    Private Sub rbStoerungen_CheckedChanged(sender As Object, e As EventArgs) Handles rbStoerungen.CheckedChanged
        If rbStoerungen.Checked Then
            plStoerungen.Enabled = True
            plTrend.Enabled = False
            chbWaage.Enabled = False
            btnexcel.Enabled = False
        End If
    End Sub

    Private Sub rbTrend_CheckedChanged(sender As Object, e As EventArgs) Handles rbTrend.CheckedChanged
        If rbTrend.Checked Then
            plStoerungen.Enabled = False
            plTrend.Enabled = True
            cbGruppe.Enabled = True
            chbWaage.Enabled = True
            btnexcel.Enabled = False
            ' With a group chosen, the team choice is locked, the same rule
            ' cbGruppe_SelectedIndexChanged applies.
            If cbGruppe.Text = "" Then
                cbTeam.Enabled = True
            Else
                cbTeam.Enabled = False
            End If
        Else
            cbGruppe.Enabled = False
            cbTeam.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Cycle mode is the only mode that enables the Excel export.
    ''' </summary>
    Private Sub rbTakte_CheckedChanged(sender As Object, e As EventArgs) Handles rbTakte.CheckedChanged
        If rbTakte.Checked Then
            plStoerungen.Enabled = False
            plTrend.Enabled = False
            chbWaage.Enabled = True
            btnexcel.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Adds each row's values onto the ByRef totals without resetting them first, then derives the
    ''' percentages from those totals, so callers pass zeroed values or deliberately accumulate.
    ''' </summary>
    Private Sub Werte_summieren(Tabelle As DataTable, ByVal LFmaxZeitBer As Double, ByRef EinsatzzeitBer As Double, ByRef EinsatzzeitBerMA As Double, ByRef ProdZeitBer As Double, ByRef ProdZeitBerMA As Double, ByRef TakteBer As Integer, ByRef organStoerBer As Double, ByRef technStoerBer As Double, ByRef unbegrStoerBer As Double, ByRef LFZeitBer As Double, ByRef VFZeitBer As Double, ByRef ZeitSummeBer As Double, ByRef StueckzahlBer As Decimal, ByRef NGBer As Double, ByRef QFBer As Double, ByRef OEEBer As Double, ByRef orgVerfuegbarkeitBer As Double, ByRef techVerfuegbarkeitBer As Double, ByRef VFBer As Double, ByRef LFBer As Double, ByRef QFZeitBer As Double, ByRef QFStk As Integer)

        Dim waage As Boolean
        ' The first row's Modus decides for the whole table whether times are weighted by the
        ' number of workers (Modus above 3).
        If CInt(Tabelle.Rows(0).Item("Modus")) > 3 Then
            waage = True
        Else
            waage = False
        End If

        For Each Zeile As DataRow In Tabelle.Rows

            ' Pause rows in either language are excluded from the deployment time; the MA total
            ' weights each duration by its worker count.
            If Zeile.Item("Vorgang").ToString <> "Pause" And Zeile.Item("Vorgang").ToString <> "Prestávky" Then EinsatzzeitBer = EinsatzzeitBer + CDbl(Zeile.Item("Dauer")) : EinsatzzeitBerMA = EinsatzzeitBerMA + CDbl(Zeile.Item("Dauer")) * CDbl(Zeile.Item("Mitarbeiter"))

            ' Each productive row adds its time, its pieces and one cycle.
            If Zeile.Item("produktiv") Then ProdZeitBer = ProdZeitBer + CDbl(Zeile.Item("Dauer")) : ProdZeitBerMA = ProdZeitBerMA + CDbl(Zeile.Item("Dauer")) * CDbl(Zeile.Item("Mitarbeiter")) : StueckzahlBer = StueckzahlBer + CDec(Zeile.Item("Stueck")) : TakteBer += 1

            If Zeile.Item("Vorgang").ToString = "organisat. Störung" Or Zeile.Item("Vorgang").ToString = "Organizačný prestoj" Then organStoerBer = organStoerBer + CDbl(Zeile.Item("Dauer"))
            If Zeile.Item("Vorgang").ToString = "technische Störung" Or Zeile.Item("Vorgang").ToString = "Technický prestoj" Then technStoerBer = technStoerBer + CDbl(Zeile.Item("Dauer"))
            If Zeile.Item("Vorgang").ToString = "Störung" Or Zeile.Item("Vorgang").ToString = "Prestoj" Then unbegrStoerBer = unbegrStoerBer + CDbl(Zeile.Item("Dauer"))

            ' Non-productive rows with positive duration, other than pauses and cancellations,
            ' count as losses: durations below LFmaxZeitBer go to the performance loss, longer
            ' ones to the availability loss.
            If Not CBool(Zeile.Item("produktiv")) And CDec(Zeile.Item("Dauer")) > 0 And Zeile.Item("Vorgang").ToString <> "Pause" And Zeile.Item("Vorgang").ToString <> "Prestávky" And Zeile.Item("Vorgang").ToString <> "Storno" And Zeile.Item("Vorgang").ToString <> "Zrušenie" Then
                If LFmaxZeitBer > CDec(Zeile.Item("Dauer")) Then
                    If waage Then
                        LFZeitBer = LFZeitBer + CDbl(Zeile.Item("Dauer")) * CDbl(Zeile.Item("Mitarbeiter"))
                    Else
                        LFZeitBer = LFZeitBer + CDbl(Zeile.Item("Dauer"))
                    End If
                Else
                    If waage Then
                        VFZeitBer = VFZeitBer + CDbl(Zeile.Item("Dauer")) * CDbl(Zeile.Item("Mitarbeiter"))
                    Else
                        VFZeitBer = VFZeitBer + CDbl(Zeile.Item("Dauer"))
                    End If
                End If
            End If


            ' Like without wildcards matches only the whole text, so these are exact cancellation
            ' names in either language.
            If Zeile.Item("Vorgang").ToString Like "Storno" Or Zeile.Item("Vorgang").ToString Like "Zrušenie" Then
                If waage Then
                    QFZeitBer = QFZeitBer + CDbl(Zeile.Item("Dauer")) * CDbl(Zeile.Item("Mitarbeiter"))
                Else
                    QFZeitBer = QFZeitBer + CDbl(Zeile.Item("Dauer"))
                End If
                ' A cancellation row with zero pieces still counts as one rejected piece.
                If CInt(Zeile.Item("Stueck")) = 0 Then
                    QFStk += 1
                Else
                    QFStk += CInt(Zeile.Item("Stueck"))
                End If
            End If

            ' The overall time sum includes every row, pauses and cancellations too.
            ZeitSummeBer = ZeitSummeBer + CDbl(Zeile.Item("Dauer"))

        Next Zeile
        If waage Then
            NGBer = ProdZeitBerMA / EinsatzzeitBerMA * 100
        Else
            NGBer = ProdZeitBer / EinsatzzeitBer * 100
        End If

        ' Both availability figures use the unweighted deployment time in either mode.
        orgVerfuegbarkeitBer = (EinsatzzeitBer - organStoerBer) / EinsatzzeitBer * 100
        techVerfuegbarkeitBer = (EinsatzzeitBer - technStoerBer) / EinsatzzeitBer * 100

        If waage Then
            ' Example: deployment 500, availability loss 50, performance loss 45 gives VF =
            ' 450/500*100 = 90 and LF = 405/450*100 = 90.
            VFBer = (EinsatzzeitBerMA - VFZeitBer) / EinsatzzeitBerMA * 100
            LFBer = (EinsatzzeitBerMA - VFZeitBer - LFZeitBer) / (EinsatzzeitBerMA - VFZeitBer) * 100
            If ProdZeitBerMA > 0 Then
                ' Without cancellation time but with rejected pieces, the lost time is estimated
                ' from the average time per piece: productive 400, pieces 100, rejects 2 gives 8,
                ' so QF = (400-8)/400*100 = 98.
                If QFZeitBer = 0 And QFStk > 0 Then
                    QFZeitBer = ProdZeitBerMA / StueckzahlBer * QFStk
                    QFBer = (ProdZeitBerMA - QFZeitBer) / ProdZeitBerMA * 100
                Else
                    ' Otherwise quality is the productive share of productive plus cancellation
                    ' time, e.g. 400/(400+100)*100 = 80.
                    QFBer = ProdZeitBerMA / (ProdZeitBerMA + QFZeitBer) * 100
                End If
            Else
                ' With no productive time, quality is set to 100 percent.
                QFZeitBer = 0
                QFBer = 100
            End If
        Else
            VFBer = (EinsatzzeitBer - VFZeitBer) / EinsatzzeitBer * 100
            LFBer = (EinsatzzeitBer - VFZeitBer - LFZeitBer) / (EinsatzzeitBer - VFZeitBer) * 100
            If ProdZeitBer > 0 Then
                If QFZeitBer = 0 And QFStk > 0 Then
                    QFZeitBer = ProdZeitBer / StueckzahlBer * QFStk
                    QFBer = (ProdZeitBer - QFZeitBer) / ProdZeitBer * 100
                Else
                    QFBer = ProdZeitBer / (ProdZeitBer + QFZeitBer) * 100
                End If
            Else
                QFZeitBer = 0
                QFBer = 100
            End If
        End If

        ' The three percentages are multiplied and scaled back to a percentage, e.g. 90 * 80 * 95
        ' / 10000 = 68.4.
        OEEBer = VFBer * LFBer * QFBer / 10000
        ' Clamping here changes only the returned disruption total, because no ratio above uses
        ' it.
        If unbegrStoerBer < 0 Then unbegrStoerBer = 0

    End Sub

    ''' <summary>
    ''' A chosen group locks the team choice; an empty group frees it.
    ''' </summary>
    Private Sub cbGruppe_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbGruppe.SelectedIndexChanged
        If cbGruppe.Text = "" Then
            cbTeam.Enabled = True
        Else
            cbTeam.Enabled = False
        End If
    End Sub

    Private Sub pbBrasanex_Click(sender As Object, e As EventArgs) Handles pbBrasanex.Click
        Process.Start("www.consulting-firm.example")
    End Sub


End Class
