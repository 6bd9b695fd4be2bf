<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class general
    Inherits System.Windows.Forms.UserControl

    'UserControl invalida Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbl_hibernate = New System.Windows.Forms.Label()
        Me.Switch_hibernate = New Windows8Lock.switch()
        Me.Switch_sleep = New Windows8Lock.switch()
        Me.lbl_sleep = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.on_off_timer = New System.Windows.Forms.Timer(Me.components)
        Me.Panel2.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel3.Location = New System.Drawing.Point(763, 135)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(85, 340)
        Me.Panel3.TabIndex = 8
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(81, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(767, 135)
        Me.Panel2.TabIndex = 6
        '
        'Panel1
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(81, 475)
        Me.Panel1.TabIndex = 7
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 16.0!)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(3, 77)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 30)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Suspend"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(85, 153)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 20)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Hibernate"
        '
        'lbl_hibernate
        '
        Me.lbl_hibernate.AutoSize = True
        Me.lbl_hibernate.Font = New System.Drawing.Font("Segoe UI Semibold", 11.0!)
        Me.lbl_hibernate.ForeColor = System.Drawing.Color.Black
        Me.lbl_hibernate.Location = New System.Drawing.Point(85, 182)
        Me.lbl_hibernate.Name = "lbl_hibernate"
        Me.lbl_hibernate.Size = New System.Drawing.Size(29, 20)
        Me.lbl_hibernate.TabIndex = 10
        Me.lbl_hibernate.Text = "On"
        '
        'Switch_hibernate
        '
        Me.Switch_hibernate.Location = New System.Drawing.Point(221, 182)
        Me.Switch_hibernate.Name = "Switch_hibernate"
        Me.Switch_hibernate.Size = New System.Drawing.Size(50, 19)
        Me.Switch_hibernate.TabIndex = 11
        '
        'Switch_sleep
        '
        Me.Switch_sleep.Location = New System.Drawing.Point(221, 263)
        Me.Switch_sleep.Name = "Switch_sleep"
        Me.Switch_sleep.Size = New System.Drawing.Size(50, 19)
        Me.Switch_sleep.TabIndex = 14
        '
        'lbl_sleep
        '
        Me.lbl_sleep.AutoSize = True
        Me.lbl_sleep.Font = New System.Drawing.Font("Segoe UI Semibold", 11.0!)
        Me.lbl_sleep.ForeColor = System.Drawing.Color.Black
        Me.lbl_sleep.Location = New System.Drawing.Point(85, 263)
        Me.lbl_sleep.Name = "lbl_sleep"
        Me.lbl_sleep.Size = New System.Drawing.Size(30, 20)
        Me.lbl_sleep.TabIndex = 13
        Me.lbl_sleep.Text = "Off"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(85, 233)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(43, 20)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Sleep"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.NumericUpDown1.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown1.Location = New System.Drawing.Point(87, 366)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {240, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(372, 27)
        Me.NumericUpDown1.TabIndex = 16
        Me.NumericUpDown1.ThousandsSeparator = True
        Me.NumericUpDown1.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.time
        Me.PictureBox1.Location = New System.Drawing.Point(87, 331)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(54, 19)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 17
        Me.PictureBox1.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(463, 368)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(35, 20)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "Min."
        '
        'on_off_timer
        '
        Me.on_off_timer.Enabled = True
        Me.on_off_timer.Interval = 1
        '
        'general
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.Switch_sleep)
        Me.Controls.Add(Me.lbl_sleep)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Switch_hibernate)
        Me.Controls.Add(Me.lbl_hibernate)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "general"
        Me.Size = New System.Drawing.Size(848, 475)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbl_hibernate As System.Windows.Forms.Label
    Friend WithEvents Switch_hibernate As Windows8Lock.switch
    Friend WithEvents Switch_sleep As Windows8Lock.switch
    Friend WithEvents lbl_sleep As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents on_off_timer As System.Windows.Forms.Timer

End Class
