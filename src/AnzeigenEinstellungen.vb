Public Class AnzeigenEinstellungen
    Public Sub New()
        InitializeComponent()
        MdiParent = NGMain
    End Sub

    Private Sub AnzeigenEinstellungen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MdiParent = NGMain

        Dim dtAWE As DataTable = NG_AuswertungsEinstellungenTableAdapter.GetZeilePCName(System.Environment.MachineName)
        ' When this machine has no row yet, the "kein_PC_angegeben" row supplies default choices;
        ' either way Rows(0) must exist.
        If NG_AuswertungsEinstellungenTableAdapter.GetZeilePCName(System.Environment.MachineName).Rows.Count = 0 Then
            dtAWE = NG_AuswertungsEinstellungenTableAdapter.GetZeilePCName("kein_PC_angegeben")
        End If
        If Login_NG.Abfrage_Spalte("NG_AuswertungsEinstellungen", "MA") = "JA" Then
            cbMA.Visible = True
            ' The MA flag lives in another table, so it is added to this row before the checkbox
            ' loop reads it.
            dtAWE.Columns.Add("MA", GetType(Boolean))
            dtAWE.Rows(0)("MA") = CByte(NG_AuswertungsEinstellungenMATableAdapter.GetZeilePC(dtAWE.Rows(0)("PCName").ToString).Rows(0)("MA"))
        End If
        For Each cb As CheckBox In Me.Controls.OfType(Of CheckBox)
            If cb.Visible = True Then
                ' Each visible checkbox maps to the column named by its name minus "cb", e.g.
                ' cbOEE reads column "OEE", so renaming a checkbox breaks the lookup.
                cb.Checked = dtAWE.Rows(0)(Replace(cb.Name, "cb", ""))
            End If
        Next


        If Auswertungen.btnReport.Visible = True Then
            lblReport.Visible = True
            dgvReporting.Visible = True
            Dim sAuswertung As String
            ' The first reporting row's Beschreibung decides the column headers below; it is
            ' written from btnReport.Text on close.
            sAuswertung = NG_ReportingTableAdapter.GetData.Rows(0)("Beschreibung").ToString
            ' Mono's grid doesn't show rows filled into its bound table during Load, and while the
            ' Fill clears that table it starts an empty new row that the Update on close would
            ' insert: the grid is unbound during the Fill and bound anew.
            dgvReporting.DataSource = Nothing
            For Each row As Tuning_DatenbankDataSet.NG_EinstellungenRow In NG_EinstellungenTableAdapter.GetData
                dgvcbTeam.Items.Add(row("TeamName").ToString)
                NG_ReportingTableAdapter.Fill(Tuning_DatenbankDataSet.NG_Reporting)
            Next
            dgvReporting.DataSource = NG_ReportingBindingSource
            If sAuswertung = "Report DALDARO" Then
                dgvZiel1.HeaderText = "OEE[%]"
                dgvZiel2.HeaderText = "Stück/MAh"
                dgvZiel3.HeaderText = "Rüstzeit [min]"
                dgvZiel4.HeaderText = "Stillstand [%]"
                dgvZiel5.HeaderText = "NRFT [%]"
            End If

        End If

    End Sub

    Private Sub btnschließen_Click(sender As Object, e As EventArgs) Handles btnschließen.Click
        ' An existing row for this machine is updated; otherwise a new row is inserted.
        If NG_AuswertungsEinstellungenTableAdapter.GetZeilePCName(System.Environment.MachineName).Rows.Count > 0 Then
            NG_AuswertungsEinstellungenTableAdapter.UpdateZeile(cbNG.Checked, cbOEE.Checked, cbStueck.Checked, cbTakte.Checked, cbEZ.Checked, cbPZ.Checked, cbVZ.Checked, cbUSZ.Checked, cbOSZ.Checked, cbTSZ.Checked, cbOV.Checked, cbTV.Checked, cbVF.Checked, cbLF.Checked, cbQF.Checked, cbGSZ.Checked, cbGV.Checked, System.Environment.MachineName)
            If cbMA.Visible = True Then
                NG_AuswertungsEinstellungenMATableAdapter.UpdateMA(cbMA.Checked, Environment.MachineName)
            End If
        Else
            NG_AuswertungsEinstellungenTableAdapter.Insert(System.Environment.MachineName, cbNG.Checked, cbOEE.Checked, cbStueck.Checked, cbTakte.Checked, cbEZ.Checked, cbPZ.Checked, cbVZ.Checked, cbUSZ.Checked, cbOSZ.Checked, cbTSZ.Checked, cbOV.Checked, cbTV.Checked, cbVF.Checked, cbLF.Checked, cbQF.Checked, cbGSZ.Checked, cbGV.Checked)
            If cbMA.Visible = True Then
                NG_AuswertungsEinstellungenMATableAdapter.UpdateMA(cbMA.Checked, Environment.MachineName)
            End If
        End If
        'start code Reporting

        If dgvReporting.Visible = True Then
            ' Grid edits are saved first, then a row is inserted only if the table is empty, so
            ' UpdateBeschreibung always has a row to change.
            ' Mono's grid doesn't end the edit of its current row when it loses focus, so the Update
            ' would skip that row: ended here, as Windows does on leaving the grid.
            NG_ReportingBindingSource.EndEdit()
            NG_ReportingTableAdapter.Update(Tuning_DatenbankDataSet.NG_Reporting)
            If NG_ReportingTableAdapter.GetData.Rows.Count = 0 Then
                NG_ReportingTableAdapter.Insert(Auswertungen.btnReport.Text, "", 0, 0, 0, 0, 0, 1, "01.01.2000")
            End If
            NG_ReportingTableAdapter.UpdateBeschreibung(Auswertungen.btnReport.Text)
        End If

        'end code Reporting
        Me.Close()
    End Sub

    Private Sub pbBrasanex_Click(sender As Object, e As EventArgs) Handles pbBrasanex.Click
        Process.Start("www.consulting-firm.example")
    End Sub
End Class
