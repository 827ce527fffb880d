' Master data: the settings screen and the screens it opens, driven through their
' controls as an administrator does, with the database stand-in behind them.
Imports System.IO
Imports EltaTor.My
Imports EltaTor.Tuning_DatenbankDataSetTableAdapters
Imports Xunit

' Shared by the master-data and the evaluation tests: an administrator session, unique names, and
' closing every form a test opened, with the program's licence list kept (it lives in the
' Einstellungen instance, which closing discards).
Friend Module Sitzung
    ''' <summary>
    ''' Type names, not instances, of the forms the teardown closes; any open form whose type name
    ''' is in this list is closed, one name at a time in this order, and forms of other types such
    ''' as NGMain or Login_NG stay open.
    ''' </summary>
    Private ReadOnly Formen As String() = {"Passwortaendern", "neuerBenutzer", "Benutzerverwaltung", "Gruppen", "Schichtmodelle",
        "Stoergrund_bearbeiten", "Stoergrundliste", "Werkstueckverwaltung", "MAStamm", "UebersichtStoerungenText",
        "Schichtdiagramm", "Schichtbearbeiten", "AuswertungenUebersicht", "Einstellungen", "Monitor"}

    ''' <summary>
    ''' Appends the first 8 of the 32 hex digits of a new GUID ("N" format has no hyphens), so
    ''' Eindeutig("T") gives something like "T3f9a0c12"; rows the tests write are never removed, so
    ''' fresh names keep one test's teams, users and groups from clashing with another's.
    ''' </summary>
    Friend Function Eindeutig(vorsilbe As String) As String
        Return vorsilbe & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    ' Logs in as the program's login does for admin (Login_NG.OK_Click) and returns a Sub that
    ' restores the earlier session and closes the forms.
    Friend Function Als_Admin() As Action
        ' Declared outside the lambda so that both the setup lambda and the returned teardown Sub
        ' share these captured variables.
        Dim benutzer As String = Nothing, rechte As String = Nothing, gruppe As Boolean
        Dim schluessel As New List(Of String)
        Programm.Ausfuehren(Sub()
                                benutzer = MyProject.Forms.NGMain.Benutzer
                                rechte = MyProject.Forms.NGMain.Rechte
                                gruppe = MyProject.Forms.NGMain.BereichGruppe
                                ' "As String" makes each licence item a String; an item of another
                                ' type would throw InvalidCastException here.
                                For Each s As String In MyProject.Forms.Einstellungen.lbKeyCode.Items
                                    schluessel.Add(s)
                                Next
                                MyProject.Forms.NGMain.Show()
                                MyProject.Forms.NGMain.Benutzer = "admin"
                                MyProject.Forms.NGMain.Rechte = "AdminRecht"
                                MyProject.Forms.NGMain.BereichGruppe = False
                            End Sub)
        ' The returned Sub is the teardown; StammdatenTests stores it in a field and runs it from
        ' Dispose.
        Return Sub()
                   Programm.Ausfuehren(Sub()
                                           For Each name In Formen
                                               ' ToList takes a snapshot first, because Close
                                               ' removes the form from Application.OpenForms and
                                               ' enumerating that collection while it changes would
                                               ' throw.
                                               For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.GetType().Name = name).ToList()
                                                   f.Close()
                                               Next
                                           Next
                                           ' The earlier user, rights and group flag go back only
                                           ' after the forms are closed, so no form is still
                                           ' showing the admin session.
                                           MyProject.Forms.NGMain.Benutzer = benutzer
                                           MyProject.Forms.NGMain.Rechte = rechte
                                           MyProject.Forms.NGMain.BereichGruppe = gruppe
                                           ' After Einstellungen was closed,
                                           ' MyProject.Forms.Einstellungen is a new default
                                           ' instance; each saved key is added back only if
                                           ' missing, so running the teardown twice adds no
                                           ' duplicates.
                                           For Each s In schluessel
                                               If Not MyProject.Forms.Einstellungen.lbKeyCode.Items.Contains(s) Then MyProject.Forms.Einstellungen.lbKeyCode.Items.Add(s)
                                           Next
                                       End Sub)
               End Sub
    End Function

    ''' <summary>
    ''' Counts only visible forms, so a form that was hidden but not closed reads as not open.
    ''' </summary>
    Friend Function Offen(name As String) As Boolean
        Return Application.OpenForms.Cast(Of Form)().Any(Function(f) f.GetType().Name = name AndAlso f.Visible)
    End Function

    ' Selects grid row i as a click on its row header does.
    Friend Sub Zeile_waehlen(dgv As DataGridView, i As Integer)
        ' ClearSelection comes first, because setting CurrentCell also selects that cell and the
        ' grid should end with row i as its only selection; row i and column 1 must exist or the
        ' indexer throws.
        dgv.ClearSelection()
        dgv.CurrentCell = dgv.Rows(i).Cells(1)
        dgv.Rows(i).Selected = True
    End Sub
End Module

''' <summary>
''' xUnit never runs tests of one collection in parallel; that matters here because every test
''' drives the same MyProject.Forms default instances and the same NGMain session.
''' </summary>
<Collection("Programm")>
Public Class StammdatenTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit creates a new class instance for each test, so this initializer logs in as admin
    ''' before every test, and Dispose undoes it after.
    ''' </summary>
    Private ReadOnly Ende As Action = Als_Admin()

    Public Sub Dispose() Implements IDisposable.Dispose
        Ende()
    End Sub

    ''' <summary>
    ''' Creates the team through Team_anlegen with a unique second value and the PC name "pc-" &amp;
    ''' name; Neues_Team_wird_geprueft_und_angelegt depends on that PC name pattern.
    ''' </summary>
    Private Shared Function Team(Optional name As String = Nothing) As String
        If name Is Nothing Then name = Eindeutig("T")
        Team_anlegen(name, Eindeutig("K"), pcName:="pc-" & name)
        Return name
    End Function

    ''' <summary>
    ''' Substring match, so a test can check just a distinctive part of a longer message text.
    ''' </summary>
    Private Shared Function Hat(text As String) As Boolean
        Return Programm.Meldungen.Any(Function(m) m.Contains(text))
    End Function

    ' A team's settings are changed and saved, and shown again when the screen is reopened.
    <Fact>
    Public Sub Teameinstellungen_gespeichert_und_nach_Neuoeffnen_angezeigt()
        ' Team() writes the team before the form opens, so it is already in the settings screen's
        ' team list when it is selected.
        Dim t = Team()
        Programm.Ausfuehren(Sub()
                                Dim f = MyProject.Forms.Einstellungen
                                f.Show()
                                f.cbTeam.SelectedItem = t
                                f.tbTaktzeit.Text = "45,5"
                                f.chbMaschine.Checked = True
                                f.btnspeichern.PerformClick()
                                ' Leaving the screen in this first block means the second block
                                ' reads whatever the reopened screen shows for the selected team.
                                f.btnzurueck.PerformClick()
                            End Sub)
        ' The joined message list is the failure text, so a failing run shows every message the
        ' program raised, separated by "|".
        Assert.True(Hat("Einstellungen gespeichert!"), String.Join("|", Programm.Meldungen))
        Dim taktzeit As String = Nothing, maschine As Boolean
        Programm.Ausfuehren(Sub()
                                Dim f = MyProject.Forms.Einstellungen
                                f.Show()
                                f.cbTeam.SelectedItem = t
                                taktzeit = f.tbTaktzeit.Text
                                maschine = f.chbMaschine.Checked
                            End Sub)
        ' Compared as a Decimal, not as text, so the check does not depend on how the screen
        ' formats the value; CDec parses with the current culture, under which "45,5" must mean
        ' 45.5.
        Assert.Equal(45.5D, CDec(taktzeit))
        Assert.True(maschine)
    End Sub

    ' Closing a screen opened from the settings brings the monitor to the front (Mono); the
    ' monitor's Einstellungen button brings the settings page back, its typed fields kept.
    <Fact>
    Public Sub Einstellungen_nach_Unterseite_wieder_vorn()
        ' Assigned inside the lambda and asserted outside it, so the checks run after the program
        ' call has returned.
        Dim vorn As Form = Nothing, name As String = Nothing
        Programm.Ausfuehren(Sub()
                                MyProject.Forms.Monitor.Show()
                                MyProject.Forms.Monitor.btnEinstellungen.PerformClick()
                                MyProject.Forms.Einstellungen.btnneuesTeam.PerformClick()
                                MyProject.Forms.Einstellungen.tbTeamName.Text = "Halle A"
                                MyProject.Forms.Einstellungen.btnGruppen.PerformClick()
                                ' Leaving Gruppen through its back button is the step that, per
                                ' the test comment, brings the monitor to the front.
                                MyProject.Forms.Gruppen.btnzurueck.PerformClick()
                            End Sub)
        Programm.Ausfuehren(Sub()
                                MyProject.Forms.Monitor.btnEinstellungen.PerformClick()
                                ' ActiveMdiChild is the child form NGMain has in front;
                                ' Assert.IsType also fails when this is Nothing.
                                vorn = MyProject.Forms.NGMain.ActiveMdiChild
                                name = MyProject.Forms.Einstellungen.tbTeamName.Text
                            End Sub)
        Assert.IsType(Of Einstellungen)(vorn)
        ' The typed name is only still there if the same Einstellungen instance was brought back
        ' rather than created again.
        Assert.Equal("Halle A", name)
    End Sub

    ' Team rules: a new team needs numbers, a unique name and a PC of its own; a valid one is listed.
    <Fact>
    Public Sub Neues_Team_wird_geprueft_und_angelegt()
        ' An existing team whose name and PC name ("pc-" & alt) are reused below to trigger the
        ' duplicate checks.
        Dim alt = Team()
        Dim neu = Eindeutig("N")
        Dim meldungen As New List(Of String)
        Dim gelistet As Boolean
        Programm.Ausfuehren(Sub()
                                Dim f = MyProject.Forms.Einstellungen
                                f.Show()
                                f.btnneuesTeam.PerformClick()
                                f.tbTeamName.Text = neu
                                ' "x" is the one non-numeric field, and the other numeric fields
                                ' are filled with valid values, so the first save fails only on
                                ' the numeric check.
                                f.tbTaktzeit.Text = "x"
                                f.tbStueck.Text = "1" : f.tbNutzungsgrad.Text = "85" : f.tbLFZeit.Text = "30"
                                f.tbMASoll.Text = "100" : f.tbTaktSchnitt.Text = "0"
                                f.btnspeichern.PerformClick()
                                ' Taktzeit is corrected first so that the next two saves get past
                                ' the numeric check and reach the name and PC checks.
                                f.tbTaktzeit.Text = "60"
                                ' The name of the existing team, so this save is refused as a
                                ' duplicate.
                                f.tbTeamName.Text = alt
                                f.btnspeichern.PerformClick()
                                f.tbTeamName.Text = neu
                                ' The name is unique again, but the PC belongs to the existing
                                ' team, so this save fails on the PC check.
                                f.tbPCName.Text = "pc-" & alt
                                f.btnspeichern.PerformClick()
                                ' Messages are copied before the last, valid save, so the count of
                                ' 3 checks that each refused save raised exactly one message, in
                                ' the order the saves ran.
                                meldungen.AddRange(Programm.Meldungen)
                                f.tbPCName.Text = "pc-" & neu
                                f.btnspeichern.PerformClick()
                                ' Requires the new team both to be in the list and to be the
                                ' selected entry after saving.
                                gelistet = f.cbTeam.Items.Contains(neu) AndAlso f.cbTeam.Text = neu
                            End Sub)
        ' The indexes below follow the order of the three refused saves: number check, then
        ' duplicate name, then PC already in use.
        Assert.Equal(3, meldungen.Count)
        Assert.Contains("nur numerische Werte", meldungen(0))
        Assert.Contains("Team bereits vorhanden!", meldungen(1))
        Assert.Contains("bereits dem Team '" & alt & "' zugeordnet", meldungen(2))
        Assert.True(gelistet)
        ' Read straight from the table through a new adapter, so this checks the stored row rather
        ' than what the form shows.
        Assert.Equal("pc-" & neu, New NG_EinstellungenTableAdapter().GetZeileTeam(neu).Rows(0)("PCName").ToString())
    End Sub

    ' A new user made in neuerBenutzer (opened from Einstellungen > Benutzerverwaltung) can log in.
    <Fact>
    Public Sub Neuer_Benutzer_kann_sich_anmelden()
        Dim name = Eindeutig("u")
        Dim offen As Boolean
        Programm.Ausfuehren(Sub()
                                MyProject.Forms.Einstellungen.Show()
                                MyProject.Forms.Einstellungen.btnBenutzer.PerformClick()
                                MyProject.Forms.Benutzerverwaltung.bntNeuerBenutzer.PerformClick()
                                Dim n = MyProject.Forms.neuerBenutzer
                                ' Read right after the button click, to check that
                                ' Benutzerverwaltung really opened neuerBenutzer.
                                offen = n.Visible
                                n.tbBenutzer.Text = name
                                n.tbPasswort.Text = "geheim1"
                                ' Deliberately differs from tbPasswort, so the first save is
                                ' refused with the mismatch message.
                                n.tbPasswortcheck.Text = "geheim2"
                                n.btnspeichern.PerformClick()
                                n.tbPasswortcheck.Text = "geheim1"
                                n.rbAuswertungen.Checked = True
                                ' Index 0 requires cbBereich to hold at least one entry.
                                n.cbBereich.SelectedIndex = 0
                                n.btnspeichern.PerformClick()
                            End Sub)
        Assert.True(offen)
        Assert.True(Hat("Passwörter sind nicht ident!"))
        Assert.True(Hat("Benutzer wurde angelegt!"))
        Dim angemeldet As String = Nothing, rechte As String = Nothing
        Programm.Ausfuehren(Sub()
                                Dim l = MyProject.Forms.Login_NG
                                l.Show()
                                l.tbBenutzer.Text = name
                                l.tbPasswort.Text = "geheim1"
                                l.OK.PerformClick()
                                angemeldet = MyProject.Forms.NGMain.Benutzer
                                rechte = MyProject.Forms.NGMain.Rechte
                            End Sub)
        ' The earlier block's messages were checked just above, so this only passes if
        ' Programm.Meldungen reflects the latest Ausfuehren call, in which the login raised no
        ' message.
        Assert.Empty(Programm.Meldungen)
        Assert.Equal(name, angemeldet)
        ' The test expects the rights stored for a user created with rbAuswertungen checked to
        ' read ProjektStrings.alleStr after login.
        Assert.Equal(EltaTor.My.Resources.ProjektStrings.alleStr, rechte)
    End Sub

    ''' <summary>
    ''' Creates a user without the screens: GetData loads the whole user table, one row is added,
    ''' and Update writes that new row back as an insert.
    ''' </summary>
    Private Shared Sub Benutzer_anlegen(name As String, passwort As String)
        Dim a As New NG_BenutzerverwaltungTableAdapter()
        Dim t = a.GetData()
        Dim z = t.NewRow()
        z("Benutzername") = name : z("PW_NG") = passwort : z("Rechte") = "alle" : z("Gruppe") = False : z("Schichtbearbeiten") = False
        t.Rows.Add(z)
        a.Update(t)
    End Sub

    ''' <summary>
    ''' Returns Nothing when the user has no row, which the deletion checks rely on through
    ''' Assert.Null.
    ''' </summary>
    Private Shared Function Benutzerzeile(name As String) As DataRow
        Return New NG_BenutzerverwaltungTableAdapter().GetZeileBenutzer(name).Rows.Cast(Of DataRow)().FirstOrDefault()
    End Function

    ' User rights: another user's rights are saved; the logged-in user's own rights are locked.
    <Fact>
    Public Sub Rechte_eines_Benutzers_speichern_eigene_gesperrt()
        Dim name = Eindeutig("r")
        Benutzer_anlegen(name, "pw")
        Programm.Ausfuehren(Sub()
                                MyProject.Forms.Einstellungen.Show()
                                MyProject.Forms.Einstellungen.btnBenutzer.PerformClick()
                                Dim b = MyProject.Forms.Benutzerverwaltung
                                b.cbBenutzer.SelectedItem = name
                                ' Another user's rights are changed, which should be saved.
                                b.rbadmin.Checked = True
                                b.btnspeichern.PerformClick()
                                ' "admin" is the user Als_Admin logged in, so this change to the
                                ' user's own rights should be refused.
                                b.cbBenutzer.SelectedItem = "admin"
                                b.rbAuswertungen.Checked = True
                                b.btnspeichern.PerformClick()
                            End Sub)
        Assert.True(Hat("Änderungen gespeichert!"))
        Assert.True(Hat("können die Rechte nicht geändert werden"))
        Assert.Equal("AdminRecht", Benutzerzeile(name)("Rechte").ToString())
        ' Still AdminRecht, so the rbAuswertungen choice for the logged-in user was not written.
        Assert.Equal("AdminRecht", Benutzerzeile("admin")("Rechte").ToString())
    End Sub

    ' User password and delete: Passwortaendern checks the old password; a user is deleted after
    ' the question, the logged-in one never.
    <Fact>
    Public Sub Passwort_aendern_und_Benutzer_loeschen()
        Dim name = Eindeutig("p")
        Benutzer_anlegen(name, "alt")
        Programm.Ausfuehren(Sub()
                                MyProject.Forms.Einstellungen.Show()
                                MyProject.Forms.Einstellungen.btnBenutzer.PerformClick()
                                Dim b = MyProject.Forms.Benutzerverwaltung
                                b.cbBenutzer.SelectedItem = name
                                b.btnPasswort.PerformClick()
                                Dim p = MyProject.Forms.Passwortaendern
                                ' A wrong old password with matching new passwords, so the only
                                ' reason to refuse is the old password.
                                p.tbPasswortalt.Text = "falsch"
                                p.tbPasswortneu.Text = "neu" : p.tbPasswortcheck.Text = "neu"
                                p.btnspeichern.PerformClick()
                                p.tbPasswortalt.Text = "alt"
                                p.btnspeichern.PerformClick()
                            End Sub)
        Assert.True(Hat("Das alte Passwort ist nicht korrekt!"))
        ' After the second, correct save, Passwortaendern is expected to be closed or hidden.
        Assert.False(Offen("Passwortaendern"))
        Assert.Equal("neu", Benutzerzeile(name)("PW_NG").ToString())
        Programm.Ausfuehren(Sub()
                                Dim b = MyProject.Forms.Benutzerverwaltung
                                b.cbBenutzer.SelectedItem = "admin"
                                b.btnBenutzerloesch.PerformClick()
                                b.cbBenutzer.SelectedItem = name
                                b.btnBenutzerloesch.PerformClick()
                            End Sub)
        ' Matched as the program spells its message.
        Assert.True(Hat("kann nich gelöscht werden"))
        Assert.True(Hat("Soll der Benutzer wirklich gelöscht werden?"))
        Assert.Null(Benutzerzeile(name))
        Assert.NotNull(Benutzerzeile("admin"))
    End Sub

    ''' <summary>
    ''' Loads every group and compares GruppenName exactly, so a name that differs only in case or
    ''' spacing counts as a different group.
    ''' </summary>
    Private Shared Function Gruppe_existiert(g As String) As Boolean
        Return New NG_GruppenTableAdapter().GetData().Rows.Cast(Of DataRow)().Any(Function(r) r("GruppenName").ToString() = g)
    End Function

    ''' <summary>
    ''' Column 1 holds the team name; First throws InvalidOperationException when no row matches,
    ''' which fails the test at this point.
    ''' </summary>
    Private Shared Function Gruppenzeile(dgv As DataGridView, t As String) As DataGridViewRow
        Return dgv.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(1).Value) = t)
    End Function

    ' A group is created, a team assigned to it, and the group deleted again, which clears
    ' the team's assignment.
    <Fact>
    Public Sub Gruppe_anlegen_zuweisen_loeschen()
        Dim t = Team()
        Dim g = Eindeutig("G")
        Dim inListe As Boolean
        Programm.Ausfuehren(Sub()
                                MyProject.Forms.Einstellungen.Show()
                                MyProject.Forms.Einstellungen.btnGruppen.PerformClick()
                                Dim f = MyProject.Forms.Gruppen
                                ' The group name is typed into the combo box's text rather than
                                ' chosen, because the group does not exist yet.
                                f.cbGruppe.Text = g
                                f.btnspeichern.PerformClick()
                                Gruppenzeile(f.dgvGruppen, t).Cells(2).Value = g
                                f.btnTeamspeichern.PerformClick()
                                ' Einstellungen' own group list already has the new group without
                                ' being reopened.
                                inListe = MyProject.Forms.Einstellungen.cbGruppe1.Items.Contains(g)
                            End Sub)
        Assert.True(Hat("Gruppe wurde hinzugefügt!"))
        Assert.True(inListe)
        Assert.True(Gruppe_existiert(g))
        ' Reads the stored team row, not the grid, to see that btnTeamspeichern wrote the
        ' assignment.
        Assert.Equal(g, New NG_EinstellungenTableAdapter().GetZeileTeam(t).Rows(0)("Gruppe1").ToString())
        Programm.Ausfuehren(Sub()
                                Dim f = MyProject.Forms.Gruppen
                                f.cbGruppe.Text = g
                                f.btnloeschen.PerformClick()
                            End Sub)
        Assert.True(Hat("wirklich gelöscht werden?"))
        Assert.False(Gruppe_existiert(g))
        ' Only checks that the team no longer names the deleted group, not what the column holds
        ' instead.
        Assert.NotEqual(g, New NG_EinstellungenTableAdapter().GetZeileTeam(t).Rows(0)("Gruppe1").ToString())
    End Sub

    ' Group rules: no duplicate or empty group, not the same group twice for a team, and no delete
    ' of a group a user's rights name.
    <Fact>
    Public Sub Gruppenregeln()
        Dim t = Team()
        Dim g = Eindeutig("G")
        Call New NG_GruppenTableAdapter().InsertGruppe(g)
        Dim a As New NG_BenutzerverwaltungTableAdapter()
        Dim nutzer = Eindeutig("g")
        Benutzer_anlegen(nutzer, "pw")
        a.UpdateRechte(g, True, False, nutzer)
        Programm.Ausfuehren(Sub()
                                MyProject.Forms.Einstellungen.Show()
                                MyProject.Forms.Einstellungen.btnGruppen.PerformClick()
                                Dim f = MyProject.Forms.Gruppen
                                f.cbGruppe.Text = g
                                f.btnspeichern.PerformClick()
                                ' An empty name is a separate refused case.
                                f.cbGruppe.Text = ""
                                f.btnspeichern.PerformClick()
                                Dim z = Gruppenzeile(f.dgvGruppen, t)
                                z.Cells(2).Value = g
                                ' The same group in both slots of one team; this team save must be
                                ' refused.
                                z.Cells(3).Value = g
                                ' EndEdit commits any pending grid edit before the save button
                                ' reads the cells.
                                f.dgvGruppen.EndEdit()
                                f.btnTeamspeichern.PerformClick()
                                f.cbGruppe.Text = g
                                f.btnloeschen.PerformClick()
                            End Sub)
        Assert.True(Hat("Gruppe bereits vorhanden!"))
        Assert.True(Hat("Bitte einen Namen für die Gruppe eingeben!"))
        Assert.True(Hat("nur einmal ausgewählt werden"))
        Assert.True(Hat("noch einem Benutzer zugewiesen"))
        ' The refused delete left the group in the table.
        Assert.True(Gruppe_existiert(g))
        ' The refused team save did not write g into the second slot.
        Assert.NotEqual(g, New NG_EinstellungenTableAdapter().GetZeileTeam(t).Rows(0)("Gruppe2").ToString())
    End Sub

    ''' <summary>
    ''' Finds the controls dtpStart11 to dtpStart17 and dtpEnde11 to dtpEnde17 by name among the
    ''' form's direct children only; a control nested in a container would not be found here and
    ''' would cause a NullReferenceException.
    ''' </summary>
    Private Shared Sub Zeiten(f As Schichtmodelle, start As String, ende As String)
        For tag = 1 To 7
            ' Builds the text from today's date in "dd.MM.yyyy" plus the time, for example today's
            ' date followed by " 06:00", and CDate parses it with the current culture, so all
            ' seven days get the same start and end.
            CType(f.Controls("dtpStart1" & tag), DateTimePicker).Value = CDate(Today.ToString("dd.MM.yyyy") & " " & start)
            CType(f.Controls("dtpEnde1" & tag), DateTimePicker).Value = CDate(Today.ToString("dd.MM.yyyy") & " " & ende)
        Next
    End Sub

    ' A shift model is saved for seven days, assigned to a team and deleted, which resets the
    ' team to manual start/end.
    <Fact>
    Public Sub Schichtmodell_speichern_zuweisen_loeschen()
        Dim t = Team()
        Dim m = Eindeutig("S")
        Programm.Ausfuehren(Sub()
                                MyProject.Forms.Einstellungen.Show()
                                MyProject.Forms.Einstellungen.btnSchichtmodelle.PerformClick()
                                Dim f = MyProject.Forms.Schichtmodelle
                                f.cbBezeichnung.Text = m
                                Zeiten(f, "06:00", "14:00")
                                f.btnspeichern.PerformClick()
                                ' Column 1 holds the team name and column 2 the model assigned to
                                ' it.
                                Dim z = f.dgvSchichtmod.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(1).Value) = t)
                                z.Cells(2).Value = m
                                f.btnTeamspeichern.PerformClick()
                            End Sub)
        Assert.True(Hat("Schichtmodell gespeichert!"))
        Dim tabelle = New NG_SchichtmodelleTableAdapter().GetSchichtmodell(m)
        ' One stored row per weekday: the seven days set by Zeiten.
        Assert.Equal(7, tabelle.Rows.Count)
        ' Checks the text form of Start1, so only the leading "06:00" must match, whatever follows
        ' it.
        Assert.All(tabelle.Rows.Cast(Of DataRow)(), Sub(r) Assert.StartsWith("06:00", r("Start1").ToString()))
        Assert.Equal(m, New NG_EinstellungenTableAdapter().GetZeileTeam(t).Rows(0)("Schichtmodell").ToString())
        Programm.Ausfuehren(Sub()
                                Dim f = MyProject.Forms.Schichtmodelle
                                ' SelectedItem only takes effect if the saved model is already in
                                ' the combo box list.
                                f.cbBezeichnung.SelectedItem = m
                                f.btnloeschen.PerformClick()
                            End Sub)
        ' All rows of the model are gone.
        Assert.Equal(0, New NG_SchichtmodelleTableAdapter().GetSchichtmodell(m).Rows.Count)
        ' Only checks that the team no longer names the deleted model.
        Assert.NotEqual(m, New NG_EinstellungenTableAdapter().GetZeileTeam(t).Rows(0)("Schichtmodell").ToString())
    End Sub

    ' Shift model rules: a model needs a name, and overlapping times are refused without writing.
    <Fact>
    Public Sub Schichtmodell_ohne_Namen_oder_mit_Ueberlappung_abgewiesen()
        Dim m = Eindeutig("S")
        Programm.Ausfuehren(Sub()
                                MyProject.Forms.Einstellungen.Show()
                                MyProject.Forms.Einstellungen.btnSchichtmodelle.PerformClick()
                                Dim f = MyProject.Forms.Schichtmodelle
                                ' An empty name is refused before any times are looked at.
                                f.cbBezeichnung.Text = ""
                                f.btnspeichern.PerformClick()
                                f.cbBezeichnung.Text = m
                                ' Start 15:00 and end 14:00 on the same day put the end before the
                                ' start, which the screen reports as overlapping times.
                                Zeiten(f, "15:00", "14:00")
                                f.btnspeichern.PerformClick()
                            End Sub)
        Assert.True(Hat("Bitte eine Bezeichnung für das Schichtmodell eingeben!"))
        Assert.True(Hat("Die Schichtzeiten überlagern sich"))
        ' Neither refused save wrote a row for the model name.
        Assert.Equal(0, New NG_SchichtmodelleTableAdapter().GetSchichtmodell(m).Rows.Count)
    End Sub

    ''' <summary>
    ''' Returns the team's reasons sorted by Reihenfolge, so order checks compare the stored order,
    ''' not the grid's; CInt throws if a Reihenfolge is empty (DBNull).
    ''' </summary>
    Private Shared Function Gruende(t As String) As List(Of String)
        Return New NG_StoergrundlisteTableAdapter().GetTeamZeilen(t).Rows.Cast(Of DataRow)().
            OrderBy(Function(r) CInt(r("Reihenfolge"))).Select(Function(r) r("Stoergrund").ToString()).ToList()
    End Function

    Private Shared Sub Grund(f As Stoergrundliste, text As String, typ As Integer, Optional max As String = "0")
        ' typ is a zero-based index into the type combo box, not the stored type value.
        f.cbStoertyp.SelectedIndex = typ
        f.tbStoergrund.Text = text
        f.tbmaxgeplant.Text = max
        f.btnspeichern.PerformClick()
    End Sub

    ' Reasons are added, moved up, edited in Stoergrund_bearbeiten and deleted.
    <Fact>
    Public Sub Stoergruende_hinzufuegen_umordnen_bearbeiten_loeschen()
        Dim t = Team()
        Programm.Ausfuehren(Sub()
                                MyProject.Forms.Einstellungen.Show()
                                MyProject.Forms.Einstellungen.btnStoergrundliste.PerformClick()
                                Dim f = MyProject.Forms.Stoergrundliste
                                f.cbTeam.SelectedItem = t
                                ' Reasons are added in this order, so before the move they stand
                                ' as Material, Werkzeug, Rüsten.
                                Grund(f, "Material", 0)
                                Grund(f, "Werkzeug", 0)
                                Grund(f, "Rüsten", 2, "10")
                                ' Row 1 is Werkzeug; moving it up swaps it with Material, giving
                                ' Werkzeug, Material, Rüsten.
                                Zeile_waehlen(f.dgvStoergrundliste, 1)
                                f.btnup.PerformClick()
                            End Sub)
        ' None of the adds or the move raised a message.
        Assert.Empty(Programm.Meldungen)
        Assert.Equal({"Werkzeug", "Material", "Rüsten"}, Gruende(t))
        ' DataTable.Select filters with an expression; the 10 typed for Rüsten was stored as its
        ' maxgeplant.
        Assert.Equal(10D, CDec(New NG_StoergrundlisteTableAdapter().GetTeamZeilen(t).Select("Stoergrund = 'Rüsten'")(0)("maxgeplant")))
        Programm.Ausfuehren(Sub()
                                Dim f = MyProject.Forms.Stoergrundliste
                                ' After the move, row 1 is Material, which is edited here.
                                Zeile_waehlen(f.dgvStoergrundliste, 1)
                                f.btnbearbeiten.PerformClick()
                                Dim b = MyProject.Forms.Stoergrund_bearbeiten
                                b.cbStoertyp.SelectedIndex = 1
                                b.tbStoerneu.Text = "Materialmangel"
                                b.btnspeichern.PerformClick()
                                ' Row 0 is now Werkzeug, so deleting it leaves Materialmangel,
                                ' Rüsten.
                                Zeile_waehlen(f.dgvStoergrundliste, 0)
                                f.btnloeschen.PerformClick()
                            End Sub)
        Assert.Equal({"Materialmangel", "Rüsten"}, Gruende(t))
        ' Type index 1 on the edit screen is stored as Stoertyp 2, so the stored value is the
        ' index plus one.
        Assert.Equal(2, CInt(New NG_StoergrundlisteTableAdapter().GetTeamZeilen(t).Select("Stoergrund = 'Materialmangel'")(0)("Stoertyp")))
    End Sub

    ' Reason rules: Pause is no reason, reasons are unique per team, the allowance must be a number,
    ' and the top row cannot move up.
    <Fact>
    Public Sub Stoergrundregeln()
        Dim t = Team()
        Programm.Ausfuehren(Sub()
                                MyProject.Forms.Einstellungen.Show()
                                MyProject.Forms.Einstellungen.btnStoergrundliste.PerformClick()
                                Dim f = MyProject.Forms.Stoergrundliste
                                f.cbTeam.SelectedItem = t
                                ' The pause text from the resources is refused as a reason.
                                Grund(f, EltaTor.My.Resources.ProjektStrings.PauseStr, 0)
                                Grund(f, "Material", 0)
                                ' Same name with a different type is still refused, so uniqueness
                                ' is by name alone.
                                Grund(f, "Material", 1)
                                ' "viel" is not a number and is refused as the allowance.
                                Grund(f, "Rüsten", 2, "viel")
                                ' Row 0 is Material, already at the top, so moving it up is
                                ' refused.
                                Zeile_waehlen(f.dgvStoergrundliste, 0)
                                f.btnup.PerformClick()
                            End Sub)
        Assert.True(Hat("kann nicht als Störung definiert werden!"))
        Assert.True(Hat("Störgrund bereits vorhanden!"))
        Assert.True(Hat("nur numerische Werte"))
        Assert.True(Hat("bereits ganz oben!"))
        ' Only the one valid add was stored.
        Assert.Equal({"Material"}, Gruende(t))
    End Sub

    Private Shared Function Werkstuecke(t As String) As DataTable
        Return New NG_WerkstueckdatenTableAdapter().GetTeamZeilen(t)
    End Function

    ''' <summary>
    ''' Each call fills every field and adds; only the name and cycle time differ, Stueck is always
    ''' 2 and the decimal fields use commas.
    ''' </summary>
    Private Shared Sub Werkstueck(f As Werkstueckverwaltung, name As String, taktzeit As String)
        f.cbWerkstueck.Text = name
        f.tbTaktzeit.Text = taktzeit
        f.tbStueck.Text = "2"
        f.tbGewicht.Text = "1,5" : f.tbToleranz.Text = "0,1" : f.tbTaktSchnitt.Text = "15"
        f.btnhinzufuegen.PerformClick()
    End Sub

    ' A workpiece is added, updated under the same name, and deleted.
    <Fact>
    Public Sub Werkstueck_hinzufuegen_aendern_loeschen()
        Dim t = Team()
        Dim zeilen As Integer
        Programm.Ausfuehren(Sub()
                                MyProject.Forms.Einstellungen.Show()
                                MyProject.Forms.Einstellungen.btnWerkstueckverwaltung.PerformClick()
                                Dim f = MyProject.Forms.Werkstueckverwaltung
                                f.cbTeam.SelectedItem = t
                                Werkstueck(f, "Welle", "30")
                                ' The same name again with a new cycle time updates the row
                                ' instead of adding a second one.
                                Werkstueck(f, "Welle", "40")
                                ' The grid count is read before leaving the program call; 1 means
                                ' the second add did not create a second row.
                                zeilen = f.dgvWerkstuecke.Rows.Count
                            End Sub)
        Assert.Empty(Programm.Meldungen)
        Assert.Equal(1, zeilen)
        Dim w = Werkstuecke(t)
        Assert.Equal(1, w.Rows.Count)
        ' The stored cycle time is the later value, 40.
        Assert.Equal(40D, CDec(w.Rows(0)("Taktzeit")))
        Assert.Equal(2D, CDec(w.Rows(0)("Stueck")))
        Programm.Ausfuehren(Sub()
                                Dim f = MyProject.Forms.Werkstueckverwaltung
                                Zeile_waehlen(f.dgvWerkstuecke, 0)
                                ' The selected row is deleted; Werkstuecke then finds no row for
                                ' the team.
                                f.btnloeschen.PerformClick()
                            End Sub)
        Assert.Equal(0, Werkstuecke(t).Rows.Count)
    End Sub

    ' Workpiece rules: no general workpiece name, a cycle time of at least 2 seconds, numbers only.
    <Fact>
    Public Sub Werkstueckregeln()
        Dim t = Team()
        Programm.Ausfuehren(Sub()
                                MyProject.Forms.Einstellungen.Show()
                                MyProject.Forms.Einstellungen.btnWerkstueckverwaltung.PerformClick()
                                Dim f = MyProject.Forms.Werkstueckverwaltung
                                f.cbTeam.SelectedItem = t
                                ' The general workpiece name from the resources is refused as a
                                ' name.
                                Werkstueck(f, EltaTor.My.Resources.ProjektStrings.allgWerkstueckStr, "30")
                                ' 1 is below the minimum cycle time of 2 seconds.
                                Werkstueck(f, "Welle", "1")
                                ' A non-numeric cycle time is refused with its own message.
                                Werkstueck(f, "Welle", "schnell")
                            End Sub)
        Assert.True(Hat("kann für das Werkstück nicht eingegeben werden!"))
        Assert.True(Hat("mindestens 2 Sekunden"))
        Assert.True(Hat("Bitte bei Taktzeit nur Zahlen eingeben!"))
        ' None of the three attempts stored a row.
        Assert.Equal(0, Werkstuecke(t).Rows.Count)
    End Sub

    ' Artikelliste.xlsx in the program's folder with three names gives three workpieces with
    ' the entered cycle time; without the file the program says so. The start argument
    ' "Artikelliste" only shows the button, which is done here directly.
    <Fact>
    Public Sub Werkstuecke_aus_Artikelliste_importieren()
        Dim t = Team()
        Dim datei As String = Nothing
        ' The path is built inside a program call so that it uses the program's StartupPath.
        Programm.Ausfuehren(Sub() datei = Path.Combine(System.Windows.Forms.Application.StartupPath, "Artikelliste.xlsx"))
        ' The Excel interop library builds a real workbook, so the machine running this test needs
        ' Excel installed.
        Dim excel As New Microsoft.Office.Interop.Excel.Application()
        Dim buch = excel.Workbooks.Add()
        ' Sheets is 1-based, so Sheets(1) is the first sheet; the three names go down column A.
        Dim blatt As Microsoft.Office.Interop.Excel.Worksheet = buch.Sheets(1)
        blatt.Range("A1").Value = "Achse"
        blatt.Range("A2").Value = "Bolzen"
        blatt.Range("A3").Value = "Deckel"
        buch.SaveAs(datei)
        Dim zeilen As Integer
        Try
            Programm.Ausfuehren(Sub()
                                    MyProject.Forms.Einstellungen.Show()
                                    MyProject.Forms.Einstellungen.btnWerkstueckverwaltung.PerformClick()
                                    Dim f = MyProject.Forms.Werkstueckverwaltung
                                    ' The button is made visible directly, as the test comment
                                    ' says.
                                    f.btnausexcel.Visible = True
                                    f.cbTeam.SelectedItem = t
                                    ' The cycle time and count are typed before the import,
                                    ' because each imported workpiece takes these values.
                                    f.tbTaktzeit.Text = "20"
                                    f.tbStueck.Text = "1"
                                    f.btnausexcel.PerformClick()
                                    zeilen = f.dgvWerkstuecke.Rows.Count
                                End Sub)
        Finally
            File.Delete(datei)
        End Try
        Assert.Empty(Programm.Meldungen)
        Assert.Equal(3, zeilen)
        Dim w = Werkstuecke(t)
        ' Sorted before comparing, because the order in which the table returns the rows is not
        ' assumed.
        Assert.Equal({"Achse", "Bolzen", "Deckel"}, w.Rows.Cast(Of DataRow)().Select(Function(r) r("Werkstueck").ToString()).OrderBy(Function(s) s).ToArray())
        Assert.All(w.Rows.Cast(Of DataRow)(), Sub(r) Assert.Equal(20D, CDec(r("Taktzeit"))))
        Programm.Ausfuehren(Sub()
                                Dim f = MyProject.Forms.Werkstueckverwaltung
                                f.tbTaktzeit.Text = "20"
                                f.tbStueck.Text = "1"
                                ' The file was deleted in Finally, so this second import should
                                ' report that it is missing.
                                f.btnausexcel.PerformClick()
                            End Sub)
        Assert.True(Hat("Datei wurde nicht gefunden!"))
    End Sub

    ' An employee is added (listed with a delete button) and deleted through that button.
    <Fact>
    Public Sub Mitarbeiter_hinzufuegen_und_loeschen()
        ' The prefix ends with a space, so the name is "Mitarbeiter " followed by 8 hex digits.
        Dim name = Eindeutig("Mitarbeiter ")
        Dim gelistet As Boolean
        Programm.Ausfuehren(Sub()
                                MyProject.Forms.Einstellungen.Show()
                                MyProject.Forms.Einstellungen.btnMAStamm.PerformClick()
                                Dim f = MyProject.Forms.MAStamm
                                ' An empty name is refused first.
                                f.tbMitarbeiterneu.Text = ""
                                f.btnneuerMA.PerformClick()
                                f.tbMitarbeiterneu.Text = name
                                f.btnneuerMA.PerformClick()
                                ' Each employee is shown as a Label directly on the form whose
                                ' text is the name.
                                gelistet = f.Controls.OfType(Of Label)().Any(Function(c) c.Text = name)
                            End Sub)
        Assert.True(Hat("Bitte Mitarbeitername eintragen!"))
        Assert.True(gelistet)
        ' Single also fails if the name appears twice, so exactly one row was written.
        Dim zeile = New NG_MitarbeiterlisteTableAdapter().GetData().Rows.Cast(Of DataRow)().Single(Function(r) r("MAName").ToString() = name)
        ' A new employee starts with aktuellesTeam "frei".
        Assert.Equal("frei", zeile("aktuellesTeam").ToString())
        Programm.Ausfuehren(Sub()
                                Dim f = MyProject.Forms.MAStamm
                                ' The employee's delete button is the direct child control whose
                                ' Name is the row's IDNummer.
                                Dim knopf = CType(f.Controls(zeile("IDNummer").ToString()), Button)
                                ' The button is made the active control before the click, as a
                                ' real click would do.
                                f.ActiveControl = knopf
                                knopf.PerformClick()
                                gelistet = f.Controls.OfType(Of Label)().Any(Function(c) c.Text = name)
                            End Sub)
        Assert.True(Hat("Mitarbeiter wirklich unwiederruflich löschen?"))
        ' The label is removed from the form once the deletion is confirmed.
        Assert.False(gelistet)
        ' The row is gone from the table as well.
        Assert.DoesNotContain(New NG_MitarbeiterlisteTableAdapter().GetData().Rows.Cast(Of DataRow)(), Function(r) r("MAName").ToString() = name)
    End Sub

    ' A click on the logo hands the vendor address to the browser (xdg-open) and the screen
    ' stays usable.
    <Fact>
    Public Sub Logo_oeffnet_Herstellerseite()
        ' Programm.Geoeffnet returns what the program tried to open while the lambda ran; the
        ' first entry is checked below.
        Dim geoeffnet = Programm.Geoeffnet(Sub()
                                               MyProject.Forms.Einstellungen.Show()
                                               ' OnClick is protected on Control, so it is reached
                                               ' through reflection; the logo is a picture box and
                                               ' has no PerformClick.
                                               Dim klick = GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                               ' Raises the Click event on the logo picture box.
                                               klick.Invoke(MyProject.Forms.Einstellungen.pbBrasanex, {EventArgs.Empty})
                                           End Sub)
        Assert.Empty(Programm.Meldungen)
        ' FirstOrDefault gives Nothing when nothing was opened, and the assertion then fails.
        Assert.Contains("www.hersteller.example", geoeffnet.FirstOrDefault())
        ' The settings screen is still open and visible after the click.
        Assert.True(Offen("Einstellungen"))
    End Sub

End Class
