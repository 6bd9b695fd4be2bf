''' <summary>
''' First-run window: the password starts empty, and here a new user sets the one that unlocks the
''' lock screen.
''' </summary>
Public Class firstTimer

    Private Sub btn_save_Click(sender As Object, e As EventArgs) Handles btn_save.Click
        If txt_password.Text = Nothing Then
            lbl_succes_failure.Text = "Please fill all the data"
            lbl_succes_failure.ForeColor = Color.Red
            lbl_succes_failure.Visible = True
        Else
            My.Settings.password = loginText.Hash(txt_password.Text)
            My.Settings.Save()
            SuperWinLock.TopMostTimer.Start()
            Me.Close()
        End If
    End Sub
End Class
