''' <summary>
''' Builds a radar chart of five average scores when the form loads. It gives the chart a title and
''' hides its only series from the legend.
''' </summary>
Public Class frm7_10

    Private Sub frm7_10_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Chart1.Titles.Add("各教科の平均点")
        Chart1.Series(0).IsVisibleInLegend = False
        Chart1.Series(0).ChartType = DataVisualization.Charting.SeriesChartType.Radar
        '系列にデータを追加
        Dim i As Integer = Chart1.Series(0).Points.AddY(65)
        Chart1.Series(0).Points(i).Label = "国語"
        i = Chart1.Series(0).Points.AddY(72)
        Chart1.Series(0).Points(i).Label = "算数"
        i = Chart1.Series(0).Points.AddY(79)
        Chart1.Series(0).Points(i).Label = "理科"
        i = Chart1.Series(0).Points.AddY(89)
        Chart1.Series(0).Points(i).Label = "社会"
        i = Chart1.Series(0).Points.AddY(90)
        Chart1.Series(0).Points(i).Label = "体育"
    End Sub
End Class
