' Stand-in for the WPF Toolkit's charting assembly (System.Windows.Controls.DataVisualization.Toolkit),
' which no registry here serves. Charts are not drawn: a chart lists its series, and each series
' lists the points bound to its ItemsSource. The series are the chart's items, so they inherit the
' DataContext that ChartWindow sets on the chart.

Public Class Chart
    Inherits ItemsControl

    Public Property Title As Object
End Class

Public MustInherit Class DataPointSeries
    Inherits ItemsControl

    Public Property DependentValuePath As String
    Public Property IndependentValuePath As String
End Class

Public Class ColumnSeries
    Inherits DataPointSeries
End Class

Public Class PieSeries
    Inherits DataPointSeries
End Class

Public Class AreaSeries
    Inherits DataPointSeries
End Class

Public Class BarSeries
    Inherits DataPointSeries
End Class

Public Class LineSeries
    Inherits DataPointSeries
End Class
