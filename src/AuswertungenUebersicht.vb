' Builds and periodically refreshes a dashboard with one tile per active team: a clickable label,
' a 3D pie chart and, while a stop lasts, a marker showing its minutes. Load sets the group filter
' from the user's rights and reads whether staffing counts are shown, then calls
' Anzeige_aktualisieren(True) to create the controls; each timer tick calls it with False to
' update them in place. Controls are found again by prefix plus team name (btnTeam, ch, bild,
' textakt), so the build path, the update path and the cleanup loops depend on the same naming.
' Per team, time sums by category come from a summary table, and the team's history row supplies
' shift, mode, staff count and the start of the current segment. The team status then decides how
' the seconds elapsed since that row are added before the utilisation percentage and tile colors
' are set.
Imports System.Windows.Forms.DataVisualization.Charting
Public Class AuswertungenUebersicht
    ''' <summary>
    ''' Sets the MDI parent before the form is shown; Load sets it again.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        MdiParent = NGMain
    End Sub

    ''' <summary>
    ''' Team name taken from the clicked label's control name with the btnTeam prefix removed; it is
    ''' set in Diagramm_anzeigen before the diagram form is shown.
    ''' </summary>
    Public NameTeam As String
    ''' <summary>
    ''' True when the settings column MA reads JA; then running or stopped teams get a staff count
    ''' suffix in their label text.
    ''' </summary>
    Dim MAAnzeige As Boolean
    ''' <summary>
    ''' Stops the refresh timer before leaving, so no tick runs against a form that is closing.
    ''' </summary>
    Private Sub btnAuswertungen_Click(sender As Object, e As EventArgs) Handles btnAuswertungen.Click
        Timeraktualisieren.Enabled = False
        Auswertungen.MdiParent = NGMain
        Auswertungen.Show()
        Auswertungen.Activate()
        Close()
    End Sub
    Private Sub AuswertungenUebersicht_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MdiParent = NGMain
        ' The Gruppe flag of the current user's first row decides below whether a restricted user
        ' is filtered by group or by a single team.
        NGMain.BereichGruppe = CType(NG_BenutzerverwaltungTableAdapter.GetZeileBenutzer(NGMain.Benutzer).Rows.Item(0).Item("Gruppe"), Boolean)
        For Each Row As DataRow In NG_GruppenTableAdapter.GetData
            cbGruppe.Items.Add(Row.Item("GruppenName"))
        Next
        ' Users whose rights are neither AdminRecht nor the all-rights string get a fixed filter:
        ' the combo is disabled and, for group users, preset to the group held in Rechte.
        If NGMain.Rechte <> "AdminRecht" And NGMain.Rechte <> My.Resources.ProjektStrings.alleStr Then
            If NGMain.BereichGruppe = True Then
                ' The handler is detached while the item is preset, so that selection change does
                ' not dispose and rebuild tiles; the first build happens at the end of Load.
                RemoveHandler cbGruppe.SelectedIndexChanged, AddressOf cbGruppe_SelectedIndexChanged
                cbGruppe.SelectedItem = NGMain.Rechte
                AddHandler cbGruppe.SelectedIndexChanged, AddressOf cbGruppe_SelectedIndexChanged
            End If
            cbGruppe.Enabled = False
        End If
        If Login_NG.Abfrage_Spalte("NG_AuswertungsEinstellungen", "MA") = "JA" Then
            MAAnzeige = True
        Else
            MAAnzeige = False
        End If
        ' The shift edit button follows the user's Schichtbearbeiten flag, but it is disabled
        ' whenever the first semicolon-separated part of the command line is Auswertungen.
        btnletzterTakt.Enabled = CType(NG_BenutzerverwaltungTableAdapter.GetZeileBenutzer(NGMain.Benutzer).Rows.Item(0).Item("Schichtbearbeiten"), Boolean)
        If Command().Split(";"c)(0) = "Auswertungen" Then btnletzterTakt.Enabled = False
        ' The timer is given its interval here but is only enabled at the end of
        ' Anzeige_aktualisieren.
        Timeraktualisieren.Interval = My.Settings.Cockpit_Intervall
        Anzeige_aktualisieren(True)
    End Sub

    Private Sub btnzurueck_Click(sender As Object, e As EventArgs) Handles btnzurueck.Click
        Close()
    End Sub

    Sub Timeraktualisieren_Tick(sender As Object, e As EventArgs) Handles Timeraktualisieren.Tick
        Anzeige_aktualisieren(False)
    End Sub
    ''' <summary>
    ''' Unlike Diagramm_anzeigen, this leaves NameTeam unchanged and closes this form.
    ''' </summary>
    Private Sub btnDiagramm_Click(sender As Object, e As EventArgs) Handles btnDiagramm.Click
        Timeraktualisieren.Enabled = False
        Schichtdiagramm.Show()
        Schichtdiagramm.Activate()
        Close()
    End Sub
    ''' <summary>
    ''' Attached to every team label at build time; the clicked button is the active control, so its
    ''' name without btnTeam gives the team.
    ''' </summary>
    Private Sub Diagramm_anzeigen(sender As Object, e As EventArgs)
        Dim x As Date = DatumZeitTableAdapter.GetDatum()
        Timeraktualisieren.Enabled = False
        NameTeam = Replace(ActiveControl.Name, "btnTeam", "")
        Schichtdiagramm.Show()
        ' Hides this form instead of closing it, unlike the other navigation handlers.
        Hide()
    End Sub
    Private Sub btnletzterTakt_Click(sender As Object, e As EventArgs) Handles btnletzterTakt.Click
        Timeraktualisieren.Enabled = False
        Schichtbearbeiten.MdiParent = NGMain
        Schichtbearbeiten.Show()
        Schichtbearbeiten.Activate()
        Close()
    End Sub
    ''' <summary>
    ''' Aufbau True creates all tiles, False updates the existing ones. Control variables are
    ''' declared once and replaced by fresh instances after each use, so every team gets its own
    ''' objects.
    ''' </summary>
    Private Sub Anzeige_aktualisieren(Aufbau As Boolean)
        Dim ButtonLabel As New Button
        Dim xPosition As Integer = 240 'Aktuelle Position nach rechts - Diagramm1 immer 240
        Dim yPosition As Integer = 100 'Aktuelle Position nach unten
        Dim ChartNG As New DataVisualization.Charting.Chart 'Chart / Diagramm
        Dim SerieNG As New Series  'Dezeichnung der Zugehörigen Serie
        Dim ChartAreaNG As New ChartArea 'Fester Flächeninhalt des Charts
        Dim Var_et, Var_prod, Var_org, Var_tech, Var_WO, Var_nok As Double 'Variable für Anwesend. verfügbarkeit berechnen auf Basis der Historie und Stoerzeiten
        Dim Schichtdatum As Date
        Dim Var_nutzungsgrad As Double = 0
        Dim Schichtnummer As Byte = 0
        ' Six colors, in the order of the six pie points added below: production, organisational,
        ' technical, planned, remainder and current stop.
        Dim Farben(5) As Color                      'Statusfarben
        Dim Var_hintergrund As Color
        Dim Schicht_sel As DataRow
        Dim RestIst As Integer = 0
        Dim Var_modus As Integer
        Dim Schriftgröße As Single
        ' Both reference times are read once per refresh, so every team is measured against the
        ' same moment.
        Dim Startzeit As DateTime = DatumZeitTableAdapter.GetDatumZeit()
        Dim Aktuelledatum As DateTime = DatumZeitTableAdapter.GetDatum()
        Dim TagewechselSel As Single = 0
        Dim EinstellungenTakt As New DataTable
        Dim Var_akt As Double
        Dim VorjahresProduktion As Double = 0
        Dim Mitarbeiter As String = ""
        Dim Schicht As Integer
        Dim TeamName As String
        Dim TeamStatus As Byte
        Dim TeamFarbe As Color
        Dim StoerDauer As New DataTable
        Dim LabelIstZeit As New Label
        Dim BildInfo As New PictureBox
        Dim BildHinzufügen As Boolean = False
        Dim EinstellungenHistorie As New DataTable

        ' The timer stays off while tiles are built or updated and is enabled again at the end.
        Timeraktualisieren.Enabled = False
        EinstellungenTakt.Clear()

        Farben(0) = pbprod.BackColor
        Farben(1) = pborg.BackColor
        Farben(2) = pbtech.BackColor
        Farben(3) = pbgeplant.BackColor
        Farben(4) = pbunb.BackColor
        Farben(5) = pbakt.BackColor

        'Teams nach Gruppe anzeigen
        If NGMain.Rechte = "AdminRecht" Or NGMain.Rechte = My.Resources.ProjektStrings.alleStr Then
            ' Admins and all-rights users see all active teams when no group is chosen, otherwise
            ' the chosen group; restricted users see their group or only the team named in Rechte.
            If cbGruppe.Text = "" Then
                EinstellungenTakt = NG_EinstellungenTableAdapter.GetaktiveTeams
            Else
                EinstellungenTakt = NG_EinstellungenTableAdapter.GetZeilenaktiveGruppe(cbGruppe.Text)
            End If
        Else
            If NGMain.BereichGruppe = True Then
                EinstellungenTakt = NG_EinstellungenTableAdapter.GetZeilenaktiveGruppe(cbGruppe.Text)
            Else
                EinstellungenTakt = NG_EinstellungenTableAdapter.GetZeileTeam(NGMain.Rechte)
            End If
        End If
        'Alle NG Elemente löschen wenn nicht Anzahl in Einstellungen = ANzahl Charts
        If (EinstellungenTakt.Rows.Count <> Me.Controls.OfType(Of DataVisualization.Charting.Chart)().Count Or EinstellungenTakt.Rows.Cast(Of DataRow)().Any(Function(r) Not Me.Controls.ContainsKey("ch" & r("TeamName").ToString))) And Aufbau = False Then
            ' Runs backwards because Dispose takes the control out of Controls, which would shift
            ' later indices in a forward loop. Team labels are matched by their NG: text, the
            ' other controls by name prefix.
            For i As Integer = Me.Controls.Count - 1 To 0 Step -1
                If Me.Controls(i).Text Like "NG:*" Or Me.Controls(i).Name Like "ch*" Or Me.Controls(i).Name Like "textakt*" Or Me.Controls(i).Name Like "bild*" Then
                    Me.Controls(i).Dispose()
                End If
            Next
            ' From here on every team takes the build path.
            Aufbau = True
        End If
        ' Only the first history row matching a team is used below.
        EinstellungenHistorie = NG_HistorieTableAdapter.GetletzteZeileAlle()
        StoerDauer = SummenTorteTableAadpter.GetSummenTorte
        For Each row As DataRow In EinstellungenTakt.Rows
            Schriftgröße = 14                                   'Standartschriftgröße
            Var_akt = 0                                         'Defaultwert aktuelle Stoerzeit auf 0
            Schicht = 1                                         'Defaultwert Schichtgröße  auf 1
            BildHinzufügen = False
            RestIst = 0
            Var_modus = 0
            VorjahresProduktion = 0
            If MAAnzeige = True Then Mitarbeiter = ""
            TeamName = row("TeamName").ToString
            TeamStatus = CType(row.Item("Status"), Byte)
            ' A missing history row, or one whose Datum is not today, leaves Schichtnummer at 0
            ' and mode, staff count and elapsed time at their defaults.
            If EinstellungenHistorie.Select("TeamName='" & TeamName & "'").Length = 0 Then
                Schichtnummer = 0
            ElseIf EinstellungenHistorie.Select("TeamName='" & TeamName & "'")(0)("Datum").ToString = Aktuelledatum.Date.ToString Then
                Schicht_sel = EinstellungenHistorie.Select("TeamName='" & TeamName & "'")(0)
                ' Tagwechsel is subtracted in days from Datum to give the shift date, e.g. Datum
                ' today with Tagwechsel 1 gives yesterday.
                TagewechselSel = CType(Schicht_sel("Tagwechsel"), Single) * -1
                Schichtdatum = CType(Schicht_sel("Datum"), Date).AddDays(TagewechselSel)
                Schichtnummer = CType(Schicht_sel("Schicht"), Byte)
                ' Staff count; it stays 1 when there is no current row.
                Schicht = CType(Schicht_sel("Mitarbeiter"), Integer)
                Var_modus = CType(Schicht_sel("Modus"), Integer)
                ' Seconds from the history row's date and time to Startzeit, e.g. a row at
                ' 06:00:00 and a refresh at 06:30:00 give 1800.
                VorjahresProduktion = CType(Startzeit.Subtract(CType(CType(Schicht_sel("Datum"), Date).ToString("dd.MM.yyyy") & " " & Schicht_sel("Zeit").ToString, Date)).TotalSeconds, Double) 'Umrechnung Zeitstempel
                ' In modes above 3 the elapsed time counts per person: 1800 s with 3 staff becomes
                ' 5400.
                If Var_modus > 3 Then VorjahresProduktion = VorjahresProduktion * Schicht
                ' And binds tighter than Or, so this holds when MAAnzeige is set and the status is
                ' 2 or 3.
                If MAAnzeige = True And TeamStatus = 2 Or MAAnzeige = True And TeamStatus = 3 Then
                    Dim MASOll As Integer = CType(NG_EinstellungenMATableAdapter.GetZeileTeam(TeamName).Rows.Item(0).Item("MASoll"), Integer)
                    ' A target from 1 to 99 is shown as actual/target, e.g. 3/4MA; any other
                    ' target shows only the actual count.
                    If MASOll > 0 And MASOll < 100 Then
                        Mitarbeiter = "  " & Schicht.ToString & "/" & MASOll.ToString & "MA"
                    Else
                        Mitarbeiter = "  " & Schicht.ToString & "MA"
                    End If
                End If
            Else
                Schichtnummer = 0
            End If
            'Schichttermbelegung berechnen
            'Produktion
            If StoerDauer.Select("Reihe = 'PZ' AND TeamName='" & TeamName & "' and Schicht = " & Schichtnummer.ToString & " and Datum = '" & Schichtdatum.ToString & "'").Length = 0 Then
                Var_prod = 0
            Else
                Var_prod = CType(StoerDauer.Compute("SUM(Summe)", "Reihe = 'PZ' And TeamName='" & TeamName & "' and Schicht = " & Schichtnummer.ToString & " and Datum = '" & Schichtdatum.ToString & "'"), Double)
            End If
            'Organisatorisch
            If StoerDauer.Select("Reihe = 'ORGST' AND TeamName='" & TeamName & "' and Schicht = " & Schichtnummer.ToString & " and Datum = '" & Schichtdatum.ToString & "'").Length = 0 Then
                Var_org = 0
            Else
                Var_org = CType(StoerDauer.Compute("SUM(Summe)", "Reihe = 'ORGST' AND TeamName='" & TeamName & "' and Schicht = " & Schichtnummer.ToString & " and Datum = '" & Schichtdatum.ToString & "'"), Double)
            End If
            'Technisch
            If StoerDauer.Select("Reihe = 'TECHST' AND TeamName='" & TeamName & "' and Schicht = " & Schichtnummer.ToString & " and Datum = '" & Schichtdatum.ToString & "'").Length = 0 Then
                Var_tech = 0
            Else
                Var_tech = CType(StoerDauer.Compute("SUM(Summe)", "Reihe = 'TECHST' AND TeamName='" & TeamName & "' and Schicht = " & Schichtnummer.ToString & " and Datum = '" & Schichtdatum.ToString & "'"), Double)
            End If
            'Geplanter Stillstand
            If StoerDauer.Select("Reihe = 'GEPLST' and TeamName='" & TeamName & "' and Schicht = " & Schichtnummer.ToString & " and Datum = '" & Schichtdatum.ToString & "'").Length = 0 Then
                Var_WO = 0
            Else
                Var_WO = CType(StoerDauer.Compute("SUM(Summe)", "Reihe = 'GEPLST' and TeamName='" & TeamName & "' and Schicht = " & Schichtnummer.ToString & " and Datum = '" & Schichtdatum.ToString & "'"), Double)
            End If
            'NOK
            If StoerDauer.Select("Reihe = 'NOK' and TeamName='" & TeamName & "' and Schicht = " & Schichtnummer.ToString & " and Datum = '" & Schichtdatum.ToString & "'").Length = 0 Then
                Var_nok = 0
            Else
                Var_nok = CType(StoerDauer.Compute("SUM(Summe)", "Reihe = 'NOK' and TeamName='" & TeamName & "' and Schicht = " & Schichtnummer.ToString & " and Datum = '" & Schichtdatum.ToString & "'"), Double)
            End If
            'Gesamte Zeit
            If StoerDauer.Select("Reihe = 'EZ' and TeamName='" & TeamName & "' and Schicht = " & Schichtnummer.ToString & " and Datum = '" & Schichtdatum.ToString & "'").Length = 0 Then
                Var_et = 0
            Else
                ' The total excludes planned standstill and adds NOK time, e.g. EZ 28800, GEPLST
                ' 1800 and NOK 600 give 27600; without EZ rows the total stays 0 even when other
                ' categories have sums.
                Var_et = CType(StoerDauer.Compute("SUM(Summe)", "Reihe = 'EZ' and TeamName='" & TeamName & "' and Schicht = " & Schichtnummer.ToString & " and Datum = '" & Schichtdatum.ToString & "'"), Double) - Var_WO + Var_nok
            End If
            'Nutzungsgrad berechnen
            If Var_et > 0 Then
                ' Productive share of the total in percent, rounded to two decimals by formatting
                ' and parsing back, e.g. 20700 of 27600 gives 75.00; a total of 0 gives 0 instead
                ' of a division by zero.
                Var_nutzungsgrad = CType((Var_prod / Var_et * 100).ToString("0.00"), Double)
            Else
                Var_nutzungsgrad = 0
            End If

            'Farbe der Markier
            Select Case TeamStatus
                ' Status 1 and 4 keep the stored sums; 2 and 3 first add the seconds elapsed since
                ' the history row and then recompute the percentage.
                Case 1
                    Var_hintergrund = Color.LightSlateGray
                    If Var_et > 0 Then
                        Var_nutzungsgrad = CType((Var_prod / Var_et * 100).ToString("0.00"), Double)
                    Else
                        Var_nutzungsgrad = 0
                    End If
                Case 2
                    ' Mode 6 shows yellow and adds the elapsed time only to the total, which
                    ' lowers the percentage.
                    If Var_modus = 6 Then
                        Var_hintergrund = Color.Yellow
                        Var_et = Var_et + VorjahresProduktion
                        If Var_et > 0 Then
                            Var_nutzungsgrad = CType((Var_prod / Var_et * 100).ToString("0.00"), Double)
                        Else
                            Var_nutzungsgrad = 0
                        End If
                    Else
                        Var_hintergrund = Color.Green
                        ' Otherwise the team counts as producing, and the elapsed time raises both
                        ' production and total.
                        Var_prod = Var_prod + VorjahresProduktion
                        Var_et = Var_et + VorjahresProduktion
                        If Var_et > 0 Then
                            Var_nutzungsgrad = CType((Var_prod / Var_et * 100).ToString("0.00"), Double)
                        Else
                            Var_nutzungsgrad = 0
                        End If
                    End If
                Case 3
                    If Var_modus = 6 Then
                        Var_hintergrund = Color.Yellow
                        Var_et = Var_et + VorjahresProduktion
                        If Var_et > 0 Then
                            Var_nutzungsgrad = CType((Var_prod / Var_et * 100).ToString("0.00"), Double)
                        Else
                            Var_nutzungsgrad = 0
                        End If
                    Else
                        Var_hintergrund = Color.Red
                        Var_et = Var_et + VorjahresProduktion
                        If Var_et > 0 Then
                            Var_nutzungsgrad = CType((Var_prod / Var_et * 100).ToString("0.00"), Double)
                        Else
                            Var_nutzungsgrad = 0
                        End If
                        ' A stopped team also shows the elapsed time as the separate current-stop
                        ' slice. RestIst is that time in minutes, divided by the staff count in
                        ' modes above 3 to undo the per-person multiplication, e.g. 5400 s with 3
                        ' staff gives 90, then 30; the Integer conversion rounds halves to even.
                        Var_akt = VorjahresProduktion
                        RestIst = CType((VorjahresProduktion / 60), Integer)
                        If Var_modus > 3 Then
                            RestIst = CType((RestIst / CType(Schicht, Double)), Integer)
                        End If
                    End If
                Case 4
                    Var_hintergrund = Color.Blue
                    If Var_et > 0 Then
                        Var_nutzungsgrad = CType((Var_prod / Var_et * 100).ToString("0.00"), Double)
                    Else
                        Var_nutzungsgrad = 0
                    End If
            End Select
            ' The tile color compares the percentage with the absolute value of the team's
            ' Nutzungsgrad target: below it gives light coral, equal or above gives light green,
            ' and no total gives light gray; the CockpitNG_Status setting, when off, forces gray.
            If Var_et = 0 Then 'Keine Information / Stillstand
                Var_nutzungsgrad = 0
                TeamFarbe = Color.LightGray
            ElseIf Var_nutzungsgrad < Convert.ToDouble(Math.Abs(CType(row.Item("Nutzungsgrad"), System.Decimal))) Then
                TeamFarbe = Color.LightCoral
            Else
                TeamFarbe = Color.LightGreen
            End If
            If My.Settings.CockpitNG_Status = False Then TeamFarbe = Color.LightGray
            If Aufbau = True Then
                Me.Controls.Add(ButtonLabel)
                With ButtonLabel
                    .Text = "NG: " & Var_nutzungsgrad.ToString("0.00") & "%" & "  " & TeamName & Mitarbeiter
                    .Size = New System.Drawing.Size(250, 40)
                    .AutoSize = True
                    .Location = New System.Drawing.Point(xPosition, yPosition)
                    .Font = New System.Drawing.Font("Arial", 14, FontStyle.Regular)
                    ' The button auto-sizes to its text, and the font shrinks in 0.5 steps,
                    ' switching to bold, until the width is at most 250.
                    Do While .Size.Width > 250
                        Schriftgröße = Schriftgröße - 0.5
                        .Font = New System.Drawing.Font("Arial", Schriftgröße, FontStyle.Bold)
                        .Size = New System.Drawing.Size(250, 40)
                    Loop
                    ' The update path and Diagramm_anzeigen find the label by this name; the
                    ' cleanup loops match it by its NG: text instead.
                    .Name = "btnTeam" & TeamName
                End With
                AddHandler ButtonLabel.Click, AddressOf Diagramm_anzeigen
                ButtonLabel = New Button 'Neues Element anlegen - sonst Diagramm nicht adressierbar

                'Diagramm hinzufügen
                Me.Controls.Add(ChartNG)
                ' The rebuild check at the top and the update path look up the chart by this name.
                ChartNG.Name = "ch" & TeamName
                ChartNG.Size = New System.Drawing.Size(250, 250)
                ' The chart sits 45 px below the label, in the same column.
                ChartNG.Location = New System.Drawing.Point(xPosition, yPosition + 45)
                With ChartNG
                    .BorderSkin.SkinStyle = BorderSkinStyle.Raised
                    .BorderSkin.PageColor = SystemColors.Control
                    .Series.Clear()
                    .Series.Add(SerieNG)
                    .ChartAreas.Clear()
                    .ChartAreas.Add(ChartAreaNG)
                    ChartAreaNG.BackColor = TeamFarbe
                    With ChartAreaNG
                        ' Position values are percentages of the chart, so the plot fills the
                        ' middle 80 percent with a 10 percent margin.
                        .Position.Height = 80
                        .Position.Width = 80
                        .Position.X = 10
                        .Position.Y = 10
                        .Area3DStyle.Enable3D = True
                        .Area3DStyle.Rotation = -90
                    End With
                    .Palette = DataVisualization.Charting.ChartColorPalette.None
                    ' Custom palette colors are applied to the pie points in order, so Farben
                    ' lines up with the six points added below.
                    .PaletteCustomColors = Farben
                    .BackColor = Var_hintergrund
                    With SerieNG
                        .ChartArea = ChartAreaNG.Name
                        .ChartType = DataVisualization.Charting.SeriesChartType.Pie
                        .Points.AddXY("", Var_prod)
                        .Points.AddXY("", Var_org)
                        .Points.AddXY("", Var_tech)
                        .Points.AddXY("", Var_WO)
                        ' The remainder slice is the total minus all other slices, e.g. 27600
                        ' minus 20700, 1200, 900, 1800 and 0 gives 3000.
                        .Points.AddXY("", Var_et - Var_prod - Var_org - Var_tech - Var_WO - Var_akt)
                        .Points.AddXY("", Var_akt)
                        .Name = "Spalte" & TeamName
                    End With
                End With
                'Neue Elemente erstellen - Adressierbarkeit Chart und Säule
                ChartNG = New DataVisualization.Charting.Chart
                SerieNG = New Series
                ChartAreaNG = New ChartArea

                'Ist Status setzen
                If RestIst > 1 Then
                    ' The marker and minutes label are added only when the stop exceeds one
                    ' minute, 298 and 293 px below the label, under the 250 px chart.
                    Me.Controls.Add(BildInfo)
                    BildInfo.Size = New System.Drawing.Size(47, 14)
                    BildInfo.Location = New System.Drawing.Point(xPosition + 3, yPosition + 298)
                    BildInfo.BackColor = Color.Coral
                    BildInfo.BorderStyle = BorderStyle.Fixed3D
                    BildInfo.Name = "bild" & TeamName
                    BildInfo = New PictureBox
                    Me.Controls.Add(LabelIstZeit)
                    With LabelIstZeit
                        .Text = ": " & RestIst.ToString & " " & My.Resources.ProjektStrings.MinutenStr
                        .Size = New System.Drawing.Size(200, 40)
                        .AutoSize = True
                        .Location = New System.Drawing.Point(xPosition + 50, yPosition + 293)
                        .Font = New System.Drawing.Font("Arial", 14, FontStyle.Bold)
                        ' Schriftgröße is shared with the label loop above, so this loop continues
                        ' from the size that loop reached, even though the font was first reset to
                        ' 14.
                        Do While .Size.Width > 200
                            Schriftgröße = Schriftgröße - 0.5
                            .Font = New System.Drawing.Font("Arial", Schriftgröße, FontStyle.Bold)
                            .Size = New System.Drawing.Size(200, 40)
                        Loop
                        .Name = "textakt" & TeamName
                    End With
                    LabelIstZeit = New Label
                End If
            Else
                ' Update path: the label and chart are found by name and refreshed; the rebuild
                ' check at the top guarantees that the chart exists.
                Dim NGLabel As Control = Me.Controls.Item("btnTeam" & TeamName)
                With NGLabel
                    .Text = "NG: " & Var_nutzungsgrad.ToString("0.00") & "%" & "  " & TeamName & Mitarbeiter
                    Do While .Size.Width > 250
                        Schriftgröße = Schriftgröße - 0.5
                        .Font = New System.Drawing.Font("Arial", Schriftgröße, FontStyle.Bold)
                        .Size = New System.Drawing.Size(250, 40)
                    Loop
                End With
                Dim NG_Chart As DataVisualization.Charting.Chart = Me.Controls.Item("ch" & TeamName)
                With NG_Chart
                    .BackColor = Var_hintergrund
                    ' The series and chart area are replaced on every refresh rather than having
                    ' their points edited; fresh objects are created after use, so no two charts
                    ' share a series.
                    .Series.Clear()
                    .Series.Add(SerieNG)
                    .ChartAreas.Clear()
                    .ChartAreas.Add(ChartAreaNG)
                    ChartAreaNG.BackColor = TeamFarbe
                    With ChartAreaNG
                        .Position.Height = 80
                        .Position.Width = 80
                        .Position.X = 10
                        .Position.Y = 10
                        .Area3DStyle.Enable3D = True
                        .Area3DStyle.Rotation = -90
                    End With
                    .Palette = DataVisualization.Charting.ChartColorPalette.None
                    .PaletteCustomColors = Farben
                    .BackColor = Var_hintergrund
                    With SerieNG
                        .ChartArea = ChartAreaNG.Name
                        .ChartType = DataVisualization.Charting.SeriesChartType.Pie
                        .Points.AddXY("", Var_prod)
                        .Points.AddXY("", Var_org)
                        .Points.AddXY("", Var_tech)
                        .Points.AddXY("", Var_WO)
                        .Points.AddXY("", Var_et - Var_prod - Var_org - Var_tech - Var_WO - Var_akt)
                        .Points.AddXY("", Var_akt)
                        .Name = "Spalte" & TeamName
                        .XValueType = ChartValueType.String
                    End With
                End With
                SerieNG = New Series
                ChartAreaNG = New ChartArea

                'Suche nach Bildelement und Label für Grund Station
                For i As Integer = Me.Controls.Count - 1 To 0 Step -1
                    ' A set BildHinzufügen means a marker for this team already exists, not that
                    ' one has to be added.
                    If Me.Controls(i).Name = "bild" & TeamName Then
                        BildHinzufügen = True
                    End If
                Next
                ' A needed but missing marker is created as in the build path, a needed and
                ' present one only gets its minutes text updated, and an unneeded but present one
                ' is disposed together with its label.
                If RestIst > 1 Then
                    'Wenn Bildelement nicht vorhanden - Bild und Label erstellen
                    If BildHinzufügen = False Then
                        Me.Controls.Add(BildInfo)
                        BildInfo.Size = New System.Drawing.Size(47, 14)
                        BildInfo.Location = New System.Drawing.Point(xPosition + 3, yPosition + 298)
                        BildInfo.BackColor = Color.Coral
                        BildInfo.BorderStyle = BorderStyle.Fixed3D
                        BildInfo.Name = "bild" & TeamName
                        BildInfo = New PictureBox
                        Me.Controls.Add(LabelIstZeit)
                        With LabelIstZeit
                            .Text = ": " & RestIst.ToString & " " & My.Resources.ProjektStrings.MinutenStr
                            .Size = New System.Drawing.Size(200, 40)
                            .AutoSize = True
                            .Location = New System.Drawing.Point(xPosition + 50, yPosition + 293)
                            .Font = New System.Drawing.Font("Arial", 14, FontStyle.Bold)
                            Do While .Size.Width > 200
                                Schriftgröße = Schriftgröße - 0.5
                                .Font = New System.Drawing.Font("Arial", Schriftgröße, FontStyle.Bold)
                                .Size = New System.Drawing.Size(200, 40)
                            Loop
                            .Name = "textakt" & TeamName
                        End With
                        LabelIstZeit = New Label
                    Else
                        Me.Controls.Item("textakt" & TeamName).Text = ": " & RestIst.ToString & " " & My.Resources.ProjektStrings.MinutenStr
                    End If
                Else
                    'Wenn Bildelement vorhanden  - alle dispose
                    If BildHinzufügen = True Then
                        Me.Controls.Item("textakt" & TeamName).Dispose()
                        Me.Controls.Item("bild" & TeamName).Dispose()
                    End If
                End If
            End If
            ' Tiles advance 350 px to the right and wrap to x 240, 350 px lower, when x plus 270
            ' exceeds the form width; e.g. a 1300 px form holds tiles at 240, 590 and 940, because
            ' 1290 plus 270 exceeds 1300.
            xPosition = xPosition + 350
            If xPosition + 270 > Me.Size.Width Then
                xPosition = 240
                yPosition = yPosition + 350
            End If
        Next
        Timeraktualisieren.Enabled = True
        EinstellungenHistorie = New DataTable
    End Sub

    ''' <summary>
    ''' Any group change disposes all tiles, using the same matching rules as the rebuild check, and
    ''' builds them again for the selected group.
    ''' </summary>
    Private Sub cbGruppe_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbGruppe.SelectedIndexChanged
        Timeraktualisieren.Enabled = False
        For i As Integer = Me.Controls.Count - 1 To 0 Step -1
            If Me.Controls(i).Text Like "NG:*" Or Me.Controls(i).Name Like "ch*" Or Me.Controls(i).Name Like "textakt*" Or Me.Controls(i).Name Like "bild*" Then
                Me.Controls(i).Dispose()
            End If
        Next
        Anzeige_aktualisieren(True)
    End Sub

    Private Sub pbBrasanex_Click(sender As Object, e As EventArgs) Handles pbBrasanex.Click
        ' Opens a fixed web address with the system's default handler.
        System.Diagnostics.Process.Start("www.consulting.example")
    End Sub
    ''' <summary>
    ''' Writes a timestamped entry with the given severity to the Zeitlog file in the application
    ''' folder; AutoFlush writes each entry to disk immediately.
    ''' </summary>
    Private Sub Zeitlog_schreiben(Text As String, Art As TraceEventType)
        My.Application.Log.DefaultFileLogWriter.BaseFileName = System.IO.Path.Combine(Application.StartupPath, "Zeitlog")
        My.Application.Log.DefaultFileLogWriter.AutoFlush = True
        My.Application.Log.WriteEntry(Now & " " & Text, Art)
    End Sub
End Class
