' Stand-in for System.Windows.Forms.DataVisualization.Charting: areas, axes, legends, series and points.
' Mono's System.Windows.Forms.DataVisualization throws NotImplementedException on ChartAreas.Add and no
' package serves charting for .NET Framework 4.8; only the members the forms use are here.
Namespace System.Windows.Forms.DataVisualization.Charting

    ''' <summary>
    ''' The real SeriesChartType has many more members; here there are three, and any series that is
    ''' neither Pie nor Column is drawn as a line.
    ''' </summary>
    Public Enum SeriesChartType
        Line
        Column
        Pie
    End Enum

    Public Class Axis
        Public Property Minimum As Double = Double.NaN
        Public Property Title As String = ""
    End Class

    Public Class ChartArea
        Public Property Name As String = ""
        Public Property AxisX As New Axis
        Public Property AxisY As New Axis
    End Class

    Public Class Legend
        Public Property Name As String = ""
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double()
        Public Property AxisLabel As String = ""
        Public Property Color As Color = Color.Empty
    End Class

    Public Class Series
        Friend Owner As Chart
        Public Property Name As String = ""
        Public Property ChartArea As String = ""
        Public Property Legend As String = ""
        Public Property ChartType As SeriesChartType = SeriesChartType.Column
        Public Property IsVisibleInLegend As Boolean = True
        ''' <summary>
        ''' Stored but never read here, since each point keeps and draws one Y value, while the real
        ''' series sizes YValues by it.
        ''' </summary>
        Public Property YValuesPerPoint As Integer = 1
        Public ReadOnly Property Points As DataPointCollection

        Public Sub New()
            Points = New DataPointCollection(Me)
        End Sub
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        Private ReadOnly _series As Series

        Friend Sub New(series As Series)
            _series = series
        End Sub

        Public Function AddY(y As Double) As Integer
            Add(New DataPoint With {.YValues = {y}})
            Return Count - 1
        End Function

        ' A text x becomes the point's label (as the real chart does); a number becomes its XValue.
        Public Function AddXY(x As Object, y As Double) As Integer
            Dim bod As New DataPoint With {.YValues = {y}}
            If TypeOf x Is String Then bod.AxisLabel = x Else bod.XValue = CDbl(x)
            Add(bod)
            Return Count - 1
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As DataPoint)
            MyBase.InsertItem(index, item)
            If _series.Owner IsNot Nothing Then _series.Owner.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            If _series.Owner IsNot Nothing Then _series.Owner.Invalidate()
        End Sub
    End Class

    Public Class ChartAreaCollection
        Inherits Collection(Of ChartArea)
    End Class

    Public Class LegendCollection
        Inherits Collection(Of Legend)
    End Class

    Public Class SeriesCollection
        Inherits Collection(Of Series)

        Private ReadOnly _chart As Chart

        Friend Sub New(chart As Chart)
            _chart = chart
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Series)
            item.Owner = _chart
            MyBase.InsertItem(index, item)
            _chart.Invalidate()
        End Sub
    End Class

End Namespace
