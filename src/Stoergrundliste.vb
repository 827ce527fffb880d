''' <summary>
''' Maintains the per-team list of disruption reasons in a grid: the team combo decides which rows
''' are shown, and cbTeam_SelectedIndexChanged reloads the grid from the table adapter after every
''' add, delete, edit or move. The grid columns are positional: 0 type text, 1 reason, 2 planned
''' maximum, 3 team, 4 order number and 5 type code, and the delete, edit and move handlers read
''' them by index. Closing through btnzurueck copies the current team's reasons back into the reason
''' combo on Monitor.
''' </summary>
Public Class Stoergrundliste
    Public Sub New()
        InitializeComponent()
        MdiParent = NGMain
    End Sub

    Private Sub Störgrundliste_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = NGMain
        ' With the user button visible, every team from the settings table can be chosen;
        ' otherwise only the team shown on Monitor is offered and preselected, which also fills
        ' the grid through the SelectedIndexChanged handler.
        If Einstellungen.btnBenutzer.Visible = True Then

            For Each zeile As DataRow In NG_EinstellungenTableAdapter.GetData.Rows
                cbTeam.Items.Add(zeile.Item("TeamName"))
            Next

        Else
            cbTeam.Items.Add(Monitor.lblTeamName.Text)
            cbTeam.Text = Monitor.lblTeamName.Text

        End If

    End Sub

    Private Sub btnzurueck_Click(sender As Object, e As EventArgs) Handles btnzurueck.Click
        ' Rebuilds the Monitor reason combo: the "unjustified" entry comes first, then the team's
        ' stored reasons, then the two fixed "other" entries last.
        Monitor.cbStoergrund.Items.Clear()
        Monitor.cbStoergrund.Items.Add(My.Resources.ProjektStrings.unbegruendetStr)
        For Each zeile As DataRow In NG_StoergrundlisteTableAdapter.GetTeamZeilen(Monitor.lblTeamName.Text)
            Monitor.cbStoergrund.Items.Add(zeile.Item("Stoergrund"))
        Next
        Monitor.cbStoergrund.Items.Add(My.Resources.ProjektStrings.sonsttechnischeStoerStr)
        Monitor.cbStoergrund.Items.Add(My.Resources.ProjektStrings.sonstorganisatStoerStr)
        Me.Close()
    End Sub

    Private Sub btnspeichern_Click(sender As Object, e As EventArgs) Handles btnspeichern.Click
        Dim max As Decimal = 0
        ' Checks stop at the first failure, in this order: team, disruption type, reason text, the
        ' reserved pause text, then duplicates within the team and finally a numeric maximum.
        If cbTeam.Text = Nothing Then
            MsgBox("Bitte Team auswählen!", , "Achtung")
            Exit Sub
        ElseIf cbStoertyp.Text = "" Then
            MsgBox("Bitte Art der Störung auswählen!", , "Achtung")
            Exit Sub
        ElseIf tbStoergrund.Text = Nothing Then
            MsgBox("Bitte Störgrund eingeben!", , "Achtung")
            Exit Sub
        ElseIf tbStoergrund.Text = My.Resources.ProjektStrings.PauseStr Then
            MsgBox(My.Resources.ProjektStrings.PauseStr + " kann nicht als Störung definiert werden!", , "Achtung")
            Exit Sub
        Else
            For Each zeile As DataRow In NG_StoergrundlisteTableAdapter.GetTeamZeilen(cbTeam.Text)
                If zeile.Item("Stoergrund").ToString = tbStoergrund.Text Then
                    MsgBox("Störgrund bereits vorhanden!", , "Achtung!")
                    Exit Sub
                End If
            Next
            If Not IsNumeric(tbmaxgeplant.Text) Then
                MsgBox("Bitte für max. geplanten Stillstand nur numerische Werte eingeben!", , "Achtung")
                Exit Sub
            End If

            ' The maximum is stored only for the third type (index 2) when it is positive;
            ' otherwise 0 is saved. For example, type index 2 with "1,5" in a German culture
            ' stores 1.5, while type index 0 stores 0. CDec cannot fail here because IsNumeric was
            ' checked first.
            If cbStoertyp.SelectedIndex = 2 And CDec(tbmaxgeplant.Text) > 0 Then max = CDec(tbmaxgeplant.Text)
            ' The type is stored as SelectedIndex + 1, so index 2 becomes 3, and the order number
            ' is the team's row count + 1, which places the new reason at the end.
            NG_StoergrundlisteTableAdapter.InsertStoergrund(cbStoertyp.SelectedIndex + 1, tbStoergrund.Text, cbTeam.Text, max, NG_StoergrundlisteTableAdapter.GetTeamZeilen(cbTeam.Text).Rows.Count + 1)
            cbTeam_SelectedIndexChanged(Nothing, Nothing)
            tbStoergrund.Text = ""
            tbStoergrund.Select()

        End If

    End Sub

    Private Sub btnloeschen_Click(sender As Object, e As EventArgs) Handles btnloeschen.Click
        For Each zeile As DataGridViewRow In dgvStoergrundliste.SelectedRows
            ' A row is deleted by its team (column 3) and its reason text (column 1).
            NG_StoergrundlisteTableAdapter.DeleteStoergrund(zeile.Cells.Item(3).Value.ToString, zeile.Cells.Item(1).Value.ToString)
        Next
        cbTeam_SelectedIndexChanged(Nothing, Nothing)
    End Sub

    Sub cbTeam_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbTeam.SelectedIndexChanged
        dgvStoergrundliste.Rows.Clear()
        For Each zeile As DataRow In NG_StoergrundlisteTableAdapter.GetTeamZeilen(cbTeam.Text)
            ' The type code goes into both column 0, as display text, and column 5, as a byte that
            ' the move handlers compare.
            dgvStoergrundliste.Rows.Add(Auswertungen.VorgangID_zu_Text(CByte(zeile.Item("Stoertyp"))), zeile.Item("Stoergrund"), zeile.Item("maxgeplant"), zeile.Item("Team"), zeile.Item("Reihenfolge"), CByte(zeile.Item("Stoertyp")))
        Next

    End Sub

    Private Sub pbBrasanex_Click(sender As Object, e As EventArgs) Handles pbBrasanex.Click
        Process.Start("www.hersteller.example")
    End Sub

    Private Sub cbStoertyp_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbStoertyp.SelectedIndexChanged
        ' Only the third type can have a planned maximum, which matches the condition used when
        ' saving.
        If cbStoertyp.SelectedIndex = 2 Then
            tbmaxgeplant.Enabled = True
        Else
            tbmaxgeplant.Enabled = False
        End If
    End Sub

    Private Sub btnbearbeiten_Click(sender As Object, e As EventArgs) Handles btnbearbeiten.Click
        ' Each selected row overwrites the same edit form's fields, so with several rows selected
        ' the last one is the one left for editing.
        For Each zeile As DataGridViewRow In dgvStoergrundliste.SelectedRows
            Stoergrund_bearbeiten.lblTeam.Text = zeile.Cells.Item(3).Value.ToString
            Stoergrund_bearbeiten.lblStoeralt.Text = zeile.Cells.Item(1).Value.ToString
            Stoergrund_bearbeiten.cbStoertyp.SelectedItem = zeile.Cells.Item(0).Value
            Stoergrund_bearbeiten.tbStoerneu.Text = zeile.Cells.Item(1).Value.ToString
            Stoergrund_bearbeiten.tbmaxgeplStill.Text = zeile.Cells.Item(2).Value.ToString
            Stoergrund_bearbeiten.Show()
        Next

        cbTeam_SelectedIndexChanged(Nothing, Nothing)


    End Sub

    Private Sub btnReihenfolge_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub btnup_Click(sender As Object, e As EventArgs) Handles btnup.Click
        Dim selectedrowcount As Integer = dgvStoergrundliste.SelectedRows.Count

        ' Exactly one row must be selected before it can be moved.
        If selectedrowcount < 1 Then
            MsgBox("Bitte eine Zeile markieren!", , "Info")
            Exit Sub
        ElseIf selectedrowcount > 1 Then
            MsgBox("Bitte nur eine Zeile markieren!", , "Info")
            Exit Sub

        End If
        Dim selectedrowindex As Integer = dgvStoergrundliste.SelectedRows(0).Index

        If selectedrowindex < 1 Then
            MsgBox("Die ausgewählte Zeile befindet sich bereits ganz oben!", , "Info")
            Exit Sub
        ElseIf CByte(dgvStoergrundliste.Item(5, selectedrowindex).Value) > CByte(dgvStoergrundliste.Item(5, selectedrowindex - 1).Value) Then
            MsgBox("Die ausgewählte Zeile befindet sich bereits ganz oben!", , "Info")
            Exit Sub
        End If


        ' Order numbers are first rewritten as 1..n from the grid positions, and then the selected
        ' row and the row above swap theirs. For example, with index 2 selected, the rows get 1,
        ' 2, 3 and then the selected row gets 2 and the row above gets 3.
        For i As Integer = 0 To dgvStoergrundliste.Rows.Count - 1
            dgvStoergrundliste.Item(4, i).Value = i + 1
        Next
        dgvStoergrundliste.Item(4, selectedrowindex).Value = CInt(dgvStoergrundliste.Item(4, selectedrowindex).Value) - 1
        dgvStoergrundliste.Item(4, selectedrowindex - 1).Value = CInt(dgvStoergrundliste.Item(4, selectedrowindex - 1).Value) + 1

        ' Every row's order number is saved, keyed by reason and team, and the grid is reloaded.
        ' The moved row is then reselected at its new index, which relies on the reload returning
        ' rows in their new order.
        For Each zeile As DataGridViewRow In dgvStoergrundliste.Rows
            NG_StoergrundlisteTableAdapter.UpdateReihenfolge(CInt(zeile.Cells(4).Value), zeile.Cells(1).Value.ToString, zeile.Cells(3).Value.ToString)
        Next
        cbTeam_SelectedIndexChanged(Nothing, Nothing)
        dgvStoergrundliste.CurrentCell = dgvStoergrundliste.Rows.Item(selectedrowindex - 1).Cells(0)
        dgvStoergrundliste.Rows.Item(selectedrowindex - 1).Selected = True
    End Sub

    Private Sub btndown_Click(sender As Object, e As EventArgs) Handles btndown.Click
        Dim selectedrowcount As Integer = dgvStoergrundliste.SelectedRows.Count

        If selectedrowcount < 1 Then
            MsgBox("Bitte eine Zeile markieren!", , "Info")
            Exit Sub
        ElseIf selectedrowcount > 1 Then
            MsgBox("Bitte nur eine Zeile markieren!", , "Info")
            Exit Sub

        End If
        Dim selectedrowindex As Integer = dgvStoergrundliste.SelectedRows(0).Index

        ' Index 2 or more below the row count means the row is already the last one.
        If selectedrowindex > dgvStoergrundliste.Rows.Count - 2 Then
            MsgBox("Die ausgewählte Zeile befindet sich bereits ganz unten!", , "Info")
            Exit Sub
        ElseIf CByte(dgvStoergrundliste.Item(5, selectedrowindex).Value) < CByte(dgvStoergrundliste.Item(5, selectedrowindex + 1).Value) Then
            MsgBox("Die ausgewählte Zeile befindet sich bereits ganz unten!", , "Info")
            Exit Sub
        End If


        For i As Integer = 0 To dgvStoergrundliste.Rows.Count - 1
            dgvStoergrundliste.Item(4, i).Value = i + 1
        Next
        ' This mirrors moving up: the selected row gets the next number and the row below it gets
        ' the previous one.
        dgvStoergrundliste.Item(4, selectedrowindex).Value = CInt(dgvStoergrundliste.Item(4, selectedrowindex).Value) + 1
        dgvStoergrundliste.Item(4, selectedrowindex + 1).Value = CInt(dgvStoergrundliste.Item(4, selectedrowindex + 1).Value) - 1

        For Each zeile As DataGridViewRow In dgvStoergrundliste.Rows
            NG_StoergrundlisteTableAdapter.UpdateReihenfolge(CInt(zeile.Cells(4).Value), zeile.Cells(1).Value.ToString, zeile.Cells(3).Value.ToString)
        Next
        cbTeam_SelectedIndexChanged(Nothing, Nothing)
        dgvStoergrundliste.CurrentCell = dgvStoergrundliste.Rows.Item(selectedrowindex + 1).Cells(0)
        dgvStoergrundliste.Rows.Item(selectedrowindex + 1).Selected = True

    End Sub


End Class
