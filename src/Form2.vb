''' <summary>
''' Clicking Button1 shows the default Form1 instance, then has it run dt_set.
''' </summary>
Public Class Form2

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form1.Show()
        Form1.dt_set()
    End Sub
End Class
