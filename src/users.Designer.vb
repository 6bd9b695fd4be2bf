<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class users
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lbl_tittle = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lbl_user = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btn_default = New System.Windows.Forms.Button()
        Me.btn_browse = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btn_change_save = New System.Windows.Forms.Button()
        Me.txt_new = New System.Windows.Forms.TextBox()
        Me.txt_old = New System.Windows.Forms.TextBox()
        Me.lbl_new = New System.Windows.Forms.Label()
        Me.lbl_old = New System.Windows.Forms.Label()
        Me.lbl_succes_failure = New System.Windows.Forms.Label()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel3.Location = New System.Drawing.Point(502, 126)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(85, 399)
        Me.Panel3.TabIndex = 21
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.lbl_tittle)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(81, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(506, 126)
        Me.Panel2.TabIndex = 19
        '
        'lbl_tittle
        '
        Me.lbl_tittle.AutoSize = True
        Me.lbl_tittle.Font = New System.Drawing.Font("Segoe UI Light", 20.0!)
        Me.lbl_tittle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.lbl_tittle.Location = New System.Drawing.Point(-7, 70)
        Me.lbl_tittle.Name = "lbl_tittle"
        Me.lbl_tittle.Size = New System.Drawing.Size(161, 37)
        Me.lbl_tittle.TabIndex = 1
        Me.lbl_tittle.Text = "Your account"
        '
        'Panel1
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(81, 525)
        Me.Panel1.TabIndex = 20
        '
        'lbl_user
        '
        Me.lbl_user.AutoSize = True
        Me.lbl_user.Font = New System.Drawing.Font("Segoe UI Light", 19.0!)
        Me.lbl_user.ForeColor = System.Drawing.Color.FromArgb(CType(CType(133, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.lbl_user.Location = New System.Drawing.Point(143, 115)
        Me.lbl_user.Name = "lbl_user"
        Me.lbl_user.Size = New System.Drawing.Size(112, 36)
        Me.lbl_user.TabIndex = 2
        Me.lbl_user.Text = "Jordan"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(146, 149)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(102, 21)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "Local account"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.PictureBox1.Image = My.Resources.Resources.User_Profile
        Me.PictureBox1.Location = New System.Drawing.Point(81, 126)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 22
        Me.PictureBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(76, 200)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(388, 21)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "You can change your user image for extra customization."
        '
        'btn_default
        '
        Me.btn_default.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btn_default.FlatAppearance.BorderSize = 0
        Me.btn_default.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_default.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_default.Location = New System.Drawing.Point(162, 227)
        Me.btn_default.MaximumSize = New System.Drawing.Size(76, 32)
        Me.btn_default.Name = "btn_default"
        Me.btn_default.Size = New System.Drawing.Size(76, 32)
        Me.btn_default.TabIndex = 26
        Me.btn_default.Text = "Default"
        Me.btn_default.UseVisualStyleBackColor = False
        '
        'btn_browse
        '
        Me.btn_browse.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btn_browse.FlatAppearance.BorderSize = 0
        Me.btn_browse.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_browse.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_browse.Location = New System.Drawing.Point(80, 227)
        Me.btn_browse.MaximumSize = New System.Drawing.Size(76, 32)
        Me.btn_browse.Name = "btn_browse"
        Me.btn_browse.Size = New System.Drawing.Size(76, 32)
        Me.btn_browse.TabIndex = 25
        Me.btn_browse.Text = "Browse"
        Me.btn_browse.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI Light", 18.0!)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(73, 331)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(107, 32)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Password"
        '
        'btn_change_save
        '
        Me.btn_change_save.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btn_change_save.FlatAppearance.BorderSize = 0
        Me.btn_change_save.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_change_save.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_change_save.Location = New System.Drawing.Point(80, 375)
        Me.btn_change_save.Name = "btn_change_save"
        Me.btn_change_save.Size = New System.Drawing.Size(158, 32)
        Me.btn_change_save.TabIndex = 27
        Me.btn_change_save.Text = "Change Password"
        Me.btn_change_save.UseVisualStyleBackColor = False
        '
        'txt_new
        '
        Me.txt_new.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_new.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.txt_new.Location = New System.Drawing.Point(81, 462)
        Me.txt_new.MaxLength = 20
        Me.txt_new.Name = "txt_new"
        Me.txt_new.Size = New System.Drawing.Size(383, 27)
        Me.txt_new.TabIndex = 28
        Me.txt_new.UseSystemPasswordChar = True
        Me.txt_new.Visible = False
        '
        'txt_old
        '
        Me.txt_old.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_old.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.txt_old.Location = New System.Drawing.Point(81, 519)
        Me.txt_old.MaxLength = 20
        Me.txt_old.Name = "txt_old"
        Me.txt_old.Size = New System.Drawing.Size(383, 27)
        Me.txt_old.TabIndex = 29
        Me.txt_old.UseSystemPasswordChar = True
        Me.txt_old.Visible = False
        '
        'lbl_new
        '
        Me.lbl_new.AutoSize = True
        Me.lbl_new.Font = New System.Drawing.Font("Segoe UI Semibold", 11.0!)
        Me.lbl_new.ForeColor = System.Drawing.Color.Black
        Me.lbl_new.Location = New System.Drawing.Point(77, 439)
        Me.lbl_new.Name = "lbl_new"
        Me.lbl_new.Size = New System.Drawing.Size(108, 20)
        Me.lbl_new.TabIndex = 30
        Me.lbl_new.Text = "New password"
        Me.lbl_new.Visible = False
        '
        'lbl_old
        '
        Me.lbl_old.AutoSize = True
        Me.lbl_old.Font = New System.Drawing.Font("Segoe UI Semibold", 11.0!)
        Me.lbl_old.ForeColor = System.Drawing.Color.Black
        Me.lbl_old.Location = New System.Drawing.Point(79, 496)
        Me.lbl_old.Name = "lbl_old"
        Me.lbl_old.Size = New System.Drawing.Size(101, 20)
        Me.lbl_old.TabIndex = 31
        Me.lbl_old.Text = "Old password"
        Me.lbl_old.Visible = False
        '
        'lbl_succes_failure
        '
        Me.lbl_succes_failure.AutoSize = True
        Me.lbl_succes_failure.Font = New System.Drawing.Font("Segoe UI Semibold", 11.0!)
        Me.lbl_succes_failure.ForeColor = System.Drawing.Color.Black
        Me.lbl_succes_failure.Location = New System.Drawing.Point(244, 381)
        Me.lbl_succes_failure.Name = "lbl_succes_failure"
        Me.lbl_succes_failure.Size = New System.Drawing.Size(102, 20)
        Me.lbl_succes_failure.TabIndex = 32
        Me.lbl_succes_failure.Text = "succes_failure"
        Me.lbl_succes_failure.Visible = False
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.Filter = "PNG (*.png)|*.png|JPG (*.jpg)|*.jpg"
        Me.OpenFileDialog.RestoreDirectory = True
        Me.OpenFileDialog.Title = "Account Picture"
        '
        'users
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.lbl_succes_failure)
        Me.Controls.Add(Me.lbl_old)
        Me.Controls.Add(Me.lbl_new)
        Me.Controls.Add(Me.txt_old)
        Me.Controls.Add(Me.txt_new)
        Me.Controls.Add(Me.btn_change_save)
        Me.Controls.Add(Me.btn_default)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lbl_user)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btn_browse)
        Me.Controls.Add(Me.Label3)
        Me.Name = "users"
        Me.Size = New System.Drawing.Size(587, 525)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lbl_tittle As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_user As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btn_default As System.Windows.Forms.Button
    Friend WithEvents btn_browse As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btn_change_save As System.Windows.Forms.Button
    Friend WithEvents txt_new As System.Windows.Forms.TextBox
    Friend WithEvents txt_old As System.Windows.Forms.TextBox
    Friend WithEvents lbl_new As System.Windows.Forms.Label
    Friend WithEvents lbl_old As System.Windows.Forms.Label
    Friend WithEvents lbl_succes_failure As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog

End Class
