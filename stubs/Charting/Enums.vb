' Stands in for System.Windows.Forms.DataVisualization.Charting (its enumerations): only the values
' SisCCoH uses, with the numbers the library gives them.

Public Enum SeriesChartType
    Spline = 4
End Enum

Public Enum ChartDashStyle
    DashDot = 2
    Solid = 5
End Enum

Public Enum ChartColorPalette
    None = 0
End Enum

Public Enum Docking
    Bottom = 2
End Enum
