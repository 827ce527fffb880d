' Evaluation screens of one shift (J24-J28): cockpit, shift diagram with print and stoppage list,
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

    Private Shared Function Schicht_anlegen() As String
        Dim t = Eindeutig("D")
        Dim id = Team_anlegen(t, Eindeutig("K"), pcName:="pc-" & t)
        Dim h As New NG_HistorieTableAdapter()
        h.InsertStatusDatumZeit(Heute(), "08:00:00", id, False, 10, 0, " ", 2, 1, 0, 1, 0, 0)
        h.InsertStatusDatumZeit(Heute(), "09:00:00", id, True, 0, 3600, "", 2, 1, 0, 1, 60, 0)
        h.InsertStatusDatumZeit(Heute(), "09:30:00", id, False, 1, 1800, "Materialmangel", 2, 1, 0, 1, 0, 0)
        Return t
    End Function

    ' Opens the cockpit as the monitor's button does, and the team's diagram by a click on its button.
    Private Shared Sub Diagramm_oeffnen(t As String)
        Dim c = MyProject.Forms.AuswertungenUebersicht
        c.Show()
        Dim knopf = CType(c.Controls("btnTeam" & t), Button)
        c.ActiveControl = knopf
        knopf.PerformClick()
    End Sub

    ' J24: the cockpit shows the team's NG and its pie from the shift's sums, in the idle colour.
    <Fact>
    Public Sub J24_Cockpit_zeigt_Team_mit_NG_und_Torte()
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

    ' J25: a click on the team opens its shift diagram with the sums, NG and the SOLL/IST series.
    <Fact>
    Public Sub J25_Schichtdiagramm_zeigt_Summen_und_Verlauf()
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
                                soll = d.chMonitor.Series("SOLLprodZeit").Points.Select(Function(p) p.YValues(0)).ToArray()
                                ist = d.chMonitor.Series("ISTprodZeit").Points.Select(Function(p) p.YValues(0)).ToArray()
                            End Sub)
        Assert.Empty(Programm.Meldungen)
        Assert.Equal("66,67 %", ng)
        Assert.Equal("60", stueck)
        Assert.Equal("Materialmangel", stoer)
        Assert.Equal("30,00 min.", dauer)
        Assert.Equal({0.0, 51.0, 76.5}, soll)
        Assert.Equal({0.0, 60.0, 60.0}, ist)
    End Sub

    ' Presses OK in the print dialog and closes the print preview while the UI thread waits in them.
    Private Shared Function Dialoge_beantworten(form As Control, bis As Threading.ManualResetEvent) As Threading.Thread
        Dim th As New Threading.Thread(Sub()
                                           Do Until bis.WaitOne(300)
                                               If form.IsDisposed Then Exit Do
                                               form.BeginInvoke(New Action(Sub()
                                                                               For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                                                                   If TypeOf f Is PrintPreviewDialog Then
                                                                                       f.Close()
                                                                                   ElseIf f.Modal AndAlso Not f.GetType().Name.Contains("MessageBox") AndAlso TypeOf f.AcceptButton Is Button Then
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

    ' J26: print preview opens and closes, and printing writes a PDF through the CUPS PDF printer.
    <Fact>
    Public Sub J26_Schichtdiagramm_drucken_und_Vorschau()
        Dim t = Schicht_anlegen()
        Dim ordner = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        Dim vorher As Integer = If(Directory.Exists(ordner), Directory.GetFiles(ordner, "*.pdf").Length, 0)
        Dim fertig As New Threading.ManualResetEvent(False)
        Dim ziel As Control = Nothing
        Programm.Ausfuehren(Sub()
                                Diagramm_oeffnen(t)
                                ziel = MyProject.Forms.Schichtdiagramm
                            End Sub)
        Dialoge_beantworten(ziel, fertig)
        Try
            Programm.Ausfuehren(Sub()
                                    MyProject.Forms.Schichtdiagramm.btnDruckvorschau.PerformClick()
                                    MyProject.Forms.Schichtdiagramm.btnDrucken.PerformClick()
                                End Sub, 90)
        Finally
            fertig.Set()
        End Try
        Assert.Empty(Programm.Meldungen)
        Dim ende = DateTime.Now.AddSeconds(30)
        Do While (Not Directory.Exists(ordner) OrElse Directory.GetFiles(ordner, "*.pdf").Length <= vorher) AndAlso DateTime.Now < ende
            Threading.Thread.Sleep(500)
        Loop
        Assert.True(Directory.Exists(ordner) AndAlso Directory.GetFiles(ordner, "*.pdf").Length > vorher, "kein PDF in " & ordner)
    End Sub

    ' J27: the read-only stoppage list shows the stoppage with start, end, minutes, kind and reason.
    <Fact>
    Public Sub J27_Stoerungsliste_zeigt_Stoerung_der_Schicht()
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

    ' J28: Schichtbearbeiten (opened from the cockpit) moves the shift start, books scrap as the
    ' difference, and deletes the shift.
    <Fact>
    Public Sub J28_Schicht_bearbeiten_und_loeschen()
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

End Class
