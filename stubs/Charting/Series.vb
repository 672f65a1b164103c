' Stand-in for Series, DataPointCollection and DataPoint of
' System.Windows.Forms.DataVisualization.Charting (MS Chart control): a series keeps its points,
' Chart.OnPaint draws it as a line.
Namespace System.Windows.Forms.DataVisualization.Charting

    Public Class Series
        Public Property Name As String = ""
        Public Property ChartArea As String = ""
        Public Property Legend As String = ""
        Public Property ChartType As SeriesChartType
        Public Property Color As Color = Color.Empty
        Public Property BorderWidth As Integer = 1
        Public Property MarkerBorderWidth As Integer = 1
        Public Property MarkerColor As Color = Color.Empty
        Public Property MarkerImageTransparentColor As Color = Color.Empty
        Public ReadOnly Property Points As DataPointCollection
        ''' <summary>The chart whose Series holds this one; it is repainted when the points change.</summary>
        Friend Property Chart As Chart

        Public Sub New()
            Points = New DataPointCollection(Me)
        End Sub
    End Class

    Public Class DataPointCollection
        Inherits ChartElementCollection(Of DataPoint)

        Friend Sub New(ByVal Serie As Series)
            MyBase.New(Function() Serie.Chart)
        End Sub

        ''' <summary>The forms pass the time as an "mm:ss" string: it becomes the point's axis
        ''' label, and the points are placed by their index.</summary>
        Public Sub AddXY(ByVal x As Object, ByVal y As Object)
            Add(New DataPoint With {.AxisLabel = CStr(x), .YValues = {CDbl(y)}})
        End Sub
    End Class

    Public Class DataPoint
        Public Property AxisLabel As String = ""
        Public Property YValues As Double()
    End Class

End Namespace
