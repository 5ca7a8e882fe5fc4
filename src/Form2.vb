Public Class Form2
    ''' <summary>
    ''' Each game over loads a new Form2, since Play again closes it; the label shows that run's time.
    ''' </summary>
    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Label1.Text = Form1.stopWatch.Elapsed.ToString
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        'the clock counts the new run from zero
        Form1.stopWatch.Restart()
        Form1.RestartGame()
        Me.Close()
    End Sub
End Class
