' Runs an evaluation when the refresh button is clicked. It checks the shift inputs and builds a
' table of the chosen teams with their LFZeit values. It then shows one of these: scale data as a
' grid or a weight band chart, a grid of cycles, or a panel of key figures with a disturbance list
' or charts. Key figures come from Werte_summieren, which gets either the merged history of all
' teams or, in trend mode, one query per team and period. The panel is rebuilt each time: controls
' named Liste* are disposed first, and PosZeilenAnzegeV tracks the next free vertical position as
' labels, text boxes and charts are stacked.
Imports System.Data.SqlClient
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class Auswertugen
    Inherits Form

    ''' <summary>
    ''' Handler for the refresh button. Form fields are shared with the rest of the class:
    ''' FilterDaten, ZeilePC, PosZeilenAnzegeH/V and the ListeStoerungen* tables. They are
    ''' overwritten here on every click, so results from a previous click never carry over except
    ''' where noted.
    ''' </summary>
    Private Sub btnaktualisieren_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnaktualisieren.Click
        Dim SummeEZ As Double = 0
        Dim SummePZ As Double = 0
        Dim ProduktStueck As Decimal = 0
        Dim SummeVZ As Double = 0
        Dim SummeTakte As Integer = 0
        Dim SummeTSZ As Double = 0
        Dim SummeOSZ As Double = 0
        Dim SummeUSZ As Double = 0

        Dim SummeVF As Double = 0

        Dim SummeLF As Double = 0
        Dim SummeOV As Double = 0
        Dim SummeQF As Double = 0
        Dim SummeTV As Double = 0

        Dim SummeNG As Double = 0
        Dim SummeOEE As Double = 0
        Dim SummeQualverl As Double = 0
        Dim SummeLeistungsverl As Double = 0
        Dim SummeVerfuegverl As Double = 0
        Dim SummeIO_Takt As Double = 0
        Dim SummeStoerzeit As Double = 0
        Dim Ausschuss As Integer = 0
        ' One Label and one TextBox are kept ready. After each is added to the panel, a new
        ' instance replaces it, because adding the same control object again would only move it
        ' instead of adding a second one.
        Dim NeuesLabel As Label = New Label
        Dim NeueTextBox As TextBox = New TextBox
        Dim LFZeitWert As Double
        Dim ListPos As Integer = 0
        ' Running sum of visible grid column widths, used to size whichever grid is shown. It
        ' starts at 0 and is filled only once per click, because each grid branch exits
        ' afterwards.
        Dim SpaltenBreite As Integer = 0

        Dim NameTeam As String
        Dim Summentabelle As DataTable = New DataTable
        Dim AnzTeam As Integer = 0
        ' A row is created up front from the still column-less table. It is used only in the
        ' single-team branch, after that branch has added the TeamName and LFZeit columns.
        Dim neueZeileSumm As DataRow = Summentabelle.NewRow
        Dim anzPlätze As Integer = 0

        ' Both shift boxes must hold numbers. They are later passed through CByte, which throws
        ' for values outside 0 to 255, and through CInt for the trend loop.
        If tbvonSchicht.Text = "" Or tbbisSchicht.Text = "" Then
            MsgBox("Bitte Schichtende auswählen!", , "Achtung")
            Exit Sub
        ElseIf IsNumeric(tbvonSchicht.Text) = False Or IsNumeric(tbbisSchicht.Text) = False Then
            MsgBox("Bitte in Felder 'Schichten' nur Zahlen eintragen!", , "Achtung")
            Exit Sub
        End If

        ' Each exit from here on resets the cursor to Default before showing its message.
        Cursor = Cursors.WaitCursor
        ' A group selection fills Summentabelle with one row per active team. Otherwise a single
        ' team from cbTeam is used.
        If cbGruppe.Enabled = True And cbGruppe.Text IsNot "" Then

            ' Zuweisung der zu kopierenden Team-Informationen --------------------------

            If cbGruppe.Text = My.Resources.ProjektStrings.alleStr Then

                ' The "all" entry takes every active team. No empty check is made here, unlike the
                ' group branch below.
                Summentabelle = NG_EinstellungenTableAdapter.GetaktiveTeams

            Else

                Summentabelle = NG_GetaktiveGruppeTableAdapter.GetaktiveTeamsGruppe(cbGruppe.Text)
                ' An empty group stops the evaluation, because later code reads
                ' Summentabelle.Rows(0).
                If Summentabelle.Rows.Count = 0 Then
                    Cursor = Cursors.Default
                    MsgBox("In dieser Gruppe sind keine aktiven Teams hinterlegt!", , "Achtung")
                    Exit Sub
                End If

            End If

        Else
            ' With no group in use, a team must be chosen. The first condition catches both boxes
            ' being empty; the second catches an empty team box while the group box is disabled.
            If (cbTeam.Text = "" And cbGruppe.Text = "") Or (cbTeam.Text = "" And cbGruppe.Enabled = False) Then
                Cursor = Cursors.Default
                MsgBox("Bitte Arbeitsplatz auswählen!", , "Achtung")
                Exit Sub
            Else
                ' Builds a one-row table with the same TeamName and LFZeit columns the adapters
                ' return, so the code below can read teams the same way in every case.
                Summentabelle.Columns.Add("TeamName", System.Type.GetType("System.String"))
                Summentabelle.Columns.Add("LFZeit", System.Type.GetType("System.Double"))
                neueZeileSumm("TeamName") = cbTeam.Text
                neueZeileSumm("LFZeit") = CDbl(NG_EinstellungenTableAdapter.GetZeileTeam(cbTeam.Text).Rows(0)("LFZeit"))
                Summentabelle.Rows.Add(neueZeileSumm)
            End If

        End If

        ' Team count, used later to average LFZeit and to decide when the trend loop may move to
        ' the next period.
        AnzTeam = Summentabelle.Rows.Count

        ' Filter-Abfrage zur Auswertung und Parameter-Gewinnung -----------------------------------------------

        If cbWerkstueck.Text = "" Then
            ' An empty workpiece box becomes the % wildcard, and any * typed by the user is turned
            ' into %.
            FilterWerkstueck = "%"
        Else
            FilterWerkstueck = Replace(cbWerkstueck.Text, "*", "%")
        End If

        ' The localized "general workpiece" entry is replaced by a fixed text after the wildcard
        ' step, so it overrides the value set just above.
        If cbWerkstueck.Text = My.Resources.ProjektStrings.allgWerkstueckStr Then
            FilterWerkstueck = "allgemeines Werkstück"
        End If

        FilterDaten.Clear()
        ' The scale branch runs only while chbWaage is shown. It exits in Takte and Trend mode; in
        ' other modes control falls through to the normal evaluation below.
        If chbWaage.Visible = True Then

            ChartWaage.Visible = False
            DGVWaage.Visible = False
            DGVTakte.Visible = False
            If chbWaage.Checked = True And chbWaage.Enabled = True Then
                Cursor = Cursors.WaitCursor
                ' Scale history is read for the date range, the shift range, the single team in
                ' cbTeam and the workpiece filter.
                FilterDaten = Waage_HistorieTableAdapter.GetDatenWaage(dtpvon.Value.Date, dtpbis.Value.Date, CByte(tbvonSchicht.Text), CByte(tbbisSchicht.Text), cbTeam.Text, FilterWerkstueck)
                If FilterDaten.Rows.Count = 0 Then
                    Cursor = Cursors.Default
                    MsgBox("Für diese Angaben sind keine Daten vorhanden!", , "Info")
                    Exit Sub
                End If

                If rbTakte.Checked = True Then

                    plAuswertung.Visible = False
                    DGVWaage.Visible = True
                    Dim BS As BindingSource = New BindingSource
                    BS.Clear()

                    ' The Zeit column is made writable and each TimeSpan is rewritten as hh:mm:ss
                    ' for the grid. The backslashes escape the colons, as TimeSpan custom formats
                    ' require. For example, 7 h 5 min 3 s shows as 07:05:03.
                    FilterDaten.Columns("Zeit").ReadOnly = False
                    For Each Zeile As DataRow In FilterDaten.Rows
                        Zeile("Zeit") = CType(Zeile("Zeit"), TimeSpan).ToString("hh\:mm\:ss")
                    Next


                    BS.DataSource = FilterDaten
                    DGVWaage.DataSource = BS

                    Controls.Add(DGVWaage)

                    With DGVWaage
                        .Location = New Point(251, 213)
                        .Name = "DGVWaage"
                        .Columns("Tagwechsel").Visible = False


                        .Columns("IDNummer").Width = 70
                        .Columns("Datum").Width = 70
                        .Columns("Zeit").Width = 70
                        .Columns("Schicht").Width = 70
                        .Columns("Toleranz").Width = 70
                        .Columns("Werkstueck").Width = 150
                        .Columns("Werkstueck").HeaderText = "Werkstück"

                        ' Visible columns are summed so the grid width fits its content. For
                        ' example, five columns of 70 and one of 150 give 500, plus a 65 pixel
                        ' margin. The height is the screen height minus 310.
                        For Each column As DataGridViewColumn In DGVWaage.Columns

                            If column.Visible = True Then
                                SpaltenBreite += column.Width
                            End If

                        Next

                        .Size = New Size(SpaltenBreite + 65, Screen.FromControl(NGMain).Bounds.Size.Height - 310)

                    End With


                    Cursor = Cursors.Default
                    Exit Sub
                ElseIf rbTrend.Checked = True Then
                    ' Trend view for the scale: a Range series draws the allowed weight band and a
                    ' Line series draws the measured weight over time.
                    Dim chAreaN As ChartArea = New ChartArea
                    Dim serieN As Series = New Series
                    Dim serieWertN As Series = New Series
                    Dim dateN As Date
                    Dim toleranzWertN As Decimal
                    Dim sollWert_minusN As Decimal
                    Dim sollWert_plusN As Decimal
                    Dim SchrifN As Font = New Font("Arial", 11, FontStyle.Regular)

                    chAnzeige1.Visible = False
                    chAnzeige2.Visible = False
                    ChartWaage.Visible = True
                    ' Old panel rows are disposed from the last index down. Disposing a control
                    ' removes it from the collection, so counting upward would skip the control
                    ' that moves into the freed index.
                    For ctlIdx As Integer = plAuswertung.Controls.Count - 1 To 0 Step -1
                        If plAuswertung.Controls.Item(ctlIdx).Name Like "Liste*" Then
                            plAuswertung.Controls.Item(ctlIdx).Dispose()
                        End If
                    Next
                    plAuswertung.Visible = True

                    serieN.Points.Clear()
                    serieWertN.Points.Clear()
                    serieN.ChartArea = chAreaN.Name
                    serieN.ChartType = SeriesChartType.Range
                    ' A Range point needs two Y values, the lower and upper band edge.
                    serieN.YValuesPerPoint = 2
                    serieN.XValueType = ChartValueType.DateTime
                    serieN.YValueType = ChartValueType.Double
                    serieN.Name = "Bereich"
                    serieWertN.ChartArea = chAreaN.Name
                    serieWertN.ChartType = SeriesChartType.Line
                    serieWertN.XValueType = ChartValueType.DateTime
                    serieWertN.YValueType = ChartValueType.Double
                    serieWertN.Name = "ISTGewicht"
                    serieWertN.BorderWidth = 2

                    For Each Zeile As DataRow In FilterDaten.Rows

                        ' Date and time of day are joined as text and parsed back with CDate. This
                        ' relies on the current culture reading a day.month.year form.
                        dateN = CDate(CDate(Zeile("Datum")).ToString("dd.MM.yyyy") + " " + Zeile("Zeit").ToString)
                        toleranzWertN = CDec(Zeile("Toleranz"))
                        ' Band edges are the target weight minus and plus the tolerance. For
                        ' example, GewichtSoll 500 with Toleranz 5 gives a band from 495 to 505.
                        sollWert_minusN = CDec(Zeile("GewichtSoll")) - toleranzWertN
                        sollWert_plusN = CDec(Zeile("GewichtSoll")) + toleranzWertN
                        serieWertN.Points.AddXY(dateN, Zeile("GewichtIST"))
                        serieN.Points.AddXY(dateN, sollWert_minusN, sollWert_plusN)

                    Next

                    plAuswertung.Controls.Add(ChartWaage)
                    With ChartWaage
                        .Name = "ChWaage"
                        .Size = New Size(850, 450)
                        .Location = New System.Drawing.Point(50, 50)
                        .BorderSkin.SkinStyle = BorderSkinStyle.Raised
                        .Series.Clear()
                        .Series.Add(serieN)
                        .Series.Add(serieWertN)
                        .ChartAreas.Clear()
                        .ChartAreas.Add(chAreaN)
                        .BackColor = Color.White
                        .BorderSkin.PageColor = plAuswertung.BackColor
                        .BorderlineDashStyle = ChartDashStyle.Solid
                        .BackSecondaryColor = Color.White
                        .BorderlineColor = Color.Black
                        chAreaN.BackColor = Color.White
                        With chAreaN
                            ' The X axis shows only the time of day, with a minor grid line every
                            ' 15 minutes.
                            .AxisX.LabelStyle.Format = "H:mm:ss"
                            .AxisX.MinorGrid.Enabled = True
                            .AxisX.MinorGrid.IntervalType = DateTimeIntervalType.Minutes
                            .AxisX.MinorGrid.Interval = 15
                            .AxisX.Title = "Zeit"
                            .AxisX.TitleFont = SchrifN
                            .AxisY.Title = "Gewicht [g]"
                            .AxisY.TitleFont = SchrifN
                            ' The Y axis is not forced to zero, so small weight deviations around
                            ' the target stay visible.
                            .AxisY.IsStartedFromZero = False
                        End With

                    End With
                    Cursor = Cursors.Default

                    Exit Sub
                End If

            End If
        End If

        DGVWaage.Visible = False
        ' Start offsets for the first key-figure row inside plAuswertung.
        PosZeilenAnzegeH = 35
        PosZeilenAnzegeV = 40

        ' Display settings are looked up for this machine's name. If none exist, the row stored
        ' under the fallback name is used. Later code reads ZeilePC.Rows(0).
        If NG_AuswertungsEinstellungenTableAdapter.GetZeilePCName(Environment.MachineName).Rows.Count > 0 Then
            ZeilePC = NG_AuswertungsEinstellungenTableAdapter.GetZeilePCName(Environment.MachineName)
        Else
            ZeilePC = NG_AuswertungsEinstellungenTableAdapter.GetZeilePCName("kein_PC_angegeben")
        End If

        ' An enabled team box means a single team. Otherwise the history of every team in
        ' Summentabelle is merged into FilterDaten and their LFZeit values are averaged.
        If cbTeam.Enabled = True Then
            FilterDaten = NG_Historie_BeideTableAdapter.GetZeileAbfrageFilter(dtpvon.Value.Date, dtpbis.Value.Date, CByte(tbvonSchicht.Text), CByte(tbbisSchicht.Text), cbTeam.Text, FilterWerkstueck)
            LFZeitWert = CDbl(NG_EinstellungenTableAdapter.GetZeileTeam(cbTeam.Text).Rows.Item(0)("LFZeit"))
        Else

            FilterDaten = NG_Historie_BeideTableAdapter.GetZeileAbfrageFilter(dtpvon.Value.Date, dtpbis.Value.Date, CByte(tbvonSchicht.Text), CByte(tbbisSchicht.Text), Summentabelle.Rows(0).Item("TeamName").ToString, FilterWerkstueck)

            LFZeitWert = CDbl(NG_EinstellungenTableAdapter.GetZeileTeam(Summentabelle.Rows(0).Item("TeamName").ToString).Rows.Item(0)("LFZeit"))

            If AnzTeam > 1 Then

                For teamIdx As Integer = 1 To AnzTeam - 1

                    ' Merge appends each further team's rows to the first team's result table.
                    FilterDaten.Merge(NG_Historie_BeideTableAdapter.GetZeileAbfrageFilter(dtpvon.Value.Date, dtpbis.Value.Date, CByte(tbvonSchicht.Text), CByte(tbbisSchicht.Text), Summentabelle.Rows(teamIdx).Item("TeamName").ToString, FilterWerkstueck))
                    LFZeitWert += CDbl(NG_EinstellungenTableAdapter.GetZeileTeam(Summentabelle.Rows(teamIdx).Item("TeamName").ToString).Rows.Item(0)("LFZeit"))

                Next
                ' Plain mean over teams. For example, three teams with LFZeit 30, 40 and 50 give
                ' 40.
                LFZeitWert /= AnzTeam
            End If
        End If

        If FilterDaten.Rows.Count = 0 Then
            Cursor = Cursors.Default
            MsgBox("Für diese Angaben sind keine Daten vorhanden!", , "Info")
            Exit Sub
        End If

        plAuswertung.Visible = True

        chAnzeige1.Visible = True
        chAnzeige2.Visible = True

        ' Prüfung, ob nach Einzelimpulsen oder Takten aufgegliedert werden soll und prüft Anzahl der Plätze
        If rbTakte.Checked = True Then

            plAuswertung.Visible = False
            DGVTakte.Visible = True

            Dim BindingSource As BindingSource = New BindingSource
            BindingSource.Clear()

            ' Same hh:mm:ss reformat of the Zeit column as in the scale grid.
            FilterDaten.Columns("Zeit").ReadOnly = False
            For Each Zeile As DataRow In FilterDaten.Rows
                Zeile("Zeit") = CType(Zeile("Zeit"), TimeSpan).ToString("hh\:mm\:ss")
            Next

            BindingSource.DataSource = FilterDaten
            DGVTakte.DataSource = BindingSource

            For Each column As DataGridViewColumn In DGVTakte.Columns

                If column.Visible = True Then
                    SpaltenBreite += column.Width
                End If

            Next

            With DGVTakte
                .Location = New Point(251, 213)
                ' Sized like the scale grid: the summed visible column widths plus 65, and the
                ' screen height minus 310.
                .Size = New Size(SpaltenBreite + 65, Screen.FromControl(NGMain).Bounds.Size.Height - 310)
            End With

            Cursor = Cursors.Default

            Exit Sub
        Else
            DGVTakte.Visible = False
            plAuswertung.Visible = True

            ' Stoergrundliste_fuellen is called before the listing. The ListeStoerungenunb, org
            ' and tech tables are read afterwards by both the list and the diagram output.
            If rbStoerungen.Checked = True Then

                ' Prüfung und Befüllung der Tabelle für Störgruppen  
                'Erstellung der Abfrage und Parameter-Gewinnung

                Stoergrundliste_fuellen()

            End If

            'Aufrufung der Funktion um alle benötigten Zahlen als Parameter zu generieren (per Referenz)

            Werte_summieren(FilterDaten, LFZeitWert, SummeEZ, SummeIO_Takt, SummePZ, SummeStoerzeit, SummeTakte, SummeOSZ, SummeTSZ, SummeUSZ, SummeLeistungsverl, SummeVerfuegverl, SummeVZ, ProduktStueck, SummeNG, SummeQF, SummeOEE, SummeOV, SummeTV, SummeVF, SummeLF, SummeQualverl, Ausschuss)

            'Auflistung der Kennzahlen   

            plAuswertung.Width = 954
            ' Rows from the previous evaluation are removed last-to-first, for the same index
            ' reason as in the scale trend view.
            For ctlIdx As Integer = plAuswertung.Controls.Count - 1 To 0 Step -1
                If plAuswertung.Controls.Item(ctlIdx).Name Like "Liste*" Then
                    plAuswertung.Controls.Item(ctlIdx).Dispose()
                End If
            Next

            chAnzeige1.Visible = False
            chAnzeige2.Visible = False
            ' All bar and team-caption series are emptied and legends are dropped, so each mode
            ' below rebuilds only what it needs.
            chAnzeige1.Series("Balken10").Points.Clear()
            chAnzeige2.Series("Balken20").Points.Clear()
            chAnzeige1.Series("Balken11").Points.Clear()
            chAnzeige2.Series("Balken21").Points.Clear()
            chAnzeige1.Series("Balken12").Points.Clear()
            chAnzeige2.Series("Balken22").Points.Clear()
            chAnzeige1.Series("Balken13").Points.Clear()
            chAnzeige2.Series("Balken23").Points.Clear()
            chAnzeige1.Series("Balken14").Points.Clear()
            chAnzeige2.Series("Balken24").Points.Clear()
            chAnzeige1.Series("TeamBeschriftung").Points.Clear()
            chAnzeige2.Series("TeamBeschriftung2").Points.Clear()
            chAnzeige1.Series("TeamBeschriftung").Enabled = False
            chAnzeige2.Series("TeamBeschriftung2").Enabled = False
            chAnzeige1.Legends.Clear()
            chAnzeige2.Legends.Clear()

            ' Each settings column other than PCName and IDNummer is a flag. When it is true, the
            ' matching key figure gets a caption and value row. The caption text is taken from the
            ' control named "cb" plus the column name in AnzeigenEinstellungen.
            For Each Spalte As DataColumn In ZeilePC.Columns
                If Spalte.ColumnName IsNot "PCName" And Spalte.ColumnName IsNot "IDNummer" Then
                    If CBool(ZeilePC.Rows(0)(Spalte.ColumnName)) Then
                        plAuswertung.Controls.Add(NeuesLabel)
                        With NeuesLabel
                            ' And binds tighter than Or, so this reads as (absolute and
                            ' Einsatzzeit) or (absolute and prodZeit). Only those two captions get
                            ' the "absolute" suffix.
                            If cbAbsolut.Checked = True And AnzeigenEinstellungen.Controls.Item("cb" + Spalte.ColumnName).Text = My.Resources.ProjektStrings.EinsatzzeitStr Or cbAbsolut.Checked = True And AnzeigenEinstellungen.Controls.Item("cb" + Spalte.ColumnName).Text = My.Resources.ProjektStrings.prodZeitStr Then
                                .Text = AnzeigenEinstellungen.Controls.Item("cb" + Spalte.ColumnName).Text & " " + My.Resources.ProjektStrings.absolutStr
                            Else
                                .Text = AnzeigenEinstellungen.Controls.Item("cb" + Spalte.ColumnName).Text
                            End If

                            .Size = New System.Drawing.Size(250, 25)
                            .Location = New System.Drawing.Point(PosZeilenAnzegeH + 20, PosZeilenAnzegeV)
                            .Font = New System.Drawing.Font("Arial", 12, System.Drawing.FontStyle.Bold)
                            ' The names start with "Liste", so the disposal loop at the start of
                            ' the next evaluation finds them. ListPos keeps each name unique.
                            .Name = "ListeName" & CStr(ListPos)
                            .TextAlign = ContentAlignment.MiddleLeft
                        End With
                        NeuesLabel = New Label
                        plAuswertung.Controls.Add(NeueTextBox)


                        With NeueTextBox
                            If Spalte.ColumnName = "OEE" Then
                                .Text = SummeOEE.ToString("0.00") & " %"
                            End If
                            If Spalte.ColumnName = "NG" Then
                                .Text = SummeNG.ToString("0.00") & " %"
                            End If
                            If Spalte.ColumnName = "Stueck" Then
                                ' The piece count is rounded to a whole number by Convert.ToInt32.
                                .Text = Convert.ToInt32(ProduktStueck).ToString
                            End If
                            If Spalte.ColumnName = "Takte" Then
                                .Text = SummeTakte.ToString
                            End If
                            ' Time figures are in seconds and shown in minutes. For example, 5400
                            ' s shows as "90.00 min.". In absolute mode, EZ shows SummeIO_Takt and
                            ' PZ shows SummeStoerzeit instead.
                            If Spalte.ColumnName = "EZ" Then
                                If cbAbsolut.Checked = False Then
                                    .Text = (SummeEZ / 60).ToString("0.00") & " min."
                                Else
                                    .Text = (SummeIO_Takt / 60).ToString("0.00") & " min."
                                End If

                            End If
                            If Spalte.ColumnName = "PZ" Then
                                If cbAbsolut.Checked = False Then
                                    .Text = (SummePZ / 60).ToString("0.00") & " min."
                                Else
                                    .Text = (SummeStoerzeit / 60).ToString("0.00") & " min."
                                End If

                            End If
                            If Spalte.ColumnName = "VZ" Then
                                .Text = (SummeVZ / 60).ToString("0.00") & " min."
                            End If
                            If Spalte.ColumnName = "USZ" Then
                                .Text = (SummeUSZ / 60).ToString("0.00") & " min."
                            End If
                            If Spalte.ColumnName = "OSZ" Then
                                .Text = (SummeOSZ / 60).ToString("0.00") & " min."
                            End If
                            If Spalte.ColumnName = "TSZ" Then
                                .Text = (SummeTSZ / 60).ToString("0.00") & " min."
                            End If
                            If Spalte.ColumnName = "OV" Then
                                .Text = SummeOV.ToString("0.00") & " %"
                            End If
                            If Spalte.ColumnName = "TV" Then
                                .Text = SummeTV.ToString("0.00") & " %"
                            End If
                            If Spalte.ColumnName = "VF" Then
                                .Text = SummeVF.ToString("0.00") & " %"
                            End If
                            If Spalte.ColumnName = "LF" Then
                                .Text = SummeLF.ToString("0.00") & " %"
                            End If
                            If Spalte.ColumnName = "QF" Then
                                ' QF shows the percentage followed by the scrap count, for example
                                ' "98.50 % / 12".
                                .Text = SummeQF.ToString("0.00") & " % / " & Ausschuss.ToString
                            End If

                            .ReadOnly = True
                            .Size = New System.Drawing.Size(120, 25)
                            .TextAlign = HorizontalAlignment.Right
                            .Location = New System.Drawing.Point(PosZeilenAnzegeH + 270, PosZeilenAnzegeV)
                            .Font = New System.Drawing.Font("Arial", 12, System.Drawing.FontStyle.Bold)
                            .Name = "ListeWert" & CStr(ListPos)
                        End With
                        NeueTextBox = New TextBox

                        ListPos += 1
                        ' Rows are 30 pixels apart. The extra 30 after the loop leaves a gap
                        ' before the disturbance block or the charts.
                        PosZeilenAnzegeV += 30
                    End If
                End If
            Next

            PosZeilenAnzegeV += 30

            ' Befüllung des Tabelle für Störgründe  

            If rbListe.Checked = True And rbStoerungen.Checked = True Then
                plAuswertung.Controls.Add(NeuesLabel)
                NeuesLabel.Text = My.Resources.ProjektStrings.StoergrundStr
                NeuesLabel.Size = New System.Drawing.Size(300, 30)
                NeuesLabel.Location = New System.Drawing.Point(PosZeilenAnzegeH + 20, PosZeilenAnzegeV + 20)
                NeuesLabel.Font = New System.Drawing.Font("Arial", 12, System.Drawing.FontStyle.Bold)
                ' The header labels are named plain "Liste", which still matches the "Liste*"
                ' cleanup pattern.
                NeuesLabel.Name = "Liste"
                NeuesLabel = New Label

                plAuswertung.Controls.Add(NeuesLabel)
                NeuesLabel.Text = My.Resources.ProjektStrings.SummDauerStr
                NeuesLabel.Size = New System.Drawing.Size(200, 30)
                NeuesLabel.Location = New System.Drawing.Point(PosZeilenAnzegeH + 450, PosZeilenAnzegeV + 20)
                NeuesLabel.Font = New System.Drawing.Font("Arial", 12, System.Drawing.FontStyle.Bold)
                NeuesLabel.Name = "Liste"
                NeuesLabel = New Label

                plAuswertung.Controls.Add(NeuesLabel)
                NeuesLabel.Text = My.Resources.ProjektStrings.AnzahlStoerStr
                NeuesLabel.Size = New System.Drawing.Size(180, 30)
                NeuesLabel.Location = New System.Drawing.Point(PosZeilenAnzegeH + 720, PosZeilenAnzegeV + 20)
                NeuesLabel.Font = New System.Drawing.Font("Arial", 12, System.Drawing.FontStyle.Bold)
                NeuesLabel.Name = "Liste"
                NeuesLabel = New Label

                PosZeilenAnzegeV += 60
                ' Each table is walked from its last row to its first, so rows are passed to
                ' Zeile_Auswert_einfg in reverse order.
                For rowIdx As Integer = ListeStoerungenunb.Rows.Count - 1 To 0 Step -1
                    Zeile_Auswert_einfg(ListeStoerungenunb.Rows(rowIdx))
                Next

                plAuswertung.Controls.Add(NeuesLabel)
                NeuesLabel.Text = My.Resources.ProjektStrings.organisatStoerStr
                NeuesLabel.Size = New System.Drawing.Size(300, 30)
                NeuesLabel.Location = New System.Drawing.Point(PosZeilenAnzegeH, PosZeilenAnzegeV + 20)
                NeuesLabel.Font = New System.Drawing.Font("Arial", 11, System.Drawing.FontStyle.Bold)
                NeuesLabel.Name = "Liste"

                NeuesLabel = New Label
                PosZeilenAnzegeV += 45
                For rowIdx As Integer = ListeStoerungenorg.Rows.Count - 1 To 0 Step -1
                    Zeile_Auswert_einfg(ListeStoerungenorg.Rows(rowIdx))
                Next

                plAuswertung.Controls.Add(NeuesLabel)
                NeuesLabel.Text = My.Resources.ProjektStrings.technischeStoerStr
                NeuesLabel.Size = New System.Drawing.Size(300, 30)
                NeuesLabel.Location = New System.Drawing.Point(PosZeilenAnzegeH, PosZeilenAnzegeV + 20)
                NeuesLabel.Font = New System.Drawing.Font("Arial", 11, System.Drawing.FontStyle.Bold)
                NeuesLabel.Name = "Liste"
                NeuesLabel = New Label

                PosZeilenAnzegeV += 45
                For rowIdx As Integer = ListeStoerungentech.Rows.Count - 1 To 0 Step -1
                    Zeile_Auswert_einfg(ListeStoerungentech.Rows(rowIdx))
                Next
            Else
                ' Diagram mode uses only Balken10 (duration) and Balken20 (count) as coloured
                ' columns. The stacked helper series are switched off.
                If rbDiagramm.Checked = True And rbStoerungen.Checked = True Then
                    Dim SummeSt As Double = 0
                    chAnzeige1.Series("Balken11").Enabled = False
                    chAnzeige2.Series("Balken21").Enabled = False
                    chAnzeige1.Series("Balken12").Enabled = False
                    chAnzeige2.Series("Balken22").Enabled = False
                    chAnzeige1.Series("Balken13").Enabled = False
                    chAnzeige2.Series("Balken23").Enabled = False
                    chAnzeige1.Series("Balken14").Enabled = False
                    chAnzeige2.Series("Balken24").Enabled = False

                    With chAnzeige1
                        .Titles(0).Text = My.Resources.ProjektStrings.DauerderStoerStr
                        .ChartAreas("ChartArea1").AxisX.Title = My.Resources.ProjektStrings.StoerungenStr
                        .ChartAreas("ChartArea1").AxisY.Title = My.Resources.ProjektStrings.MinutenStr
                        ' Setting the maximum to NaN returns the axis to automatic scaling after a
                        ' trend view may have fixed it at 110, 119 or 135.
                        .ChartAreas("ChartArea1").AxisY.Maximum = Double.NaN
                        .ChartAreas("ChartArea1").RecalculateAxesScale()
                        With .Series("Balken10")
                            .ChartType = DataVisualization.Charting.SeriesChartType.Column
                            .Palette = DataVisualization.Charting.ChartColorPalette.Pastel
                        End With
                    End With

                    With chAnzeige2

                        .Titles(0).Text = My.Resources.ProjektStrings.AnzahlStoerStr
                        .ChartAreas("ChartArea1").AxisX.Title = My.Resources.ProjektStrings.StoerungenStr
                        .ChartAreas("ChartArea1").AxisY.Title = My.Resources.ProjektStrings.AnzahlStr
                        .ChartAreas("ChartArea1").AxisY.Maximum = Double.NaN
                        .ChartAreas("ChartArea1").RecalculateAxesScale()
                        With .Series("Balken20")
                            .ChartType = DataVisualization.Charting.SeriesChartType.Column
                            .Palette = DataVisualization.Charting.ChartColorPalette.Pastel
                        End With
                    End With

                    For Each Zeile As DataRow In ListeStoerungenunb.Rows
                        SummeSt = CDbl(Zeile.Item("SummeZeit"))
                        ' Negative summed durations are clamped to 0 for the unassigned
                        ' disturbances only. The org and tech lists are plotted as they are.
                        If SummeSt < 0 Then
                            SummeSt = 0
                        End If
                        ' The text is padded with 16 spaces and cut to 15 characters, so Substring
                        ' can never run past the end. For example, "Motor" becomes "Motor" plus 10
                        ' spaces, and a longer text keeps only its first 15 characters. Durations
                        ' are converted from seconds to minutes.
                        chAnzeige1.Series("Balken10").Points.AddXY(((Zeile.Item("Text").ToString) + "                ").ToString.Substring(0, 15), SummeSt / 60)
                        chAnzeige2.Series("Balken20").Points.AddXY(((Zeile.Item("Text").ToString) + "                ").ToString.Substring(0, 15), Zeile.Item("Anzahl"))
                    Next

                    For Each Zeile As DataRow In ListeStoerungenorg.Rows

                        chAnzeige1.Series("Balken10").Points.AddXY(((Zeile.Item("Text").ToString) + "                ").ToString.Substring(0, 15), CDbl(Zeile.Item("SummeZeit")) / 60)
                        chAnzeige2.Series("Balken20").Points.AddXY(((Zeile.Item("Text").ToString) + "                ").ToString.Substring(0, 15), Zeile.Item("Anzahl"))
                    Next

                    For Each Zeile As DataRow In ListeStoerungentech.Rows
                        chAnzeige1.Series("Balken10").Points.AddXY(((Zeile.Item("Text").ToString) + "                ").ToString.Substring(0, 15), CDbl(Zeile.Item("SummeZeit")) / 60)
                        chAnzeige2.Series("Balken20").Points.AddXY(((Zeile.Item("Text").ToString) + "                ").ToString.Substring(0, 15), Zeile.Item("Anzahl"))

                    Next


                End If
                'Verarbeitung bei Trenddarstellung
                If rbTrend.Checked = True Then

                    ' Trend mode stacks four series per bar. Chart 1 holds NG plus the
                    ' organisational, technical and unassigned shares. Chart 2 holds OEE plus the
                    ' quality, performance and availability losses. Balken14/24 sits on top as
                    ' space for the piece label.
                    chAnzeige1.Series("Balken11").Enabled = True
                    chAnzeige2.Series("Balken21").Enabled = True
                    chAnzeige1.Series("Balken12").Enabled = True
                    chAnzeige2.Series("Balken22").Enabled = True
                    chAnzeige1.Series("Balken13").Enabled = True
                    chAnzeige2.Series("Balken23").Enabled = True
                    chAnzeige1.Series("Balken14").Enabled = True
                    chAnzeige2.Series("Balken24").Enabled = True

                    With chAnzeige1
                        .Titles(0).Text = My.Resources.ProjektStrings.NGEffektStr

                        .Legends.Add("Legend1")
                        .Legends("Legend1").Docking = DataVisualization.Charting.Docking.Bottom
                        .ChartAreas("ChartArea1").AxisX.Title = ""
                        ' A maximum of 110 leaves room above a full 100 % stack. With piece counts
                        ' shown it becomes 119, and later 135 for counts with more than three
                        ' characters.
                        .ChartAreas("ChartArea1").AxisY.Maximum = 110
                        .ChartAreas("ChartArea1").AxisY.Title = ""
                        With .Series("Balken10")
                            .ChartType = DataVisualization.Charting.SeriesChartType.StackedColumn
                            .Palette = DataVisualization.Charting.ChartColorPalette.None
                        End With
                        If cbStueck.Checked = True Then
                            chAnzeige1.ChartAreas("ChartArea1").AxisY.Maximum = 119
                        End If


                    End With

                    With chAnzeige2

                        .Titles(0).Text = "OEE [%]"
                        .Legends.Add("Legend2")
                        .Legends("Legend2").Docking = DataVisualization.Charting.Docking.Bottom
                        .ChartAreas("ChartArea1").AxisX.Title = ""
                        .ChartAreas("ChartArea1").AxisY.Title = ""
                        .ChartAreas("ChartArea1").AxisY.Maximum = 110
                        With .Series("Balken20")
                            .ChartType = DataVisualization.Charting.SeriesChartType.StackedColumn
                            .Palette = DataVisualization.Charting.ChartColorPalette.None
                        End With
                    End With

                    chAnzeige1.Series("Balken10").LegendText = My.Resources.ProjektStrings.NGEffektStr
                    chAnzeige2.Series("Balken20").LegendText = "OEE"
                    chAnzeige1.Series("Balken11").LegendText = My.Resources.ProjektStrings.organisatStoerStr
                    chAnzeige2.Series("Balken21").LegendText = My.Resources.ProjektStrings.QualverlStr
                    chAnzeige1.Series("Balken12").LegendText = My.Resources.ProjektStrings.technischeStoerStr
                    chAnzeige2.Series("Balken22").LegendText = My.Resources.ProjektStrings.LeistungsverlStr
                    chAnzeige1.Series("Balken13").LegendText = My.Resources.ProjektStrings.unbegrStoerStr
                    chAnzeige2.Series("Balken23").LegendText = My.Resources.ProjektStrings.VerfuegverlStr
                    ' A single space as legend text keeps the label helper series from showing a
                    ' name in the legend.
                    chAnzeige1.Series("Balken14").LegendText = " "
                    chAnzeige2.Series("Balken24").LegendText = " "

                    chAnzeige1.Series("Balken10").IsValueShownAsLabel = True
                    chAnzeige2.Series("Balken20").IsValueShownAsLabel = True


                    Dim TeamTabelle As DataTable = New DataTable
                    Dim TitelText As String = ""
                    Dim GehWeiter As Integer = 0
                    Dim AktPosStunde As Integer = 0
                    Dim Schichtangabe As String = ""
                    ' The trend loop walks from the start date through periods of the chosen size
                    ' (hour, shift, day, week, month or year). For each period it queries every
                    ' team and adds one bar per team that has data.
                    Dim dateInTrendStart As Date = dtpvon.Value
                    Dim SchichtNrT As Integer = CInt(tbvonSchicht.Text)
                    Dim dateInTrendEnde As Date = dtpbis.Value

                    Dim vonKWnr As Integer = DatePart(DateInterval.WeekOfYear, dateInTrendStart, FirstDayOfWeek.Monday, FirstWeekOfYear.FirstFourDays)
                    Dim datumBisEnde As Date
                    ' Every period branch below moves dateInTrendStart forward only while handling
                    ' the last team (anzPlätze = AnzTeam), so all teams are queried for the same
                    ' period before the loop advances.
                    While dateInTrendStart.Date <= dtpbis.Value.Date

                        anzPlätze = 0
                        For Each Spalte As DataRow In Summentabelle.Rows
                            TeamTabelle.Clear()

                            ' The totals are reset before each team and period, so the values
                            ' passed to Werte_summieren start from zero for this bucket alone.
                            SummeEZ = 0
                            SummeIO_Takt = 0
                            SummePZ = 0
                            SummeStoerzeit = 0
                            SummeTakte = 0
                            SummeOSZ = 0
                            SummeTSZ = 0
                            SummeUSZ = 0
                            SummeLeistungsverl = 0
                            SummeVerfuegverl = 0
                            SummeVZ = 0
                            ProduktStueck = 0
                            SummeNG = 0
                            SummeOEE = 0
                            SummeOV = 0
                            SummeTV = 0
                            SummeVF = 0
                            SummeLF = 0
                            SummeQF = 0
                            SummeQualverl = 0
                            Ausschuss = 0
                            Schichtangabe = ""

                            ' In trend mode each team uses its own LFZeit instead of the average
                            ' computed earlier.
                            LFZeitWert = CDbl(Spalte("LFZeit"))
                            NameTeam = Spalte("TeamName").ToString
                            anzPlätze += 1
                            If rbStunde.Checked = True Then
                                ' Hour mode queries one hour (AktPosStunde) of one shift on one
                                ' day.
                                TeamTabelle = NG_Historie_BeideTableAdapter.GetZeilenFilterStunden(dateInTrendStart.Date, dateInTrendStart.Date, SchichtNrT, SchichtNrT, NameTeam, FilterWerkstueck, AktPosStunde)
                                If TeamTabelle.Rows.Count > 0 Then
                                    ' A positive Tagwechsel puts "0" before the shift number in
                                    ' the title. For example, hour 6 gives "06:00-07:00 [02]"
                                    ' instead of "[2]".
                                    If CInt(TeamTabelle.Rows(0)("Tagwechsel")) > 0 Then
                                        Schichtangabe = "0"
                                    End If
                                    TitelText = CDate(TeamTabelle.Rows(0)("Datum")).ToString("dd.MM.") + " " & AktPosStunde.ToString("00") + ":00-" & (AktPosStunde + 1).ToString("00") + ":00 [" + (Schichtangabe & SchichtNrT).ToString + "]"
                                End If
                                If anzPlätze = AnzTeam Then
                                    AktPosStunde += 1
                                End If
                                ' After hour 23, the hour resets to 0 and the shift moves on.
                                ' After the last shift, the date moves to the next day and the
                                ' shift returns to the first one. For example, with shifts 1 to 3,
                                ' shift 3 hour 23 is followed by shift 1 hour 0 of the next day.
                                If AktPosStunde > 23 Then
                                    If SchichtNrT >= CInt(tbbisSchicht.Text) And anzPlätze = AnzTeam Then
                                        dateInTrendStart = dateInTrendStart.AddDays(1)
                                        SchichtNrT = CInt(tbvonSchicht.Text)
                                    ElseIf anzPlätze = AnzTeam Then
                                        SchichtNrT += 1
                                    End If

                                    AktPosStunde = 0
                                End If
                            End If

                            If rbSchicht.Checked = True Then
                                ' Shift mode queries one shift per step. It runs through shifts
                                ' from the first to the last on each day, then goes to the first
                                ' shift of the next day.
                                TeamTabelle = NG_Historie_BeideTableAdapter.GetZeileAbfrageFilter(dateInTrendStart.Date, dateInTrendStart.Date, SchichtNrT, SchichtNrT, NameTeam, FilterWerkstueck)
                                TitelText = dateInTrendStart.ToString("dd.MM.yyyy") + " [" + SchichtNrT.ToString + "]"
                                If SchichtNrT >= CInt(tbbisSchicht.Text) And anzPlätze = AnzTeam Then
                                    dateInTrendStart = dateInTrendStart.AddDays(1)
                                    SchichtNrT = CInt(tbvonSchicht.Text)
                                ElseIf anzPlätze = AnzTeam Then
                                    SchichtNrT += 1
                                End If

                            End If

                            If rbTag.Checked = True Then
                                ' Day mode queries the whole shift range of a single day.
                                TeamTabelle = NG_Historie_BeideTableAdapter.GetZeileAbfrageFilter(dateInTrendStart.Date, dateInTrendStart.Date, CByte(tbvonSchicht.Text), CByte(tbbisSchicht.Text), NameTeam, FilterWerkstueck)

                                TitelText = dateInTrendStart.ToString("dd.MM.yyyy")
                                If anzPlätze = AnzTeam Then
                                    dateInTrendStart = dateInTrendStart.AddDays(1)
                                End If

                            End If

                            If rbWoche.Checked = True Then
                                Dim KW As Integer
                                ' DayOfWeek counts Sunday as 0, so this reaches the Sunday that ends
                                ' the current week. Monday + 6 gives Sunday, and a Sunday stays on
                                ' that same Sunday. The week is cut off at the end date.
                                datumBisEnde = dateInTrendStart.AddDays((7 - dateInTrendStart.DayOfWeek) Mod 7)
                                ' The week's end is the Sunday computed above, or the end date if
                                ' that comes first.
                                If datumBisEnde.Date < dtpbis.Value.Date Then
                                    dateInTrendEnde = dateInTrendStart.AddDays((7 - dateInTrendStart.DayOfWeek) Mod 7)
                                Else
                                    dateInTrendEnde = dtpbis.Value
                                End If
                                ' The week number uses Monday as the first day and counts the
                                ' first week with at least four days as week 1. Numbers below 10
                                ' get a leading zero, so week 5 shows as KW05.
                                KW = DatePart(DateInterval.WeekOfYear, dateInTrendStart, FirstDayOfWeek.Monday, FirstWeekOfYear.FirstFourDays)
                                TeamTabelle = NG_Historie_BeideTableAdapter.GetZeileAbfrageFilter(dateInTrendStart.Date, dateInTrendEnde.Date, CByte(tbvonSchicht.Text), CByte(tbbisSchicht.Text), NameTeam, FilterWerkstueck)

                                If KW < 10 Then
                                    TitelText = "KW0" & KW.ToString
                                Else
                                    TitelText = "KW" & KW.ToString
                                End If
                                If anzPlätze = AnzTeam Then
                                    ' The next period starts the day after the clipped week end,
                                    ' which is always a Monday unless the loop has already passed
                                    ' the end date.
                                    dateInTrendStart = dateInTrendEnde.AddDays(1)
                                End If
                            End If

                            If rbMonat.Checked = True Then
                                Dim Monat As String
                                ' The last day of the month is built as day.month.year text and
                                ' parsed with CDate. This relies on a day-first culture, and the
                                ' date is clipped to the end date as in week mode.
                                datumBisEnde = CDate(DateTime.DaysInMonth(dateInTrendStart.Year, dateInTrendStart.Month) & "." & dateInTrendStart.Month & "." & dateInTrendStart.Year)
                                If datumBisEnde.Date < dtpbis.Value.Date Then
                                    dateInTrendEnde = CDate(DateTime.DaysInMonth(dateInTrendStart.Year, dateInTrendStart.Month) & "." & dateInTrendStart.Month & "." & dateInTrendStart.Year)
                                Else
                                    dateInTrendEnde = dtpbis.Value
                                End If
                                TeamTabelle = NG_Historie_BeideTableAdapter.GetZeileAbfrageFilter(dateInTrendStart.Date, dateInTrendEnde.Date, CByte(tbvonSchicht.Text), CByte(tbbisSchicht.Text), NameTeam, FilterWerkstueck)

                                Monat = MonthName(dateInTrendStart.Month)
                                TitelText = CStr(Monat)
                                If anzPlätze = AnzTeam Then
                                    dateInTrendStart = dateInTrendEnde.AddDays(1)
                                End If
                            End If

                            If rbJahr.Checked = True Then
                                ' Year mode ends each period on 31 December, or on the end date if
                                ' that comes first.
                                If CDate("31.12." & dateInTrendStart.Year).Date < dtpbis.Value.Date Then
                                    dateInTrendEnde = CDate("31.12." & dateInTrendStart.Year)
                                Else
                                    dateInTrendEnde = dtpbis.Value
                                End If

                                TeamTabelle = NG_Historie_BeideTableAdapter.GetZeileAbfrageFilter(dateInTrendStart.Date, dateInTrendEnde.Date, CByte(tbvonSchicht.Text), CByte(tbbisSchicht.Text), NameTeam, FilterWerkstueck)


                                TitelText = dateInTrendStart.Year.ToString
                                If anzPlätze = AnzTeam Then
                                    dateInTrendStart = dateInTrendEnde.AddDays(1)
                                End If

                            End If

                            ' Periods where this team has no rows add no bar and do not advance
                            ' GehWeiter, so GehWeiter always equals the index of the points added
                            ' below.
                            If TeamTabelle.Rows.Count > 0 Then

                                Werte_summieren(TeamTabelle, LFZeitWert, SummeEZ, SummeIO_Takt, SummePZ, SummeStoerzeit, SummeTakte, SummeOSZ, SummeTSZ, SummeUSZ, SummeLeistungsverl, SummeVerfuegverl, SummeVZ, ProduktStueck, SummeNG, SummeQF, SummeOEE, SummeOV, SummeTV, SummeVF, SummeLF, SummeQualverl, Ausschuss)

                                ' The caption series gets a point of fixed height 5 for each bar.
                                ' With more than one team, it carries the team name, and the value
                                ' labels on the main bars are turned off.
                                chAnzeige1.Series("TeamBeschriftung").Points.AddXY(TitelText, 5)
                                chAnzeige2.Series("TeamBeschriftung2").Points.AddXY(TitelText, 5)
                                chAnzeige1.Series("TeamBeschriftung").LabelAngle = -90
                                chAnzeige2.Series("TeamBeschriftung2").LabelAngle = -90
                                If AnzTeam > 1 Then

                                    chAnzeige1.Series("TeamBeschriftung").Enabled = True
                                    chAnzeige2.Series("TeamBeschriftung2").Enabled = True
                                    chAnzeige1.Series("TeamBeschriftung").Points(GehWeiter).Label = NameTeam
                                    chAnzeige1.Series("Balken10").IsValueShownAsLabel = False
                                    chAnzeige2.Series("TeamBeschriftung2").Points(GehWeiter).Label = NameTeam
                                    chAnzeige2.Series("Balken20").IsValueShownAsLabel = False
                                    chAnzeige1.Series("TeamBeschriftung").LegendText = " "
                                    chAnzeige2.Series("TeamBeschriftung2").LegendText = " "

                                End If

                                chAnzeige1.Series("Balken10").Points.AddXY(TitelText, SummeNG)
                                chAnzeige1.Series("Balken11").Points.AddXY(TitelText, 100 - SummeOV)
                                chAnzeige1.Series("Balken12").Points.AddXY(TitelText, 100 - SummeTV)
                                ' The unassigned share is the remainder that makes the four
                                ' stacked parts add up to 100. For example, NG 60, OV 90 and TV 95
                                ' give 10 and 5 for the first two loss parts and 100 - 5 - 10 - 60
                                ' = 25 for the third.
                                chAnzeige1.Series("Balken13").Points.AddXY(TitelText, 100 - ((100 - SummeTV)) - (100 - SummeOV) - SummeNG)
                                If cbStueck.Checked = True Then
                                    ' The label series height grows with the length of the piece
                                    ' text, at 3 per character plus 4 characters of margin. For
                                    ' example, "250" gives (3 + 4) * 3 = 21. The visible text is
                                    ' set on the same point through GehWeiter.
                                    chAnzeige1.Series("Balken14").Points.AddXY(TitelText, (ProduktStueck.ToString.Length + 4) * 3)
                                    chAnzeige2.Series("Balken24").Points.AddXY(TitelText, ((ProduktStueck.ToString + " / " + Ausschuss.ToString).Length + 4) * 3)
                                    If ProduktStueck.ToString.Length > 3 Then
                                        chAnzeige1.ChartAreas("ChartArea1").AxisY.Maximum = 135
                                        chAnzeige2.ChartAreas("ChartArea1").AxisY.Maximum = 135
                                    End If
                                    chAnzeige1.Series("Balken14").Points(GehWeiter).Label = Convert.ToInt32(ProduktStueck).ToString + " stk"
                                    chAnzeige2.Series("Balken24").Points(GehWeiter).Label = Convert.ToInt32(ProduktStueck).ToString + " / " + Ausschuss.ToString + " stk"
                                Else
                                    chAnzeige1.Series("Balken14").Points.AddXY(TitelText, 0)
                                    chAnzeige2.Series("Balken24").Points.AddXY(TitelText, 0)
                                End If

                                chAnzeige2.Series("Balken20").Points.AddXY(TitelText, SummeOEE)
                                ' For Modus above 3, the losses are shown as percentages of
                                ' SummeIO_Takt. Otherwise they are percentages of SummeEZ.
                                If CInt(TeamTabelle.Rows(0)("Modus")) > 3 Then
                                    chAnzeige2.Series("Balken21").Points.AddXY(TitelText, (SummeQualverl / SummeIO_Takt) * 100)
                                    chAnzeige2.Series("Balken22").Points.AddXY(TitelText, (SummeLeistungsverl / SummeIO_Takt) * 100)
                                    chAnzeige2.Series("Balken23").Points.AddXY(TitelText, (SummeVerfuegverl / SummeIO_Takt) * 100)
                                Else
                                    chAnzeige2.Series("Balken21").Points.AddXY(TitelText, (SummeQualverl / SummeEZ) * 100)
                                    chAnzeige2.Series("Balken22").Points.AddXY(TitelText, (SummeLeistungsverl / SummeEZ) * 100)
                                    chAnzeige2.Series("Balken23").Points.AddXY(TitelText, (SummeVerfuegverl / SummeEZ) * 100)
                                End If
                                GehWeiter += 1

                            End If
                        Next

                    End While
                End If

                ' With more than 31 bars or more than one team, labels are rotated and drawn in a
                ' 7 pt axis font. Otherwise smart labels and a 10 pt font are used.
                If chAnzeige1.Series("Balken10").Points.Count > 31 Or AnzTeam > 1 Then
                    chAnzeige1.Series("Balken10").SmartLabelStyle.Enabled = False
                    chAnzeige2.Series("Balken20").SmartLabelStyle.Enabled = False
                    chAnzeige1.Series("Balken10").LabelAngle = -90
                    chAnzeige2.Series("Balken20").LabelAngle = -90

                    chAnzeige1.ChartAreas("ChartArea1").AxisX.LabelStyle.Font = New Drawing.Font("Microsoft Sans Serif", 7)
                    chAnzeige2.ChartAreas("ChartArea1").AxisX.LabelStyle.Font = New Drawing.Font("Microsoft Sans Serif", 7)
                Else
                    chAnzeige1.Series("Balken10").SmartLabelStyle.Enabled = True
                    chAnzeige2.Series("Balken20").SmartLabelStyle.Enabled = True
                    chAnzeige1.ChartAreas("ChartArea1").AxisX.LabelStyle.Font = New Drawing.Font("Microsoft Sans Serif", 10)
                    chAnzeige2.ChartAreas("ChartArea1").AxisX.LabelStyle.Font = New Drawing.Font("Microsoft Sans Serif", 10)
                End If

                ' Both charts are placed at the next free position in the panel, the second 430
                ' pixels below the first.
                chAnzeige1.Location = New Point(PosZeilenAnzegeH, PosZeilenAnzegeV)
                chAnzeige1.Visible = True
                PosZeilenAnzegeV += 430
                chAnzeige2.Location = New Point(PosZeilenAnzegeH, PosZeilenAnzegeV)
                chAnzeige2.Visible = True

            End If
        End If

        ' Reached only by the panel paths. The scale and Takte branches exit earlier after
        ' resetting the cursor themselves.
        Cursor = Cursors.Default

    End Sub


End Class
