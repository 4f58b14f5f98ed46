''' <summary>
''' Drives the app's forms through their controls and reads chart points and axis bounds back. The
''' first test enters two readings on Form2 and checks both of Form1's charts. It uses the shared
''' My.Forms default instances, which Form2's click also uses, so one Form1 collects both readings.
''' The second test builds its own Form1 and changes its range boxes.
''' </summary>
Public Class FormTests

    <Fact>
    Public Sub RecordedReadingsLandOnBothCharts()
        Dim forms = Global.galtatra.My.MyProject.Forms
        forms.Form2.Show()
        forms.Form2.NumericUpDown1.Value = 42
        forms.Form2.NumericUpDown2.Value = 7
        forms.Form2.Button1.PerformClick()
        forms.Form2.NumericUpDown1.Value = 55
        forms.Form2.NumericUpDown2.Value = 3
        forms.Form2.Button1.PerformClick()

        Assert.True(forms.Form1.Visible)
        Dim frequency = forms.Form1.Chart1.Series(0).Points, level = forms.Form1.Chart2.Series(0).Points
        ' Both charts already hold a point at X 1 with Y 10, so two clicks make three points with
        ' X values 1, 2 and 3 in order.
        Assert.Equal({1.0, 2.0, 3.0}, frequency.Select(Function(p) p.XValue))
        Assert.Equal({10.0, 42.0, 55.0}, frequency.Select(Function(p) p.YValues(0)))
        Assert.Equal({1.0, 2.0, 3.0}, level.Select(Function(p) p.XValue))
        Assert.Equal({10.0, 7.0, 3.0}, level.Select(Function(p) p.YValues(0)))
        forms.Form2.Close()
    End Sub

    <Fact>
    Public Sub EachRangeBoxMovesItsOwnChartOnly()
        Using charts As New Global.galtatra.Form1
            Dim frequencyY = charts.Chart1.ChartAreas(0).AxisY, levelY = charts.Chart2.ChartAreas(0).AxisY
            charts.NumericUpDown3.Value = 20
            charts.NumericUpDown4.Value = 80
            ' Boxes 3 and 4 move only the frequency axis, and the level axis keeps its starting
            ' range of 0 to 100.
            Assert.Equal({20.0, 80.0, 0.0, 100.0}, {frequencyY.Minimum, frequencyY.Maximum, levelY.Minimum, levelY.Maximum})
            ' Box 6 sets the level minimum and box 5 its maximum, the reverse of the order used
            ' for the frequency boxes.
            charts.NumericUpDown6.Value = 10
            charts.NumericUpDown5.Value = 50
            Assert.Equal({20.0, 80.0, 10.0, 50.0}, {frequencyY.Minimum, frequencyY.Maximum, levelY.Minimum, levelY.Maximum})
        End Using
    End Sub
End Class
