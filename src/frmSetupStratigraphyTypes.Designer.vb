<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetupStratigraphyTypes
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
        Me.components = New System.ComponentModel.Container
        Me.GarsavoSoftwareDataSet = New LanveDex.GarsavoSoftwareDataSet
        Me.GarsavoSoftwareDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.grdStratTypes = New System.Windows.Forms.DataGridView
        Me.StratTypeCdeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StratNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StratDescDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UserCdeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UserDtmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SpGetStratigraphyTypesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SpGetStratigraphyTypesTableAdapter = New LanveDex.GarsavoSoftwareDataSetTableAdapters.spGetStratigraphyTypesTableAdapter
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnNew = New System.Windows.Forms.Button
        Me.btnEdit = New System.Windows.Forms.Button
        CType(Me.GarsavoSoftwareDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GarsavoSoftwareDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdStratTypes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpGetStratigraphyTypesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GarsavoSoftwareDataSet
        '
        Me.GarsavoSoftwareDataSet.DataSetName = "GarsavoSoftwareDataSet"
        Me.GarsavoSoftwareDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GarsavoSoftwareDataSetBindingSource
        '
        Me.GarsavoSoftwareDataSetBindingSource.DataSource = Me.GarsavoSoftwareDataSet
        Me.GarsavoSoftwareDataSetBindingSource.Position = 0
        '
        'grdStratTypes
        '
        Me.grdStratTypes.AutoGenerateColumns = False
        Me.grdStratTypes.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.grdStratTypes.BackgroundColor = System.Drawing.Color.White
        Me.grdStratTypes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdStratTypes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StratTypeCdeDataGridViewTextBoxColumn, Me.StratNoDataGridViewTextBoxColumn, Me.StratDescDataGridViewTextBoxColumn, Me.UserCdeDataGridViewTextBoxColumn, Me.UserDtmDataGridViewTextBoxColumn})
        Me.grdStratTypes.DataSource = Me.SpGetStratigraphyTypesBindingSource
        Me.grdStratTypes.Location = New System.Drawing.Point(9, 9)
        Me.grdStratTypes.MultiSelect = False
        Me.grdStratTypes.Name = "grdStratTypes"
        Me.grdStratTypes.ReadOnly = True
        Me.grdStratTypes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdStratTypes.Size = New System.Drawing.Size(521, 263)
        Me.grdStratTypes.TabIndex = 0
        '
        'StratTypeCdeDataGridViewTextBoxColumn
        '
        Me.StratTypeCdeDataGridViewTextBoxColumn.DataPropertyName = "stratTypeCde"
        Me.StratTypeCdeDataGridViewTextBoxColumn.HeaderText = "stratTypeCde"
        Me.StratTypeCdeDataGridViewTextBoxColumn.Name = "StratTypeCdeDataGridViewTextBoxColumn"
        Me.StratTypeCdeDataGridViewTextBoxColumn.ReadOnly = True
        Me.StratTypeCdeDataGridViewTextBoxColumn.Visible = False
        '
        'StratNoDataGridViewTextBoxColumn
        '
        Me.StratNoDataGridViewTextBoxColumn.DataPropertyName = "stratNo"
        Me.StratNoDataGridViewTextBoxColumn.HeaderText = "Stratigraphy Type Number"
        Me.StratNoDataGridViewTextBoxColumn.Name = "StratNoDataGridViewTextBoxColumn"
        Me.StratNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StratDescDataGridViewTextBoxColumn
        '
        Me.StratDescDataGridViewTextBoxColumn.DataPropertyName = "stratDesc"
        Me.StratDescDataGridViewTextBoxColumn.HeaderText = "Stratigraphy Type Name"
        Me.StratDescDataGridViewTextBoxColumn.Name = "StratDescDataGridViewTextBoxColumn"
        Me.StratDescDataGridViewTextBoxColumn.ReadOnly = True
        '
        'UserCdeDataGridViewTextBoxColumn
        '
        Me.UserCdeDataGridViewTextBoxColumn.DataPropertyName = "userCde"
        Me.UserCdeDataGridViewTextBoxColumn.HeaderText = "userCde"
        Me.UserCdeDataGridViewTextBoxColumn.Name = "UserCdeDataGridViewTextBoxColumn"
        Me.UserCdeDataGridViewTextBoxColumn.ReadOnly = True
        Me.UserCdeDataGridViewTextBoxColumn.Visible = False
        '
        'UserDtmDataGridViewTextBoxColumn
        '
        Me.UserDtmDataGridViewTextBoxColumn.DataPropertyName = "userDtm"
        Me.UserDtmDataGridViewTextBoxColumn.HeaderText = "userDtm"
        Me.UserDtmDataGridViewTextBoxColumn.Name = "UserDtmDataGridViewTextBoxColumn"
        Me.UserDtmDataGridViewTextBoxColumn.ReadOnly = True
        Me.UserDtmDataGridViewTextBoxColumn.Visible = False
        '
        'SpGetStratigraphyTypesBindingSource
        '
        Me.SpGetStratigraphyTypesBindingSource.DataMember = "spGetStratigraphyTypes"
        Me.SpGetStratigraphyTypesBindingSource.DataSource = Me.GarsavoSoftwareDataSet
        '
        'SpGetStratigraphyTypesTableAdapter
        '
        Me.SpGetStratigraphyTypesTableAdapter.ClearBeforeFill = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(456, 278)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 101
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(375, 278)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 99
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnNew
        '
        Me.btnNew.Location = New System.Drawing.Point(213, 278)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(75, 23)
        Me.btnNew.TabIndex = 98
        Me.btnNew.Text = "New..."
        Me.btnNew.UseVisualStyleBackColor = True
        '
        'btnEdit
        '
        Me.btnEdit.Location = New System.Drawing.Point(294, 278)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 102
        Me.btnEdit.Text = "Edit"
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'frmSetupStratigraphyTypes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(539, 308)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.grdStratTypes)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSetupStratigraphyTypes"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setup Stratigraphy Types"
        CType(Me.GarsavoSoftwareDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GarsavoSoftwareDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdStratTypes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpGetStratigraphyTypesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GarsavoSoftwareDataSet As LanveDex.GarsavoSoftwareDataSet
    Friend WithEvents GarsavoSoftwareDataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents grdStratTypes As System.Windows.Forms.DataGridView
    Friend WithEvents SpGetStratigraphyTypesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SpGetStratigraphyTypesTableAdapter As LanveDex.GarsavoSoftwareDataSetTableAdapters.spGetStratigraphyTypesTableAdapter
    Friend WithEvents StratTypeCdeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StratNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StratDescDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserCdeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserDtmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnNew As System.Windows.Forms.Button
    Friend WithEvents btnEdit As System.Windows.Forms.Button
End Class
