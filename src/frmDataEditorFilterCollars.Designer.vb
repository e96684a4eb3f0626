<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDataEditorFilterCollars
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
        Me.grdCollarsAdvanced = New System.Windows.Forms.DataGridView
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnFilter = New System.Windows.Forms.Button
        Me.btnSelect = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnExport = New System.Windows.Forms.Button
        Me.SpGetCollarsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GarsavoSoftwareDataSet = New LanveDex.GarsavoSoftwareDataSet
        Me.SpGetCollarsTableAdapter = New LanveDex.GarsavoSoftwareDataSetTableAdapters.spGetCollarsTableAdapter
        Me.CollarCdeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BoreholeIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BoreholeOriginalIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DeflectionIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BoreholeTypeCdeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BoreholeTypeDescDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SurfaceBoreholeDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.XCollarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.YCollarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ZCollarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UomCdeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UomDescDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CoordSysCdeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CoordSysDescDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DatumXYDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DatumZDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StartDtmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EndDtmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PhaseCdeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PhaseDescDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FarmCdeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FarmDescDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WorkingPlaceCdeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WorkingPlaceDescDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OtherDescDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SurveyCompanyCdeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CompanyDescDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SurveyMethodCdeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SurveyMethodDescDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CasingSizeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CasingLengthDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IsCappedDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.IsMarkedDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.IsGroutedDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.CoreLocationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RemarksDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ValidationCdeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ValidationDescDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UserCdeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UserDescDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UserDtmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IsDeletedDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.xCollar2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.yCollar2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.zCollar2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uomCde2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uomDesc2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.coordSysDesc2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.holeDepth = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.holeDepthUomDesc = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.grdCollarsAdvanced, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpGetCollarsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GarsavoSoftwareDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grdCollarsAdvanced
        '
        Me.grdCollarsAdvanced.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdCollarsAdvanced.AutoGenerateColumns = False
        Me.grdCollarsAdvanced.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        Me.grdCollarsAdvanced.BackgroundColor = System.Drawing.Color.White
        Me.grdCollarsAdvanced.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdCollarsAdvanced.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CollarCdeDataGridViewTextBoxColumn, Me.BoreholeIDDataGridViewTextBoxColumn, Me.BoreholeOriginalIDDataGridViewTextBoxColumn, Me.DeflectionIDDataGridViewTextBoxColumn, Me.BoreholeTypeCdeDataGridViewTextBoxColumn, Me.BoreholeTypeDescDataGridViewTextBoxColumn, Me.SurfaceBoreholeDataGridViewCheckBoxColumn, Me.XCollarDataGridViewTextBoxColumn, Me.YCollarDataGridViewTextBoxColumn, Me.ZCollarDataGridViewTextBoxColumn, Me.UomCdeDataGridViewTextBoxColumn, Me.UomDescDataGridViewTextBoxColumn, Me.CoordSysCdeDataGridViewTextBoxColumn, Me.CoordSysDescDataGridViewTextBoxColumn, Me.DatumXYDataGridViewTextBoxColumn, Me.DatumZDataGridViewTextBoxColumn, Me.StartDtmDataGridViewTextBoxColumn, Me.EndDtmDataGridViewTextBoxColumn, Me.PhaseCdeDataGridViewTextBoxColumn, Me.PhaseDescDataGridViewTextBoxColumn, Me.FarmCdeDataGridViewTextBoxColumn, Me.FarmDescDataGridViewTextBoxColumn, Me.WorkingPlaceCdeDataGridViewTextBoxColumn, Me.WorkingPlaceDescDataGridViewTextBoxColumn, Me.OtherDescDataGridViewTextBoxColumn, Me.SurveyCompanyCdeDataGridViewTextBoxColumn, Me.CompanyDescDataGridViewTextBoxColumn, Me.SurveyMethodCdeDataGridViewTextBoxColumn, Me.SurveyMethodDescDataGridViewTextBoxColumn, Me.CasingSizeDataGridViewTextBoxColumn, Me.CasingLengthDataGridViewTextBoxColumn, Me.IsCappedDataGridViewCheckBoxColumn, Me.IsMarkedDataGridViewCheckBoxColumn, Me.IsGroutedDataGridViewCheckBoxColumn, Me.CoreLocationDataGridViewTextBoxColumn, Me.RemarksDataGridViewTextBoxColumn, Me.ValidationCdeDataGridViewTextBoxColumn, Me.ValidationDescDataGridViewTextBoxColumn, Me.UserCdeDataGridViewTextBoxColumn, Me.UserDescDataGridViewTextBoxColumn, Me.UserDtmDataGridViewTextBoxColumn, Me.IsDeletedDataGridViewCheckBoxColumn, Me.xCollar2, Me.yCollar2, Me.zCollar2, Me.uomCde2, Me.uomDesc2, Me.coordSysDesc2, Me.holeDepth, Me.holeDepthUomDesc})
        Me.grdCollarsAdvanced.DataSource = Me.SpGetCollarsBindingSource
        Me.grdCollarsAdvanced.Location = New System.Drawing.Point(4, 33)
        Me.grdCollarsAdvanced.MultiSelect = False
        Me.grdCollarsAdvanced.Name = "grdCollarsAdvanced"
        Me.grdCollarsAdvanced.ReadOnly = True
        Me.grdCollarsAdvanced.RowHeadersVisible = False
        Me.grdCollarsAdvanced.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdCollarsAdvanced.Size = New System.Drawing.Size(1009, 667)
        Me.grdCollarsAdvanced.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label1.Location = New System.Drawing.Point(1, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(204, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Drillhole Collars currently selected:"
        '
        'btnFilter
        '
        Me.btnFilter.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFilter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFilter.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnFilter.Location = New System.Drawing.Point(694, 706)
        Me.btnFilter.Name = "btnFilter"
        Me.btnFilter.Size = New System.Drawing.Size(75, 23)
        Me.btnFilter.TabIndex = 2
        Me.btnFilter.Text = "Filter"
        Me.btnFilter.UseVisualStyleBackColor = True
        '
        'btnSelect
        '
        Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelect.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSelect.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnSelect.Location = New System.Drawing.Point(775, 706)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(75, 23)
        Me.btnSelect.TabIndex = 3
        Me.btnSelect.Text = "Select"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnOK.Location = New System.Drawing.Point(937, 706)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 4
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnExport
        '
        Me.btnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExport.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnExport.Location = New System.Drawing.Point(856, 706)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(75, 23)
        Me.btnExport.TabIndex = 5
        Me.btnExport.Text = "Export"
        Me.btnExport.UseVisualStyleBackColor = True
        '
        'SpGetCollarsBindingSource
        '
        Me.SpGetCollarsBindingSource.DataMember = "spGetCollars"
        Me.SpGetCollarsBindingSource.DataSource = Me.GarsavoSoftwareDataSet
        '
        'GarsavoSoftwareDataSet
        '
        Me.GarsavoSoftwareDataSet.DataSetName = "GarsavoSoftwareDataSet"
        Me.GarsavoSoftwareDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SpGetCollarsTableAdapter
        '
        Me.SpGetCollarsTableAdapter.ClearBeforeFill = True
        '
        'CollarCdeDataGridViewTextBoxColumn
        '
        Me.CollarCdeDataGridViewTextBoxColumn.DataPropertyName = "collarCde"
        Me.CollarCdeDataGridViewTextBoxColumn.HeaderText = "collarCde"
        Me.CollarCdeDataGridViewTextBoxColumn.Name = "CollarCdeDataGridViewTextBoxColumn"
        Me.CollarCdeDataGridViewTextBoxColumn.ReadOnly = True
        Me.CollarCdeDataGridViewTextBoxColumn.Visible = False
        Me.CollarCdeDataGridViewTextBoxColumn.Width = 57
        '
        'BoreholeIDDataGridViewTextBoxColumn
        '
        Me.BoreholeIDDataGridViewTextBoxColumn.DataPropertyName = "boreholeID"
        Me.BoreholeIDDataGridViewTextBoxColumn.HeaderText = "Borehole ID"
        Me.BoreholeIDDataGridViewTextBoxColumn.Name = "BoreholeIDDataGridViewTextBoxColumn"
        Me.BoreholeIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.BoreholeIDDataGridViewTextBoxColumn.Width = 88
        '
        'BoreholeOriginalIDDataGridViewTextBoxColumn
        '
        Me.BoreholeOriginalIDDataGridViewTextBoxColumn.DataPropertyName = "boreholeOriginalID"
        Me.BoreholeOriginalIDDataGridViewTextBoxColumn.HeaderText = "Original ID"
        Me.BoreholeOriginalIDDataGridViewTextBoxColumn.Name = "BoreholeOriginalIDDataGridViewTextBoxColumn"
        Me.BoreholeOriginalIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.BoreholeOriginalIDDataGridViewTextBoxColumn.Width = 81
        '
        'DeflectionIDDataGridViewTextBoxColumn
        '
        Me.DeflectionIDDataGridViewTextBoxColumn.DataPropertyName = "deflectionID"
        Me.DeflectionIDDataGridViewTextBoxColumn.HeaderText = "Deflection ID"
        Me.DeflectionIDDataGridViewTextBoxColumn.Name = "DeflectionIDDataGridViewTextBoxColumn"
        Me.DeflectionIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.DeflectionIDDataGridViewTextBoxColumn.Width = 94
        '
        'BoreholeTypeCdeDataGridViewTextBoxColumn
        '
        Me.BoreholeTypeCdeDataGridViewTextBoxColumn.DataPropertyName = "boreholeTypeCde"
        Me.BoreholeTypeCdeDataGridViewTextBoxColumn.HeaderText = "boreholeTypeCde"
        Me.BoreholeTypeCdeDataGridViewTextBoxColumn.Name = "BoreholeTypeCdeDataGridViewTextBoxColumn"
        Me.BoreholeTypeCdeDataGridViewTextBoxColumn.ReadOnly = True
        Me.BoreholeTypeCdeDataGridViewTextBoxColumn.Visible = False
        Me.BoreholeTypeCdeDataGridViewTextBoxColumn.Width = 116
        '
        'BoreholeTypeDescDataGridViewTextBoxColumn
        '
        Me.BoreholeTypeDescDataGridViewTextBoxColumn.DataPropertyName = "boreholeTypeDesc"
        Me.BoreholeTypeDescDataGridViewTextBoxColumn.HeaderText = "Borehole Type"
        Me.BoreholeTypeDescDataGridViewTextBoxColumn.Name = "BoreholeTypeDescDataGridViewTextBoxColumn"
        Me.BoreholeTypeDescDataGridViewTextBoxColumn.ReadOnly = True
        Me.BoreholeTypeDescDataGridViewTextBoxColumn.Width = 101
        '
        'SurfaceBoreholeDataGridViewCheckBoxColumn
        '
        Me.SurfaceBoreholeDataGridViewCheckBoxColumn.DataPropertyName = "surfaceBorehole"
        Me.SurfaceBoreholeDataGridViewCheckBoxColumn.HeaderText = "Surface"
        Me.SurfaceBoreholeDataGridViewCheckBoxColumn.Name = "SurfaceBoreholeDataGridViewCheckBoxColumn"
        Me.SurfaceBoreholeDataGridViewCheckBoxColumn.ReadOnly = True
        Me.SurfaceBoreholeDataGridViewCheckBoxColumn.Width = 50
        '
        'XCollarDataGridViewTextBoxColumn
        '
        Me.XCollarDataGridViewTextBoxColumn.DataPropertyName = "xCollar"
        Me.XCollarDataGridViewTextBoxColumn.HeaderText = "X Collar"
        Me.XCollarDataGridViewTextBoxColumn.Name = "XCollarDataGridViewTextBoxColumn"
        Me.XCollarDataGridViewTextBoxColumn.ReadOnly = True
        Me.XCollarDataGridViewTextBoxColumn.Width = 68
        '
        'YCollarDataGridViewTextBoxColumn
        '
        Me.YCollarDataGridViewTextBoxColumn.DataPropertyName = "yCollar"
        Me.YCollarDataGridViewTextBoxColumn.HeaderText = "Y Collar"
        Me.YCollarDataGridViewTextBoxColumn.Name = "YCollarDataGridViewTextBoxColumn"
        Me.YCollarDataGridViewTextBoxColumn.ReadOnly = True
        Me.YCollarDataGridViewTextBoxColumn.Width = 68
        '
        'ZCollarDataGridViewTextBoxColumn
        '
        Me.ZCollarDataGridViewTextBoxColumn.DataPropertyName = "zCollar"
        Me.ZCollarDataGridViewTextBoxColumn.HeaderText = "Z Collar"
        Me.ZCollarDataGridViewTextBoxColumn.Name = "ZCollarDataGridViewTextBoxColumn"
        Me.ZCollarDataGridViewTextBoxColumn.ReadOnly = True
        Me.ZCollarDataGridViewTextBoxColumn.Width = 68
        '
        'UomCdeDataGridViewTextBoxColumn
        '
        Me.UomCdeDataGridViewTextBoxColumn.DataPropertyName = "uomCde"
        Me.UomCdeDataGridViewTextBoxColumn.HeaderText = "uomCde"
        Me.UomCdeDataGridViewTextBoxColumn.Name = "UomCdeDataGridViewTextBoxColumn"
        Me.UomCdeDataGridViewTextBoxColumn.ReadOnly = True
        Me.UomCdeDataGridViewTextBoxColumn.Visible = False
        Me.UomCdeDataGridViewTextBoxColumn.Width = 71
        '
        'UomDescDataGridViewTextBoxColumn
        '
        Me.UomDescDataGridViewTextBoxColumn.DataPropertyName = "uomDesc"
        Me.UomDescDataGridViewTextBoxColumn.HeaderText = "Unit"
        Me.UomDescDataGridViewTextBoxColumn.Name = "UomDescDataGridViewTextBoxColumn"
        Me.UomDescDataGridViewTextBoxColumn.ReadOnly = True
        Me.UomDescDataGridViewTextBoxColumn.Width = 51
        '
        'CoordSysCdeDataGridViewTextBoxColumn
        '
        Me.CoordSysCdeDataGridViewTextBoxColumn.DataPropertyName = "coordSysCde"
        Me.CoordSysCdeDataGridViewTextBoxColumn.HeaderText = "coordSysCde"
        Me.CoordSysCdeDataGridViewTextBoxColumn.Name = "CoordSysCdeDataGridViewTextBoxColumn"
        Me.CoordSysCdeDataGridViewTextBoxColumn.ReadOnly = True
        Me.CoordSysCdeDataGridViewTextBoxColumn.Visible = False
        Me.CoordSysCdeDataGridViewTextBoxColumn.Width = 95
        '
        'CoordSysDescDataGridViewTextBoxColumn
        '
        Me.CoordSysDescDataGridViewTextBoxColumn.DataPropertyName = "coordSysDesc"
        Me.CoordSysDescDataGridViewTextBoxColumn.HeaderText = "Coordinate System"
        Me.CoordSysDescDataGridViewTextBoxColumn.Name = "CoordSysDescDataGridViewTextBoxColumn"
        Me.CoordSysDescDataGridViewTextBoxColumn.ReadOnly = True
        Me.CoordSysDescDataGridViewTextBoxColumn.Width = 110
        '
        'DatumXYDataGridViewTextBoxColumn
        '
        Me.DatumXYDataGridViewTextBoxColumn.DataPropertyName = "datumXY"
        Me.DatumXYDataGridViewTextBoxColumn.HeaderText = "Datum XY"
        Me.DatumXYDataGridViewTextBoxColumn.Name = "DatumXYDataGridViewTextBoxColumn"
        Me.DatumXYDataGridViewTextBoxColumn.ReadOnly = True
        Me.DatumXYDataGridViewTextBoxColumn.Width = 74
        '
        'DatumZDataGridViewTextBoxColumn
        '
        Me.DatumZDataGridViewTextBoxColumn.DataPropertyName = "datumZ"
        Me.DatumZDataGridViewTextBoxColumn.HeaderText = "Datum Z"
        Me.DatumZDataGridViewTextBoxColumn.Name = "DatumZDataGridViewTextBoxColumn"
        Me.DatumZDataGridViewTextBoxColumn.ReadOnly = True
        Me.DatumZDataGridViewTextBoxColumn.Width = 68
        '
        'StartDtmDataGridViewTextBoxColumn
        '
        Me.StartDtmDataGridViewTextBoxColumn.DataPropertyName = "startDtm"
        Me.StartDtmDataGridViewTextBoxColumn.HeaderText = "Start Date"
        Me.StartDtmDataGridViewTextBoxColumn.Name = "StartDtmDataGridViewTextBoxColumn"
        Me.StartDtmDataGridViewTextBoxColumn.ReadOnly = True
        Me.StartDtmDataGridViewTextBoxColumn.Width = 74
        '
        'EndDtmDataGridViewTextBoxColumn
        '
        Me.EndDtmDataGridViewTextBoxColumn.DataPropertyName = "endDtm"
        Me.EndDtmDataGridViewTextBoxColumn.HeaderText = "End Date"
        Me.EndDtmDataGridViewTextBoxColumn.Name = "EndDtmDataGridViewTextBoxColumn"
        Me.EndDtmDataGridViewTextBoxColumn.ReadOnly = True
        Me.EndDtmDataGridViewTextBoxColumn.Width = 71
        '
        'PhaseCdeDataGridViewTextBoxColumn
        '
        Me.PhaseCdeDataGridViewTextBoxColumn.DataPropertyName = "phaseCde"
        Me.PhaseCdeDataGridViewTextBoxColumn.HeaderText = "phaseCde"
        Me.PhaseCdeDataGridViewTextBoxColumn.Name = "PhaseCdeDataGridViewTextBoxColumn"
        Me.PhaseCdeDataGridViewTextBoxColumn.ReadOnly = True
        Me.PhaseCdeDataGridViewTextBoxColumn.Visible = False
        Me.PhaseCdeDataGridViewTextBoxColumn.Width = 80
        '
        'PhaseDescDataGridViewTextBoxColumn
        '
        Me.PhaseDescDataGridViewTextBoxColumn.DataPropertyName = "phaseDesc"
        Me.PhaseDescDataGridViewTextBoxColumn.HeaderText = "Phase"
        Me.PhaseDescDataGridViewTextBoxColumn.Name = "PhaseDescDataGridViewTextBoxColumn"
        Me.PhaseDescDataGridViewTextBoxColumn.ReadOnly = True
        Me.PhaseDescDataGridViewTextBoxColumn.Width = 62
        '
        'FarmCdeDataGridViewTextBoxColumn
        '
        Me.FarmCdeDataGridViewTextBoxColumn.DataPropertyName = "farmCde"
        Me.FarmCdeDataGridViewTextBoxColumn.HeaderText = "farmCde"
        Me.FarmCdeDataGridViewTextBoxColumn.Name = "FarmCdeDataGridViewTextBoxColumn"
        Me.FarmCdeDataGridViewTextBoxColumn.ReadOnly = True
        Me.FarmCdeDataGridViewTextBoxColumn.Visible = False
        Me.FarmCdeDataGridViewTextBoxColumn.Width = 71
        '
        'FarmDescDataGridViewTextBoxColumn
        '
        Me.FarmDescDataGridViewTextBoxColumn.DataPropertyName = "farmDesc"
        Me.FarmDescDataGridViewTextBoxColumn.HeaderText = "Farm"
        Me.FarmDescDataGridViewTextBoxColumn.Name = "FarmDescDataGridViewTextBoxColumn"
        Me.FarmDescDataGridViewTextBoxColumn.ReadOnly = True
        Me.FarmDescDataGridViewTextBoxColumn.Width = 55
        '
        'WorkingPlaceCdeDataGridViewTextBoxColumn
        '
        Me.WorkingPlaceCdeDataGridViewTextBoxColumn.DataPropertyName = "workingPlaceCde"
        Me.WorkingPlaceCdeDataGridViewTextBoxColumn.HeaderText = "workingPlaceCde"
        Me.WorkingPlaceCdeDataGridViewTextBoxColumn.Name = "WorkingPlaceCdeDataGridViewTextBoxColumn"
        Me.WorkingPlaceCdeDataGridViewTextBoxColumn.ReadOnly = True
        Me.WorkingPlaceCdeDataGridViewTextBoxColumn.Visible = False
        Me.WorkingPlaceCdeDataGridViewTextBoxColumn.Width = 115
        '
        'WorkingPlaceDescDataGridViewTextBoxColumn
        '
        Me.WorkingPlaceDescDataGridViewTextBoxColumn.DataPropertyName = "workingPlaceDesc"
        Me.WorkingPlaceDescDataGridViewTextBoxColumn.HeaderText = "Working Place"
        Me.WorkingPlaceDescDataGridViewTextBoxColumn.Name = "WorkingPlaceDescDataGridViewTextBoxColumn"
        Me.WorkingPlaceDescDataGridViewTextBoxColumn.ReadOnly = True
        Me.WorkingPlaceDescDataGridViewTextBoxColumn.Width = 94
        '
        'OtherDescDataGridViewTextBoxColumn
        '
        Me.OtherDescDataGridViewTextBoxColumn.DataPropertyName = "otherDesc"
        Me.OtherDescDataGridViewTextBoxColumn.HeaderText = "Working Place Alias"
        Me.OtherDescDataGridViewTextBoxColumn.Name = "OtherDescDataGridViewTextBoxColumn"
        Me.OtherDescDataGridViewTextBoxColumn.ReadOnly = True
        Me.OtherDescDataGridViewTextBoxColumn.Width = 97
        '
        'SurveyCompanyCdeDataGridViewTextBoxColumn
        '
        Me.SurveyCompanyCdeDataGridViewTextBoxColumn.DataPropertyName = "surveyCompanyCde"
        Me.SurveyCompanyCdeDataGridViewTextBoxColumn.HeaderText = "surveyCompanyCde"
        Me.SurveyCompanyCdeDataGridViewTextBoxColumn.Name = "SurveyCompanyCdeDataGridViewTextBoxColumn"
        Me.SurveyCompanyCdeDataGridViewTextBoxColumn.ReadOnly = True
        Me.SurveyCompanyCdeDataGridViewTextBoxColumn.Visible = False
        Me.SurveyCompanyCdeDataGridViewTextBoxColumn.Width = 126
        '
        'CompanyDescDataGridViewTextBoxColumn
        '
        Me.CompanyDescDataGridViewTextBoxColumn.DataPropertyName = "companyDesc"
        Me.CompanyDescDataGridViewTextBoxColumn.HeaderText = "Survey Company"
        Me.CompanyDescDataGridViewTextBoxColumn.Name = "CompanyDescDataGridViewTextBoxColumn"
        Me.CompanyDescDataGridViewTextBoxColumn.ReadOnly = True
        Me.CompanyDescDataGridViewTextBoxColumn.Width = 103
        '
        'SurveyMethodCdeDataGridViewTextBoxColumn
        '
        Me.SurveyMethodCdeDataGridViewTextBoxColumn.DataPropertyName = "surveyMethodCde"
        Me.SurveyMethodCdeDataGridViewTextBoxColumn.HeaderText = "surveyMethodCde"
        Me.SurveyMethodCdeDataGridViewTextBoxColumn.Name = "SurveyMethodCdeDataGridViewTextBoxColumn"
        Me.SurveyMethodCdeDataGridViewTextBoxColumn.ReadOnly = True
        Me.SurveyMethodCdeDataGridViewTextBoxColumn.Visible = False
        Me.SurveyMethodCdeDataGridViewTextBoxColumn.Width = 118
        '
        'SurveyMethodDescDataGridViewTextBoxColumn
        '
        Me.SurveyMethodDescDataGridViewTextBoxColumn.DataPropertyName = "surveyMethodDesc"
        Me.SurveyMethodDescDataGridViewTextBoxColumn.HeaderText = "Survey Method"
        Me.SurveyMethodDescDataGridViewTextBoxColumn.Name = "SurveyMethodDescDataGridViewTextBoxColumn"
        Me.SurveyMethodDescDataGridViewTextBoxColumn.ReadOnly = True
        Me.SurveyMethodDescDataGridViewTextBoxColumn.Width = 96
        '
        'CasingSizeDataGridViewTextBoxColumn
        '
        Me.CasingSizeDataGridViewTextBoxColumn.DataPropertyName = "casingSize"
        Me.CasingSizeDataGridViewTextBoxColumn.HeaderText = "Casing Size"
        Me.CasingSizeDataGridViewTextBoxColumn.Name = "CasingSizeDataGridViewTextBoxColumn"
        Me.CasingSizeDataGridViewTextBoxColumn.ReadOnly = True
        Me.CasingSizeDataGridViewTextBoxColumn.Width = 80
        '
        'CasingLengthDataGridViewTextBoxColumn
        '
        Me.CasingLengthDataGridViewTextBoxColumn.DataPropertyName = "casingLength"
        Me.CasingLengthDataGridViewTextBoxColumn.HeaderText = "Casing Length"
        Me.CasingLengthDataGridViewTextBoxColumn.Name = "CasingLengthDataGridViewTextBoxColumn"
        Me.CasingLengthDataGridViewTextBoxColumn.ReadOnly = True
        Me.CasingLengthDataGridViewTextBoxColumn.Width = 92
        '
        'IsCappedDataGridViewCheckBoxColumn
        '
        Me.IsCappedDataGridViewCheckBoxColumn.DataPropertyName = "isCapped"
        Me.IsCappedDataGridViewCheckBoxColumn.HeaderText = "Capped"
        Me.IsCappedDataGridViewCheckBoxColumn.Name = "IsCappedDataGridViewCheckBoxColumn"
        Me.IsCappedDataGridViewCheckBoxColumn.ReadOnly = True
        Me.IsCappedDataGridViewCheckBoxColumn.Width = 50
        '
        'IsMarkedDataGridViewCheckBoxColumn
        '
        Me.IsMarkedDataGridViewCheckBoxColumn.DataPropertyName = "isMarked"
        Me.IsMarkedDataGridViewCheckBoxColumn.HeaderText = "isMarked"
        Me.IsMarkedDataGridViewCheckBoxColumn.Name = "IsMarkedDataGridViewCheckBoxColumn"
        Me.IsMarkedDataGridViewCheckBoxColumn.ReadOnly = True
        Me.IsMarkedDataGridViewCheckBoxColumn.Width = 56
        '
        'IsGroutedDataGridViewCheckBoxColumn
        '
        Me.IsGroutedDataGridViewCheckBoxColumn.DataPropertyName = "isGrouted"
        Me.IsGroutedDataGridViewCheckBoxColumn.HeaderText = "Grouted"
        Me.IsGroutedDataGridViewCheckBoxColumn.Name = "IsGroutedDataGridViewCheckBoxColumn"
        Me.IsGroutedDataGridViewCheckBoxColumn.ReadOnly = True
        Me.IsGroutedDataGridViewCheckBoxColumn.Width = 51
        '
        'CoreLocationDataGridViewTextBoxColumn
        '
        Me.CoreLocationDataGridViewTextBoxColumn.DataPropertyName = "coreLocation"
        Me.CoreLocationDataGridViewTextBoxColumn.HeaderText = "Core Location"
        Me.CoreLocationDataGridViewTextBoxColumn.Name = "CoreLocationDataGridViewTextBoxColumn"
        Me.CoreLocationDataGridViewTextBoxColumn.ReadOnly = True
        Me.CoreLocationDataGridViewTextBoxColumn.Width = 90
        '
        'RemarksDataGridViewTextBoxColumn
        '
        Me.RemarksDataGridViewTextBoxColumn.DataPropertyName = "remarks"
        Me.RemarksDataGridViewTextBoxColumn.HeaderText = "Remarks"
        Me.RemarksDataGridViewTextBoxColumn.Name = "RemarksDataGridViewTextBoxColumn"
        Me.RemarksDataGridViewTextBoxColumn.ReadOnly = True
        Me.RemarksDataGridViewTextBoxColumn.Width = 74
        '
        'ValidationCdeDataGridViewTextBoxColumn
        '
        Me.ValidationCdeDataGridViewTextBoxColumn.DataPropertyName = "validationCde"
        Me.ValidationCdeDataGridViewTextBoxColumn.HeaderText = "validationCde"
        Me.ValidationCdeDataGridViewTextBoxColumn.Name = "ValidationCdeDataGridViewTextBoxColumn"
        Me.ValidationCdeDataGridViewTextBoxColumn.ReadOnly = True
        Me.ValidationCdeDataGridViewTextBoxColumn.Visible = False
        Me.ValidationCdeDataGridViewTextBoxColumn.Width = 96
        '
        'ValidationDescDataGridViewTextBoxColumn
        '
        Me.ValidationDescDataGridViewTextBoxColumn.DataPropertyName = "validationDesc"
        Me.ValidationDescDataGridViewTextBoxColumn.HeaderText = "Validation"
        Me.ValidationDescDataGridViewTextBoxColumn.Name = "ValidationDescDataGridViewTextBoxColumn"
        Me.ValidationDescDataGridViewTextBoxColumn.ReadOnly = True
        Me.ValidationDescDataGridViewTextBoxColumn.Width = 78
        '
        'UserCdeDataGridViewTextBoxColumn
        '
        Me.UserCdeDataGridViewTextBoxColumn.DataPropertyName = "userCde"
        Me.UserCdeDataGridViewTextBoxColumn.HeaderText = "userCde"
        Me.UserCdeDataGridViewTextBoxColumn.Name = "UserCdeDataGridViewTextBoxColumn"
        Me.UserCdeDataGridViewTextBoxColumn.ReadOnly = True
        Me.UserCdeDataGridViewTextBoxColumn.Visible = False
        Me.UserCdeDataGridViewTextBoxColumn.Width = 71
        '
        'UserDescDataGridViewTextBoxColumn
        '
        Me.UserDescDataGridViewTextBoxColumn.DataPropertyName = "userDesc"
        Me.UserDescDataGridViewTextBoxColumn.HeaderText = "userDesc"
        Me.UserDescDataGridViewTextBoxColumn.Name = "UserDescDataGridViewTextBoxColumn"
        Me.UserDescDataGridViewTextBoxColumn.ReadOnly = True
        Me.UserDescDataGridViewTextBoxColumn.Visible = False
        Me.UserDescDataGridViewTextBoxColumn.Width = 77
        '
        'UserDtmDataGridViewTextBoxColumn
        '
        Me.UserDtmDataGridViewTextBoxColumn.DataPropertyName = "userDtm"
        Me.UserDtmDataGridViewTextBoxColumn.HeaderText = "userDtm"
        Me.UserDtmDataGridViewTextBoxColumn.Name = "UserDtmDataGridViewTextBoxColumn"
        Me.UserDtmDataGridViewTextBoxColumn.ReadOnly = True
        Me.UserDtmDataGridViewTextBoxColumn.Visible = False
        Me.UserDtmDataGridViewTextBoxColumn.Width = 71
        '
        'IsDeletedDataGridViewCheckBoxColumn
        '
        Me.IsDeletedDataGridViewCheckBoxColumn.DataPropertyName = "isDeleted"
        Me.IsDeletedDataGridViewCheckBoxColumn.HeaderText = "isDeleted"
        Me.IsDeletedDataGridViewCheckBoxColumn.Name = "IsDeletedDataGridViewCheckBoxColumn"
        Me.IsDeletedDataGridViewCheckBoxColumn.ReadOnly = True
        Me.IsDeletedDataGridViewCheckBoxColumn.Visible = False
        Me.IsDeletedDataGridViewCheckBoxColumn.Width = 57
        '
        'xCollar2
        '
        Me.xCollar2.DataPropertyName = "xCollar2"
        Me.xCollar2.HeaderText = "X Collar 2"
        Me.xCollar2.Name = "xCollar2"
        Me.xCollar2.ReadOnly = True
        Me.xCollar2.Width = 71
        '
        'yCollar2
        '
        Me.yCollar2.DataPropertyName = "yCollar2"
        Me.yCollar2.HeaderText = "Y Collar 2"
        Me.yCollar2.Name = "yCollar2"
        Me.yCollar2.ReadOnly = True
        Me.yCollar2.Width = 71
        '
        'zCollar2
        '
        Me.zCollar2.DataPropertyName = "zCollar2"
        Me.zCollar2.HeaderText = "Z Collar 2"
        Me.zCollar2.Name = "zCollar2"
        Me.zCollar2.ReadOnly = True
        Me.zCollar2.Width = 71
        '
        'uomCde2
        '
        Me.uomCde2.DataPropertyName = "uomCde2"
        Me.uomCde2.HeaderText = "Unit 2"
        Me.uomCde2.Name = "uomCde2"
        Me.uomCde2.ReadOnly = True
        Me.uomCde2.Visible = False
        Me.uomCde2.Width = 51
        '
        'uomDesc2
        '
        Me.uomDesc2.DataPropertyName = "uomDesc2"
        Me.uomDesc2.HeaderText = "Unit 2"
        Me.uomDesc2.Name = "uomDesc2"
        Me.uomDesc2.ReadOnly = True
        Me.uomDesc2.Width = 51
        '
        'coordSysDesc2
        '
        Me.coordSysDesc2.DataPropertyName = "coordSysDesc2"
        Me.coordSysDesc2.HeaderText = "Coord Sys 2"
        Me.coordSysDesc2.Name = "coordSysDesc2"
        Me.coordSysDesc2.ReadOnly = True
        Me.coordSysDesc2.Width = 74
        '
        'holeDepth
        '
        Me.holeDepth.DataPropertyName = "holeDepth"
        Me.holeDepth.HeaderText = "Hole Depth"
        Me.holeDepth.Name = "holeDepth"
        Me.holeDepth.ReadOnly = True
        Me.holeDepth.Width = 79
        '
        'holeDepthUomDesc
        '
        Me.holeDepthUomDesc.DataPropertyName = "holeDepthUomDesc"
        Me.holeDepthUomDesc.HeaderText = "Hole Depth UOM"
        Me.holeDepthUomDesc.Name = "holeDepthUomDesc"
        Me.holeDepthUomDesc.ReadOnly = True
        Me.holeDepthUomDesc.Width = 105
        '
        'frmDataEditorFilterCollars
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1018, 736)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.btnFilter)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.grdCollarsAdvanced)
        Me.Name = "frmDataEditorFilterCollars"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Drillhole Collars"
        CType(Me.grdCollarsAdvanced, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpGetCollarsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GarsavoSoftwareDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grdCollarsAdvanced As System.Windows.Forms.DataGridView
    Friend WithEvents SpGetCollarsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GarsavoSoftwareDataSet As LanveDex.GarsavoSoftwareDataSet
    Friend WithEvents SpGetCollarsTableAdapter As LanveDex.GarsavoSoftwareDataSetTableAdapters.spGetCollarsTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnFilter As System.Windows.Forms.Button
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnExport As System.Windows.Forms.Button
    Friend WithEvents CollarCdeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BoreholeIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BoreholeOriginalIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DeflectionIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BoreholeTypeCdeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BoreholeTypeDescDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SurfaceBoreholeDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents XCollarDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YCollarDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZCollarDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UomCdeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UomDescDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CoordSysCdeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CoordSysDescDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatumXYDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatumZDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StartDtmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EndDtmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PhaseCdeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PhaseDescDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FarmCdeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FarmDescDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WorkingPlaceCdeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WorkingPlaceDescDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OtherDescDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SurveyCompanyCdeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CompanyDescDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SurveyMethodCdeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SurveyMethodDescDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CasingSizeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CasingLengthDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IsCappedDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents IsMarkedDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents IsGroutedDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents CoreLocationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RemarksDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValidationCdeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValidationDescDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserCdeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserDescDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserDtmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IsDeletedDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents xCollar2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents yCollar2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents zCollar2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uomCde2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uomDesc2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents coordSysDesc2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents holeDepth As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents holeDepthUomDesc As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
