''' <summary>
''' Appends readings from Form2's two numeric boxes as new points on two charts, and lets four
''' numeric boxes on this form set each chart's Y-axis bounds. Each call to dt_set adds exactly one
''' point to each chart.
''' </summary>
Public Class Form1

    Public Sub dt_set()
        ' X is the current point count plus one, so the first call plots at X=1 and the next at
        ' X=2, giving a running sample index.
        Chart1.Series(0).Points.AddXY(Chart1.Series(0).Points.Count + 1, Form2.NumericUpDown1.Value)
        Chart2.Series(0).Points.AddXY(Chart2.Series(0).Points.Count + 1, Form2.NumericUpDown2.Value)
    End Sub

    Private Sub NumericUpDown3_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown3.ValueChanged
        ' Boxes 3 and 4 bound Chart1's Y axis, while boxes 5 and 6 bound Chart2's.
        Chart1.ChartAreas(0).AxisY.Minimum = NumericUpDown3.Value

    End Sub

    Private Sub NumericUpDown4_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown4.ValueChanged
        ' Box starts at 100, the designer's Y maximum.
        Chart1.ChartAreas(0).AxisY.Maximum = NumericUpDown4.Value
    End Sub

    Private Sub NumericUpDown5_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown5.ValueChanged
        Chart2.ChartAreas(0).AxisY.Maximum = NumericUpDown5.Value
    End Sub

    Private Sub NumericUpDown6_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown6.ValueChanged
        Chart2.ChartAreas(0).AxisY.Minimum = NumericUpDown6.Value
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
