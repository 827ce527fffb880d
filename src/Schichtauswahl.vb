''' <summary>
''' Lets a team choose which shift to start. On load it reads the server's date and time, the team's
''' last history row and its last row for today, and from these offers either continuing the last
''' shift or starting a numbered new one. Both click handlers reuse the two DataTables filled on
''' load. Each start path closes this form and calls Monitor.SchichtStarten with 10 for a new shift
''' or 11 to continue; the numbered path also stores the number in Monitor.Schichtaktuell.
''' </summary>
Public Class Schichtauswahl

    Dim LetzteZeilenTeam As New DataTable
    Dim letzteZeileheute As New DataTable

    Private Sub Schichtauswahl_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim aktuellesDatum As Date
        Try
            ' The date comes from the server, not the local clock; if this query fails the error
            ' is logged and the form closes before any history is read.
            aktuellesDatum = DatumZeitTableAdapter.GetDatumZeit().Value

        Catch fehler As Exception
            Monitor.log_schreiben(fehler.Message, TraceEventType.Error)
            MsgBox("Verbindung zum Server ist fehlgeschlagen!", , "Achtung")
            Me.Close()
            Exit Sub
        End Try
        LetzteZeilenTeam = NG_HistorieTableAdapter.GetletzteZeile(Monitor.lblTeamName.Text)
        letzteZeileheute = NG_HistorieTableAdapter.GetletzteZeileHeute(Monitor.lblTeamName.Text)
        If LetzteZeilenTeam.Rows.Count > 0 Then
            ' The shown date is Datum moved back by Tagwechsel days, e.g. Datum 02.03.2024 with
            ' Tagwechsel 1 shows 01.03.2024.
            lblletzteSchicht.Text = LetzteZeilenTeam.Rows(0)("Schicht").ToString & ". Schicht vom " & CDate(LetzteZeilenTeam.Rows(0)("Datum")).AddDays(CInt(LetzteZeilenTeam.Rows(0)("Tagwechsel")) * -1).ToString("dd.MM.yyyy")
            ' Continuing is allowed if the last row is dated today or is later than eight hours
            ' before now, e.g. row at 23:00 yesterday, now 05:00: 21:00 < 23:00, so enabled.
            If aktuellesDatum.Date.ToString("dd.MM.yyyy") = CDate(LetzteZeilenTeam.Rows(0)("Datum")).ToString("dd.MM.yyyy") Or aktuellesDatum.AddHours(-8) < CDate(CDate(LetzteZeilenTeam.Rows(0)("Datum")).ToString("dd.MM.yyyy") & " " & LetzteZeilenTeam.Rows(0)("Zeit").ToString) Then
                btnletzteSchicht.Enabled = True
            Else
                btnletzteSchicht.Enabled = False
            End If
        Else
            btnletzteSchicht.Enabled = False
        End If
        If letzteZeileheute.Rows.Count > 0 Then
            ' Proposes the shift after today's last, capped at 3: last 2 gives 3, last 3 stays 3.
            If CInt(letzteZeileheute.Rows(0)("Schicht")) < 3 Then
                nudneueSchicht.Value = CInt(letzteZeileheute.Rows(0)("Schicht")) + 1
            Else
                nudneueSchicht.Value = 3
            End If
        Else
            nudneueSchicht.Value = 1
        End If

    End Sub

    Private Sub btnSchichtStart_Click(sender As Object, e As EventArgs) Handles btnSchichtStart.Click
        If CInt(nudneueSchicht.Value) < 1 Then
            MsgBox("Die Schicht darf keinen geringeren Wert als 1 haben!", , "Achtung")
        Else
            If letzteZeileheute.Rows.Count > 0 Then
                ' A number equal to today's last shift continues it (code 11) after confirmation;
                ' a higher one starts a new shift (code 10).
                If CInt(letzteZeileheute.Rows(0)("Schicht")) > nudneueSchicht.Value Then
                    MsgBox("Die neue Schicht darf keinen geringeren Wert als die vorherige Schicht dieses Tages haben!", , "Achtung")
                ElseIf CInt(letzteZeileheute.Rows(0)("Schicht")) = nudneueSchicht.Value Then
                    ' Style 4 shows Yes and No buttons.
                    If MsgBox("Soll die letzte Schicht weitergeführt werden?", 4, "Achtung!") = vbYes Then
                        Monitor.Schichtaktuell = nudneueSchicht.Value
                        Me.Close()
                        Monitor.SchichtStarten(11)
                    End If
                Else
                    Monitor.Schichtaktuell = nudneueSchicht.Value
                    Me.Close()
                    Monitor.SchichtStarten(10)
                End If
            Else
                Monitor.Schichtaktuell = nudneueSchicht.Value
                Me.Close()
                Monitor.SchichtStarten(10)
            End If
        End If

    End Sub

    Private Sub btnletzteSchicht_Click(sender As Object, e As EventArgs) Handles btnletzteSchicht.Click
        If MsgBox("Soll die letzte Schicht weitergeführt werden?", 4, "Achtung!") = vbYes Then
            Me.Close()
            Monitor.SchichtStarten(11)
        End If
    End Sub

    Private Sub pbBrasanex_Click(sender As Object, e As EventArgs) Handles pbBrasanex.Click
        ' Hands the fixed string to the shell, which opens it with the system's default handler.
        System.Diagnostics.Process.Start("www.vendor.example")
    End Sub
End Class
