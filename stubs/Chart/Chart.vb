' Stand-in for System.Windows.Forms.DataVisualization.Charting.Chart, the chart control of .NET 4.8
' (Mono's is a skeleton that throws NotImplementedException). This control keeps the series, areas,
' legends and titles the program sets up (Elemente.vb) and paints them itself with GDI+ in OnPaint:
' line, column, stacked column, point, range and pie series; DateTime, numeric or text categories
' on the X axis (labels formatted with AxisX.LabelStyle.Format, e.g. "H:mm:ss"); a secondary Y axis;
' value and point labels; legends docked at the top, bottom or right; titles; the border skin. Scales are worked
' out on every paint from the data and the axis Minimum/Maximum/Interval settings. It is a
' renderer only: no interactivity, no 3D except a tilted pie.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Globalization
Imports System.Linq

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Private _initialisierung As Boolean

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
            MyBase.BackColor = Color.White
            Series = New SeriesCollection(Me)
            ChartAreas = New ChartAreaCollection(Me)
            Legends = New LegendCollection(Me)
            Titles = New TitleCollection(Me)
            BorderSkin = New BorderSkin() With {.Eltern = Me}
        End Sub

        Public ReadOnly Property Series As SeriesCollection
        Public ReadOnly Property ChartAreas As ChartAreaCollection
        Public ReadOnly Property Legends As LegendCollection
        Public ReadOnly Property Titles As TitleCollection
        Public ReadOnly Property BorderSkin As BorderSkin
        Public Property BorderlineDashStyle As ChartDashStyle = ChartDashStyle.NotSet
        Public Property BorderlineColor As Color = Color.Black
        ''' <summary>
        ''' Kept but never read by the painting in this stub, so no gradient or hatch appears; the
        ''' library uses it with BackGradientStyle and BackHatchStyle for two-colour backgrounds.
        ''' </summary>
        Public Property BackSecondaryColor As Color = Color.Empty
        ''' <summary>Colours for series (and pie slices) without a colour of their own.</summary>
        Public Property Palette As ChartColorPalette = ChartColorPalette.BrightPastel
        ''' <summary>Used when Palette is None.</summary>
        Public Property PaletteCustomColors As Color() = New Color() {}

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initialisierung = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initialisierung = False
            Invalidate()
        End Sub

        Friend Sub Neuzeichnen()
            If Not _initialisierung Then Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Try
                Dim z As New Zeichner(Me, e.Graphics)
                z.Zeichnen(ClientRectangle)
            Catch ex As Exception
                ' A drawing error must not take the form down: show it in the chart instead.
                e.Graphics.DrawString("Diagramm: " & ex.Message, Font, Brushes.Red, 4, 4)
            End Try
        End Sub
    End Class

    ''' <summary>Paints one chart onto a Graphics.</summary>
    Friend NotInheritable Class Zeichner
        Private ReadOnly c As Chart
        Private ReadOnly g As Graphics

        Private Shared ReadOnly Kraeftig As Color() = {Color.RoyalBlue, Color.Orange, Color.Firebrick, Color.SeaGreen, Color.SlateGray,
            Color.MediumPurple, Color.Goldenrod, Color.Teal, Color.Chocolate, Color.SlateBlue}
        Private Shared ReadOnly Pastell As Color() = {Color.LightSkyBlue, Color.LightGreen, Color.LightPink, Color.Khaki, Color.Plum,
            Color.LightSalmon, Color.PaleTurquoise, Color.Wheat, Color.Thistle, Color.PaleGreen}

        Private Enum Anker
            Mitte
            Oben
            Unten
            Links
            Rechts
        End Enum

        Private Class Beschriftung
            Public Text As String
            Public Schrift As Font
            Public Punkt As PointF
            Public Winkel As Single
            Public Art As Anker
            Public ImDiagramm As Boolean
        End Class

        Public Sub New(chart As Chart, graphics As Graphics)
            c = chart
            g = graphics
        End Sub

        Public Sub Zeichnen(r As Rectangle)
            If r.Width < 4 OrElse r.Height < 4 Then Return
            g.SmoothingMode = SmoothingMode.AntiAlias
            g.TextRenderingHint = TextRenderingHint.AntiAlias
            Dim innen As Rectangle = Rahmen(r)
            Dim platz As Rectangle = Rectangle.Inflate(innen, -6, -6)
            platz = TitelZeichnen(platz)
            platz = LegendenZeichnen(platz)
            BereicheZeichnen(platz, r)
        End Sub

#Region "Colours"

        ''' <summary>
        ''' Only Pastel has its own colours here; every other palette, and None without custom
        ''' colours, gives the same ten colours, whereas the library has a separate colour set for
        ''' each ChartColorPalette value.
        ''' </summary>
        Private Function Farben(p As ChartColorPalette) As Color()
            Select Case p
                Case ChartColorPalette.Pastel
                    Return Pastell
                Case ChartColorPalette.None
                    If c.PaletteCustomColors IsNot Nothing AndAlso c.PaletteCustomColors.Length > 0 Then Return c.PaletteCustomColors
                    Return Kraeftig
                Case Else
                    Return Kraeftig
            End Select
        End Function

        Private Function SerienFarbe(s As Series) As Color
            If Not s.Color.IsEmpty Then Return s.Color
            Dim f = Farben(c.Palette)
            Return f(Math.Max(0, c.Series.IndexOf(s)) Mod f.Length)
        End Function

        Private Function PunktFarbe(s As Series, i As Integer) As Color
            Dim p = s.Points(i)
            If Not p.Color.IsEmpty Then Return p.Color
            If s.Palette <> ChartColorPalette.None Then
                Dim f = Farben(s.Palette)
                Return f(i Mod f.Length)
            End If
            If s.ChartType = SeriesChartType.Pie Then
                Dim f = Farben(c.Palette)
                Return f(i Mod f.Length)
            End If
            Return SerienFarbe(s)
        End Function

        Private Shared Function Dunkler(f As Color, faktor As Double) As Color
            Return Color.FromArgb(f.A, CInt(f.R * faktor), CInt(f.G * faktor), CInt(f.B * faktor))
        End Function

        ''' <summary>NaN and infinite values (e.g. a share of zero time) are left out, as empty points.</summary>
        Private Shared Function Endlich(v As Double) As Boolean
            Return Not Double.IsNaN(v) AndAlso Not Double.IsInfinity(v)
        End Function

        Private Shared Function Sichtbar(f As Color) As Boolean
            Return Not f.IsEmpty AndAlso f.A > 0
        End Function

#End Region

#Region "Frame, titles, legends"

        Private Function Rahmen(r As Rectangle) As Rectangle
            Dim skin = c.BorderSkin
            If skin.SkinStyle = BorderSkinStyle.None Then
                If Sichtbar(c.BackColor) Then
                    Using b As New SolidBrush(c.BackColor)
                        g.FillRectangle(b, r)
                    End Using
                End If
                ' Any dash style other than NotSet gives a solid one-pixel line here; the library
                ' draws the chosen dash pattern with BorderlineWidth.
                If c.BorderlineDashStyle <> ChartDashStyle.NotSet Then
                    Using p As New Pen(c.BorderlineColor)
                        g.DrawRectangle(p, r.X, r.Y, r.Width - 1, r.Height - 1)
                    End Using
                End If
                Return r
            End If
            ' Border skin: page colour outside, a rounded panel with a shadow inside.
            Using b As New SolidBrush(If(Sichtbar(skin.PageColor), skin.PageColor, Color.White))
                g.FillRectangle(b, r)
            End Using
            Dim innen As New Rectangle(r.X + 4, r.Y + 4, r.Width - 10, r.Height - 10)
            ' Every skin style other than None gives the same rounded panel here, with Raised only
            ' moving the shadow; the library draws a distinct frame for each BorderSkinStyle.
            Dim versatz As Integer = If(skin.SkinStyle = BorderSkinStyle.Raised, 3, -2)
            Using schatten = Abgerundet(New Rectangle(innen.X + versatz, innen.Y + versatz, innen.Width, innen.Height), 8)
                Using b As New SolidBrush(Color.FromArgb(90, 0, 0, 0))
                    g.FillPath(b, schatten)
                End Using
            End Using
            Using flaeche = Abgerundet(innen, 8)
                Using b As New SolidBrush(If(Sichtbar(c.BackColor), c.BackColor, Color.White))
                    g.FillPath(b, flaeche)
                End Using
                Using p As New Pen(If(c.BorderlineDashStyle <> ChartDashStyle.NotSet, c.BorderlineColor, Color.Gray))
                    g.DrawPath(p, flaeche)
                End Using
            End Using
            Return Rectangle.Inflate(innen, -3, -3)
        End Function

        Private Shared Function Abgerundet(r As Rectangle, radius As Integer) As GraphicsPath
            Dim d As Integer = Math.Max(1, Math.Min(radius * 2, Math.Min(r.Width, r.Height)))
            Dim p As New GraphicsPath()
            p.AddArc(r.X, r.Y, d, d, 180, 90)
            p.AddArc(r.Right - d, r.Y, d, d, 270, 90)
            p.AddArc(r.Right - d, r.Bottom - d, d, d, 0, 90)
            p.AddArc(r.X, r.Bottom - d, d, d, 90, 90)
            p.CloseFigure()
            Return p
        End Function

        Private Function TitelZeichnen(platz As Rectangle) As Rectangle
            ' All visible titles are stacked at the top in black here, whatever their Docking and
            ' ForeColor; the library docks each title on its own side and draws it in
            ' Title.ForeColor.
            For Each t As Title In c.Titles
                If Not t.Visible OrElse t.Text = "" Then Continue For
                Dim groesse = g.MeasureString(t.Text, t.Font, platz.Width)
                Dim h As Integer = CInt(Math.Ceiling(groesse.Height))
                Using fmt As New StringFormat()
                    Select Case t.Alignment
                        Case ContentAlignment.TopLeft, ContentAlignment.MiddleLeft, ContentAlignment.BottomLeft
                            fmt.Alignment = StringAlignment.Near
                        Case ContentAlignment.TopRight, ContentAlignment.MiddleRight, ContentAlignment.BottomRight
                            fmt.Alignment = StringAlignment.Far
                        Case Else
                            fmt.Alignment = StringAlignment.Center
                    End Select
                    g.DrawString(t.Text, t.Font, Brushes.Black, New RectangleF(platz.X, platz.Y, platz.Width, h + 2), fmt)
                End Using
                platz = New Rectangle(platz.X, platz.Y + h + 2, platz.Width, Math.Max(0, platz.Height - h - 2))
            Next
            Return platz
        End Function

        Private Class Eintrag
            Public Text As String
            Public Farbe As Color
            Public Linie As Boolean
            Public Breite As Single
        End Class

        Private Function Eintraege(lg As Legend) As List(Of Eintrag)
            Dim liste As New List(Of Eintrag)()
            For Each s As Series In c.Series
                ' Pie series get no legend entries here; the library lists each pie point as its
                ' own legend entry.
                If Not s.Enabled OrElse Not s.IsVisibleInLegend OrElse s.ChartType = SeriesChartType.Pie Then Continue For
                Dim ziel As Legend = c.Legends.FindByName(s.Legend)
                If ziel Is Nothing Then ziel = c.Legends(0)
                If ziel IsNot lg Then Continue For
                Dim text As String = If(s.LegendText <> "", s.LegendText, s.Name)
                If text.Trim() = "" Then Continue For
                liste.Add(New Eintrag With {.Text = text, .Farbe = SerienFarbe(s),
                          .Linie = (s.ChartType = SeriesChartType.Line), .Breite = Math.Max(2, s.BorderWidth)})
            Next
            Return liste
        End Function

        Private Function LegendenZeichnen(platz As Rectangle) As Rectangle
            For Each lg As Legend In c.Legends
                Dim liste = Eintraege(lg)
                If liste.Count = 0 Then Continue For
                Dim zeilenHoehe As Single = lg.Font.GetHeight(g) + 4
                Dim breiten = liste.Select(Function(e) 30 + g.MeasureString(e.Text, lg.Font).Width + 10).ToList()
                Dim seitlich As Boolean = (lg.Docking = Docking.Right)
                ' Lines of entries: one entry per line in a column legend or at the sides, else as
                ' many as fit side by side.
                Dim zeilen As New List(Of List(Of Integer))()
                Dim maxBreite As Single = If(seitlich, platz.Width / 3.0F, platz.Width)
                Dim aktuell As New List(Of Integer)()
                Dim aktuellBreite As Single = 0
                For i As Integer = 0 To liste.Count - 1
                    Dim neueZeile As Boolean = seitlich OrElse lg.LegendStyle = LegendStyle.Column OrElse aktuellBreite + breiten(i) > maxBreite
                    If aktuell.Count > 0 AndAlso neueZeile Then
                        zeilen.Add(aktuell)
                        aktuell = New List(Of Integer)()
                        aktuellBreite = 0
                    End If
                    aktuell.Add(i)
                    aktuellBreite += breiten(i)
                Next
                zeilen.Add(aktuell)
                Dim blockBreite As Single = Math.Min(maxBreite, zeilen.Max(Function(z) z.Sum(Function(i) breiten(i))))
                Dim blockHoehe As Single = zeilen.Count * zeilenHoehe
                Dim x0, y0 As Single
                Select Case lg.Docking
                    Case Docking.Top, Docking.Bottom
                        x0 = Ausrichten(platz.X, platz.Width, blockBreite, lg.Alignment)
                        If lg.Docking = Docking.Top Then
                            y0 = platz.Y
                            platz = New Rectangle(platz.X, CInt(platz.Y + blockHoehe + 4), platz.Width, Math.Max(0, CInt(platz.Height - blockHoehe - 4)))
                        Else
                            y0 = platz.Bottom - blockHoehe
                            platz = New Rectangle(platz.X, platz.Y, platz.Width, Math.Max(0, CInt(platz.Height - blockHoehe - 4)))
                        End If
                    ' Docking.Left also lands in this branch, so such a legend is drawn at the
                    ' right here, unlike the library, which places it at the left.
                    Case Else
                        y0 = Ausrichten(platz.Y, platz.Height, blockHoehe, lg.Alignment)
                        x0 = platz.Right - blockBreite
                        platz = New Rectangle(platz.X, platz.Y, Math.Max(0, CInt(platz.Width - blockBreite - 4)), platz.Height)
                End Select
                Dim y As Single = y0
                For Each zeile In zeilen
                    Dim x As Single = x0
                    For Each i In zeile
                        Dim e = liste(i)
                        Dim mitte As Single = y + zeilenHoehe / 2
                        If e.Linie Then
                            Using p As New Pen(e.Farbe, e.Breite)
                                g.DrawLine(p, x + 2, mitte, x + 24, mitte)
                            End Using
                        Else
                            Using b As New SolidBrush(e.Farbe)
                                g.FillRectangle(b, x + 4, mitte - 5, 18, 10)
                            End Using
                            g.DrawRectangle(Pens.Gray, x + 4, mitte - 5, 18, 10)
                        End If
                        g.DrawString(e.Text, lg.Font, Brushes.Black, x + 30, mitte - lg.Font.GetHeight(g) / 2)
                        x += breiten(i)
                    Next
                    y += zeilenHoehe
                Next
            Next
            Return platz
        End Function

        Private Shared Function Ausrichten(start As Single, verfuegbar As Single, groesse As Single, a As StringAlignment) As Single
            Select Case a
                Case StringAlignment.Near
                    Return start
                Case StringAlignment.Far
                    Return start + verfuegbar - groesse
                Case Else
                    Return start + (verfuegbar - groesse) / 2
            End Select
        End Function

#End Region

#Region "Chart areas"

        Private Sub BereicheZeichnen(platz As Rectangle, ganz As Rectangle)
            If c.ChartAreas.Count = 0 Then Return
            Dim automatisch As Integer = Enumerable.Count(c.ChartAreas, Function(a) a.Position.Auto)
            Dim nr As Integer = 0
            For Each a As ChartArea In c.ChartAreas
                Dim rect As RectangleF
                If a.Position.Auto Then
                    Dim h As Single = platz.Height / CSng(automatisch)
                    rect = New RectangleF(platz.X, platz.Y + nr * h, platz.Width, h)
                    nr += 1
                Else
                    rect = New RectangleF(ganz.X + ganz.Width * a.Position.X / 100.0F, ganz.Y + ganz.Height * a.Position.Y / 100.0F,
                                          ganz.Width * a.Position.Width / 100.0F, ganz.Height * a.Position.Height / 100.0F)
                End If
                If rect.Width < 10 OrElse rect.Height < 10 Then Continue For
                Dim serien As New List(Of Series)()
                For Each s As Series In c.Series
                    If Not s.Enabled Then Continue For
                    Dim ziel As ChartArea = c.ChartAreas.FindByName(s.ChartArea)
                    If ziel Is Nothing Then ziel = c.ChartAreas(0)
                    If ziel Is a Then serien.Add(s)
                Next
                Dim kreis = serien.FirstOrDefault(Function(s) s.ChartType = SeriesChartType.Pie)
                If kreis IsNot Nothing Then
                    KreisZeichnen(a, rect, kreis)
                Else
                    XYZeichnen(a, rect, serien)
                End If
            Next
        End Sub

        Private Sub KreisZeichnen(a As ChartArea, rect As RectangleF, s As Series)
            If Sichtbar(a.BackColor) Then
                Using b As New SolidBrush(a.BackColor)
                    g.FillRectangle(b, rect)
                End Using
            End If
            Dim summe As Double = 0
            For Each p As DataPoint In s.Points
                If Endlich(p.Ywerte(0)) AndAlso p.Ywerte(0) > 0 Then summe += p.Ywerte(0)
            Next
            If summe <= 0 Then Return
            Dim d As Single = Math.Min(rect.Width, rect.Height) * 0.9F
            Dim hoehe As Single = d, tiefe As Single = 0
            If a.Area3DStyle.Enable3D Then
                hoehe = d * 0.62F
                tiefe = d * 0.1F
            End If
            Dim oval As New RectangleF(rect.X + (rect.Width - d) / 2, rect.Y + (rect.Height - hoehe - tiefe) / 2, d, hoehe)
            ' The side of a tilted pie: the slices drawn darker, shifted down pixel by pixel.
            For k As Integer = CInt(tiefe) To 1 Step -1
                Dim start As Single = -90
                For i As Integer = 0 To s.Points.Count - 1
                    Dim y As Double = s.Points(i).Ywerte(0)
                    If Not Endlich(y) OrElse y <= 0 Then Continue For
                    Dim winkel As Single = CSng(360 * y / summe)
                    Using b As New SolidBrush(Dunkler(PunktFarbe(s, i), 0.7))
                        g.FillPie(b, oval.X, oval.Y + k, oval.Width, oval.Height, start, winkel)
                    End Using
                    start += winkel
                Next
            Next
            Dim anfang As Single = -90
            For i As Integer = 0 To s.Points.Count - 1
                Dim p = s.Points(i)
                Dim y As Double = p.Ywerte(0)
                If Not Endlich(y) OrElse y <= 0 Then Continue For
                Dim winkel As Single = CSng(360 * y / summe)
                Using b As New SolidBrush(PunktFarbe(s, i))
                    g.FillPie(b, oval.X, oval.Y, oval.Width, oval.Height, anfang, winkel)
                End Using
                g.DrawPie(Pens.White, oval.X, oval.Y, oval.Width, oval.Height, anfang, winkel)
                Dim text As String = If(p.Label <> "", p.Label, If(s.IsValueShownAsLabel, Wert(y, s.LabelFormat), ""))
                If text <> "" Then
                    Dim mitte As Double = (anfang + winkel / 2) * Math.PI / 180
                    Dim pt As New PointF(CSng(oval.X + oval.Width / 2 + Math.Cos(mitte) * oval.Width * 0.32),
                                         CSng(oval.Y + oval.Height / 2 + Math.Sin(mitte) * oval.Height * 0.32))
                    TextZeichnen(text, s.Font, Brushes.Black, pt, 0, Anker.Mitte)
                End If
                anfang += winkel
            Next
        End Sub

        ''' <summary>The scale of a value axis: lower and upper end and label step.</summary>
        Private Structure Skala
            Public Min As Double
            Public Max As Double
            Public Schritt As Double
            Public Function Werte() As List(Of Double)
                Dim l As New List(Of Double)()
                If Schritt <= 0 OrElse Double.IsNaN(Schritt) Then Return l
                Dim erster As Double = Math.Ceiling(Min / Schritt - 0.000000001) * Schritt
                Dim v As Double = erster
                While v <= Max + Schritt * 0.000000001 AndAlso l.Count < 200
                    l.Add(If(Math.Abs(v) < Schritt * 0.000000001, 0, v))
                    v += Schritt
                End While
                Return l
            End Function
        End Structure

        Private Shared Function Rund(roh As Double) As Double
            If roh <= 0 OrElse Double.IsNaN(roh) OrElse Double.IsInfinity(roh) Then Return 1
            Dim e As Double = Math.Pow(10, Math.Floor(Math.Log10(roh)))
            Dim f As Double = roh / e
            Return If(f <= 1, 1, If(f <= 2, 2, If(f <= 5, 5, 10))) * e
        End Function

        Private Shared Function WerteSkala(achse As Axis, werte As List(Of Double), mitNull As Boolean, laenge As Single) As Skala
            Dim lo As Double = If(werte.Count > 0, werte.Min(), 0)
            Dim hi As Double = If(werte.Count > 0, werte.Max(), 1)
            If achse.IsStartedFromZero OrElse mitNull Then
                lo = Math.Min(lo, 0)
                hi = Math.Max(hi, 0)
            End If
            If Not Double.IsNaN(achse.Minimum) Then lo = achse.Minimum
            If Not Double.IsNaN(achse.Maximum) Then hi = achse.Maximum
            If hi <= lo Then hi = lo + If(lo = 0, 1, Math.Abs(lo) * 0.1)
            Dim anzahl As Double = If(achse.IntervalAutoMode = IntervalAutoMode.VariableCount, Math.Max(2, laenge / 45), Math.Max(2, Math.Min(8, laenge / 35)))
            Dim schritt As Double = If(achse.Interval > 0, achse.Interval, Rund((hi - lo) / anzahl))
            If Double.IsNaN(achse.Minimum) Then lo = Math.Floor(lo / schritt + 0.000000001) * schritt
            If Double.IsNaN(achse.Maximum) Then hi = Math.Ceiling(hi / schritt - 0.000000001) * schritt
            If hi <= lo Then hi = lo + schritt
            Return New Skala With {.Min = lo, .Max = hi, .Schritt = schritt}
        End Function

        Private Shared Function Wert(v As Double, format As String) As String
            If Not String.IsNullOrEmpty(format) Then
                Try
                    Return v.ToString(format, CultureInfo.CurrentCulture)
                Catch ex As FormatException
                End Try
            End If
            Return Math.Round(v, 2).ToString("0.##", CultureInfo.CurrentCulture)
        End Function

        Private Shared Function AchsenText(v As Double, schritt As Double, format As String) As String
            If Not String.IsNullOrEmpty(format) Then Return Wert(v, format)
            Dim stellen As Integer = If(schritt >= 1 OrElse schritt <= 0, 0, CInt(Math.Ceiling(-Math.Log10(schritt) + 0.000001)) + 1)
            Return v.ToString("0." & New String("#"c, Math.Min(stellen, 8)), CultureInfo.CurrentCulture).TrimEnd(","c, "."c)
        End Function

        Private Shared ReadOnly ZeitSchritte As Double() = {
            1 / 86400.0, 2 / 86400.0, 5 / 86400.0, 10 / 86400.0, 15 / 86400.0, 30 / 86400.0,
            1 / 1440.0, 2 / 1440.0, 5 / 1440.0, 10 / 1440.0, 15 / 1440.0, 30 / 1440.0,
            1 / 24.0, 2 / 24.0, 3 / 24.0, 4 / 24.0, 6 / 24.0, 12 / 24.0,
            1, 2, 7, 14, 28, 91, 182, 365}

        Private Sub XYZeichnen(a As ChartArea, rect As RectangleF, serien As List(Of Series))
            ' --- kind of X axis: categories (by position), dates, or numbers
            Dim kategorisch As Boolean = serien.Any(Function(s) s.Points.Count > 0 AndAlso
                (s.Points.Any(Function(p) p.IstKategorie) OrElse s.Points.All(Function(p) p.Xwert = 0)))
            Dim datum As Boolean = Not kategorisch AndAlso serien.Any(Function(s) s.XValueType = ChartValueType.DateTime OrElse s.Points.Any(Function(p) p.IstDatum))
            Dim punkteDa As Boolean = serien.Any(Function(s) s.Points.Count > 0)
            Dim X As Func(Of Series, Integer, Double) = Function(s, i) If(kategorisch, i + 1, s.Points(i).Xwert)
            Dim sekundaer As Boolean = serien.Any(Function(s) s.YAxisType = AxisType.Secondary)
            Dim ax = a.AxisX

            ' --- X range
            Dim xMin, xMax As Double
            Dim anzahl As Integer = If(serien.Count > 0, serien.Max(Function(s) s.Points.Count), 0)
            If kategorisch Then
                xMin = 0.5 : xMax = anzahl + 0.5
            ElseIf punkteDa Then
                xMin = Double.MaxValue : xMax = Double.MinValue
                For Each s In serien
                    For Each p As DataPoint In s.Points
                        xMin = Math.Min(xMin, p.Xwert) : xMax = Math.Max(xMax, p.Xwert)
                    Next
                Next
                If xMax <= xMin Then
                    Dim rand As Double = If(datum, 15 / 1440.0, 1)
                    xMin -= rand : xMax += rand
                End If
                If serien.Any(Function(s) s.ChartType = SeriesChartType.Column OrElse s.ChartType = SeriesChartType.StackedColumn) Then
                    Dim rand As Double = MinAbstand(serien) / 2
                    xMin -= rand : xMax += rand
                End If
            Else
                xMin = 0 : xMax = 1
            End If
            If Not Double.IsNaN(ax.Minimum) Then xMin = ax.Minimum
            If Not Double.IsNaN(ax.Maximum) Then xMax = ax.Maximum
            If xMax <= xMin Then xMax = xMin + 1

            ' --- Y values per axis (stacked columns summed per X)
            Dim wertePrim As New List(Of Double)(), werteSek As New List(Of Double)()
            Dim nullPrim As Boolean = False, nullSek As Boolean = False
            Dim stapel As New Dictionary(Of String, Double())()
            For Each s In serien
                Dim werte = If(s.YAxisType = AxisType.Secondary, werteSek, wertePrim)
                Dim istSaeule = s.ChartType = SeriesChartType.Column OrElse s.ChartType = SeriesChartType.StackedColumn
                If istSaeule Then
                    If s.YAxisType = AxisType.Secondary Then nullSek = True Else nullPrim = True
                End If
                For i As Integer = 0 To s.Points.Count - 1
                    Dim y = s.Points(i).Ywerte
                    If Not y.All(AddressOf Endlich) Then Continue For
                    Select Case s.ChartType
                        Case SeriesChartType.StackedColumn
                            Dim schluessel As String = CInt(s.YAxisType) & "|" & X(s, i).ToString("R", CultureInfo.InvariantCulture)
                            Dim summen As Double() = Nothing
                            If Not stapel.TryGetValue(schluessel, summen) Then
                                summen = New Double() {0, 0}
                                stapel(schluessel) = summen
                            End If
                            If y(0) >= 0 Then summen(0) += y(0) Else summen(1) += y(0)
                            werte.Add(summen(0)) : werte.Add(summen(1))
                        Case SeriesChartType.Range
                            werte.AddRange(y)
                        Case Else
                            werte.Add(y(0))
                    End Select
                Next
            Next

            ' --- margins from label sizes
            Dim ay = a.AxisY, ay2 = a.AxisY2
            Dim hoeheSchaetzung As Single = Math.Max(20, rect.Height - 60)
            Dim skY = WerteSkala(ay, wertePrim, nullPrim, hoeheSchaetzung)
            Dim skY2 = WerteSkala(ay2, werteSek, nullSek, hoeheSchaetzung)
            Dim textePrim = skY.Werte().Select(Function(v) AchsenText(v, skY.Schritt, ay.LabelStyle.Format)).ToList()
            Dim texteSek = If(sekundaer, skY2.Werte().Select(Function(v) AchsenText(v, skY2.Schritt, ay2.LabelStyle.Format)).ToList(), New List(Of String)())
            Dim links As Single = 4 + If(textePrim.Count > 0, textePrim.Max(Function(t) g.MeasureString(t, ay.LabelStyle.Font).Width), 0) + 6
            If ay.Title <> "" Then links += ay.TitleFont.GetHeight(g) + 4
            Dim rechts As Single = 14
            If sekundaer Then
                rechts = 4 + If(texteSek.Count > 0, texteSek.Max(Function(t) g.MeasureString(t, ay2.LabelStyle.Font).Width), 0) + 6
                If ay2.Title <> "" Then rechts += ay2.TitleFont.GetHeight(g) + 4
            End If
            Dim oben As Single = ay.LabelStyle.Font.GetHeight(g) / 2 + 2
            Dim plotBreite As Single = Math.Max(10, rect.Width - links - rechts)

            ' --- X labels
            Dim xTexte As New List(Of KeyValuePair(Of Double, String))()
            Dim xSchritt As Double = 1
            Dim schrift = ax.LabelStyle.Font
            Dim zeitFormat As String = ax.LabelStyle.Format
            If kategorisch Then
                For i As Integer = 1 To anzahl
                    Dim text As String = ""
                    For Each s In serien
                        If s.Points.Count >= i AndAlso s.Points(i - 1).Kategorie <> "" Then
                            text = s.Points(i - 1).Kategorie
                            Exit For
                        End If
                    Next
                    xTexte.Add(New KeyValuePair(Of Double, String)(i, text.TrimEnd()))
                Next
            ElseIf punkteDa AndAlso datum Then
                Dim spanne As Double = xMax - xMin
                Dim probe As String = DateTime.FromOADate(xMin).ToString(If(zeitFormat <> "", zeitFormat, "dd.MM.yyyy HH:mm"), CultureInfo.CurrentCulture)
                Dim platzJeText As Single = g.MeasureString(probe, schrift).Width + 14
                Dim hoechstens As Double = Math.Max(1, plotBreite / platzJeText)
                ' The date axis ignores AxisX.Interval and IntervalType here and takes the first
                ' step in ZeitSchritte whose labels fit; the library uses a set Interval as given.
                xSchritt = ZeitSchritte.Last()
                For Each kandidat In ZeitSchritte
                    If spanne / kandidat <= hoechstens Then
                        xSchritt = kandidat
                        Exit For
                    End If
                Next
                If zeitFormat = "" Then
                    zeitFormat = If(xSchritt < 1 / 1440.0, "HH:mm:ss", If(xSchritt < 1, CultureInfo.CurrentCulture.DateTimeFormat.ShortTimePattern, CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern))
                End If
                Dim v As Double = Math.Ceiling(xMin / xSchritt - 0.000001) * xSchritt
                While v <= xMax + 0.000001 AndAlso xTexte.Count < 500
                    xTexte.Add(New KeyValuePair(Of Double, String)(v, DateTime.FromOADate(v).ToString(zeitFormat, CultureInfo.CurrentCulture)))
                    v += xSchritt
                End While
            ElseIf punkteDa Then
                Dim sk = WerteSkala(ax, New List(Of Double) From {xMin, xMax}, False, plotBreite)
                xSchritt = sk.Schritt
                For Each v In sk.Werte()
                    If v >= xMin - 0.000001 AndAlso v <= xMax + 0.000001 Then xTexte.Add(New KeyValuePair(Of Double, String)(v, AchsenText(v, xSchritt, ax.LabelStyle.Format)))
                Next
            End If
            Dim winkel As Single = ax.LabelStyle.Angle
            Dim textBreite As Single = If(xTexte.Count > 0, xTexte.Max(Function(t) g.MeasureString(t.Value, schrift).Width), 0)
            Dim textHoehe As Single = If(xTexte.Count > 0, xTexte.Max(Function(t) g.MeasureString(If(t.Value = "", "X", t.Value), schrift).Height), schrift.GetHeight(g))
            Dim jeKategorie As Single = CSng(plotBreite / (xMax - xMin))
            Dim kategorieSchritt As Integer = 1
            If kategorisch AndAlso xTexte.Count > 0 Then
                ' Only a turn to -90 degrees is tried here; the library's label auto fit can also
                ' shrink the font, stagger the labels or use other angles.
                If winkel = 0 AndAlso ax.IsLabelAutoFit AndAlso textBreite > jeKategorie * 0.95 Then winkel = -90
                If ax.Interval > 0 Then
                    kategorieSchritt = Math.Max(1, CInt(ax.Interval))
                Else
                    Dim bedarf As Single = If(winkel = 0, textBreite + 6, CSng(textHoehe / Math.Max(0.5, Math.Abs(Math.Sin(winkel * Math.PI / 180)))) + 2)
                    kategorieSchritt = Math.Max(1, CInt(Math.Ceiling(bedarf / Math.Max(1, jeKategorie))))
                End If
            End If
            If winkel = 0 AndAlso Not sekundaer AndAlso xTexte.Count > 0 Then
                ' Room for the right half of the last label, if it sits at the right end.
                Dim letzter = xTexte.Last()
                Dim ueberstand As Single = g.MeasureString(letzter.Value, schrift).Width / 2 -
                    CSng((xMax - letzter.Key) / (xMax - xMin) * plotBreite) + 2
                If ueberstand > rechts Then
                    plotBreite = Math.Max(10, plotBreite - (ueberstand - rechts))
                    rechts = ueberstand
                End If
            End If
            Dim rad As Double = winkel * Math.PI / 180
            Dim unten As Single = CSng(textBreite * Math.Abs(Math.Sin(rad)) + textHoehe * Math.Abs(Math.Cos(rad)))
            unten = Math.Min(unten, rect.Height * 0.45F) + 8
            If ax.Title <> "" Then unten += ax.TitleFont.GetHeight(g) + 4
            Dim plot As New RectangleF(rect.X + links, rect.Y + oben, plotBreite, Math.Max(10, rect.Height - oben - unten))

            Dim PX As Func(Of Double, Single) = Function(v) CSng(plot.X + (v - xMin) / (xMax - xMin) * plot.Width)
            Dim PY As Func(Of Double, Boolean, Single) =
                Function(v, sek)
                    Dim sk = If(sek, skY2, skY)
                    Return CSng(plot.Bottom - (v - sk.Min) / (sk.Max - sk.Min) * plot.Height)
                End Function

            ' --- background and grid
            If Sichtbar(a.BackColor) Then
                Using b As New SolidBrush(a.BackColor)
                    g.FillRectangle(b, plot)
                End Using
            End If
            ' Grid lines are fixed greys here, and each grid's LineColor, LineWidth and
            ' LineDashStyle are ignored; the library applies them.
            Using gitter As New Pen(Color.FromArgb(200, 200, 200)), fein As New Pen(Color.FromArgb(232, 232, 232))
                If ax.MinorGrid.Enabled AndAlso punkteDa Then
                    Dim fs As Double = ax.MinorGrid.Interval
                    ' Only Minutes is converted to days here, so on a date axis any other
                    ' IntervalType is read as days, while the library honours each interval type.
                    If fs > 0 AndAlso datum AndAlso ax.MinorGrid.IntervalType = DateTimeIntervalType.Minutes Then fs /= 1440.0
                    If fs <= 0 Then fs = xSchritt / 5
                    If fs > 0 AndAlso (plot.Width * fs / (xMax - xMin)) >= 4 Then
                        Dim v As Double = Math.Ceiling(xMin / fs - 0.000001) * fs
                        While v <= xMax
                            g.DrawLine(fein, PX(v), plot.Y, PX(v), plot.Bottom)
                            v += fs
                        End While
                    End If
                End If
                If ay.MajorGrid.Enabled Then
                    For Each v In skY.Werte()
                        g.DrawLine(gitter, plot.X, PY(v, False), plot.Right, PY(v, False))
                    Next
                End If
                If sekundaer AndAlso ay2.MajorGrid.Enabled Then
                    ' Secondary grid lines are always dashed here; in the library they follow that
                    ' grid's LineDashStyle like any other grid.
                    Using gestrichelt As New Pen(Color.FromArgb(200, 200, 200)) With {.DashStyle = DashStyle.Dash}
                        For Each v In skY2.Werte()
                            g.DrawLine(gestrichelt, plot.X, PY(v, True), plot.Right, PY(v, True))
                        Next
                    End Using
                End If
                ' Vertical grid lines follow the drawn X labels here, not MajorGrid.Interval as in
                ' the library.
                If ax.MajorGrid.Enabled Then
                    For k As Integer = 0 To xTexte.Count - 1 Step kategorieSchritt
                        g.DrawLine(gitter, PX(xTexte(k).Key), plot.Y, PX(xTexte(k).Key), plot.Bottom)
                    Next
                End If
            End Using

            ' --- series
            Dim marken As New List(Of Beschriftung)()
            Dim saeulenSerien = serien.Where(Function(s) s.ChartType = SeriesChartType.Column).ToList()
            Dim mitStapel As Boolean = serien.Any(Function(s) s.ChartType = SeriesChartType.StackedColumn)
            Dim plaetze As Integer = saeulenSerien.Count + If(mitStapel, 1, 0)
            Dim gruppe As Single = CSng(0.8 * plot.Width * If(kategorisch, 1, MinAbstand(serien)) / (xMax - xMin))
            Dim platzBreite As Single = gruppe / Math.Max(1, plaetze)
            Dim basis As New Dictionary(Of String, Double())()
            Dim clip = g.Clip
            g.SetClip(RectangleF.Inflate(plot, 1, 1))
            ' Series are painted grouped by type in this fixed order, so lines and points always
            ' lie over columns and ranges; the library paints series in their collection order.
            For Each durchgang In {SeriesChartType.Range, SeriesChartType.Column, SeriesChartType.Line, SeriesChartType.Point}
                For Each s In serien
                    Dim art = s.ChartType
                    If art = SeriesChartType.StackedColumn Then art = SeriesChartType.Column
                    If art <> durchgang OrElse s.Points.Count = 0 Then Continue For
                    Dim sek As Boolean = (s.YAxisType = AxisType.Secondary)
                    Select Case s.ChartType
                        Case SeriesChartType.Range
                            BereichZeichnen(s, X, PX, Function(v) PY(v, sek))
                        Case SeriesChartType.Column, SeriesChartType.StackedColumn
                            Dim gestapelt As Boolean = (s.ChartType = SeriesChartType.StackedColumn)
                            Dim platzNr As Integer = If(gestapelt, plaetze - 1, saeulenSerien.IndexOf(s))
                            Dim versatz As Single = -gruppe / 2 + platzBreite * (platzNr + 0.5F)
                            For i As Integer = 0 To s.Points.Count - 1
                                Dim p = s.Points(i)
                                Dim y As Double = p.Ywerte(0)
                                If Not Endlich(y) Then Continue For
                                Dim von As Double = 0
                                If gestapelt Then
                                    Dim schluessel As String = CInt(s.YAxisType) & "|" & X(s, i).ToString("R", CultureInfo.InvariantCulture)
                                    Dim b As Double() = Nothing
                                    If Not basis.TryGetValue(schluessel, b) Then
                                        b = New Double() {0, 0}
                                        basis(schluessel) = b
                                    End If
                                    If y >= 0 Then von = b(0) : b(0) += y Else von = b(1) : b(1) += y
                                End If
                                Dim mx As Single = PX(X(s, i)) + versatz
                                Dim y1 As Single = PY(von, sek), y2 As Single = PY(von + y, sek)
                                Dim r As New RectangleF(mx - platzBreite * 0.45F, Math.Min(y1, y2), platzBreite * 0.9F, Math.Abs(y2 - y1))
                                Using b As New SolidBrush(PunktFarbe(s, i))
                                    g.FillRectangle(b, r)
                                End Using
                                If s.BorderWidth > 0 AndAlso Sichtbar(s.BorderColor) Then
                                    Using stift As New Pen(s.BorderColor, s.BorderWidth)
                                        g.DrawRectangle(stift, r.X, r.Y, r.Width, r.Height)
                                    End Using
                                End If
                                Dim text As String = If(p.Label <> "", p.Label, If(s.IsValueShownAsLabel, Wert(y, s.LabelFormat), ""))
                                If text <> "" Then
                                    marken.Add(New Beschriftung With {.Text = text, .Schrift = s.Font, .Winkel = s.LabelAngle,
                                        .Punkt = If(gestapelt, New PointF(mx, (y1 + y2) / 2), New PointF(mx, Math.Min(y1, y2) - 2)),
                                        .Art = If(gestapelt, Anker.Mitte, Anker.Oben),
                                        .ImDiagramm = (s.SmartLabelStyle.AllowOutsidePlotArea = LabelOutsidePlotAreaStyle.No)})
                                End If
                            Next
                        Case SeriesChartType.Line
                            Dim vorher As PointF = Nothing
                            Dim mitVorher As Boolean = False
                            For i As Integer = 0 To s.Points.Count - 1
                                If Not Endlich(s.Points(i).Ywerte(0)) Then
                                    mitVorher = False
                                    Continue For
                                End If
                                Dim pt As New PointF(PX(X(s, i)), PY(s.Points(i).Ywerte(0), sek))
                                If mitVorher Then
                                    Using stift As New Pen(PunktFarbe(s, i), Math.Max(1, s.BorderWidth))
                                        stift.LineJoin = LineJoin.Round
                                        stift.StartCap = LineCap.Round
                                        stift.EndCap = LineCap.Round
                                        g.DrawLine(stift, vorher, pt)
                                    End Using
                                ElseIf s.Points.Count = 1 Then
                                    Using b As New SolidBrush(PunktFarbe(s, i))
                                        g.FillEllipse(b, pt.X - 3, pt.Y - 3, 6, 6)
                                    End Using
                                End If
                                PunktText(s, i, pt, marken)
                                vorher = pt
                                mitVorher = True
                            Next
                        Case SeriesChartType.Point
                            For i As Integer = 0 To s.Points.Count - 1
                                If Not Endlich(s.Points(i).Ywerte(0)) Then Continue For
                                Dim pt As New PointF(PX(X(s, i)), PY(s.Points(i).Ywerte(0), sek))
                                If s.MarkerSize > 0 Then
                                    Using b As New SolidBrush(PunktFarbe(s, i))
                                        g.FillEllipse(b, pt.X - s.MarkerSize / 2.0F, pt.Y - s.MarkerSize / 2.0F, s.MarkerSize, s.MarkerSize)
                                    End Using
                                End If
                                PunktText(s, i, pt, marken)
                            Next
                    End Select
                Next
            Next
            g.Clip = clip

            ' --- axes, ticks and labels
            Using achse As New Pen(Color.DimGray)
                g.DrawLine(achse, plot.X, plot.Y, plot.X, plot.Bottom)
                g.DrawLine(achse, plot.X, plot.Bottom, plot.Right, plot.Bottom)
                If sekundaer Then g.DrawLine(achse, plot.Right, plot.Y, plot.Right, plot.Bottom)
                Dim werteY = skY.Werte()
                For k As Integer = 0 To werteY.Count - 1
                    Dim y = PY(werteY(k), False)
                    If ay.MajorTickMark.Enabled Then g.DrawLine(achse, plot.X - 4, y, plot.X, y)
                    TextZeichnen(textePrim(k), ay.LabelStyle.Font, Brushes.Black, New PointF(plot.X - 6, y), 0, Anker.Links)
                Next
                If sekundaer Then
                    Dim werteY2 = skY2.Werte()
                    For k As Integer = 0 To werteY2.Count - 1
                        Dim y = PY(werteY2(k), True)
                        If ay2.MajorTickMark.Enabled Then g.DrawLine(achse, plot.Right, y, plot.Right + 4, y)
                        TextZeichnen(texteSek(k), ay2.LabelStyle.Font, Brushes.Black, New PointF(plot.Right + 6, y), 0, Anker.Rechts)
                    Next
                End If
                For k As Integer = 0 To xTexte.Count - 1 Step kategorieSchritt
                    Dim xp = PX(xTexte(k).Key)
                    If ax.MajorTickMark.Enabled Then g.DrawLine(achse, xp, plot.Bottom, xp, plot.Bottom + 4)
                    If xTexte(k).Value <> "" Then TextZeichnen(xTexte(k).Value, schrift, Brushes.Black, New PointF(xp, plot.Bottom + 5), winkel, Anker.Unten)
                Next
            End Using
            ' Any dash style other than NotSet gives a solid one-pixel area border here; the
            ' library applies BorderDashStyle and BorderWidth.
            If a.BorderDashStyle <> ChartDashStyle.NotSet Then
                Using p As New Pen(a.BorderColor)
                    g.DrawRectangle(p, plot.X, plot.Y, plot.Width, plot.Height)
                End Using
            End If

            ' --- axis titles
            If ax.Title <> "" Then
                TextZeichnen(ax.Title, ax.TitleFont, Brushes.Black, New PointF(plot.X + plot.Width / 2, rect.Bottom - ax.TitleFont.GetHeight(g) / 2 - 2), 0, Anker.Mitte)
            End If
            If ay.Title <> "" Then
                TextZeichnen(ay.Title, ay.TitleFont, Brushes.Black, New PointF(rect.X + ay.TitleFont.GetHeight(g) / 2 + 2, plot.Y + plot.Height / 2), -90, Anker.Mitte)
            End If
            If sekundaer AndAlso ay2.Title <> "" Then
                TextZeichnen(ay2.Title, ay2.TitleFont, Brushes.Black, New PointF(rect.Right - ay2.TitleFont.GetHeight(g) / 2 - 2, plot.Y + plot.Height / 2),
                             If(ay2.TextOrientation = TextOrientation.Rotated270, -90, 90), Anker.Mitte)
            End If

            ' --- value and point labels on top of everything
            For Each m In marken
                Dim st = g.Save()
                g.SetClip(If(m.ImDiagramm, plot, rect))
                If m.ImDiagramm AndAlso m.Art = Anker.Oben AndAlso m.Winkel = 0 Then
                    ' A label that must stay in the plot goes just inside the top of its column.
                    Dim h As Single = g.MeasureString(m.Text, m.Schrift).Height
                    If m.Punkt.Y - h < plot.Y Then m.Punkt = New PointF(m.Punkt.X, m.Punkt.Y + h + 4)
                End If
                ' Labels are drawn where they were placed and may overlap each other; the
                ' library's SmartLabelStyle moves colliding labels apart.
                TextZeichnen(m.Text, m.Schrift, Brushes.Black, m.Punkt, m.Winkel, m.Art)
                g.Restore(st)
            Next
        End Sub

        Private Sub PunktText(s As Series, i As Integer, pt As PointF, marken As List(Of Beschriftung))
            Dim p = s.Points(i)
            Dim text As String = If(p.Label <> "", p.Label, If(s.IsValueShownAsLabel, Wert(p.Ywerte(0), s.LabelFormat), ""))
            If text = "" Then Return
            Dim abstand As Single = If(s.ChartType = SeriesChartType.Point, s.MarkerSize / 2.0F, 3) + 2
            marken.Add(New Beschriftung With {.Text = text, .Schrift = s.Font, .Winkel = s.LabelAngle,
                       .Punkt = New PointF(pt.X, pt.Y - abstand), .Art = Anker.Oben,
                       .ImDiagramm = (s.SmartLabelStyle.AllowOutsidePlotArea = LabelOutsidePlotAreaStyle.No)})
        End Sub

        ''' <summary>A Range series: the band between the two Y values of each point.</summary>
        Private Sub BereichZeichnen(s As Series, X As Func(Of Series, Integer, Double), PX As Func(Of Double, Single), PY As Func(Of Double, Single))
            Dim n As Integer = s.Points.Count
            If n = 0 Then Return
            Dim oben As New List(Of PointF)(), unten As New List(Of PointF)()
            For i As Integer = 0 To n - 1
                Dim y = s.Points(i).Ywerte
                If Not y.All(AddressOf Endlich) Then Continue For
                Dim y1 As Double = y(0), y2 As Double = If(y.Length > 1, y(1), y(0))
                oben.Add(New PointF(PX(X(s, i)), PY(Math.Max(y1, y2))))
                unten.Add(New PointF(PX(X(s, i)), PY(Math.Min(y1, y2))))
            Next
            Dim farbe = SerienFarbe(s)
            n = oben.Count
            If n = 0 Then Return
            If n = 1 Then
                Using p As New Pen(farbe, 4)
                    g.DrawLine(p, oben(0), unten(0))
                End Using
                Return
            End If
            unten.Reverse()
            Dim flaeche = oben.Concat(unten).ToArray()
            Using b As New SolidBrush(Color.FromArgb(170, farbe))
                g.FillPolygon(b, flaeche)
            End Using
            Using p As New Pen(farbe)
                g.DrawPolygon(p, flaeche)
            End Using
        End Sub

        ''' <summary>The smallest distance between two X values (1 if there are not two).</summary>
        Private Shared Function MinAbstand(serien As List(Of Series)) As Double
            Dim xs = serien.SelectMany(Function(s) s.Points.Select(Function(p) p.Xwert)).Distinct().OrderBy(Function(v) v).ToList()
            Dim m As Double = Double.MaxValue
            For i As Integer = 1 To xs.Count - 1
                m = Math.Min(m, xs(i) - xs(i - 1))
            Next
            If m = Double.MaxValue OrElse m <= 0 Then
                If xs.Count > 0 AndAlso xs(0) > 1000 Then Return 1 / 24.0
                Return 1
            End If
            Return m
        End Function

        ''' <summary>Draws text turned by winkel degrees, placed by the anchor point.</summary>
        Private Sub TextZeichnen(text As String, schrift As Font, pinsel As Brush, punkt As PointF, winkel As Single, art As Anker)
            Dim groesse = g.MeasureString(text, schrift)
            Dim w As Single = groesse.Width, h As Single = groesse.Height
            Dim lage As PointF
            Select Case art
                Case Anker.Oben
                    lage = If(winkel = 0, New PointF(-w / 2, -h), If(winkel < 0, New PointF(0, -h / 2), New PointF(-w, -h / 2)))
                Case Anker.Unten
                    lage = If(winkel = 0, New PointF(-w / 2, 0), If(winkel < 0, New PointF(-w, -h / 2), New PointF(0, -h / 2)))
                Case Anker.Links
                    lage = New PointF(-w, -h / 2)
                Case Anker.Rechts
                    lage = New PointF(0, -h / 2)
                Case Else
                    lage = New PointF(-w / 2, -h / 2)
            End Select
            Dim zustand = g.Save()
            g.TranslateTransform(punkt.X, punkt.Y)
            If winkel <> 0 Then g.RotateTransform(winkel)
            Using fmt As New StringFormat()
                fmt.Alignment = If(art = Anker.Links, StringAlignment.Far, If(art = Anker.Rechts, StringAlignment.Near, StringAlignment.Center))
                g.DrawString(text, schrift, pinsel, New RectangleF(lage.X, lage.Y, w + 1, h + 1), fmt)
            End Using
            g.Restore(zustand)
        End Sub

#End Region

    End Class

End Namespace
