' Evaluation screens of one shift: cockpit, shift diagram with print and stoppage list,
' shift editing. Each test writes its own team and a finished shift of known history rows:
' start 08:00, 60 pieces productive until 09:00 (3600 s), organisational stoppage
' "Materialmangel" until 09:30 (1800 s). NG = 3600 / 5400 = 66,67 %.
Imports System.IO
Imports EltaTor.My
Imports EltaTor.Tuning_DatenbankDataSetTableAdapters
Imports Xunit

<Collection("Programm")>
Public Class SchichtdiagrammTests
    Implements IDisposable

    Private ReadOnly Ende As Action = Als_Admin()

    Public Sub Dispose() Implements IDisposable.Dispose
        Ende()
    End Sub

    Private Shared Function Heute() As Date
        Return New DatumZeitTableAdapter().GetDatum().Value.Date
    End Function

    ' Writes the shift into the current history, or into the archive for the day before.
    Private Shared Function Schicht_anlegen(Optional archiv As Boolean = False) As String
        Dim t = Eindeutig("D")
        Dim id = Team_anlegen(t, Eindeutig("K"), pcName:="pc-" & t)
        Dim zeilen = {({"08:00:00", False, 10, 0, " ", 0}), ({"09:00:00", True, 0, 3600, "", 60}), ({"09:30:00", False, 1, 1800, "Materialmangel", 0})}
        For Each z In zeilen
            If archiv Then
                Call New NG_Historie_ALTTableAdapter().InsertDaten(Heute().AddDays(-1), CStr(z(0)), id, CBool(z(1)), CByte(z(2)), CDec(z(3)), CStr(z(4)), 2, 1, 0, 1, CDec(z(5)), 0)
            Else
                Call New NG_HistorieTableAdapter().InsertStatusDatumZeit(Heute(), CStr(z(0)), id, CBool(z(1)), CByte(z(2)), CDec(z(3)), CStr(z(4)), 2, 1, 0, 1, CDec(z(5)), 0)
            End If
        Next
        Return t
    End Function

    Private Shared Function Punkte(d As Schichtdiagramm, serie As String) As Double()
        Return d.chMonitor.Series(serie).Points.Select(Function(p) p.YValues(0)).ToArray()
    End Function

    ' Opens the cockpit as the monitor's button does, and the team's diagram by a click on its button.
    Private Shared Sub Diagramm_oeffnen(t As String)
        Dim c = MyProject.Forms.AuswertungenUebersicht
        c.Show()
        Dim knopf = CType(c.Controls("btnTeam" & t), Button)
        c.ActiveControl = knopf
        knopf.PerformClick()
    End Sub

    ' The cockpit shows the team's NG and its pie from the shift's sums, in the idle colour.
    <Fact>
    Public Sub Cockpit_zeigt_Team_mit_NG_und_Torte()
        Dim t = Schicht_anlegen()
        Dim text As String = Nothing, werte As Double() = Nothing, farbe As Color
        Programm.Ausfuehren(Sub()
                                Dim c = MyProject.Forms.AuswertungenUebersicht
                                c.Show()
                                text = c.Controls("btnTeam" & t).Text
                                Dim ch = CType(c.Controls("ch" & t), DataVisualization.Charting.Chart)
                                werte = ch.Series(0).Points.Select(Function(p) p.YValues(0)).ToArray()
                                farbe = ch.BackColor
                            End Sub)
        Assert.Equal("NG: 66,67%  " & t, text)
        Assert.Equal({3600.0, 1800.0, 0.0, 0.0, 0.0, 0.0}, werte)
        Assert.Equal(Color.LightSlateGray, farbe)
    End Sub

    ' A click on the team opens its shift diagram with the sums, NG and the SOLL/IST series.
    <Fact>
    Public Sub Schichtdiagramm_zeigt_Summen_und_Verlauf()
        Dim t = Schicht_anlegen()
        Dim ng As String = Nothing, stueck As String = Nothing, stoer As String = Nothing, dauer As String = Nothing
        Dim soll As Double() = Nothing, ist As Double() = Nothing
        Programm.Ausfuehren(Sub()
                                Diagramm_oeffnen(t)
                                Dim d = MyProject.Forms.Schichtdiagramm
                                ng = d.lblNGIST.Text
                                stueck = d.lblStueck.Text
                                stoer = d.plganzesBild.Controls("lblStoer1").Text
                                dauer = d.plganzesBild.Controls("lblDauer1").Text
                                soll = Punkte(d, "SOLLprodZeit")
                                ist = Punkte(d, "ISTprodZeit")
                            End Sub)
        Assert.Empty(Programm.Meldungen)
        Assert.Equal("66,67 %", ng)
        Assert.Equal("60", stueck)
        Assert.Equal("Materialmangel", stoer)
        Assert.Equal("30,00 min.", dauer)
        Assert.Equal({0.0, 51.0, 76.5}, soll)
        Assert.Equal({0.0, 60.0, 60.0}, ist)
    End Sub

    ' Cockpit status and group: a stopped team is red with the minutes since its last row, and picking
    ' its group shows only the group's teams.
    <Fact>
    Public Sub Cockpit_Stoerung_rot_mit_Minuten_und_Gruppenfilter()
        Dim t = Eindeutig("R")
        Dim id = Team_anlegen(t, Eindeutig("K"), pcName:="pc-" & t)
        Dim g = Eindeutig("G")
        Call New NG_GruppenTableAdapter().InsertGruppe(g)
        Dim e As New NG_EinstellungenTableAdapter()
        Dim tabelle = e.GetData()
        tabelle.Select("TeamName = '" & t & "'")(0)("Gruppe2") = g
        e.Update(tabelle)
        e.UpdateStatus(3, t)
        Dim jetzt = New DatumZeitTableAdapter().GetDatumZeit().Value
        Dim h As New NG_HistorieTableAdapter()
        h.InsertStatusDatumZeit(jetzt.Date, jetzt.AddMinutes(-40).ToString("HH:mm:ss"), id, False, 10, 0, " ", 1, 1, 0, 1, 0, 0)
        h.InsertStatusDatumZeit(jetzt.Date, jetzt.AddMinutes(-10).ToString("HH:mm:ss"), id, True, 0, 1800, "", 1, 1, 0, 1, 30, 0)
        Dim farbe As Color, minuten As String = Nothing, charts As String() = Nothing
        Programm.Ausfuehren(Sub()
                                Dim c = MyProject.Forms.AuswertungenUebersicht
                                c.Show()
                                c.cbGruppe.SelectedItem = g
                                charts = c.Controls.OfType(Of DataVisualization.Charting.Chart)().Select(Function(x) x.Name).ToArray()
                                farbe = c.Controls("ch" & t).BackColor
                                minuten = c.Controls("textakt" & t).Text
                            End Sub)
        Assert.Equal({"ch" & t}, charts)
        Assert.Equal(Color.Red, farbe)
        Assert.Equal(": 10 " & EltaTor.My.Resources.ProjektStrings.MinutenStr, minuten)
    End Sub

    ' Shift diagram as piece chart: with "Stückanzeige" the target counts pieces from the team's seconds per
    ' piece (30 s: 3600 s give 102 at 85 %) and the actual curve the good pieces.
    <Fact>
    Public Sub Stueckdiagramm_aus_Taktzeit_pro_Stueck()
        Dim t = Schicht_anlegen()
        Dim a As New NG_Einstellungen_TaktSchnittTableAdapter()
        Dim z = a.GetZeileTeam(t)
        z.Rows(0)("TaktSchnitt") = 30D
        a.Update(z)
        Dim soll As Double() = Nothing, ist As Double() = Nothing, erst As Double() = Nothing
        Programm.Ausfuehren(Sub()
                                Diagramm_oeffnen(t)
                                Dim d = MyProject.Forms.Schichtdiagramm
                                erst = Punkte(d, "SOLLprodZeit")
                                d.chbStueckanzeige.Checked = True
                                d.btnaktualisieren.PerformClick()
                                soll = Punkte(d, "SOLLprodZeit")
                                ist = Punkte(d, "ISTprodZeit")
                            End Sub)
        Assert.Empty(Programm.Meldungen)
        Assert.Equal({0.0, 102.0, 153.0}, soll)
        ' The diagram opened from the team's button draws pieces at once.
        Assert.Equal(soll, erst)
        Assert.Equal({0.0, 60.0, 60.0}, ist)
    End Sub

    ' Shift diagram from the archive: a shift moved to NG_Historie_ALT is drawn from the archive statements with the
    ' same sums; a day without rows gives the program's message.
    <Fact>
    Public Sub Archivschicht_und_Tag_ohne_Daten()
        Dim t = Schicht_anlegen(archiv:=True)
        Dim ng As String = Nothing, stoer As String = Nothing, ist As Double() = Nothing
        Dim meldungen As New List(Of String)
        Programm.Ausfuehren(Sub()
                                Dim c = MyProject.Forms.AuswertungenUebersicht
                                c.Show()
                                c.ActiveControl = c.btnDiagramm
                                c.btnDiagramm.PerformClick()
                                Dim d = MyProject.Forms.Schichtdiagramm
                                d.cbTeamName.SelectedItem = t
                                d.nudSchicht.Value = 2
                                d.dtpDatum.Value = Heute().AddDays(-2)
                                d.btnaktualisieren.PerformClick()
                                meldungen.AddRange(Programm.Meldungen)
                                d.dtpDatum.Value = Heute().AddDays(-1)
                                d.chbStueckanzeige.Checked = False
                                d.btnaktualisieren.PerformClick()
                                ng = d.lblNGIST.Text
                                stoer = d.plganzesBild.Controls("lblStoer1").Text
                                ist = Punkte(d, "ISTprodZeit")
                            End Sub)
        Assert.Equal(1, meldungen.Count)
        Assert.Contains("Für diese Angaben sind keine Daten vorhanden!", meldungen(0))
        Assert.Equal("66,67 %", ng)
        Assert.Equal("Materialmangel", stoer)
        Assert.Equal({0.0, 60.0, 60.0}, ist)
    End Sub

    ' Presses OK in the print dialog and closes the print preview, once it has drawn its pages, while
    ' the UI thread waits in them; keeps the size of the preview's first page.
    Private Shared Vorschauseite As Size

    Private Shared Function Dialoge_beantworten(form As Control, bis As Threading.ManualResetEvent) As Threading.Thread
        Dim th As New Threading.Thread(Sub()
                                           Do Until bis.WaitOne(300)
                                               If form.IsDisposed Then Exit Do
                                               form.BeginInvoke(New Action(Sub()
                                                                               For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                                                                   If TypeOf f Is PrintPreviewDialog Then
                                                                                       Dim seiten = Programm.Vorschauseiten(CType(f, PrintPreviewDialog))
                                                                                       If seiten Is Nothing Then Continue For
                                                                                       Vorschauseite = seiten(0).Image.Size
                                                                                       f.Close()
                                                                                   ElseIf f.GetType().FullName = "System.Windows.Forms.CommonDialog+DialogForm" AndAlso TypeOf f.AcceptButton Is Button Then
                                                                                       CType(f.AcceptButton, Button).PerformClick()
                                                                                   End If
                                                                               Next
                                                                           End Sub))
                                           Loop
                                       End Sub)
        th.IsBackground = True
        th.Start()
        Return th
    End Function

    ' Preview first, then print, as a user checks the page before printing: the preview shows
    ' a landscape page and closes, and the print writes a PDF through the CUPS PDF printer (~/PDF)
    ' whose page holds the diagram's labels with their values.
    <Fact>
    Public Sub Schichtdiagramm_drucken_und_Vorschau()
        Dim t = Schicht_anlegen()
        Dim fertig As New Threading.ManualResetEvent(False)
        Dim ziel As Control = Nothing
        Programm.Ausfuehren(Sub()
                                Diagramm_oeffnen(t)
                                ziel = MyProject.Forms.Schichtdiagramm
                            End Sub)
        Dialoge_beantworten(ziel, fertig)
        Dim text As String
        Try
            text = Programm.PDF_Text(Sub() Programm.Ausfuehren(Sub()
                                                                   MyProject.Forms.Schichtdiagramm.btnDruckvorschau.PerformClick()
                                                                   MyProject.Forms.Schichtdiagramm.btnDrucken.PerformClick()
                                                               End Sub, 90))
        Finally
            fertig.Set()
        End Try
        Assert.Empty(Programm.Meldungen)
        Assert.True(Vorschauseite.Width > Vorschauseite.Height, "Vorschau nicht quer: " & Vorschauseite.ToString())
        For Each teil In {t, "Datum", "Schicht", "SOLL-NG:", "IST-NG:", "66,67 %", "Materialmangel", "30,00 min."}
            Assert.Contains(teil, text)
        Next
    End Sub

    ' The read-only stoppage list shows the stoppage with start, end, minutes, kind and reason.
    <Fact>
    Public Sub Stoerungsliste_zeigt_Stoerung_der_Schicht()
        Dim t = Schicht_anlegen()
        Dim felder As String() = Nothing, team As String = Nothing
        Programm.Ausfuehren(Sub()
                                Diagramm_oeffnen(t)
                                MyProject.Forms.Schichtdiagramm.btnStoerungen.PerformClick()
                                Dim u = MyProject.Forms.UebersichtStoerungenText
                                team = u.lblTeam.Text
                                felder = u.plStoerungen.Controls.OfType(Of TextBox)().Select(Function(x) x.Text).ToArray()
                            End Sub)
        Assert.Equal(t, team)
        Assert.Equal({"09:00:00", "09:30:00", "30,00", EltaTor.My.Resources.ProjektStrings.organisatStoerStr, "Materialmangel"}, felder)
    End Sub

    ' Schichtbearbeiten (opened from the cockpit) moves the shift start, books scrap as the
    ' difference (once, however often it is saved), and deletes the shift.
    <Fact>
    Public Sub Schicht_bearbeiten_und_loeschen()
        Dim t = Schicht_anlegen()
        Dim ende As String = Nothing
        Programm.Ausfuehren(Sub()
                                MyProject.Forms.AuswertungenUebersicht.Show()
                                MyProject.Forms.AuswertungenUebersicht.btnletzterTakt.PerformClick()
                                Dim s = MyProject.Forms.Schichtbearbeiten
                                s.nudSchicht.Value = 2
                                s.cbTeam.SelectedItem = t
                                ende = s.tbTaktEndeStart.Text
                                s.dtpTaktstartStart.Value = Heute().AddHours(7.5)
                                s.tbSchlechtSt.Text = "2"
                                s.btnspeichern.PerformClick()
                                ' Saving again without a change books no further scrap.
                                s.btnspeichern.PerformClick()
                            End Sub)
        Assert.True(Programm.Meldungen.Any(Function(m) m.Contains("Speichern erfolgreich!")), String.Join("|", Programm.Meldungen))
        Assert.StartsWith("09:00:00", ende)
        Dim zeilen = New NG_HistorieTableAdapter().Get_IST_Verlauf(2, Heute(), t).Rows.Cast(Of DataRow)().ToList()
        Assert.Equal(TimeSpan.Parse("07:30:00"), CType(zeilen(0)("Zeit"), TimeSpan))
        Assert.Equal(5400D, CDec(zeilen(1)("Dauer")))
        Assert.Equal(2D, zeilen.Where(Function(r) CInt(r("Vorgang")) = 6).Sum(Function(r) CDec(r("Stueck"))))
        Programm.Ausfuehren(Sub() MyProject.Forms.Schichtbearbeiten.btnloeschen.PerformClick())
        Assert.True(Programm.Meldungen.Any(Function(m) m.Contains("Daten wurden gelöscht!")))
        Assert.Equal(0, New NG_HistorieTableAdapter().Get_IST_Verlauf(2, Heute(), t).Rows.Count)
    End Sub

    ' Shift editing guards: a shift without rows has nothing to save or delete, and a running shift (team
    ' status above 1, its row the team's last) cannot be deleted.
    <Fact>
    Public Sub Leere_und_laufende_Schicht_werden_nicht_geaendert()
        Dim t = Schicht_anlegen()
        Call New NG_EinstellungenTableAdapter().UpdateStatus(2, t)
        Programm.Ausfuehren(Sub()
                                MyProject.Forms.AuswertungenUebersicht.Show()
                                MyProject.Forms.AuswertungenUebersicht.btnletzterTakt.PerformClick()
                                Dim s = MyProject.Forms.Schichtbearbeiten
                                s.cbTeam.SelectedItem = t
                                s.nudSchicht.Value = 3
                                s.btnspeichern.PerformClick()
                                s.btnloeschen.PerformClick()
                                s.nudSchicht.Value = 2
                                s.btnloeschen.PerformClick()
                            End Sub)
        Assert.Equal(3, Programm.Meldungen.Count)
        Assert.Contains("Keine Daten zum Ändern vorhanden", Programm.Meldungen(0))
        Assert.Contains("Keine Schicht zum löschen ausgewählt", Programm.Meldungen(1))
        Assert.Contains("da sie noch aktiv ist", Programm.Meldungen(2))
        Assert.Equal(3, New NG_HistorieTableAdapter().Get_IST_Verlauf(2, Heute(), t).Rows.Count)
        Call New NG_EinstellungenTableAdapter().UpdateStatus(1, t)
    End Sub

End Class
