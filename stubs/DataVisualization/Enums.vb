' Stand-in for the framework's charting library (System.Windows.Forms.DataVisualization), which
' Mono doesn't implement: the enumerations the program's charts use.

Namespace Global.System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        Line
        Spline
        Column
        StackedColumn
        Pie
        SplineArea
        Area
    End Enum

    Public Enum MarkerStyle
        None
        Circle
    End Enum

    Public Enum ChartDashStyle
        Solid
        Dash
    End Enum

    Public Enum ChartColorPalette
        ''' <summary>The chart's PaletteCustomColors, or the stand-in's own colours where it has none.</summary>
        None
    End Enum

    Public Enum ChartValueType
        Auto
        Int32
        Int64
        UInt32
    End Enum

    Public Enum Docking
        Top
        Right
        Bottom
        Left
    End Enum

    Public Enum AxisType
        Primary
        Secondary
    End Enum

End Namespace
