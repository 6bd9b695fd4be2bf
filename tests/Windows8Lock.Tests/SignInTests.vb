''' <summary>
''' Checks the sign-in window, reached from the lock screen with Ctrl+Space. A wrong password clears
''' the box and shows a message; the right one closes the window. Holding the reveal picture shows
''' the typed characters. The window shows the user name and the account picture, or the built-in
''' one. Its back arrow returns the lock screen to the top at full opacity, with the keep-on-top
''' timer running.
''' </summary>
Public Class SignInTests
    Inherits FormTest

    <Fact>
    Public Sub WrongPasswordSaysSoAndRightOneClosesLogIn()
        OnUiThread(Sub()
                       Settings.password = "secret"
                       Dim lock = StartLockScreen()
                       PressKeys(lock, Keys.Control Or Keys.Space)
                       Assert.True(Pump(Function() Not lock.UP.Enabled))
                       Dim login = Forms.logIn
                       Assert.True(login.Visible)
                       login.lgtxt.TextBox1.Focus()
                       ' Pumping for half a second lets the focus settle; Pump's result is
                       ' ignored, since done never turns true.
                       Pump(Function() False, 0.5)
                       Assert.True(login.lgtxt.TextBox1.Focused)

                       login.lgtxt.TextBox1.Text = "wrong"
                       Raise(login.lgtxt.TextBox1, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                       Assert.Equal("", login.lgtxt.TextBox1.Text)
                       Assert.True(login.Label1.Visible)
                       Assert.Equal("Password incorrect. Try again", login.Label1.Text)

                       login.lgtxt.TextBox1.Text = "secret"
                       ' The arrow picture submits as Enter does.
                       Raise(login.lgtxt.PictureBox1, "OnClick", EventArgs.Empty)
                       Assert.True(Pump(Function() login.IsDisposed))
                       ' The password is set as plain text at the start, and after this sign-in
                       ' the stored value must no longer read "secret".
                       Assert.NotEqual("secret", Settings.password)
                   End Sub)
    End Sub

    <Fact>
    Public Sub HoldingTheRevealPictureShowsTheTypedCharacters()
        OnUiThread(Sub()
                       Dim login = Forms.logIn
                       login.Show()
                       Raise(login.lgtxt.reveal, "OnMouseDown", Press)
                       ' ChrW(0) means no masking character, so the text shows; releasing the
                       ' picture puts the bullet back.
                       Assert.Equal(ChrW(0), login.lgtxt.TextBox1.PasswordChar)
                       Raise(login.lgtxt.reveal, "OnMouseUp", Press)
                       Assert.Equal("•"c, login.lgtxt.TextBox1.PasswordChar)
                   End Sub)
    End Sub

    <Fact>
    Public Sub LogInShowsTheUserNameAndTheAccountPictureOrTheBuiltInOne()
        OnUiThread(Sub()
                       Settings.user = TempPicture(Color.Orange)
                       Dim login = Forms.logIn
                       login.Show()
                       Assert.Equal(Environment.UserName, login.lbl_username.Text)
                       Assert.Equal(ColourOf(New Bitmap(Settings.user)), ColourOf(login.img_user.Image))
                       ' Disposing logIn makes Forms.logIn a new form, which reads user again when
                       ' shown.
                       login.Dispose()

                       Settings.user = ""
                       login = Forms.logIn
                       login.Show()
                       Assert.Equal(ColourOf(Resources.User_Profile), ColourOf(login.img_user.Image))
                   End Sub)
    End Sub

    <Fact>
    Public Sub BackArrowBringsTheLockScreenBack()
        OnUiThread(Sub()
                       Dim lock = StartLockScreen()
                       PressKeys(lock, Keys.Control Or Keys.Space)
                       Assert.True(Pump(Function() Not lock.UP.Enabled))
                       Dim login = Forms.logIn
                       Raise(login.img_back, "OnClick", EventArgs.Empty)
                       Assert.True(Pump(Function() login.IsDisposed))
                       Assert.Equal(Point.Empty, lock.Location)
                       Assert.Equal(1.0, lock.Opacity)
                       Assert.True(lock.TopMostTimer.Enabled)
                   End Sub)
    End Sub
End Class
