''' <summary>
''' Shows, as read-only text rows in a panel, the non-productive stoppages for one team, shift and
''' date, taken from the values currently set on the Schichtdiagramm form. On load it chooses the
''' current or the old history table by comparing that date with the team's earliest current-history
''' date. It then sorts the records newest first and adds five boxes per qualifying record: start,
''' end, duration in minutes, process text and free text. Only stoppages longer than the team's
''' LFZeit setting appear.
''' </summary>
Public Class UebersichtStoerungenText
    Public Sub New()
        InitializeComponent()
        MdiParent = NGMain
    End Sub

    Private Sub Uebersicht_Stoerungen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = NGMain


        ' c is the y position of the current row and grows by 35 per shown record; d is the fixed
        ' left edge that all five columns are offset from.
        Dim c As Integer = 10
        Dim d As Integer = 10
        Dim t As New TextBox
        Dim i As DataRowView
        Dim Schicht As Byte
        Dim DatumTemp As Date
        Dim Datenansicht As New DataView
        Dim Schriftart As New Font("Arial", 14, FontStyle.Regular)
        Dim Teamname As String = Schichtdiagramm.cbTeamName.Text
        Dim Date_LF_Zeit As String = NG_HistorieTableAdapter.GetminDatum(Teamname).ToString
        Schicht = Schichtdiagramm.nudSchicht.Text
        DatumTemp = Schichtdiagramm.dtpDatum.Value
        Dim Datum As Date = DatumTemp.Date
        ' Rows(0) requires a settings row for the team; with none, indexing the empty table throws
        ' before anything is drawn.
        Dim LFZeit As Decimal = CDec(NG_EinstellungenTableAdapter.GetZeileTeam(Teamname).Rows(0)("LFZeit"))
        Me.SuspendLayout()
        Me.Cursor = Cursors.WaitCursor
        ' Dates earlier than the first date held in the current history are read from the old
        ' history table instead.
        If Datum < Date_LF_Zeit Then
            'In History Alt nachschauen
            Datenansicht.Table = NG_Historie_ALTTableAdapter.Get_IST_Verlauf(Schicht, Datum, Teamname)


        Else
            Datenansicht.Table = NG_HistorieTableAdapter.Get_IST_Verlauf(Schicht, Datum, Teamname)


        End If
        ' Sorting by IDNummer descending lists the newest records first.
        Datenansicht.Sort = "IDNummer DESC"
        For Each i In Datenansicht

            If CBool(i.Item("produktiv")) = False And LFZeit < CDec(i.Item("Dauer")) And CDec(i.Item("Dauer")) > 0 Then

                plStoerungen.Controls.Add(t)
                With t
                    ' Start is the end time Zeit minus Dauer seconds; adding one day first keeps
                    ' the result positive across midnight, e.g. Zeit 00:05:00 and Dauer 600 give
                    ' 23:55:00.
                    .Text = CType(i.Item("Zeit"), TimeSpan).Add(TimeSpan.FromDays(1)).Subtract(TimeSpan.FromSeconds(CInt(i.Item("Dauer")))).ToString("hh\:mm\:ss")
                    .TextAlign = HorizontalAlignment.Center
                    .Size = New Size(100, 32)
                    .Location = New Point(d, c)
                    .Font = Schriftart
                    .ReadOnly = True
                    .BackColor = Color.White
                End With
                t = New TextBox
                plStoerungen.Controls.Add(t)
                With t
                    .Text = CType(i.Item("Zeit"), TimeSpan).ToString("hh\:mm\:ss")
                    .TextAlign = HorizontalAlignment.Center
                    .Size = New Size(100, 32)
                    .Location = New Point(d + 100, c)
                    .Font = Schriftart
                    .ReadOnly = True
                    .BackColor = Color.White
                End With
                t = New TextBox
                plStoerungen.Controls.Add(t)
                With t
                    ' Dauer is in seconds, so 90 shows as 1.50 minutes.
                    .Text = (CType(i.Item("Dauer"), Decimal) / 60).ToString("0.00")
                    .TextAlign = HorizontalAlignment.Center
                    .Size = New Size(100, 32)
                    .Location = New Point(d + 200, c)
                    .Font = Schriftart
                    .ReadOnly = True
                    .BackColor = Color.White
                End With
                t = New TextBox
                plStoerungen.Controls.Add(t)
                With t
                    .Size = New Size(200, 32)
                    .Location = New Point(d + 300, c)
                    .Font = Schriftart
                    .BackColor = Color.White
                    ' Names built from IDNummer let each row's boxes be found per record.
                    .Name = (i.Item("IDNummer")).ToString & "cbvorgang"
                    .ReadOnly = True
                    .Text = Auswertungen.VorgangID_zu_Text(i.Item("Vorgang"))
                End With
                t = New TextBox
                plStoerungen.Controls.Add(t)
                With t
                    .Text = i.Item("Text").ToString
                    .Size = New Size(600, 30)
                    .Location = New Point(d + 500, c)
                    .Font = Schriftart
                    .Enabled = True
                    .BackColor = Color.White
                    .ForeColor = Color.Black
                    .Name = (i.Item("IDNummer")).ToString & "cbtext"
                    .ReadOnly = True

                End With
                ' A fresh box is prepared for the next qualifying record, since the current one is
                ' now owned by the panel.
                t = New TextBox
                c += 35
            End If

        Next
        Me.ResumeLayout()
        plStoerungen.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnzurueck_Click(sender As Object, e As EventArgs) Handles btnzurueck.Click
        Me.Close()
    End Sub

    Private Sub pbBrasanex_Click(sender As Object, e As EventArgs) Handles pbBrasanex.Click
        Process.Start("www.vendor-consulting.example")
    End Sub
End Class
