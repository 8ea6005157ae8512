''' <summary>
''' On load, makes the first chart series a pie and adds three slices, each labelled with its value
''' and given a legend entry.
''' </summary>
Public Class frm7_9

    Private Sub frm7_9_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Chart1.Series(0).ChartType = DataVisualization.Charting.SeriesChartType.Pie

        Dim i As Integer
        ' AddY returns the new point's index, reused below to label that slice.
        i = Chart1.Series(0).Points.AddY(8634)
        Chart1.Series(0).Points(i).Label = "8634"
        Chart1.Series(0).Points(i).LegendText = "日本"

        i = Chart1.Series(0).Points.AddY(2532)
        Chart1.Series(0).Points(i).Label = "2532"
        Chart1.Series(0).Points(i).LegendText = "アメリカ"

        i = Chart1.Series(0).Points.AddY(1532)
        Chart1.Series(0).Points(i).Label = "1532"
        Chart1.Series(0).Points(i).LegendText = "中国"

    End Sub


End Class
