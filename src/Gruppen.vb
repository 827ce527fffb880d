''' <summary>
''' Lets the user create and delete group names and assign up to two groups per team in a grid,
''' keeping the group lists on this form and on the Einstellungen form in step with the stored
''' groups. Loading fills the assignment table and builds every list from the groups table. Both
''' grid group columns start with "keine Gruppe", which means no assignment. Creating, deleting and
''' saving each check their input first and report the outcome in a message box. Closing rebuilds
''' the Einstellungen lists and refreshes that page.
''' </summary>
Public Class Gruppen
    Public Sub New()
        InitializeComponent()
        MdiParent = NGMain
    End Sub



    Private Sub Gruppen_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.NG_GruppeZuweisen.FillGruppe(Me.Tuning_DatenbankDataSet.NG_GruppeZuweisen)

        MdiParent = NGMain

        ' "keine Gruppe" goes in first, so it sits at index 0 in both grid columns. The team save
        ' check lets a row hold it in both columns.
        dgvcbGruppe1.Items.Add("keine Gruppe")
        dgvcbGruppe2.Items.Add("keine Gruppe")

        ' GetData queries the groups table again each time, so the lists match what is stored.
        For Each row As DataRow In NG_GruppenTableAdapter.GetData
            cbGruppe.Items.Add(row("GruppenName"))
            dgvcbGruppe1.Items.Add(row("GruppenName"))
            dgvcbGruppe2.Items.Add(row("GruppenName"))
        Next

        dgvGruppen.Columns(1).HeaderText = My.Resources.ProjektStrings.TeamStr
        dgvGruppen.Columns(2).HeaderText = My.Resources.ProjektStrings.GruppeStr & " 1"
        dgvGruppen.Columns(3).HeaderText = My.Resources.ProjektStrings.GruppeStr & " 2"

        ' The grid is sized to its rows, e.g. 5 rows give 5 * 24 + 28 = 148 pixels.
        dgvGruppen.Height = dgvGruppen.Rows.Count * 24 + 28

    End Sub

    Private Sub btnzurueck_Click(sender As Object, e As EventArgs) Handles btnzurueck.Click

        ' Close does not end this handler, so the Einstellungen lists are still rebuilt after the
        ' form closes.
        Close()

        Einstellungen.cbGruppe1.Items.Clear()
        Einstellungen.cbGruppe2.Items.Clear()

        Einstellungen.cbGruppe1.Items.Add("keine Gruppe")
        Einstellungen.cbGruppe2.Items.Add("keine Gruppe")

        For Each row As DataRow In NG_GruppenTableAdapter.GetData
            Einstellungen.cbGruppe1.Items.Add(row("GruppenName"))
            Einstellungen.cbGruppe2.Items.Add(row("GruppenName"))
        Next

        Einstellungen.Seite_aktualisieren()

    End Sub

    Private Sub btnspeichern_Click(sender As Object, e As EventArgs) Handles btnspeichern.Click
        Dim exist As Boolean
        ' The whole table is scanned and a name counts as present only on an exact text match with
        ' the entry.
        For Each row As DataRow In NG_GruppenTableAdapter.GetData.Rows
            If row("GruppenName").ToString = cbGruppe.Text Then
                exist = True
            End If
        Next

        If exist = True Then
            MsgBox("Gruppe bereits vorhanden!", , "Achtung")
        Else
            ' The empty-name check comes after the duplicate check, so an empty entry is rejected
            ' here unless a stored name is also empty.
            If cbGruppe.Text = "" Then
                MsgBox("Bitte einen Namen für die Gruppe eingeben!", , "Achtung")
            Else
                NG_GruppenTableAdapter.InsertGruppe(cbGruppe.Text)
                ' The Einstellungen lists only get the new name appended, while this form's own
                ' lists are rebuilt from the table below.
                Einstellungen.cbGruppe1.Items.Add(cbGruppe.Text)
                Einstellungen.cbGruppe2.Items.Add(cbGruppe.Text)

                cbGruppe.Items.Clear()
                dgvcbGruppe1.Items.Clear()
                dgvcbGruppe2.Items.Clear()

                dgvcbGruppe1.Items.Add("keine Gruppe")
                dgvcbGruppe2.Items.Add("keine Gruppe")

                For Each row As DataRow In NG_GruppenTableAdapter.GetData
                    cbGruppe.Items.Add(row("GruppenName"))
                    dgvcbGruppe1.Items.Add(row("GruppenName"))
                    dgvcbGruppe2.Items.Add(row("GruppenName"))
                Next

                MsgBox("Gruppe wurde hinzugefügt!", , "Info")
            End If
        End If

    End Sub

    Private Sub btnloeschen_Click(sender As Object, e As EventArgs) Handles btnloeschen.Click
        Dim exist As Boolean
        For Each row As DataRow In NG_GruppenTableAdapter.GetData.Rows
            If row("GruppenName").ToString = cbGruppe.Text Then
                exist = True
            End If
        Next


        If exist = False Then
            MsgBox("Gruppe nicht vorhanden!", , "Achtung")
        Else
            Dim gruppe_zugewiesen As Boolean
            ' A group counts as in use when any user's Rechte value equals its name, and then it
            ' is kept.
            For Each row As DataRow In NG_BenutzerverwaltungTableAdapter.GetData.Rows
                If row("Rechte").ToString = cbGruppe.Text Then
                    gruppe_zugewiesen = True
                End If
            Next

            If gruppe_zugewiesen = True Then
                MsgBox("Die Gruppe ist noch einem Benutzer zugewiesen und kann nicht gelöscht werden!", , "Achtung")
            Else
                Dim msgresult As MsgBoxResult = MsgBox("Soll die Gruppe '" & cbGruppe.Text & "' wirklich gelöscht werden?", MsgBoxStyle.YesNo, "Achtung")

                If msgresult = vbYes Then
                    ' The name is captured first because setting SelectedIndex below changes
                    ' cbGruppe.Text.
                    Dim selected_gruppenname As String = cbGruppe.Text
                    NG_GruppenTableAdapter.DeleteGruppe(selected_gruppenname)
                    ' Settings that point to the deleted group are updated in both group slots
                    ' before the assignment grid is refilled from the database.
                    NG_EinstellungenTableAdapter.UpdateGruppe1loeschen(selected_gruppenname)
                    NG_EinstellungenTableAdapter.UpdateGruppe2loeschen(selected_gruppenname)
                    Me.NG_GruppeZuweisen.FillGruppe(Me.Tuning_DatenbankDataSet.NG_GruppeZuweisen)
                    Einstellungen.cbGruppe1.Items.Remove(selected_gruppenname)
                    Einstellungen.cbGruppe2.Items.Remove(selected_gruppenname)
                    ' The selection moves to the first item before the deleted name is removed
                    ' from the list.
                    cbGruppe.SelectedIndex = 0
                    cbGruppe.Items.Remove(selected_gruppenname)
                    dgvcbGruppe1.Items.Remove(selected_gruppenname)
                    dgvcbGruppe2.Items.Remove(selected_gruppenname)
                End If
                ' This refill and the sort run whether or not the user confirmed the deletion.
                NG_EinstellungenTableAdapter.Fill(Me.Tuning_DatenbankDataSet.NG_Einstellungen)
                dgvGruppen.Sort(dgvGruppen.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
            End If

        End If
    End Sub

    Private Sub pbBrasanex_Click(sender As Object, e As EventArgs) Handles pbBrasanex.Click
        Process.Start("www.vendor.example")
    End Sub

    Private Sub btnTeamspeichern_Click(sender As Object, e As EventArgs) Handles btnTeamspeichern.Click
        For Each row As DataGridViewRow In dgvGruppen.Rows
            ' A row is blocked only when both columns hold the same real group, e.g. "A" and "A".
            ' "keine Gruppe" twice passes.
            If row.Cells(2).Value.ToString = row.Cells(3).Value.ToString And Not row.Cells(2).Value.ToString = "keine Gruppe" Then
                MsgBox("Für ein Team kann eine Gruppe nur einmal ausgewählt werden!", , "Achtung")
                Exit Sub
            End If
        Next

        ' This is reached only when every row passed the check. All pending grid changes are then
        ' written in one call.
        ' Mono's grid doesn't end the edit of its current row when it loses focus, so the Update
        ' would skip that row: ended here, as Windows does on leaving the grid.
        NG_GruppeZuweisenBindingSource.EndEdit()
        NG_GruppeZuweisen.Update(Me.Tuning_DatenbankDataSet.NG_GruppeZuweisen)

        MsgBox("Änderungen der zugewiesenen Gruppen wurden gespeichert!", , "Info")

    End Sub
End Class
