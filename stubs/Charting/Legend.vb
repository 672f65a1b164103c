' Stand-in for Legend and Title of System.Windows.Forms.DataVisualization.Charting (MS Chart
' control): the settings the chart forms give them; Chart.OnPaint draws them.
Namespace System.Windows.Forms.DataVisualization.Charting

    ''' <summary>Legend: the names of the series that name it, drawn above the chart area.</summary>
    Public Class Legend
        Public Property Name As String = ""
        Public Property Docking As Docking = Docking.Top
        Public Property Alignment As StringAlignment = StringAlignment.Near
        Public Property BackColor As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
        Public Property IsDockedInsideChartArea As Boolean = True
        Public Property MaximumAutoSize As Single = 50
        Public Property ShadowOffset As Integer
        Public Property ItemColumnSeparator As LegendSeparatorStyle
    End Class

    ''' <summary>Title: a text line on top of the chart.</summary>
    Public Class Title
        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property Font As Font
        Public Property ShadowColor As Color = Color.Empty
        Public Property ShadowOffset As Integer
    End Class

End Namespace
