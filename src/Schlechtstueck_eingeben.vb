' Dialog for entering a reject count: the user types or steps a number in tbStueck, and OK passes
' only its difference from lblAusschuss to Monitor.Schlechtteile_buchen. Closing the dialog by any
' path re-enables Monitor's back button.
Imports System.ComponentModel

Public Class Schlechtstueck_eingeben

    'Buttons--------------------------------------------------------------------------------

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        If IsNumeric(tbStueck.Text) = False Then
            MsgBox("Bitte nur Zahlen eingeben!", , "Achtung")
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Else
            ' Only the change is booked: entering 7 when lblAusschuss shows 5 books 2; equal
            ' values book nothing, and a smaller entry books a negative amount.
            If (CDec(tbStueck.Text) - CDec(lblAusschuss.Text)) <> 0 Then Monitor.Schlechtteile_buchen(CDec(tbStueck.Text) - CDec(lblAusschuss.Text))
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub Form_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        Monitor.btnzurueck.Enabled = True
    End Sub

    Private Sub Schlechtstueck_eingeben_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Focus and full selection let a typed value replace the preset number directly.
        Me.ActiveControl = tbStueck
        tbStueck.SelectAll()

        Label2.Text = Monitor.lblEinheit.Text

    End Sub

    Private Sub btnminus_Click(sender As Object, e As EventArgs) Handles btnminus.Click
        If IsNumeric(tbStueck.Text) = False Then Exit Sub
        ' The plus and minus buttons keep the value within 0 to 9999, but typed values are not
        ' limited.
        If (CInt(tbStueck.Text) > 0) Then
            tbStueck.Text = (CInt(tbStueck.Text) - 1).ToString()
        End If
    End Sub

    Private Sub btnplus_Click(sender As Object, e As EventArgs) Handles btnplus.Click
        If IsNumeric(tbStueck.Text) = False Then Exit Sub
        If (CInt(tbStueck.Text) < 9999) Then
            tbStueck.Text = (CInt(tbStueck.Text) + 1).ToString()
        End If
    End Sub
End Class
