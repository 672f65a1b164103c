' Stand-in for ChartArea, Axis, Grid, TickMark and Cursor of
' System.Windows.Forms.DataVisualization.Charting (MS Chart control): the settings the chart
' forms give them; Chart.OnPaint draws the area with them.
Namespace System.Windows.Forms.DataVisualization.Charting

    ''' <summary>The plot area: background, border and the two axes.</summary>
    Public Class ChartArea
        Public Property Name As String = ""
        Public Property BackColor As Color = Color.White
        Public Property BackGradientStyle As GradientStyle
        Public Property BackImageWrapMode As ChartImageWrapMode
        Public Property BorderDashStyle As ChartDashStyle
        Public Property BorderColor As Color = Color.Black
        Public ReadOnly Property CursorX As New Cursor
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
    End Class

    Public Class Axis
        Public Property Title As String = ""
        Public Property TitleFont As Font
        Public Property TitleForeColor As Color = Color.Black
        Public Property IntervalAutoMode As IntervalAutoMode
        Public ReadOnly Property MajorGrid As New Grid With {.Enabled = True}
        Public ReadOnly Property MinorGrid As New Grid
        Public ReadOnly Property MajorTickMark As New TickMark With {.Enabled = True}
        Public ReadOnly Property MinorTickMark As New TickMark
    End Class

    Public Class Grid
        Public Property Enabled As Boolean
        Public Property Interval As Double
        Public Property LineColor As Color = Color.Black
    End Class

    Public Class TickMark
        Inherits Grid
    End Class

    ''' <summary>The area's selection cursor; only its line colour is set.</summary>
    Public Class Cursor
        Public Property LineColor As Color = Color.Red
    End Class

End Namespace
