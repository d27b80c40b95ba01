Namespace TemperatureCross
    ''' <summary>
    ''' The window that PlotTemperatureCross fills: one chart and the two flow-arrangement pictures.
    ''' </summary>
    Public Class ChartForm
    End Class
End Namespace
