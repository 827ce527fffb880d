' Builds a yearly key-figure report for the team chosen in cbTeam inside the panel plAuswertung.
' The click handler removes all controls named Liste* left from an earlier run, then adds headings
' and, if it can be loaded, a logo. It then queries 13 periods: the whole year before the dtpvon
' year, followed by each month of the dtpvon year. Each result table goes to Berechnungen_Daldaro,
' which writes five figures per period into parallel arrays through ByRef parameters. Five charts
' are generated from those arrays, each pairing actual-value columns with a flat line at the
' team's target from columns Ziel1 to Ziel5.
Imports System.Data.SqlClient
Imports System.Security.Permissions
Imports System.Drawing.Printing
Imports System.Windows.Forms.DataVisualization
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class Auswertugen
    Inherits System.Windows.Forms.Form

    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click


        ' The widest chart ends at x = 10 + 1770 = 1780, as do the right-hand charts at 910 + 870,
        ' so 1800 leaves a small margin.
        plAuswertung.Width = 1800

        Dim Bold As New Font("Arial", 14, FontStyle.Regular)
        Dim fontZiel As New Font("Arial", 10, FontStyle.Bold)
        Dim fontW As New Font("Arial", 8, FontStyle.Regular)

        Dim chTemp As New DataVisualization.Charting.Chart
        Dim IST As New DataVisualization.Charting.Series
        Dim Ziel As New DataVisualization.Charting.Series
        Dim carea As New DataVisualization.Charting.ChartArea

        Dim sTitel As String = ""

        ' Index 0 holds the previous full year and indexes 1 to 12 hold the months, so each array
        ' has 13 slots (upper bound 12).
        Dim OEE(12) As Decimal
        Dim PRODI(12) As Decimal
        Dim Ruesten(12) As Decimal
        Dim Stillstand(12) As Decimal
        Dim NRFT(12) As Decimal
        Dim IstWerte(12) As Decimal

        Dim table As DataTable
        Dim iLoop As Integer
        Dim pLoop As Integer

        Dim DiagrammPosition As New Point
        Dim DiagrammGroesse As New Size

        Dim tag As Integer = 0
        Dim from As String
        Dim timeto As String

        Dim splitLine As New PictureBox
        Dim Team As DataTable
        ' The target row is fetched before cbTeam.Text is checked, so the query also runs with an
        ' empty team text; only its row count is tested below.
        Team = Me.NG_ReportingTableAdapter.GetZeileTeam(cbTeam.Text)

        Dim ueberschrift As New Label
        Dim ueberschrift2 As New Label

        If cbTeam.Text = "" Then
            MsgBox("Bitte einen Arbeitsplatz Auswählen!", , "Achtung")
            Exit Sub
        ElseIf Team.Rows.Count < 1 Then
            MsgBox("Es wurden keine Zielvorgaben für diesen Arbeitsplatz gefunden!", , "Achtung")
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor

        DGVTakte.Visible = False
        plAuswertung.Visible = True

        ' The loop runs backwards because disposing a control removes it from the panel's
        ' collection and shifts the later indexes. Every generated label, logo and chart is named
        ' Liste*, so a repeated click starts from an empty panel.
        For k = plAuswertung.Controls.Count - 1 To 0 Step -1
            ' The bitmap of a Liste* picture box, such as the logo, is disposed before its
            ' control, so the image resource is released too.
            If TypeOf plAuswertung.Controls(k) Is PictureBox AndAlso plAuswertung.Controls(k).Name Like "Liste*" AndAlso DirectCast(plAuswertung.Controls(k), PictureBox).Image IsNot Nothing Then DirectCast(plAuswertung.Controls(k), PictureBox).Image.Dispose()
            If plAuswertung.Controls(k).Name Like "Liste*" Then plAuswertung.Controls(k).Dispose()
        Next


        ' The form's fixed charts are hidden and their series emptied, so only the charts
        ' generated below are visible in the panel.
        chAnzeige1.Visible = False
        chAnzeige2.Visible = False
        ChartWaage.Visible = False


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

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '  ERstellung Überschriften
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        plAuswertung.Controls.Add(ueberschrift2)
        ueberschrift2.Name = "Liste_Team"
        ueberschrift2.Font = Bold
        ueberschrift2.Text = "Linienkennzahlen " & cbTeam.Text
        ueberschrift2.AutoSize = True
        ueberschrift2.Location = New Point(800, 40)

        plAuswertung.Controls.Add(ueberschrift)
        ueberschrift.Location = New Point(50, 40)
        ueberschrift.Name = "Liste_Datum"
        ueberschrift.Font = fontZiel
        ' Weeks start on Monday, and week 1 is the first week with at least four days in the new
        ' year.
        ueberschrift.Text = Now.ToString("dd.MM.yyyy") & "   KW" & DatePart(DateInterval.WeekOfYear, Today, FirstDayOfWeek.Monday, FirstWeekOfYear.FirstFourDays).ToString
        ueberschrift.AutoSize = True

        Dim LogoF As Bitmap

        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' Laden des Pictures für LOGO
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Try
            ' The path is relative to the working directory. If loading fails, the empty Catch
            ' skips the picture box entirely and the report is built without a logo.
            LogoF = Image.FromFile("LOGO.jpg", True)

            plAuswertung.Controls.Add(splitLine)
            splitLine.Size = New Size(200, 60)
            splitLine.Location = New Point(1550, 10)
            splitLine.Image = LogoF
            splitLine.Visible = True
            splitLine.SizeMode = PictureBoxSizeMode.Zoom
            splitLine.Name = "Liste_Logo"
        Catch

        End Try

        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''##'''''''
        '  Erstellung Grundgerüst mit KNzahlen im Gerüst
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        pLoop = 0

        Do Until pLoop > 12
            ' Slot 0 covers 1.1. to 31.12. of the previous year because tag = 1 is subtracted from
            ' the year. Month slots use tag = 0 and end on the last day of that month, for example
            ' 29.2. in a leap year.
            If pLoop = 0 Then
                tag = 1
                from = "1.1."
                timeto = "31.12."
            Else
                tag = 0
                from = ("1." & pLoop & ".").ToString
                timeto = (System.DateTime.DaysInMonth(dtpvon.Value.Year, pLoop) & "." & pLoop & ".").ToString
            End If
            ' The minus binds tighter than the ampersand, so the year minus tag is computed before
            ' concatenation, giving strings such as "1.3." & Y. CDate parses these strings with
            ' the current culture's date order.
            table = Me.NG_Historie_BeideTableAdapter.GetZeileAbfrageFilter(CDate(from & CDate(dtpvon.Value).Year - tag), CDate(timeto & CDate(dtpvon.Value).Year - tag), 1, 3, cbTeam.Text, "%")
            ' Array elements passed to ByRef parameters are updated in place, so the five arrays
            ' are filled slot by slot.
            Berechnungen_Daldaro(table, OEE(pLoop), PRODI(pLoop), Stillstand(pLoop), Ruesten(pLoop), NRFT(pLoop))
            table.Clear()
            pLoop += 1
        Loop

        '####################### Leistungskenzahlen ################################
        For iLoop = 1 To 5
            ' Each case picks a layout slot and a title. It assigns an array reference to
            ' IstWerte, so no values are copied. The OEE chart spans the full width, and the other
            ' four form a 2×2 grid beneath it.
            Select Case iLoop
                Case 1
                    DiagrammPosition = New Point(10, 80)
                    DiagrammGroesse = New Size(1770, 380)
                    sTitel = "OEE [%]"
                    IstWerte = OEE
                Case 2
                    DiagrammPosition = New Point(10, 480)
                    DiagrammGroesse = New Size(870, 380)
                    sTitel = "Produktivität durchschnittl Stück/MAh"
                    IstWerte = PRODI
                Case 3
                    DiagrammPosition = New Point(910, 480)
                    DiagrammGroesse = New Size(870, 380)
                    sTitel = "Rüstzeit Duchschnitt [min]"
                    IstWerte = Ruesten
                Case 4
                    DiagrammPosition = New Point(10, 880)
                    DiagrammGroesse = New Size(870, 380)
                    sTitel = "ungeplanter Stillstand [%]"
                    IstWerte = Stillstand
                Case 5
                    DiagrammPosition = New Point(910, 880)
                    DiagrammGroesse = New Size(870, 380)
                    sTitel = "NRFT [%]"
                    IstWerte = NRFT
            End Select

            '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            '  Erstellung des Diagramms
            '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

            plAuswertung.Controls.Add(chTemp)
            ' All five charts share this name. That is harmless for the Liste* cleanup, which
            ' matches by pattern and does not need unique names.
            chTemp.Name = "Liste_Reports"

            With chTemp
                .BorderSkin.SkinStyle = BorderSkinStyle.None
                .BorderlineDashStyle = ChartDashStyle.Solid
                .BorderlineColor = Color.Black
                .BackColor = Color.White
                .Size = DiagrammGroesse
                .Location = DiagrammPosition
                .BorderSkin.PageColor = SystemColors.GradientInactiveCaption
                .Series.Clear()
                .Series.Add(IST)
                .Series.Add(Ziel)
                .ChartAreas.Clear()
                .ChartAreas.Add(carea)

                ' Creates a legend called "LegendWerte".
                .Legends.Add("LegendWerte")

                .Legends("LegendWerte").Docking = DataVisualization.Charting.Docking.Bottom
                .Legends("LegendWerte").LegendStyle = DataVisualization.Charting.LegendStyle.Column
                .Legends("LegendWerte").Alignment = StringAlignment.Near
                .Legends("LegendWerte").Font = fontW

                ' Stellt den Hintergrund des Diagrammes und die Farbe ein
                carea.BackColor = Color.White

                ' Stellt die Position und Größe des Diagramms ein
                With carea
                    .Position.Height = 87.5
                    .Position.Width = 95
                    .Position.X = 4
                    .Position.Y = 10

                    .Area3DStyle.Enable3D = False
                    .AxisX.Interval = 1
                    .AxisX.MajorGrid.Enabled = False

                    .BorderColor = Color.Black
                    .BorderDashStyle = ChartDashStyle.Solid
                    ' The series below attach to this area by the name "Diagramme", so the name
                    ' and the ChartArea values must stay identical.
                    .Name = "Diagramme"


                    .AxisX.IsLabelAutoFit = False
                End With

                Dim Dtext As System.Windows.Forms.DataVisualization.Charting.Title
                Dtext = .Titles.Add("Ueberschrift")
                Dtext.Font = fontZiel
                Dtext.Text = sTitel
                Dtext.Alignment = System.Drawing.ContentAlignment.TopCenter

                ' Erstellt eine Datenreihe.
                With IST

                    ' Stellt die Farbe der Datenreihe ein.
                    .Color = Color.LightBlue

                    .BorderDashStyle = ChartDashStyle.Solid
                    .BorderColor = Color.Black

                    .BorderWidth = 1

                    ' Stellt die Datenreihe dem Diagramm zu.
                    .ChartArea = "Diagramme"

                    ' Stellt den Diagrammtyp der Datenreihe ein.
                    .ChartType = SeriesChartType.Column
                    ' Blendet die Datenwerte ein.
                    .IsValueShownAsLabel = False
                    .Font = fontW

                    ' Thirteen categories are added in the same order as the array slots. Slot 0
                    ' is labelled with the previous year, and slots 1 to 12 with the first three
                    ' letters of the month name.
                    For i As Integer = 0 To 12
                        If i = 0 Then
                            ' The label has three lines: year or month, actual value, target. The
                            ' target is formatted with one decimal, so 87.6 shows as "87.6".
                            .Points.AddXY((dtpvon.Value.Year - 1).ToString & vbCrLf & IstWerte(i).ToString("0.0") & vbCrLf & CDec(Team.Rows(0).Item("Ziel" & iLoop)).ToString("0.0"), IstWerte(i))
                        Else
                            ' The target is read from column "Ziel" & iLoop, so the chart order of
                            ' OEE, productivity, setup, downtime and NRFT must match columns Ziel1
                            ' to Ziel5.
                            .Points.AddXY(MonthName(i, False).Substring(0, 3) & vbCrLf & IstWerte(i).ToString("0.0") & vbCrLf & CDec(Team.Rows(0).Item("Ziel" & iLoop)).ToString("0.0"), IstWerte(i))
                        End If

                    Next

                    .LegendText = "IST"

                End With

                ' Erstellt eine Datenreihe.
                With Ziel

                    .Color = Color.Green

                    ' Stellt die Datenreihe dem Diagramm zu.
                    .ChartArea = "Diagramme"

                    ' Stellt den Diagrammtyp der Datenreihe ein.
                    .ChartType = SeriesChartType.Line

                    .BorderWidth = 3
                    ' Blendet die Datenwerte ein.
                    .IsValueShownAsLabel = False

                    .Font = fontW

                    ' The thirteen points carry empty X labels and the same target value. Because
                    ' X values are strings, they line up by position with the thirteen IST columns
                    ' and draw a horizontal line.
                    For i As Integer = 1 To 13
                        .Points.AddXY("", Team.Rows(0).Item("Ziel" & iLoop))
                    Next


                    .LegendText = "Ziel"

                End With

            End With
            ' Fresh objects are created for the next pass. The chart just configured stays owned
            ' by the panel, and the old series and area stay with it.
            chTemp = New Chart
            IST = New DataVisualization.Charting.Series
            Ziel = New DataVisualization.Charting.Series
            carea = New DataVisualization.Charting.ChartArea


        Next

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Sums one period's rows and derives five figures, which are returned through the ByRef
    ''' parameters. Example: 200 pieces of which 10 are in Storno rows gives NRFT 5. Non-pause Dauer
    ''' of 3600, setup 600 and productive 2400 give downtime (3600-600-2400)/3000·100 = 20 and OEE
    ''' 2400/3000·(100-5) = 76.
    ''' </summary>
    Private Sub Berechnungen_Daldaro(ByVal Tabelle As DataTable, ByRef OEEDaldaro As Decimal, ByRef ProdiDaldaro As Decimal, ByRef StillstandDaldaro As Decimal, ByRef RuestenDaldaro As Decimal, ByRef NRFTDaldaro As Decimal)
        Dim RohStuecke As Integer = 0
        Dim nutStuecke As Integer = 0
        Dim SummePauseDauer As Decimal = 0.0
        Dim MASumme As Decimal
        Dim Produktivzeit As Decimal
        Dim Ruesten As Decimal = 0.0
        Dim Anzahl_R As Integer = 0

        For Each row As DataRow In Tabelle.Rows

            ' Like with a pattern that has no wildcards has to match the whole text. Rows with
            ' either of the two Vorgang values count toward nutStuecke, and all other rows count
            ' toward RohStuecke.
            If row.Item("Vorgang").ToString Like "Storno" Or row.Item("Vorgang").ToString Like "Zrušenie" Then
                nutStuecke += CInt(row.Item("Stueck"))
            Else
                RohStuecke += CInt(row.Item("Stueck"))
            End If

            ' Only rows that are not pauses add to the duration total and to the staff-weighted
            ' time. Pause rows can still add to Produktivzeit and Ruesten through the separate
            ' checks below.
            If row.Item("Vorgang").ToString <> "Pause" And row.Item("Vorgang").ToString <> "Prestávky" Then
                SummePauseDauer += CDec(row.Item("Dauer"))
                MASumme += CDec(row.Item("Dauer")) * CDec(row.Item("Mitarbeiter"))
            End If
            If CBool(row.Item("produktiv")) Then
                Produktivzeit += CDec(row.Item("Dauer"))
            End If
            If row.Item("Text").ToString = "Rüsten" Then
                Ruesten += CDec(row.Item("Dauer"))
                Anzahl_R += 1
            End If

        Next

        If RohStuecke > 0 Then
            ' NRFT is the share of nutStuecke in RohStuecke as a percentage. It falls back to 0
            ' when there are no raw pieces, which avoids dividing by zero.
            NRFTDaldaro = CDec(nutStuecke / RohStuecke * 100)
        Else
            NRFTDaldaro = 0.0
        End If

        ' The guard also prevents dividing by zero when the setup time equals the whole non-pause
        ' duration.
        If SummePauseDauer > 0 AndAlso SummePauseDauer - Ruesten <> 0 Then
            StillstandDaldaro = ((SummePauseDauer - Ruesten - Produktivzeit) / (SummePauseDauer - Ruesten)) * 100

            OEEDaldaro = Produktivzeit / (SummePauseDauer - Ruesten) * (100 - NRFTDaldaro)
        Else
            StillstandDaldaro = 0.0
            OEEDaldaro = 0.0
        End If

        ' Dividing by 60 before averaging gives the average per setup row. Example: 600 total over
        ' 2 rows gives 10 / 2 = 5. With no setup rows, the count is raised to 1 and the result
        ' stays 0.
        Ruesten = (Ruesten / 60)
        If Anzahl_R = 0 Then Anzahl_R = 1
        RuestenDaldaro = Ruesten / Anzahl_R

        ' Dividing by 3600 scales the staff-weighted time. Example: 3600 × 2 workers = 7200
        ' becomes 2, so 200 - 10 good pieces give a productivity of 95.
        MASumme = MASumme / 3600

        If MASumme > 0 Then
            ProdiDaldaro = (RohStuecke - nutStuecke) / MASumme
        Else
            ProdiDaldaro = 0.0
        End If
    End Sub


End Class
