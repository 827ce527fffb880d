''' <summary>
''' Builds a scrollable list of employees in plMAUebersicht and lets the user move each one between
''' the team shown on the Monitor form and the free pool. MA_anzeigen loads rows through
''' NG_MitarbeiterlisteTableAdapter and creates one name label, one team label and one button per
''' row. It runs on load, on filter changes and after every status change. Each button stores its
''' employee ID in Name and the current team in Tag, and Statusaendern_click reads them back. Any
''' database failure is logged, Stoergrunderfassung is closed, the Monitor diagram timer is stopped
''' and a message is shown.
''' </summary>
Public Class Mitarbeiter_Uebersicht
    ''' <summary>
    ''' One font instance is shared by every generated label and button.
    ''' </summary>
    Private ReadOnly MA_Schrift As New Font("Arial", 12, FontStyle.Regular)

    Private Sub Mitarbeiter_Uebersicht_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MA_anzeigen()
    End Sub
    ''' <summary>
    ''' Here x is the vertical offset and y the horizontal one. With y fixed at 5, the columns start
    ''' at 5, 115 and 335 pixels. x starts at 10 and grows by 40 per row, so the third row sits at
    ''' 90.
    ''' </summary>
    Public Sub MA_anzeigen()
        Dim NG_MitarbeiterlisteZeilen As DataTable
        Dim l As New Label
        Dim x As Integer = 10
        Dim y As Integer = 5
        Dim parameter As String = "%"
        Dim btn As New Button
        Dim Mitarbeitername As String

        If rbfreie.Checked = True Then
            parameter = "frei"
        End If

        ' rbaktuelle is checked last, so it wins over rbfreie. With neither checked, "%" is
        ' passed.
        If rbaktuelle.Checked = True Then
            parameter = Monitor.lblTeamName.Text
        End If

        ' Disposing a control removes it from the collection and shifts later indices. Walking
        ' backwards means none is skipped.
        For i As Integer = plMAUebersicht.Controls.Count - 1 To 0 Step -1
            plMAUebersicht.Controls(i).Dispose()
        Next

        Try
            NG_MitarbeiterlisteZeilen = NG_MitarbeiterlisteTableAdapter.GetZeilen(parameter)
        Catch ex As Exception
            Monitor.log_schreiben(ex.Message, TraceEventType.Error)
            Stoergrunderfassung.Close()
            Monitor.TimerDiagrammzeichnen.Enabled = False
            MsgBox("Verbindung zum Server ist fehlgeschlagen!", MsgBoxStyle.OkOnly, "Achtung")
            ' Leaving here keeps the panel empty, since it was already cleared.
            Exit Sub
        End Try

        For Each zeile As DataRow In NG_MitarbeiterlisteZeilen.Rows

            plMAUebersicht.Controls.Add(l)
            l.Text = zeile("MAName").ToString
            l.Size = New Size(200, 35)
            l.Location = New Point(y + 110, x)

            l.Font = MA_Schrift
            l.Name = "Mitarbeiter"

            ' A new Label is needed for each cell; reusing one would just move it.
            l = New Label

            plMAUebersicht.Controls.Add(l)
            l.Text = zeile("aktuellesTeam").ToString
            l.Size = New Size(150, 35)
            l.Location = New Point(y + 330, x)

            l.Font = MA_Schrift
            l.Name = "Mitarbeiter"

            l = New Label

            ' Free employees get an assign button, all others get a release button.
            ' Statusaendern_click branches on this caption.
            If zeile("aktuellesTeam").ToString = "frei" Then
                Mitarbeitername = "zuweisen"
            Else
                Mitarbeitername = "Freigabe"
            End If

            plMAUebersicht.Controls.Add(btn)

            btn.Text = (Mitarbeitername)
            btn.Font = MA_Schrift
            btn.Tag = zeile("aktuellesTeam").ToString
            btn.Name = zeile("IDNummer").ToString
            btn.Location = New Point(y, x - 8)
            btn.Size = New Size(100, 35)

            ' The handler is attached once per new button; the old buttons are disposed on the
            ' next rebuild.
            AddHandler btn.Click, AddressOf Statusaendern_click

            x = x + 40

            btn = New Button
        Next

    End Sub

    Private Sub rballe_CheckedChanged(sender As Object, e As EventArgs) Handles rballe.CheckedChanged
        MA_anzeigen()
    End Sub

    ''' <summary>
    ''' Switching between radio buttons raises CheckedChanged on both, so the list can rebuild
    ''' twice.
    ''' </summary>
    Private Sub rbfreie_CheckedChanged(sender As Object, e As EventArgs) Handles rbfreie.CheckedChanged
        MA_anzeigen()
    End Sub

    ''' <summary>
    ''' The clicked button has focus, so ActiveControl is that button. Its Text selects the action,
    ''' Name gives the ID and Tag gives the team.
    ''' </summary>
    Private Sub Statusaendern_click(sender As Object, e As EventArgs)

        If ActiveControl.Text = "zuweisen" Then

            Try
                ' Assigns the employee to the team named on the Monitor form.
                NG_MitarbeiterlisteTableAdapter.UpdateaktuellesTeam(Monitor.lblTeamName.Text, CInt(Me.ActiveControl.Name))
            Catch ex As Exception
                Monitor.log_schreiben(ex.Message, TraceEventType.Error)
                Stoergrunderfassung.Close()
                Monitor.TimerDiagrammzeichnen.Enabled = False
                MsgBox("Verbindung zum Server ist fehlgeschlagen!", MsgBoxStyle.OkOnly, "Achtung")
                Exit Sub
            End Try
        Else

            ' During a shift (btnSchichtEnde enabled), releasing is refused when the member's team has
            ' fewer than 2 members, e.g. a team of 1 keeps its member.
            If CInt(NG_MitarbeiterlisteTableAdapter.GetMA_Anzahl(CStr(Me.ActiveControl.Tag))) < 2 And Monitor.btnSchichtEnde.Enabled = True Then

                MsgBox("Während der Produktion muss mindestens ein Mitarbeiter angemeldet sein!", MsgBoxStyle.OkOnly, "Achtung")
                Exit Sub
            Else
                Try
                    ' Returning to "frei" puts the employee back in the free pool.
                    NG_MitarbeiterlisteTableAdapter.UpdateaktuellesTeam("frei", CInt(Me.ActiveControl.Name))
                Catch ex As Exception
                    Monitor.log_schreiben(ex.Message, TraceEventType.Error)
                    Stoergrunderfassung.Close()
                    Monitor.TimerDiagrammzeichnen.Enabled = False
                    MsgBox("Verbindung zum Server ist fehlgeschlagen!", MsgBoxStyle.OkOnly, "Achtung")
                    Exit Sub
                End Try
            End If
        End If
        ' Rebuilds the list so captions and teams show the new state.
        MA_anzeigen()
    End Sub

    Private Sub btnzurueck_Click(sender As Object, e As EventArgs) Handles btnzurueck.Click
        Me.Close()

    End Sub

    Private Sub pbBrasanex_Click(sender As Object, e As EventArgs) Handles pbBrasanex.Click
        ' Hands the address to Process.Start.
        System.Diagnostics.Process.Start("www.firma.example")
    End Sub
End Class
