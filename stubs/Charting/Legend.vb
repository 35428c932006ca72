' Stands in for System.Windows.Forms.DataVisualization.Charting (Legend and the chart's collection of
' legends): only the members SisCCoH uses. A legend is drawn under the plot (Docking.Bottom).

Public Class Legend
    Public Property Name As String = ""
    Public Property Docking As Docking = Docking.Bottom
    Public Property Font As Font
    Public Property IsTextAutoFit As Boolean = True
End Class

Public Class LegendCollection
    Friend ReadOnly Items As New List(Of Legend)

    Public Sub Add(ByVal legend As Legend)
        Items.Add(legend)
    End Sub
End Class
