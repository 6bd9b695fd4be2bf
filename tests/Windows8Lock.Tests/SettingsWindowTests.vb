Imports System.ComponentModel

''' <summary>
''' These tests drive the Settings window and its Users, General and Personalize pages, and FormTest
''' restores every setting they save.
''' </summary>
Public Class SettingsWindowTests
    Inherits FormTest

    <Fact>
    Public Sub SettingsPictureOpensSettingsAndItsBackArrowFadesTheLockScreenBack()
        OnUiThread(Sub()
                       Dim lock = StartLockScreen()
                       Raise(lock.btn_settings, "OnClick", EventArgs.Empty)
                       Dim settingsWindow = Forms.Settings
                       Assert.True(settingsWindow.Visible)
                       ' Opening Settings is expected to slide the lock screen up with its UP
                       ' timer and leave it above the top.
                       Assert.True(Pump(Function() Not lock.UP.Enabled))
                       Assert.True(lock.Location.Y < 0)

                       ' The back arrow must dispose Settings and fade the lock screen back to the
                       ' origin at full opacity.
                       Raise(settingsWindow.PictureBox1, "OnClick", EventArgs.Empty)
                       Assert.True(Pump(Function() settingsWindow.IsDisposed))
                       Assert.Equal(Point.Empty, lock.Location)
                       Assert.Equal(1.0, lock.Opacity)
                   End Sub)
    End Sub

    <Fact>
    Public Sub EntriesHighlightOnHoverAndShowTheirPage()
        OnUiThread(Sub()
                       Dim s = Forms.Settings
                       s.Show()
                       ' An entry has three colours: 244,244,244 when idle, 222,222,222 on hover,
                       ' and 0,216,204 when selected, each with its own picture.
                       Raise(s.pnl_users, "OnMouseEnter", EventArgs.Empty)
                       Assert.Equal(Color.FromArgb(222, 222, 222), s.pnl_users.BackColor)
                       Assert.Equal(ColourOf(Resources.users_hover), ColourOf(s.img_users.Image))
                       Raise(s.pnl_users, "OnMouseLeave", EventArgs.Empty)
                       Assert.Equal(Color.FromArgb(244, 244, 244), s.pnl_users.BackColor)
                       Assert.Equal(ColourOf(Resources.users_unselected), ColourOf(s.img_users.Image))

                       Raise(s.img_users, "OnMouseDown", Press)
                       ' Once the entry is pressed it is selected, so leaving it keeps the
                       ' selected colour instead of going back to idle.
                       Raise(s.pnl_users, "OnMouseLeave", EventArgs.Empty)
                       Assert.Equal(Color.FromArgb(0, 216, 204), s.pnl_users.BackColor)
                       Assert.Equal(ColourOf(Resources.users_selected), ColourOf(s.img_users.Image))
                       Assert.True(s.Users1.Visible)
                       Assert.False(s.Personalize1.Visible Or s.newGeneral.Visible)

                       ' Pressing Panel5 shows newGeneral and pressing personalize shows
                       ' Personalize1; each press hides the other pages and puts Users back to
                       ' idle.
                       Raise(s.Panel5, "OnMouseDown", Press)
                       Assert.True(s.newGeneral.Visible)
                       Assert.False(s.Users1.Visible Or s.Personalize1.Visible)
                       Assert.Equal(Color.FromArgb(244, 244, 244), s.pnl_users.BackColor)

                       Raise(s.personalize, "OnMouseDown", Press)
                       Assert.True(s.Personalize1.Visible)
                       Assert.False(s.Users1.Visible Or s.newGeneral.Visible)
                   End Sub)
    End Sub

    ''' <summary>
    ''' Shows Settings, presses the Users picture and returns that page; it is called only inside
    ''' OnUiThread.
    ''' </summary>
    Private Shared Function UsersPage() As users
        Dim s = Forms.Settings
        s.Show()
        Raise(s.img_users, "OnMouseDown", Press)
        Return s.Users1
    End Function

    <Fact>
    Public Sub UsersPageChangesThePasswordAndTheAccountPicture()
        OnUiThread(Sub()
                       Settings.password = "old"
                       ' An account picture whose file is gone must fall back to User_Profile.
                       Settings.user = GonePicture()
                       Dim page = UsersPage()
                       Assert.Equal(ColourOf(Resources.User_Profile), ColourOf(page.PictureBox1.Image))
                       ' The first click only opens the old and new boxes and turns the button
                       ' into Save; a second click with both boxes filled changes the password.
                       page.btn_change_save.PerformClick()
                       Assert.True(page.txt_new.Visible And page.txt_old.Visible)
                       Assert.True(page.txt_old.UseSystemPasswordChar)
                       Assert.Equal("Save", page.btn_change_save.Text)
                       page.txt_old.Text = "old"
                       page.txt_new.Text = "new"
                       page.btn_change_save.PerformClick()
                       Assert.Equal("Success", page.lbl_succes_failure.Text)

                       Dim picture = TempPicture(Color.Orange)
                       page.OpenFileDialog.FileName = picture
                       ' Raising OnFileOk after setting FileName runs the accept handler without
                       ' showing the dialog.
                       Raise(page.OpenFileDialog, "OnFileOk", New CancelEventArgs())
                       Assert.Equal(ColourOf(New Bitmap(picture)), ColourOf(page.PictureBox1.Image))
                       ' After Reload, the password holds a hash that loginText.Matches accepts
                       ' for "new", and user holds the chosen path.
                       Settings.Reload()
                       Assert.NotEqual("new", Settings.password)
                       Assert.True(loginText.Matches("new", Settings.password))
                       Assert.Equal(picture, Settings.user)

                       page.btn_default.PerformClick()
                       Assert.Equal(ColourOf(Resources.User_Profile), ColourOf(page.PictureBox1.Image))
                       Settings.Reload()
                       Assert.Equal("", Settings.user)
                   End Sub)
    End Sub

    <Fact>
    Public Sub PasswordChangeNeedsBothBoxesAndTheOldPassword()
        OnUiThread(Sub()
                       Settings.password = "old"
                       Dim page = UsersPage()
                       ' The order is: open the boxes, try with only the old box filled, then a
                       ' wrong old password, then an empty old box; each refusal leaves the plain
                       ' "old" unsaved and unchanged.
                       page.btn_change_save.PerformClick()
                       page.txt_old.Text = "old"
                       page.btn_change_save.PerformClick()
                       Assert.Equal("Please fill all the data", page.lbl_succes_failure.Text)

                       page.txt_old.Text = "wrong"
                       page.txt_new.Text = "new"
                       page.btn_change_save.PerformClick()
                       Assert.Equal("Wrong password", page.lbl_succes_failure.Text)

                       page.txt_old.Text = ""
                       page.btn_change_save.PerformClick()
                       Assert.Equal("Please fill all the data", page.lbl_succes_failure.Text)
                       Assert.Equal("old", Settings.password)
                   End Sub)
    End Sub

    <Fact>
    Public Sub GeneralPageSwitchesHibernateAndSleepAndSetsTheIdleTime()
        OnUiThread(Sub()
                       ' HIBER and SLEEP hold the strings TRUE and FALSE; switch_4 is the on
                       ' picture and switch_1 the off one, as switch.vb sets them.
                       Settings.HIBER = "TRUE"
                       Settings.SLEEP = "FALSE"
                       Dim s = Forms.Settings
                       s.Show()
                       Raise(s.Panel5, "OnMouseDown", Press)
                       Dim page = s.newGeneral
                       Assert.Equal(ColourOf(Resources.switch_4), ColourOf(page.Switch_hibernate.pb_switch.Image))
                       Assert.Equal(ColourOf(Resources.switch_1), ColourOf(page.Switch_sleep.pb_switch.Image))

                       ' Each click flips a switch's on_off, and the test pumps messages until the
                       ' General page has stored the new strings and updated its labels.
                       Raise(page.Switch_hibernate.pb_switch, "OnClick", EventArgs.Empty)
                       Raise(page.Switch_sleep.pb_switch, "OnClick", EventArgs.Empty)
                       Assert.True(Pump(Function() Settings.HIBER = "FALSE" And Settings.SLEEP = "TRUE"))
                       Assert.True(Pump(Function() page.lbl_hibernate.Text = "Off" And page.lbl_sleep.Text = "On"))

                       ' The idle time is kept in seconds as a string: 10 minutes gives 10 × 60 =
                       ' 600.
                       page.NumericUpDown1.Value = 10
                       Assert.Equal("600", Settings.INACTIV)
                   End Sub)
    End Sub

    <Fact>
    Public Sub PersonalizePageChoosesTheLockScreenBackgroundOrTheBuiltInOne()
        OnUiThread(Sub()
                       Settings.Back = ""
                       ' The lock screen is started first, so the page's choices show on
                       ' lock.BackgroundImage.
                       Dim lock = StartLockScreen()
                       Dim s = Forms.Settings
                       s.Show()
                       Dim page = s.Personalize1
                       Assert.Equal(ColourOf(Resources.LOCK), ColourOf(page.PictureBox1.Image))

                       Dim picture = TempPicture(Color.Orange)
                       page.OpenFileDialog.FileName = picture
                       Raise(page.OpenFileDialog, "OnFileOk", New CancelEventArgs())
                       ' Choosing a file sets the lock screen's background at once and saves Back,
                       ' as Reload confirms.
                       Assert.Equal(ColourOf(New Bitmap(picture)), ColourOf(lock.BackgroundImage))
                       Settings.Reload()
                       Assert.Equal(picture, Settings.Back)

                       page.btn_default.PerformClick()
                       Assert.Equal(ColourOf(Resources.LOCK), ColourOf(lock.BackgroundImage))
                       Settings.Reload()
                       Assert.Equal("", Settings.Back)

                       ' Back is read when the page loads, so Settings is disposed and made anew;
                       ' a gone file shows LOCK in the preview.
                       Settings.Back = GonePicture()
                       s.Dispose()
                       Forms.Settings.Show()
                       Assert.Equal(ColourOf(Resources.LOCK), ColourOf(Forms.Settings.Personalize1.PictureBox1.Image))
                   End Sub)
    End Sub
End Class
