' Stand-in for System.Windows.Forms.DataVisualization, written for this suite because Mono's copy
' throws NotImplementedException. The enumerations that 004 and 005 name.

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        Point
        FastLine
        Line
        Spline
        Column
    End Enum

    Public Enum ChartDashStyle
        NotSet
        Dash
        DashDotDot
        Dot
        Solid
    End Enum

    Public Enum AxisType
        Primary
        Secondary
    End Enum

    Public Enum AxisEnabled
        Auto
        [True]
        [False]
    End Enum

    Public Enum MarkerStyle
        None
        Square
        Circle
        Triangle
    End Enum

    Public Enum ChartValueType
        Auto
        [Double]
        Time
    End Enum

    Public Enum TickMarkStyle
        None
        OutsideArea
        InsideArea
    End Enum

    Public Enum ChartElementType
        [Nothing]
        DataPoint
        PlottingArea
    End Enum

    Public Enum GradientStyle
        None
        DiagonalLeft
    End Enum

    Public Enum LegendImageStyle
        Rectangle
    End Enum

    Public Enum LegendCellType
        Text
        SeriesSymbol
    End Enum

End Namespace
