Imports System.IO
Imports System.Reflection
Imports Microsoft.Win32

''' <summary>
''' Each test runs through OnUiThread, so the default forms reached through Forms start fresh and
''' are disposed at the end, and FormTest puts back the settings a test changes.
''' </summary>
Public Class LockScreenTests
    Inherits FormTest

    <Fact>
    Public Sub LockScreenFadesInOverTheScreenWithTimeDateNetworkAndBuiltInBackground()
        OnUiThread(Sub()
                       Settings.Back = ""
                       ' The time is read both before and after start-up, so a minute that turns
                       ' meanwhile still matches one of the two; H:mm gives 9:05, not 09:05.
                       Dim before = DateTime.Now.ToString("H:mm")
                       Dim lock = StartLockScreen()
                       Assert.Equal(1.0, lock.Opacity)
                       Assert.Equal(Point.Empty, lock.Location)
                       Assert.Equal(Screen.PrimaryScreen.WorkingArea.Width, lock.Width)
                       Assert.Contains(lock.Label1.Text, {before, DateTime.Now.ToString("H:mm")})
                       Assert.Equal(DateTime.Today.ToLongDateString(), lock.Label2.Text)
                       ' The expected picture is chosen from the same network property the program
                       ' reads, so the check holds whether or not a network is up.
                       Dim network = If(Global.Windows8Lock.My.MyProject.Computer.Network.IsAvailable, Resources.wifi_yes, Resources.wifi_no)
                       Assert.Equal(ColourOf(network), ColourOf(lock.pic_connection.Image))
                       Assert.Equal(ColourOf(Resources.LOCK), ColourOf(lock.BackgroundImage))
                   End Sub)
    End Sub

    <Fact>
    Public Sub BackgroundIsTheFileThatBackNames()
        OnUiThread(Sub()
                       Settings.Back = TempPicture(Color.Orange)
                       Assert.Equal(ColourOf(New Bitmap(Settings.Back)), ColourOf(StartLockScreen().BackgroundImage))
                       ' This returns the same default instance, and disposing it makes the next
                       ' Forms.SuperWinLock a new form, which reads Back again.
                       StartLockScreen().Dispose()
                       ' A path whose file does not exist must fall back to the built-in LOCK
                       ' picture, as an empty Back does.
                       Settings.Back = GonePicture()
                       Assert.Equal(ColourOf(Resources.LOCK), ColourOf(StartLockScreen().BackgroundImage))
                   End Sub)
    End Sub

    <Fact>
    Public Sub BatteryPictureFollowsTheChargeState()
        ' A temporary power_supply folder named by POWER_SUPPLY feeds PowerStatus: BAT0 has type
        ' Battery, and charge rewrites its capacity and status files.
        Dim supply = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())
        Dim battery = Directory.CreateDirectory(Path.Combine(supply, "BAT0")).FullName
        File.WriteAllText(Path.Combine(battery, "type"), "Battery")
        Environment.SetEnvironmentVariable("POWER_SUPPLY", supply)
        Dim charge = Sub(capacity As String, status As String)
                         File.WriteAllText(Path.Combine(battery, "capacity"), capacity)
                         File.WriteAllText(Path.Combine(battery, "status"), status)
                     End Sub
        ' Both files must exist before the lock screen starts, since PowerStatus.Read opens
        ' capacity and status without checking for them.
        charge("50", "Discharging")
        Try
            OnUiThread(Sub()
                           Dim lock = StartLockScreen()
                           ' By the thresholds in PowerStatus.Read, 90 is High, 20 is Low (under
                           ' 33), 3 is Critical (under 5), and 50 gets no level flag; Charging
                           ' adds the charging flag, and the Battery picture is expected whenever
                           ' it is set.
                           For Each state In {("90", "Charging", Resources.Battery), ("90", "Discharging", Resources.Battery_100),
                                              ("20", "Discharging", Resources.Battery_30), ("3", "Discharging", Resources.Battery_20),
                                              ("50", "Charging", Resources.Battery), ("50", "Discharging", Resources.Battery_50)}
                               charge(state.Item1, state.Item2)
                               ' Pump lets the lock screen's timers run until the picture matches
                               ' or five seconds pass, and state.ToString() names the failing
                               ' case.
                               Assert.True(Pump(Function() ColourOf(lock.PictureBox1.Image) = ColourOf(state.Item3)), state.ToString())
                           Next
                       End Sub)
        Finally
            ' This is cleared in Finally, so a failing case never leaves later tests reading the
            ' temporary folder.
            Environment.SetEnvironmentVariable("POWER_SUPPLY", Nothing)
        End Try
    End Sub

    <Fact>
    Public Sub FirstRunAsksForThePasswordOnce()
        OnUiThread(Sub()
                       ' "0" marks the first run; FormTest sets "1" for every other test, so the
                       ' password window stays away there.
                       Settings.times = "0"
                       Dim lock = Forms.SuperWinLock
                       lock.Show()
                       Dim first = Forms.firstTimer
                       Assert.True(first.Visible)
                       ' The keep-on-top timer waits until firstTimer saves a password, and its
                       ' save starts the timer.
                       Assert.False(lock.TopMostTimer.Enabled)
                       first.btn_save.PerformClick()
                       Assert.Equal("Please fill all the data", first.lbl_succes_failure.Text)
                       Assert.False(first.IsDisposed)

                       first.txt_password.Text = "secret"
                       first.btn_save.PerformClick()
                       Assert.True(first.IsDisposed)
                       Assert.True(lock.TopMostTimer.Enabled)
                       ' Reload makes the checks see the stored values: the password is kept
                       ' hashed, yet it still unlocks the sign-in box, where right_false = 1 marks
                       ' acceptance.
                       Settings.Reload()
                       Assert.Equal("1", Settings.times)
                       Assert.NotEqual("secret", Settings.password)
                       Dim login = Forms.logIn
                       login.lgtxt.TextBox1.Text = "secret"
                       login.lgtxt.passwordSubmit()
                       Assert.Equal(1, login.lgtxt.right_false)
                   End Sub)
    End Sub

    <Fact>
    Public Sub DraggingUpSlidesTheLockScreenAwayToTheSignInWindow()
        OnUiThread(Sub()
                       Dim lock = StartLockScreen()
                       ' The cursor moves from y 900 to 700 between press and move, so the form is
                       ' expected to follow the 200-pixel drag to y -200.
                       Cursor.Position = New Point(600, 900)
                       Raise(lock.Panel1, "OnMouseDown", Press)
                       Cursor.Position = New Point(600, 700)
                       Assert.True(Pump(Function() lock.Location.Y = -200))
                       ' After release, the UP timer is expected to stop with the form at least a
                       ' screen height above, and the sign-in window showing.
                       Raise(lock.Panel1, "OnMouseUp", Press)
                       Assert.True(Pump(Function() Not lock.UP.Enabled))
                       Assert.True(lock.Location.Y <= -Screen.PrimaryScreen.Bounds.Height)
                       Assert.True(Forms.logIn.Visible)
                   End Sub)
    End Sub

    <Fact>
    Public Sub PlayerShowsAndHides()
        OnUiThread(Sub()
                       Dim lock = StartLockScreen()
                       Raise(lock.ShowPLayer, "OnClick", EventArgs.Empty)
                       Assert.True(lock.UserControl11.Visible)
                       ' The keep-on-top timer is expected to be stopped while the player shows.
                       Assert.False(lock.TopMostTimer.Enabled)
                       lock.HIdePlayerToolStripMenuItem.PerformClick()
                       Assert.False(lock.UserControl11.Visible)
                   End Sub)
    End Sub

    <Fact>
    Public Sub CtrlLBringsTheLockScreenBackAndClosesSettingsAndSignIn()
        OnUiThread(Sub()
                       Dim lock = StartLockScreen()
                       Raise(lock.btn_settings, "OnClick", EventArgs.Empty)
                       Assert.True(Pump(Function() Not lock.UP.Enabled))
                       Dim settingsWindow = Forms.Settings
                       Dim login = Forms.logIn
                       ' PressKeys fails unless ProcessCmdKey reports Ctrl+L as handled.
                       PressKeys(lock, Keys.Control Or Keys.L)
                       Assert.True(Pump(Function() Not lock.timer_opacity.Enabled))
                       Assert.Equal(Point.Empty, lock.Location)
                       Assert.Equal(1.0, lock.Opacity)
                       Assert.True(lock.TopMostTimer.Enabled)
                       Assert.True(settingsWindow.IsDisposed)
                       Assert.True(login.IsDisposed)
                   End Sub)
    End Sub

    <Fact>
    Public Sub IdleMouseBringsTheLockScreenBackToTheTop()
        OnUiThread(Sub()
                       ' Settings' minutes box sets INACTIV when it is made, and the lock screen
                       ' makes it when its fade-in ends unless it is there already.
                       Dim settingsWindow = Forms.Settings
                       Settings.INACTIV = "2"
                       Dim lock = StartLockScreen()
                       ' With the keep-on-top timer stopped and the form moved up, the idle check
                       ' must bring the form back to y 0 and start that timer again.
                       lock.TopMostTimer.Stop()
                       lock.Location = New Point(0, -500)
                       Assert.True(Pump(Function() lock.Location.Y = 0))
                       Assert.True(lock.TopMostTimer.Enabled)

                       ' Moving the mouse between two still seconds starts the count again.
                       lock.Timer1.Stop()
                       lock.Location = New Point(0, -500)
                       ' Timer1 is stopped, so only these hand-raised ticks count: the equal pairs
                       ' are still ticks, and the jump from 600 to 700 between them is movement,
                       ' so the form must stay at y -500.
                       For Each x In {600, 600, 700, 700}
                           Cursor.Position = New Point(x, 400)
                           Raise(lock.Timer1, "OnTick", EventArgs.Empty)
                       Next
                       Assert.Equal(-500, lock.Location.Y)
                   End Sub)
    End Sub

    <Fact>
    Public Sub PowerModeChangePutsTheLockScreenBackAtTheTop()
        OnUiThread(Sub()
                       Dim lock = StartLockScreen()
                       ' The form is moved off the top first, so the handler's effect shows in
                       ' Location.
                       lock.Location = New Point(0, -500)
                       ' Mono never raises SystemEvents.PowerModeChanged: its handler is called as the event would.
                       GetType(SuperWinLock).GetMethod("SystemEvents_PowerModeChanged", BindingFlags.Instance Or BindingFlags.NonPublic).
                           Invoke(lock, {Nothing, New PowerModeChangedEventArgs(PowerModes.Resume)})
                       Assert.Equal(Point.Empty, lock.Location)
                   End Sub)
    End Sub
End Class
