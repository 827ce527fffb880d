' Recomputes and redraws the evaluation view when the refresh button is pressed. It turns the
' chosen team or group, date range, shift range and workpiece filter into one of several displays.
' With the scale option active it shows raw weighing rows or a weight-versus-tolerance chart and
' stops; with rbTakte it shows raw cycle rows in DGVTakte and stops. Otherwise it sums the
' SummeAbfrage rows by their Reihe code into time totals and percentages and lists them as
' label/textbox pairs in plAuswertung, then adds fault lists or charts (rbStoerungen) or
' period-by-period trend charts (rbTrend) in chAnzeige1 and chAnzeige2. State is shared through
' form fields such as TabelleGruppe, SummeAbfrage, FilterDaten, FilterWerkstueck, ZeilePC, the
' ListeStoerungen tables and the layout position PosZeilenAnzegeH/PosZeilenAnzegeV, which moves
' down as each control is placed.
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class Auswertungen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole refresh in the click handler with a wait cursor. Every Exit Sub below first
    ''' resets the cursor to Default, so any new early exit must do the same or the form keeps
    ''' showing the wait cursor.
    ''' </summary>
    Private Sub btnaktualisieren_Click(sender As Object, e As EventArgs) Handles btnaktualisieren.Click
        Dim AusWahlzeilL As DataRow

        ' Time totals are kept in the units of the Summe and SummeMA columns. The display divides
        ' them by 60 and appends "min.", so they are handled as seconds. Each one is filled from
        ' the rows of SummeAbfrage that carry one Reihe code.
        Dim EinsatzZeitB As Double = 0
        Dim prodZeitD As Double = 0
        Dim stueckP As Decimal = 0
        Dim StandzeitG As Double = 0
        Dim PauseH As Double = 0
        Dim sonstStillst As Double = 0
        Dim StillstN As Double = 0
        Dim qualError As Double = 0
        Dim StillstL As Double = 0
        Dim StillstM As Double = 0
        Dim sollZeitC As Double = 0
        Dim prodZeitP As Double
        Dim EinsatzZeitMA As Double

        ' Percentages derived from the time totals. They stay 0 when EinsatzZeitB is not positive,
        ' because the block that divides by it is skipped.
        Dim NG_GeamtP As Double = 0
        Dim NG_UeberlastP As Double = 0
        Dim OEEWert As Double
        Dim takteP As Integer = 0
        Dim teilOrg As Double = 0
        Dim teilTech As Double = 0
        Dim teilQual As Double = 0
        Dim teilVerfueg As Double = 0
        Dim teilLF As Double = 0
        Dim teilQF As Double = 0
        ' A single Label and TextBox instance is configured and added, then replaced with a new
        ' instance. Adding the same instance twice would only move it, not create a second row.
        Dim LabelUeberschrift As New Label
        Dim TextboxWerte As New TextBox
        Dim LFZeitH As Double
        Dim sollZeitA As Double
        ' Counts the rows written to the metric list and numbers their control names, so every
        ' label and textbox pair gets a distinct name.
        Dim zeilenleer As Integer = 0
        Dim BreiteSpalten As Integer = 0
        Dim vorbStorno As Double = 0
        Dim stueckStorno As Integer = 0
        Dim MAText As String = ""
        Dim ZiehzeitteilOEE As Double = 0
        ' Receives the number of teams in TabelleGruppe. The trend loop compares the per-team
        ' counter Durchlauf against it to recognise the last team of a period before moving to the
        ' next period.
        Dim AktuelleSchicht As Integer = 0

        ' TabelleGruppe is rebuilt on every refresh. In single-team mode it is filled by hand with
        ' the same TeamName and LFZeit columns, so later loops can walk teams the same way in both
        ' modes.
        TabelleGruppe = New DataTable
        Dim TeamName As String
        Dim NeueZeile As DataRow = TabelleGruppe.NewRow
        Dim Durchlauf As Integer = 0
        Dim Teilemenge As Decimal = 0
        Dim teilqforg As Double
        Dim Index As Integer
        SummeAbfrage = New DataTable
        ' The wait cursor is set here and restored before each exit below.
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

        ' Group mode applies only when the group box is enabled and holds a value. The "all" entry
        ' loads every active team; any other value loads the active teams of that group.
        If cbGruppe.Enabled And cbGruppe.Text <> "" Then
            If cbGruppe.Text = My.Resources.ProjektStrings.alleStr Then
                TabelleGruppe = NG_EinstellungenTableAdapter.GetaktiveTeams
            Else
                TabelleGruppe = NG_EinstellungenTableAdapter.GetZeilenaktiveGruppe(cbGruppe.Text)
                ' An empty group ends the refresh with a message, because every later query and
                ' loop needs at least one team row.
                If TabelleGruppe.Rows.Count = 0 Then
                    Me.Cursor = System.Windows.Forms.Cursors.Default
                    MsgBox("In dieser Gruppe sind keine aktiven Teams hinterlegt!", vbOKOnly, "Achtung")
                    Exit Sub
                End If
            End If

        Else
            ' And binds tighter than Or here. The condition is (no team and no group) or (no team
            ' and the group box disabled). A team alone is enough to continue.
            If cbTeam.Text = "" And cbGruppe.Text = "" Or cbTeam.Text = "" And cbGruppe.Enabled = False Then
                Me.Cursor = System.Windows.Forms.Cursors.Default
                MsgBox("Bitte Arbeitsplatz auswählen!", vbOKOnly, "Achtung")
                Exit Sub
            Else
                TabelleGruppe.Columns.Add("TeamName", Type.GetType("System.String"))
                TabelleGruppe.Columns.Add("LFZeit", Type.GetType("System.Double"))
                NeueZeile("TeamName") = cbTeam.Text
                ' Reads LFZeit from the first row of the team's settings. The team must exist in
                ' the settings table, because Rows(0) of an empty result throws.
                NeueZeile("LFZeit") = CDbl(NG_EinstellungenTableAdapter.GetZeileTeam(cbTeam.Text).Rows(0)("LFZeit"))
                TabelleGruppe.Rows.Add(NeueZeile)
            End If
        End If
        ' Set after both branches, so it is 1 in single-team mode and the number of active teams
        ' in group mode.
        AktuelleSchicht = TabelleGruppe.Rows.Count
        If cbWerkstueck.Text = My.Resources.ProjektStrings.alleStr OrElse cbWerkstueck.Text = "" Then
            ' "%" matches any workpiece in the SQL LIKE pattern used by the queries. A user entry
            ' such as "A*1" becomes "A%1", so "*" works as the wildcard in the combo box.
            FilterWerkstueck = "%"
        Else
            FilterWerkstueck = Replace(cbWerkstueck.Text, "*", "%")
        End If
        ' The general-workpiece entry replaces any pattern built above with the fixed text
        ' "allgemeines Werkstück", which is then matched literally.
        If cbWerkstueck.Text = My.Resources.ProjektStrings.allgWerkstueckStr Then
            FilterWerkstueck = "allgemeines Werkstück"
        End If
        ' FilterDaten is a form-level table. Its rows from the previous refresh are dropped before
        ' it is refilled.
        FilterDaten.Clear()

        ' The scale section runs only when the scale checkbox is visible. Its grids and chart are
        ' hidden first so that a non-scale evaluation does not leave them on screen.
        If chbWaage.Visible = True Then

            ChartWaage.Visible = False
            DGVWaage.Visible = False
            DGVTakte.Visible = False

            If chbWaage.Checked = True And chbWaage.Enabled = True Then
                Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
                ' CByte requires the shift boxes to hold whole numbers from 0 to 255. Date pickers
                ' are reduced to their date part, so the time of day never narrows the range.
                FilterDaten = Waage_HistorieTableAdapter.GetDatenWaage(dtpvon.Value.Date, dtpbis.Value.Date, CByte(nudvonSchicht.Text), CByte(nudbisSchicht.Text), cbTeam.Text, FilterWerkstueck)
                If FilterDaten.Rows.Count = 0 Then
                    Me.Cursor = System.Windows.Forms.Cursors.Default
                    MsgBox("Für diese Angaben sind keine Daten vorhanden!", vbOKOnly, "Info")
                    Exit Sub
                Else
                    ' In scale mode rbTakte shows the raw weighing rows in a grid and ends the
                    ' refresh. rbTrend draws the weight chart and also ends it.
                    If rbTakte.Checked = True Then
                        plAuswertung.Visible = False
                        DGVWaage.Visible = True
                        ' The loop below writes into Zeit, which a read-only column would reject,
                        ' so the column is made writable first.
                        FilterDaten.Columns("Zeit").ReadOnly = False
                        For Each AusWahlzeilL In FilterDaten.Rows
                            ' Each Zeit TimeSpan is rewritten as a fixed hh:mm:ss text. For
                            ' example, 7 hours, 5 minutes and 3 seconds becomes "07:05:03".
                            AusWahlzeilL("Zeit") = CType(AusWahlzeilL("Zeit"), TimeSpan).ToString("hh\:mm\:ss")
                        Next
                        DGVWaage.DataSource = FilterDaten
                        Controls.Add(DGVWaage)

                        With DGVWaage
                            .Location = New Point(251, 213)
                            .Name = "DGVWaage"

                            ' Tagwechsel is hidden and fixed widths are set by column name. These
                            ' names must match the columns returned by GetDatenWaage, or the
                            ' indexer throws.
                            .Columns("Tagwechsel").Visible = False
                            .Columns("IDNummer").Width = 70
                            .Columns("Datum").Width = 70
                            .Columns("Zeit").Width = 70
                            .Columns("Schicht").Width = 70
                            .Columns("Toleranz").Width = 70
                            .Columns("Werkstueck").Width = 150
                            .Columns("Werkstueck").HeaderText = "Werkstück"
                            ' The grid width is the sum of the visible column widths plus 65. For
                            ' example, visible widths totalling 500 give a 565-pixel grid. The
                            ' height is the height of the screen showing NGMain minus 310.
                            For Each column As DataGridViewColumn In DGVWaage.Columns
                                If column.Visible = True Then
                                    BreiteSpalten += column.Width
                                End If
                            Next
                            .Size = New Size(BreiteSpalten + 65, Screen.FromControl(NGMain).Bounds.Size.Height - 310)
                        End With
                        Me.Cursor = System.Windows.Forms.Cursors.Default
                        Exit Sub
                    ElseIf rbTrend.Checked = True Then
                        ' Builds a new chart area and two new series on every refresh. The chart's
                        ' old series and areas are cleared before these are added, so nothing from
                        ' an earlier run remains.
                        Dim chartarea As New ChartArea
                        Dim serieDauer As New Series
                        Dim serieIst As New Series
                        Dim zeitDatum As DateTime
                        Dim toleranz As Decimal
                        Dim gewicht_von As Decimal
                        Dim gewicht_bis As Decimal
                        Dim schriftart As New Font("Arial", 11, FontStyle.Regular)
                        chAnzeige1.Visible = False
                        chAnzeige2.Visible = False
                        ChartWaage.Visible = True
                        ' Walks the panel's controls from last to first, because Dispose removes a
                        ' control from the collection. A forward loop would skip the control that
                        ' slides into the freed index.
                        For Index = plAuswertung.Controls.Count - 1 To 0 Step -1
                            If plAuswertung.Controls.Item(Index).Name Like "Liste*" Then
                                plAuswertung.Controls.Item(Index).Dispose()
                            End If
                        Next
                        plAuswertung.Visible = True

                        serieDauer.Points.Clear()
                        serieIst.Points.Clear()
                        serieDauer.ChartArea = chartarea.Name
                        ' A Range series takes two Y values per point, the lower and upper edge of
                        ' the band drawn at that time.
                        serieDauer.ChartType = SeriesChartType.Range
                        serieDauer.YValuesPerPoint = 2
                        serieDauer.XValueType = ChartValueType.DateTime
                        serieDauer.YValueType = ChartValueType.Double
                        serieDauer.Name = "Bereich"

                        serieIst.ChartArea = chartarea.Name
                        serieIst.ChartType = SeriesChartType.Line
                        serieIst.XValueType = ChartValueType.DateTime
                        serieIst.YValueType = ChartValueType.Double
                        serieIst.Name = "ISTGewicht"
                        serieIst.BorderWidth = 2
                        For Each gefundeneZeile As DataRow In FilterDaten.Rows
                            ' Builds the X timestamp by joining the date as dd.MM.yyyy with the
                            ' Zeit text and parsing the result with CDate, which reads it in the
                            ' current culture.
                            zeitDatum = CDate(CDate(gefundeneZeile("Datum")).ToString("dd.MM.yyyy") & " " & gefundeneZeile("Zeit").ToString)
                            toleranz = CDec(gefundeneZeile("Toleranz"))
                            ' The tolerance band is GewichtSoll minus and plus Toleranz. For
                            ' example, 500 with a tolerance of 5 gives a band from 495 to 505, and
                            ' the GewichtIST line is drawn across it.
                            gewicht_von = CDec(gefundeneZeile("GewichtSoll")) - toleranz
                            gewicht_bis = CDec(gefundeneZeile("GewichtSoll")) + toleranz
                            serieIst.Points.AddXY(zeitDatum, gefundeneZeile("GewichtIST"))
                            serieDauer.Points.AddXY(zeitDatum, gewicht_von, gewicht_bis)
                        Next

                        plAuswertung.Controls.Add(ChartWaage)
                        With ChartWaage
                            .Name = "ChWaage"
                            .Size = New Size(850, 450)
                            .Location = New Point(50, 50)

                            .BorderSkin.SkinStyle = BorderSkinStyle.Raised

                            .Series.Clear()
                            .Series.Add(serieDauer)
                            .Series.Add(serieIst)

                            .ChartAreas.Clear()
                            .ChartAreas.Add(chartarea)
                            .BackColor = Color.White
                            .BorderSkin.PageColor = plAuswertung.BackColor
                            .BorderlineDashStyle = ChartDashStyle.Solid
                            .BackSecondaryColor = Color.White
                            .BorderlineColor = Color.Black
                            With chartarea
                                .BackColor = Color.White
                                ' The X axis shows times as H:mm:ss, with a minor grid line every
                                ' 15 minutes.
                                .AxisX.LabelStyle.Format = "H:mm:ss"
                                .AxisX.MinorGrid.Enabled = True
                                .AxisX.MinorGrid.IntervalType = DateTimeIntervalType.Minutes
                                .AxisX.MinorGrid.Interval = 15
                                .AxisX.Title = "Zeit"
                                .AxisX.TitleFont = schriftart
                                .AxisY.Title = "Gewicht [g]"
                                .AxisY.TitleFont = schriftart
                                ' The Y axis is not forced to start at zero. A narrow band around
                                ' a large target weight stays readable instead of being squashed
                                ' near the top.
                                .AxisY.IsStartedFromZero = False
                            End With
                        End With
                        Me.Cursor = System.Windows.Forms.Cursors.Default
                        Exit Sub
                    End If

                End If
            End If
        End If
        ' Resets the layout position where the metric list starts inside plAuswertung. Every row,
        ' list header and chart placed below is positioned relative to it.
        DGVWaage.Visible = False
        PosZeilenAnzegeH = 35
        PosZeilenAnzegeV = 40

        ' Loads the display settings row for this computer's name. If there is none, it falls back
        ' to the row stored under "kein_PC_angegeben". Later code reads Rows(0), so one of the two
        ' must exist.
        ZeilePC = NG_AuswertungsEinstellungenTableAdapter.GetZeilePCName(Environment.MachineName)
        If ZeilePC.Rows.Count = 0 Then
            ZeilePC = NG_AuswertungsEinstellungenTableAdapter.GetZeilePCName("kein_PC_angegeben")
        End If
        ' When Login_NG.Abfrage_Spalte returns "JA" for column MA, an MA column is added to
        ' ZeilePC. It is filled from a second settings table keyed by the same PCName, so the MA
        ' switch joins the other display switches.
        If Login_NG.Abfrage_Spalte("NG_AuswertungsEinstellungen", "MA") = "JA" Then
            ZeilePC.Columns.Add("MA", Type.GetType("System.Byte"))
            ZeilePC.Rows(0)("MA") = CByte(NG_AuswertungsEinstellungenMATableAdapter.GetZeilePC(ZeilePC.Rows(0)("PCName").ToString()).Rows(0)("MA"))
            If cbTeam.Enabled = True Then
                Dim soll As Integer = CInt(NG_EinstellungenMATableAdapter.GetZeileTeam(cbTeam.Text).Rows(0)("MASoll"))
                ' The target value is appended only when it lies strictly between 0 and 100. For
                ' example, 3 gives " / 3" after the ratio in the MA row.
                If soll > 0 And soll < 100 Then
                    MAText = " / " & soll.ToString
                End If
            End If
        End If
        plAuswertung.Visible = True
        chAnzeige1.Visible = True
        chAnzeige2.Visible = True
        If rbTakte.Checked = True Then
            ' TextFilterTeam returns the individual cycle rows of one team. "keine Gruppe" takes
            ' the group position, as in the single-team summary query below.
            FilterDaten = SQL_Abfragen.SQL_AnweisungBereich(SQL_Abfragen.TextFilterTeam, dtpvon.Value.Date, dtpbis.Value.Date, cbTeam.Text, CByte(nudvonSchicht.Text), CByte(nudbisSchicht.Text), FilterWerkstueck, "keine Gruppe", 1)
            Teilemenge = CDec(NG_EinstellungenTableAdapter.GetNG(cbTeam.Text))
            If FilterDaten.Rows.Count = 0 Then
                Me.Cursor = System.Windows.Forms.Cursors.Default
                MsgBox("Für diese Angaben sind keine Daten vorhanden!", vbOKOnly, "Info")
                Exit Sub
            Else
                plAuswertung.Visible = False
                DGVTakte.Visible = True
                ' Zeit is unlocked and reformatted as in the scale grid. Vorgang_als_Text runs
                ' before the grid is bound to FilterDaten.
                FilterDaten.Columns("Zeit").ReadOnly = False
                For Each AusWahlzeilL In FilterDaten.Rows
                    AusWahlzeilL("Zeit") = CType(AusWahlzeilL("Zeit"), TimeSpan).ToString("hh\:mm\:ss")
                Next
                Vorgang_als_Text()
                DGVTakte.DataSource = FilterDaten
                ' BreiteSpalten starts at 0 here, because the scale grid branch that also adds to
                ' it ends the refresh.
                For Each column As DataGridViewColumn In DGVTakte.Columns
                    If column.Visible = True Then
                        BreiteSpalten += column.Width
                    End If
                Next
                With DGVTakte
                    .Location = New Point(251, 213)

                    .Size = New Size(BreiteSpalten + 65, Screen.FromControl(NGMain).Bounds.Size.Height - 310)

                End With
                Me.Cursor = System.Windows.Forms.Cursors.Default
                Exit Sub
            End If
        End If
        'Wenn nicht Takte, dann werden die Daten nach Reihe zusammengefasst und aufaddiert
        If cbTeam.Enabled Then
            ' Single-team mode uses TextSummenTeam with "keine Gruppe". The "all" group entry
            ' passes "%" and a specific group passes its name to TextSummenGruppe.
            SummeAbfrage = SQL_Abfragen.SQL_AnweisungBereich(SQL_Abfragen.TextSummenTeam, dtpvon.Value.Date, dtpbis.Value.Date, cbTeam.Text, CByte(nudvonSchicht.Text), CByte(nudbisSchicht.Text), FilterWerkstueck, "keine Gruppe", 1)
            Teilemenge = CDec(NG_EinstellungenTableAdapter.GetNG(cbTeam.Text))
        ElseIf cbGruppe.Text = My.Resources.ProjektStrings.alleStr Then
            SummeAbfrage = SQL_Abfragen.SQL_AnweisungBereich(SQL_Abfragen.TextSummenGruppe, dtpvon.Value.Date, dtpbis.Value.Date, cbTeam.Text, CByte(nudvonSchicht.Text), CByte(nudbisSchicht.Text), FilterWerkstueck, "%", 1)

        Else
            SummeAbfrage = SQL_Abfragen.SQL_AnweisungBereich(SQL_Abfragen.TextSummenGruppe, dtpvon.Value.Date, dtpbis.Value.Date, cbTeam.Text, CByte(nudvonSchicht.Text), CByte(nudbisSchicht.Text), FilterWerkstueck, cbGruppe.Text, 1)
        End If
        ' No summary rows means nothing to compute, so the refresh stops before any control is
        ' changed.
        If SummeAbfrage.Rows.Count = 0 Then
            Me.Cursor = System.Windows.Forms.Cursors.Default
            MsgBox("Für diese Angaben sind keine Daten vorhanden!", vbOKOnly, "Info")
            Exit Sub
        End If
        DGVTakte.Visible = False
        plAuswertung.Visible = True
        'Berechnung der Summe für die verschiedener Reihen
        If SummeAbfrage.Select("Reihe = 'PZ'").Length = 0 Then
            ' Each Reihe code is tested with Select before Compute. DataTable.Compute returns
            ' DBNull for SUM over zero rows, and CDbl on DBNull would throw.
            prodZeitD = 0
            prodZeitP = 0
            takteP = 0
            stueckP = 0
        Else
            prodZeitD = CDbl(SummeAbfrage.Compute("SUM(Summe)", "Reihe = 'PZ'"))
            prodZeitP = CDbl(SummeAbfrage.Compute("SUM(SummeMA)", "Reihe = 'PZ'"))
            takteP = CInt(SummeAbfrage.Compute("SUM(Takte)", "Reihe = 'PZ'"))
            stueckP = CDec(SummeAbfrage.Compute("SUM(Stueck)", "Reihe = 'PZ'"))
        End If
        If SummeAbfrage.Select("Reihe = 'ORGST'").Length = 0 Then
            StillstN = 0
        Else
            StillstN = CDbl(SummeAbfrage.Compute("SUM(Summe)", "Reihe = 'ORGST'"))
        End If

        If SummeAbfrage.Select("Reihe = 'TECHST'").Length = 0 Then
            sonstStillst = 0
        Else
            sonstStillst = CDbl(SummeAbfrage.Compute("SUM(Summe)", "Reihe = 'TECHST'"))
        End If

        If SummeAbfrage.Select("Reihe = 'NOK'").Length = 0 Then
            qualError = 0
        Else
            qualError = CDbl(SummeAbfrage.Compute("SUM(Summe)", "Reihe = 'NOK'"))
            ' teilqforg is set only when NOK rows exist. Otherwise it keeps 0 from its
            ' declaration, and the GEPLST branch below subtracts nothing.
            teilqforg = CDbl(SummeAbfrage.Compute("SUM(SummeMA)", "Reihe = 'NOK'"))
        End If
        If SummeAbfrage.Select("Reihe = 'GEPLST'").Length = 0 Then
            StillstL = 0
            StillstM = 0
        Else
            ' NOK time is taken out of the GEPLST sum. For example, GEPLST 520 and NOK 120 give
            ' StillstL 400, which is removed from the EZ total on the next step.
            StillstL = CDbl(SummeAbfrage.Compute("SUM(Summe)", "Reihe = 'GEPLST'")) - qualError
            StillstM = CDbl(SummeAbfrage.Compute("SUM(SummeMA)", "Reihe = 'GEPLST'")) - teilqforg
        End If

        If SummeAbfrage.Select("Reihe = 'EZ'").Length = 0 Then
            EinsatzZeitB = 0
            EinsatzZeitMA = 0
        Else
            ' For example, an EZ sum of 4000 minus StillstL 400 gives EinsatzZeitB 3600. The NOK
            ' part of GEPLST therefore stays inside EinsatzZeitB.
            EinsatzZeitB = CDbl(SummeAbfrage.Compute("SUM(Summe)", "Reihe = 'EZ'")) - StillstL
            EinsatzZeitMA = CDbl(SummeAbfrage.Compute("SUM(SummeMA)", "Reihe = 'EZ'")) - StillstM
        End If

        ' Time not covered by any other reason. For example, 3600 - 2400 - 300 - 300 - 120 = 480.
        ' It can go negative here, and the clamp further down only affects its display.
        sollZeitC = EinsatzZeitB - prodZeitD - sonstStillst - StillstN - qualError
        If SummeAbfrage.Select("Reihe = 'LFZEIT'").Length = 0 Then
            LFZeitH = 0
        Else
            LFZeitH = CDbl(SummeAbfrage.Compute("SUM(Summe)", "Reihe = 'LFZEIT'"))
        End If
        ' With sollZeitC substituted, this reduces to EinsatzZeitB - prodZeitD - LFZeitH. For
        ' example, 3600 - 2400 - 180 = 1020.
        sollZeitA = StillstN + sonstStillst + qualError + sollZeitC - LFZeitH
        If SummeAbfrage.Select("Reihe = 'PAUSE'").Length = 0 Then
            PauseH = 0
        Else
            PauseH = CDbl(SummeAbfrage.Compute("SUM(Summe)", "Reihe = 'PAUSE'"))
        End If
        ' Adding StillstL back restores the full EZ sum before the pause is added. For example,
        ' 3600 + 400 + 600 pause = 4600.
        StandzeitG = EinsatzZeitB + PauseH + StillstL

        ' All ratios divide by EinsatzZeitB and are only computed when it is positive; otherwise
        ' they stay 0.
        If EinsatzZeitB > 0 Then
            'Berechung der einzelnen Werte für den NG-Effekt, Verfügbarkeit ....
            NG_GeamtP = prodZeitD / EinsatzZeitB * 100
            ' The absolute NG variant divides the SummeMA total of PZ by the SummeMA-based
            ' EinsatzZeitMA instead of the Summe totals.
            NG_UeberlastP = prodZeitP / EinsatzZeitMA * 100
            teilOrg = (EinsatzZeitB - StillstN) / EinsatzZeitB * 100
            teilTech = (EinsatzZeitB - sonstStillst) / EinsatzZeitB * 100
            teilQual = (EinsatzZeitB - qualError) / EinsatzZeitB * 100
            ' Because sollZeitA = EinsatzZeitB - prodZeitD - LFZeitH, this equals (prodZeitD +
            ' LFZeitH) / EinsatzZeitB * 100. For example, 2580 / 3600 = 71.67 %.
            teilVerfueg = (EinsatzZeitB - sollZeitA) / EinsatzZeitB * 100
            ZiehzeitteilOEE = EinsatzZeitMA / EinsatzZeitB
        End If
        ' The denominator equals prodZeitD + LFZeitH, so it is zero only when both are zero.
        ' teilLF then becomes prodZeitD / (prodZeitD + LFZeitH) * 100. For example, 2400 / 2580 =
        ' 93.02 %.
        If EinsatzZeitB - sollZeitA = 0 Then
            teilLF = 0
        Else
            teilLF = (EinsatzZeitB - sollZeitA - LFZeitH) / (EinsatzZeitB - sollZeitA) * 100
        End If

        ' STORNO rows supply both a time sum and a piece count. Both stay 0 when no such rows
        ' exist.
        If SummeAbfrage.Select("Reihe = 'STORNO'").Length = 0 Then
            vorbStorno = 0
            stueckStorno = 0
        Else
            vorbStorno = CDbl(SummeAbfrage.Compute("SUM(Summe)", "Reihe = 'STORNO'"))
            stueckStorno = CInt(SummeAbfrage.Compute("SUM(Stueck)", "Reihe = 'STORNO'"))
        End If
        'Berechnung mit Storno-Anteil
        If prodZeitD > 0 Then
            ' A piece count without a time is turned into time at the average time per good piece.
            ' For example, 2400 / 200 pieces * 10 = 120, giving teilQF (2400 - 120) / 2400 = 95 %.
            If vorbStorno = 0 And stueckStorno > 0 Then
                vorbStorno = prodZeitD / Convert.ToDouble(stueckP) * stueckStorno
                teilQF = ((prodZeitD - vorbStorno) / prodZeitD) * 100
            Else
                ' Recorded STORNO time is set against prodZeitD. For example, 2400 / (2400 + 120)
                ' = 95.24 %. With no STORNO rows this gives 100 %.
                teilQF = (prodZeitD / (prodZeitD + vorbStorno)) * 100
            End If
        Else
            ' Without positive prodZeitD there is nothing to cancel against, so quality is
            ' reported as 100 % and the STORNO time is dropped.
            vorbStorno = 0
            teilQF = 100
        End If
        ' Multiplies the three percentages and divides by 10000 to stay in percent. For example,
        ' 71.67 * 93.02 * 95 / 10000 = 63.33. Given the identities above, this equals NG_GeamtP *
        ' teilQF / 100.
        OEEWert = teilVerfueg * teilLF * teilQF / 10000
        ' The clamp runs after every value derived from sollZeitC, so it changes only the USZ row
        ' shown below.
        If sollZeitC < 0 Then
            sollZeitC = 0
        End If
        ' Ratio shown in the MA row. For example, EinsatzZeitMA 5400 and EinsatzZeitB 3600 give
        ' 1.50.
        ZiehzeitteilOEE = EinsatzZeitMA / EinsatzZeitB
        plAuswertung.Width = 954
        'Anzeigen der vorhandenen Daten( Label und TexBox-Array
        'Werte einsetzen)
        For Index = plAuswertung.Controls.Count - 1 To 0 Step -1
            ' Removes the "Liste…" labels and textboxes of the previous refresh. The loop runs
            ' backwards, as above, because Dispose shrinks the collection.
            If plAuswertung.Controls.Item(Index).Name Like "Liste*" Then
                plAuswertung.Controls.Item(Index).Dispose()
            End If
        Next

        chAnzeige1.Visible = False
        chAnzeige2.Visible = False
        ' All chart series lose their points before any mode fills them. Trend, fault diagram and
        ' later index-based access to Points therefore start counting from zero.
        chAnzeige1.Series("Balken10").Points.Clear()
        chAnzeige2.Series("Balken20").Points.Clear()
        chAnzeige1.Series("Balken11").Points.Clear()
        chAnzeige2.Series("Balken21").Points.Clear()
        chAnzeige1.Series("Balken12").Points.Clear()
        chAnzeige2.Series("Balken22").Points.Clear()
        chAnzeige1.Series("Balken13").Points.Clear()
        chAnzeige2.Series("Balken23").Points.Clear()
        chAnzeige1.Series("Balken14").Points.Clear()
        chAnzeige1.Series("Balken15").Points.Clear()
        chAnzeige1.Series("Soll").Points.Clear()
        chAnzeige2.Series("Balken24").Points.Clear()
        chAnzeige2.Series("Balken25").Points.Clear()
        chAnzeige1.Series("TeamBeschriftung").Points.Clear()
        chAnzeige2.Series("TeamBeschriftung2").Points.Clear()
        chAnzeige1.Series("TeamBeschriftung").Enabled = False
        chAnzeige2.Series("TeamBeschriftung2").Enabled = False
        ' Legends are removed here and added again only by the trend section. The fault diagram
        ' runs without a legend.
        chAnzeige1.Legends.Clear()
        chAnzeige2.Legends.Clear()
        ' Builds one row per switched-on metric. PCName (the key used in the lookup above) and
        ' IDNummer are skipped; every other column is read with CBool as an on/off switch for one
        ' row.
        For Each column As DataColumn In ZeilePC.Columns

            If column.ColumnName <> "PCName" And column.ColumnName <> "IDNummer" Then
                If CBool(ZeilePC.Rows.Item(0)(column.ColumnName)) Then
                    plAuswertung.Controls.Add(LabelUeberschrift)

                    With LabelUeberschrift
                        ' And binds tighter than Or. The "absolute" suffix is added only when
                        ' cbAbsolut is checked and the caption is the EZ or PZ caption.
                        If cbAbsolut.Checked = True And AnzeigenEinstellungen.Controls.Item("cb" & column.ColumnName).Text = My.Resources.ProjektStrings.EinsatzzeitStr _
                                                Or cbAbsolut.Checked = True And AnzeigenEinstellungen.Controls.Item("cb" & column.ColumnName).Text = My.Resources.ProjektStrings.prodZeitStr Then
                            ' The caption comes from the checkbox named "cb" plus the column name
                            ' on AnzeigenEinstellungen. Each settings column needs a matching
                            ' checkbox there.
                            .Text = AnzeigenEinstellungen.Controls.Item("cb" & column.ColumnName).Text & " " & My.Resources.ProjektStrings.absolutStr
                        Else
                            .Text = AnzeigenEinstellungen.Controls.Item("cb" & column.ColumnName).Text
                        End If
                        .Size = New Size(280, 25)
                        .Location = New Point(PosZeilenAnzegeH + 20, PosZeilenAnzegeV)
                        .Font = New Font("Arial", 12, FontStyle.Bold)
                        ' Names start with "Liste" so the disposal loops find these controls on
                        ' the next refresh. The running number keeps names unique within the
                        ' panel.
                        .Name = "ListeName" & zeilenleer
                        .TextAlign = ContentAlignment.MiddleLeft

                    End With
                    LabelUeberschrift = New Label

                    plAuswertung.Controls.Add(TextboxWerte)
                    With TextboxWerte
                        ' Chooses the value by column name. cbAbsolut switches NG, EZ and PZ to
                        ' their SummeMA-based variants, and times are shown in minutes with two
                        ' decimals.
                        Select Case column.ColumnName
                            Case "OEE"
                                .Text = OEEWert.ToString("0.00") & " %"
                            Case "NG"
                                If cbAbsolut.Checked = False Then
                                    .Text = NG_GeamtP.ToString("0.00") & " %"
                                Else
                                    .Text = NG_UeberlastP.ToString("0.00") & " %"
                                End If
                            Case "Stueck"
                                ' Setting mode 1 subtracts cancelled pieces from the piece count.
                                ' Convert.ToInt32 on a Decimal rounds to the nearest whole number,
                                ' with halves going to the even neighbour.
                                If My.Settings.Stueckanzeige_Modus = 1 Then
                                    .Text = Convert.ToInt32(stueckP - stueckStorno).ToString()
                                Else
                                    .Text = Convert.ToInt32(stueckP).ToString()

                                End If
                            Case "Takte"
                                .Text = takteP.ToString()
                            Case "EZ"
                                If cbAbsolut.Checked = False Then
                                    .Text = (EinsatzZeitB / 60).ToString("0.00") & " min."
                                Else
                                    .Text = (EinsatzZeitMA / 60).ToString("0.00") & " min."
                                End If
                            Case "PZ"
                                If cbAbsolut.Checked = False Then
                                    .Text = (prodZeitD / 60).ToString("0.00") & " min."
                                Else
                                    .Text = (prodZeitP / 60).ToString("0.00") & " min."
                                End If
                            Case "VZ"
                                ' Shows two values in one box, StandzeitG and PauseH, both in
                                ' minutes.
                                .Text = (StandzeitG / 60).ToString("0.00") & " / " & (PauseH / 60).ToString("0.00") & " min."
                            Case "USZ"
                                .Text = (sollZeitC / 60).ToString("0.00") & " min."
                            Case "OSZ"
                                .Text = (StillstN / 60).ToString("0.00") & " min."
                            Case "TSZ"
                                .Text = (sonstStillst / 60).ToString("0.00") & " min."
                            Case "GSZ"
                                ' Shows NOK time and StillstL, the GEPLST time without NOK, side
                                ' by side.
                                .Text = (qualError / 60).ToString("0.00") & " / " & (StillstL / 60).ToString("0.00") & " min."
                            Case "OV"
                                .Text = teilOrg.ToString("0.00") & " %"
                            Case "TV"
                                .Text = teilTech.ToString("0.00") & " %"
                            Case "GV"
                                .Text = teilQual.ToString("0.00") & " %"
                            Case "VF"
                                .Text = teilVerfueg.ToString("0.00") & " %"
                            Case "LF"
                                .Text = teilLF.ToString("0.00") & " %"
                            Case "QF"
                                ' Shows the quality percentage followed by the number of cancelled
                                ' pieces.
                                .Text = teilQF.ToString("0.00") & " % / " & stueckStorno.ToString
                            Case "MA"
                                .Text = ZiehzeitteilOEE.ToString("0.00") & MAText
                        End Select
                        .ReadOnly = True
                        .Size = New Size(200, 25)
                        .TextAlign = HorizontalAlignment.Right
                        .Location = New Point(PosZeilenAnzegeH + 300, PosZeilenAnzegeV)
                        .Font = New Font("Arial", 12, FontStyle.Bold)
                        .Name = "ListeWert" & zeilenleer
                    End With
                    TextboxWerte = New TextBox

                    ' Each shown metric moves the next row 30 pixels down. Switched-off columns
                    ' take no space.
                    zeilenleer += 1
                    PosZeilenAnzegeV += 30
                End If
            End If
        Next

        ' Leaves an extra 30-pixel gap between the metric list and what follows.
        PosZeilenAnzegeV += 30
        ' For each team, the four fault tables and the combined table are emptied before
        ' Stoergrundliste_fuellen refills them for that team, so rows from one team never carry
        ' over to the next.
        If rbStoerungen.Checked Then
            Dim ersteZeileStoer As Boolean = True
            For Each Teamzeile As DataRow In TabelleGruppe.Rows
                TeamName = Teamzeile("TeamName").ToString
                ListeStoerungenunb.Clear()
                ListeStoerungenorg.Clear()
                ListeStoerungentech.Clear()
                ListeStoerungengepl.Clear()
                ListeStoerungenalle.Clear()

                Stoergrundliste_fuellen(TeamName)


                If rbListe.Checked = True Then
                    ' The three column headers are written only once, for the first team, and the
                    ' layout then moves 60 pixels down.
                    If ersteZeileStoer = True Then
                        plAuswertung.Controls.Add(LabelUeberschrift)

                        With LabelUeberschrift
                            .Text = My.Resources.ProjektStrings.StoergrundStr
                            .Size = New Size(300, 30)
                            .Location = New Point(PosZeilenAnzegeH + 20, PosZeilenAnzegeV + 20)
                            .Font = New Font("Arial", 12, FontStyle.Bold)
                            .Name = "Liste"
                        End With
                        LabelUeberschrift = New Label

                        plAuswertung.Controls.Add(LabelUeberschrift)

                        With LabelUeberschrift
                            .Text = My.Resources.ProjektStrings.SummDauerStr
                            .Size = New Size(200, 30)
                            .Location = New Point(PosZeilenAnzegeH + 450, PosZeilenAnzegeV + 20)
                            .Font = New Font("Arial", 12, FontStyle.Bold)
                            .Name = "Liste"
                        End With
                        LabelUeberschrift = New Label

                        plAuswertung.Controls.Add(LabelUeberschrift)

                        With LabelUeberschrift
                            .Text = My.Resources.ProjektStrings.AnzahlStoerStr

                            .Size = New Size(180, 30)
                            .Location = New Point(PosZeilenAnzegeH + 720, PosZeilenAnzegeV + 20)
                            .Font = New Font("Arial", 12, FontStyle.Bold)
                            .Name = "Liste"
                        End With
                        LabelUeberschrift = New Label
                        ersteZeileStoer = False
                        PosZeilenAnzegeV += 60
                    End If

                    ' A disabled team box means group mode, so each team's block starts with its
                    ' name in red.
                    If cbTeam.Enabled = False Then
                        plAuswertung.Controls.Add(LabelUeberschrift)

                        With LabelUeberschrift
                            .Text = TeamName
                            .Size = New Size(300, 30)
                            .Location = New Point(PosZeilenAnzegeH, PosZeilenAnzegeV + 20)
                            .Font = New Font("Arial", 14, FontStyle.Bold)
                            .ForeColor = Color.IndianRed
                            .Name = "Liste"
                        End With
                        LabelUeberschrift = New Label
                        PosZeilenAnzegeV += 50
                    End If
                    ' Rows are walked from the end of ListeStoerungenalle. With chbtopdrei
                    ' checked, only the last three rows are shown, or fewer if the table is
                    ' shorter.
                    If chbtopdrei.Checked = True Then
                        Dim zaehler As Integer = 1
                        For Index = ListeStoerungenalle.Rows.Count - 1 To 0 Step -1

                            Zeile_Auswert_einfg(ListeStoerungenalle.Rows(Index))
                            If zaehler = 3 Then
                                Exit For
                            End If
                            zaehler += 1

                        Next
                    Else
                        ' Without the top-three option, the unassigned faults come first, followed
                        ' by organisational, technical and planned sections, each under its own
                        ' header.
                        For Index = ListeStoerungenunb.Rows.Count - 1 To 0 Step -1

                            Zeile_Auswert_einfg(ListeStoerungenunb.Rows(Index))

                        Next
                        For index2 As Integer = 1 To 3
                            plAuswertung.Controls.Add(LabelUeberschrift)

                            With LabelUeberschrift
                                Select Case index2
                                    Case 1
                                        .Text = My.Resources.ProjektStrings.organisatStoerStr
                                    Case 2
                                        .Text = My.Resources.ProjektStrings.technischeStoerStr
                                    Case 3
                                        .Text = My.Resources.ProjektStrings.geplanterStillStr
                                End Select
                                .Size = New Size(300, 30)
                                .Location = New Point(PosZeilenAnzegeH, PosZeilenAnzegeV + 20)
                                .Font = New Font("Arial", 11, FontStyle.Bold)
                                .Name = "Liste"
                            End With
                            LabelUeberschrift = New Label

                            ' Each section header takes 45 pixels before its rows are added.
                            PosZeilenAnzegeV += 45
                            Select Case index2
                                Case 1
                                    For Index = ListeStoerungenorg.Rows.Count - 1 To 0 Step -1
                                        Zeile_Auswert_einfg(ListeStoerungenorg.Rows(Index))

                                    Next
                                Case 2
                                    For Index = ListeStoerungentech.Rows.Count - 1 To 0 Step -1
                                        Zeile_Auswert_einfg(ListeStoerungentech.Rows(Index))

                                    Next
                                Case 3
                                    For Index = ListeStoerungengepl.Rows.Count - 1 To 0 Step -1
                                        Zeile_Auswert_einfg(ListeStoerungengepl.Rows(Index))

                                    Next
                            End Select

                        Next
                    End If


                Else
                    ' Diagram mode puts every fault reason into two column series: durations in
                    ' minutes on the first chart and counts on the second. In group mode all
                    ' teams' points go into the same series.
                    Dim summSthoerzeit As Double = 0
                    chAnzeige1.Series("Balken10").Enabled = True
                    chAnzeige2.Series("Balken20").Enabled = True

                    ' Series used only by the trend view are switched off so they do not show in
                    ' the fault diagram.
                    chAnzeige1.Series("Balken11").Enabled = False
                    chAnzeige2.Series("Balken21").Enabled = False
                    chAnzeige1.Series("Balken12").Enabled = False
                    chAnzeige2.Series("Balken22").Enabled = False
                    chAnzeige1.Series("Balken13").Enabled = False
                    chAnzeige2.Series("Balken23").Enabled = False
                    chAnzeige1.Series("Balken14").Enabled = False
                    chAnzeige2.Series("Balken24").Enabled = False
                    chAnzeige1.Series("Balken15").Enabled = False
                    chAnzeige2.Series("Balken25").Enabled = False

                    chAnzeige1.Series("Soll").Enabled = False

                    With chAnzeige1
                        .Titles(0).Text = My.Resources.ProjektStrings.DauerderStoerStr
                        .ChartAreas("ChartArea1").AxisX.Title = My.Resources.ProjektStrings.StoerungenStr
                        .ChartAreas("ChartArea1").AxisY.Title = My.Resources.ProjektStrings.MinutenStr
                        ' Setting the maximum to NaN returns the axis to automatic scaling. The
                        ' fixed maximums set by a previous trend view would otherwise cut off long
                        ' fault durations.
                        .ChartAreas("ChartArea1").AxisY.Maximum = Double.NaN
                        .ChartAreas("ChartArea1").RecalculateAxesScale()
                        With .Series("Balken10")
                            .ChartType = SeriesChartType.Column
                            .Palette = ChartColorPalette.Pastel
                        End With
                    End With
                    With chAnzeige2
                        .Titles(0).Text = My.Resources.ProjektStrings.AnzahlStoerStr
                        .ChartAreas("ChartArea1").AxisX.Title = My.Resources.ProjektStrings.StoerungenStr
                        .ChartAreas("ChartArea1").AxisY.Title = My.Resources.ProjektStrings.AnzahlStr
                        .ChartAreas("ChartArea1").AxisY.Maximum = Double.NaN
                        .ChartAreas("ChartArea1").RecalculateAxesScale()
                        With .Series("Balken20")
                            .ChartType = SeriesChartType.Column
                            .Palette = ChartColorPalette.Pastel
                        End With
                    End With
                    For Index = ListeStoerungenunb.Rows.Count - 1 To 0 Step -1
                        summSthoerzeit = CDbl(ListeStoerungenunb.Rows(Index)("SummeZeit"))
                        ' Negative durations of unassigned faults are drawn as 0 instead of below
                        ' the axis.
                        If summSthoerzeit < 0 Then
                            summSthoerzeit = 0
                        End If
                        ' The text is padded with 16 spaces and cut to 15 characters. Short
                        ' reasons no longer make Substring throw, and long ones are shortened. For
                        ' example, "Stau" becomes "Stau" followed by 11 spaces.
                        chAnzeige1.Series("Balken10").Points.AddXY((ListeStoerungenunb.Rows(Index).Item("Text").ToString & "                ").ToString.Substring(0, 15), summSthoerzeit / 60)
                        chAnzeige2.Series("Balken20").Points.AddXY((ListeStoerungenunb.Rows(Index).Item("Text").ToString & "                ").ToString.Substring(0, 15), ListeStoerungenunb.Rows(Index).Item("Anzahl"))
                    Next
                    For Index = ListeStoerungenorg.Rows.Count - 1 To 0 Step -1

                        chAnzeige1.Series("Balken10").Points.AddXY((ListeStoerungenorg.Rows(Index).Item("Text").ToString & "                ").ToString.Substring(0, 15), CDbl(ListeStoerungenorg.Rows(Index).Item("SummeZeit")) / 60)
                        chAnzeige2.Series("Balken20").Points.AddXY((ListeStoerungenorg.Rows(Index).Item("Text").ToString & "                ").ToString.Substring(0, 15), ListeStoerungenorg.Rows(Index).Item("Anzahl"))
                    Next
                    For Index = ListeStoerungentech.Rows.Count - 1 To 0 Step -1

                        chAnzeige1.Series("Balken10").Points.AddXY((ListeStoerungentech.Rows(Index).Item("Text").ToString & "                ").ToString.Substring(0, 15), CDbl(ListeStoerungentech.Rows(Index).Item("SummeZeit")) / 60)

                        chAnzeige2.Series("Balken20").Points.AddXY((ListeStoerungentech.Rows(Index).Item("Text").ToString & "                ").ToString.Substring(0, 15), ListeStoerungentech.Rows(Index).Item("Anzahl"))
                    Next
                    For Index = ListeStoerungengepl.Rows.Count - 1 To 0 Step -1

                        chAnzeige1.Series("Balken10").Points.AddXY((ListeStoerungengepl.Rows(Index).Item("Text").ToString & "                ").ToString.Substring(0, 15), CDbl(ListeStoerungengepl.Rows(Index).Item("SummeZeit")) / 60)
                        chAnzeige2.Series("Balken20").Points.AddXY((ListeStoerungengepl.Rows(Index).Item("Text").ToString & "                ").ToString.Substring(0, 15), ListeStoerungengepl.Rows(Index).Item("Anzahl"))
                    Next
                End If
            Next
        End If
        ' Trend mode shows one point per period and team. Each checkbox switches one series on or
        ' off before the points are filled.
        If rbTrend.Checked = True Then
            If cbNGOEE.Checked = True Then
                chAnzeige1.Series("Balken10").Enabled = True
                chAnzeige2.Series("Balken20").Enabled = True
                chAnzeige1.Series("Soll").Enabled = True
                ' With the palette cleared, the NG and OEE series are drawn in one colour instead
                ' of a different colour per column.
                chAnzeige1.Series("Balken10").Palette = ChartColorPalette.None
                chAnzeige2.Series("Balken20").Palette = ChartColorPalette.None
            Else
                chAnzeige1.Series("Balken10").Enabled = False
                chAnzeige2.Series("Balken20").Enabled = False
                chAnzeige1.Series("Soll").Enabled = False
            End If


            If cbOrg.Checked = True Then
                chAnzeige1.Series("Balken11").Enabled = True
            Else
                chAnzeige1.Series("Balken11").Enabled = False
            End If
            If cbQuali.Checked = True Then
                chAnzeige2.Series("Balken21").Enabled = True
            Else
                chAnzeige2.Series("Balken21").Enabled = False
            End If

            If cbTech.Checked = True Then
                chAnzeige1.Series("Balken12").Enabled = True
            Else
                chAnzeige1.Series("Balken12").Enabled = False
            End If
            If cbLeistung.Checked = True Then
                chAnzeige2.Series("Balken22").Enabled = True
            Else
                chAnzeige2.Series("Balken22").Enabled = False
            End If

            ' cbGepl drives Balken13 on the first chart here and Balken24 on the second chart
            ' below. Likewise, cbStueck drives both Balken15 and Balken25.
            If cbGepl.Checked = True Then
                chAnzeige1.Series("Balken13").Enabled = True
            Else
                chAnzeige1.Series("Balken13").Enabled = False
            End If
            If cbVerfueg.Checked = True Then
                chAnzeige2.Series("Balken23").Enabled = True
            Else
                chAnzeige2.Series("Balken23").Enabled = False
            End If

            If cbUnb.Checked = True Then
                chAnzeige1.Series("Balken14").Enabled = True
            Else
                chAnzeige1.Series("Balken14").Enabled = False
            End If
            If cbGepl.Checked = True Then
                chAnzeige2.Series("Balken24").Enabled = True
            Else
                chAnzeige2.Series("Balken24").Enabled = False
            End If

            If cbStueck.Checked = True Then
                chAnzeige1.Series("Balken15").Enabled = True
            Else
                chAnzeige1.Series("Balken15").Enabled = False
            End If
            If cbStueck.Checked = True Then
                chAnzeige2.Series("Balken25").Enabled = True
            Else
                chAnzeige2.Series("Balken25").Enabled = False
            End If

            ' Line mode draws every series as a 2-pixel line; otherwise they are stacked columns,
            ' so the loss shares pile up above the NG and OEE bars.
            If cbLinie.Checked = True Then
                chAnzeige1.Series("Balken10").ChartType = SeriesChartType.Line
                chAnzeige1.Series("Balken10").BorderWidth = 2
                chAnzeige2.Series("Balken20").ChartType = SeriesChartType.Line
                chAnzeige2.Series("Balken20").BorderWidth = 2
                chAnzeige1.Series("Balken11").ChartType = SeriesChartType.Line
                chAnzeige1.Series("Balken11").BorderWidth = 2
                chAnzeige2.Series("Balken21").ChartType = SeriesChartType.Line
                chAnzeige2.Series("Balken21").BorderWidth = 2
                chAnzeige1.Series("Balken12").ChartType = SeriesChartType.Line
                chAnzeige1.Series("Balken12").BorderWidth = 2
                chAnzeige2.Series("Balken22").ChartType = SeriesChartType.Line
                chAnzeige2.Series("Balken22").BorderWidth = 2
                chAnzeige1.Series("Balken13").ChartType = SeriesChartType.Line
                chAnzeige1.Series("Balken13").BorderWidth = 2
                chAnzeige2.Series("Balken23").ChartType = SeriesChartType.Line
                chAnzeige2.Series("Balken23").BorderWidth = 2
                chAnzeige1.Series("Balken14").ChartType = SeriesChartType.Line
                chAnzeige1.Series("Balken14").BorderWidth = 2
                chAnzeige2.Series("Balken24").ChartType = SeriesChartType.Line
                chAnzeige2.Series("Balken24").BorderWidth = 2
                chAnzeige1.Series("Balken15").ChartType = SeriesChartType.Line
                chAnzeige1.Series("Balken15").BorderWidth = 2
                chAnzeige2.Series("Balken25").ChartType = SeriesChartType.Line
                chAnzeige2.Series("Balken25").BorderWidth = 2
            Else
                chAnzeige1.Series("Balken10").ChartType = SeriesChartType.StackedColumn
                chAnzeige2.Series("Balken20").ChartType = SeriesChartType.StackedColumn
                chAnzeige1.Series("Balken11").ChartType = SeriesChartType.StackedColumn
                chAnzeige2.Series("Balken21").ChartType = SeriesChartType.StackedColumn
                chAnzeige1.Series("Balken12").ChartType = SeriesChartType.StackedColumn
                chAnzeige2.Series("Balken22").ChartType = SeriesChartType.StackedColumn
                chAnzeige1.Series("Balken13").ChartType = SeriesChartType.StackedColumn
                chAnzeige2.Series("Balken23").ChartType = SeriesChartType.StackedColumn
                chAnzeige1.Series("Balken14").ChartType = SeriesChartType.StackedColumn
                chAnzeige2.Series("Balken24").ChartType = SeriesChartType.StackedColumn
                chAnzeige1.Series("Balken15").ChartType = SeriesChartType.StackedColumn
                chAnzeige2.Series("Balken25").ChartType = SeriesChartType.StackedColumn


            End If
            With chAnzeige1
                .Titles(0).Text = My.Resources.ProjektStrings.NGEffektStr
                .Legends.Add("Legend1")
                .Legends.Item("Legend1").Docking = Docking.Bottom
                .ChartAreas("ChartArea1").AxisX.Title = ""
                ' A maximum of 110 leaves room above 100 % for value labels. With pieces shown as
                ' stacked columns it grows to 119 for the label spacer on top.
                .ChartAreas("ChartArea1").AxisY.Maximum = 110
                .ChartAreas("ChartArea1").AxisY.Title = ""
                If cbStueck.Checked = True Then
                    .ChartAreas("ChartArea1").AxisY2.Title = "Stück"
                End If

            End With
            If cbStueck.Checked = True And cbLinie.Checked = False Then
                chAnzeige1.ChartAreas("ChartArea1").AxisY.Maximum = 119
            End If
            With chAnzeige2
                .Titles(0).Text = "OEE [%]"
                .Legends.Add("Legend2")
                .Legends.Item("Legend2").Docking = Docking.Bottom
                .ChartAreas("ChartArea1").AxisX.Title = ""
                .ChartAreas("ChartArea1").AxisY.Title = ""
                .ChartAreas("ChartArea1").AxisY.Maximum = 110
            End With
            If cbStueck.Checked = True And cbLinie.Checked = False Then
                chAnzeige2.ChartAreas("ChartArea1").AxisY.Maximum = 119
            End If
            chAnzeige1.Series("Balken10").LegendText = My.Resources.ProjektStrings.NGEffektStr
            chAnzeige2.Series("Balken20").LegendText = "OEE"
            chAnzeige1.Series("Balken11").LegendText = My.Resources.ProjektStrings.organisatStoerStr
            chAnzeige2.Series("Balken21").LegendText = My.Resources.ProjektStrings.QualverlStr
            chAnzeige1.Series("Balken12").LegendText = My.Resources.ProjektStrings.technischeStoerStr
            chAnzeige2.Series("Balken22").LegendText = My.Resources.ProjektStrings.LeistungsverlStr
            chAnzeige1.Series("Balken13").LegendText = My.Resources.ProjektStrings.geplanterStillStr & " NOK"
            chAnzeige2.Series("Balken23").LegendText = My.Resources.ProjektStrings.VerfuegverlStr
            chAnzeige1.Series("Balken14").LegendText = My.Resources.ProjektStrings.unbegrStoerStr
            chAnzeige2.Series("Balken24").LegendText = My.Resources.ProjektStrings.geplanterStillStr
            chAnzeige1.Series("Balken15").LegendText = My.Resources.ProjektStrings.StueckStr
            chAnzeige2.Series("Balken25").LegendText = My.Resources.ProjektStrings.StueckStr
            chAnzeige1.Series("Soll").LegendText = " "

            ' Value labels are shown only on columns. On lines they would crowd each other.
            If cbLinie.Checked = False Then
                chAnzeige1.Series("Balken10").IsValueShownAsLabel = True
                chAnzeige2.Series("Balken20").IsValueShownAsLabel = True
            Else
                chAnzeige1.Series("Balken10").IsValueShownAsLabel = False
                chAnzeige2.Series("Balken20").IsValueShownAsLabel = False

            End If
            Dim SummenTabelle As New DataTable
            Dim TagTextBereich As String = ""
            Dim Zaehler As Integer = 0
            Dim Stunde As Integer = 0
            Dim maxTagleistung As Double = 0
            Dim dt As DateTime
            Dim Schicht As Integer
            Dim WochenstartLast As DateTime
            Dim DatumBis As DateTime
            Dim WochenNummerAktuell As Integer
            Dim Wochetemp As Integer
            Dim GruppenFilter As String


            ' Formatting the date and parsing it back with CDate drops the time of day. The period
            ' loop then starts at midnight of the chosen start date.
            dt = CDate(dtpvon.Value.ToString("dd.MM.yyyy"))
            Schicht = CInt(nudvonSchicht.Text)
            DatumBis = CDate(dtpbis.Value.ToString("dd.MM.yyyy"))
            WochenNummerAktuell = DatePart(DateInterval.WeekOfYear, dt, FirstDayOfWeek.Monday, FirstWeekOfYear.FirstFourDays)
            SummeAbfrage = New DataTable
            ' The hour view loads hourly rows per team (TextWerteTeamStunde); all other views load
            ' TextWerteTeam or TextWerteGruppe. For groups, "*" in the name becomes the "%"
            ' wildcard, and "all" becomes "%".
            If rbStunde.Checked Then 'Auswertung eines Termines, nicht aggregiert mit Stunden

                'Felder für die Daten füllen
                If cbGruppe.Text = "" Then
                    SummeAbfrage = SQL_Abfragen.SQL_AnweisungBereich(SQL_Abfragen.TextWerteTeamStunde, dtpvon.Value.Date, dtpbis.Value.Date, cbTeam.Text, CByte(nudvonSchicht.Text), CByte(nudbisSchicht.Text), FilterWerkstueck, "keine Gruppe", 1)
                Else
                    If cbGruppe.Text = My.Resources.ProjektStrings.alleStr Then
                        GruppenFilter = "%"
                    Else
                        GruppenFilter = Replace(cbGruppe.Text, "*", "%")
                    End If
                    SummeAbfrage = SQL_Abfragen.SQL_AnweisungBereich(SQL_Abfragen.TextWerteGruppe, dtpvon.Value.Date, dtpbis.Value.Date, cbTeam.Text, CByte(nudvonSchicht.Text), CByte(nudbisSchicht.Text), FilterWerkstueck, GruppenFilter, 1)

                End If
            Else
                If cbGruppe.Text = "" Then
                    SummeAbfrage = SQL_Abfragen.SQL_AnweisungBereich(SQL_Abfragen.TextWerteTeam, dtpvon.Value.Date, dtpbis.Value.Date, cbTeam.Text, CByte(nudvonSchicht.Text), CByte(nudbisSchicht.Text), FilterWerkstueck, "keine Gruppe", 1)
                Else
                    If cbGruppe.Text = My.Resources.ProjektStrings.alleStr Then
                        GruppenFilter = "%"
                    Else
                        GruppenFilter = Replace(cbGruppe.Text, "*", "%")
                    End If
                    SummeAbfrage = SQL_Abfragen.SQL_AnweisungBereich(SQL_Abfragen.TextWerteGruppe, dtpvon.Value.Date, dtpbis.Value.Date, cbTeam.Text, CByte(nudvonSchicht.Text), CByte(nudbisSchicht.Text), FilterWerkstueck, GruppenFilter, 1)
                End If
            End If

            ' dt marks the start of the current period. It only moves forward after the last team
            ' of the period, so all teams share the same period label.
            While dt.Date <= dtpbis.Value.Date
                Durchlauf = 0
                ' Durchlauf counts teams within one period: 1 for the first team, AktuelleSchicht
                ' for the last.
                For Each Teamzeile As DataRow In TabelleGruppe.Rows
                    SummenTabelle.Clear()
                    ' All totals and ratios are reset for each team and period. A period without
                    ' data leaves 0 instead of the previous team's values.
                    EinsatzZeitB = 0
                    EinsatzZeitMA = 0
                    prodZeitD = 0
                    prodZeitP = 0
                    takteP = 0
                    StillstN = 0
                    sonstStillst = 0
                    qualError = 0
                    StillstL = 0
                    StillstM = 0
                    sollZeitC = 0
                    LFZeitH = 0
                    sollZeitA = 0
                    StandzeitG = 0
                    PauseH = 0
                    stueckP = 0
                    NG_GeamtP = 0
                    NG_UeberlastP = 0
                    OEEWert = 0
                    teilOrg = 0
                    teilTech = 0
                    teilQual = 0
                    teilVerfueg = 0
                    teilLF = 0
                    teilQF = 0
                    vorbStorno = 0
                    stueckStorno = 0
                    ZiehzeitteilOEE = 0

                    TeamName = Teamzeile("TeamName").ToString

                    Durchlauf += 1

                    If rbStunde.Checked Then
                        ' Builds a label such as "dd.MM. 07:00-08:00 [2]" from the current day,
                        ' hour and shift.
                        TagTextBereich = dt.ToString("dd.MM.") & " " & Stunde.ToString("00") & ":00-" & (Stunde + 1).ToString("00") & ":00 [" & Schicht.ToString & "]"
                        ' The hour filters match on Reihe, Team, Stunde, Schicht and Datum. Datum
                        ' is compared against dt in its default string form, and the same
                        ' Select-before-Compute guard avoids DBNull.
                        If SummeAbfrage.Select("Reihe = 'PZ' AND Team='" & TeamName & "' and Stunde = " & Stunde & " and Schicht = " & Schicht & " and Datum = '" & dt.ToString & "'").Length = 0 Then
                            prodZeitD = 0
                            stueckP = 0
                        Else
                            prodZeitD = CDbl(SummeAbfrage.Compute("SUM(Summe)", "Reihe = 'PZ' AND Team='" & TeamName & "'" & "and Stunde = " & Stunde & " and Schicht = " & Schicht & " and Datum = '" & dt.ToString & "'"))
                            stueckP = CDec(SummeAbfrage.Compute("SUM(Stueck)", "Reihe = 'PZ' AND Team='" & TeamName & "'" & "and Stunde = " & Stunde & " and Schicht = " & Schicht & " and Datum = '" & dt.ToString & "'"))
                        End If
                        If SummeAbfrage.Select("Reihe = 'ORGST' AND Team='" & TeamName & "'" & "and Stunde = " & Stunde & " and Schicht = " & Schicht & " and Datum = '" & dt.ToString & "'").Length = 0 Then
                            StillstN = 0
                        Else
                            StillstN = CDbl(SummeAbfrage.Compute("SUM(Summe)", "Reihe = 'ORGST' AND Team='" & TeamName & "'" & "and Stunde = " & Stunde & " and Schicht = " & Schicht & " and Datum = '" & dt.ToString & "'"))
                        End If

                        If SummeAbfrage.Select("Reihe = 'TECHST' AND Team='" & TeamName & "'" & "and Stunde = " & Stunde & " and Schicht = " & Schicht & " and Datum = '" & dt.ToString & "'").Length = 0 Then
                            sonstStillst = 0
                        Else
                            sonstStillst = CDbl(SummeAbfrage.Compute("SUM(Summe)", "Reihe = 'TECHST' AND Team='" & TeamName & "'" & "and Stunde = " & Stunde & " and Schicht = " & Schicht & " and Datum = '" & dt.ToString & "'"))
                        End If

                        If SummeAbfrage.Select("Reihe = 'NOK' AND Team='" & TeamName & "'" & "and Stunde = " & Stunde & " and Schicht = " & Schicht & " and Datum = '" & dt.ToString & "'").Length = 0 Then
                            qualError = 0
                        Else
                            qualError = CDbl(SummeAbfrage.Compute("SUM(Summe)", "Reihe = 'NOK' AND Team='" & TeamName & "'" & "and Stunde = " & Stunde & " and Schicht = " & Schicht & " and Datum = '" & dt.ToString & "'"))

                        End If
                        If SummeAbfrage.Select("Reihe = 'GEPLST' AND Team='" & TeamName & "'" & "and Stunde = " & Stunde & " and Schicht = " & Schicht & " and Datum = '" & dt.ToString & "'").Length = 0 Then
                            StillstL = 0
                        Else
                            ' StillstL and EinsatzZeitB follow the same subtraction rules as the
                            ' totals above, limited to one hour of one shift for one team.
                            StillstL = CDbl(SummeAbfrage.Compute("SUM(Summe)", "Reihe = 'GEPLST' AND Team='" & TeamName & "'" & "and Stunde = " & Stunde & " and Schicht = " & Schicht & " and Datum = '" & dt.ToString & "'")) - qualError
                        End If

                        If SummeAbfrage.Select("Reihe = 'EZ' AND Team='" & TeamName & "' and Stunde = " & Stunde & " and Schicht = " & Schicht & " and Datum = '" & dt.ToString & "'").Length = 0 Then
                            EinsatzZeitB = 0
                        Else
                            EinsatzZeitB = CDbl(SummeAbfrage.Compute("SUM(Summe)", "Reihe = 'EZ' AND Team='" & TeamName & " '" & "and Stunde = " & Stunde & " and Schicht = " & Schicht & " and Datum = '" & dt.ToString & "'")) - StillstL
                        End If

                        sollZeitC = EinsatzZeitB - prodZeitD - sonstStillst - StillstN - qualError
                        If SummeAbfrage.Select("Reihe = 'LFZEIT' AND Team='" & TeamName & "'" & "and Stunde = " & Stunde & " and Schicht = " & Schicht & " and Datum = '" & dt.ToString & "'").Length = 0 Then
                            LFZeitH = 0
                        Else
                            LFZeitH = CDbl(SummeAbfrage.Compute("SUM(Summe)", "Reihe = 'LFZEIT' AND Team='" & TeamName & "'" & "and Stunde = " & Stunde & " and Schicht = " & Schicht & " and Datum = '" & dt.ToString & "'"))
                        End If

                        sollZeitA = StillstN + sonstStillst + qualError + sollZeitC - LFZeitH

                        ' Only the ratios are recomputed in the hour view. NG_UeberlastP and
                        ' ZiehzeitteilOEE keep the 0 set at the start of the period.
                        If EinsatzZeitB > 0 Then
                            NG_GeamtP = prodZeitD / EinsatzZeitB * 100
                            teilOrg = (EinsatzZeitB - StillstN) / EinsatzZeitB * 100
                            teilTech = (EinsatzZeitB - sonstStillst) / EinsatzZeitB * 100
                            teilQual = (EinsatzZeitB - qualError) / EinsatzZeitB * 100
                            teilVerfueg = (EinsatzZeitB - sollZeitA) / EinsatzZeitB * 100
                        End If
                        If EinsatzZeitB - sollZeitA = 0 Then
                            teilLF = 0
                        Else
                            teilLF = (EinsatzZeitB - sollZeitA - LFZeitH) / (EinsatzZeitB - sollZeitA) * 100

                        End If
                        If SummeAbfrage.Select("Reihe = 'STORNO' AND Team='" & TeamName & "'" & "and Stunde = " & Stunde & " and Schicht = " & Schicht & " and Datum = '" & dt.ToString & "'").Length = 0 Then
                            vorbStorno = 0
                            stueckStorno = 0
                        Else
                            vorbStorno = CDbl(SummeAbfrage.Compute("SUM(Summe)", "Reihe = 'STORNO' AND Team='" & TeamName & "'" & "and Stunde = " & Stunde & " and Schicht = " & Schicht & " and Datum = '" & dt.ToString & "'"))
                            stueckStorno = CInt(SummeAbfrage.Compute("SUM(Stueck)", "Reihe = 'STORNO' AND Team='" & TeamName & "'" & "and Stunde = " & Stunde & " and Schicht = " & Schicht & " and Datum = '" & dt.ToString & "'"))
                        End If

                        If prodZeitD > 0 Then
                            If vorbStorno = 0 And stueckStorno > 0 Then
                                vorbStorno = prodZeitD / Convert.ToDouble(stueckP) * stueckStorno
                                teilQF = ((prodZeitD - vorbStorno) / prodZeitD) * 100
                            Else
                                teilQF = (prodZeitD / (prodZeitD + vorbStorno)) * 100
                            End If
                        Else
                            vorbStorno = 0
                            teilQF = 100
                        End If
                        OEEWert = teilVerfueg * teilLF * teilQF / 10000
                        ' The hour moves forward only after the last team. With shifts 1 to 2,
                        ' hours 0 to 23 of shift 1 are followed by hours 0 to 23 of shift 2, then
                        ' the next day starts again at shift 1.
                        If Durchlauf = AktuelleSchicht Then
                            Stunde += 1
                        End If
                        If Stunde > 23 Then

                            If Schicht = CInt(nudbisSchicht.Text) And Durchlauf = AktuelleSchicht Then
                                dt = dt.AddDays(1)
                                Schicht = CInt(nudvonSchicht.Text)

                            Else
                                If Durchlauf = AktuelleSchicht Then
                                    Schicht += 1
                                End If

                            End If
                            Stunde = 0
                        End If

                    End If  ' Ende der nicht aggregierten Darstellung

                    If rbSchicht.Checked Then 'Auswertung einer Schicht eines Termines

                        ' Shift view label, such as "dd.MM.yyyy [2]". Werte_summieren receives the
                        ' same shift as both start and end of the range.
                        TagTextBereich = dt.ToString("dd.MM.yyyy") & " [" & Schicht.ToString & "]"

                        ' Passes the period's team, shift range and dates together with the metric
                        ' variables reset above. The points plotted below are read from those same
                        ' variables.
                        Werte_summieren(TeamName, CByte(Schicht), CByte(Schicht), dt.Date, dt.Date, EinsatzZeitB, prodZeitD, StillstN, sonstStillst,
                                         qualError, StillstL, sollZeitC, LFZeitH, sollZeitA, stueckP, NG_GeamtP, teilQF, OEEWert, teilOrg,
                                         teilTech, teilQual, teilVerfueg, teilLF, vorbStorno, stueckStorno)

                        ' After the last team, the shift moves up by one. Past the end shift, the
                        ' view moves to the next day and back to the start shift. For example,
                        ' shifts 1 to 3 run 1, 2, 3, then 1 on the next day.
                        If Schicht = CInt(nudbisSchicht.Text) And Durchlauf = AktuelleSchicht Then
                            dt = dt.AddDays(1)
                            Schicht = CInt(nudvonSchicht.Text)
                        Else
                            If Durchlauf = AktuelleSchicht Then
                                Schicht += 1
                            End If
                        End If
                    End If
                    If rbTag.Checked Then 'Auswertung eines Tages mit aggregierten Schichten
                        TagTextBereich = dt.ToString("dd.MM.yyyy")

                        Werte_summieren(TeamName, CByte(nudvonSchicht.Text), CByte(nudbisSchicht.Text), dt.Date, dt.Date, EinsatzZeitB, prodZeitD, StillstN, sonstStillst,
                                    qualError, StillstL, sollZeitC, LFZeitH, sollZeitA, stueckP, NG_GeamtP, teilQF, OEEWert, teilOrg,
                                    teilTech, teilQual, teilVerfueg, teilLF, vorbStorno, stueckStorno)
                        ' The day view covers the whole shift range of one day and moves on by one
                        ' day after the last team.
                        If Durchlauf = AktuelleSchicht Then
                            dt = dt.AddDays(1)
                        End If
                    End If
                    If rbWoche.Checked Then 'Auswertung einer Woche des Termines

                        ' A week ends on the Sunday of dt's week, or at dtpbis if that comes
                        ' first. Example: a Wednesday has DayOfWeek 3, so 7 - 3 = 4 days later
                        ' is Sunday; a Sunday ends its own week.
                        If dt.AddDays((7 - dt.DayOfWeek) Mod 7).Date < dtpbis.Value.Date Then
                            WochenstartLast = dt.AddDays((7 - dt.DayOfWeek) Mod 7)

                        Else
                            WochenstartLast = dtpbis.Value
                        End If
                        ' Week numbers count Monday-started weeks, where week 1 is the first with
                        ' at least four days in the new year. Numbers below 10 get a leading zero.
                        ' For example, 7 gives "KW07".
                        Wochetemp = DatePart(DateInterval.WeekOfYear, dt, FirstDayOfWeek.Monday, FirstWeekOfYear.FirstFourDays)
                        If Wochetemp < 10 Then
                            TagTextBereich = "KW0" & Wochetemp.ToString
                        Else
                            TagTextBereich = "KW" & Wochetemp.ToString
                        End If

                        Werte_summieren(TeamName, CByte(nudvonSchicht.Text), CByte(nudbisSchicht.Text), dt.Date, WochenstartLast.Date, EinsatzZeitB, prodZeitD, StillstN, sonstStillst,
                                    qualError, StillstL, sollZeitC, LFZeitH, sollZeitA, stueckP, NG_GeamtP, teilQF, OEEWert, teilOrg,
                                    teilTech, teilQual, teilVerfueg, teilLF, vorbStorno, stueckStorno)
                        ' The next week starts the day after the end used for this one, which is
                        ' either the Sunday or the selected end date.
                        If Durchlauf = AktuelleSchicht Then
                            dt = WochenstartLast.AddDays(1)
                        End If

                    End If
                    If rbMonat.Checked Then 'Auswertung eines Monats des Termines
                        ' The last day of dt's month is built as a day.month.year string and
                        ' parsed by CDate. For example, April gives "30.4." plus the year. The
                        ' period ends there or at the selected end date, whichever comes first.
                        If CDate(Date.DaysInMonth(dt.Year, dt.Month) & "." & dt.Month & "." & dt.Year).Date < dtpbis.Value.Date Then
                            WochenstartLast = CDate(Date.DaysInMonth(dt.Year, dt.Month) & "." & dt.Month & "." & dt.Year)
                        Else
                            WochenstartLast = dtpbis.Value

                        End If
                        ' MonthName returns the month's name in the current culture, so periods in
                        ' different years but the same month share a label.
                        TagTextBereich = MonthName(dt.Month)

                        Werte_summieren(TeamName, CByte(nudvonSchicht.Text), CByte(nudbisSchicht.Text), dt.Date, WochenstartLast.Date, EinsatzZeitB, prodZeitD, StillstN, sonstStillst,
                                    qualError, StillstL, sollZeitC, LFZeitH, sollZeitA, stueckP, NG_GeamtP, teilQF, OEEWert, teilOrg,
                                    teilTech, teilQual, teilVerfueg, teilLF, vorbStorno, stueckStorno)
                        If Durchlauf = AktuelleSchicht Then
                            dt = WochenstartLast.AddDays(1)
                        End If

                    End If
                    If rbJahr.Checked Then ' Auswertung eines Jahres des Termines
                        ' The year view ends on the 31st of December or at the selected end date,
                        ' whichever is earlier.
                        If CDate("31.12." & dt.Year).Date < dtpbis.Value.Date Then
                            WochenstartLast = CDate("31.12." & dt.Year)
                        Else
                            WochenstartLast = dtpbis.Value
                        End If
                        TagTextBereich = dt.Year.ToString
                        Werte_summieren(TeamName, CByte(nudvonSchicht.Text), CByte(nudbisSchicht.Text), dt.Date, WochenstartLast.Date, EinsatzZeitB, prodZeitD, StillstN, sonstStillst,
                                    qualError, StillstL, sollZeitC, LFZeitH, sollZeitA, stueckP, NG_GeamtP, teilQF, OEEWert, teilOrg,
                                    teilTech, teilQual, teilVerfueg, teilLF, vorbStorno, stueckStorno)
                        If Durchlauf = AktuelleSchicht Then
                            dt = WochenstartLast.AddDays(1)
                        End If

                    End If
                    ' Only periods with positive EinsatzZeitB are drawn. Empty periods leave no
                    ' gap and do not move Zaehler.
                    If EinsatzZeitB > 0 Then
                        'Die Werte in die Diagramme einsetzen, bei mehreren Teams mit Teambeschriftung
                        chAnzeige1.Series("TeamBeschriftung").Points.AddXY(TagTextBereich, 5)
                        ' The team label series gets a point of height 5 per period. In group mode
                        ' it carries the team name, rotated 90 degrees, and the value labels of
                        ' the NG and OEE bars are turned off to avoid overlap.
                        chAnzeige2.Series("TeamBeschriftung2").Points.AddXY(TagTextBereich, 5)
                        chAnzeige1.Series("TeamBeschriftung").LabelAngle = -90
                        chAnzeige2.Series("TeamBeschriftung2").LabelAngle = -90
                        If cbTeam.Enabled = False Then
                            chAnzeige1.Series("TeamBeschriftung").Enabled = True
                            chAnzeige2.Series("TeamBeschriftung2").Enabled = True
                            ' Zaehler equals the number of points already added by earlier
                            ' periods, so Points(Zaehler) is the point just added above.
                            chAnzeige1.Series("TeamBeschriftung").Points(Zaehler).Label = TeamName
                            chAnzeige1.Series("Balken10").IsValueShownAsLabel = False
                            chAnzeige2.Series("TeamBeschriftung2").Points(Zaehler).Label = TeamName
                            chAnzeige2.Series("Balken20").IsValueShownAsLabel = False
                            chAnzeige1.Series("TeamBeschriftung").LegendText = " "
                            chAnzeige2.Series("TeamBeschriftung2").LegendText = " "
                        End If
                        ' The first chart stacks NG_GeamtP with the organisational, technical and
                        ' NOK losses, each shown as 100 minus its share.
                        chAnzeige1.Series("Balken10").Points.AddXY(TagTextBereich, NG_GeamtP)
                        chAnzeige1.Series("Balken11").Points.AddXY(TagTextBereich, 100 - teilOrg)
                        chAnzeige1.Series("Balken12").Points.AddXY(TagTextBereich, 100 - teilTech)
                        chAnzeige1.Series("Balken13").Points.AddXY(TagTextBereich, 100 - teilQual)
                        ' In the hour view this reduces to sollZeitC / EinsatzZeitB * 100. For
                        ' example, 100 - 8.33 - 8.33 - 3.33 - 66.67 = 13.33, that is 480 / 3600.
                        chAnzeige1.Series("Balken14").Points.AddXY(TagTextBereich, 100 - (100 - teilTech) - (100 - teilOrg) - (100 - teilQual) - NG_GeamtP)

                        ' The target line is drawn only when a positive target was read, which
                        ' happens only for a single team.
                        If Teilemenge > 0 Then
                            chAnzeige1.Series("Soll").Points.AddXY(TagTextBereich, Teilemenge)
                        End If
                        chAnzeige2.Series("Balken20").Points.AddXY(TagTextBereich, OEEWert)
                        ' The second chart stacks OEE with the quality, performance, availability
                        ' and planned-stop losses, each as a share of EinsatzZeitB. In the hour
                        ' view the availability share equals 100 - teilVerfueg.
                        chAnzeige2.Series("Balken21").Points.AddXY(TagTextBereich, vorbStorno / EinsatzZeitB * 100)
                        chAnzeige2.Series("Balken22").Points.AddXY(TagTextBereich, LFZeitH / EinsatzZeitB * 100)
                        chAnzeige2.Series("Balken23").Points.AddXY(TagTextBereich, sollZeitA / EinsatzZeitB * 100)
                        chAnzeige2.Series("Balken24").Points.AddXY(TagTextBereich, StillstL / EinsatzZeitB * 100)
                        ' Tracks the largest planned-stop share. It is added to the second chart's
                        ' Y maximum after the loop, because that share stacks above the other
                        ' columns.
                        If StillstL / EinsatzZeitB * 100 > maxTagleistung Then

                            maxTagleistung = StillstL / EinsatzZeitB * 100
                        End If
                        If cbStueck.Checked = True Then

                            ' In line mode the piece count is a real line on the secondary Y axis.
                            ' Its grid is shown only when none of the percentage series on that
                            ' chart is switched on, so two grids never overlap.
                            If cbLinie.Checked = True Then
                                chAnzeige1.Series("Balken15").YAxisType = AxisType.Secondary
                                chAnzeige2.Series("Balken25").YAxisType = AxisType.Secondary
                                chAnzeige1.Series("Balken15").Points.AddXY(TagTextBereich, stueckP)
                                chAnzeige2.Series("Balken25").Points.AddXY(TagTextBereich, stueckP)
                                chAnzeige1.Series("Balken15").Color = Color.Salmon
                                chAnzeige2.Series("Balken25").Color = Color.Salmon
                                chAnzeige1.ChartAreas("ChartArea1").AxisY2.Title = My.Resources.ProjektStrings.StueckStr
                                chAnzeige2.ChartAreas("ChartArea1").AxisY2.Title = My.Resources.ProjektStrings.StueckStr
                                chAnzeige1.ChartAreas("ChartArea1").AxisY2.TextOrientation = TextOrientation.Rotated270
                                chAnzeige2.ChartAreas("ChartArea1").AxisY2.TextOrientation = TextOrientation.Rotated270
                                chAnzeige1.Series("Balken15").IsVisibleInLegend = True
                                chAnzeige2.Series("Balken25").IsVisibleInLegend = True
                                If cbNGOEE.Checked = False And cbTech.Checked = False And cbOrg.Checked = False And cbUnb.Checked = False And cbGepl.Checked = False Then
                                    chAnzeige1.ChartAreas("ChartArea1").AxisY2.MajorGrid.Enabled = True
                                Else
                                    chAnzeige1.ChartAreas("ChartArea1").AxisY2.MajorGrid.Enabled = False
                                End If
                                If cbNGOEE.Checked = False And cbVerfueg.Checked = False And cbLeistung.Checked = False And cbQuali.Checked = False And cbGepl.Checked = False Then
                                    chAnzeige2.ChartAreas("ChartArea1").AxisY2.MajorGrid.Enabled = True
                                Else
                                    chAnzeige2.ChartAreas("ChartArea1").AxisY2.MajorGrid.Enabled = False
                                End If
                            Else

                                ' In column mode the piece series is a white spacer whose height
                                ' grows with the label length. For example, 250 pieces give (3 +
                                ' 3) * 3 = 18, and "250 / 4" gives (7 + 4) * 3 = 33, leaving room
                                ' for the text on top.
                                chAnzeige1.Series("Balken15").Points.AddXY(TagTextBereich, (stueckP.ToString.Length + 3) * 3)
                                chAnzeige2.Series("Balken25").Points.AddXY(TagTextBereich, ((stueckP.ToString & " / " & stueckStorno.ToString).Length + 4) * 3)
                                chAnzeige1.Series("Balken15").Color = Color.White
                                chAnzeige2.Series("Balken25").Color = Color.White
                                chAnzeige1.ChartAreas("ChartArea1").AxisY2.Title = ""
                                chAnzeige2.ChartAreas("ChartArea1").AxisY2.Title = ""
                                chAnzeige1.Series("Balken15").IsVisibleInLegend = False
                                chAnzeige2.Series("Balken25").IsVisibleInLegend = False
                                chAnzeige1.Series("Balken15").YAxisType = AxisType.Primary
                                chAnzeige2.Series("Balken25").YAxisType = AxisType.Primary
                                ' Counts of four or more characters, such as 1250, need a taller
                                ' spacer, so both Y axes are raised to 135.
                                If stueckP.ToString.Length > 3 Then
                                    chAnzeige1.ChartAreas("ChartArea1").AxisY.Maximum = 135
                                    chAnzeige2.ChartAreas("ChartArea1").AxisY.Maximum = 135
                                End If
                                chAnzeige1.Series("Balken15").Points(Zaehler).Label = Convert.ToInt32(stueckP).ToString & " stk"
                                chAnzeige2.Series("Balken25").Points(Zaehler).Label = Convert.ToInt32(stueckP).ToString & " / " & stueckStorno.ToString & " stk"

                            End If
                        Else
                            chAnzeige1.ChartAreas("ChartArea1").AxisY2.Title = ""
                            chAnzeige2.ChartAreas("ChartArea1").AxisY2.Title = ""
                            ' With pieces switched off, a 0 point is still added. Balken15 and
                            ' Balken25 therefore keep one point per drawn period, in step with
                            ' Zaehler.
                            chAnzeige1.Series("Balken15").Points.AddXY(TagTextBereich, 0)
                            chAnzeige2.Series("Balken25").Points.AddXY(TagTextBereich, 0)
                        End If
                        Zaehler += 1
                    End If
                Next
            End While
            ' For example, a maximum of 110 and a largest planned-stop share of 12.5 give 122.5.
            chAnzeige2.ChartAreas("ChartArea1").AxisY.Maximum += maxTagleistung
        End If
        ' And binds tighter than Or. The charts are placed for the trend view, or for the fault
        ' view in diagram mode.
        If rbTrend.Checked Or rbStoerungen.Checked And rbDiagramm.Checked Then
            ' With more than 31 points, or with several teams, value labels are turned 90 degrees
            ' and axis labels use a 7-point font to fit; otherwise smart labels and a 10-point
            ' font are used.
            If chAnzeige1.Series("Balken10").Points.Count > 31 Or AktuelleSchicht > 1 Then
                chAnzeige1.Series("Balken10").SmartLabelStyle.Enabled = False
                chAnzeige2.Series("Balken20").SmartLabelStyle.Enabled = False
                chAnzeige1.Series("Balken10").LabelAngle = -90
                chAnzeige2.Series("Balken20").LabelAngle = -90
                chAnzeige1.ChartAreas("ChartArea1").AxisX.LabelStyle.Font = New Font("Microsoft Sans Serif", 7)
                chAnzeige2.ChartAreas("ChartArea1").AxisX.LabelStyle.Font = New Font("Microsoft Sans Serif", 7)
            Else
                chAnzeige1.Series("Balken10").SmartLabelStyle.Enabled = True
                chAnzeige2.Series("Balken20").SmartLabelStyle.Enabled = True
                chAnzeige1.ChartAreas("ChartArea1").AxisX.LabelStyle.Font = New Font("Microsoft Sans Serif", 10)
                chAnzeige2.ChartAreas("ChartArea1").AxisX.LabelStyle.Font = New Font("Microsoft Sans Serif", 10)

            End If
            ' The first chart starts below the metric list and any fault list. The second is
            ' placed 430 pixels further down.
            chAnzeige1.Location = New Point(PosZeilenAnzegeH, PosZeilenAnzegeV)
            chAnzeige1.Visible = True

            PosZeilenAnzegeV += 430
            chAnzeige2.Location = New Point(PosZeilenAnzegeH, PosZeilenAnzegeV)
            chAnzeige2.Visible = True
        End If
        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

End Class
