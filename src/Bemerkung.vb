''' <summary>
''' Lets the user write a new diary entry for a selected team and search, read and edit existing
''' entries. Saving a new entry reads the team, shift and day-change values from labels and a push
''' code from two mutually exclusive checkboxes, then closes the form. The search fills
''' TabelleTagebuch and renders each row into a read-only rich text box with a bold heading, keeping
''' the last heading in Ueberschrift. Editing depends on that search running first: btnupdate's
''' caption acts as the edit-state flag, and editing is only allowed when exactly one row was found.
''' </summary>
Public Class Bemerkung
    Public Sub New()
        InitializeComponent()
        MdiParent = NGMain
    End Sub

    Dim TabelleTagebuch As New DataTable
    Dim Ueberschrift As String

    Private Sub Bemerkung_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = NGMain
        ' Replacing the inactive marker with "0" keeps the later CByte conversion of lblSchicht
        ' from failing on non-numeric text.
        If lblSchicht.Text = My.Resources.ProjektStrings.inaktivStr Then lblSchicht.Text = "0"
        rtbSchreiben.Select()

    End Sub
    Private Sub btnabbrechen_Click(sender As Object, e As EventArgs) Handles btnabbrechen.Click
        ' This caption means an edit is in progress, so closing would discard unsaved text.
        If btnupdate.Text = "Änderung speichern" Then
            If MsgBox("Änderung wurde nicht gespeichert!" & vbNewLine & "Trotzdem schließen?", MsgBoxStyle.YesNo, "Achtung") = vbYes Then Me.Close()
        Else
            Me.Close()
        End If
    End Sub
    Private Sub btnspeichern_Click(sender As Object, e As EventArgs) Handles btnspeichern.Click
        Dim push As Byte = 0

        If rtbSchreiben.Text = "" Then
            MsgBox("Bitte einen Text eingeben!", MsgBoxStyle.OkOnly, "Info")
            Exit Sub
        End If
        If cbTeamschreiben.Text = "" Then
            MsgBox("Bitte einen Arbeitsplatz auswählen!", MsgBoxStyle.OkOnly, "Info")
            Exit Sub
        End If
        ' Push code: 0 plain, 1 shift change, 2 push; if both boxes were checked, 2 would win.
        If chbSchichtwechsel.Checked Then push = 1
        If chbPush.Checked Then push = 2
        ' The labels must hold numeric text, otherwise CInt or CByte throws; lblTeamID is filled
        ' when a team is selected.
        NG_TagebuchTableAdapter.Insert_Text(CInt(lblTeamID.Text), CByte(lblSchicht.Text), CByte(lblTagwechsel.Text), rtbSchreiben.Text, push)
        Me.Close()
    End Sub
    Private Sub pbBrasanex_Click(sender As Object, e As EventArgs) Handles pbBrasanex.Click
        Process.Start("www.hersteller.example")
    End Sub

    Private Sub cbTeamschreiben_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbTeamschreiben.SelectedIndexChanged
        ' Takes the first matching settings row, so a team name with no row throws here.
        lblTeamID.Text = NG_EinstellungenTableAdapter.GetZeileTeam(cbTeamschreiben.Text).Rows(0)("IDNummer").ToString
    End Sub

    Private Sub chbSchichtwechsel_CheckedChanged(sender As Object, e As EventArgs) Handles chbSchichtwechsel.CheckedChanged
        If chbSchichtwechsel.Checked Then chbPush.Checked = False
    End Sub
    Private Sub chbPush_CheckedChanged(sender As Object, e As EventArgs) Handles chbPush.CheckedChanged
        If chbPush.Checked Then chbSchichtwechsel.Checked = False
    End Sub

    Private Sub btnTextSuche_Click(sender As Object, e As EventArgs) Handles btnTextSuche.Click
        Dim aktpos As Integer
        Dim suchtext As String

        If cbTeamlesen.Text = "" Then
            MsgBox("Bitte einen Arbeitsplatz auswählen!", MsgBoxStyle.OkOnly, "Info")
            Exit Sub
        End If

        rbTextlesen.Clear()
        ' The search text becomes a wildcard pattern, and an empty box matches any text.
        If tbTextsuche.Text = "" Then
            suchtext = "%"
        Else
            suchtext = "%" & tbTextsuche.Text & "%"
        End If

        If Not cbgesendeteanzeigen.Checked Then
            TabelleTagebuch = NG_TagebuchTableAdapter.GetZeilenTagebuch(dtpvon.Value.Date.ToString, dtpbis.Value.Date.ToString, suchtext, cbTeamlesen.Text, 0, 99, 0, 0)
        Else
            TabelleTagebuch = NG_TagebuchTableAdapter.GetZeilenTagebuch(dtpvon.Value.Date.ToString, dtpbis.Value.Date.ToString, suchtext, cbTeamlesen.Text, 0, 99, 1, 4)
        End If

        For Each row As DataRow In TabelleTagebuch.Rows

            If CInt(row.Item("Status")) < 4 Then
                ' Only the first five characters of the time are kept, e.g. "14:30:00" becomes
                ' "14:30"; status 4 or higher adds a read marker.
                Ueberschrift = row.Item("TeamName").ToString & " " & CDate(row.Item("Datum")).ToString("dd.MM.yyyy") & " " & row.Item("Zeit").ToString.Substring(0, 5)
            Else
                Ueberschrift = row.Item("TeamName").ToString & " " & CDate(row.Item("Datum")).ToString("dd.MM.yyyy") & " " & row.Item("Zeit").ToString.Substring(0, 5) & "   gelesen!"
            End If
            suchtext = row.Item("Text").ToString
            ' The start position is recorded so that only the heading just appended is set in
            ' bold.
            aktpos = rbTextlesen.Text.Length()
            rbTextlesen.AppendText(Ueberschrift)
            rbTextlesen.SelectionStart = aktpos
            rbTextlesen.SelectionLength = Ueberschrift.Length()
            rbTextlesen.SelectionFont = New Font("Arial", 12, FontStyle.Bold)
            rbTextlesen.SelectionLength = 0

            rbTextlesen.AppendText(Environment.NewLine)
            rbTextlesen.AppendText(suchtext)
            ' Separating blank lines are added only when there are several rows, so a single entry
            ' leaves no trailing blank lines for the edit step to handle.
            If TabelleTagebuch.Rows.Count > 1 Then
                rbTextlesen.AppendText(Environment.NewLine)
                rbTextlesen.AppendText(Environment.NewLine)
            End If

        Next

        If TabelleTagebuch.Rows.Count() > 1 Then
            btnupdate.Enabled = False

        Else
            btnupdate.Enabled = True
        End If
        rbTextlesen.ReadOnly = True
        btnupdate.Text = "Text ändern"

    End Sub


    Private Sub btnupdate_Click(sender As Object, e As EventArgs) Handles btnupdate.Click
        If btnupdate.Text = "Text ändern" Then
            btnupdate.Text = "Änderung speichern"
            rbTextlesen.ReadOnly = False

            If rbTextlesen.Lines.Count > 0 Then
                ' Removes the heading plus its one line break, e.g. a 20-character heading removes
                ' 21 characters and leaves only the entry text for editing.
                rbTextlesen.Text = rbTextlesen.Text.Remove(0, Ueberschrift.Length + 1)
                rbTextlesen.SelectionStart = 0
                rbTextlesen.SelectionLength = rbTextlesen.Text.Length()
                rbTextlesen.SelectionFont = New Font("Arial", 12, FontStyle.Regular)
                rbTextlesen.SelectionLength = 0
            End If
        Else
            ' Saving needs exactly one row because the update targets Rows(0); the new search
            ' redraws the heading and makes the box read-only again.
            If TabelleTagebuch.Rows.Count = 1 Then
                NG_TagebuchTableAdapter.UpdateText(rbTextlesen.Text, CInt(TabelleTagebuch.Rows(0)("IDNummer")))
                btnTextSuche_Click(Nothing, Nothing)
                MsgBox("Änderung gespeichert!", MsgBoxStyle.OkOnly, "Info")
            End If
            btnupdate.Text = "Text ändern"
        End If

    End Sub

End Class
