<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SuperWinLock
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SuperWinLock))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.btn_settings = New System.Windows.Forms.PictureBox()
        Me.pic_connection = New System.Windows.Forms.PictureBox()
        Me.UserControl11 = New MetroMusicPlayer.UserControl1()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.HIdePlayerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ShowPLayer = New System.Windows.Forms.Label()
        Me.TopMostTimer = New System.Windows.Forms.Timer(Me.components)
        Me.All = New System.Windows.Forms.Timer(Me.components)
        Me.UP = New System.Windows.Forms.Timer(Me.components)
        Me.UPMOUSE = New System.Windows.Forms.Timer(Me.components)
        Me.Down = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.connection = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.CtrllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Altf4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.timer_opacity = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_settings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_connection, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Light", 110.0!)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(42, -5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(419, 195)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "00:00"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Light", 37.0!)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(69, 168)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 67)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Date"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.btn_settings)
        Me.Panel1.Controls.Add(Me.pic_connection)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.UserControl11)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.ShowPLayer)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 143)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(907, 351)
        Me.Panel1.TabIndex = 3
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(479, 260)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(26, 26)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 9
        Me.PictureBox2.TabStop = False
        '
        'btn_settings
        '
        Me.btn_settings.BackColor = System.Drawing.Color.Transparent
        Me.btn_settings.Image = My.Resources.Resources.Settings
        Me.btn_settings.Location = New System.Drawing.Point(435, 260)
        Me.btn_settings.Name = "btn_settings"
        Me.btn_settings.Size = New System.Drawing.Size(26, 26)
        Me.btn_settings.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.btn_settings.TabIndex = 8
        Me.btn_settings.TabStop = False
        '
        'pic_connection
        '
        Me.pic_connection.BackColor = System.Drawing.Color.Transparent
        Me.pic_connection.Image = My.Resources.Resources.wifi_no
        Me.pic_connection.Location = New System.Drawing.Point(90, 260)
        Me.pic_connection.Name = "pic_connection"
        Me.pic_connection.Size = New System.Drawing.Size(26, 26)
        Me.pic_connection.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic_connection.TabIndex = 7
        Me.pic_connection.TabStop = False
        '
        'UserControl11
        '
        Me.UserControl11.BackColor = System.Drawing.Color.Transparent
        Me.UserControl11.ContextMenuStrip = Me.ContextMenuStrip1
        Me.UserControl11.Location = New System.Drawing.Point(192, 241)
        Me.UserControl11.Name = "UserControl11"
        Me.UserControl11.Size = New System.Drawing.Size(249, 56)
        Me.UserControl11.TabIndex = 4
        Me.UserControl11.Visible = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HIdePlayerToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(135, 26)
        '
        'HIdePlayerToolStripMenuItem
        '
        Me.HIdePlayerToolStripMenuItem.Name = "HIdePlayerToolStripMenuItem"
        Me.HIdePlayerToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.HIdePlayerToolStripMenuItem.Text = "HIde Player"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources.Battery_20
        Me.PictureBox1.Location = New System.Drawing.Point(125, 249)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'ShowPLayer
        '
        Me.ShowPLayer.AutoSize = True
        Me.ShowPLayer.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.ShowPLayer.ForeColor = System.Drawing.Color.White
        Me.ShowPLayer.Location = New System.Drawing.Point(235, 272)
        Me.ShowPLayer.Name = "ShowPLayer"
        Me.ShowPLayer.Size = New System.Drawing.Size(141, 21)
        Me.ShowPLayer.TabIndex = 6
        Me.ShowPLayer.Text = "Click to show Player"
        '
        'TopMostTimer
        '
        Me.TopMostTimer.Enabled = True
        '
        'All
        '
        Me.All.Enabled = True
        Me.All.Interval = 10
        '
        'UP
        '
        Me.UP.Interval = 1
        '
        'UPMOUSE
        '
        Me.UPMOUSE.Interval = 1
        '
        'Down
        '
        Me.Down.Interval = 1
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'connection
        '
        Me.connection.Enabled = True
        Me.connection.Interval = 3000
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(907, 24)
        Me.MenuStrip1.TabIndex = 4
        Me.MenuStrip1.Text = "MenuStrip1"
        Me.MenuStrip1.Visible = False
        '
        'CtrllToolStripMenuItem
        '
        Me.CtrllToolStripMenuItem.Name = "CtrllToolStripMenuItem"
        Me.CtrllToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.CtrllToolStripMenuItem.Size = New System.Drawing.Size(47, 20)
        Me.CtrllToolStripMenuItem.Text = "ctrl+l"
        '
        'Altf4ToolStripMenuItem
        '
        Me.Altf4ToolStripMenuItem.Name = "Altf4ToolStripMenuItem"
        Me.Altf4ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.Altf4ToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.Altf4ToolStripMenuItem.Text = "alt+f4"
        '
        'EnterToolStripMenuItem
        '
        Me.EnterToolStripMenuItem.Name = "EnterToolStripMenuItem"
        Me.EnterToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Space), System.Windows.Forms.Keys)
        Me.EnterToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.EnterToolStripMenuItem.Text = "enter"
        ' Added once their shortcut keys are set: Mono registers a shortcut only then.
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CtrllToolStripMenuItem, Me.Altf4ToolStripMenuItem, Me.EnterToolStripMenuItem})
        '
        'timer_opacity
        '
        Me.timer_opacity.Enabled = True
        Me.timer_opacity.Interval = 40
        '
        'SuperWinLock
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(907, 494)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "SuperWinLock"
        Me.Opacity = 0R
        Me.ShowInTaskbar = False
        Me.Text = "SuperWinLock"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_settings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_connection, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents UserControl11 As MetroMusicPlayer.UserControl1
    Friend WithEvents TopMostTimer As System.Windows.Forms.Timer
    Friend WithEvents All As System.Windows.Forms.Timer
    Friend WithEvents ShowPLayer As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents HIdePlayerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UP As System.Windows.Forms.Timer
    Friend WithEvents UPMOUSE As System.Windows.Forms.Timer
    Friend WithEvents Down As System.Windows.Forms.Timer
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents pic_connection As System.Windows.Forms.PictureBox
    Friend WithEvents connection As System.Windows.Forms.Timer
    Friend WithEvents btn_settings As System.Windows.Forms.PictureBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents CtrllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Altf4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents timer_opacity As System.Windows.Forms.Timer
End Class
