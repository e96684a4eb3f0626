<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetupStratigraphyTypesEdit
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
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.txtSNo = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtSType = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtPColor = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.picPImage = New System.Windows.Forms.PictureBox()
        Me.btnColor = New System.Windows.Forms.Button()
        Me.cdColor = New System.Windows.Forms.ColorDialog()
        Me.fdFile = New System.Windows.Forms.OpenFileDialog()
        Me.btnImage = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Icon_only
        Me.PictureBox1.Location = New System.Drawing.Point(384, 16)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(68, 67)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 100
        Me.PictureBox1.TabStop = False
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(377, 357)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 97
        Me.btnClose.Text = "Cancel"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(296, 357)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 96
        Me.btnSave.Text = "OK"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'txtSNo
        '
        Me.txtSNo.BackColor = System.Drawing.Color.Orange
        Me.txtSNo.Location = New System.Drawing.Point(23, 125)
        Me.txtSNo.MaxLength = 8
        Me.txtSNo.Name = "txtSNo"
        Me.txtSNo.Size = New System.Drawing.Size(152, 20)
        Me.txtSNo.TabIndex = 93
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 91)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(106, 13)
        Me.Label2.TabIndex = 98
        Me.Label2.Text = "Stratigraphy Number:"
        '
        'txtSType
        '
        Me.txtSType.BackColor = System.Drawing.Color.Orange
        Me.txtSType.Location = New System.Drawing.Point(219, 125)
        Me.txtSType.MaxLength = 8
        Me.txtSType.Name = "txtSType"
        Me.txtSType.Size = New System.Drawing.Size(152, 20)
        Me.txtSType.TabIndex = 101
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(216, 91)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(124, 13)
        Me.Label3.TabIndex = 102
        Me.Label3.Text = "Stratigraphy Type Name:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(20, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(137, 13)
        Me.Label1.TabIndex = 103
        Me.Label1.Text = "Edit Stratigraphy Type:"
        '
        'txtPColor
        '
        Me.txtPColor.BackColor = System.Drawing.Color.Orange
        Me.txtPColor.Location = New System.Drawing.Point(219, 210)
        Me.txtPColor.MaxLength = 8
        Me.txtPColor.Name = "txtPColor"
        Me.txtPColor.Size = New System.Drawing.Size(74, 20)
        Me.txtPColor.TabIndex = 104
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(216, 176)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(66, 13)
        Me.Label4.TabIndex = 105
        Me.Label4.Text = "Profile Color:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(20, 176)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(71, 13)
        Me.Label5.TabIndex = 106
        Me.Label5.Text = "Profile Image:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'picPImage
        '
        Me.picPImage.BackColor = System.Drawing.Color.Orange
        Me.picPImage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picPImage.Location = New System.Drawing.Point(23, 210)
        Me.picPImage.Name = "picPImage"
        Me.picPImage.Size = New System.Drawing.Size(152, 116)
        Me.picPImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picPImage.TabIndex = 107
        Me.picPImage.TabStop = False
        '
        'btnColor
        '
        Me.btnColor.Location = New System.Drawing.Point(219, 236)
        Me.btnColor.Name = "btnColor"
        Me.btnColor.Size = New System.Drawing.Size(74, 23)
        Me.btnColor.TabIndex = 108
        Me.btnColor.Text = "Pick Color"
        Me.btnColor.UseVisualStyleBackColor = True
        '
        'fdFile
        '
        Me.fdFile.FileName = "OpenFileDialog1"
        '
        'btnImage
        '
        Me.btnImage.Location = New System.Drawing.Point(23, 357)
        Me.btnImage.Name = "btnImage"
        Me.btnImage.Size = New System.Drawing.Size(74, 23)
        Me.btnImage.TabIndex = 109
        Me.btnImage.Text = "Image..."
        Me.btnImage.UseVisualStyleBackColor = True
        '
        'frmSetupStratigraphyTypesEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(476, 392)
        Me.Controls.Add(Me.btnImage)
        Me.Controls.Add(Me.btnColor)
        Me.Controls.Add(Me.picPImage)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtPColor)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtSType)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.txtSNo)
        Me.Controls.Add(Me.Label2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSetupStratigraphyTypesEdit"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setup Stratigraphy Types"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents txtSNo As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtSType As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtPColor As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents picPImage As System.Windows.Forms.PictureBox
    Friend WithEvents btnColor As System.Windows.Forms.Button
    Friend WithEvents cdColor As System.Windows.Forms.ColorDialog
    Friend WithEvents fdFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnImage As System.Windows.Forms.Button
End Class
