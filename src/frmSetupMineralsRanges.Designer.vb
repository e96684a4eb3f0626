<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetupMineralsRanges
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
        Me.components = New System.ComponentModel.Container()
        Me.btnEdit = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnNew = New System.Windows.Forms.Button()
        Me.grdMineralsRanges = New System.Windows.Forms.DataGridView()
        Me.mineralRangeCde = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MineralCdeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VFromDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VToDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColorDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SpGetMineralsRangesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GarsavoSoftwareDataSet1 = New LanveDex.GarsavoSoftwareDataSet()
        Me.GarsavoSoftwareDataSet = New LanveDex.GarsavoSoftwareDataSet()
        Me.GarsavoSoftwareDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GarsavoSoftwareDataSetBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SpGetMineralsRangesTableAdapter = New LanveDex.GarsavoSoftwareDataSetTableAdapters.spGetMineralsRangesTableAdapter()
        CType(Me.grdMineralsRanges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpGetMineralsRangesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GarsavoSoftwareDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GarsavoSoftwareDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GarsavoSoftwareDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GarsavoSoftwareDataSetBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnEdit
        '
        Me.btnEdit.Location = New System.Drawing.Point(297, 281)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 107
        Me.btnEdit.Text = "Edit"
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(459, 281)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 106
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(378, 281)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 105
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnNew
        '
        Me.btnNew.Location = New System.Drawing.Point(216, 281)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(75, 23)
        Me.btnNew.TabIndex = 104
        Me.btnNew.Text = "New..."
        Me.btnNew.UseVisualStyleBackColor = True
        '
        'grdMineralsRanges
        '
        Me.grdMineralsRanges.AllowUserToAddRows = False
        Me.grdMineralsRanges.AutoGenerateColumns = False
        Me.grdMineralsRanges.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.grdMineralsRanges.BackgroundColor = System.Drawing.Color.White
        Me.grdMineralsRanges.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdMineralsRanges.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.mineralRangeCde, Me.MineralCdeDataGridViewTextBoxColumn, Me.VFromDataGridViewTextBoxColumn, Me.VToDataGridViewTextBoxColumn, Me.ColorDataGridViewTextBoxColumn})
        Me.grdMineralsRanges.DataSource = Me.SpGetMineralsRangesBindingSource
        Me.grdMineralsRanges.Location = New System.Drawing.Point(12, 12)
        Me.grdMineralsRanges.MultiSelect = False
        Me.grdMineralsRanges.Name = "grdMineralsRanges"
        Me.grdMineralsRanges.ReadOnly = True
        Me.grdMineralsRanges.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdMineralsRanges.Size = New System.Drawing.Size(521, 263)
        Me.grdMineralsRanges.TabIndex = 103
        '
        'mineralRangeCde
        '
        Me.mineralRangeCde.DataPropertyName = "mineralRangeCde"
        Me.mineralRangeCde.HeaderText = "Mineral Range Code:"
        Me.mineralRangeCde.Name = "mineralRangeCde"
        Me.mineralRangeCde.ReadOnly = True
        Me.mineralRangeCde.Visible = False
        '
        'MineralCdeDataGridViewTextBoxColumn
        '
        Me.MineralCdeDataGridViewTextBoxColumn.DataPropertyName = "mineralCde"
        Me.MineralCdeDataGridViewTextBoxColumn.HeaderText = "Mineral Code:"
        Me.MineralCdeDataGridViewTextBoxColumn.Name = "MineralCdeDataGridViewTextBoxColumn"
        Me.MineralCdeDataGridViewTextBoxColumn.ReadOnly = True
        Me.MineralCdeDataGridViewTextBoxColumn.Visible = False
        '
        'VFromDataGridViewTextBoxColumn
        '
        Me.VFromDataGridViewTextBoxColumn.DataPropertyName = "vFrom"
        Me.VFromDataGridViewTextBoxColumn.HeaderText = "Range From:"
        Me.VFromDataGridViewTextBoxColumn.Name = "VFromDataGridViewTextBoxColumn"
        Me.VFromDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VToDataGridViewTextBoxColumn
        '
        Me.VToDataGridViewTextBoxColumn.DataPropertyName = "vTo"
        Me.VToDataGridViewTextBoxColumn.HeaderText = "Range To:"
        Me.VToDataGridViewTextBoxColumn.Name = "VToDataGridViewTextBoxColumn"
        Me.VToDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ColorDataGridViewTextBoxColumn
        '
        Me.ColorDataGridViewTextBoxColumn.DataPropertyName = "color"
        Me.ColorDataGridViewTextBoxColumn.HeaderText = "Color:"
        Me.ColorDataGridViewTextBoxColumn.Name = "ColorDataGridViewTextBoxColumn"
        Me.ColorDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SpGetMineralsRangesBindingSource
        '
        Me.SpGetMineralsRangesBindingSource.DataMember = "spGetMineralsRanges"
        Me.SpGetMineralsRangesBindingSource.DataSource = Me.GarsavoSoftwareDataSet1
        '
        'GarsavoSoftwareDataSet1
        '
        Me.GarsavoSoftwareDataSet1.DataSetName = "GarsavoSoftwareDataSet1"
        Me.GarsavoSoftwareDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'GarsavoSoftwareDataSetBindingSource1
        '
        Me.GarsavoSoftwareDataSetBindingSource1.DataSource = Me.GarsavoSoftwareDataSet
        Me.GarsavoSoftwareDataSetBindingSource1.Position = 0
        '
        'SpGetMineralsRangesTableAdapter
        '
        Me.SpGetMineralsRangesTableAdapter.ClearBeforeFill = True
        '
        'frmSetupMineralsRanges
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(546, 313)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.grdMineralsRanges)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSetupMineralsRanges"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setup Mineral Ranges"
        CType(Me.grdMineralsRanges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpGetMineralsRangesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GarsavoSoftwareDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GarsavoSoftwareDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GarsavoSoftwareDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GarsavoSoftwareDataSetBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnNew As System.Windows.Forms.Button
    Friend WithEvents grdMineralsRanges As System.Windows.Forms.DataGridView
    Friend WithEvents GarsavoSoftwareDataSetBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents GarsavoSoftwareDataSet As LanveDex.GarsavoSoftwareDataSet
    Friend WithEvents GarsavoSoftwareDataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SpGetMineralsRangesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GarsavoSoftwareDataSet1 As LanveDex.GarsavoSoftwareDataSet
    Friend WithEvents SpGetMineralsRangesTableAdapter As LanveDex.GarsavoSoftwareDataSetTableAdapters.spGetMineralsRangesTableAdapter
    Friend WithEvents mineralRangeCde As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MineralCdeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VFromDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VToDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColorDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
