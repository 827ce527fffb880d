' Fills the team and group lists on load, based on NGMain's rights. Restricted users see only
' their own group or team, while admin or "all" rights get an "all" entry, every group and every
' team. It also shows the scale checkbox when a setting allows it and labels the report button
' from the first reporting row.
Partial Public Class Auswertungen
    Inherits System.Windows.Forms.Form

    Private Sub btnschließen_Click(sender As Object, e As EventArgs) Handles btnschließen.Click

        Me.Close()
    End Sub


    Private Sub Auswertugen_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.MdiParent = NGMain

        Dim dt As New DataTable
        cbStoerungen.SelectedIndex = 0

        If NGMain.Rechte <> "AdminRecht" And NGMain.Rechte <> My.Resources.ProjektStrings.alleStr Then


            ' In group mode, Rechte holds a group name and the teams come from that group's active
            ' rows; otherwise Rechte is the team itself.
            If NGMain.BereichGruppe = True Then
                dt = NG_EinstellungenTableAdapter.GetZeilenaktiveGruppe(NGMain.Rechte)
                For Each r As DataRow In dt.Rows
                    cbTeam.Items.Add(r("TeamName"))
                Next
                cbGruppe.Items.Add(NGMain.Rechte)
            Else
                cbTeam.Items.Add(NGMain.Rechte)


            End If
        Else
            cbGruppe.Items.Add(My.Resources.ProjektStrings.alleStr)
            For Each r As DataRow In NG_GruppenTableAdapter.GetData.Rows
                cbGruppe.Items.Add(r("GruppenName"))
            Next
            cbGruppe.SelectedIndex = 0

            For Each ra As DataRow In NG_EinstellungenTableAdapter.GetData.Rows

                cbTeam.Items.Add(ra("TeamName"))
            Next
        End If

        If Login_NG.Abfrage_Spalte("Waage_Einstellungen", "IDNummer") = "JA" Then
            chbWaage.Visible = True
        End If

        Try
            ' If there is no reporting row, Rows(0) throws, so the button is hidden and the close
            ' button takes its place.
            btnReport.Text = NG_ReportingTableAdapter.GetData.Rows(0).Item("Beschreibung").ToString
        Catch
            btnReport.Visible = False
            btnschließen.Location = New Point(12, 312)
        End Try

    End Sub

End Class
