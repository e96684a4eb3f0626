<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetupUserDefinedFields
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
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.txtField1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtField2 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtField3 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtField4 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtField5 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtField6 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtField7 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtField8 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtField9 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtField10 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.LanveDex.My.Resources.Resources.Icon_only
        Me.PictureBox1.Location = New System.Drawing.Point(453, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(68, 67)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 100
        Me.PictureBox1.TabStop = False
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(446, 507)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 12
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Enabled = False
        Me.btnSave.Location = New System.Drawing.Point(284, 507)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 10
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'txtField1
        '
        Me.txtField1.BackColor = System.Drawing.Color.Orange
        Me.txtField1.Location = New System.Drawing.Point(167, 36)
        Me.txtField1.MaxLength = 48
        Me.txtField1.Name = "txtField1"
        Me.txtField1.Size = New System.Drawing.Size(261, 20)
        Me.txtField1.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(35, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(114, 13)
        Me.Label2.TabIndex = 98
        Me.Label2.Text = "Geology Field Name 1:"
        '
        'txtField2
        '
        Me.txtField2.BackColor = System.Drawing.Color.Orange
        Me.txtField2.Location = New System.Drawing.Point(167, 80)
        Me.txtField2.MaxLength = 48
        Me.txtField2.Name = "txtField2"
        Me.txtField2.Size = New System.Drawing.Size(261, 20)
        Me.txtField2.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(35, 83)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(114, 13)
        Me.Label1.TabIndex = 104
        Me.Label1.Text = "Geology Field Name 2:"
        '
        'txtField3
        '
        Me.txtField3.BackColor = System.Drawing.Color.Orange
        Me.txtField3.Location = New System.Drawing.Point(167, 124)
        Me.txtField3.MaxLength = 48
        Me.txtField3.Name = "txtField3"
        Me.txtField3.Size = New System.Drawing.Size(261, 20)
        Me.txtField3.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(35, 127)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(114, 13)
        Me.Label3.TabIndex = 106
        Me.Label3.Text = "Geology Field Name 3:"
        '
        'txtField4
        '
        Me.txtField4.BackColor = System.Drawing.Color.Orange
        Me.txtField4.Location = New System.Drawing.Point(167, 168)
        Me.txtField4.MaxLength = 48
        Me.txtField4.Name = "txtField4"
        Me.txtField4.Size = New System.Drawing.Size(261, 20)
        Me.txtField4.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(35, 171)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(114, 13)
        Me.Label4.TabIndex = 108
        Me.Label4.Text = "Geology Field Name 4:"
        '
        'txtField5
        '
        Me.txtField5.BackColor = System.Drawing.Color.Orange
        Me.txtField5.Location = New System.Drawing.Point(167, 212)
        Me.txtField5.MaxLength = 48
        Me.txtField5.Name = "txtField5"
        Me.txtField5.Size = New System.Drawing.Size(261, 20)
        Me.txtField5.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(35, 215)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(114, 13)
        Me.Label5.TabIndex = 110
        Me.Label5.Text = "Geology Field Name 5:"
        '
        'txtField6
        '
        Me.txtField6.BackColor = System.Drawing.Color.Orange
        Me.txtField6.Location = New System.Drawing.Point(167, 282)
        Me.txtField6.MaxLength = 48
        Me.txtField6.Name = "txtField6"
        Me.txtField6.Size = New System.Drawing.Size(261, 20)
        Me.txtField6.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(35, 285)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(114, 13)
        Me.Label6.TabIndex = 112
        Me.Label6.Text = "Geology Field Name 6:"
        '
        'txtField7
        '
        Me.txtField7.BackColor = System.Drawing.Color.Orange
        Me.txtField7.Location = New System.Drawing.Point(167, 326)
        Me.txtField7.MaxLength = 48
        Me.txtField7.Name = "txtField7"
        Me.txtField7.Size = New System.Drawing.Size(261, 20)
        Me.txtField7.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(35, 329)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(114, 13)
        Me.Label7.TabIndex = 114
        Me.Label7.Text = "Geology Field Name 7:"
        '
        'txtField8
        '
        Me.txtField8.BackColor = System.Drawing.Color.Orange
        Me.txtField8.Location = New System.Drawing.Point(167, 370)
        Me.txtField8.MaxLength = 48
        Me.txtField8.Name = "txtField8"
        Me.txtField8.Size = New System.Drawing.Size(261, 20)
        Me.txtField8.TabIndex = 7
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(35, 373)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(114, 13)
        Me.Label8.TabIndex = 116
        Me.Label8.Text = "Geology Field Name 8:"
        '
        'txtField9
        '
        Me.txtField9.BackColor = System.Drawing.Color.Orange
        Me.txtField9.Location = New System.Drawing.Point(167, 414)
        Me.txtField9.MaxLength = 48
        Me.txtField9.Name = "txtField9"
        Me.txtField9.Size = New System.Drawing.Size(261, 20)
        Me.txtField9.TabIndex = 8
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(35, 417)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(114, 13)
        Me.Label9.TabIndex = 118
        Me.Label9.Text = "Geology Field Name 9:"
        '
        'txtField10
        '
        Me.txtField10.BackColor = System.Drawing.Color.Orange
        Me.txtField10.Location = New System.Drawing.Point(167, 458)
        Me.txtField10.MaxLength = 48
        Me.txtField10.Name = "txtField10"
        Me.txtField10.Size = New System.Drawing.Size(261, 20)
        Me.txtField10.TabIndex = 9
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(35, 461)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(120, 13)
        Me.Label10.TabIndex = 120
        Me.Label10.Text = "Geology Field Name 10:"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(365, 507)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 11
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(35, 12)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(59, 13)
        Me.Label11.TabIndex = 121
        Me.Label11.Text = "Lookups:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(35, 252)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(46, 13)
        Me.Label12.TabIndex = 122
        Me.Label12.Text = "Inputs:"
        '
        'frmSetupUserDefinedFields
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(542, 550)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.txtField10)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtField9)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtField8)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtField7)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtField6)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtField5)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtField4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtField3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtField2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.txtField1)
        Me.Controls.Add(Me.Label2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSetupUserDefinedFields"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setup User Defined Geology Fields"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents txtField1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtField2 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtField3 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtField4 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtField5 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtField6 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtField7 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtField8 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtField9 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtField10 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
End Class
