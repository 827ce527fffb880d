Public Class Info_Waage
    ''' <summary>
    ''' Info box of the scale. The Monitor shows it and sets lblInfo; it closes it again when the
    ''' next command is sent to the scale.
    ''' </summary>
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Close()
    End Sub
End Class
