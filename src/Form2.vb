Public Class Form2
    ''' <summary>
    ''' Shows the interval that Form1's polling timer uses now.
    ''' </summary>
    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        NumericUpDown1.Value = Form1.Timer1.Interval
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form1.Timer1.Interval = NumericUpDown1.Value
    End Sub
End Class
