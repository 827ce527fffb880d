Public Class neuerBenutzer
    ''' <summary>
    ''' Index of the group separator line in cbBereich, as in Benutzerverwaltung: the "all" entry
    ''' plus the active teams. Entries after it are groups.
    ''' </summary>
    Dim AnzahlTeams As Integer

    ''' <summary>
    ''' Offers the same rights as Benutzerverwaltung: administrator, or evaluations for all teams,
    ''' one team or one group.
    ''' </summary>
    Private Sub neuerBenutzer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cbBereich.Items.Add(My.Resources.ProjektStrings.alleStr)
        For Each Team As DataRow In NG_EinstellungenTableAdapter.GetaktiveTeams().Rows
            cbBereich.Items.Add(Team.Item("TeamName"))
        Next
        AnzahlTeams = cbBereich.Items.Count
        If NG_GruppenTableAdapter.GetData().Rows.Count > 0 Then
            cbBereich.Items.Add("-------" & My.Resources.ProjektStrings.GruppeStr & "-------")
            For Each gruppe As DataRow In NG_GruppenTableAdapter.GetData().Rows
                cbBereich.Items.Add(gruppe.Item("GruppenName"))
            Next
        End If
        cbBereich.SelectedIndex = 0
        tbBenutzer.Select()
    End Sub

    Private Sub rbAuswertungen_CheckedChanged(sender As Object, e As EventArgs) Handles rbAuswertungen.CheckedChanged
        cbBereich.Enabled = rbAuswertungen.Checked
        chbSchichtbearb.Enabled = rbAuswertungen.Checked
    End Sub

    Private Sub cbBereich_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbBereich.SelectedIndexChanged
        ' The separator line is not a real area; the first group below it is taken instead.
        If cbBereich.SelectedIndex = AnzahlTeams Then cbBereich.SelectedIndex = AnzahlTeams + 1
    End Sub

    ''' <summary>
    ''' Adds the user row through the adapter's Update. The password is stored as Login_NG
    ''' compares it; a row with a password counts as a program user.
    ''' </summary>
    Private Sub btnspeichern_Click(sender As Object, e As EventArgs) Handles btnspeichern.Click
        Dim RechteTyp As String
        Dim Gruppe As Boolean = False
        Dim Schichtbearbeiten As Boolean = True

        If tbBenutzer.Text = Nothing Then
            MsgBox("Bitte Benutzername eingeben!", , "Achtung")
            Exit Sub
        ElseIf tbPasswort.Text = Nothing Then
            MsgBox("Bitte Passwort eingeben!", , "Achtung")
            Exit Sub
        ElseIf tbPasswort.Text <> tbPasswortcheck.Text Then
            MsgBox("Passwörter sind nicht ident!", , "Achtung")
            Exit Sub
        ElseIf NG_BenutzerverwaltungTableAdapter.GetZeileBenutzer(tbBenutzer.Text).Rows.Count > 0 Then
            MsgBox("Benutzer bereits vorhanden!", , "Achtung")
            Exit Sub
        End If

        ' Rights are stored as in Benutzerverwaltung.btnspeichern.
        If rbadmin.Checked Then
            RechteTyp = "AdminRecht"
        Else
            RechteTyp = cbBereich.Text
            If cbBereich.SelectedIndex > AnzahlTeams Then Gruppe = True
            Schichtbearbeiten = chbSchichtbearb.Checked
        End If

        Dim TabelleBenutzer = NG_BenutzerverwaltungTableAdapter.GetData()
        Dim zeile As DataRow = TabelleBenutzer.NewRow()
        zeile("Benutzername") = tbBenutzer.Text
        zeile("PW_NG") = tbPasswort.Text
        zeile("Rechte") = RechteTyp
        zeile("Gruppe") = Gruppe
        zeile("Schichtbearbeiten") = Schichtbearbeiten
        TabelleBenutzer.Rows.Add(zeile)
        NG_BenutzerverwaltungTableAdapter.Update(TabelleBenutzer)

        MsgBox("Benutzer wurde angelegt!", , "Info")
        Me.Close()
    End Sub

    Private Sub btnabbrechen_Click(sender As Object, e As EventArgs) Handles btnabbrechen.Click
        Me.Close()
    End Sub

    Private Sub pbBrasanex_Click(sender As Object, e As EventArgs) Handles pbBrasanex.Click
        Process.Start("www.hersteller.example")
    End Sub
End Class
