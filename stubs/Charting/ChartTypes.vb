' Stands in for the .NET charting control (System.Windows.Forms.DataVisualization.Charting); Mono's copy is an
' empty shell, so this stand-in keeps the chart's model and hands the drawing to ZedGraph.
' This file: the enums and the tooltip event arguments the program uses.
Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        Line
        Area
    End Enum

    Public Enum MarkerStyle
        None
        Triangle
        Cross
    End Enum

    Public Enum ChartValueType
        Auto
        [Double]
        DateTime
    End Enum

    Public Enum ChartDashStyle
        NotSet
        Solid
    End Enum

    Public Enum ChartColorPalette
        None
        Bright
    End Enum

    Public Enum ChartElementType
        DataPoint
    End Enum

    ''' <summary>What lies under the mouse: a data point of a series.</summary>
    Public Class HitTestResult
        Public ReadOnly Property ChartElementType As ChartElementType
        Public ReadOnly Property Series As Series
        Public ReadOnly Property PointIndex As Integer

        Friend Sub New(type As ChartElementType, series As Series, index As Integer)
            ChartElementType = type : Me.Series = series : PointIndex = index
        End Sub
    End Class

    ''' <summary>Arguments of Chart.GetToolTipText: the handler reads HitTestResult and sets Text.</summary>
    Public Class ToolTipEventArgs
        Inherits EventArgs
        Public ReadOnly Property HitTestResult As HitTestResult
        Public Property Text As String = ""

        Friend Sub New(result As HitTestResult)
            HitTestResult = result
        End Sub
    End Class

End Namespace
