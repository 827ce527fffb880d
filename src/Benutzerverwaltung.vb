''' <summary>
''' Windows form for managing users in the main window. On load it fills the area list with the
''' "all" entry, the active teams and, if any groups exist, a separator line followed by the groups.
''' `AnzahlTeams` holds the separator's index, which the save handler and the area-change handler
''' use to tell teams from groups. Choosing a user loads that user's stored rights into the radio
''' buttons, area list and checkbox. Saving writes them back by user name. The handlers also delete
''' a user and open the new-user and change-password forms, and none of them act on the logged-in
''' user's rights.
''' </summary>
Public Class Benutzerverwaltung
    Public Sub New()
        InitializeComponent()
        MdiParent = NGMain
    End Sub

    Dim AnzahlTeams As Integer

    Private Sub Benutzerverwaltung_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MdiParent = NGMain
        cbBereich.Items.Add(My.Resources.ProjektStrings.alleStr)
        For Each Team As DataRow In NG_EinstellungenTableAdapter.GetaktiveTeams().Rows
            cbBereich.Items.Add(Team.Item("TeamName"))
        Next
        ' Counts "all" plus the teams, so this is also the index of the separator. Example: "all"
        ' and 3 teams give 4, so the separator sits at index 4 and the groups start at 5.
        AnzahlTeams = cbBereich.Items.Count
        'Gruppen
        If NG_GruppenTableAdapter.GetData().Rows.Count > 0 Then
            cbBereich.Items.Add("-------" & My.Resources.ProjektStrings.GruppeStr & "-------")
            For Each gruppe As DataRow In NG_GruppenTableAdapter.GetData().Rows
                cbBereich.Items.Add(gruppe.Item("GruppenName"))
            Next
        End If

            cbBereich.SelectedIndex = 0
        ' The user list is filled before its text is set to the logged-in user's name.
        cbBenutzer_DropDown(Nothing, Nothing)
        cbBenutzer.Text = Login_NG.tbBenutzer.Text
    End Sub

    Private Sub cbBenutzer_DropDown(sender As Object, e As EventArgs) Handles cbBenutzer.DropDown
        'hier werden alle Benutzer in die ComboBox geladen
        cbBenutzer.Items.Clear()
        ' Only rows whose PW_NG is not DBNull are listed, so users without that value never
        ' appear.
        For Each User In NG_BenutzerverwaltungTableAdapter.GetData()
            'Überprüfe ob es Nutzer ist, dann füge ihn in die Liste ein
            If Not IsDBNull(User.Item("PW_NG")) Then
                cbBenutzer.Items.Add(User.Item("Benutzername"))
            End If
        Next
    End Sub

    Private Sub bntNeuerBenutzer_Click(sender As Object, e As EventArgs) Handles bntNeuerBenutzer.Click
        'ein neuer Benutzer kann Hinzugefügt werden
        neuerBenutzer.Show()
    End Sub

    Private Sub btnzurueck_Click(sender As Object, e As EventArgs) Handles btnzurueck.Click
        Me.Close()
    End Sub

    Private Sub btnBenutzerloesch_Click(sender As Object, e As EventArgs) Handles btnBenutzerloesch.Click
        If cbBenutzer.Text = "" Then
            MsgBox("Bitte einen Benutzer auswählen!", MsgBoxStyle.OkOnly, "Achtung")
            Exit Sub
        End If
        ' The user who is logged in cannot delete their own account.
        If cbBenutzer.Text = NGMain.Benutzer Then
            MsgBox("Der zur Zeit angemeldete Benutzer kann nich gelöscht werden!", MsgBoxStyle.OkOnly, "Achtung")
            Exit Sub
        End If
        Dim Meldung = MsgBox("Soll der Benutzer wirklich gelöscht werden?", MsgBoxStyle.YesNo, "Abfrage")
        If Meldung = MsgBoxResult.Yes Then
            NG_BenutzerverwaltungTableAdapter.DeleteBenutzer(cbBenutzer.Text)
            ' Reloads the list so the deleted name disappears.
            cbBenutzer_DropDown(Nothing, Nothing)
        End If
    End Sub

    Private Sub btnPasswort_Click(sender As Object, e As EventArgs) Handles btnPasswort.Click
        If cbBenutzer.Text = "" Then
            MsgBox("Bitte einen Benutzer auswählen!", MsgBoxStyle.OkOnly, "Achtung")
            Exit Sub
        End If

        Passwortaendern.Show()
    End Sub

    Private Sub pbBrasanex_Click(sender As Object, e As EventArgs) Handles pbBrasanex.Click
        Process.Start("www.vendor-consulting.example")
    End Sub

    Private Sub rbAuswertungen_CheckedChanged(sender As Object, e As EventArgs) Handles rbAuswertungen.CheckedChanged
        ' The area list and shift-editing checkbox apply only to evaluation rights, so they are
        ' usable only while that option is checked.
        If rbAuswertungen.Checked Then
            cbBereich.Enabled = True
            chbSchichtbearb.Enabled = True
        Else
            cbBereich.Enabled = False
            chbSchichtbearb.Enabled = False
        End If
    End Sub

    Private Sub btnspeichern_Click(sender As Object, e As EventArgs) Handles btnspeichern.Click
        'Rahmenbedingungen prüfen
        Dim RechteTyp As String
        Dim Gruppe As Boolean = False

        If cbBenutzer.Text = "" Then
            MsgBox("Bitte einen Benutzer auswählen!", MsgBoxStyle.OkOnly, "Achtung")
            Exit Sub
        End If
        If cbBenutzer.Text = NGMain.Benutzer Then
            MsgBox("Bei dem zur Zeit angemeldete Benutzer können die Rechte nicht geändert werden!", MsgBoxStyle.OkOnly, "Achtung")
            Exit Sub
        End If

        ' Admins are stored with the fixed string "AdminRecht". Everyone else is stored with the
        ' area text, which may be the "all" entry, a team or a group.
        If rbadmin.Checked Then
            RechteTyp = "AdminRecht"
        Else
            RechteTyp = cbBereich.Text
        End If
        ' Only entries after the separator are groups. With `AnzahlTeams` 4, index 5 sets
        ' `Gruppe`, and index 3 (a team) leaves it False.
        If cbBereich.SelectedIndex > AnzahlTeams Then
            Gruppe = True
        End If

        NG_BenutzerverwaltungTableAdapter.UpdateRechte(RechteTyp, Gruppe, chbSchichtbearb.Checked, cbBenutzer.Text)
        MsgBox("Änderungen gespeichert!", MsgBoxStyle.OkOnly, "Info")

    End Sub

    Private Sub cbBenutzer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbBenutzer.SelectedIndexChanged
        ' Expects at least one row for the selected name and reads its Rechte value as text.
        Dim RechteTyp = NG_BenutzerverwaltungTableAdapter.GetZeileBenutzer(cbBenutzer.Text).Rows(0).Item("Rechte").ToString()

        If RechteTyp = "AdminRecht" Then
            ' For admins the area list returns to index 0 and shift editing is shown as checked.
            cbBereich.SelectedIndex = 0
            chbSchichtbearb.Checked = True
            rbadmin.Checked = True

        Else
            rbAuswertungen.Checked = True
            ' Setting Text selects the area entry whose text matches the stored value.
            cbBereich.Text = RechteTyp
            chbSchichtbearb.Checked = CBool(NG_BenutzerverwaltungTableAdapter.GetZeileBenutzer(cbBenutzer.Text).Rows(0).Item("Schichtbearbeiten"))

        End If

    End Sub

    Private Sub cbBereich_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbBereich.SelectedIndexChanged
        ' The separator cannot stay selected and moves on to the first group. The nested call sees
        ' a different index, so it does not repeat.
        If cbBereich.SelectedIndex = AnzahlTeams Then cbBereich.SelectedIndex = AnzahlTeams + 1
    End Sub
End Class
