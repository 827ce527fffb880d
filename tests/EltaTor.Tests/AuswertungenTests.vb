' Tests of the evaluation form Auswertungen, opened from the cockpit as the program
' does. Each test writes its own team with known archived history rows and evaluates them.
Imports System.IO
Imports EltaTor.My
Imports EltaTor.My.Resources
Imports EltaTor.Tuning_DatenbankDataSetTableAdapters
Imports Xunit

<Collection("Programm")>
Public Class AuswertungenTests

    Private Shared ReadOnly Tag As New Date(2025, 3, 10)

    ' A team on its own PC name (so that the team of this PC stays as it is), active (KEY code set).
    Private Shared Function Team(Optional gruppe As String = "keine Gruppe") As KeyValuePair(Of String, Integer)
        Dim name As String = "AW-" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim id As Integer = Daten.Team_anlegen(name, "AW-KEY", pcName:="PC-" & name)
        ' The target head-count, as the team editor saves it (Einstellungen.vb:253-256).
        Dim ma As New NG_EinstellungenMATableAdapter()
        Dim tabelleMA = ma.GetZeileTeam(name)
        tabelleMA.Rows(0)("MASoll") = 100
        ma.Update(tabelleMA)
        If gruppe <> "keine Gruppe" Then
            Dim adapter As New NG_EinstellungenTableAdapter()
            Dim tabelle = adapter.GetData()
            tabelle.Select("IDNummer = " & id)(0)("Gruppe1") = gruppe
            adapter.Update(tabelle)
        End If
        Return New KeyValuePair(Of String, Integer)(name, id)
    End Function

    Private Shared Sub Zeile(id As Integer, datum As Date, zeit As String, vorgang As Byte, dauer As Decimal, text As String, Optional stueck As Decimal = 0, Optional mitarbeiter As Byte = 1, Optional schicht As Byte = 1, Optional werkstueckID As Integer = 0)
        Call New NG_Historie_ALTTableAdapter().InsertDaten(datum, zeit, id, vorgang = 0, vorgang, dauer, text, schicht, mitarbeiter, 0, 4, stueck, werkstueckID)
    End Sub

    ' One shift with every kind of row: 4 cycles of 600 s with 10 pieces each, 300 s organisational,
    ' 600 s technical, 900 s planned set-up (allowance 10 min, so 300 s NOK), 120 s + 20 s
    ' unjustified (the 20 s are below LFZeit 30 s), a 1800 s break and 2 scrap pieces; 2 workers.
    ' Sums: EZ 4340 - (900 - 300) = 3740 s, PZ 2400 s, NG = 2400 / 3740 = 64,17 %.
    Private Shared Sub Schicht_schreiben(t As KeyValuePair(Of String, Integer))
        Const mitarbeiter As Byte = 2
        Call New NG_StoergrundlisteTableAdapter().InsertStoergrund(3, "Rüsten", t.Key, 10D, 1)
        Dim id As Integer = t.Value
        Zeile(id, Tag, "06:00:00", 10, 0D, " ", mitarbeiter:=mitarbeiter)
        Zeile(id, Tag, "06:10:00", 0, 600D, " ", 10D, mitarbeiter)
        Zeile(id, Tag, "06:15:00", 1, 300D, "Material fehlt", mitarbeiter:=mitarbeiter)
        Zeile(id, Tag, "06:25:00", 0, 600D, " ", 10D, mitarbeiter)
        Zeile(id, Tag, "06:35:00", 2, 600D, "Motor", mitarbeiter:=mitarbeiter)
        Zeile(id, Tag, "06:45:00", 0, 600D, " ", 10D, mitarbeiter)
        Zeile(id, Tag, "07:00:00", 3, 900D, "Rüsten", mitarbeiter:=mitarbeiter)
        Zeile(id, Tag, "07:02:00", 4, 120D, "Störung", mitarbeiter:=mitarbeiter)
        Zeile(id, Tag, "07:12:00", 0, 600D, " ", 10D, mitarbeiter)
        Zeile(id, Tag, "07:12:20", 4, 20D, "Störung", mitarbeiter:=mitarbeiter)
        Zeile(id, Tag, "07:42:20", 5, 1800D, "Pause", mitarbeiter:=mitarbeiter)
        Zeile(id, Tag, "07:42:21", 6, 0D, "", 2D, mitarbeiter)
    End Sub

    ' The user admin opens the cockpit and from there the evaluation, as after the login; the
    ' previous login is restored on closing.
    Private Shared Anmeldung As Tuple(Of String, String, Boolean)

    Private Shared Function Oeffnen() As Auswertungen
        Dim f As Auswertungen = Nothing
        Programm.Ausfuehren(Sub()
                                Anmeldung = Tuple.Create(MyProject.Forms.NGMain.Benutzer, MyProject.Forms.NGMain.Rechte, MyProject.Forms.NGMain.BereichGruppe)
                                MyProject.Forms.NGMain.Benutzer = "admin"
                                MyProject.Forms.NGMain.Rechte = "AdminRecht"
                                MyProject.Forms.NGMain.BereichGruppe = False
                                If Not MyProject.Forms.NGMain.Visible Then MyProject.Forms.NGMain.Show()
                                MyProject.Forms.AuswertungenUebersicht.Show()
                                MyProject.Forms.AuswertungenUebersicht.btnAuswertungen.PerformClick()
                                f = MyProject.Forms.Auswertungen
                            End Sub)
        Assert.True(f.Visible)
        Return f
    End Function

    ' Closing the evaluation brings the cockpit back, which is closed as well; hidden instances
    ' the evaluation made (its settings form) are disposed, so that nothing of it stays behind.
    Private Shared Sub Schliessen(f As Auswertungen)
        Programm.Ausfuehren(Sub()
                                If Not f.IsDisposed Then f.btnschließen.PerformClick()
                                For Each c In System.Windows.Forms.Application.OpenForms.OfType(Of AuswertungenUebersicht)().ToList()
                                    c.btnzurueck.PerformClick()
                                Next
                                MyProject.Forms.AnzeigenEinstellungen = Nothing
                                MyProject.Forms.Auswertungen = Nothing
                                MyProject.Forms.AuswertungenUebersicht = Nothing
                                MyProject.Forms.NGMain.Benutzer = Anmeldung.Item1
                                MyProject.Forms.NGMain.Rechte = Anmeldung.Item2
                                MyProject.Forms.NGMain.BereichGruppe = Anmeldung.Item3
                            End Sub)
    End Sub

    ' Chooses team (or group), day range and shifts, then presses "aktualisieren".
    Private Shared Sub Auswerten(f As Auswertungen, teamName As String, Optional bis As Date = Nothing, Optional gruppe As String = "", Optional vorbereiten As Action = Nothing)
        Programm.Ausfuehren(Sub()
                                f.cbGruppe.SelectedItem = gruppe
                                If gruppe = "" Then f.cbTeam.SelectedItem = teamName
                                f.dtpvon.Value = Tag
                                f.dtpbis.Value = If(bis = Nothing, Tag, bis)
                                f.nudvonSchicht.Value = 1
                                f.nudbisSchicht.Value = 1
                                If vorbereiten IsNot Nothing Then vorbereiten()
                                f.btnaktualisieren.PerformClick()
                            End Sub)
    End Sub

    ' The key-figure table: caption (the check box text of AnzeigenEinstellungen) -> shown value.
    Private Shared Function Kennzahlen(f As Auswertungen) As Dictionary(Of String, String)
        Dim werte As New Dictionary(Of String, String)
        Programm.Ausfuehren(Sub()
                                For i As Integer = 0 To f.plAuswertung.Controls.OfType(Of TextBox).Count - 1
                                    werte(f.plAuswertung.Controls("ListeName" & i).Text) = f.plAuswertung.Controls("ListeWert" & i).Text
                                Next
                            End Sub)
        Return werte
    End Function

    Private Shared Function Titel(kennzahl As String) As String
        Dim text As String = ""
        Programm.Ausfuehren(Sub() text = MyProject.Forms.AnzeigenEinstellungen.Controls("cb" & kennzahl).Text)
        Return text
    End Function

    ' Texts of the stoppage list labels, in the order shown, joined by "|".
    Private Shared Function Stoerliste(f As Auswertungen) As String
        Dim texte As New List(Of String)
        Programm.Ausfuehren(Sub() texte.AddRange(f.plAuswertung.Controls.Cast(Of Control)().Where(Function(c) c.Name = "Liste").Select(Function(c) c.Text)))
        Return String.Join("|", texte)
    End Function

    ' The key figures of one team's shift from known history rows. MA is the average staffing,
    ' 2,00 with 2 workers on every row (the allowed planned stoppage is taken out weighted).
    <Fact>
    Public Sub Kennzahlen_eines_Teams_aus_bekannten_Historienzeilen()
        Dim t = Team()
        Schicht_schreiben(t)
        Dim f = Oeffnen()
        Try
            Auswerten(f, t.Key)
            Dim werte = Kennzahlen(f)
            Dim erwartet As New Dictionary(Of String, String) From {
                {"NG", "64,17 %"}, {"OEE", "60,96 %"}, {"Stueck", "40"}, {"Takte", "4"},
                {"EZ", "62,33 min."}, {"PZ", "40,00 min."}, {"VZ", "102,33 / 30,00 min."},
                {"USZ", "2,33 min."}, {"OSZ", "5,00 min."}, {"TSZ", "10,00 min."},
                {"GSZ", "5,00 / 10,00 min."}, {"OV", "91,98 %"}, {"TV", "83,96 %"}, {"GV", "91,98 %"},
                {"VF", "64,71 %"}, {"LF", "99,17 %"}, {"QF", "95,00 % / 2"}, {"MA", "2,00"}}
            For Each e In erwartet
                Assert.Equal(e.Key & "=" & e.Value, e.Key & "=" & werte(Titel(e.Key)))
            Next
        Finally
            Schliessen(f)
        End Try
    End Sub

    ' Key figures for a group: the figures are summed over the group's teams; rows of shift 2, of another
    ' day and of a team outside the group are not counted.
    <Fact>
    Public Sub Kennzahlen_einer_Gruppe_summieren_nur_ihre_Teams_und_den_Bereich()
        Dim gruppe As String = "AWG-" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Call New NG_GruppenTableAdapter().InsertGruppe(gruppe)
        Dim a = Team(gruppe), b = Team(gruppe), fremd = Team()
        Zeile(a.Value, Tag, "06:10:00", 0, 600D, " ", 5D)
        Zeile(a.Value, Tag, "06:20:00", 2, 600D, "Motor")
        Zeile(b.Value, Tag, "06:10:00", 0, 300D, " ", 5D)
        Zeile(b.Value, Tag, "06:20:00", 0, 300D, " ", 5D, schicht:=2)
        Zeile(b.Value, Tag.AddDays(1), "06:20:00", 0, 300D, " ", 5D)
        Zeile(fremd.Value, Tag, "06:10:00", 0, 900D, " ", 5D)
        Dim f = Oeffnen()
        Try
            Auswerten(f, "", gruppe:=gruppe)
            Assert.Empty(Programm.Meldungen)
            Dim werte = Kennzahlen(f)
            Assert.Equal("60,00 %", werte(Titel("NG")))
            Assert.Equal("10", werte(Titel("Stueck")))
            Assert.Equal("25,00 min.", werte(Titel("EZ")))
        Finally
            Schliessen(f)
        End Try
    End Sub

    ' Key figures workpiece filter: only the rows of the chosen workpiece are evaluated.
    <Fact>
    Public Sub Kennzahlen_nur_fuer_das_gewaehlte_Werkstueck()
        Dim t = Team()
        Call New NG_WerkstueckdatenTableAdapter().InsertWerkstueck(t.Key, "Welle", 60D, 1D)
        Dim wid As Integer = CInt(New NG_WerkstueckdatenTableAdapter().GetTeamZeilen(t.Key).Rows(0)("IDNummer"))
        Zeile(t.Value, Tag, "06:10:00", 0, 600D, " ", 7D, werkstueckID:=wid)
        Zeile(t.Value, Tag, "06:20:00", 2, 200D, "Motor", werkstueckID:=wid)
        Zeile(t.Value, Tag, "06:30:00", 0, 600D, " ", 3D)
        Dim f = Oeffnen()
        Try
            Auswerten(f, t.Key, vorbereiten:=Sub() f.cbWerkstueck.SelectedItem = "Welle")
            Dim werte = Kennzahlen(f)
            Assert.Equal("75,00 %", werte(Titel("NG")))
            Assert.Equal("7", werte(Titel("Stueck")))
        Finally
            Schliessen(f)
        End Try
    End Sub

    ' Without a team, with a group without active teams, and for a range without rows the
    ' evaluation stops with the program's messages.
    <Fact>
    Public Sub Fehlende_Auswahl_und_fehlende_Daten_werden_gemeldet()
        Dim leer As String = "AWL-" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Call New NG_GruppenTableAdapter().InsertGruppe(leer)
        Dim t = Team()
        Dim f = Oeffnen()
        Try
            Programm.Ausfuehren(Sub()
                                    f.cbGruppe.SelectedIndex = 0
                                    f.cbTeam.SelectedIndex = -1
                                    f.btnaktualisieren.PerformClick()
                                End Sub)
            Assert.Contains(Programm.Meldungen, Function(m) m.Contains("Bitte Arbeitsplatz auswählen!"))
            Auswerten(f, "", gruppe:=leer)
            Assert.Contains(Programm.Meldungen, Function(m) m.Contains("In dieser Gruppe sind keine aktiven Teams hinterlegt!"))
            Auswerten(f, t.Key)
            Assert.Contains(Programm.Meldungen, Function(m) m.Contains("Für diese Angaben sind keine Daten vorhanden!"))
        Finally
            Schliessen(f)
        End Try
    End Sub

    ' The stoppage reasons per category (unjustified first, then organisational, technical,
    ' planned), with total minutes and count per reason, as list and as diagram.
    <Fact>
    Public Sub Stoergruende_als_Liste_und_Diagramm_nach_Kategorie()
        Dim t = Team()
        Schicht_schreiben(t)
        Dim f = Oeffnen()
        Try
            Auswerten(f, t.Key, vorbereiten:=Sub()
                                                 f.rbStoerungen.Checked = True
                                                 f.rbListe.Checked = True
                                             End Sub)
            Assert.Contains("Störung|2,33 min.|2|" & ProjektStrings.organisatStoerStr & "|Material fehlt|5,00 min.|1|" &
                            ProjektStrings.technischeStoerStr & "|Motor|10,00 min.|1|" &
                            ProjektStrings.geplanterStillStr & "|Rüsten|15,00 min.|1", Stoerliste(f))
            ' As diagram: one column per reason in the same order, minutes and count.
            Auswerten(f, t.Key, vorbereiten:=Sub()
                                                 f.rbStoerungen.Checked = True
                                                 f.rbDiagramm.Checked = True
                                             End Sub)
            Assert.Equal({"Störung=2,33", "Material fehlt=5,00", "Motor=10,00", "Rüsten=15,00"}, Punkte(f.chAnzeige1, "Balken10"))
            Assert.Equal({"Störung=2,00", "Material fehlt=1,00", "Motor=1,00", "Rüsten=1,00"}, Punkte(f.chAnzeige2, "Balken20"))
        Finally
            Schliessen(f)
        End Try
    End Sub

    ' Stoppage reasons top 3: the three longest reasons, longest first, without the shorter ones.
    <Fact>
    Public Sub Stoergruende_Top3_und_einzelne_Kategorie()
        Dim t = Team()
        Schicht_schreiben(t)
        Dim f = Oeffnen()
        Try
            Auswerten(f, t.Key, vorbereiten:=Sub()
                                                 f.rbStoerungen.Checked = True
                                                 f.chbtopdrei.Checked = True
                                             End Sub)
            Dim liste = Stoerliste(f)
            Assert.Contains("Rüsten|15,00 min.|1|Motor|10,00 min.|1|Material fehlt|5,00 min.|1", liste)
            Assert.DoesNotContain("2,33 min.", liste)
            ' Only the technical stoppages (cbStoerungen index 2).
            Auswerten(f, t.Key, vorbereiten:=Sub()
                                                 f.chbtopdrei.Checked = False
                                                 f.cbStoerungen.SelectedIndex = 2
                                             End Sub)
            liste = Stoerliste(f)
            Assert.Contains("Motor|10,00 min.|1", liste)
            Assert.DoesNotContain("Rüsten", liste)
            Assert.DoesNotContain("Material fehlt", liste)
        Finally
            Schliessen(f)
        End Try
    End Sub

    ' Stoppage reasons for a group: each team lists its own stoppages (not those of the team still in the team
    ' box); a team without stoppages lists none.
    <Fact>
    Public Sub Stoergruende_einer_Gruppe_je_Team()
        Dim gruppe As String = "AWS-" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Call New NG_GruppenTableAdapter().InsertGruppe(gruppe)
        Dim a = Team(gruppe), b = Team(gruppe)
        Zeile(a.Value, Tag, "06:10:00", 0, 600D, " ", 5D)
        Zeile(a.Value, Tag, "06:20:00", 2, 600D, "Motor")
        Zeile(b.Value, Tag, "06:10:00", 0, 600D, " ", 5D)
        Dim f = Oeffnen()
        Try
            Auswerten(f, "", gruppe:=gruppe, vorbereiten:=Sub()
                                                             f.cbTeam.SelectedItem = a.Key
                                                             f.rbStoerungen.Checked = True
                                                             f.rbListe.Checked = True
                                                         End Sub)
            Dim liste = Stoerliste(f)
            Dim kopf = "|" & ProjektStrings.organisatStoerStr & "|" & ProjektStrings.technischeStoerStr & "|"
            Assert.Contains(a.Key & kopf & "Motor|10,00 min.|1|" & ProjektStrings.geplanterStillStr, liste)
            Assert.Contains(b.Key & kopf & ProjektStrings.geplanterStillStr, liste)
        Finally
            Schliessen(f)
        End Try
    End Sub

    ' The trend by day: one NG column per day with rows.
    <Fact>
    Public Sub Trend_nach_Tagen()
        Dim t = Team()
        Schicht_schreiben(t)
        Zeile(t.Value, Tag.AddDays(1), "06:10:00", 0, 600D, " ", 10D)
        Zeile(t.Value, Tag.AddDays(1), "06:13:20", 2, 200D, "Motor")
        Dim f = Oeffnen()
        Try
            Auswerten(f, t.Key, bis:=Tag.AddDays(2), vorbereiten:=Sub()
                                                                    f.rbTrend.Checked = True
                                                                    f.rbTag.Checked = True
                                                                End Sub)
            Assert.Equal({"10.03.2025=64,17", "11.03.2025=75,00"}, Punkte(f.chAnzeige1, "Balken10"))
        Finally
            Schliessen(f)
        End Try
    End Sub

    ' Trend by hour: each hour's rows by the hour of their end time.
    <Fact>
    Public Sub Trend_nach_Stunden()
        Dim t = Team()
        Schicht_schreiben(t)
        Dim f = Oeffnen()
        Try
            Auswerten(f, t.Key, vorbereiten:=Sub()
                                                 f.rbTrend.Checked = True
                                                 f.rbStunde.Checked = True
                                             End Sub)
            ' 06:xx: EZ 2700 s, PZ 1800 s. 07:xx: EZ 1640 - (900 - 300) = 1040 s, PZ 600 s.
            Assert.Equal({"10.03. 06:00-07:00 [1]=66,67", "10.03. 07:00-08:00 [1]=57,69"}, Punkte(f.chAnzeige1, "Balken10"))
        Finally
            Schliessen(f)
        End Try
    End Sub

    ' Trend by week: a week that starts on a Sunday ends that Sunday, under that week's number.
    <Fact>
    Public Sub Trend_nach_Wochen()
        Dim t = Team()
        Zeile(t.Value, Tag.AddDays(-1), "06:10:00", 0, 600D, " ", 10D)
        Zeile(t.Value, Tag, "06:10:00", 0, 600D, " ", 10D)
        Zeile(t.Value, Tag, "06:13:20", 2, 200D, "Motor")
        Dim f = Oeffnen()
        Try
            Auswerten(f, t.Key, bis:=Tag.AddDays(1), vorbereiten:=Sub()
                                                                    f.rbTrend.Checked = True
                                                                    f.rbWoche.Checked = True
                                                                    f.dtpvon.Value = Tag.AddDays(-1)
                                                                End Sub)
            Assert.Equal({"KW10=100,00", "KW11=75,00"}, Punkte(f.chAnzeige1, "Balken10"))
        Finally
            Schliessen(f)
        End Try
    End Sub

    ' The points of a chart series as "category=value".
    Private Shared Function Punkte(chart As Object, serie As String) As String()
        Dim werte As String() = Nothing
        Programm.Ausfuehren(Sub() werte = CType(chart.Series(serie).Points, IEnumerable).Cast(Of Object)().Select(Function(p) CStr(p.AxisLabel).Trim() & "=" & CDbl(p.YValues(0)).ToString("0.00")).ToArray())
        Return werte
    End Function

    ' The cycle list as shown in DGVTakte: Zeit and Vorgang as text.
    Private Shared Function Taktliste(f As Auswertungen) As List(Of String())
        Dim zeilen As New List(Of String())
        Programm.Ausfuehren(Sub()
                                For Each r As DataGridViewRow In f.DGVTakte.Rows
                                    If r.IsNewRow Then Continue For
                                    zeilen.Add({r.Cells(f.ZeitDataGridViewTextBoxColumn.Index).Value.ToString(), r.Cells(f.VorgangDataGridViewTextBoxColumn.Index).Value.ToString(),
                                                CDec(r.Cells(f.DauerDataGridViewTextBoxColumn.Index).Value).ToString("0.####"), r.Cells(f.TextDataGridViewTextBoxColumn.Index).Value.ToString(),
                                                CDec(r.Cells(f.StueckDataGridViewTextBoxColumn.Index).Value).ToString("0.####")})
                                Next
                            End Sub)
        Return zeilen
    End Function

    ' The cycle list shows every row of the shift in time order, Vorgang as text.
    <Fact>
    Public Sub Taktliste_zeigt_alle_Zeilen_mit_Vorgang_als_Text()
        Dim t = Team()
        Schicht_schreiben(t)
        Zeile(t.Value, Tag, "08:00:00", 0, 600D, " ", 10D, schicht:=2)
        Dim f = Oeffnen()
        Try
            Auswerten(f, t.Key, vorbereiten:=Sub() f.rbTakte.Checked = True)
            Dim zeilen = Taktliste(f)
            Assert.Equal(12, zeilen.Count)
            Assert.Equal({"06:00:00", "Schichtstart"}, zeilen(0).Take(2).ToArray())
            Assert.Equal({"06:10:00", ProjektStrings.ProduktionStr}, zeilen(1).Take(2).ToArray())
            Assert.Equal({"06:15:00", ProjektStrings.organisatStoerStr, "Material fehlt"}, {zeilen(2)(0), zeilen(2)(1), zeilen(2)(3)})
            Assert.Equal({ProjektStrings.technischeStoerStr, ProjektStrings.geplanterStillStr, ProjektStrings.StoerungStr},
                         {zeilen(4)(1), zeilen(6)(1), zeilen(7)(1)})
            Assert.Equal({ProjektStrings.PauseStr, ProjektStrings.StornoStr}, {zeilen(10)(1), zeilen(11)(1)})
        Finally
            Schliessen(f)
        End Try
    End Sub

    ' The Excel export writes the shown cycle list to Exportfile.xlsx and asks whether to open
    ' it; "Yes" opens it with the desktop's opener (xdg-open) and the evaluation stays open, "No"
    ' leaves it.
    <Fact>
    Public Sub Excel_Export_der_Taktliste()
        Dim t = Team()
        Schicht_schreiben(t)
        Dim datei As String = Path.Combine(System.Windows.Forms.Application.StartupPath, "Exportfile.xlsx")
        Dim f = Oeffnen()
        Try
            Auswerten(f, t.Key, vorbereiten:=Sub() f.rbTakte.Checked = True)
            Dim gezeigt = Taktliste(f)
            Programm.Antwort = "Yes"
            Assert.Equal({datei}, Programm.Geoeffnet(Sub() f.btnexcel.PerformClick()))
            Assert.True(f.Visible)
            Programm.Antwort = "No"
            Programm.Ausfuehren(Sub() f.btnexcel.PerformClick())
            Assert.Contains(Programm.Meldungen, Function(m) m.Contains("Soll die Excel-Datei geöffnet werden?"))
            Dim blatt As Object = New Microsoft.Office.Interop.Excel.Application().Workbooks.Open(datei).Sheets(1)
            Assert.Equal({"Datum", "Zeit", "TeamName", "produktiv", "Vorgang", "Dauer", "Text", "Schicht", "Mitarbeiter", "Stueck", "Werkstueck"},
                         Enumerable.Range(1, 11).Select(Function(s) CStr(blatt.Cells(1, s).Value)).ToArray())
            Assert.Null(blatt.Cells(gezeigt.Count + 2, 1).Value)
            For i As Integer = 0 To gezeigt.Count - 1
                Dim z As Integer = i + 2
                Assert.Equal({"10.03.2025", gezeigt(i)(0), t.Key, gezeigt(i)(1), gezeigt(i)(2), gezeigt(i)(3).Trim(), gezeigt(i)(4), ProjektStrings.allgWerkstueckStr},
                             {CStr(blatt.Cells(z, 1).Value), CStr(blatt.Cells(z, 2).Value), CStr(blatt.Cells(z, 3).Value), CStr(blatt.Cells(z, 5).Value),
                              CDec(blatt.Cells(z, 6).Value).ToString("0.####"), (blatt.Cells(z, 7).Value & "").Trim(), CDec(blatt.Cells(z, 10).Value).ToString("0.####"), CStr(blatt.Cells(z, 11).Value)})
            Next
        Finally
            Programm.Antwort = ""
            Schliessen(f)
        End Try
    End Sub

    ' The scale records of the team as list (Zeit as text) and as trend with the tolerance band.
    <Fact>
    Public Sub Waage_Auswertung_als_Liste_und_Trend()
        Dim t = Team()
        Dim adapter As New Waage_HistorieTableAdapter()
        Dim tabelle = adapter.GetData()
        For Each w In {New With {.Zeit = "06:05:00", .Ist = 249.5D}, New With {.Zeit = "06:06:00", .Ist = 252.25D}}
            Dim r = tabelle.NewRow()
            r("Datum") = Tag : r("Zeit") = TimeSpan.Parse(w.Zeit) : r("Schicht") = 1 : r("TeamName") = t.Key
            r("GewichtIST") = w.Ist : r("GewichtSOLL") = 250D : r("Toleranz") = 5D : r("Tagwechsel") = 0 : r("Werkstueck") = "allgemeines Werkstück"
            tabelle.Rows.Add(r)
        Next
        adapter.Update(tabelle)
        Dim f = Oeffnen()
        Try
            Auswerten(f, t.Key, vorbereiten:=Sub()
                                                 f.rbTakte.Checked = True
                                                 f.chbWaage.Checked = True
                                             End Sub)
            Dim liste As New List(Of String)
            Programm.Ausfuehren(Sub()
                                    Dim grid = CType(f.Controls("DGVWaage"), DataGridView)
                                    For Each r As DataGridViewRow In grid.Rows
                                        If Not r.IsNewRow Then liste.Add(r.Cells("Zeit").Value.ToString() & "=" & CDec(r.Cells("GewichtIST").Value).ToString("0.00"))
                                    Next
                                End Sub)
            Assert.Equal({"06:05:00=249,50", "06:06:00=252,25"}, liste)
            Auswerten(f, t.Key, vorbereiten:=Sub()
                                                 f.rbTrend.Checked = True
                                                 f.chbWaage.Checked = True
                                             End Sub)
            Dim ist As String() = Nothing, band As String() = Nothing
            Programm.Ausfuehren(Sub()
                                    Dim chart As Object = f.plAuswertung.Controls("ChWaage")
                                    ist = CType(chart.Series("ISTGewicht").Points, IEnumerable).Cast(Of Object)().Select(Function(p) CDbl(p.YValues(0)).ToString("0.00")).ToArray()
                                    band = CType(chart.Series("Bereich").Points, IEnumerable).Cast(Of Object)().Select(Function(p) CDbl(p.YValues(0)).ToString("0") & "-" & CDbl(p.YValues(1)).ToString("0")).ToArray()
                                End Sub)
            Assert.Equal({"249,50", "252,25"}, ist)
            Assert.Equal({"245-255", "245-255"}, band)
        Finally
            Schliessen(f)
        End Try
    End Sub

    ' Confirms (OK) or closes the next modal dialog of the given type that shows up while the UI
    ' thread is inside ShowDialog; returns whether one was seen.
    Private Shared Function Dialog_beantworten(typ As String, bestaetigen As Boolean) As Func(Of Boolean)
        Dim gesehen As Boolean = False
        Dim uhr As New Timer With {.Interval = 500}
        AddHandler uhr.Tick, Sub()
                                 For Each d As Form In System.Windows.Forms.Application.OpenForms.Cast(Of Form)().ToList()
                                     If d.Visible AndAlso d.GetType().Name.Contains(typ) Then
                                         gesehen = True
                                         uhr.Stop()
                                         If bestaetigen AndAlso d.AcceptButton IsNot Nothing Then d.AcceptButton.PerformClick() Else d.Close()
                                     End If
                                 Next
                             End Sub
        uhr.Start()
        Return Function()
                   uhr.Stop()
                   Return gesehen
               End Function
    End Function

    ' Presses Drucken, confirms the print dialog and returns the text of the printed PDF.
    Private Shared Function Drucken(f As Auswertungen, Optional art As String = "-layout") As String
        Dim gesehen As Func(Of Boolean) = Nothing
        Dim text As String = Programm.PDF_Text(Sub() Programm.Ausfuehren(Sub()
                                                                           gesehen = Dialog_beantworten("Dialog", True)
                                                                           f.btnDrucken.PerformClick()
                                                                       End Sub), art)
        Assert.True(gesehen(), "Druckdialog nicht gezeigt")
        Return text
    End Function

    ' Printing on the default printer (the PDF printer) gives the evaluation as on screen, in
    ' every view: the stoppage list of the team (title, key figures with their values, the list with
    ' sum and count, all rows on one page), of its group (each team under its name), the stoppage
    ' chart under its title, and the cycle list, 62 rows on two landscape pages with the columns at
    ' the same place and a page number on both.
    <Fact>
    Public Sub Drucken_erzeugt_ein_PDF()
        Dim gruppe As String = "AWD-" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Call New NG_GruppenTableAdapter().InsertGruppe(gruppe)
        Dim t = Team(gruppe)
        Schicht_schreiben(t)
        Dim f = Oeffnen()
        Try
            For Each ansicht In {("Liste", ""), ("Liste", gruppe), ("Diagramm", ""), ("Takte", "")}
                If ansicht.Item1 = "Takte" Then
                    For minute As Integer = 10 To 59
                        Zeile(t.Value, Tag, "08:" & minute & ":00", 0, 60D, " ", 1D, 2)
                    Next
                End If
                Auswerten(f, t.Key, gruppe:=ansicht.Item2, vorbereiten:=Sub()
                                                                            f.rbDiagramm.Checked = (ansicht.Item1 = "Diagramm")
                                                                            f.rbListe.Checked = (ansicht.Item1 = "Liste")
                                                                            f.rbTakte.Checked = (ansicht.Item1 = "Takte")
                                                                            f.rbStoerungen.Checked = (ansicht.Item1 <> "Takte")
                                                                        End Sub)
                Dim text As String = Drucken(f, If(ansicht.Item1 = "Takte", "-bbox", "-layout"))
                If ansicht.Item1 = "Takte" Then
                    Dim seiten As String() = text.Split({"<page "}, StringSplitOptions.None).Skip(1).ToArray()
                    Dim spalte = Function(seite As String) System.Text.RegularExpressions.Regex.Match(seite, "xMin=""([\d.]+)""[^>]*>Werkstück<").Groups(1).Value
                    Assert.Equal(2, seiten.Length)
                    Assert.All(seiten, Sub(seite) Assert.Matches("^width=""841[\d.]*"" height=""595", seite))
                    Assert.Equal(spalte(seiten(0)), spalte(seiten(1)))
                    Assert.Contains(">08:59:00<", seiten(1))
                    Assert.Contains(">Seite:<", seiten(1))
                    Continue For
                End If
                Dim seite1 As String = text.Split(ChrW(12))(0)
                Assert.Contains(If(ansicht.Item2 = "", "Team: " & t.Key, "Gruppe: " & gruppe), seite1)
                Assert.Contains("Zeitraum: 10-03-2025 - 10-03-2025", seite1)
                If ansicht.Item1 = "Liste" Then
                    Assert.Matches("NG\s+64,17 %", seite1)
                    Assert.Matches("Mitarbeiter\s+2,00", seite1)
                    Assert.Matches("Material fehlt\s+5,00 min.\s+1", seite1)
                    Assert.Matches("Rüsten\s+15,00 min.\s+1", seite1)
                    Assert.Equal(ansicht.Item2 <> "", seite1.Contains(t.Key & vbLf))
                End If
            Next
        Finally
            Schliessen(f)
        End Try
    End Sub

    ' The print preview of one team draws its pages as a team's (Mono disables the form behind
    ' the dialog, cbTeam with it; a group's list would head the team in red), and Drucken after the
    ' preview prints.
    <Fact>
    Public Sub Druckvorschau_zeigt_die_Auswertung()
        Dim t = Team()
        Schicht_schreiben(t)
        Dim seiten As Integer = 0, rot As Integer = 0
        Dim f = Oeffnen()
        Try
            Auswerten(f, t.Key, vorbereiten:=Sub() f.rbListe.Checked = True)
            Programm.Ausfuehren(Sub()
                                    Dim uhr As New Timer With {.Interval = 500}
                                    AddHandler uhr.Tick, Sub()
                                                             Dim d = System.Windows.Forms.Application.OpenForms.OfType(Of PrintPreviewDialog)().FirstOrDefault(Function(x) x.Visible)
                                                             If d Is Nothing Then Exit Sub
                                                             Dim infos = Programm.Vorschauseiten(d)
                                                             If infos Is Nothing Then Exit Sub
                                                             uhr.Stop()
                                                             seiten = infos.Length
                                                             Dim bild = CType(infos(0).Image, Bitmap)
                                                             For x As Integer = 0 To bild.Width - 1
                                                                 For y As Integer = 0 To bild.Height - 1
                                                                     If bild.GetPixel(x, y).ToArgb() = Color.IndianRed.ToArgb() Then rot += 1
                                                                 Next
                                                             Next
                                                             d.Close()
                                                         End Sub
                                    uhr.Start()
                                    f.btnDruckenVorsch.PerformClick()
                                End Sub)
            Assert.True(seiten > 0, "keine Seite in der Vorschau")
            Assert.Equal(0, rot)
            Dim text As String = Drucken(f)
            Assert.Contains("Team: " & t.Key, text)
            Assert.Matches("Material fehlt\s+5,00 min.\s+1", text)
        Finally
            Schliessen(f)
        End Try
    End Sub

    ' With a report row the report button is shown; the report draws the year's monthly
    ' values of the team against the targets (OEE of March from the shift: 2400 / (4340 - 900)
    ' productive share x (100 - 5 % scrap) = 66,28 %; set-up 15 min; NRFT 5 %).
    <Fact>
    Public Sub Report_zeigt_Monatswerte_gegen_Ziele()
        Dim t = Team()
        Schicht_schreiben(t)
        Dim reporting As New NG_ReportingTableAdapter()
        reporting.Insert("Report DALDARO", t.Key, 80D, 10D, 20D, 25D, 3D, 1D, Tag)
        Dim f = Oeffnen()
        Try
            Dim charts As New List(Of Object)
            Programm.Ausfuehren(Sub()
                                    Assert.True(f.btnReport.Visible)
                                    f.cbTeam.SelectedItem = t.Key
                                    f.dtpvon.Value = Tag
                                    f.btnReport.PerformClick()
                                    charts.AddRange(f.plAuswertung.Controls.Cast(Of Control)().Where(Function(c) c.Name = "Liste_Reports"))
                                End Sub)
            Assert.Equal(5, charts.Count)
            Dim maerz = Function(c As Object) CDbl(c.Series(0).Points(3).YValues(0)).ToString("0.00")
            Assert.Equal({"66,28", "15,00", "5,00"}, {maerz(charts(0)), maerz(charts(2)), maerz(charts(4))})
            Assert.Equal(80.0, CDbl(charts(0).Series(1).Points(0).YValues(0)))
            ' Drucken prints the report panel with its headings.
            Dim text As String = Drucken(f)
            Assert.Contains("Linienkennzahlen " & t.Key, text)
        Finally
            Schliessen(f)
            Dim tabelle = reporting.GetData()
            For Each r As DataRow In tabelle.Select("TeamName = '" & t.Key & "'")
                r.Delete()
            Next
            reporting.Update(tabelle)
        End Try
    End Sub

    ' The key figures chosen in AnzeigenEinstellungen are saved for this PC and applied.
    <Fact>
    Public Sub Anzeigeeinstellungen_blenden_Kennzahlen_aus()
        Dim t = Team()
        Schicht_schreiben(t)
        Dim f = Oeffnen()
        Try
            Einstellen(f, False)
            Dim zeile = New NG_AuswertungsEinstellungenTableAdapter().GetZeilePCName(Environment.MachineName)
            Assert.False(CBool(zeile.Rows(0)("OEE")))
            Auswerten(f, t.Key)
            Dim werte = Kennzahlen(f)
            Assert.False(werte.ContainsKey(Titel("OEE")))
            Assert.Equal("64,17 %", werte(Titel("NG")))
        Finally
            Einstellen(f, True)
            Schliessen(f)
        End Try
    End Sub

    ' Display settings targets: with a report row, the settings also list the report targets per team; a target
    ' changed there is saved to NG_Reporting on closing, the report name kept.
    <Fact>
    Public Sub Anzeigeeinstellungen_speichern_Zielwerte()
        Dim t = Team()
        Dim reporting As New NG_ReportingTableAdapter()
        reporting.Insert("Report DALDARO", t.Key, 80D, 10D, 20D, 25D, 3D, 1D, Tag)
        Dim f = Oeffnen()
        Try
            Programm.Ausfuehren(Sub()
                                    f.btnEinstellungen.PerformClick()
                                    Dim ae = MyProject.Forms.AnzeigenEinstellungen
                                    Assert.True(ae.dgvReporting.Visible)
                                    Assert.Equal("OEE[%]", ae.dgvZiel1.HeaderText)
                                    Dim zeile = ae.dgvReporting.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(ae.dgvcbTeam.Index).Value) = t.Key)
                                    ae.dgvReporting.CurrentCell = zeile.Cells(ae.dgvZiel1.Index)
                                    ae.dgvReporting.CurrentCell.Value = 85D
                                    ae.btnschließen.Focus()
                                    ae.btnschließen.PerformClick()
                                End Sub)
            Dim gespeichert = reporting.GetZeileTeam(t.Key)
            Assert.Equal(85D, CDec(gespeichert.Rows(0)("Ziel1")))
            Assert.Equal("Report DALDARO", gespeichert.Rows(0)("Beschreibung").ToString())
        Finally
            Schliessen(f)
            Dim tabelle = reporting.GetData()
            For Each r As DataRow In tabelle.Select("TeamName = '" & t.Key & "'")
                r.Delete()
            Next
            reporting.Update(tabelle)
        End Try
    End Sub

    Private Shared Sub Einstellen(f As Auswertungen, oee As Boolean)
        Programm.Ausfuehren(Sub()
                                f.btnEinstellungen.PerformClick()
                                MyProject.Forms.AnzeigenEinstellungen.cbOEE.Checked = oee
                                MyProject.Forms.AnzeigenEinstellungen.btnschließen.PerformClick()
                            End Sub)
    End Sub

End Class
