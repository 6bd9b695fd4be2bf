<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class logIn
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lbl_username = New System.Windows.Forms.Label()
        Me.lbl_locked = New System.Windows.Forms.Label()
        Me.topmostTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.img_settings = New System.Windows.Forms.PictureBox()
        Me.img_power = New System.Windows.Forms.PictureBox()
        Me.img_back = New System.Windows.Forms.PictureBox()
        Me.img_user = New System.Windows.Forms.PictureBox()
        Me.timer_opacity = New System.Windows.Forms.Timer(Me.components)
        Me.lgtxt = New Windows8Lock.loginText()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.Altf4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.img_settings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img_power, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img_back, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img_user, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbl_username
        '
        Me.lbl_username.AutoSize = True
        Me.lbl_username.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        Me.lbl_username.ForeColor = System.Drawing.Color.White
        Me.lbl_username.Location = New System.Drawing.Point(628, 170)
        Me.lbl_username.Name = "lbl_username"
        Me.lbl_username.Size = New System.Drawing.Size(123, 37)
        Me.lbl_username.TabIndex = 1
        Me.lbl_username.Text = "Dordatro"
        '
        'lbl_locked
        '
        Me.lbl_locked.AutoSize = True
        Me.lbl_locked.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.lbl_locked.ForeColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.lbl_locked.Location = New System.Drawing.Point(632, 207)
        Me.lbl_locked.Name = "lbl_locked"
        Me.lbl_locked.Size = New System.Drawing.Size(56, 20)
        Me.lbl_locked.TabIndex = 2
        Me.lbl_locked.Text = "Locked"
        '
        'topmostTimer
        '
        Me.topmostTimer.Interval = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.Label1.Location = New System.Drawing.Point(633, 297)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(213, 21)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Password incorrect. Try again"
        Me.Label1.Visible = False
        '
        'img_settings
        '
        Me.img_settings.Image = My.Resources.Resources.Settings
        Me.img_settings.Location = New System.Drawing.Point(12, 504)
        Me.img_settings.Name = "img_settings"
        Me.img_settings.Size = New System.Drawing.Size(26, 26)
        Me.img_settings.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.img_settings.TabIndex = 6
        Me.img_settings.TabStop = False
        '
        'img_power
        '
        Me.img_power.Image = My.Resources.Resources.power
        Me.img_power.Location = New System.Drawing.Point(920, 504)
        Me.img_power.Name = "img_power"
        Me.img_power.Size = New System.Drawing.Size(26, 26)
        Me.img_power.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.img_power.TabIndex = 5
        Me.img_power.TabStop = False
        '
        'img_back
        '
        Me.img_back.Image = My.Resources.Resources.back_login
        Me.img_back.Location = New System.Drawing.Point(386, 179)
        Me.img_back.Name = "img_back"
        Me.img_back.Size = New System.Drawing.Size(35, 35)
        Me.img_back.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.img_back.TabIndex = 4
        Me.img_back.TabStop = False
        '
        'img_user
        '
        Me.img_user.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.img_user.Image = My.Resources.Resources.User_Profile
        Me.img_user.Location = New System.Drawing.Point(427, 179)
        Me.img_user.Name = "img_user"
        Me.img_user.Size = New System.Drawing.Size(200, 200)
        Me.img_user.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img_user.TabIndex = 0
        Me.img_user.TabStop = False
        '
        'timer_opacity
        '
        Me.timer_opacity.Interval = 35
        '
        'lgtxt
        '
        Me.lgtxt.BackColor = System.Drawing.Color.White
        Me.lgtxt.Location = New System.Drawing.Point(635, 251)
        Me.lgtxt.Name = "lgtxt"
        Me.lgtxt.Size = New System.Drawing.Size(305, 32)
        Me.lgtxt.TabIndex = 3
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Altf4ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(958, 24)
        Me.MenuStrip1.TabIndex = 8
        Me.MenuStrip1.Text = "MenuStrip1"
        Me.MenuStrip1.Visible = False
        '
        'Altf4ToolStripMenuItem
        '
        Me.Altf4ToolStripMenuItem.Name = "Altf4ToolStripMenuItem"
        Me.Altf4ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.Altf4ToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.Altf4ToolStripMenuItem.Text = "alt+f4"
        '
        'logIn
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(958, 542)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.img_settings)
        Me.Controls.Add(Me.img_power)
        Me.Controls.Add(Me.img_back)
        Me.Controls.Add(Me.lgtxt)
        Me.Controls.Add(Me.lbl_locked)
        Me.Controls.Add(Me.lbl_username)
        Me.Controls.Add(Me.img_user)
        Me.Controls.Add(Me.MenuStrip1)
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "logIn"
        Me.ShowInTaskbar = False
        Me.Text = "SuperWinLock"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.img_settings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img_power, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img_back, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img_user, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents img_user As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_username As System.Windows.Forms.Label
    Friend WithEvents lbl_locked As System.Windows.Forms.Label
    Friend WithEvents lgtxt As Windows8Lock.loginText
    Friend WithEvents img_back As System.Windows.Forms.PictureBox
    Friend WithEvents img_power As System.Windows.Forms.PictureBox
    Friend WithEvents img_settings As System.Windows.Forms.PictureBox
    Friend WithEvents topmostTimer As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents timer_opacity As System.Windows.Forms.Timer
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Altf4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
