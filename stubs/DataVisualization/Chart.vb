' Stand-in for the .NET Framework's chart control (System.Windows.Forms.DataVisualization),
' which Mono does not implement. It holds only the members that galtatra calls and draws
' each series as a line over its chart area, scaled to that area's axes.

Namespace System.Windows.Forms.DataVisualization.Charting

    ''' <summary>
    ''' Every chart area is drawn into the same rectangle, framed, with its Y bounds as labels, and
    ''' only series whose ChartArea equals that area's name are plotted, always as a line with
    ''' square markers whatever the ChartType; the real control lays out each area on its own, draws
    ''' the legend and supports many more chart types.
    ''' </summary>
    Public Enum SeriesChartType
        Line
    End Enum

    Public Class Axis
        ''' <summary>
        ''' Both bounds default to 0 here, whereas the real Axis uses NaN to mean automatic scaling,
        ''' so an axis whose bounds are never set draws no series in this stub.
        ''' </summary>
        Public Property Minimum As Double
        Public Property Maximum As Double
    End Class

    Public Class ChartArea
        Public Property Name As String
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
    End Class

    Public Class Legend
        Public Property Name As String
    End Class

    Public Class DataPoint
        Public Sub New(xValue As Double, yValue As Double)
            Me.XValue = xValue
            YValues = New Double() {yValue}
        End Sub

        Public Property XValue As Double
        Public Property YValues As Double()
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        Public Sub AddXY(xValue As Double, yValue As Double)
            Add(New DataPoint(xValue, yValue))
        End Sub
    End Class

    Public Class Series
        Public Property Name As String
        Public Property ChartArea As String
        Public Property Legend As String
        Public Property ChartType As SeriesChartType
        Public Property IsVisibleInLegend As Boolean = True
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public ReadOnly Property ChartAreas As New Collection(Of ChartArea)
        Public ReadOnly Property Legends As New Collection(Of Legend)
        Public ReadOnly Property Series As New Collection(Of Series)

        ' Points and axis bounds change without telling the chart: repaint now and then.
        Private WithEvents RepaintTimer As New Timer With {.Interval = 200, .Enabled = True}
        Private Shared ReadOnly RightAligned As New StringFormat With {.Alignment = StringAlignment.Far}

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            BackColor = Color.White
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Private Sub RepaintTimer_Tick(sender As Object, e As EventArgs) Handles RepaintTimer.Tick
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim plot As New Rectangle(70, 10, Width - 80, Height - 30)
            For Each area In ChartAreas
                e.Graphics.DrawRectangle(Pens.Black, plot)
                e.Graphics.DrawString(area.AxisY.Maximum.ToString(), Font, Brushes.Black, plot.Left - 2, plot.Top, RightAligned)
                e.Graphics.DrawString(area.AxisY.Minimum.ToString(), Font, Brushes.Black, plot.Left - 2, plot.Bottom - Font.Height, RightAligned)
                Dim xSpan = area.AxisX.Maximum - area.AxisX.Minimum, ySpan = area.AxisY.Maximum - area.AxisY.Minimum
                If xSpan <= 0 OrElse ySpan <= 0 Then Continue For
                e.Graphics.SetClip(plot)
                For Each s In Series.Where(Function(one) one.ChartArea = area.Name)
                    Dim pts = s.Points.Select(Function(p) New PointF(
                        CSng(plot.Left + (p.XValue - area.AxisX.Minimum) / xSpan * plot.Width),
                        CSng(plot.Bottom - (p.YValues(0) - area.AxisY.Minimum) / ySpan * plot.Height))).ToArray()
                    If pts.Length > 1 Then e.Graphics.DrawLines(Pens.RoyalBlue, pts)
                    For Each pt In pts
                        e.Graphics.FillRectangle(Brushes.RoyalBlue, pt.X - 2, pt.Y - 2, 4, 4)
                    Next
                Next
                e.Graphics.ResetClip()
            Next
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then RepaintTimer.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class
End Namespace
