<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Settings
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.img_general = New System.Windows.Forms.PictureBox()
        Me.pnl_users = New System.Windows.Forms.Panel()
        Me.img_users = New System.Windows.Forms.PictureBox()
        Me.personalize = New System.Windows.Forms.Panel()
        Me.img_personalize = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lbl_settings = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.Altf4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.newGeneral = New Windows8Lock.general()
        Me.Personalize1 = New Windows8Lock.personalize()
        Me.Users1 = New Windows8Lock.users()
        Me.Panel1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.img_general, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_users.SuspendLayout()
        CType(Me.img_users, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.personalize.SuspendLayout()
        CType(Me.img_personalize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Panel5)
        Me.Panel1.Controls.Add(Me.pnl_users)
        Me.Panel1.Controls.Add(Me.personalize)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.MenuStrip1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(377, 497)
        Me.Panel1.TabIndex = 0
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Panel5.Controls.Add(Me.img_general)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 245)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(376, 55)
        Me.Panel5.TabIndex = 4
        '
        'img_general
        '
        Me.img_general.Image = Global.Windows8Lock.My.Resources.Resources.general_unselected
        Me.img_general.Location = New System.Drawing.Point(118, 9)
        Me.img_general.Name = "img_general"
        Me.img_general.Size = New System.Drawing.Size(95, 34)
        Me.img_general.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.img_general.TabIndex = 1
        Me.img_general.TabStop = False
        '
        'pnl_users
        '
        Me.pnl_users.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.pnl_users.Controls.Add(Me.img_users)
        Me.pnl_users.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_users.Location = New System.Drawing.Point(0, 190)
        Me.pnl_users.Name = "pnl_users"
        Me.pnl_users.Size = New System.Drawing.Size(376, 55)
        Me.pnl_users.TabIndex = 5
        '
        'img_users
        '
        Me.img_users.Image = Global.Windows8Lock.My.Resources.Resources.users_unselected
        Me.img_users.Location = New System.Drawing.Point(120, 16)
        Me.img_users.Name = "img_users"
        Me.img_users.Size = New System.Drawing.Size(58, 19)
        Me.img_users.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.img_users.TabIndex = 1
        Me.img_users.TabStop = False
        '
        'personalize
        '
        Me.personalize.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.personalize.Controls.Add(Me.img_personalize)
        Me.personalize.Dock = System.Windows.Forms.DockStyle.Top
        Me.personalize.Location = New System.Drawing.Point(0, 135)
        Me.personalize.Name = "personalize"
        Me.personalize.Size = New System.Drawing.Size(376, 55)
        Me.personalize.TabIndex = 2
        '
        'img_personalize
        '
        Me.img_personalize.Image = Global.Windows8Lock.My.Resources.Resources.personalize
        Me.img_personalize.Location = New System.Drawing.Point(114, 4)
        Me.img_personalize.Name = "img_personalize"
        Me.img_personalize.Size = New System.Drawing.Size(140, 45)
        Me.img_personalize.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.img_personalize.TabIndex = 0
        Me.img_personalize.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Controls.Add(Me.lbl_settings)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(376, 135)
        Me.Panel2.TabIndex = 1
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.Windows8Lock.My.Resources.Resources.back
        Me.PictureBox1.Location = New System.Drawing.Point(44, 62)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(41, 41)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'lbl_settings
        '
        Me.lbl_settings.AutoSize = True
        Me.lbl_settings.Font = New System.Drawing.Font("Segoe UI Light", 40.0!)
        Me.lbl_settings.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.lbl_settings.Location = New System.Drawing.Point(104, 43)
        Me.lbl_settings.Name = "lbl_settings"
        Me.lbl_settings.Size = New System.Drawing.Size(207, 72)
        Me.lbl_settings.TabIndex = 0
        Me.lbl_settings.Text = "Settings"
        '
        'Panel4
        '
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel4.Location = New System.Drawing.Point(376, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1, 497)
        Me.Panel4.TabIndex = 3
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Altf4ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(377, 24)
        Me.MenuStrip1.TabIndex = 6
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
        'newGeneral
        '
        Me.newGeneral.BackColor = System.Drawing.Color.White
        Me.newGeneral.Dock = System.Windows.Forms.DockStyle.Fill
        Me.newGeneral.Location = New System.Drawing.Point(513, 0)
        Me.newGeneral.Name = "newGeneral"
        Me.newGeneral.Size = New System.Drawing.Size(159, 497)
        Me.newGeneral.TabIndex = 2
        '
        'Personalize1
        '
        Me.Personalize1.BackColor = System.Drawing.Color.White
        Me.Personalize1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Personalize1.Location = New System.Drawing.Point(377, 0)
        Me.Personalize1.Name = "Personalize1"
        Me.Personalize1.Size = New System.Drawing.Size(136, 497)
        Me.Personalize1.TabIndex = 1
        '
        'Users1
        '
        Me.Users1.BackColor = System.Drawing.Color.White
        Me.Users1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Users1.Location = New System.Drawing.Point(672, 0)
        Me.Users1.Name = "Users1"
        Me.Users1.Size = New System.Drawing.Size(235, 497)
        Me.Users1.TabIndex = 3
        Me.Users1.Visible = False
        '
        'Settings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(907, 497)
        Me.Controls.Add(Me.newGeneral)
        Me.Controls.Add(Me.Personalize1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Users1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Settings"
        Me.Text = "Settings"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.img_general, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_users.ResumeLayout(False)
        Me.pnl_users.PerformLayout()
        CType(Me.img_users, System.ComponentModel.ISupportInitialize).EndInit()
        Me.personalize.ResumeLayout(False)
        Me.personalize.PerformLayout()
        CType(Me.img_personalize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lbl_settings As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents personalize As System.Windows.Forms.Panel
    Friend WithEvents img_personalize As System.Windows.Forms.PictureBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents img_general As System.Windows.Forms.PictureBox
    Friend WithEvents Personalize1 As Windows8Lock.personalize
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents newGeneral As Windows8Lock.general
    Friend WithEvents pnl_users As System.Windows.Forms.Panel
    Friend WithEvents img_users As System.Windows.Forms.PictureBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Altf4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Users1 As Windows8Lock.users
End Class
