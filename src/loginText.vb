Public Class loginText
    Public right_false As Integer = 0

    Public Sub passwordSubmit()
        If My.Settings.password = TextBox1.Text Then
            right_false = 1
        Else
            TextBox1.Text = Nothing
            logIn.wrong()
            close_frm.wrong()
        End If
    End Sub


    Private Sub PictureBox1_Click() Handles PictureBox1.Click
        passwordSubmit()
    End Sub
    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then passwordSubmit()
    End Sub

    Private Sub reveal_MouseDown(sender As Object, e As MouseEventArgs) Handles reveal.MouseDown
        TextBox1.PasswordChar = Nothing
    End Sub

    Private Sub reveal_MouseUp(sender As Object, e As MouseEventArgs) Handles reveal.MouseUp
        TextBox1.PasswordChar = "•"
    End Sub
End Class
