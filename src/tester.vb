''' <summary>
''' Form that sizes Panel1 to half the primary screen's width minus 83 pixels (1920 gives 877) on
''' load, and closes when PictureBox1 is clicked.
''' </summary>
Public Class tester

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Me.Close()
    End Sub

    Private Sub tester_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Panel1.Width = My.Computer.Screen.Bounds.Width / 2 - 83
    End Sub
End Class
