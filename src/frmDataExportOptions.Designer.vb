<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDataExportOptions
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
    Friend WithEvents lblCollars As System.Windows.Forms.Label
    Friend WithEvents rbtAllCollars As System.Windows.Forms.RadioButton
    Friend WithEvents rbtCurrentCollar As System.Windows.Forms.RadioButton
    Friend WithEvents lblFormat As System.Windows.Forms.Label
    Friend WithEvents cmbFormat As System.Windows.Forms.ComboBox
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblCollars = New System.Windows.Forms.Label
        Me.rbtAllCollars = New System.Windows.Forms.RadioButton
        Me.rbtCurrentCollar = New System.Windows.Forms.RadioButton
        Me.lblFormat = New System.Windows.Forms.Label
        Me.cmbFormat = New System.Windows.Forms.ComboBox
        Me.btnOk = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblCollars
        '
        Me.lblCollars.AutoSize = True
        Me.lblCollars.Location = New System.Drawing.Point(14, 13)
        Me.lblCollars.Name = "lblCollars"
        Me.lblCollars.Size = New System.Drawing.Size(55, 13)
        Me.lblCollars.TabIndex = 0
        Me.lblCollars.Text = "Export for:"
        '
        'rbtAllCollars
        '
        Me.rbtAllCollars.AutoSize = True
        Me.rbtAllCollars.Checked = True
        Me.rbtAllCollars.Location = New System.Drawing.Point(100, 11)
        Me.rbtAllCollars.Name = "rbtAllCollars"
        Me.rbtAllCollars.Size = New System.Drawing.Size(115, 17)
        Me.rbtAllCollars.TabIndex = 1
        Me.rbtAllCollars.TabStop = True
        Me.rbtAllCollars.Text = "All collars in the list"
        Me.rbtAllCollars.UseVisualStyleBackColor = True
        '
        'rbtCurrentCollar
        '
        Me.rbtCurrentCollar.AutoSize = True
        Me.rbtCurrentCollar.Location = New System.Drawing.Point(100, 34)
        Me.rbtCurrentCollar.Name = "rbtCurrentCollar"
        Me.rbtCurrentCollar.Size = New System.Drawing.Size(110, 17)
        Me.rbtCurrentCollar.TabIndex = 2
        Me.rbtCurrentCollar.Text = "The current collar"
        Me.rbtCurrentCollar.UseVisualStyleBackColor = True
        '
        'lblFormat
        '
        Me.lblFormat.AutoSize = True
        Me.lblFormat.Location = New System.Drawing.Point(14, 67)
        Me.lblFormat.Name = "lblFormat"
        Me.lblFormat.Size = New System.Drawing.Size(61, 13)
        Me.lblFormat.TabIndex = 3
        Me.lblFormat.Text = "File format:"
        '
        'cmbFormat
        '
        Me.cmbFormat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFormat.FormattingEnabled = True
        Me.cmbFormat.Items.AddRange(New Object() {"Comma separated text (*.csv)", "Tab separated text (*.txt)"})
        Me.cmbFormat.Location = New System.Drawing.Point(100, 64)
        Me.cmbFormat.Name = "cmbFormat"
        Me.cmbFormat.Size = New System.Drawing.Size(220, 21)
        Me.cmbFormat.TabIndex = 4
        '
        'btnOk
        '
        Me.btnOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOk.ForeColor = System.Drawing.Color.Orange
        Me.btnOk.Location = New System.Drawing.Point(164, 102)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 5
        Me.btnOk.Text = "OK"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.Orange
        Me.btnCancel.Location = New System.Drawing.Point(245, 102)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmDataExportOptions
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(334, 137)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.cmbFormat)
        Me.Controls.Add(Me.lblFormat)
        Me.Controls.Add(Me.rbtCurrentCollar)
        Me.Controls.Add(Me.rbtAllCollars)
        Me.Controls.Add(Me.lblCollars)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDataExportOptions"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Export Options"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
