''' <summary>
''' On load, builds one fixed list of five label and count pairs and sets that same list object as
''' the DataContext of five chart controls, so every chart shows identical data. A plain List raises
''' no change notifications, so editing it after assignment will not refresh the charts unless the
''' DataContext is set again.
''' </summary>
Public Class ChartWindow
    Private Sub ShowCharts()
        Dim myChartData As New List(Of KeyValuePair(Of String, Integer))
        myChartData.Add(New KeyValuePair(Of String, Integer)("Developer", 60))
        myChartData.Add(New KeyValuePair(Of String, Integer)("Misc", 20))
        myChartData.Add(New KeyValuePair(Of String, Integer)("Tester", 50))
        myChartData.Add(New KeyValuePair(Of String, Integer)("QA", 30))
        myChartData.Add(New KeyValuePair(Of String, Integer)("Project Manager", 40))

        columnChart.DataContext = myChartData
        pieChart.DataContext = myChartData
        areaChart.DataContext = myChartData
        barChart.DataContext = myChartData
        lineChart.DataContext = myChartData


    End Sub

    Private Sub ChartWindow_Loaded(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs) Handles Me.Loaded
        ShowCharts()
    End Sub
End Class
