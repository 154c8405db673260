' Plain stand-in for System.Windows.Forms.DataVisualization.Charting (the chart control), whose Mono
' build throws NotImplementedException and which no registry serves for net48: the enumerations the
' program's forms name.

Namespace System.Windows.Forms.DataVisualization.Charting

    ''' <summary>
    ''' Only the members the forms name exist here, numbered from zero; the library's enumeration
    ''' has many more and gives Column another value.
    ''' </summary>
    Public Enum SeriesChartType
        Column
        Line
        Spline
        Area
        Radar
    End Enum

    Public Enum ChartDashStyle
        NotSet
        Dash
        Solid
    End Enum

    Public Enum AxisEnabled
        Auto
        [True]
        [False]
    End Enum

    Public Enum AxisType
        Primary
        Secondary
    End Enum

    Public Enum ChartValueType
        Auto
        [Double]
        Int32
        [String]
    End Enum

    Public Enum IntervalAutoMode
        FixedCount
        VariableCount
    End Enum

    Public Enum ChartColorPalette
        None
        Pastel
    End Enum

    Public Enum LabelOutsidePlotAreaStyle
        [Partial]
        [Yes]
        [No]
    End Enum

    Public Enum LightStyle
        None
        Realistic
    End Enum

    Public Enum Docking
        Top
        Bottom
    End Enum

    Public Enum LegendStyle
        Table
        Column
    End Enum

    Public Enum LegendTableStyle
        Auto
        Tall
    End Enum

    Public Enum LegendItemOrder
        Auto
        ReversedSeriesOrder
    End Enum

    Public Enum ChartElementType
        [Nothing]
        PlottingArea
        DataPoint
    End Enum

End Namespace
