Public Class SignInTests
    Inherits FormTest

    <Fact>
    Public Sub WrongPasswordSaysSoAndRightOneClosesLogIn()
        OnUiThread(Sub()
                       Settings.password = "secret"
                       Dim lock = StartLockScreen()
                       lock.EnterToolStripMenuItem.PerformClick()
                       Assert.True(Pump(Function() Not lock.UP.Enabled))
                       Dim login = Forms.logIn
                       Assert.True(login.Visible)

                       login.lgtxt.TextBox1.Text = "wrong"
                       Raise(login.lgtxt.TextBox1, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                       Assert.Equal("", login.lgtxt.TextBox1.Text)
                       Assert.True(login.Label1.Visible)
                       Assert.Equal("Password incorrect. Try again", login.Label1.Text)

                       login.lgtxt.TextBox1.Text = "secret"
                       Raise(login.lgtxt.PictureBox1, "OnClick", EventArgs.Empty)
                       Assert.True(Pump(Function() login.IsDisposed))
                   End Sub)
    End Sub
End Class
