''' <summary>
''' Fills a chart when the form loads with two series over the x values 1 to 5. The existing first
''' series is drawn as columns, and a second series is added and drawn as a thick line on its own
''' y-axis.
''' </summary>
Public Class frm7_11

    Private Sub frm7_11_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'グラフメニューの設定
        Chart1.Series(0).LegendText = "ページビュー"
        Chart1.Series(0).ChartType = DataVisualization.Charting.SeriesChartType.Column
        Chart1.Series(0).Points.AddXY(1, 5034)
        Chart1.Series(0).Points.AddXY(2, 4087)
        Chart1.Series(0).Points.AddXY(3, 6020)
        Chart1.Series(0).Points.AddXY(4, 5400)
        Chart1.Series(0).Points.AddXY(5, 6800)

        'ラインタイプのシリーズを作成する
        Chart1.Series.Add("ユニークユーザー数")
        ' Index 1 refers to the series just added only if the chart starts with a single series.
        Chart1.Series(1).ChartType = DataVisualization.Charting.SeriesChartType.Line
        Chart1.Series(1).Points.AddXY(1, 649)
        Chart1.Series(1).Points.AddXY(2, 572)
        Chart1.Series(1).Points.AddXY(3, 834)
        Chart1.Series(1).Points.AddXY(4, 732)
        Chart1.Series(1).Points.AddXY(5, 661)

        'Y2軸を使用する
        Chart1.Series(1).YAxisType = DataVisualization.Charting.AxisType.Secondary
        'ラインの幅を設定する
        Chart1.Series(1).BorderWidth = 5
    End Sub
End Class
