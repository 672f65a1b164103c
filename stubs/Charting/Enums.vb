' Stand-in for the enums of System.Windows.Forms.DataVisualization.Charting (MS Chart control),
' with only the members the program's chart forms set.
Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        Line
    End Enum

    Public Enum IntervalAutoMode
        VariableCount
    End Enum

    Public Enum GradientStyle
        HorizontalCenter
    End Enum

    Public Enum ChartColorPalette
        None
    End Enum

    Public Enum ChartDashStyle
        Solid
    End Enum

    Public Enum Docking
        Top
    End Enum

    Public Enum ChartImageWrapMode
        Scaled
    End Enum

    Public Enum LegendSeparatorStyle
        DoubleLine
    End Enum

End Namespace
