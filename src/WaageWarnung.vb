Public Class WaageWarnung
    Private Sub btnOK_click(sender As Object, e As EventArgs) Handles btnOK.Click
        Close()
    End Sub

    ''' <summary>
    ''' Both the button and the timer close through here, re-enabling the monitor's button and
    ''' restarting its timer only when the form is Crimson.
    ''' </summary>
    Private Sub WaageWarnung_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Monitor.btnwaage.Enabled = True
        If BackColor = Color.Crimson Then
            Monitor.TimerWaage.Enabled = True
        End If
    End Sub

    Private Sub TimerSchließen_Tick(sender As Object, e As EventArgs) Handles TimerSchließen.Tick
        ' Stopping the timer first keeps it from ticking again and calling Close twice.
        TimerSchließen.Enabled = False
        Close()
    End Sub
End Class
