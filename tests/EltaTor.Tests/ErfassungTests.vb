' Recording during a shift: cycles from the signal input, plan-time
' cycles, employees, live display and lamps, stoppage follow-up, weighing, notes and messages.
' Each test sets up its own team for this PC, opens the monitor as the program does and closes it
' again, ending the shift it started.
Imports System.IO
Imports EltaTor.My
Imports EltaTor.My.Resources
Imports EltaTor.Tuning_DatenbankDataSetTableAdapters
Imports Xunit

<Collection("Programm")>
Public Class ErfassungTests

    Private Shared ReadOnly Historie As New NG_HistorieTableAdapter()

    ' Creates the team of this PC (optionally more data before the monitor reads it), releases its
    ' key and opens the monitor; returns the team's ID.
    Private Shared Function Monitor_oeffnen(team As String, Optional signaleingang As Boolean = False, Optional maschine As Boolean = False, Optional taktSignal As Boolean = False, Optional vorher As Action = Nothing) As Integer
        Dim key As String = ("K-" & team).PadRight(19, "-"c).Substring(0, 19)
        Dim id As Integer = Daten.Team_anlegen(team, key, signaleingang, maschine, taktSignal)
        If vorher IsNot Nothing Then vorher()
        Programm.Ausfuehren(Sub()
                                Daten.Schluessel_freigeben(key)
                                MyProject.Forms.NGMain.Show()
                                MyProject.Forms.Monitor.Show()
                            End Sub)
        Return id
    End Function

    ' A new shift through Schichtauswahl, as the operator starts it.
    Private Shared Sub Schicht_starten(schicht As Integer)
        Programm.Ausfuehren(Sub()
                                MyProject.Forms.Monitor.btnSchichtStart.PerformClick()
                                MyProject.Forms.Schichtauswahl.nudneueSchicht.Value = schicht
                                MyProject.Forms.Schichtauswahl.btnSchichtStart.PerformClick()
                            End Sub)
    End Sub

    Private Shared Sub Schicht_beenden()
        Programm.Antwort = ""
        Programm.Ausfuehren(Sub() MyProject.Forms.Monitor.btnSchichtEnde.PerformClick())
    End Sub

    ' Ends a running shift (answering "Ja") and closes the monitor and the forms it opened.
    Private Shared Sub Monitor_schliessen()
        Programm.Antwort = ""
        Programm.Ausfuehren(Sub()
                                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                    If TypeOf f Is Monitor AndAlso CType(f, Monitor).btnSchichtEnde.Enabled Then CType(f, Monitor).btnSchichtEnde.PerformClick()
                                    If f IsNot MyProject.Forms.NGMain Then f.Close()
                                Next
                            End Sub)
    End Sub

    Private Shared Function Lesen(Of T)(wert As Func(Of T)) As T
        Dim ergebnis As T = Nothing
        Programm.Ausfuehren(Sub() ergebnis = wert())
        Return ergebnis
    End Function

    ' A workpiece as Werkstueckverwaltung saves it, with its seconds per piece.
    Private Shared Sub Werkstueck_anlegen(team As String, name As String, taktzeit As Decimal, stueck As Decimal)
        Call New NG_WerkstueckdatenTableAdapter().InsertWerkstueck(team, name, taktzeit, stueck)
        Call New NG_WerkstueckdatenTaktSchnittTableAdapter().UpdateTaktSchnitt(taktzeit / stueck, team, name)
    End Sub

    ' Lines for the inputs of the I/O module stand-in, all taken in by the same poll (written on
    ' the UI thread, between two polls of the program).
    Private Shared Sub Eingang(ParamArray zeilen() As String)
        Programm.Ausfuehren(Sub()
                                Directory.CreateDirectory(Programm.DELibOrdner)
                                File.AppendAllText(Path.Combine(Programm.DELibOrdner, "eingang.txt"), String.Join(Environment.NewLine, zeilen) & Environment.NewLine)
                            End Sub)
    End Sub

    ' Pulses on an input channel.
    Private Shared Sub Impulse(kanal As Integer, anzahl As Integer)
        Eingang(kanal & " " & anzahl)
    End Sub

    ' The outputs 0..7 of the module: lamps 0 grey, 1 blue, 2 green, 3 red; 7 press release.
    Private Shared Function Ausgaenge() As String
        Return Lesen(Function() File.ReadAllText(Path.Combine(Programm.DELibOrdner, "ausgang.txt")).Trim())
    End Function

    ' The history rows of the team's shift of today, oldest first.
    Private Shared Function Zeilen(team As String, schicht As Integer) As DataRow()
        Return Historie.Get_IST_Verlauf(schicht, Date.Today, team).Select("", "IDNummer")
    End Function

    Private Shared Function Warten_bis(bedingung As Func(Of Boolean), Optional sekunden As Integer = 10) As Boolean
        Dim ende As DateTime = DateTime.Now.AddSeconds(sekunden)
        Do Until bedingung()
            If DateTime.Now > ende Then Return False
            Programm.Warten(200)
        Loop
        Return True
    End Function

    ' Signal input and lamps: in mode 1 the first pulse burst on channel 0 closes the stoppage since the start,
    ' the next books a cycle with the workpiece's pieces per pulse, a pulse on channel 1 books scrap
    ' (and, by Takt_von_Schlechtteil, a cycle). The lamps go red, green and grey at the end; the chart
    ' shows the pieces and after the shift NG % is productive time over counted time of the history.
    <Fact>
    Public Sub Signaleingang_bucht_Takte_und_Ausschuss_mit_Lampen_und_Anzeige()
        Const team As String = "Erfassung Signal"
        Monitor_oeffnen(team, signaleingang:=True, maschine:=True, taktSignal:=True, vorher:=Sub() Werkstueck_anlegen(team, "Deckel", 60D, 2D))
        Try
            Programm.Ausfuehren(Sub() MyProject.Forms.Monitor.cbWerkstueck.SelectedItem = "Deckel")
            Schicht_starten(1)
            Assert.Empty(Programm.Meldungen)
            Assert.Equal("00010000", Ausgaenge())

            Impulse(0, 1)
            Assert.True(Warten_bis(Function() Zeilen(team, 1).Length = 2), "erste Impulse nicht gebucht")
            Dim stoerung As DataRow = Zeilen(team, 1)(1)
            Assert.Equal({4, 0}, {CInt(stoerung("Vorgang")), CInt(stoerung("Stueck"))})
            Assert.Equal("00100000", Ausgaenge())

            Programm.Warten(2000)
            Impulse(0, 3)
            Assert.True(Warten_bis(Function() Zeilen(team, 1).Length = 3), "Takt nicht gebucht")
            Dim takt As DataRow = Zeilen(team, 1)(2)
            Assert.True(CBool(takt("produktiv")))
            Assert.Equal(6D, CDec(takt("Stueck")))
            Programm.Warten(3500)
            Dim ist = Lesen(Function() MyProject.Forms.Monitor.chMonitor.Series("ISTprodZeit").Points.Select(Function(p) p.YValues(0)).ToArray())
            Assert.Equal(6.0, ist.Last(), 3)
            Assert.Equal(ist.Length, Lesen(Function() MyProject.Forms.Monitor.chMonitor.Series("SOLLprodZeit").Points.Count))

            Impulse(1, 2)
            Assert.True(Warten_bis(Function() Zeilen(team, 1).Length = 5), "Ausschuss nicht gebucht")
            Dim letzte = Zeilen(team, 1).Skip(3).Select(Function(z) {CInt(z("Vorgang")), CInt(z("Stueck"))}).ToArray()
            Assert.Equal({6, 2}, letzte(0))
            Assert.Equal({0, 4}, letzte(1))

            ' Scrap read in the same poll as a good cycle is booked too.
            Programm.Warten(2000)
            Eingang("0 1", "1 1")
            Assert.True(Warten_bis(Function() Zeilen(team, 1).Length = 7), "Ausschuss neben dem Takt nicht gebucht")
            Dim neben = Zeilen(team, 1).Skip(5).Select(Function(z) {CInt(z("Vorgang")), CInt(z("Stueck"))}).ToArray()
            Assert.Equal({6, 1}, neben(0))
            Assert.Equal({0, 2}, neben(1))

            Schicht_beenden()
            Assert.Equal("10000000", Ausgaenge())
            Dim alle = Zeilen(team, 1)
            Dim gezaehlt As Decimal = alle.Where(Function(z) CInt(z("Vorgang")) <> 5).Sum(Function(z) CDec(z("Dauer")))
            Dim produktiv As Decimal = alle.Where(Function(z) CBool(z("produktiv"))).Sum(Function(z) CDec(z("Dauer")))
            Assert.Equal(Math.Round(produktiv / gezaehlt * 100, 2).ToString() & " %", Lesen(Function() MyProject.Forms.Monitor.lblNGIST.Text))
        Finally
            Monitor_schliessen()
        End Try
    End Sub

    ' Mode 2, a machine with a lasting signal: each productive phase is booked when the signal
    ' drops, with its pieces prorated by its time (running metres), and the chart shows the pieces
    ' the history holds.
    <Fact>
    Public Sub Dauersignal_bucht_jede_Phase_mit_ihren_Stueck()
        Const team As String = "Erfassung Dauersignal"
        Monitor_oeffnen(team, signaleingang:=True, maschine:=True, vorher:=Sub() Werkstueck_anlegen(team, "Band", 60D, 1D))
        Try
            Programm.Ausfuehren(Sub() MyProject.Forms.Monitor.cbWerkstueck.SelectedItem = "Band")
            Schicht_starten(1)
            For phase As Integer = 1 To 2
                Dim zeilenVorher As Integer = Zeilen(team, 1).Length
                Eingang("pegel 0 1")
                Assert.True(Warten_bis(Function() Zeilen(team, 1).Length = zeilenVorher + 1), "Signal nicht gebucht")
                Programm.Warten(4000)
                Eingang("pegel 0 0")
                Assert.True(Warten_bis(Function() Zeilen(team, 1).Length = zeilenVorher + 2), "Phase nicht gebucht")
            Next
            Dim phasen = Zeilen(team, 1).Where(Function(z) CBool(z("produktiv"))).ToArray()
            Assert.Equal(2, phasen.Length)
            Assert.All(phasen, Sub(z) Assert.InRange(CDec(z("Stueck")), CDec(z("Dauer")) / 60 - 0.01D, CDec(z("Dauer")) / 60 + 0.01D))
            Programm.Warten(3500)
            Dim ist = Lesen(Function() MyProject.Forms.Monitor.chMonitor.Series("ISTprodZeit").Points.Last().YValues(0))
            Assert.Equal(phasen.Sum(Function(z) CDbl(z("Stueck"))), ist, 3)
        Finally
            Monitor_schliessen()
        End Try
    End Sub

    ' Signal input rules: with Takte_auslassen 1 only every second qualifying signal is booked; with
    ' mindest_Taktzeit a signal sooner than that after the last cycle counts as none.
    <Fact>
    Public Sub Takte_auslassen_und_mindest_Taktzeit_lassen_Signale_aus()
        Const team As String = "Erfassung Regeln"
        Dim einstellungen As MySettings = MySettings.Default
        Dim auslassen As Integer = einstellungen.Takte_auslassen
        Dim mindestens As Integer = einstellungen.mindest_Taktzeit
        Monitor_oeffnen(team, signaleingang:=True, maschine:=True, taktSignal:=True)
        Try
            einstellungen("Takte_auslassen") = 1
            Schicht_starten(1)
            For i As Integer = 1 To 3
                Impulse(0, 1)
                Programm.Warten(2500)
            Next
            Assert.Equal({10, 4, 0}, Zeilen(team, 1).Select(Function(z) CInt(z("Vorgang"))).ToArray())

            einstellungen("Takte_auslassen") = 0
            einstellungen("mindest_Taktzeit") = 600000
            Impulse(0, 1)
            Programm.Warten(2500)
            Assert.Equal(3, Zeilen(team, 1).Length)
        Finally
            einstellungen("Takte_auslassen") = auslassen
            einstellungen("mindest_Taktzeit") = mindestens
            Monitor_schliessen()
        End Try
    End Sub

    ' In a plan-time mode the file <Pfad_Zeituebergabe>\<Team>.txt "time;pieces" is read and
    ' removed and closes the stoppage since the start; the expired countdown books the productive
    ' interval with the pieces, and the wait for the next signal (here from NG_Zeitübergabe) is
    ' booked as stoppage.
    <Fact>
    Public Sub Planzeit_aus_Datei_und_Datenbank_mit_Countdown()
        Const team As String = "Erfassung Planzeit"
        Dim pfadAlt As String = MySettings.Default.Pfad_Zeituebergabe
        Dim datei As String = Planzeit_Datei(team)
        Monitor_oeffnen(team, maschine:=True)
        Try
            Schicht_starten(1)
            Programm.Ausfuehren(Sub() File.WriteAllText(datei, "2;3"))
            Assert.True(Warten_bis(Function() Zeilen(team, 1).Length = 2), "Planzeit-Datei nicht gebucht")
            Assert.False(File.Exists(datei))
            Assert.Equal({4, 0}, {CInt(Zeilen(team, 1)(1)("Vorgang")), CInt(Zeilen(team, 1)(1)("Stueck"))})

            Assert.True(Warten_bis(Function() Zeilen(team, 1).Length = 3), "abgelaufener Countdown nicht gebucht")
            Dim takt As DataRow = Zeilen(team, 1)(2)
            Assert.True(CBool(takt("produktiv")))
            Assert.Equal(3D, CDec(takt("Stueck")))
            Assert.InRange(CDec(takt("Dauer")), 1.5D, 4D)

            Programm.Warten(1000)
            ' A file whose time is not a number does not hold up the signals from the database.
            Programm.Ausfuehren(Sub() File.WriteAllText(datei, "x"))
            Dim uebergabe As New NG_ZeitübergabeTableAdapter()
            Dim signale = uebergabe.GetData()
            signale.AddNG_ZeitübergabeRow(team, 2D, 4D, Nothing)
            uebergabe.Update(signale)
            Assert.True(Warten_bis(Function() Zeilen(team, 1).Length = 4), "Planzeit aus der Datenbank nicht gebucht")
            Dim warten As DataRow = Zeilen(team, 1)(3)
            Assert.False(CBool(warten("produktiv")))
            Assert.Equal(4, CInt(warten("Vorgang")))
            Assert.Equal(0, uebergabe.GetPlanzeiten(team).Rows.Count)
            Assert.False(File.Exists(datei))
            Assert.True(Warten_bis(Function() Zeilen(team, 1).Length = 5), "zweiter Countdown nicht gebucht")
            Assert.Equal(4D, CDec(Zeilen(team, 1)(4)("Stueck")))
        Finally
            MySettings.Default("Pfad_Zeituebergabe") = pfadAlt
            Monitor_schliessen()
        End Try
    End Sub

    ' Closing in mode 6 (plan times without signal input): closing the program during a plan share books
    ' the time since the last plan signal as a stop without pieces, as the shift end does.
    <Fact>
    Public Sub Beenden_im_Planzeitmodus_bucht_Stillstand()
        Const team As String = "Erfassung Modus 6"
        Dim liste As New NG_MitarbeiterlisteTableAdapter()
        liste.Insert("Erfassung Berta", team)
        Dim berta As Integer = CInt(liste.GetData().Select("MAName = 'Erfassung Berta'")(0)("IDNummer"))
        Monitor_oeffnen(team)
        Try
            Schicht_starten(1)
            Dim uebergabe As New NG_ZeitübergabeTableAdapter()
            Dim signale = uebergabe.GetData()
            signale.AddNG_ZeitübergabeRow(team, 30D, 2D, Nothing)
            uebergabe.Update(signale)
            Assert.True(Warten_bis(Function() Zeilen(team, 1).Length >= 2), "Planzeit nicht gebucht")
            Dim vorher As Integer = Zeilen(team, 1).Length
            Programm.Antwort = ""
            Programm.Ausfuehren(Sub() MyProject.Forms.Monitor.Close())
            Dim ende As DataRow = Zeilen(team, 1).Last()
            Assert.Equal(vorher + 1, Zeilen(team, 1).Length)
            Assert.False(CBool(ende("produktiv")))
            Assert.Equal(0D, CDec(ende("Stueck")))
        Finally
            Monitor_schliessen()
            liste.DeleteMA(berta)
        End Try
    End Sub

    ' Points Pfad_Zeituebergabe to a folder of this test run and returns the team's plan-time file
    ' there, named as the program names it.
    Private Shared Function Planzeit_Datei(team As String) As String
        Dim ordner As String = Path.Combine(Path.GetDirectoryName(Programm.DELibOrdner), "Schnittstelle")
        Directory.CreateDirectory(ordner)
        MySettings.Default("Pfad_Zeituebergabe") = ordner
        Return ordner & "\" & team & ".txt"
    End Function

    ' In mode 4 the shift needs an assigned employee; the overview assigns free employees to the
    ' team and releases them, but not the last one while the shift runs.
    <Fact>
    Public Sub Mitarbeiter_zuweisen_und_freigeben()
        Const team As String = "Erfassung MA"
        Dim liste As New NG_MitarbeiterlisteTableAdapter()
        liste.Insert("Erfassung Anna", "frei")
        Dim anna As Integer = CInt(liste.GetData().Select("MAName = 'Erfassung Anna'")(0)("IDNummer"))
        Dim teamVon = Function() liste.GetData().Select("IDNummer = " & anna)(0)("aktuellesTeam").ToString()
        ' Clicks the employee's button in the overview (a click gives the button the focus).
        Dim klicken = Sub()
                          Dim f = MyProject.Forms.Mitarbeiter_Uebersicht
                          Dim knopf = f.plMAUebersicht.Controls(anna.ToString())
                          f.ActiveControl = knopf
                          CType(knopf, Button).PerformClick()
                      End Sub
        Monitor_oeffnen(team, signaleingang:=True)
        Try
            Schicht_starten(1)
            Assert.Contains(Programm.Meldungen, Function(m) m.Contains("mindestens einen Mitarbeiter"))
            Assert.True(Lesen(Function() MyProject.Forms.Monitor.btnSchichtStart.Enabled))

            ' A team without a scale keeps the monitor's button to the overview.
            Programm.Ausfuehren(Sub()
                                    MyProject.Forms.Monitor.btnMAuebersicht.PerformClick()
                                    MyProject.Forms.Mitarbeiter_Uebersicht.rbfreie.Checked = True
                                    klicken()
                                End Sub)
            Assert.Equal(team, teamVon())

            Schicht_starten(1)
            Assert.Empty(Programm.Meldungen)
            Programm.Ausfuehren(Sub()
                                    MyProject.Forms.Mitarbeiter_Uebersicht.rballe.Checked = True
                                    klicken()
                                End Sub)
            Assert.Contains(Programm.Meldungen, Function(m) m.Contains("mindestens ein Mitarbeiter angemeldet sein"))
            Assert.Equal(team, teamVon())

            Schicht_beenden()
            Programm.Ausfuehren(klicken)
            Assert.Equal("frei", teamVon())
        Finally
            Monitor_schliessen()
            liste.DeleteMA(anna)
        End Try
    End Sub

    ' The stoppage overview of the running shift lists the stoppages longer than LFZeit; on
    ' closing, a chosen reason is saved with its type, and "keine Produktion" removes the stoppage
    ' from the evaluation (produktiv).
    <Fact>
    Public Sub Stoerungen_nachbearbeiten_speichert_beim_Schliessen()
        Const team As String = "Erfassung Nacharbeit"
        Dim id As Integer = Monitor_oeffnen(team, maschine:=True)
        Try
            Schicht_starten(1)
            Historie.InsertStatus(id, False, 4, 120D, ProjektStrings.unbegruendetStr, 1, 1, 0, 3, 0D, 0)
            Historie.InsertStatus(id, False, 4, 20D, ProjektStrings.unbegruendetStr, 1, 1, 0, 3, 0D, 0)
            Historie.InsertStatus(id, False, 4, 90D, ProjektStrings.unbegruendetStr, 1, 1, 0, 3, 0D, 0)
            Dim ids = Zeilen(team, 1).Skip(1).Select(Function(z) CInt(z("IDNummer"))).ToArray()
            Programm.Ausfuehren(Sub()
                                    MyProject.Forms.Monitor.btnStoeruebersicht.PerformClick()
                                    Dim f = MyProject.Forms.Uebersicht_Stoerungen
                                    Assert.Null(f.plStoerungen.Controls(ids(1) & "cbtext"))
                                    Dim grund = CType(f.plStoerungen.Controls(ids(0) & "cbtext"), ComboBox)
                                    f.ActiveControl = grund
                                    grund.SelectedItem = ProjektStrings.sonsttechnischeStoerStr
                                    Dim art = CType(f.plStoerungen.Controls(ids(2) & "cbvorgang"), ComboBox)
                                    f.ActiveControl = art
                                    art.SelectedItem = ProjektStrings.keineProdStr
                                    f.btnzurueck.PerformClick()
                                End Sub)
            Assert.Empty(Programm.Meldungen)
            Dim stand = Zeilen(team, 1)
            Dim begruendet = stand.First(Function(z) CInt(z("IDNummer")) = ids(0))
            Assert.Equal({"2", ProjektStrings.sonsttechnischeStoerStr}, {begruendet("Vorgang").ToString(), begruendet("Text").ToString()})
            Assert.True(CBool(stand.First(Function(z) CInt(z("IDNummer")) = ids(2))("produktiv")))
        Finally
            Programm.Ausfuehren(Sub() MyProject.Forms.Schichtbearbeiten = Nothing)
            Monitor_schliessen()
        End Try
    End Sub

    ' The team's monitor in scale mode: workpiece "Rad" (2 parts, 50 +- 1) and a scale row for
    ' 127.0.0.1:port; closing removes the scale row again.
    Private Shared Sub Waage_Monitor_oeffnen(team As String, port As Integer)
        Monitor_oeffnen(team, maschine:=True, vorher:=Sub()
                                                          Werkstueck_anlegen(team, "Rad", 60D, 2D)
                                                          Call New Werkstueck_GewichtTableAdapter().UpdateEinstWaage(50D, 1D, "Rad", team)
                                                          Dim waagen = New Waage_EinstellungenTableAdapter().GetData()
                                                          waagen.AddWaage_EinstellungenRow(team, "127.0.0.1", port)
                                                          Call New Waage_EinstellungenTableAdapter().Update(waagen)
                                                      End Sub)
    End Sub

    Private Shared Sub Waage_Monitor_schliessen(team As String)
        Monitor_schliessen()
        Dim einstellungen As New Waage_EinstellungenTableAdapter()
        Dim rest = einstellungen.GetData()
        For Each zeile As DataRow In rest.Select("TeamName = '" & team & "'")
            zeile.Delete()
        Next
        einstellungen.Update(rest)
    End Sub

    ' In scale mode the press signal (channel 7) starts weighing; a weight outside the
    ' tolerance opens the red WaageWarnung and is stored, weights within it are counted and the
    ' press is released (output 7) once the workpiece's number of parts was weighed and taken off.
    <Fact>
    Public Sub Wiegen_zaehlt_Teile_und_gibt_die_Presse_frei()
        Const team As String = "Erfassung Waage"
        Dim gewicht As String = Path.Combine(Path.GetDirectoryName(Programm.DELibOrdner), "waage.txt")
        Dim frei As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        frei.Start()
        Dim port As Integer = CType(frei.LocalEndpoint, Net.IPEndPoint).Port
        frei.Stop()
        Dim start As New ProcessStartInfo("mono", """" & Path.Combine(Programm.Ordner, "..", "WaageStub.exe") & """ " & port & " """ & gewicht & """")
        start.UseShellExecute = False
        start.RedirectStandardOutput = True
        Dim waage As Process = Process.Start(start)
        waage.StandardOutput.ReadLine()
        Dim wiegen = Sub(wert As String)
                         File.WriteAllText(gewicht, wert)
                         Programm.Warten(300)
                     End Sub
        Dim gespeichert = Function() New Waage_HistorieTableAdapter().GetData().Select("TeamName = '" & team & "'", "IDNummer").Select(Function(z) CDec(z("GewichtIST"))).ToArray()
        Waage_Monitor_oeffnen(team, port)
        Try
            Programm.Ausfuehren(Sub() MyProject.Forms.Monitor.cbWerkstueck.SelectedItem = "Rad")
            Schicht_starten(1)
            Assert.Equal("0", Ausgaenge().Substring(7))

            wiegen("45.000;0")
            Impulse(7, 1)
            Assert.True(Warten_bis(Function() Lesen(Function() MyProject.Forms.WaageWarnung.Visible)), "keine Warnung")
            Assert.Equal(Color.Crimson, Lesen(Function() MyProject.Forms.WaageWarnung.BackColor))
            Assert.Equal({45D}, gespeichert())

            wiegen("50.200;0")
            Programm.Ausfuehren(Sub() MyProject.Forms.WaageWarnung.btnOK.PerformClick())
            Assert.True(Warten_bis(Function() gespeichert().Length = 2), "Gewicht in Toleranz nicht gespeichert")
            wiegen("0;1")
            Programm.Warten(1000)
            Assert.Equal("0", Ausgaenge().Substring(7))

            wiegen("50.100;0")
            Impulse(7, 1)
            Assert.True(Warten_bis(Function() gespeichert().Length = 3), "zweites Teil nicht gewogen")
            wiegen("0;1")
            Assert.True(Warten_bis(Function() Ausgaenge().Substring(7) = "1"), "Presse nicht freigegeben")
            Assert.Equal({45D, 50.2D, 50.1D}, gespeichert())
        Finally
            Waage_Monitor_schliessen(team)
            If Not waage.HasExited Then waage.Kill()
        End Try
    End Sub

    ' Weighing error path: a scale that takes the request but never answers ends the read after its
    ' timeout, and the program reports it in Info_Waage.
    <Fact>
    Public Sub Waage_ohne_Antwort_meldet_Info_Waage()
        Const team As String = "Erfassung Waage stumm"
        Dim stumm As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        stumm.Start()
        Dim port As Integer = CType(stumm.LocalEndpoint, Net.IPEndPoint).Port
        Waage_Monitor_oeffnen(team, port)
        Try
            Programm.Ausfuehren(Sub() MyProject.Forms.Monitor.cbWerkstueck.SelectedItem = "Rad")
            Schicht_starten(1)
            Impulse(7, 1)
            Assert.True(Warten_bis(Function() Lesen(Function() Application.OpenForms.OfType(Of Info_Waage)().Any()), 20), "keine Info")
            Assert.Equal("Daten können von der Waage nicht empfangen werden!", Lesen(Function() MyProject.Forms.Info_Waage.lblInfo.Text))
        Finally
            Waage_Monitor_schliessen(team)
            stumm.Stop()
        End Try
    End Sub

    ' Writes a note through the monitor's note button: 0 plain, 1 for the next shift, 2 push.
    Private Shared Sub Notiz_schreiben(text As String, art As Integer)
        Programm.Ausfuehren(Sub()
                                MyProject.Forms.Monitor.btnBemerkung.PerformClick()
                                Dim f = MyProject.Forms.Bemerkung
                                f.rtbSchreiben.Text = text
                                f.chbSchichtwechsel.Checked = (art = 1)
                                f.chbPush.Checked = (art = 2)
                                f.btnspeichern.PerformClick()
                            End Sub)
    End Sub

    ' Notes are stored plain, for the next shift or as push (Status 0, 1, 2); the search finds
    ' a plain note by a word of it, and a single hit is edited and saved.
    <Fact>
    Public Sub Notizen_schreiben_suchen_und_aendern()
        Const team As String = "Erfassung Notiz"
        Dim id As Integer = Monitor_oeffnen(team, maschine:=True)
        Dim tagebuch As New NG_TagebuchTableAdapter()
        Try
            Notiz_schreiben("Erfassung: Öl nachfüllen", 0)
            Notiz_schreiben("Erfassung: an die nächste Schicht", 1)
            Notiz_schreiben("Erfassung: an alle", 2)
            Dim notizen = tagebuch.GetData().Select("TeamID = " & id, "IDNummer")
            Assert.Equal({0, 1, 2}, notizen.Select(Function(z) CInt(z("Status"))).ToArray())

            Dim gefunden As String = ""
            Programm.Ausfuehren(Sub()
                                    MyProject.Forms.Monitor.btnBemerkung.PerformClick()
                                    Dim f = MyProject.Forms.Bemerkung
                                    f.tbTextsuche.Text = "Öl"
                                    f.btnTextSuche.PerformClick()
                                    gefunden = f.rbTextlesen.Text
                                    f.btnupdate.PerformClick()
                                    f.rbTextlesen.Text = "Erfassung: Öl ist nachgefüllt"
                                    f.btnupdate.PerformClick()
                                    f.btnabbrechen.PerformClick()
                                End Sub)
            Assert.Contains("Erfassung: Öl nachfüllen", gefunden)
            Assert.DoesNotContain("an alle", gefunden)
            Assert.Contains(Programm.Meldungen, Function(m) m.Contains("Änderung gespeichert!"))
            Assert.Equal("Erfassung: Öl ist nachgefüllt", tagebuch.GetData().Select("IDNummer = " & notizen(0)("IDNummer").ToString())(0)("Text").ToString())
        Finally
            Monitor_schliessen()
        End Try
    End Sub

    ' A note for the next shift is shown by Nachricht_lesen when the next shift starts, and the
    ' note search then lists it as read.
    <Fact>
    Public Sub Nachricht_an_die_naechste_Schicht_erscheint_beim_Schichtstart()
        Const team As String = "Erfassung Nachricht"
        Monitor_oeffnen(team, maschine:=True)
        Try
            Notiz_schreiben("Erfassung: Werkzeug 4 stumpf", 1)
            Schicht_starten(1)
            Assert.True(Lesen(Function() MyProject.Forms.Nachricht_lesen.Visible), "keine Nachricht beim Schichtstart")
            Assert.Contains("Erfassung: Werkzeug 4 stumpf", Lesen(Function() MyProject.Forms.Nachricht_lesen.rtbNachricht.Text))
            Programm.Ausfuehren(Sub() MyProject.Forms.Nachricht_lesen.btnschliessen.PerformClick())

            Dim gelesen As String = ""
            Programm.Ausfuehren(Sub()
                                    MyProject.Forms.Monitor.btnBemerkung.PerformClick()
                                    Dim f = MyProject.Forms.Bemerkung
                                    f.cbgesendeteanzeigen.Checked = True
                                    f.btnTextSuche.PerformClick()
                                    gelesen = f.rbTextlesen.Text
                                    f.btnabbrechen.PerformClick()
                                End Sub)
            Assert.Matches("gelesen!\s+Erfassung: Werkzeug 4 stumpf", gelesen)
        Finally
            Monitor_schliessen()
        End Try
    End Sub

End Class
