''' <summary>
''' Lets the user picked in Benutzerverwaltung's cbBenutzer change their password. The label filled
''' on load supplies the user name for both the stored-password lookup and the update.
''' </summary>
Public Class Passwortaendern
    Private Sub Passwortaendern_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblBenutzer.Text = Benutzerverwaltung.cbBenutzer.Text

    End Sub

    Private Sub btnspeichern_Click(sender As Object, e As EventArgs) Handles btnspeichern.Click

        ' The checks stop at the first failure, so the database is queried only after the new
        ' password and its confirmation match.
        If tbPasswortalt.Text = Nothing Then
            MsgBox("Bitte altes Passwort eingeben!", , "Achtung")
        ElseIf tbPasswortneu.Text = Nothing Then
            MsgBox("Bitte neues Passwort eingeben!", , "Achtung")
        ElseIf tbPasswortneu.Text <> tbPasswortcheck.Text Then
            MsgBox("Passwörter sind nicht ident!", , "Achtung")
        ElseIf NG_BenutzerverwaltungTableAdapter.GetZeileBenutzer(lblBenutzer.Text).Rows(0).Item("PW_NG").ToString <> tbPasswortalt.Text Then
            MsgBox("Das alte Passwort ist nicht korrekt!", , "Achtung")
        Else
            NG_BenutzerverwaltungTableAdapter.UpdatePasswort(tbPasswortneu.Text, lblBenutzer.Text)
            Me.Close()
        End If

    End Sub

    Private Sub btnabbrechen_Click(sender As Object, e As EventArgs) Handles btnabbrechen.Click
        Me.Close()
    End Sub


    Private Sub pbBrasanex_Click(sender As Object, e As EventArgs) Handles pbBrasanex.Click
        Process.Start("www.herstellerseite.example")
    End Sub
End Class
