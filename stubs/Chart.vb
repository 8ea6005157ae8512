' Stand-in for System.Windows.Forms.DataVisualization.Charting (Mono's Chart throws in BeginInit).
' It is no chart renderer: it keeps what the forms put in and paints it as plain text, the titles
' and then each series with its chart type and its points.
Namespace Global.System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        Column
        Line
        Pie
        Radar
    End Enum

    Public Enum AxisType
        Primary
        Secondary
    End Enum

    ''' <summary>
    ''' Only Name is kept here, while the library's ChartArea also carries axes and position
    ''' settings, none of which this stub has.
    ''' </summary>
    Public Class ChartArea
        Public Property Name As String
    End Class

    Public Class Legend
        Public Property Name As String
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double()
        Public Property AxisLabel As String
        Public Property Label As String
        Public Property LegendText As String

        Public Sub New(xValue As Double, yValue As Double)
            Me.XValue = xValue
            YValues = New Double() {yValue}
        End Sub
    End Class

    Public Class DataPointCollection
        Inherits List(Of DataPoint)

        ''' <summary>A point without an X value, as a chart plots it by its index.</summary>
        Public Function AddY(yValue As Double) As Integer
            Return AddXY(0, yValue)
        End Function

        Public Function AddXY(xValue As Double, yValue As Double) As Integer
            Add(New DataPoint(xValue, yValue))
            Return Count - 1
        End Function
    End Class

    Public Class Series
        Public Property Name As String
        Public Property ChartArea As String
        Public Property Legend As String
        Public Property LegendText As String
        Public Property ChartType As SeriesChartType = SeriesChartType.Column
        Public Property IsVisibleInLegend As Boolean = True
        Public Property YAxisType As AxisType = AxisType.Primary
        Public Property BorderWidth As Integer = 1
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    Public Class SeriesCollection
        Inherits List(Of Series)

        Public Overloads Function Add(name As String) As Series
            Dim series As New Series With {.Name = name}
            Add(series)
            Return series
        End Function
    End Class

    Public Class Chart
        Inherits Control
        Implements Global.System.ComponentModel.ISupportInitialize

        Public ReadOnly Property ChartAreas As New List(Of ChartArea)
        Public ReadOnly Property Legends As New List(Of Legend)
        Public ReadOnly Property Series As New SeriesCollection
        ''' <summary>
        ''' Titles are plain strings in this stub, whereas the library's Chart.Titles is a
        ''' collection of Title objects, each with its own Text.
        ''' </summary>
        Public ReadOnly Property Titles As New List(Of String)

        Public Sub BeginInit() Implements Global.System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements Global.System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim lines As New List(Of String)(Titles)
            For Each s As Series In Series
                lines.Add(String.Format("{0} ({1}, {2}) {3}", s.Name, s.ChartType, s.YAxisType, s.LegendText))
                For Each p As DataPoint In s.Points
                    lines.Add(String.Format("  X={0} Y={1} {2} {3} {4}", p.XValue, p.YValues(0), p.AxisLabel, p.Label, p.LegendText))
                Next
            Next
            TextRenderer.DrawText(e.Graphics, String.Join(Environment.NewLine, lines), Font, ClientRectangle, ForeColor, TextFormatFlags.WordBreak)
        End Sub
    End Class
End Namespace
