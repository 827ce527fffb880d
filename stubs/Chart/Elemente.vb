' Stand-in for System.Windows.Forms.DataVisualization.Charting (the chart control of .NET 4.8).
' Mono ships that namespace only as a skeleton whose collections throw NotImplementedException,
' so the program's forms could not even be created. This assembly (DataVisualization.Charting.Stub)
' declares the same namespace with only the types and members the program uses. This file holds
' the enumerations, the chart elements (areas, axes, series, points, legends, titles) and their
' named collections; Chart.vb holds the control, which draws them with GDI+.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing

Namespace System.Windows.Forms.DataVisualization.Charting

#Region "Enumerations"

    Public Enum SeriesChartType
        Point
        Line
        Column
        StackedColumn
        Pie
        Range
    End Enum

    Public Enum ChartDashStyle
        NotSet
        Solid
    End Enum

    Public Enum BorderSkinStyle
        None
        Raised
        Sunken
    End Enum

    Public Enum LegendStyle
        Table
        Column
    End Enum

    Public Enum Docking
        Top
        Right
        Bottom
    End Enum

    Public Enum ChartValueType
        Auto
        [Double]
        DateTime
        [String]
    End Enum

    Public Enum DateTimeIntervalType
        Auto
        Minutes
    End Enum

    Public Enum ChartColorPalette
        None
        BrightPastel
        Pastel
    End Enum

    Public Enum IntervalAutoMode
        FixedCount
        VariableCount
    End Enum

    Public Enum AxisType
        Primary
        Secondary
    End Enum

    Public Enum TextOrientation
        Auto
        Rotated270
    End Enum

    <Flags>
    Public Enum LabelAutoFitStyles
        None = 0
        IncreaseFont = 1
        DecreaseFont = 2
        WordWrap = 64
    End Enum

    <Flags>
    Public Enum LabelAlignmentStyles
        Top = 1
    End Enum

    Public Enum LabelOutsidePlotAreaStyle
        Yes
        No
    End Enum

#End Region

#Region "Base element and named collections"

    ''' <summary>Base of all parts of a chart: knows its parent, so a change repaints the chart.</summary>
    Public MustInherit Class ChartElement
        Friend Eltern As Object

        ''' <summary>The chart this element belongs to, or Nothing while it is not added yet.</summary>
        Friend Function Diagramm() As Chart
            Dim o As Object = Eltern
            While o IsNot Nothing
                If TypeOf o Is Chart Then Return DirectCast(o, Chart)
                If TypeOf o Is ChartElement Then
                    o = DirectCast(o, ChartElement).Eltern
                Else
                    Exit While
                End If
            End While
            Return Nothing
        End Function

        ''' <summary>Repaints the chart (if any) after a change.</summary>
        Friend Sub Geaendert()
            Dim c As Chart = Diagramm()
            If c IsNot Nothing Then c.Neuzeichnen()
        End Sub
    End Class

    Public MustInherit Class ChartNamedElement
        Inherits ChartElement
        Private _name As String = ""

        Public Property Name As String
            Get
                Return _name
            End Get
            Set(value As String)
                _name = If(value, "")
                Geaendert()
            End Set
        End Property

        Public Overrides Function ToString() As String
            Return _name
        End Function
    End Class

    ''' <summary>
    ''' A list of named chart elements: by position (Titles(0)) or by name (Series("IST")). As in the
    ''' real control, an element added without a name gets one (prefix and number), a second
    ''' element of the same name is refused, and an unknown name throws.
    ''' </summary>
    Public Class ChartNamedElementCollection(Of T As ChartNamedElement)
        Inherits Collection(Of T)
        Private ReadOnly _besitzer As Object
        Private ReadOnly _vorsilbe As String

        Friend Sub New(besitzer As Object, vorsilbe As String)
            _besitzer = besitzer
            _vorsilbe = vorsilbe
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As T
            Get
                Dim e As T = FindByName(name)
                If e Is Nothing Then
                    Throw New ArgumentException("Ein Diagrammelement mit dem Namen '" & name & "' wurde in der Auflistung nicht gefunden.")
                End If
                Return e
            End Get
        End Property

        ''' <summary>The element of that name, or Nothing.</summary>
        Friend Function FindByName(name As String) As T
            For Each e As T In Me
                If e.Name = name Then Return e
            Next
            Return Nothing
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            If item Is Nothing Then Throw New ArgumentNullException(NameOf(item))
            If item.Name = "" Then
                Dim n As Integer = 1
                While FindByName(_vorsilbe & n) IsNot Nothing
                    n += 1
                End While
                item.Name = _vorsilbe & n
            ElseIf FindByName(item.Name) IsNot Nothing Then
                Throw New ArgumentException("Ein Diagrammelement mit dem Namen '" & item.Name & "' ist bereits vorhanden.")
            End If
            item.Eltern = _besitzer
            MyBase.InsertItem(index, item)
            Neu()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As T)
            item.Eltern = _besitzer
            MyBase.SetItem(index, item)
            Neu()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            Neu()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Neu()
        End Sub

        Private Sub Neu()
            Dim c = TryCast(_besitzer, Chart)
            If c IsNot Nothing Then c.Neuzeichnen()
        End Sub
    End Class

    Public Class SeriesCollection
        Inherits ChartNamedElementCollection(Of Series)
        Friend Sub New(besitzer As Chart)
            MyBase.New(besitzer, "Series")
        End Sub
    End Class

    Public Class ChartAreaCollection
        Inherits ChartNamedElementCollection(Of ChartArea)
        Friend Sub New(besitzer As Chart)
            MyBase.New(besitzer, "ChartArea")
        End Sub
    End Class

    Public Class LegendCollection
        Inherits ChartNamedElementCollection(Of Legend)
        Friend Sub New(besitzer As Chart)
            MyBase.New(besitzer, "Legend")
        End Sub

        ''' <summary>Adds a new legend of that name and returns it.</summary>
        Public Overloads Function Add(name As String) As Legend
            Dim l As New Legend() With {.Name = name}
            Add(l)
            Return l
        End Function
    End Class

    Public Class TitleCollection
        Inherits ChartNamedElementCollection(Of Title)
        Friend Sub New(besitzer As Chart)
            MyBase.New(besitzer, "Title")
        End Sub

        ''' <summary>Adds a new, empty title of that name and returns it.</summary>
        Public Overloads Function Add(name As String) As Title
            Dim t As New Title() With {.Name = name}
            Add(t)
            Return t
        End Function
    End Class

#End Region

#Region "Border skin, title, legend"

    ''' <summary>The frame around the chart: a page colour outside and a rounded, shaded frame.</summary>
    Public Class BorderSkin
        Inherits ChartElement
        Public Property SkinStyle As BorderSkinStyle = BorderSkinStyle.None
        Public Property PageColor As Color = Color.White
        Public Property BorderColor As Color = Color.Black
        Public Property BackColor As Color = Color.Gray
        Public Property BackSecondaryColor As Color = Color.Empty
        Public Property BackImageTransparentColor As Color = Color.Empty
    End Class

    Public Class Title
        Inherits ChartNamedElement
        Private _text As String = ""
        Private _visible As Boolean = True

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = If(value, "")
                Geaendert()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Geaendert()
            End Set
        End Property

        Public Property Font As Font = New Font("Microsoft Sans Serif", 8.0!)
        Public Property Alignment As ContentAlignment = ContentAlignment.MiddleCenter
    End Class

    Public Class Legend
        Inherits ChartNamedElement
        Private _docking As Docking = Docking.Right

        Public Property Docking As Docking
            Get
                Return _docking
            End Get
            Set(value As Docking)
                _docking = value
                Geaendert()
            End Set
        End Property

        Public Property LegendStyle As LegendStyle = LegendStyle.Table
        Public Property Font As Font = New Font("Microsoft Sans Serif", 8.0!)
        Public Property IsTextAutoFit As Boolean = True
        Public Property Alignment As StringAlignment = StringAlignment.Center
    End Class

#End Region

#Region "Chart area and axes"

    ''' <summary>Position of a chart area in percent of the chart's size; Auto until one is set.</summary>
    Public Class ElementPosition
        Inherits ChartElement
        Private _x, _y, _w, _h As Single
        Friend Auto As Boolean = True

        Public Property X As Single
            Get
                Return _x
            End Get
            Set(value As Single)
                _x = value : Auto = False : Geaendert()
            End Set
        End Property

        Public Property Y As Single
            Get
                Return _y
            End Get
            Set(value As Single)
                _y = value : Auto = False : Geaendert()
            End Set
        End Property

        Public Property Width As Single
            Get
                Return _w
            End Get
            Set(value As Single)
                _w = value : Auto = False : Geaendert()
            End Set
        End Property

        Public Property Height As Single
            Get
                Return _h
            End Get
            Set(value As Single)
                _h = value : Auto = False : Geaendert()
            End Set
        End Property
    End Class

    ''' <summary>3D settings; Enable3D draws pies as a tilted disc, the rest is kept only.</summary>
    Public Class ChartArea3DStyle
        Inherits ChartElement
        Public Property Enable3D As Boolean
        Public Property Rotation As Integer = 30
        Public Property PointDepth As Integer = 100
        Public Property PointGapDepth As Integer = 100
    End Class

    Public Class ChartArea
        Inherits ChartNamedElement

        Public Sub New()
            AxisX = New Axis(Me, Achsenart.X)
            AxisY = New Axis(Me, Achsenart.Y)
            AxisY2 = New Axis(Me, Achsenart.Y2)
            Position = New ElementPosition() With {.Eltern = Me}
            Area3DStyle = New ChartArea3DStyle() With {.Eltern = Me}
        End Sub

        Public ReadOnly Property AxisX As Axis
        Public ReadOnly Property AxisY As Axis
        Public ReadOnly Property AxisY2 As Axis
        Public ReadOnly Property Position As ElementPosition
        Public ReadOnly Property Area3DStyle As ChartArea3DStyle
        Public Property BackColor As Color = Color.Empty
        Public Property BorderColor As Color = Color.Black
        Public Property BorderDashStyle As ChartDashStyle = ChartDashStyle.NotSet

        ''' <summary>Scales are worked out on every paint; this only repaints.</summary>
        Public Sub RecalculateAxesScale()
            Geaendert()
        End Sub
    End Class

    Friend Enum Achsenart
        X
        Y
        Y2
    End Enum

    Public Class LabelStyle
        Inherits ChartElement
        Public Property Format As String = ""
        Public Property Font As Font = New Font("Microsoft Sans Serif", 8.0!)
        Public Property Angle As Integer
    End Class

    ''' <summary>Grid lines; an Interval of 0 follows the axis labels.</summary>
    Public Class Grid
        Inherits ChartElement
        Public Property Enabled As Boolean = True
        Public Property Interval As Double
        Public Property IntervalType As DateTimeIntervalType = DateTimeIntervalType.Auto
    End Class

    Public Class TickMark
        Inherits ChartElement
        Public Property Enabled As Boolean = True
    End Class

    Public Class Axis
        Inherits ChartElement
        Friend ReadOnly Art As Achsenart
        Private _title As String = ""
        Private _minimum As Double = Double.NaN
        Private _maximum As Double = Double.NaN

        Friend Sub New(bereich As ChartArea, art As Achsenart)
            Eltern = bereich
            Me.Art = art
            LabelStyle = New LabelStyle() With {.Eltern = Me}
            MajorGrid = New Grid() With {.Eltern = Me}
            MinorGrid = New Grid() With {.Eltern = Me, .Enabled = False}
            MajorTickMark = New TickMark() With {.Eltern = Me}
        End Sub

        Public Property Title As String
            Get
                Return _title
            End Get
            Set(value As String)
                _title = If(value, "")
                Geaendert()
            End Set
        End Property

        ''' <summary>Lower end of the axis; NaN (the default) means automatic.</summary>
        Public Property Minimum As Double
            Get
                Return _minimum
            End Get
            Set(value As Double)
                _minimum = value
                Geaendert()
            End Set
        End Property

        ''' <summary>Upper end of the axis; NaN (the default) means automatic.</summary>
        Public Property Maximum As Double
            Get
                Return _maximum
            End Get
            Set(value As Double)
                _maximum = value
                Geaendert()
            End Set
        End Property

        Public Property TitleFont As Font = New Font("Microsoft Sans Serif", 8.0!)
        Public ReadOnly Property LabelStyle As LabelStyle
        ''' <summary>Distance between labels; 0 means automatic.</summary>
        Public Property Interval As Double
        Public Property IntervalType As DateTimeIntervalType = DateTimeIntervalType.Auto
        Public Property IntervalAutoMode As IntervalAutoMode = IntervalAutoMode.FixedCount
        Public ReadOnly Property MajorGrid As Grid
        Public ReadOnly Property MinorGrid As Grid
        Public ReadOnly Property MajorTickMark As TickMark
        Public Property IsLabelAutoFit As Boolean = True
        Public Property LabelAutoFitStyle As LabelAutoFitStyles = LabelAutoFitStyles.IncreaseFont Or LabelAutoFitStyles.DecreaseFont Or LabelAutoFitStyles.WordWrap
        Public Property TextOrientation As TextOrientation = TextOrientation.Auto
        Public Property IsStartedFromZero As Boolean = True
    End Class

#End Region

#Region "Series and data points"

    Public Class SmartLabelStyle
        Inherits ChartElement
        Public Property Enabled As Boolean = True
        Public Property MovingDirection As LabelAlignmentStyles = LabelAlignmentStyles.Top
        Public Property AllowOutsidePlotArea As LabelOutsidePlotAreaStyle = LabelOutsidePlotAreaStyle.Yes
    End Class

    Public Class Series
        Inherits ChartNamedElement
        Private _chartType As SeriesChartType = SeriesChartType.Column
        Private _color As Color = Color.Empty
        Private _enabled As Boolean = True
        Private _legendText As String = ""

        Public Sub New()
            Points = New DataPointCollection(Me)
            SmartLabelStyle = New SmartLabelStyle() With {.Eltern = Me}
        End Sub

        Public ReadOnly Property Points As DataPointCollection
        Public ReadOnly Property SmartLabelStyle As SmartLabelStyle
        ''' <summary>Name of the chart area; an unknown or empty name means the first area.</summary>
        Public Property ChartArea As String = ""
        ''' <summary>Name of the legend; an unknown or empty name means the first legend.</summary>
        Public Property Legend As String = ""

        Public Property ChartType As SeriesChartType
            Get
                Return _chartType
            End Get
            Set(value As SeriesChartType)
                _chartType = value
                Geaendert()
            End Set
        End Property

        ''' <summary>Colour of the series; Color.Empty takes the next colour of the chart's palette.</summary>
        Public Property Color As Color
            Get
                Return _color
            End Get
            Set(value As Color)
                _color = value
                Geaendert()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                Geaendert()
            End Set
        End Property

        ''' <summary>Text in the legend; empty shows the series name.</summary>
        Public Property LegendText As String
            Get
                Return _legendText
            End Get
            Set(value As String)
                _legendText = If(value, "")
                Geaendert()
            End Set
        End Property

        ''' <summary>Line width for lines, outline width for columns.</summary>
        Public Property BorderWidth As Integer = 1
        Public Property BorderDashStyle As ChartDashStyle = ChartDashStyle.Solid
        Public Property BorderColor As Color = Color.Empty
        Public Property XValueType As ChartValueType = ChartValueType.Auto
        Public Property YValueType As ChartValueType = ChartValueType.Auto
        Public Property IsValueShownAsLabel As Boolean
        Public Property Font As Font = New Font("Microsoft Sans Serif", 8.0!)
        Public Property ShadowColor As Color = Color.FromArgb(128, 0, 0, 0)
        ''' <summary>A palette other than None gives every point its own colour.</summary>
        Public Property Palette As ChartColorPalette = ChartColorPalette.None
        Public Property MarkerSize As Integer = 5
        ''' <summary>Number format for value labels, e.g. "0".</summary>
        Public Property LabelFormat As String = ""
        Public Property LabelAngle As Integer
        Public Property IsVisibleInLegend As Boolean = True
        Public Property YValuesPerPoint As Integer = 1
        Public Property YAxisType As AxisType = AxisType.Primary
    End Class

    ''' <summary>One data point: an X value (a date as OLE date, a number, or a category) and Y values.</summary>
    Public Class DataPoint
        Inherits ChartElement
        Private _color As Color = Color.Empty
        Private _label As String = ""

        Friend Sub New()
        End Sub

        ''' <summary>The X value: a DateTime as OLE automation date, a number, or 0 for a category.</summary>
        Public ReadOnly Property XValue As Double
            Get
                Return Xwert
            End Get
        End Property

        ''' <summary>The Y values (two for a Range series: lower and upper edge).</summary>
        Public ReadOnly Property YValues As Double()
            Get
                Return CType(Ywerte.Clone(), Double())
            End Get
        End Property

        ''' <summary>The category text given as X value (AddXY with a String).</summary>
        Public ReadOnly Property AxisLabel As String
            Get
                Return Kategorie
            End Get
        End Property

        ''' <summary>Colour of this point; for a line, of the segment that ends at it.</summary>
        Public Property Color As Color
            Get
                Return _color
            End Get
            Set(value As Color)
                _color = value
                Geaendert()
            End Set
        End Property

        ''' <summary>Text shown at the point.</summary>
        Public Property Label As String
            Get
                Return _label
            End Get
            Set(value As String)
                _label = If(value, "")
                Geaendert()
            End Set
        End Property

        Friend Xwert As Double
        Friend Ywerte As Double() = {0.0}
        Friend Kategorie As String = ""
        Friend IstKategorie As Boolean
        Friend IstDatum As Boolean
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)
        Private ReadOnly _serie As Series

        Friend Sub New(serie As Series)
            _serie = serie
        End Sub

        ''' <summary>
        ''' Adds a point and returns its index. X may be a DateTime, a number or a String (a
        ''' category, placed by position); the Y values are numbers (DBNull counts as 0).
        ''' </summary>
        Public Function AddXY(xValue As Object, ParamArray yValue As Object()) As Integer
            Dim p As New DataPoint()
            If TypeOf xValue Is DateTime Then
                p.Xwert = DirectCast(xValue, DateTime).ToOADate()
                p.IstDatum = True
            ElseIf TypeOf xValue Is String Then
                p.Kategorie = CStr(xValue)
                p.IstKategorie = True
            ElseIf xValue Is Nothing OrElse TypeOf xValue Is DBNull Then
                p.Xwert = 0
            Else
                p.Xwert = Convert.ToDouble(xValue, Globalization.CultureInfo.CurrentCulture)
            End If
            If yValue Is Nothing OrElse yValue.Length = 0 Then
                p.Ywerte = {0.0}
            Else
                p.Ywerte = New Double(yValue.Length - 1) {}
                For i As Integer = 0 To yValue.Length - 1
                    Dim v As Object = yValue(i)
                    p.Ywerte(i) = If(v Is Nothing OrElse TypeOf v Is DBNull, 0.0, Convert.ToDouble(v, Globalization.CultureInfo.CurrentCulture))
                Next
            End If
            Add(p)
            Return Count - 1
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As DataPoint)
            item.Eltern = _serie
            MyBase.InsertItem(index, item)
            _serie.Geaendert()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As DataPoint)
            item.Eltern = _serie
            MyBase.SetItem(index, item)
            _serie.Geaendert()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            _serie.Geaendert()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _serie.Geaendert()
        End Sub
    End Class

#End Region

End Namespace
