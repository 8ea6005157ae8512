''' <summary>
''' Sets the chart's first series to a labelled line on load and plots five fixed data points.
''' </summary>
Public Class frm7_8

    Private Sub frm7_8_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        'LegendTextの設定
        Chart1.Series(0).LegendText = "ページビュー"
        'ChartTypeにLineを設定
        Chart1.Series(0).ChartType = DataVisualization.Charting.SeriesChartType.Line
        'データポイントを追加
        Chart1.Series(0).Points.AddXY(1, 5034)
        Chart1.Series(0).Points.AddXY(2, 4087)
        Chart1.Series(0).Points.AddXY(3, 6020)
        Chart1.Series(0).Points.AddXY(4, 5400)
        Chart1.Series(0).Points.AddXY(5, 6800)
    End Sub
End Class
