''' <summary>
''' Lays out a full-screen login form around the screen's horizontal midpoint, shows the current
''' Windows user name and a profile image, and fades the form out when dismissed. The back image
''' starts SuperWinLock's topmost and fade timers. This form's topmost timer keeps it on top and
''' starts its own fade once lgtxt.right_false equals 1. The fade timer lowers opacity by 0.2 per
''' tick and closes the form at zero.
''' </summary>
Public Class logIn
    Public Sub wrong()
        Label1.Visible = True

    End Sub

    Private Sub logIn_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' On a 1920-pixel-wide screen, the user name label goes to X = 960 - 55 = 905.
        img_user.Location = New System.Drawing.Point(My.Computer.Screen.Bounds.Width / 2 - 66 - img_user.Width, 179)
        lbl_username.Text = System.Environment.UserName
        lbl_username.Location = New System.Drawing.Point(My.Computer.Screen.Bounds.Width / 2 - 55, lbl_username.Location.Y)
        lbl_locked.Location = New System.Drawing.Point(My.Computer.Screen.Bounds.Width / 2 - 51, lbl_locked.Location.Y)
        lgtxt.Location = New System.Drawing.Point(My.Computer.Screen.Bounds.Width / 2 - 48, lgtxt.Location.Y)
        ' Depends on img_user's X set above, so this must run after that line.
        img_back.Location = New System.Drawing.Point(img_user.Location.X - 23 - img_back.Width, img_back.Location.Y)
        img_power.Location = New System.Drawing.Point(My.Computer.Screen.Bounds.Width - 48 - img_power.Width, My.Computer.Screen.Bounds.Height - 48 - img_power.Height)
        img_settings.Location = New System.Drawing.Point(48, My.Computer.Screen.Bounds.Height - 48 - img_settings.Height)
        Label1.Location = New System.Drawing.Point(lgtxt.Location.X, Label1.Location.Y)
        ' A missing or unreadable path in the user setting falls back to the built-in profile
        ' image.
        Try
            img_user.Image = Image.FromFile(My.Settings.user)
        Catch ex As Exception
            img_user.Image = My.Resources.User_Profile
        End Try


    End Sub

    Private Sub img_back_Click(sender As Object, e As EventArgs) Handles img_back.Click
        ' SuperWinLock is made transparent and moved to the screen corner before its timers run.
        SuperWinLock.Opacity = 0
        SuperWinLock.Location = New System.Drawing.Point(0, 0)
        SuperWinLock.TopMostTimer.Start()
        SuperWinLock.timer_opacity.Start()
    End Sub

    Private Sub topmost_Tick(sender As Object, e As EventArgs) Handles topmostTimer.Tick

        If lgtxt.right_false = 1 Then
            timer_opacity.Start()
        End If

        TopMost = True
    End Sub

    Private Sub timer_opacity_Tick(sender As Object, e As EventArgs) Handles timer_opacity.Tick
        ' From full opacity this takes about five ticks.
        Opacity = Opacity - 0.2
        If Opacity = 0 Then
            timer_opacity.Stop()
            Me.Close()
        End If
    End Sub
End Class
