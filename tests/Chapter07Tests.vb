Imports System.Windows.Forms.DataVisualization.Charting
Imports 第7章

''' <summary>
''' Every test but the first goes through Exercise or ChartOf. Each one builds a fresh frmMain
''' launcher, clicks one button and runs its checks while the modal exercise window is open. A
''' failed assert is rethrown only after that window has been closed.
''' </summary>
Public Class Chapter07Tests

    <Fact>
    Sub EachLauncherButtonOpensItsExerciseModally()
        ' Twelve buttons are checked, btn7_1 to btn7_12, and each must open the frm7_n with the
        ' same number; the count must match the launcher's buttons.
        EachButtonOpensItsExercise(New frmMain, "7", 12)
    End Sub

    <Fact>
    Sub PictureShowsTheFlowerAndEachRadioButtonSetsItsSizeMode()
        Exercise(New frmMain, "btn7_1",
            Sub(form)
                Dim picture = Find(Of PictureBox)(form, "PictureBox1")
                ' The loaded image must be exactly 32 by 24 pixels, so a different picture file
                ' makes this test fail.
                Assert.Equal(New Drawing.Size(32, 24), picture.Image.Size)
                ' Each radio button name is "rdo" plus the enum member's name, for example
                ' rdoStretchImage, so a renamed button breaks the Find; checking each one must set
                ' the picture's SizeMode at once.
                For Each mode In {PictureBoxSizeMode.Zoom, PictureBoxSizeMode.StretchImage, PictureBoxSizeMode.AutoSize, PictureBoxSizeMode.CenterImage, PictureBoxSizeMode.Normal}
                    Find(Of RadioButton)(form, "rdo" & mode.ToString()).Checked = True
                    Assert.Equal(mode, picture.SizeMode)
                Next
            End Sub)
    End Sub

    <Fact>
    Sub ZoomedPictureIsClearedByItsButton()
        Exercise(New frmMain, "btn7_5",
            Sub(form)
                Dim picture = Find(Of PictureBox)(form, "PictureBox1")
                ' Zoom is the mode the form starts in, and an image must already be loaded before
                ' the clear button is tried.
                Assert.Equal(PictureBoxSizeMode.Zoom, picture.SizeMode)
                Assert.NotNull(picture.Image)
                Click(form, "btnImageClear")
                Assert.Null(picture.Image)
            End Sub)
    End Sub

    <Fact>
    Sub ListShowsTheLanguagesWithTheirImagesAndDetails()
        Exercise(New frmMain, "btn7_6",
            Sub(form)
                Dim list = Find(Of ListView)(form, "ListView1")
                ' Each item is written as Text:first subitem:ImageIndex, so "C#:しーしゃーぷ:1" means
                ' the second item uses image 1; the items and their image indexes must come in
                ' this order.
                Assert.Equal({"VB:ぶいびー:0", "C#:しーしゃーぷ:1", "F#:えふしゃーぷ:2"},
                             list.Items.Cast(Of ListViewItem).Select(Function(i) i.Text & ":" & i.SubItems(1).Text & ":" & i.ImageIndex))
                Assert.Equal(3, list.SmallImageList.Images.Count)
                Assert.Equal(3, list.LargeImageList.Images.Count)
                ' Both lists hold three images, and the large list's images must be wider than the
                ' small list's, or the two views would look alike.
                Assert.True(list.LargeImageList.ImageSize.Width > list.SmallImageList.ImageSize.Width)
                Find(Of RadioButton)(form, "rdoDetails").Checked = True
                Assert.Equal(View.Details, list.View)
                ' The columns are checked only after switching to Details, the one view that shows
                ' them: the name header first, then the reading.
                Assert.Equal({"名称", "読み"}, list.Columns.Cast(Of ColumnHeader).Select(Function(c) c.Text))
                Find(Of RadioButton)(form, "rdoLargeIcon").Checked = True
                Assert.Equal(View.LargeIcon, list.View)
            End Sub)
    End Sub

    ''' <summary>Each point as X:Y:axis label:label:legend text.</summary>
    Private Shared Function Points(series As Series) As String()
        ' String.Join writes a Nothing label or legend as an empty field, so a point with X 1, Y
        ' 5034 and axis label 1月 becomes "1:5034:1月::".
        Return series.Points.Select(Function(p) String.Join(":", p.XValue, p.YValues(0), p.AxisLabel, p.Label, p.LegendText)).ToArray()
    End Function

    Private Shared Sub ChartOf(buttonName As String, look As Action(Of Chart))
        ' The exercise must contain exactly one control named Chart1, because Find uses Single and
        ' throws otherwise.
        Exercise(New frmMain, buttonName, Sub(form) look(Find(Of Chart)(form, "Chart1")))
    End Sub

    <Fact>
    Sub MonthlyColumnsFromTheDesigner()
        ChartOf("btn7_7",
            Sub(chart)
                ' Series.Single requires exactly one series. The fourth axis label is compared
                ' exactly, so its leading ideographic space must stay.
                Assert.Equal({"1:5034:1月::", "2:4087:2月::", "3:6020:3月::", "4:5400:　4月::", "5:6800:5月::"}, Points(chart.Series.Single()))
                Assert.Equal(SeriesChartType.Column, chart.Series(0).ChartType)
            End Sub)
    End Sub

    <Fact>
    Sub PageViewLine()
        ChartOf("btn7_8",
            Sub(chart)
                Assert.Equal(SeriesChartType.Line, chart.Series(0).ChartType)
                Assert.Equal("ページビュー", chart.Series(0).LegendText)
                ' The points carry X values 1 to 5 and no labels or legend text, so all three
                ' trailing fields are empty.
                Assert.Equal({"1:5034:::", "2:4087:::", "3:6020:::", "4:5400:::", "5:6800:::"}, Points(chart.Series(0)))
            End Sub)
    End Sub

    <Fact>
    Sub CountryPie()
        ChartOf("btn7_9",
            Sub(chart)
                Assert.Equal(SeriesChartType.Pie, chart.Series(0).ChartType)
                ' X is 0 in each pie point, as AddY gives. The label repeats the Y value, for
                ' example 8634, and the legend text names the country.
                Assert.Equal({"0:8634::8634:日本", "0:2532::2532:アメリカ", "0:1532::1532:中国"}, Points(chart.Series(0)))
            End Sub)
    End Sub

    <Fact>
    Sub SubjectRadar()
        ChartOf("btn7_10",
            Sub(chart)
                Assert.Equal("各教科の平均点", chart.Titles.Single())
                Assert.Equal(SeriesChartType.Radar, chart.Series(0).ChartType)
                ' The radar series is hidden from the legend. Each subject name is the point's
                ' Label rather than its axis label, and every X is 0.
                Assert.False(chart.Series(0).IsVisibleInLegend)
                Assert.Equal({"0:65::国語:", "0:72::算数:", "0:79::理科:", "0:89::社会:", "0:90::体育:"}, Points(chart.Series(0)))
            End Sub)
    End Sub

    <Fact>
    Sub ColumnsWithAUserLineOnTheSecondaryAxis()
        ChartOf("btn7_11",
            Sub(chart)
                Assert.Equal(SeriesChartType.Column, chart.Series(0).ChartType)
                Dim users = chart.Series(1)
                Assert.Equal("ユニークユーザー数", users.Name)
                Assert.Equal(SeriesChartType.Line, users.ChartType)
                ' The second series draws its line against the secondary Y axis, with a border
                ' width of 5, so the user counts (649 to 834) are scaled apart from the columns.
                Assert.Equal(AxisType.Secondary, users.YAxisType)
                Assert.Equal(5, users.BorderWidth)
                Assert.Equal({"1:649:::", "2:572:::", "3:834:::", "4:732:::", "5:661:::"}, Points(users))
            End Sub)
    End Sub
End Class
