<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetupProjectsPhases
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
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnEdit = New System.Windows.Forms.Button
        Me.btnNew = New System.Windows.Forms.Button
        Me.cmbProject = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.grdProjectsPhases = New System.Windows.Forms.DataGridView
        Me.PhaseCdeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProjectCdeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PhaseDescDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UserCdeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UserDtmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SpGetProjectsPhasesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GarsavoSoftwareDataSet = New LanveDex.GarsavoSoftwareDataSet
        Me.GarsavoSoftwareDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SpGetProjectsPhasesTableAdapter = New LanveDex.GarsavoSoftwareDataSetTableAdapters.spGetProjectsPhasesTableAdapter
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Button1 = New System.Windows.Forms.Button
        CType(Me.grdProjectsPhases, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpGetProjectsPhasesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GarsavoSoftwareDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GarsavoSoftwareDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(354, 352)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 140
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(273, 352)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 139
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(192, 352)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 138
        Me.btnEdit.Text = "Edit"
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'btnNew
        '
        Me.btnNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNew.Location = New System.Drawing.Point(111, 352)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(75, 23)
        Me.btnNew.TabIndex = 137
        Me.btnNew.Text = "New..."
        Me.btnNew.UseVisualStyleBackColor = True
        '
        'cmbProject
        '
        Me.cmbProject.BackColor = System.Drawing.Color.Orange
        Me.cmbProject.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbProject.FormattingEnabled = True
        Me.cmbProject.Location = New System.Drawing.Point(30, 60)
        Me.cmbProject.Name = "cmbProject"
        Me.cmbProject.Size = New System.Drawing.Size(261, 21)
        Me.cmbProject.TabIndex = 141
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(27, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(117, 13)
        Me.Label1.TabIndex = 142
        Me.Label1.Text = "Select a Project to edit:"
        '
        'grdProjectsPhases
        '
        Me.grdProjectsPhases.AutoGenerateColumns = False
        Me.grdProjectsPhases.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.grdProjectsPhases.BackgroundColor = System.Drawing.Color.White
        Me.grdProjectsPhases.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdProjectsPhases.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PhaseCdeDataGridViewTextBoxColumn, Me.ProjectCdeDataGridViewTextBoxColumn, Me.PhaseDescDataGridViewTextBoxColumn, Me.UserCdeDataGridViewTextBoxColumn, Me.UserDtmDataGridViewTextBoxColumn})
        Me.grdProjectsPhases.DataSource = Me.SpGetProjectsPhasesBindingSource
        Me.grdProjectsPhases.Location = New System.Drawing.Point(30, 121)
        Me.grdProjectsPhases.MultiSelect = False
        Me.grdProjectsPhases.Name = "grdProjectsPhases"
        Me.grdProjectsPhases.ReadOnly = True
        Me.grdProjectsPhases.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdProjectsPhases.Size = New System.Drawing.Size(395, 208)
        Me.grdProjectsPhases.TabIndex = 143
        '
        'PhaseCdeDataGridViewTextBoxColumn
        '
        Me.PhaseCdeDataGridViewTextBoxColumn.DataPropertyName = "phaseCde"
        Me.PhaseCdeDataGridViewTextBoxColumn.HeaderText = "Phase Code"
        Me.PhaseCdeDataGridViewTextBoxColumn.Name = "PhaseCdeDataGridViewTextBoxColumn"
        Me.PhaseCdeDataGridViewTextBoxColumn.ReadOnly = True
        Me.PhaseCdeDataGridViewTextBoxColumn.Visible = False
        '
        'ProjectCdeDataGridViewTextBoxColumn
        '
        Me.ProjectCdeDataGridViewTextBoxColumn.DataPropertyName = "projectCde"
        Me.ProjectCdeDataGridViewTextBoxColumn.HeaderText = "Project Code"
        Me.ProjectCdeDataGridViewTextBoxColumn.Name = "ProjectCdeDataGridViewTextBoxColumn"
        Me.ProjectCdeDataGridViewTextBoxColumn.ReadOnly = True
        Me.ProjectCdeDataGridViewTextBoxColumn.Visible = False
        '
        'PhaseDescDataGridViewTextBoxColumn
        '
        Me.PhaseDescDataGridViewTextBoxColumn.DataPropertyName = "phaseDesc"
        Me.PhaseDescDataGridViewTextBoxColumn.HeaderText = "Phase Description"
        Me.PhaseDescDataGridViewTextBoxColumn.Name = "PhaseDescDataGridViewTextBoxColumn"
        Me.PhaseDescDataGridViewTextBoxColumn.ReadOnly = True
        '
        'UserCdeDataGridViewTextBoxColumn
        '
        Me.UserCdeDataGridViewTextBoxColumn.DataPropertyName = "userCde"
        Me.UserCdeDataGridViewTextBoxColumn.HeaderText = "User Code"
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
        'SpGetProjectsPhasesBindingSource
        '
        Me.SpGetProjectsPhasesBindingSource.DataMember = "spGetProjectsPhases"
        Me.SpGetProjectsPhasesBindingSource.DataSource = Me.GarsavoSoftwareDataSet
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
        'SpGetProjectsPhasesTableAdapter
        '
        Me.SpGetProjectsPhasesTableAdapter.ClearBeforeFill = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Image = My.Resources.Resources.Icon_only
        Me.PictureBox1.Location = New System.Drawing.Point(357, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(68, 67)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 136
        Me.PictureBox1.TabStop = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(30, 352)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 144
        Me.Button1.Text = "Projects"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'frmSetupProjectsPhases
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(438, 387)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.grdProjectsPhases)
        Me.Controls.Add(Me.cmbProject)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSetupProjectsPhases"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setup Projects Phases"
        CType(Me.grdProjectsPhases, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpGetProjectsPhasesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GarsavoSoftwareDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GarsavoSoftwareDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents btnNew As System.Windows.Forms.Button
    Friend WithEvents cmbProject As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents grdProjectsPhases As System.Windows.Forms.DataGridView
    Friend WithEvents SpGetProjectsPhasesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GarsavoSoftwareDataSet As LanveDex.GarsavoSoftwareDataSet
    Friend WithEvents GarsavoSoftwareDataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SpGetProjectsPhasesTableAdapter As LanveDex.GarsavoSoftwareDataSetTableAdapters.spGetProjectsPhasesTableAdapter
    Friend WithEvents PhaseCdeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProjectCdeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PhaseDescDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserCdeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserDtmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
