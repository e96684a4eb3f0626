<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDataEditorDataSets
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
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtDataSetName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents chkUseAssayTable As System.Windows.Forms.CheckBox
    Friend WithEvents chkUseCoreInfoTable As System.Windows.Forms.CheckBox
    Friend WithEvents chkUseGeologyTable As System.Windows.Forms.CheckBox
    Friend WithEvents chkUseRecoveryTable As System.Windows.Forms.CheckBox
    Friend WithEvents chkUseStratigraphyTable As System.Windows.Forms.CheckBox
    Friend WithEvents chkUseSurveyTable As System.Windows.Forms.CheckBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtDataSetName = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.chkUseAssayTable = New System.Windows.Forms.CheckBox
        Me.chkUseCoreInfoTable = New System.Windows.Forms.CheckBox
        Me.chkUseGeologyTable = New System.Windows.Forms.CheckBox
        Me.chkUseRecoveryTable = New System.Windows.Forms.CheckBox
        Me.chkUseStratigraphyTable = New System.Windows.Forms.CheckBox
        Me.chkUseSurveyTable = New System.Windows.Forms.CheckBox
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(14, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Data Set Name:"
        '
        'txtDataSetName
        '
        Me.txtDataSetName.BackColor = System.Drawing.Color.DarkOrange
        Me.txtDataSetName.Location = New System.Drawing.Point(125, 13)
        Me.txtDataSetName.Name = "txtDataSetName"
        Me.txtDataSetName.Size = New System.Drawing.Size(244, 20)
        Me.txtDataSetName.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(14, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Data To Use:"
        '
        'chkUseAssayTable
        '
        Me.chkUseAssayTable.AutoSize = True
        Me.chkUseAssayTable.Location = New System.Drawing.Point(125, 51)
        Me.chkUseAssayTable.Name = "chkUseAssayTable"
        Me.chkUseAssayTable.Size = New System.Drawing.Size(54, 17)
        Me.chkUseAssayTable.TabIndex = 3
        Me.chkUseAssayTable.Text = "Assay"
        Me.chkUseAssayTable.UseVisualStyleBackColor = True
        '
        'chkUseCoreInfoTable
        '
        Me.chkUseCoreInfoTable.AutoSize = True
        Me.chkUseCoreInfoTable.Location = New System.Drawing.Point(125, 79)
        Me.chkUseCoreInfoTable.Name = "chkUseCoreInfoTable"
        Me.chkUseCoreInfoTable.Size = New System.Drawing.Size(103, 17)
        Me.chkUseCoreInfoTable.TabIndex = 4
        Me.chkUseCoreInfoTable.Text = "Core Information"
        Me.chkUseCoreInfoTable.UseVisualStyleBackColor = True
        '
        'chkUseGeologyTable
        '
        Me.chkUseGeologyTable.AutoSize = True
        Me.chkUseGeologyTable.Location = New System.Drawing.Point(125, 107)
        Me.chkUseGeologyTable.Name = "chkUseGeologyTable"
        Me.chkUseGeologyTable.Size = New System.Drawing.Size(65, 17)
        Me.chkUseGeologyTable.TabIndex = 5
        Me.chkUseGeologyTable.Text = "Geology"
        Me.chkUseGeologyTable.UseVisualStyleBackColor = True
        '
        'chkUseRecoveryTable
        '
        Me.chkUseRecoveryTable.AutoSize = True
        Me.chkUseRecoveryTable.Location = New System.Drawing.Point(125, 135)
        Me.chkUseRecoveryTable.Name = "chkUseRecoveryTable"
        Me.chkUseRecoveryTable.Size = New System.Drawing.Size(72, 17)
        Me.chkUseRecoveryTable.TabIndex = 6
        Me.chkUseRecoveryTable.Text = "Recovery"
        Me.chkUseRecoveryTable.UseVisualStyleBackColor = True
        '
        'chkUseStratigraphyTable
        '
        Me.chkUseStratigraphyTable.AutoSize = True
        Me.chkUseStratigraphyTable.Location = New System.Drawing.Point(125, 163)
        Me.chkUseStratigraphyTable.Name = "chkUseStratigraphyTable"
        Me.chkUseStratigraphyTable.Size = New System.Drawing.Size(82, 17)
        Me.chkUseStratigraphyTable.TabIndex = 7
        Me.chkUseStratigraphyTable.Text = "Stratigraphy"
        Me.chkUseStratigraphyTable.UseVisualStyleBackColor = True
        '
        'chkUseSurveyTable
        '
        Me.chkUseSurveyTable.AutoSize = True
        Me.chkUseSurveyTable.Location = New System.Drawing.Point(125, 191)
        Me.chkUseSurveyTable.Name = "chkUseSurveyTable"
        Me.chkUseSurveyTable.Size = New System.Drawing.Size(59, 17)
        Me.chkUseSurveyTable.TabIndex = 8
        Me.chkUseSurveyTable.Text = "Survey"
        Me.chkUseSurveyTable.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.ForeColor = System.Drawing.Color.Orange
        Me.btnOK.Location = New System.Drawing.Point(213, 206)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 9
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.Orange
        Me.btnCancel.Location = New System.Drawing.Point(294, 206)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 10
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmDataEditorDataSets
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(381, 235)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.chkUseSurveyTable)
        Me.Controls.Add(Me.chkUseStratigraphyTable)
        Me.Controls.Add(Me.chkUseRecoveryTable)
        Me.Controls.Add(Me.chkUseGeologyTable)
        Me.Controls.Add(Me.chkUseCoreInfoTable)
        Me.Controls.Add(Me.chkUseAssayTable)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtDataSetName)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDataEditorDataSets"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Data Set Properties"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
