' Functions of the team monitor: kiosk login, exit, F11, shift start/continue with the
' licence check, automatic shift change, pause, shift end, stoppage reason, new stoppage, scrap,
' workpiece and worker count. Each test sets up its own team for this PC (mode 3, "Maschine" only,
' so no I/O module is involved), logs in as the user "Monitor" as an operator does, and closes the
' monitor again at the end (which closes a running shift's interval).
'
' The start arguments "Auswertungen;<Benutzer>" and "autostart" are read from
' Command(), the command line of the running process; in the test process that is the xunit
' runner's command line, so those two paths cannot be driven in-process.
Imports System.Reflection
Imports EltaTor.My
Imports EltaTor.Tuning_DatenbankDataSetTableAdapters
Imports Xunit

<Collection("Programm")>
Public Class MonitorTests

    ' The team of this PC (mode 3 unless told otherwise); "vorher" may add data before the monitor
    ' reads it.
    Private Shared Sub Oeffnen(team As String, Optional vorher As Action = Nothing, Optional maschine As Boolean = True, Optional signaleingang As Boolean = False)
        Team_anlegen(team, "K-" & team, signaleingang:=signaleingang, maschine:=maschine)
        If vorher IsNot Nothing Then vorher()
        Programm.Antwort = ""
        Programm.Ausfuehren(Sub()
                                Monitor_schliessen()
                                ' NGMain_Load shows the login; an already shown NGMain gets it as
                                ' NGMain_Load shows it.
                                If Not MyProject.Forms.NGMain.Visible Then
                                    MyProject.Forms.NGMain.Show()
                                ElseIf Not Application.OpenForms.OfType(Of Login_NG)().Any() Then
                                    MyProject.Forms.Login_NG.MdiParent = MyProject.Forms.NGMain
                                    MyProject.Forms.Login_NG.Show()
                                End If
                                MyProject.Forms.Login_NG.tbBenutzer.Text = "Monitor"
                                MyProject.Forms.Login_NG.OK.PerformClick()
                            End Sub)
    End Sub

    ' Closes the monitor (its Closing books a running shift's interval after the question, answered
    ' Yes) and the scrap entry. NGMain stays open: closing it also closes the hidden MDI children
    ' other tests leave behind, and Schichtbearbeiten's Closing then opens AuswertungenUebersicht.
    Private Shared Sub Monitor_schliessen()
        For Each f In Application.OpenForms.OfType(Of Schlechtstueck_eingeben)().ToList()
            f.Close()
        Next
        For Each f In Application.OpenForms.OfType(Of Monitor)().ToList()
            f.Close()
        Next
    End Sub

    Private Shared Sub Team_aendern(team As String, aendern As Action(Of DataRow))
        Dim adapter As New NG_EinstellungenTableAdapter()
        Dim tabelle = adapter.GetData()
        aendern(tabelle.Select("TeamName = '" & team & "'")(0))
        adapter.Update(tabelle)
    End Sub

    ' A new shift through Schichtauswahl (with its proposed number), the team's key released.
    Private Shared Sub Schicht_starten(team As String)
        Programm.Ausfuehren(Sub()
                                Schluessel_freigeben("K-" & team)
                                MyProject.Forms.Monitor.btnSchichtStart.PerformClick()
                                MyProject.Forms.Schichtauswahl.btnSchichtStart.PerformClick()
                            End Sub)
    End Sub

    Private Shared Sub Klicken(knopf As Func(Of Button))
        Programm.Ausfuehren(Sub() knopf().PerformClick())
    End Sub

    ' Closes the monitor and leaves the program as it starts: NGMain with the login.
    Private Shared Sub Schliessen()
        Programm.Antwort = ""
        Programm.Ausfuehren(Sub()
                                Monitor_schliessen()
                                If MyProject.Forms.NGMain.Visible AndAlso Not Application.OpenForms.OfType(Of Login_NG)().Any() Then
                                    MyProject.Forms.Login_NG.MdiParent = MyProject.Forms.NGMain
                                    MyProject.Forms.Login_NG.Show()
                                End If
                            End Sub)
    End Sub

    Private Shared Function Lesen(Of T)(wert As Func(Of T)) As T
        Dim ergebnis As T = Nothing
        Programm.Ausfuehren(Sub() ergebnis = wert())
        Return ergebnis
    End Function

    Private Shared Function Offen(Of T As Form)() As Boolean
        Return Lesen(Function() Application.OpenForms.OfType(Of T)().Any())
    End Function

    ' Raises a protected event method (OnKeyDown, OnTick, OnDropDown) as Windows Forms does.
    Private Shared Sub Ereignis(ziel As Func(Of Object), methode As String, e As EventArgs)
        Programm.Ausfuehren(Sub()
                                Dim z = ziel()
                                z.GetType().GetMethod(methode, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(z, {e})
                            End Sub)
    End Sub

    Private Shared Function Historie(team As String) As DataRow()
        Return New NG_HistorieTableAdapter().GetData().Select("TeamName = '" & team & "'", "IDNummer")
    End Function

    Private Shared Function Letzte(team As String) As DataRow
        Return Historie(team).Last()
    End Function

    Private Shared Function Status(team As String) As Integer
        Return CInt(New NG_EinstellungenTableAdapter().GetStatus(team))
    End Function

    ' The monitor's default instance; My.Forms is per thread, so only inside Programm.Ausfuehren.
    Private Shared ReadOnly Property M As Monitor
        Get
            Return MyProject.Forms.Monitor
        End Get
    End Property

    ' The user "Monitor" needs no password and gets this PC's team monitor without the
    ' evaluations button, the team set online (status 1); with MASoll 100 the worker count buttons
    ' stay hidden.
    <Fact>
    Public Sub Anmeldung_Monitor_oeffnet_Teammonitor_ohne_Auswertungen()
        Oeffnen("Mon-2", Sub() Team_aendern("Mon-2", Sub(z) z("Status") = 0))
        Try
            Assert.True(Lesen(Function() M.Visible))
            Assert.False(Offen(Of Login_NG)())
            Assert.False(Lesen(Function() M.btnAuswertungen.Visible))
            Assert.False(Lesen(Function() M.btnplus.Visible))
            Assert.Equal("Mon-2", Lesen(Function() M.lblTeamName.Text))
            Assert.True(Lesen(Function() M.btnSchichtStart.Enabled))
            Assert.False(Lesen(Function() M.btnPause.Enabled))
            Assert.Equal("Monitor", Lesen(Function() MyProject.Forms.NGMain.Benutzer))
            Assert.Equal(1, Status("Mon-2"))
        Finally
            Schliessen()
        End Try
    End Sub

    ' "Zurück" closes the program; with a running shift it asks first (No keeps it open) and
    ' then books the open interval as stoppage and sets the team offline (status 1). Without a
    ' shift it closes without a question or a row.
    <Fact>
    Public Sub Beenden_schliesst_das_offene_Intervall()
        Const team As String = "Mon-4"
        Oeffnen(team)
        Klicken(Function() M.btnzurueck)
        Assert.Empty(Programm.Meldungen)
        Assert.False(Offen(Of Monitor)())
        Assert.Empty(Historie(team))

        Oeffnen(team)
        Try
            Schicht_starten(team)
            Programm.Antwort = "N"
            Klicken(Function() M.btnzurueck)
            Assert.Contains(Programm.Meldungen, Function(t) t.Contains("Soll das Programm wirklich geschlossen werden?"))
            Assert.True(Offen(Of Monitor)())
            Assert.Single(Historie(team))

            Programm.Antwort = ""
            Klicken(Function() M.btnzurueck)
            Assert.False(Offen(Of Monitor)())
            Dim ende = Letzte(team)
            Assert.Equal(4, CInt(ende("Vorgang")))
            Assert.False(CBool(ende("produktiv")))
            Assert.Equal(1, Status(team))
        Finally
            Schliessen()
        End Try
    End Sub

    ' F11 hides the control boxes of the program window and the monitor, a second F11 shows them.
    <Fact>
    Public Sub F11_schaltet_die_Fensterknoepfe_um()
        Oeffnen("Mon-5")
        Try
            Ereignis(Function() M, "OnKeyDown", New KeyEventArgs(Keys.F11))
            Assert.False(Lesen(Function() MyProject.Forms.NGMain.ControlBox))
            Assert.False(Lesen(Function() M.ControlBox))
            Ereignis(Function() M, "OnKeyDown", New KeyEventArgs(Keys.F11))
            Assert.True(Lesen(Function() MyProject.Forms.NGMain.ControlBox))
            Assert.True(Lesen(Function() M.ControlBox))
        Finally
            Schliessen()
        End Try
    End Sub

    ' A new shift writes the start row (Vorgang 10) and sets the team to status 3; after the
    ' shift end, "letzte Schicht" continues it with Vorgang 11 and the same shift number.
    <Fact>
    Public Sub Schicht_starten_und_fortsetzen()
        Const team As String = "Mon-6"
        Oeffnen(team)
        Try
            Schicht_starten(team)
            Dim start = Letzte(team)
            Assert.Equal(10, CInt(start("Vorgang")))
            Assert.Equal(1, CInt(start("Schicht")))
            Assert.Equal(3, Status(team))
            Assert.Equal("1", Lesen(Function() M.lblSchicht.Text))
            Assert.True(Lesen(Function() M.btnSchichtEnde.Enabled))
            Assert.False(Lesen(Function() M.btnSchichtStart.Enabled))

            Klicken(Function() M.btnSchichtEnde)
            Klicken(Function() M.btnSchichtStart)
            Assert.True(Lesen(Function() MyProject.Forms.Schichtauswahl.btnletzteSchicht.Enabled))
            Assert.Equal(2D, Lesen(Function() MyProject.Forms.Schichtauswahl.nudneueSchicht.Value))
            Programm.Ausfuehren(Sub()
                                    Schluessel_freigeben("K-" & team)
                                    MyProject.Forms.Schichtauswahl.btnletzteSchicht.PerformClick()
                                End Sub)
            Dim weiter = Letzte(team)
            Assert.Equal(11, CInt(weiter("Vorgang")))
            Assert.Equal(1, CInt(weiter("Schicht")))
            Assert.Equal(3, Status(team))
        Finally
            Schliessen()
        End Try
    End Sub

    ' Shift start licence check: a placeholder key, a key that two teams use and a key missing from the
    ' licence list each refuse the start with the program's message, and nothing is written.
    <Fact>
    Public Sub Schichtstart_ohne_gueltigen_Schluessel_wird_abgewiesen()
        Const team As String = "Mon-6-Key"
        Oeffnen(team)
        Team_anlegen("Mon-6-Zweit", "K-Mon-6-Doppelt", pcName:="Mon-6-PC")
        Try
            Dim faelle = {("-------------------", "Es wurde kein KEY-Code zum Aufzeichnen von Daten für dieses Team hinterlegt."),
                          ("K-Mon-6-Doppelt", "Der verwendete KEY-Code dieses Teams ist mehrmals angegeben worden."),
                          ("K-Mon-6-Fremd", "Der hinterlegte KEY-Code ist nicht gültig.")}
            For Each fall In faelle
                Team_aendern(team, Sub(z) z("KEYCODE") = fall.Item1)
                Programm.Ausfuehren(Sub()
                                        Schluessel_freigeben("K-Mon-6-Doppelt")
                                        M.btnSchichtStart.PerformClick()
                                        MyProject.Forms.Schichtauswahl.btnSchichtStart.PerformClick()
                                    End Sub)
                Assert.Contains(Programm.Meldungen, Function(t) t.Contains(fall.Item2))
                Assert.True(Lesen(Function() M.btnSchichtStart.Enabled), fall.Item1)
            Next
            Assert.Empty(Historie(team))
            Assert.False(Lesen(Function() M.btnPause.Enabled))
            Assert.Equal(1, Status(team))
        Finally
            Schliessen()
        End Try
    End Sub

    ' Rules of Schichtauswahl and SchichtStarten: a shift number below today's last one or below
    ' 1 is refused; the same number asks to continue (No: nothing happens); continuing a shift of
    ' another production mode is refused; a team without machine (mode 6) cannot start without a
    ' worker.
    <Fact>
    Public Sub Schichtauswahl_und_Schichtstart_Regeln()
        Const team As String = "Mon-6-Regel"
        Oeffnen(team)
        Try
            Programm.Ausfuehren(Sub()
                                    Schluessel_freigeben("K-" & team)
                                    M.btnSchichtStart.PerformClick()
                                    MyProject.Forms.Schichtauswahl.nudneueSchicht.Value = 2
                                    MyProject.Forms.Schichtauswahl.btnSchichtStart.PerformClick()
                                End Sub)
            Klicken(Function() M.btnSchichtEnde)
            Dim zeilen = Historie(team).Length

            Dim faelle = {(1D, "Die neue Schicht darf keinen geringeren Wert als die vorherige Schicht dieses Tages haben!"),
                          (0D, "Die Schicht darf keinen geringeren Wert als 1 haben!"),
                          (2D, "Soll die letzte Schicht weitergeführt werden?")}
            Programm.Antwort = "N"
            Klicken(Function() M.btnSchichtStart)
            For Each fall In faelle
                Programm.Ausfuehren(Sub()
                                        MyProject.Forms.Schichtauswahl.nudneueSchicht.Value = fall.Item1
                                        MyProject.Forms.Schichtauswahl.btnSchichtStart.PerformClick()
                                    End Sub)
                Assert.Contains(Programm.Meldungen, Function(t) t.Contains(fall.Item2))
            Next
            Assert.Equal(zeilen, Historie(team).Length)
            Programm.Ausfuehren(Sub() MyProject.Forms.Schichtauswahl.Close())
        Finally
            Schliessen()
        End Try

        ' The same team in mode 2 (machine with signal input) continues its mode-3 shift; then in
        ' mode 6, with no worker assigned, it starts a new one.
        Dim zeilen2 = Historie(team).Length
        For Each fall In {(True, True, False, "Der eingestellte Produktionsmodus stimmt nicht mit dem Modus der fortzuführenden Schicht überein."),
                          (False, False, True, "Bitte mindestens einen Mitarbeiter für den Schichtstart zuweisen!")}
            Oeffnen(team, maschine:=fall.Item1, signaleingang:=fall.Item2)
            Try
                Programm.Ausfuehren(Sub()
                                        Schluessel_freigeben("K-" & team)
                                        M.btnSchichtStart.PerformClick()
                                        If fall.Item3 Then
                                            MyProject.Forms.Schichtauswahl.btnSchichtStart.PerformClick()
                                        Else
                                            MyProject.Forms.Schichtauswahl.btnletzteSchicht.PerformClick()
                                        End If
                                    End Sub)
                Assert.Contains(Programm.Meldungen, Function(t) t.Contains(fall.Item4))
                Assert.True(Lesen(Function() M.btnSchichtStart.Enabled))
            Finally
                Schliessen()
            End Try
        Next
        Assert.Equal(zeilen2, Historie(team).Length)
    End Sub

    ' With a shift model, the running shift 1 ends at its end time (without a question) and
    ' shift 2 starts by itself at its start time in the same minute.
    <Fact>
    Public Sub Schichtmodell_beendet_und_startet_Schichten()
        Const team As String = "Mon-7"
        Const modell As String = "Mon-7-Modell"
        ' The model's times are compared with the server's clock, to the minute.
        Dim uhr As New DatumZeitTableAdapter()
        If uhr.GetDatumZeit().Value.Second > 45 Then Threading.Thread.Sleep((61 - uhr.GetDatumZeit().Value.Second) * 1000)
        Dim jetzt As DateTime = uhr.GetDatumZeit().Value
        Dim adapter As New NG_SchichtmodelleTableAdapter()
        adapter.DeleteSchichtmodell(modell)
        For tag As Short = 0 To 6
            adapter.InsertSchichtmodell(modell, tag, jetzt.AddMinutes(-30).ToString("HH:mm:00"), jetzt.ToString("HH:mm:00"),
                                        jetzt.ToString("HH:mm:00"), jetzt.AddMinutes(30).ToString("HH:mm:00"), "00:00:00", "00:00:00")
        Next
        Oeffnen(team, Sub() Team_aendern(team, Sub(z) z("Schichtmodell") = modell))
        Try
            Programm.Ausfuehren(Sub()
                                    Schluessel_freigeben("K-" & team)
                                    M.btnSchichtStart.PerformClick()
                                    MyProject.Forms.Schichtauswahl.nudneueSchicht.Value = 1
                                    MyProject.Forms.Schichtauswahl.btnSchichtStart.PerformClick()
                                    M.btnStoerneu.PerformClick()
                                End Sub)
            Programm.Warten(3500)
            Dim zeilen = Historie(team)
            Assert.Equal({"10/1", "4/1", "4/1", "10/2"}, zeilen.Select(Function(z) z("Vorgang").ToString() & "/" & z("Schicht").ToString()).ToArray())
            Assert.Equal("2", Lesen(Function() M.lblSchicht.Text))
            Assert.Equal(3, Status(team))
            Assert.Empty(Programm.Meldungen)
        Finally
            Schliessen()
            Team_aendern(team, Sub(z) z("Schichtmodell") = "manuelles Schicht-Start/Ende")
        End Try
    End Sub

    ' A shift whose start day lies two days back is ended by the minute timer with the
    ' program's message.
    <Fact>
    Public Sub Schicht_endet_nach_zwei_Tagen()
        Const team As String = "Mon-7-Max"
        Oeffnen(team)
        Try
            Schicht_starten(team)
            Programm.Ausfuehren(Sub() M.StartTag = M.StartTag.AddDays(-2))
            Ereignis(Function() M.TimerDatum_PushBem, "OnTick", EventArgs.Empty)
            Assert.Contains(Programm.Meldungen, Function(t) t.Contains("Maximale Schichtlänge erreicht, bitte neue Schicht starten!"))
            Assert.True(Lesen(Function() M.btnSchichtStart.Enabled))
            Assert.False(Lesen(Function() M.btnSchichtEnde.Enabled))
            Assert.Equal(1, Status(team))
        Finally
            Schliessen()
        End Try
    End Sub

    ' Pause, and the shift end during a pause: "Pause Start" books the stoppage so far and sets status 4,
    ' "Pause Ende" books the pause (Vorgang 5) and returns to stoppage (3); a shift ended during a
    ' pause books the pause.
    <Fact>
    Public Sub Pause_beginnen_und_beenden()
        Const team As String = "Mon-10"
        Oeffnen(team)
        Try
            Schicht_starten(team)
            Klicken(Function() M.btnPause)
            Assert.Equal(4, CInt(Letzte(team)("Vorgang")))
            Assert.Equal(4, Status(team))
            Assert.Equal("Pause Ende", Lesen(Function() M.btnPause.Text))

            Klicken(Function() M.btnPause)
            Assert.Equal(5, CInt(Letzte(team)("Vorgang")))
            Assert.Equal(3, Status(team))
            Assert.Equal("Pause Start", Lesen(Function() M.btnPause.Text))

            Klicken(Function() M.btnPause)
            Klicken(Function() M.btnSchichtEnde)
            Assert.Equal({10, 4, 5, 4, 5}, Historie(team).Select(Function(z) CInt(z("Vorgang"))).ToArray())
            Assert.Equal(1, Status(team))
            Assert.Equal("Pause Start", Lesen(Function() M.btnPause.Text))
        Finally
            Schliessen()
        End Try
    End Sub

    ' The shift end asks first (No: the shift goes on), then books the running stoppage with
    ' its type and reason, sets status 1 and releases the start button.
    <Fact>
    Public Sub Schicht_beenden()
        Const team As String = "Mon-11"
        Oeffnen(team)
        Try
            Schicht_starten(team)
            Programm.Antwort = "N"
            Klicken(Function() M.btnSchichtEnde)
            Assert.Contains(Programm.Meldungen, Function(t) t.Contains("Schicht wirklich abschließen?"))
            Assert.Single(Historie(team))
            Assert.True(Lesen(Function() M.btnSchichtEnde.Enabled))

            Programm.Antwort = ""
            Klicken(Function() M.btnSchichtEnde)
            Dim ende = Letzte(team)
            Assert.Equal(4, CInt(ende("Vorgang")))
            Assert.Equal("unbegründet", ende("Text").ToString())
            Assert.Equal(1, CInt(ende("Schicht")))
            Assert.Equal(1, Status(team))
            Assert.True(Lesen(Function() M.btnSchichtStart.Enabled))
            Assert.False(Lesen(Function() M.btnPause.Enabled))
            Assert.False(Lesen(Function() M.btnStorno.Enabled))
        Finally
            Schliessen()
        End Try
    End Sub

    ' With simple reason entry, the red state opens Stoergrunderfassung; the button of a team
    ' reason sets it on the monitor (type from the reason list, aktStoerung on the server), and
    ' the next row (here the shift end) carries it.
    <Fact>
    Public Sub Stoergrund_ueber_Stoergrunderfassung()
        Const team As String = "Mon-12"
        Oeffnen(team, Sub()
                          Team_aendern(team, Sub(z) z("einfacheSGEingabe") = True)
                          Dim liste As New NG_StoergrundlisteTableAdapter()
                          liste.DeleteStoergrund(team, "Werkzeugbruch")
                          liste.InsertStoergrund(2, "Werkzeugbruch", team, 0D, 1)
                      End Sub)
        Try
            Schicht_starten(team)
            Assert.True(Offen(Of Stoergrunderfassung)())
            Programm.Ausfuehren(Sub()
                                    Dim dialog = Application.OpenForms.OfType(Of Stoergrunderfassung)().First()
                                    Dim knopf = dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = "Werkzeugbruch")
                                    dialog.ActiveControl = knopf
                                    knopf.PerformClick()
                                End Sub)
            Assert.False(Offen(Of Stoergrunderfassung)())
            Assert.Equal("Werkzeugbruch", Lesen(Function() M.cbStoergrund.Text))
            Assert.Equal(1, Lesen(Function() M.cbStoertyp.SelectedIndex))
            Assert.Equal("Werkzeugbruch", New NG_EinstellungenTableAdapter().GetaktStoerung(team).ToString())

            Klicken(Function() M.btnSchichtEnde)
            Assert.Equal(2, CInt(Letzte(team)("Vorgang")))
            Assert.Equal("Werkzeugbruch", Letzte(team)("Text").ToString())
        Finally
            Schliessen()
        End Try
    End Sub

    ' New stoppage with the reason combo box: "sonstige technische Störung" sets the type technical; "neue
    ' Störung" books the running stoppage with it (Vorgang 2) and starts a new, unjustified one.
    <Fact>
    Public Sub Neue_Stoerung_bucht_den_gewaehlten_Grund()
        Const team As String = "Mon-13"
        Oeffnen(team)
        Try
            Schicht_starten(team)
            Assert.True(Lesen(Function() M.btnStoerneu.Enabled))
            Programm.Ausfuehren(Sub() M.cbStoergrund.SelectedItem = "sonstige technische Störung")
            Assert.Equal(1, Lesen(Function() M.cbStoertyp.SelectedIndex))
            Assert.Equal("sonstige technische Störung", New NG_EinstellungenTableAdapter().GetaktStoerung(team).ToString())

            Klicken(Function() M.btnStoerneu)
            Dim stoerung = Letzte(team)
            Assert.Equal(2, CInt(stoerung("Vorgang")))
            Assert.Equal("sonstige technische Störung", stoerung("Text").ToString())
            Assert.False(CBool(stoerung("produktiv")))
            Assert.Equal("unbegründet", Lesen(Function() M.cbStoergrund.Text))
            Assert.Equal(3, Lesen(Function() M.cbStoertyp.SelectedIndex))
        Finally
            Schliessen()
        End Try
    End Sub

    ' Scrap books only the difference to the scrap already booked (Vorgang 6, pieces in
    ' Stueck, also negative), books nothing for an unchanged count, refuses non-numbers, and the
    ' monitor shows the scrap after the pieces.
    <Fact>
    Public Sub Ausschuss_bucht_die_Differenz()
        Const team As String = "Mon-14"
        Oeffnen(team)
        Try
            Schicht_starten(team)
            Dim buchen = Sub(eingabe As String)
                             Programm.Ausfuehren(Sub()
                                                     M.btnStorno.PerformClick()
                                                     MyProject.Forms.Schlechtstueck_eingeben.tbStueck.Text = eingabe
                                                     MyProject.Forms.Schlechtstueck_eingeben.OK_Button.PerformClick()
                                                 End Sub)
                         End Sub
            buchen("3")
            Dim ausschuss = Letzte(team)
            Assert.Equal(6, CInt(ausschuss("Vorgang")))
            Assert.Equal(3D, CDec(ausschuss("Stueck")))
            Assert.Equal(0D, CDec(ausschuss("Dauer")))
            Assert.EndsWith(" / 3", Lesen(Function() M.lblStueck.Text))
            Assert.True(Lesen(Function() M.btnzurueck.Enabled))

            buchen("2")
            Assert.Equal(-1D, CDec(Letzte(team)("Stueck")))
            Dim zeilen = Historie(team).Length
            buchen("2")
            Assert.Equal(zeilen, Historie(team).Length)

            buchen("x")
            Assert.Contains(Programm.Meldungen, Function(t) t.Contains("Bitte nur Zahlen eingeben!"))
            Assert.Equal(zeilen, Historie(team).Length)
            Assert.True(Offen(Of Schlechtstueck_eingeben)())
        Finally
            Schliessen()
        End Try
    End Sub

    ' The workpiece list holds the team's workpieces and picks up a new one when it drops
    ' down; the chosen workpiece goes into the shift's rows (WerkstueckID).
    <Fact>
    Public Sub Werkstueck_waehlen()
        Const team As String = "Mon-15"
        Oeffnen(team, Sub()
                          Call New NG_WerkstueckdatenTableAdapter().InsertWerkstueck(team, "Mon-Teil-A", 30D, 2D)
                          Call New NG_WerkstueckdatenTaktSchnittTableAdapter().UpdateTaktSchnitt(15D, team, "Mon-Teil-A")
                      End Sub)
        Try
            Assert.Contains("Mon-Teil-A", Lesen(Function() M.cbWerkstueck.Items.Cast(Of Object).Select(Function(i) i.ToString()).ToList()))
            ' Without a cycle time per piece of its own, as the Excel import adds workpieces.
            Call New NG_WerkstueckdatenTableAdapter().InsertWerkstueck(team, "Mon-Teil-B", 30D, 2D)
            Ereignis(Function() M.cbWerkstueck, "OnDropDown", EventArgs.Empty)
            Programm.Ausfuehren(Sub() M.cbWerkstueck.SelectedItem = "Mon-Teil-B")
            Assert.Equal("Mon-Teil-B", Lesen(Function() M.cbWerkstueck.Text))

            Schicht_starten(team)
            Klicken(Function() M.btnStoerneu)
            Dim id = CInt(New NG_WerkstueckdatenTableAdapter().GetZeileWerkstueck(team, "Mon-Teil-B").Rows(0)("IDNummer"))
            Assert.Equal(id, CInt(Letzte(team)("WerkstueckID")))
        Finally
            Schliessen()
        End Try
    End Sub

    ' With a target staffing below 100 the worker count can be changed by hand (1 to 99);
    ' the start row and the next rows carry it, and the monitor shows the last count with the target.
    <Fact>
    Public Sub Mitarbeiterzahl_aendern()
        Const team As String = "Mon-16"
        Dim soll = Sub()
                       Dim adapter As New NG_EinstellungenMATableAdapter()
                       Dim tabelle = adapter.GetZeileTeam(team)
                       tabelle.Rows(0)("MASoll") = CByte(4)
                       adapter.Update(tabelle)
                   End Sub
        Oeffnen(team, soll)
        Try
            Assert.True(Lesen(Function() M.btnplus.Visible))
            Klicken(Function() M.btnplus)
            Klicken(Function() M.btnplus)
            Assert.Equal("3", Lesen(Function() M.lblMAAnz.Text))
            Schicht_starten(team)
            Assert.Equal(3, CInt(Letzte(team)("Mitarbeiter")))

            Klicken(Function() M.btnminus)
            Klicken(Function() M.btnStoerneu)
            Assert.Equal(2, CInt(Letzte(team)("Mitarbeiter")))
            For i = 1 To 3
                Klicken(Function() M.btnminus)
            Next
            Assert.Equal("1", Lesen(Function() M.lblMAAnz.Text))
        Finally
            Schliessen()
        End Try
        Oeffnen(team, soll)
        Try
            Assert.Equal("1/4", Lesen(Function() M.lblMAAnz.Text))
        Finally
            Schliessen()
        End Try
    End Sub

End Class
