' Closes on its button; on load, becomes an MDI child of NGMain, fills the team and group lists,
' and hides the group or report controls whose data fails to load.
Partial Public Class Auswertugen
    Inherits System.Windows.Forms.Form

    Private Sub btnschließen_Click(sender As Object, e As EventArgs) Handles btnschließen.Click

        Me.Close()
    End Sub

    Private Sub Auswertugen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = NGMain


        For Each zeile As DataRow In NG_EinstellungenTableAdapter.GetData.Rows
            cbTeam.Items.Add(zeile("TeamName"))
        Next

        Try
            ' The "all" entry goes first, ahead of the group names.
            cbGruppe.Items.Add(My.Resources.ProjektStrings.alleStr)
            For Each zeile As DataRow In NG_GetGruppenTableAdapter.GetGruppen
                cbGruppe.Items.Add(zeile("GruppenName"))
            Next
        Catch
            lblGruppe.Visible = False
            cbGruppe.Visible = False
        End Try

        If Login_NG.Abfrage_Spalte("Waage_Einstellungen", "IDNummer") = "JA" Then
            chbWaage.Visible = True
        End If

        Try
            ' Only the first Reporting row's description is used; an empty table throws and takes
            ' the catch path.
            btnReport.Text = NG_ReportingTableAdapter.GetData.Rows(0).Item("Beschreibung").ToString

        Catch
            btnReport.Visible = False
            btnschließen.Location = New Point(12, 312)
        End Try

    End Sub

End Class
