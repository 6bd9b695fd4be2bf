''' <summary>
''' Drives a settings window with three tabs (general, users and personalize), each made of a panel
''' paired with an image. A mouse-down on either part of a tab paints it teal with its selected
''' image and resets the other two tabs to light grey with unselected images. It then records that
''' tab in the selected field and shows only that tab's content control. Enter and leave handlers
''' paint grey hover states but skip the tab named in selected, so its highlight survives the
''' pointer passing over it. Load sizes the side panel and content controls from the screen width.
''' </summary>
Public Class Settings
    ''' <summary>
    ''' Holds "gen", "use" or "per" for the active tab; starting at "per" means the personalize
    ''' tab's hover effects are suppressed before any click.
    ''' </summary>
    Dim selected As String = "per"
    Private Sub Settings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The / operator yields a Double that is converted to the integer width, so a 1920-pixel
        ' screen gives 960 - 83 = 877.
        Panel1.Width = (My.Computer.Screen.Bounds.Width / 2) - 83
        ' Content controls take the rest of the working-area width: with Panel1 at 877 on a
        ' 1920-wide working area, each gets 1043.
        Personalize1.Width = My.Computer.Screen.WorkingArea.Width - Panel1.Width
        Users1.Width = My.Computer.Screen.WorkingArea.Width - Panel1.Width
    End Sub
    Private Sub Panel5_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel5.MouseDown, img_general.MouseDown
        Panel5.BackColor = Color.FromArgb(0, 216, 204)
        img_general.Image = My.Resources.general_selected
        Me.personalize.BackColor = Color.FromArgb(244, 244, 244)
        pnl_users.BackColor = Color.FromArgb(244, 244, 244)
        img_personalize.Image = My.Resources.personalize_unselected
        img_users.Image = My.Resources.users_unselected
        selected = "gen"
        Users1.Visible = False
        Personalize1.Visible = False
        newGeneral.Visible = True
    End Sub
    Private Sub Panel5_MouseEnter() Handles Panel5.MouseEnter, img_general.MouseEnter
        ' The empty branch leaves an already selected tab in its teal colour instead of the grey
        ' hover shade.
        If selected = "gen" Then

        Else
            Panel5.BackColor = Color.FromArgb(222, 222, 222)
            img_general.Image = My.Resources.general_hover
        End If

    End Sub
    Private Sub Panel5_MouseLeave(sender As Object, e As EventArgs) Handles Panel5.MouseLeave, img_general.MouseLeave
        If selected = "gen" Then

        Else
            Panel5.BackColor = Color.FromArgb(244, 244, 244)
            img_general.Image = My.Resources.general_unselected
        End If

    End Sub
    Private Sub pnl_users_MouseDown(sender As Object, e As MouseEventArgs) Handles pnl_users.MouseDown, img_users.MouseDown
        pnl_users.BackColor = Color.FromArgb(0, 216, 204)
        img_users.Image = My.Resources.users_selected
        Me.personalize.BackColor = Color.FromArgb(244, 244, 244)
        Panel5.BackColor = Color.FromArgb(244, 244, 244)
        img_personalize.Image = My.Resources.personalize_unselected
        img_general.Image = My.Resources.general_unselected
        ' Once this is set, the users tab's own enter and leave handlers stop repainting it until
        ' another tab is clicked.
        selected = "use"
        Users1.Visible = True
        Personalize1.Visible = False
        newGeneral.Visible = False
    End Sub
    Private Sub pnl_users_MouseEnter() Handles pnl_users.MouseEnter, img_users.MouseEnter
        If selected = "use" Then

        Else
            pnl_users.BackColor = Color.FromArgb(222, 222, 222)
            img_users.Image = My.Resources.users_hover
        End If
    End Sub
    Private Sub pnl_users_MouseLeave(sender As Object, e As EventArgs) Handles pnl_users.MouseLeave, img_users.MouseLeave
        If selected = "use" Then

        Else
            pnl_users.BackColor = Color.FromArgb(244, 244, 244)
            img_users.Image = My.Resources.users_unselected
        End If

    End Sub
    Private Sub personalize_MouseDown(sender As Object, e As MouseEventArgs) Handles personalize.MouseDown, img_personalize.MouseDown
        Me.personalize.BackColor = Color.FromArgb(0, 216, 204)
        img_personalize.Image = My.Resources.personalize
        Panel5.BackColor = Color.FromArgb(244, 244, 244)
        pnl_users.BackColor = Color.FromArgb(244, 244, 244)
        img_general.Image = My.Resources.general_unselected
        img_users.Image = My.Resources.users_unselected
        selected = "per"
        Users1.Visible = False
        Personalize1.Visible = True
        newGeneral.Visible = False
    End Sub
    Private Sub personalize_MouseEnter() Handles personalize.MouseEnter, img_personalize.MouseEnter
        If selected = "per" Then

        Else
            Me.personalize.BackColor = Color.FromArgb(222, 222, 222)
            img_personalize.Image = My.Resources.personalize_hover
        End If
    End Sub
    Private Sub personalize_MouseLeave(sender As Object, e As EventArgs) Handles personalize.MouseLeave, img_personalize.MouseLeave
        If selected = "per" Then

        Else
            Me.personalize.BackColor = Color.FromArgb(244, 244, 244)
            img_personalize.Image = My.Resources.personalize_unselected
        End If
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' SuperWinLock is made fully transparent and moved to the screen origin before its two
        ' timers are started.
        SuperWinLock.Opacity = 0
        SuperWinLock.Location = New Point(0, 0)
        SuperWinLock.TopMostTimer.Start()
        SuperWinLock.timer_opacity.Start()
    End Sub

End Class
