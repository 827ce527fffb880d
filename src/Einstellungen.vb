Public Class Einstellungen
    ''' <summary>
    ''' IDNummer of the settings row shown in the fields; 0 while no team is shown.
    ''' </summary>
    Dim aktTeamID As Integer = 0
    ''' <summary>
    ''' Set by btnneuesTeam: the next save adds a new settings row instead of changing one.
    ''' </summary>
    Dim neuesTeam As Boolean = False
    ''' <summary>
    ''' Kept in fields, because Visible of a control reads False while the form is not yet shown.
    ''' </summary>
    Dim Admin As Boolean = False
    Dim MASollSpalte As Boolean = False
    Dim TaktSchnittSpalte As Boolean = False

    Public Sub New()
        InitializeComponent()
        ' The MDI parent is set before the window exists, not in Load as in the older forms: under
        ' Mono, setting it in Load recreates the window, which hangs while the maximized Monitor is
        ' open, and closing such a form then closes NGMain as well.
        Me.MdiParent = NGMain
    End Sub

    ''' <summary>
    ''' Only an administrator may pick every team, create teams and open the user management. The
    ''' Visible state of btnBenutzer is read by Stoergrundliste for the same decision. Everyone
    ''' else edits the team of this PC only. The optional columns MASoll and TaktSchnitt are
    ''' shown only where the database has them, as in Werkstueckverwaltung.
    ''' </summary>
    Private Sub Einstellungen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Admin = (NGMain.Rechte = "AdminRecht")
        btnBenutzer.Visible = Admin
        btnneuesTeam.Visible = Admin

        MASollSpalte = (Login_NG.Abfrage_Spalte("NG_Einstellungen", "MASoll") = "JA")
        Label14.Visible = MASollSpalte
        tbMASoll.Visible = MASollSpalte
        TaktSchnittSpalte = (Login_NG.Abfrage_Spalte("NG_Einstellungen", "TaktSchnitt") = "JA")
        Label15.Visible = TaktSchnittSpalte
        tbTaktSchnitt.Visible = TaktSchnittSpalte

        ' Same list layout as the one Gruppen and Schichtmodelle rebuild when they close.
        cbGruppe1.Items.Clear()
        cbGruppe2.Items.Clear()
        cbGruppe1.Items.Add("keine Gruppe")
        cbGruppe2.Items.Add("keine Gruppe")
        For Each row As DataRow In NG_GruppenTableAdapter.GetData
            cbGruppe1.Items.Add(row("GruppenName"))
            cbGruppe2.Items.Add(row("GruppenName"))
        Next

        cbSchichtmodell.Items.Clear()
        cbSchichtmodell.Items.Add("manuelles Schicht-Start/Ende")
        For Each dr As DataRow In NG_SchichtmodelleabfrageTableAdapter.GetSchichtbezeichnungen.Rows
            cbSchichtmodell.Items.Add(dr("Schichtname"))
        Next

        Teamliste_fuellen("")
    End Sub

    ''' <summary>
    ''' Fills the team list and selects TeamName, or else the team of this PC, or else the first
    ''' team, and shows that team's settings.
    ''' </summary>
    Private Sub Teamliste_fuellen(TeamName As String)
        Dim TeamPC As DataTable = NG_EinstellungenTableAdapter.GetZeilePCName(Environment.MachineName)

        cbTeam.Items.Clear()
        If Admin Then
            For Each zeile As DataRow In NG_EinstellungenTableAdapter.GetData.Rows
                cbTeam.Items.Add(zeile("TeamName").ToString)
            Next
        ElseIf TeamPC.Rows.Count > 0 Then
            cbTeam.Items.Add(TeamPC.Rows(0)("TeamName").ToString)
        End If

        If TeamName = "" And TeamPC.Rows.Count > 0 Then TeamName = TeamPC.Rows(0)("TeamName").ToString
        If cbTeam.Items.IndexOf(TeamName) >= 0 Then
            cbTeam.SelectedIndex = cbTeam.Items.IndexOf(TeamName)
        ElseIf cbTeam.Items.Count > 0 Then
            cbTeam.SelectedIndex = 0
        End If
        ' Called here as well, because the selection handler does not run when the index stays
        ' the same.
        Seite_aktualisieren()
    End Sub

    Private Sub cbTeam_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbTeam.SelectedIndexChanged
        neuesTeam = False
        Seite_aktualisieren()
    End Sub

    ''' <summary>
    ''' Reads the selected team's settings row from the database and shows it. Gruppen and
    ''' Schichtmodelle call it after rebuilding the group and shift model lists, so the team's
    ''' stored values are selected again in the new lists. A value missing from its list selects
    ''' the first entry ("keine Gruppe" / manual shift start). While a new team is being entered,
    ''' the typed values are kept and only empty list selections are set to the first entry.
    ''' </summary>
    Public Sub Seite_aktualisieren()
        If neuesTeam Then
            If cbGruppe1.SelectedIndex < 0 And cbGruppe1.Items.Count > 0 Then cbGruppe1.SelectedIndex = 0
            If cbGruppe2.SelectedIndex < 0 And cbGruppe2.Items.Count > 0 Then cbGruppe2.SelectedIndex = 0
            If cbSchichtmodell.SelectedIndex < 0 And cbSchichtmodell.Items.Count > 0 Then cbSchichtmodell.SelectedIndex = 0
            Exit Sub
        End If

        aktTeamID = 0
        Dim Tabelle As New DataTable
        If cbTeam.Text <> "" Then Tabelle = NG_EinstellungenTableAdapter.GetZeileTeam(cbTeam.Text)
        If Tabelle.Rows.Count = 0 Then
            Felder_leeren()
            Exit Sub
        End If

        Dim zeile As DataRow = Tabelle.Rows(0)
        aktTeamID = CInt(zeile("IDNummer"))
        tbTeamName.Text = zeile("TeamName").ToString
        tbPCName.Text = zeile("PCName").ToString
        tbTaktzeit.Text = zeile("Taktzeit").ToString
        tbStueck.Text = zeile("Stueck").ToString
        tbNutzungsgrad.Text = zeile("Nutzungsgrad").ToString
        tbLFZeit.Text = zeile("LFZeit").ToString
        tbIPAdresse.Text = zeile("IPAdresse").ToString
        tbKeyCode.Text = zeile("KEYCODE").ToString
        tbReihenfolge.Text = zeile("Reihenfolge").ToString
        chbMaschine.Checked = Not IsDBNull(zeile("Maschine")) AndAlso CBool(zeile("Maschine"))
        chbSignaleingang.Checked = Not IsDBNull(zeile("Signaleingang")) AndAlso CBool(zeile("Signaleingang"))
        chbTaktSignal.Checked = Not IsDBNull(zeile("TaktSignal")) AndAlso CBool(zeile("TaktSignal"))
        chbeinfacheSGEingabe.Checked = Not IsDBNull(zeile("einfacheSGEingabe")) AndAlso CBool(zeile("einfacheSGEingabe"))
        cbGruppe1.SelectedIndex = Math.Max(cbGruppe1.Items.IndexOf(zeile("Gruppe1").ToString), 0)
        cbGruppe2.SelectedIndex = Math.Max(cbGruppe2.Items.IndexOf(zeile("Gruppe2").ToString), 0)
        cbSchichtmodell.SelectedIndex = Math.Max(cbSchichtmodell.Items.IndexOf(zeile("Schichtmodell").ToString), 0)
        If MASollSpalte Then tbMASoll.Text = NG_EinstellungenMATableAdapter.GetZeileTeam(cbTeam.Text).Rows(0)("MASoll").ToString
        If TaktSchnittSpalte Then tbTaktSchnitt.Text = NG_Einstellungen_TaktSchnittTableAdapter.GetZeileTeam(cbTeam.Text).Rows(0)("TaktSchnitt").ToString
    End Sub

    Private Sub Felder_leeren()
        tbTeamName.Text = ""
        tbPCName.Text = ""
        tbTaktzeit.Text = ""
        tbStueck.Text = ""
        tbNutzungsgrad.Text = ""
        tbLFZeit.Text = ""
        tbIPAdresse.Text = ""
        tbKeyCode.Text = ""
        tbReihenfolge.Text = ""
        tbMASoll.Text = ""
        tbTaktSchnitt.Text = ""
        chbMaschine.Checked = False
        chbSignaleingang.Checked = False
        chbTaktSignal.Checked = False
        chbeinfacheSGEingabe.Checked = False
        cbGruppe1.SelectedIndex = If(cbGruppe1.Items.Count > 0, 0, -1)
        cbGruppe2.SelectedIndex = If(cbGruppe2.Items.Count > 0, 0, -1)
        cbSchichtmodell.SelectedIndex = If(cbSchichtmodell.Items.Count > 0, 0, -1)
    End Sub

    ''' <summary>
    ''' Empties the fields for a new team. The new row is written only by btnspeichern.
    ''' </summary>
    Private Sub btnneuesTeam_Click(sender As Object, e As EventArgs) Handles btnneuesTeam.Click
        ' Deselecting the team runs its handler, which ends any earlier new-team entry, so the
        ' flag is set afterwards.
        cbTeam.SelectedIndex = -1
        aktTeamID = 0
        Felder_leeren()
        neuesTeam = True
        ' A new team has no key until one is entered; the placeholder blocks the shift start.
        tbKeyCode.Text = "-------------------"
        tbReihenfolge.Text = (cbTeam.Items.Count + 1).ToString
        tbTeamName.Select()
    End Sub

    ''' <summary>
    ''' Writes the fields into the team's settings row (or a new row) and saves it with the
    ''' adapter's Update. Team names identify teams everywhere, so they must be unique, and a PC
    ''' may belong to one team only, because the Monitor takes the first row of its PC name.
    ''' </summary>
    Private Sub btnspeichern_Click(sender As Object, e As EventArgs) Handles btnspeichern.Click
        Dim zeile As DataRow = Nothing

        If Not neuesTeam And aktTeamID = 0 Then
            MsgBox("Bitte ein Team auswählen!", , "Achtung")
            Exit Sub
        End If
        If tbTeamName.Text = "" Then
            MsgBox("Bitte einen Teamnamen eingeben!", , "Achtung")
            Exit Sub
        End If
        If Not IsNumeric(tbTaktzeit.Text) Or Not IsNumeric(tbStueck.Text) Or Not IsNumeric(tbNutzungsgrad.Text) Or Not IsNumeric(tbLFZeit.Text) Or Not IsNumeric(tbReihenfolge.Text) Then
            MsgBox("Bitte für Taktzeit, Stück, Nutzungsgrad, Leistungsverlust und Reihenfolge nur numerische Werte eingeben!", , "Achtung")
            Exit Sub
        End If
        ' The Monitor reads both values without a NULL check, so they are required where they
        ' exist. MASoll is a tinyint.
        If MASollSpalte AndAlso (Not IsNumeric(tbMASoll.Text) OrElse CDec(tbMASoll.Text) < 0 OrElse CDec(tbMASoll.Text) > 255) Then
            MsgBox("Bitte für Mitarbeiter Soll eine Zahl von 0 bis 255 eingeben!", , "Achtung")
            Exit Sub
        End If
        If TaktSchnittSpalte And Not IsNumeric(tbTaktSchnitt.Text) Then
            MsgBox("Bitte für Taktzeit pro Stück nur numerische Werte eingeben!", , "Achtung")
            Exit Sub
        End If

        Dim Tabelle = NG_EinstellungenTableAdapter.GetData()
        For Each row As DataRow In Tabelle.Rows
            If CInt(row("IDNummer")) = aktTeamID And Not neuesTeam Then
                zeile = row
            ElseIf row("TeamName").ToString = tbTeamName.Text Then
                MsgBox("Team bereits vorhanden!", , "Achtung")
                Exit Sub
            ElseIf tbPCName.Text <> "" And row("PCName").ToString = tbPCName.Text Then
                MsgBox("Der PC-Name ist bereits dem Team '" & row("TeamName").ToString & "' zugeordnet!", , "Achtung")
                Exit Sub
            End If
        Next

        If neuesTeam Then
            zeile = Tabelle.NewRow()
            zeile("Status") = 1
            zeile("aktStoerung") = My.Resources.ProjektStrings.unbegruendetStr
        ElseIf zeile Is Nothing Then
            MsgBox("Das Team wurde nicht gefunden!", , "Achtung")
            Exit Sub
        ElseIf zeile("TeamName").ToString <> tbTeamName.Text Then
            ' Reasons, workpieces and scale settings refer to the team by name.
            If MsgBox("Störgründe, Werkstücke und Waage-Einstellungen bleiben dem alten Teamnamen zugeordnet." & vbNewLine & "Team trotzdem umbenennen?", MsgBoxStyle.YesNo, "Achtung") <> MsgBoxResult.Yes Then Exit Sub
        End If

        zeile("TeamName") = tbTeamName.Text
        zeile("PCName") = tbPCName.Text
        zeile("Taktzeit") = CDec(tbTaktzeit.Text)
        zeile("Stueck") = CDec(tbStueck.Text)
        zeile("Nutzungsgrad") = CDec(tbNutzungsgrad.Text)
        zeile("LFZeit") = CDec(tbLFZeit.Text)
        zeile("IPAdresse") = tbIPAdresse.Text
        ' An empty key is stored as the placeholder that SchichtStarten reports as "kein KEY-Code".
        zeile("KEYCODE") = If(tbKeyCode.Text = "", "-------------------", tbKeyCode.Text)
        zeile("Reihenfolge") = CInt(tbReihenfolge.Text)
        zeile("Maschine") = chbMaschine.Checked
        zeile("Signaleingang") = chbSignaleingang.Checked
        zeile("TaktSignal") = chbTaktSignal.Checked
        zeile("einfacheSGEingabe") = chbeinfacheSGEingabe.Checked
        zeile("Gruppe1") = cbGruppe1.Text
        zeile("Gruppe2") = cbGruppe2.Text
        zeile("Schichtmodell") = cbSchichtmodell.Text
        If neuesTeam Then Tabelle.Rows.Add(zeile)

        NG_EinstellungenTableAdapter.Update(Tabelle)
        ' The optional columns have their own adapters; the row is read back by its (new) name.
        If MASollSpalte Then
            Dim TabelleMA = NG_EinstellungenMATableAdapter.GetZeileTeam(tbTeamName.Text)
            TabelleMA.Rows(0)("MASoll") = CByte(tbMASoll.Text)
            NG_EinstellungenMATableAdapter.Update(TabelleMA)
        End If
        If TaktSchnittSpalte Then
            Dim TabelleTaktSchnitt = NG_Einstellungen_TaktSchnittTableAdapter.GetZeileTeam(tbTeamName.Text)
            TabelleTaktSchnitt.Rows(0)("TaktSchnitt") = CDec(tbTaktSchnitt.Text)
            NG_Einstellungen_TaktSchnittTableAdapter.Update(TabelleTaktSchnitt)
        End If
        MsgBox("Einstellungen gespeichert!", , "Info")

        neuesTeam = False
        Teamliste_fuellen(tbTeamName.Text)
    End Sub

    Private Sub btnBenutzer_Click(sender As Object, e As EventArgs) Handles btnBenutzer.Click
        Benutzerverwaltung.Show()
    End Sub

    Private Sub btnGruppen_Click(sender As Object, e As EventArgs) Handles btnGruppen.Click
        Gruppen.Show()
    End Sub

    Private Sub btnSchichtmodelle_Click(sender As Object, e As EventArgs) Handles btnSchichtmodelle.Click
        Schichtmodelle.Show()
    End Sub

    Private Sub btnStoergrundliste_Click(sender As Object, e As EventArgs) Handles btnStoergrundliste.Click
        Stoergrundliste.Show()
    End Sub

    Private Sub btnWerkstueckverwaltung_Click(sender As Object, e As EventArgs) Handles btnWerkstueckverwaltung.Click
        Werkstueckverwaltung.Show()
    End Sub

    Private Sub btnMAStamm_Click(sender As Object, e As EventArgs) Handles btnMAStamm.Click
        MAStamm.Show()
    End Sub

    Private Sub btnzurueck_Click(sender As Object, e As EventArgs) Handles btnzurueck.Click
        Me.Close()
    End Sub

    Private Sub pbBrasanex_Click(sender As Object, e As EventArgs) Handles pbBrasanex.Click
        Process.Start("www.hersteller.example")
    End Sub
End Class
