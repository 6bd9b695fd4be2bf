' Full-screen lock screen that shows the clock, date, battery and network state over a background
' picture, and unlocks when it is dragged or slid up off the screen. Timers drive nearly
' everything. TopMostTimer keeps the form on top while locked, UP slides it away and hands focus
' to logIn, and Timer1 counts idle ticks and locks it again. The form's vertical position is the
' lock state: Y = 0 covers the screen, and negative values mean it is moving or has moved away.
' Handlers that open another window stop TopMostTimer first so that window can come forward.
Imports Microsoft.Win32
Imports System.Net.NetworkInformation
Imports MetroMusicPlayer

Public Class SuperWinLock

    'get the screen height now
    Private ScreenNow As Integer = My.Computer.Screen.WorkingArea.Height
    'get the Mouse y possition
    Private MouseNow As Integer = Control.MousePosition.Y
    'get the mouse y possition  while moving
    Private MouseNext As Integer = Control.MousePosition.Y
    'get screen size  height
    Private ScreenSize As Integer = My.Computer.Screen.Bounds.Height
    'get the user inactivity
    Private inactivity As Integer = 0
    ' get the laptop status
    Dim power As PowerStatus = SystemInformation.PowerStatus

    'Upadate for the mouse position 
    Dim xMouse, yMouse
    ''' <summary>
    ''' Last sampled cursor position, compared with the next sample in Timer1_Tick to detect idle
    ''' time.
    ''' </summary>
    Dim oldX = 0, oldY = 0

    ''' <summary>
    ''' Subscribing to PowerModeChanged makes any suspend or resume put the form back over the
    ''' screen.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        AddHandler Microsoft.Win32.SystemEvents.PowerModeChanged, AddressOf SystemEvents_PowerModeChanged

    End Sub

    Private Sub SystemEvents_PowerModeChanged(sender As Object, e As Microsoft.Win32.PowerModeChangedEventArgs)


        Me.Location = New Point(0, 0)

    End Sub

    Private Sub ALL_Tick(sender As Object, e As EventArgs) Handles All.Tick

        'Update the time
        Label1.Text = TimeOfDay.Hour & ":" & TimeOfDay.Minute.ToString("00")

        'UPdate the date
        Label2.Text = DateTime.Today.ToLongDateString()

        'Check battry state
        'charging in progress
        Select Case power.BatteryChargeStatus
            ' The status is a flag set, and Select Case compares the whole value, so High Or
            ' Charging (1 Or 8 = 9) matches only when both flags are set. The charging cases must
            ' stay ahead of the plain level cases.
            Case BatteryChargeStatus.High Or BatteryChargeStatus.Charging 'High_charhing

                PictureBox1.Image = My.Resources.Resources.Battery

            Case BatteryChargeStatus.Low Or BatteryChargeStatus.Charging 'Low chargin

                PictureBox1.Image = My.Resources.Resources.Battery

            Case BatteryChargeStatus.Critical Or BatteryChargeStatus.Charging 'Critical_charging

                PictureBox1.Image = My.Resources.Resources.Battery

            Case BatteryChargeStatus.High 'High                

                PictureBox1.Image = My.Resources.Resources.Battery_100

            Case BatteryChargeStatus.Low 'Low

                PictureBox1.Image = My.Resources.Resources.Battery_30

            Case BatteryChargeStatus.Critical 'Critical

                PictureBox1.Image = My.Resources.Resources.Battery_20

            Case BatteryChargeStatus.Charging 'Medium charging

                PictureBox1.Image = My.Resources.Resources.Battery

            ' A status of 0 has no level flag set. Values such as NoSystemBattery (128) or Unknown
            ' (255) match no case and leave the previous icon.
            Case 0 'Medium: neither High, Low nor Critical

                PictureBox1.Image = My.Resources.Resources.Battery_50

        End Select

    End Sub

    Private Sub Form1_Load(ByVal sender As Object, _
 ByVal e As System.EventArgs) Handles MyBase.Load

        logIn.Show()

        ' A times value of 0 marks the first run. TopMostTimer is stopped so the firstTimer window
        ' is not covered by this form.
        If My.Settings.times = 0 Then

            TopMostTimer.Stop()

            firstTimer.Show()

            My.Settings.times += 1

        End If

        ' An empty Back setting, or one whose file is gone, means the built-in image; otherwise it is
        ' read as a file path.
        If My.Settings.Back = "" OrElse Not IO.File.Exists(My.Settings.Back) Then

            Me.BackgroundImage = My.Resources.LOCK

        Else
            Me.BackgroundImage = Image.FromFile(My.Settings.Back)

        End If

        '  Set the form's location to the upper left hand corner of
        '  the primary screen.
        Me.Location = New Point(0, 0)

        ' Set the size of the form to the size of the primary screen.
        Me.Width = My.Computer.Screen.WorkingArea.Width
        ' Makes the form 45 pixels taller than the working area, so it reaches past the working
        ' area's bottom edge.
        Me.Height = My.Computer.Screen.WorkingArea.Height + 45


        If My.Computer.Network.IsAvailable = True Then

            pic_connection.Image = My.Resources.wifi_yes

        Else

            pic_connection.Image = My.Resources.wifi_no

        End If



    End Sub

    Private Sub TopMostTimer_Tick(ByVal sender As Object, _
            ByVal e As System.EventArgs) Handles TopMostTimer.Tick
        ' This runs on every tick, so any window raised above the form is pushed back under it
        ' while the form is locked.
        Me.TopMost = True
        Me.Focus()

    End Sub

    Private Sub ShowPLayer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowPLayer.Click

        UserControl11.Visible = True


        TopMostTimer.Stop()

    End Sub
    Private Sub HIdePlayerToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HIdePlayerToolStripMenuItem.Click


        UserControl11.Visible = False

    End Sub

    ''' <summary>
    ''' Moves the form 40 pixels up per tick until Y &lt;= -ScreenSize, which is fully above the
    ''' screen. For example, with ScreenSize 1080 and a start at Y 0, it stops after 27 ticks at
    ''' -1080. Focus handling then passes to logIn's own timer.
    ''' </summary>
    Private Sub UP_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UP.Tick
        If Me.Location.Y < (ScreenSize - 2) Then

            logIn.Visible = True
            Me.Location = New Point(0, Me.Location.Y - 40)

            If Me.Location.Y <= ScreenSize - (ScreenSize * 2) Then

                logIn.topmostTimer.Start()
                TopMostTimer.Stop()

                UP.Stop()

            End If

        End If
    End Sub

    ''' <summary>
    ''' Records where the drag started; UPMOUSE then follows the cursor until MouseUp.
    ''' </summary>
    Private Sub Panel1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown
        'get the mouse now possition
        MouseNow = Control.MousePosition.Y
        UPMOUSE.Start()


    End Sub

    Private Sub UPMOUSE_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UPMOUSE.Tick

        'get the next y position
        MouseNext = Control.MousePosition.Y

        ' Only upward drags move the form, and they place it at minus the distance dragged. For
        ' example, pressing at 900 and moving to 700 gives 700 - 900 = -200, so the form sits at Y
        ' -200.
        If MouseNow > MouseNext Then

            'take the diferance
            MouseNext = MouseNext - MouseNow
            Me.Location = New Point(0, MouseNext)

        End If

    End Sub

    Private Sub Panel1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseUp
        UPMOUSE.Stop()

        ' Once tracking stops, UP finishes the slide unless the cursor was released within 2
        ' pixels of the screen bottom.
        If MousePosition.Y < (ScreenSize - 2) Then

            UP.Start()

        End If


    End Sub

    ''' <summary>
    ''' Moves the form 30 pixels up per tick and stops only when Y lands exactly on 0, for example
    ''' after three ticks from Y 90.
    ''' </summary>
    Private Sub Down_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Down.Tick
        Me.Location = New Point(0, Me.Location.Y - 30)

        If Me.Location.Y = 0 Then


            Down.Stop()

        End If

    End Sub

    ''' <summary>
    ''' inactivity counts consecutive ticks with an unmoved cursor. When it equals INACTIV, the form
    ''' relocks and the count restarts, so another full INACTIV ticks pass before the next lock.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        xMouse = Control.MousePosition.X
        yMouse = Control.MousePosition.Y

        If xMouse = oldX And yMouse = oldY Then
            inactivity += 1

            If inactivity = My.Settings.INACTIV Then
                'start the shorcut action
                Me.Location = New Point(0, 0)
                TopMostTimer.Start()

                'reset values
                inactivity = 0

                'Activate the hibernation
                If My.Settings.HIBER = "TRUE" Then

                    ' HIBER and SLEEP are strings and are acted on only when they equal "TRUE"
                    ' exactly. The call passes force and disableWakeEvent as True.
                    Application.SetSuspendState(PowerState.Hibernate, True, True)

                End If

                'Activate Suspend
                If My.Settings.SLEEP = "TRUE" Then

                    Application.SetSuspendState(PowerState.Suspend, True, True)

                End If

            End If

        Else
            inactivity = 0
        End If

        'Update user screen activity
        oldX = xMouse
        oldY = yMouse


    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub AltToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Starts the same slide-away as dragging the form up.
        UP.Start()

    End Sub

    Private Sub connection_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles connection.Tick
        If My.Computer.Network.IsAvailable = True Then

            pic_connection.Image = My.Resources.wifi_yes

        Else

            pic_connection.Image = My.Resources.wifi_no

        End If
    End Sub

    Private Sub btn_settings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_settings.Click


        ' Nudges the form up 2 pixels, then slides it away and stops TopMostTimer so the Settings
        ' window can show above it.
        Me.Location = New Point(Me.Location.X, Me.Location.Y - 2)

        UP.Start()
        TopMostTimer.Stop()
        Settings.Show()

    End Sub

    Private Sub CtrllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CtrllToolStripMenuItem.Click

        ' Relocks with a fade-in: the form returns to the top-left while transparent, and
        ' timer_opacity brings it back up.
        Opacity = 0

        Me.Location = New Point(0, 0)

        timer_opacity.Start()

        TopMostTimer.Start()

    End Sub

    Private Sub EnterToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EnterToolStripMenuItem.Click

        Me.Location = New Point(Me.Location.X, Me.Location.Y - 2)
        UP.Start()

    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        TopMostTimer.Stop()
        ' TopMostTimer is stopped first so close_frm is not hidden behind the form.
        close_frm.Show()
    End Sub

    Private Sub timer_opacity_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timer_opacity.Tick
        ' Raises opacity by 0.2 per tick, about five ticks from 0. Once it reads 1, Settings and
        ' logIn are closed and the fade stops.
        Opacity = Opacity + 0.2

        If Opacity = 1 Then
            Settings.Close()
            logIn.Close()
            timer_opacity.Stop()
        End If

    End Sub
End Class
