''' <summary>
''' Drives the close window from the lock screen's power picture, and the tester window's menu.
''' Cancelling disposes the close window. A wrong password clears the box and shows the warning,
''' while the lock screen stays. The right password ends the program, which shows as the lock screen
''' being disposed. The tester's menu panel width follows the screen, and its back arrow disposes
''' it.
''' </summary>
Public Class CloseTests
    Inherits FormTest

    <Fact>
    Public Sub PowerPictureOpensCloseWindowWhosePasswordEndsTheProgram()
        OnUiThread(Sub()
                       Settings.password = "secret"
                       Dim lock = StartLockScreen()
                       Raise(lock.PictureBox2, "OnClick", EventArgs.Empty)
                       Dim closing = Forms.close_frm
                       Assert.True(closing.Visible)
                       closing.btn_cancel.PerformClick()
                       Assert.True(closing.IsDisposed)

                       Raise(lock.PictureBox2, "OnClick", EventArgs.Empty)
                       closing = Forms.close_frm
                       closing.lgtxt.TextBox1.Text = "wrong"
                       Raise(closing.lgtxt.TextBox1, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                       Assert.Equal("", closing.lgtxt.TextBox1.Text)
                       Assert.True(closing.Label1.Visible)
                       ' Pumping for 0.3 seconds lets any timer run, and the lock screen must
                       ' still be open after the wrong password.
                       Assert.False(Pump(Function() lock.IsDisposed, 0.3))

                       closing.lgtxt.TextBox1.Text = "secret"
                       Raise(closing.lgtxt.TextBox1, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                       Assert.True(Pump(Function() lock.IsDisposed))
                   End Sub)
    End Sub

    <Fact>
    Public Sub TesterSizesItsMenuAndItsBackArrowClosesIt()
        OnUiThread(Sub()
                       Dim tester = Forms.tester
                       tester.Show()
                       ' On a screen 1920 pixels wide, the panel is 1920 / 2 - 83 = 877 pixels.
                       Assert.Equal(CInt(Screen.PrimaryScreen.Bounds.Width / 2 - 83), tester.Panel1.Width)
                       Raise(tester.PictureBox1, "OnClick", EventArgs.Empty)
                       Assert.True(tester.IsDisposed)
                   End Sub)
    End Sub
End Class
