<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetupWorkingPlaces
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
        Me.cmbWP = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnNew = New System.Windows.Forms.Button()
        Me.txtWP = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbShaft = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbLevel = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmbDirection = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cmbLine = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cmbPanel = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.txtOther = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btnAutoName = New System.Windows.Forms.Button()
        Me.btnUseAlias = New System.Windows.Forms.Button()
        Me.txtOtherAlias = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmbWP
        '
        Me.cmbWP.BackColor = System.Drawing.Color.Orange
        Me.cmbWP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbWP.FormattingEnabled = True
        Me.cmbWP.Location = New System.Drawing.Point(28, 58)
        Me.cmbWP.Name = "cmbWP"
        Me.cmbWP.Size = New System.Drawing.Size(261, 21)
        Me.cmbWP.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(25, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(185, 13)
        Me.Label1.TabIndex = 69
        Me.Label1.Text = "Select a Working Place to edit:"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(694, 533)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 11
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Enabled = False
        Me.btnSave.Location = New System.Drawing.Point(613, 533)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 10
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Enabled = False
        Me.btnDelete.Location = New System.Drawing.Point(532, 533)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 9
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnNew
        '
        Me.btnNew.Location = New System.Drawing.Point(451, 533)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(75, 23)
        Me.btnNew.TabIndex = 8
        Me.btnNew.Text = "New..."
        Me.btnNew.UseVisualStyleBackColor = True
        '
        'txtWP
        '
        Me.txtWP.BackColor = System.Drawing.Color.Orange
        Me.txtWP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWP.Location = New System.Drawing.Point(28, 167)
        Me.txtWP.MaxLength = 64
        Me.txtWP.Name = "txtWP"
        Me.txtWP.Size = New System.Drawing.Size(261, 20)
        Me.txtWP.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(25, 133)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(130, 13)
        Me.Label2.TabIndex = 63
        Me.Label2.Text = "Working Place Name:"
        '
        'cmbShaft
        '
        Me.cmbShaft.BackColor = System.Drawing.Color.Orange
        Me.cmbShaft.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbShaft.FormattingEnabled = True
        Me.cmbShaft.Location = New System.Drawing.Point(28, 326)
        Me.cmbShaft.Name = "cmbShaft"
        Me.cmbShaft.Size = New System.Drawing.Size(151, 21)
        Me.cmbShaft.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(25, 293)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 13)
        Me.Label3.TabIndex = 71
        Me.Label3.Text = "Shaft:"
        '
        'cmbLevel
        '
        Me.cmbLevel.BackColor = System.Drawing.Color.Orange
        Me.cmbLevel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLevel.FormattingEnabled = True
        Me.cmbLevel.Location = New System.Drawing.Point(28, 430)
        Me.cmbLevel.Name = "cmbLevel"
        Me.cmbLevel.Size = New System.Drawing.Size(151, 21)
        Me.cmbLevel.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(25, 397)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 13)
        Me.Label4.TabIndex = 73
        Me.Label4.Text = "Level:"
        '
        'cmbDirection
        '
        Me.cmbDirection.BackColor = System.Drawing.Color.Orange
        Me.cmbDirection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDirection.FormattingEnabled = True
        Me.cmbDirection.Location = New System.Drawing.Point(198, 430)
        Me.cmbDirection.Name = "cmbDirection"
        Me.cmbDirection.Size = New System.Drawing.Size(151, 21)
        Me.cmbDirection.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(195, 397)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(52, 13)
        Me.Label5.TabIndex = 75
        Me.Label5.Text = "Direction:"
        '
        'cmbLine
        '
        Me.cmbLine.BackColor = System.Drawing.Color.Orange
        Me.cmbLine.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLine.FormattingEnabled = True
        Me.cmbLine.Location = New System.Drawing.Point(370, 430)
        Me.cmbLine.Name = "cmbLine"
        Me.cmbLine.Size = New System.Drawing.Size(151, 21)
        Me.cmbLine.TabIndex = 7
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(367, 397)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(30, 13)
        Me.Label6.TabIndex = 77
        Me.Label6.Text = "Line:"
        '
        'cmbPanel
        '
        Me.cmbPanel.BackColor = System.Drawing.Color.Orange
        Me.cmbPanel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPanel.FormattingEnabled = True
        Me.cmbPanel.Location = New System.Drawing.Point(542, 430)
        Me.cmbPanel.Name = "cmbPanel"
        Me.cmbPanel.Size = New System.Drawing.Size(151, 21)
        Me.cmbPanel.TabIndex = 7
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(539, 397)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 13)
        Me.Label7.TabIndex = 79
        Me.Label7.Text = "Name or Panel:"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Icon_only
        Me.PictureBox1.Location = New System.Drawing.Point(714, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(68, 67)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 81
        Me.PictureBox1.TabStop = False
        '
        'txtOther
        '
        Me.txtOther.BackColor = System.Drawing.Color.Orange
        Me.txtOther.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOther.Location = New System.Drawing.Point(370, 167)
        Me.txtOther.MaxLength = 32
        Me.txtOther.Name = "txtOther"
        Me.txtOther.Size = New System.Drawing.Size(151, 20)
        Me.txtOther.TabIndex = 3
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(367, 133)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(67, 13)
        Me.Label8.TabIndex = 83
        Me.Label8.Text = "Other Name:"
        '
        'btnAutoName
        '
        Me.btnAutoName.BackColor = System.Drawing.Color.Orange
        Me.btnAutoName.Location = New System.Drawing.Point(135, 196)
        Me.btnAutoName.Name = "btnAutoName"
        Me.btnAutoName.Size = New System.Drawing.Size(75, 23)
        Me.btnAutoName.TabIndex = 84
        Me.btnAutoName.Text = "Auto Name"
        Me.btnAutoName.UseVisualStyleBackColor = False
        '
        'btnUseAlias
        '
        Me.btnUseAlias.BackColor = System.Drawing.Color.Orange
        Me.btnUseAlias.Location = New System.Drawing.Point(216, 196)
        Me.btnUseAlias.Name = "btnUseAlias"
        Me.btnUseAlias.Size = New System.Drawing.Size(75, 23)
        Me.btnUseAlias.TabIndex = 85
        Me.btnUseAlias.Text = "Use Other"
        Me.btnUseAlias.UseVisualStyleBackColor = False
        '
        'txtOtherAlias
        '
        Me.txtOtherAlias.BackColor = System.Drawing.Color.White
        Me.txtOtherAlias.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOtherAlias.Location = New System.Drawing.Point(542, 167)
        Me.txtOtherAlias.MaxLength = 32
        Me.txtOtherAlias.Name = "txtOtherAlias"
        Me.txtOtherAlias.Size = New System.Drawing.Size(151, 20)
        Me.txtOtherAlias.TabIndex = 86
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(539, 133)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(101, 13)
        Me.Label9.TabIndex = 87
        Me.Label9.Text = "Other Alias or Code:"
        '
        'frmSetupWorkingPlaces
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(794, 568)
        Me.Controls.Add(Me.txtOtherAlias)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.btnUseAlias)
        Me.Controls.Add(Me.btnAutoName)
        Me.Controls.Add(Me.txtOther)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.cmbPanel)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.cmbLine)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cmbDirection)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cmbLevel)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cmbShaft)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cmbWP)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.txtWP)
        Me.Controls.Add(Me.Label2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSetupWorkingPlaces"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setup Working Places"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmbWP As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnNew As System.Windows.Forms.Button
    Friend WithEvents txtWP As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbShaft As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbLevel As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbDirection As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmbLine As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmbPanel As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents txtOther As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnAutoName As System.Windows.Forms.Button
    Friend WithEvents btnUseAlias As System.Windows.Forms.Button
    Friend WithEvents txtOtherAlias As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
End Class
