<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetupLithology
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
        Me.cmbLithology = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnNew = New System.Windows.Forms.Button()
        Me.txtLithology = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnColor = New System.Windows.Forms.Button()
        Me.picPImage = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtPColor = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cdColor = New System.Windows.Forms.ColorDialog()
        Me.fdFile = New System.Windows.Forms.OpenFileDialog()
        Me.btnImage = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.LanveDex.My.Resources.Resources.Icon_only
        Me.PictureBox1.Location = New System.Drawing.Point(377, 10)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(68, 67)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 91
        Me.PictureBox1.TabStop = False
        '
        'cmbLithology
        '
        Me.cmbLithology.BackColor = System.Drawing.Color.Orange
        Me.cmbLithology.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLithology.FormattingEnabled = True
        Me.cmbLithology.Location = New System.Drawing.Point(17, 61)
        Me.cmbLithology.Name = "cmbLithology"
        Me.cmbLithology.Size = New System.Drawing.Size(266, 21)
        Me.cmbLithology.TabIndex = 83
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(14, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(126, 13)
        Me.Label1.TabIndex = 90
        Me.Label1.Text = "Select a Lithology to edit:"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(370, 392)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 88
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Enabled = False
        Me.btnSave.Location = New System.Drawing.Point(289, 392)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 87
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Enabled = False
        Me.btnDelete.Location = New System.Drawing.Point(208, 392)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 86
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnNew
        '
        Me.btnNew.Location = New System.Drawing.Point(127, 392)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(75, 23)
        Me.btnNew.TabIndex = 85
        Me.btnNew.Text = "New..."
        Me.btnNew.UseVisualStyleBackColor = True
        '
        'txtLithology
        '
        Me.txtLithology.BackColor = System.Drawing.Color.Orange
        Me.txtLithology.Location = New System.Drawing.Point(16, 147)
        Me.txtLithology.MaxLength = 24
        Me.txtLithology.Name = "txtLithology"
        Me.txtLithology.Size = New System.Drawing.Size(267, 20)
        Me.txtLithology.TabIndex = 84
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 113)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 13)
        Me.Label2.TabIndex = 89
        Me.Label2.Text = "Lithology Name:"
        '
        'btnColor
        '
        Me.btnColor.Location = New System.Drawing.Point(212, 264)
        Me.btnColor.Name = "btnColor"
        Me.btnColor.Size = New System.Drawing.Size(71, 23)
        Me.btnColor.TabIndex = 113
        Me.btnColor.Text = "Pick Color"
        Me.btnColor.UseVisualStyleBackColor = True
        '
        'picPImage
        '
        Me.picPImage.BackColor = System.Drawing.Color.Orange
        Me.picPImage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picPImage.Location = New System.Drawing.Point(16, 238)
        Me.picPImage.Name = "picPImage"
        Me.picPImage.Size = New System.Drawing.Size(152, 116)
        Me.picPImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picPImage.TabIndex = 112
        Me.picPImage.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(13, 204)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(71, 13)
        Me.Label5.TabIndex = 111
        Me.Label5.Text = "Profile Image:"
        '
        'txtPColor
        '
        Me.txtPColor.BackColor = System.Drawing.Color.White
        Me.txtPColor.Location = New System.Drawing.Point(212, 238)
        Me.txtPColor.MaxLength = 8
        Me.txtPColor.Name = "txtPColor"
        Me.txtPColor.Size = New System.Drawing.Size(71, 20)
        Me.txtPColor.TabIndex = 109
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(209, 204)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(66, 13)
        Me.Label4.TabIndex = 110
        Me.Label4.Text = "Profile Color:"
        '
        'fdFile
        '
        Me.fdFile.FileName = "OpenFileDialog1"
        '
        'btnImage
        '
        Me.btnImage.Location = New System.Drawing.Point(16, 392)
        Me.btnImage.Name = "btnImage"
        Me.btnImage.Size = New System.Drawing.Size(71, 23)
        Me.btnImage.TabIndex = 114
        Me.btnImage.Text = "Image..."
        Me.btnImage.UseVisualStyleBackColor = True
        '
        'frmSetupLithology
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(461, 436)
        Me.Controls.Add(Me.btnImage)
        Me.Controls.Add(Me.btnColor)
        Me.Controls.Add(Me.picPImage)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtPColor)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.cmbLithology)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.txtLithology)
        Me.Controls.Add(Me.Label2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSetupLithology"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Setup Lithology"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents cmbLithology As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnNew As System.Windows.Forms.Button
    Friend WithEvents txtLithology As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnColor As System.Windows.Forms.Button
    Friend WithEvents picPImage As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtPColor As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cdColor As System.Windows.Forms.ColorDialog
    Friend WithEvents fdFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnImage As System.Windows.Forms.Button
End Class
