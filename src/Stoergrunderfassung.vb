''' <summary>
''' Builds one button at load time for each downtime reason listed for the team shown on the Monitor
''' form. The buttons are grouped under three headings by each row's Stoertyp value 1 to 3, and each
''' group ends with a fixed "other" button. Every button shares one click handler, which copies the
''' button text into Monitor.cbStoergrund and closes the form. Layout keeps two running coordinates,
''' abstand moving down and abstandlinks moving right, and wraps to a new row near the screen's
''' right edge.
''' </summary>
Public Class Stoergrunderfassung

    Private Sub Stoergrunderfassung_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim abstand As Integer = 80      'abstand von oben
        Dim abstandlinks As Integer = 50 'abstand von links
        Dim Button As New Button
        ' The rows are fetched once and scanned three times, once per category, so a row whose
        ' Stoertyp is not 1, 2 or 3 gets no button.
        Dim Zeilen As DataTable = NG_StoergrundlisteTableAdapter.GetTeamZeilen(Monitor.lblTeamName.Text)
        Dim Beschriftung As New Label
        Dim boostSchriftG As Decimal = 14
        Dim buttonBreite As Integer = My.Settings.ButtonBreite
        ' Clamps the width setting to the range 200 to 500, so a stored value of 150 becomes 200
        ' and 650 becomes 500.
        If buttonBreite < 200 Then
            buttonBreite = 200
        End If
        If buttonBreite > 500 Then
            buttonBreite = 500
        End If

        ' With keineProd set, a "no production" button comes first at 55 px from the top, and the
        ' first heading goes 80 px below it at 135.
        If My.Settings.keineProd Then
            abstand -= 25 '```````` keine produktion `````````````````

            Controls.Add(Button)
            Button.Text = My.Resources.ProjektStrings.keineProdStr
            Button.Size = New Size(350, 60)
            Button.AutoSize = True
            Button.Location = New Point(abstandlinks, abstand)
            Button.Font = New Font("Arial", 14, FontStyle.Regular)
            AddHandler Button.Click, AddressOf Stoergrundzuordnen
            ' Replacing the reference keeps the placed control in place; setting properties on the
            ' same object again would only move it.
            Button = New Button
            abstand += 80
            '```````````````````````````````````````
        End If

        ' i is both the category matched against Stoertyp and the selector for the heading and
        ' "other" texts.
        For i = 1 To 3
            Controls.Add(Beschriftung)
            With Beschriftung
                Select Case i
                    Case 1
                        .Text = My.Resources.ProjektStrings.organisatStoerStr
                    Case 2
                        .Text = My.Resources.ProjektStrings.technischeStoerStr
                    Case 3
                        .Text = My.Resources.ProjektStrings.geplanterStillStr
                End Select

                .Size = New Size(350, 60)
                .AutoSize = True
                .Location = New Point(abstandlinks, abstand)
                .Font = New Font("Arial", 14, FontStyle.Regular)
                .Focus()
            End With
            Beschriftung = New Label

            ' The button rows start 50 px below the heading.
            abstand += 50

            For Each zeile As DataRow In Zeilen.Rows
                ' Resetting the size for each row makes every button's shrinking start again from
                ' 14 pt.
                boostSchriftG = 14
                If CByte(zeile("Stoertyp")) = i Then
                    Controls.Add(Button)
                    With Button
                        .Text = zeile("Stoergrund").ToString()
                        .Size = New Size(buttonBreite, 60)
                        .AutoSize = True
                        .Location = New Point(abstandlinks, abstand)
                        .Font = New Font("Arial", 14, FontStyle.Regular)
                        ' AutoSize lets the button grow to fit its text. While it is wider than
                        ' buttonBreite, the font drops by 0.5 pt and turns bold, and Size is set
                        ' again so AutoSize measures again.
                        While .Size.Width > buttonBreite
                            boostSchriftG -= 0.5D
                            .Font = New Font("Arial", boostSchriftG, FontStyle.Bold)
                            .Size = New Size(buttonBreite, 60)
                        End While
                    End With

                    AddHandler Button.Click, AddressOf Stoergrundzuordnen
                    Button = New Button
                    abstandlinks += (buttonBreite + 30)

                    ' Example with buttonBreite 300 on a screen 1920 px wide: buttons go at 50,
                    ' 380, 710, 1040 and 1370. The next left edge would be 1700, and 1700+300+40 =
                    ' 2040 exceeds 1920, so the layout wraps to 50 and moves 80 px down.
                    If abstandlinks + buttonBreite + 40 > (Screen.FromControl(Me).Bounds.Size.Width) Then
                        abstandlinks = 50
                        abstand += 80
                    End If
                End If
            Next
            ' </  Zeile Ende
            'Sonstiges
            Controls.Add(Button)

            With Button
                Select Case i
                    Case 1
                        .Text = My.Resources.ProjektStrings.sonstorganisatStoerStr
                    Case 2
                        .Text = My.Resources.ProjektStrings.sonsttechnischeStoerStr
                    Case 3
                        .Text = My.Resources.ProjektStrings.sonstgeplanterStillstandStr
                End Select
                .Size = New Size(buttonBreite, 60)
                .AutoSize = True
                .Location = New Point(abstandlinks, abstand)
                .Font = New Font("Arial", 14, FontStyle.Regular)
                ' boostSchriftG is reset here, so shrinking starts again from 14 pt.
                boostSchriftG = 14
                While .Size.Width > buttonBreite
                    boostSchriftG -= 0.5D
                    .Font = New Font("Arial", boostSchriftG, FontStyle.Bold)
                    .Size = New Size(buttonBreite, 60)
                End While
            End With
            AddHandler Button.Click, AddressOf Stoergrundzuordnen
            Button = New Button

            ' Goes back to the left margin and moves 110 px down, which leaves a gap before the
            ' next heading.
            abstandlinks = 50
            abstand += 110
        Next
    End Sub

    Private Sub Stoergrundzuordnen(sender As Object, e As EventArgs)
        ' Reads the text through ActiveControl, which after a click is the button that took focus,
        ' rather than through sender.
        Monitor.cbStoergrund.Text = ActiveControl.Text
        PictureBox1.Select()
        Dispose()
        Me.Close()
    End Sub

    Private Sub Blinken_Tick(sender As Object, e As EventArgs) Handles Blinken.Tick
        ' Each tick flips the visibility of every PictureBox, so their flashing rate follows the
        ' timer's interval.
        For Each item In Me.Controls.OfType(Of PictureBox)
            If item.Visible = True Then
                item.Visible = False
            Else
                item.Visible = True
            End If
        Next

    End Sub
End Class
