' Stands in for the .NET charting control (System.Windows.Forms.DataVisualization.Charting); Mono's copy is an
' empty shell, so this stand-in keeps the chart's model and hands the drawing to ZedGraph.
' This file: chart areas, axes, cursors, legends, titles, series and their points. Every change marks the
' owning Chart for a redraw.
Namespace System.Windows.Forms.DataVisualization.Charting

    Public MustInherit Class ChartElement
        Friend Owner As Chart
        Public Property Name As String = ""

        Friend Sub Changed()
            If Owner IsNot Nothing Then Owner.MarkChanged()
        End Sub
    End Class

    ''' <summary>Chart.ChartAreas, Legends, Series and Titles: adding or removing an element redraws the chart.</summary>
    Public Class ElementCollection(Of T As ChartElement)
        Inherits Collection(Of T)
        Private ReadOnly _chart As Chart

        Friend Sub New(chart As Chart)
            _chart = chart
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            item.Owner = _chart : MyBase.InsertItem(index, item) : _chart.MarkChanged()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).Owner = Nothing : MyBase.RemoveItem(index) : _chart.MarkChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each el In Me : el.Owner = Nothing : Next
            MyBase.ClearItems() : _chart.MarkChanged()
        End Sub
    End Class

    Public Class ChartArea
        Inherits ChartElement
        Public ReadOnly Property AxisX As Axis
        Public ReadOnly Property AxisY As Axis
        Public ReadOnly Property CursorX As New Cursor()
        Public ReadOnly Property CursorY As New Cursor()

        Public Sub New()
            AxisX = New Axis(Me) : AxisY = New Axis(Me)
        End Sub
    End Class

    Public Class Axis
        Private ReadOnly _area As ChartArea
        Private _title As String = ""
        Private _titleFont As Font

        Friend Sub New(area As ChartArea)
            _area = area
        End Sub

        Public Property Title As String
            Get
                Return _title
            End Get
            Set(value As String)
                _title = value
                _area.Changed()
            End Set
        End Property

        Public Property TitleFont As Font
            Get
                Return _titleFont
            End Get
            Set(value As Font)
                _titleFont = value
                _area.Changed()
            End Set
        End Property
    End Class

    ''' <summary>A chart area's cursor; IsUserSelectionEnabled lets the user zoom along that axis by dragging.</summary>
    Public Class Cursor
        Public Property Interval As Double = 1
        Public Property IsUserEnabled As Boolean
        Public Property IsUserSelectionEnabled As Boolean
    End Class

    Public Class Legend
        Inherits ChartElement
        Private _title As String = ""

        Public Property Title As String
            Get
                Return _title
            End Get
            Set(value As String)
                _title = value
                Changed()
            End Set
        End Property
    End Class

    Public Class Title
        Inherits ChartElement
        Private _text As String = ""
        Private _font As Font

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                Changed()
            End Set
        End Property

        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(value As Font)
                _font = value
                Changed()
            End Set
        End Property
    End Class

    Public Class Series
        Inherits ChartElement
        Private _chartType As SeriesChartType = SeriesChartType.Line
        Private _color As Color = Color.Empty
        Private _legendText As String = ""
        Private _markerStyle As MarkerStyle = MarkerStyle.None
        Private _enabled As Boolean = True
        ''' <summary>True once a point got a DateTime X value: the X axis then shows dates.</summary>
        Friend XIsDate As Boolean

        Public Property ChartArea As String = ""
        Public Property Legend As String = ""
        Public Property XValueMember As String = ""
        Public Property XValueType As ChartValueType
        Public Property YValueMembers As String = ""
        Public Property YValueType As ChartValueType
        Public ReadOnly Property Points As DataPointCollection

        Public Sub New()
            Points = New DataPointCollection(Me)
        End Sub

        Public Property ChartType As SeriesChartType
            Get
                Return _chartType
            End Get
            Set(value As SeriesChartType)
                _chartType = value
                Changed()
            End Set
        End Property

        Public Property Color As Color
            Get
                Return _color
            End Get
            Set(value As Color)
                _color = value
                Changed()
            End Set
        End Property

        Public Property LegendText As String
            Get
                Return _legendText
            End Get
            Set(value As String)
                _legendText = value
                Changed()
            End Set
        End Property

        Public Property MarkerStyle As MarkerStyle
            Get
                Return _markerStyle
            End Get
            Set(value As MarkerStyle)
                _markerStyle = value
                Changed()
            End Set
        End Property

        ''' <summary>A disabled series is neither drawn nor listed in the legend.</summary>
        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                Changed()
            End Set
        End Property

        ''' <summary>The text the legend shows: LegendText, or the name when none is set.</summary>
        Friend ReadOnly Property Label As String
            Get
                Return If(_legendText = "", Name, _legendText)
            End Get
        End Property
    End Class

    Public Class DataPoint
        Private ReadOnly _series As Series
        Public ReadOnly Property XValue As Double
        Public ReadOnly Property YValues As Double()

        Friend Sub New(series As Series, x As Double, y As Double)
            _series = series : XValue = x : YValues = {y}
        End Sub

        ''' <summary>The legend text of the point's series (its name when it has none).</summary>
        Public ReadOnly Property LegendText As String
            Get
                Return _series.Label
            End Get
        End Property
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)
        Private ReadOnly _series As Series

        Friend Sub New(series As Series)
            _series = series
        End Sub

        ''' <summary>Adds a point; a DateTime X is stored as an OLE Automation date and turns the X axis into a date axis.</summary>
        Public Function AddXY(xValue As Object, yValue As Object) As Integer
            If TypeOf xValue Is Date Then _series.XIsDate = True : xValue = CDate(xValue).ToOADate()
            Add(New DataPoint(_series, CDbl(xValue), CDbl(yValue)))
            Return Count - 1
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As DataPoint)
            MyBase.InsertItem(index, item) : _series.Changed()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems() : _series.Changed()
        End Sub
    End Class

End Namespace
