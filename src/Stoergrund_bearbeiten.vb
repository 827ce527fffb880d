''' <summary>
''' Edits one stoppage reason of a team. The save handler checks the form's fields and refuses a
''' changed text that another reason of the same team already carries. It then loads the row by team
''' and old text, writes type, text and planned allowance back through the adapter, and refreshes
''' Stoergrundliste by calling its team handler before closing. The allowance box is enabled only
''' while the third type (index 2) is chosen.
''' </summary>
Public Class Stoergrund_bearbeiten
    ''' <summary>
    ''' Stoergrundliste fills lblTeam, lblStoeralt, cbStoertyp, tbStoerneu and tbmaxgeplStill
    ''' before Show. The reason row is found by team and old reason text, because reasons are unique
    ''' per team.
    ''' </summary>
    Private Sub btnspeichern_Click(sender As Object, e As EventArgs) Handles btnspeichern.Click
        ' Stays 0 unless the third type is chosen with a positive allowance, so other types always
        ' save 0.
        Dim max As Decimal = 0

        If cbStoertyp.SelectedIndex < 0 Then
            MsgBox("Bitte Art der Störung auswählen!", , "Achtung")
            Exit Sub
        ElseIf tbStoerneu.Text = Nothing Then
            ' An empty box also ends up here, because VB compares a String with Nothing as if
            ' Nothing were an empty string.
            MsgBox("Bitte Störgrund eingeben!", , "Achtung")
            Exit Sub
        ElseIf tbStoerneu.Text = My.Resources.ProjektStrings.PauseStr Then
            MsgBox(My.Resources.ProjektStrings.PauseStr + " kann nicht als Störung definiert werden!", , "Achtung")
            Exit Sub
        ElseIf Not IsNumeric(tbmaxgeplStill.Text) Then
            ' The allowance text is checked whatever type is chosen, even while its box is
            ' disabled.
            MsgBox("Bitte für max. geplanten Stillstand nur numerische Werte eingeben!", , "Achtung")
            Exit Sub
        End If

        ' Only a changed text is checked against the team's reasons, so keeping the text while
        ' changing type or allowance never counts as a duplicate.
        If tbStoerneu.Text <> lblStoeralt.Text Then
            For Each zeile As DataRow In NG_StoergrundlisteTableAdapter.GetTeamZeilen(lblTeam.Text)
                If zeile.Item("Stoergrund").ToString = tbStoerneu.Text Then
                    MsgBox("Störgrund bereits vorhanden!", , "Achtung!")
                    Exit Sub
                End If
            Next
        End If

        ' The lookup uses the old text from lblStoeralt, so the row is found even when tbStoerneu
        ' holds a new name; an empty result stops the save with nothing written.
        Dim TabelleStoergrund = NG_StoergrundlisteTableAdapter.GetZeileStoergrund(lblTeam.Text, lblStoeralt.Text)
        If TabelleStoergrund.Rows.Count = 0 Then
            MsgBox("Der Störgrund wurde nicht gefunden!", , "Achtung")
            Exit Sub
        End If

        ' As in Stoergrundliste, only a planned stoppage keeps an allowance above 0.
        If cbStoertyp.SelectedIndex = 2 And CDec(tbmaxgeplStill.Text) > 0 Then max = CDec(tbmaxgeplStill.Text)
        ' The type is stored one-based: combo index 0 becomes 1, and index 2 (planned) becomes 3.
        TabelleStoergrund.Rows(0)("Stoertyp") = cbStoertyp.SelectedIndex + 1
        TabelleStoergrund.Rows(0)("Stoergrund") = tbStoerneu.Text
        TabelleStoergrund.Rows(0)("maxgeplant") = max
        NG_StoergrundlisteTableAdapter.Update(TabelleStoergrund)

        ' Called with Nothing for both arguments to reload the list of the team selected there.
        Stoergrundliste.cbTeam_SelectedIndexChanged(Nothing, Nothing)
        Me.Close()
    End Sub

    Private Sub btnabbrechen_Click(sender As Object, e As EventArgs) Handles btnabbrechen.Click
        Me.Close()
    End Sub

    Private Sub cbStoertyp_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbStoertyp.SelectedIndexChanged
        If cbStoertyp.SelectedIndex = 2 Then
            tbmaxgeplStill.Enabled = True
        Else
            tbmaxgeplStill.Enabled = False
        End If
    End Sub

    Private Sub pbBrasanex_Click(sender As Object, e As EventArgs) Handles pbBrasanex.Click
        Process.Start("www.hersteller.example")
    End Sub
End Class
