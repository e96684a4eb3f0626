<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDataEditorFilter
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
        Me.grdFilters = New System.Windows.Forms.DataGridView
        Me.FilterCdeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DesurveyCdeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FilterTableDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AttributeNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OperatorTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FilterValueDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SpGetDesurveyFiltersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GarsavoSoftwareDataSet = New LanveDex.GarsavoSoftwareDataSet
        Me.txtValue = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmbColumnName = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmbOperator = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbTableName = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnApply = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnRemove = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.SpGetDesurveyFiltersTableAdapter = New LanveDex.GarsavoSoftwareDataSetTableAdapters.spGetDesurveyFiltersTableAdapter
        CType(Me.grdFilters, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpGetDesurveyFiltersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GarsavoSoftwareDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grdFilters
        '
        Me.grdFilters.AutoGenerateColumns = False
        Me.grdFilters.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.grdFilters.BackgroundColor = System.Drawing.Color.White
        Me.grdFilters.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdFilters.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FilterCdeDataGridViewTextBoxColumn, Me.DesurveyCdeDataGridViewTextBoxColumn, Me.FilterTableDataGridViewTextBoxColumn, Me.AttributeNameDataGridViewTextBoxColumn, Me.OperatorTypeDataGridViewTextBoxColumn, Me.FilterValueDataGridViewTextBoxColumn})
        Me.grdFilters.DataSource = Me.SpGetDesurveyFiltersBindingSource
        Me.grdFilters.Location = New System.Drawing.Point(3, 3)
        Me.grdFilters.MultiSelect = False
        Me.grdFilters.Name = "grdFilters"
        Me.grdFilters.ReadOnly = True
        Me.grdFilters.RowHeadersVisible = False
        Me.grdFilters.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdFilters.Size = New System.Drawing.Size(515, 190)
        Me.grdFilters.TabIndex = 18
        '
        'FilterCdeDataGridViewTextBoxColumn
        '
        Me.FilterCdeDataGridViewTextBoxColumn.DataPropertyName = "filterCde"
        Me.FilterCdeDataGridViewTextBoxColumn.HeaderText = "filterCde"
        Me.FilterCdeDataGridViewTextBoxColumn.Name = "FilterCdeDataGridViewTextBoxColumn"
        Me.FilterCdeDataGridViewTextBoxColumn.ReadOnly = True
        Me.FilterCdeDataGridViewTextBoxColumn.Visible = False
        '
        'DesurveyCdeDataGridViewTextBoxColumn
        '
        Me.DesurveyCdeDataGridViewTextBoxColumn.DataPropertyName = "desurveyCde"
        Me.DesurveyCdeDataGridViewTextBoxColumn.HeaderText = "desurveyCde"
        Me.DesurveyCdeDataGridViewTextBoxColumn.Name = "DesurveyCdeDataGridViewTextBoxColumn"
        Me.DesurveyCdeDataGridViewTextBoxColumn.ReadOnly = True
        Me.DesurveyCdeDataGridViewTextBoxColumn.Visible = False
        '
        'FilterTableDataGridViewTextBoxColumn
        '
        Me.FilterTableDataGridViewTextBoxColumn.DataPropertyName = "filterTable"
        Me.FilterTableDataGridViewTextBoxColumn.HeaderText = "Table Name"
        Me.FilterTableDataGridViewTextBoxColumn.Name = "FilterTableDataGridViewTextBoxColumn"
        Me.FilterTableDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AttributeNameDataGridViewTextBoxColumn
        '
        Me.AttributeNameDataGridViewTextBoxColumn.DataPropertyName = "attributeName"
        Me.AttributeNameDataGridViewTextBoxColumn.HeaderText = "Column Name"
        Me.AttributeNameDataGridViewTextBoxColumn.Name = "AttributeNameDataGridViewTextBoxColumn"
        Me.AttributeNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'OperatorTypeDataGridViewTextBoxColumn
        '
        Me.OperatorTypeDataGridViewTextBoxColumn.DataPropertyName = "operatorType"
        Me.OperatorTypeDataGridViewTextBoxColumn.HeaderText = "Operator"
        Me.OperatorTypeDataGridViewTextBoxColumn.Name = "OperatorTypeDataGridViewTextBoxColumn"
        Me.OperatorTypeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FilterValueDataGridViewTextBoxColumn
        '
        Me.FilterValueDataGridViewTextBoxColumn.DataPropertyName = "filterValue"
        Me.FilterValueDataGridViewTextBoxColumn.HeaderText = "Value"
        Me.FilterValueDataGridViewTextBoxColumn.Name = "FilterValueDataGridViewTextBoxColumn"
        Me.FilterValueDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SpGetDesurveyFiltersBindingSource
        '
        Me.SpGetDesurveyFiltersBindingSource.DataMember = "spGetDesurveyFilters"
        Me.SpGetDesurveyFiltersBindingSource.DataSource = Me.GarsavoSoftwareDataSet
        '
        'GarsavoSoftwareDataSet
        '
        Me.GarsavoSoftwareDataSet.DataSetName = "GarsavoSoftwareDataSet"
        Me.GarsavoSoftwareDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtValue
        '
        Me.txtValue.BackColor = System.Drawing.Color.Orange
        Me.txtValue.Location = New System.Drawing.Point(396, 223)
        Me.txtValue.Name = "txtValue"
        Me.txtValue.Size = New System.Drawing.Size(122, 20)
        Me.txtValue.TabIndex = 28
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(394, 203)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(37, 13)
        Me.Label6.TabIndex = 27
        Me.Label6.Text = "Value:"
        '
        'cmbColumnName
        '
        Me.cmbColumnName.BackColor = System.Drawing.Color.Orange
        Me.cmbColumnName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbColumnName.FormattingEnabled = True
        Me.cmbColumnName.Location = New System.Drawing.Point(126, 222)
        Me.cmbColumnName.Name = "cmbColumnName"
        Me.cmbColumnName.Size = New System.Drawing.Size(157, 21)
        Me.cmbColumnName.TabIndex = 26
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(123, 202)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(76, 13)
        Me.Label4.TabIndex = 25
        Me.Label4.Text = "Column Name:"
        '
        'cmbOperator
        '
        Me.cmbOperator.BackColor = System.Drawing.Color.Orange
        Me.cmbOperator.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOperator.FormattingEnabled = True
        Me.cmbOperator.Items.AddRange(New Object() {"Equals (=)", "Does Not Equal (<>)", "Contains (LIKE)", "Greater Than (>)", "Greater Than or Equal To (>=)", "Less Than (<)", "Less Than or Equal To (<=)"})
        Me.cmbOperator.Location = New System.Drawing.Point(289, 222)
        Me.cmbOperator.Name = "cmbOperator"
        Me.cmbOperator.Size = New System.Drawing.Size(101, 21)
        Me.cmbOperator.TabIndex = 24
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(287, 202)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 13)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "Operator:"
        '
        'cmbTableName
        '
        Me.cmbTableName.BackColor = System.Drawing.Color.Orange
        Me.cmbTableName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTableName.FormattingEnabled = True
        Me.cmbTableName.Location = New System.Drawing.Point(4, 222)
        Me.cmbTableName.Name = "cmbTableName"
        Me.cmbTableName.Size = New System.Drawing.Size(116, 21)
        Me.cmbTableName.TabIndex = 22
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 201)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 13)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "Table Name:"
        '
        'btnApply
        '
        Me.btnApply.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnApply.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnApply.Location = New System.Drawing.Point(290, 253)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(75, 23)
        Me.btnApply.TabIndex = 33
        Me.btnApply.Text = "Apply"
        Me.btnApply.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnOK.Location = New System.Drawing.Point(444, 253)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 31
        Me.btnOK.Text = "Close"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnRemove
        '
        Me.btnRemove.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemove.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnRemove.Location = New System.Drawing.Point(367, 253)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(75, 23)
        Me.btnRemove.TabIndex = 30
        Me.btnRemove.Text = "Remove"
        Me.btnRemove.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnAdd.Location = New System.Drawing.Point(213, 253)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd.TabIndex = 29
        Me.btnAdd.Text = "Add Level"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'SpGetDesurveyFiltersTableAdapter
        '
        Me.SpGetDesurveyFiltersTableAdapter.ClearBeforeFill = True
        '
        'frmDataEditorFilter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(522, 282)
        Me.Controls.Add(Me.btnApply)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnRemove)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.txtValue)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cmbColumnName)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cmbOperator)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbTableName)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.grdFilters)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDataEditorFilter"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Filter"
        CType(Me.grdFilters, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpGetDesurveyFiltersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GarsavoSoftwareDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grdFilters As System.Windows.Forms.DataGridView
    Friend WithEvents SpGetDesurveyFiltersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GarsavoSoftwareDataSet As LanveDex.GarsavoSoftwareDataSet
    Friend WithEvents SpGetDesurveyFiltersTableAdapter As LanveDex.GarsavoSoftwareDataSetTableAdapters.spGetDesurveyFiltersTableAdapter
    Friend WithEvents FilterCdeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DesurveyCdeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FilterTableDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AttributeNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OperatorTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FilterValueDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtValue As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmbColumnName As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbOperator As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbTableName As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnApply As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnRemove As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
End Class
