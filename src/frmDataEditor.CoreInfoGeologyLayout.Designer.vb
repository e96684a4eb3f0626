Partial Class frmDataEditor
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        '
        'grdAssaysGrades
        '
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle40.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle40.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle40.SelectionBackColor = System.Drawing.Color.DarkOrange
        DataGridViewCellStyle40.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle40.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdAssaysGrades.DefaultCellStyle = DataGridViewCellStyle40
        Me.grdAssaysGrades.Location = New System.Drawing.Point(471, 4)
        Me.grdAssaysGrades.MultiSelect = False
        Me.grdAssaysGrades.Name = "grdAssaysGrades"
        Me.grdAssaysGrades.ReadOnly = True
        Me.grdAssaysGrades.RowHeadersVisible = False
        Me.grdAssaysGrades.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdAssaysGrades.Size = New System.Drawing.Size(271, 567)
        Me.grdAssaysGrades.TabIndex = 9
        '
        'gradeCde
        '
        Me.gradeCde.DataPropertyName = "gradeCde"
        Me.gradeCde.HeaderText = "gradeCde"
        Me.gradeCde.Name = "gradeCde"
        Me.gradeCde.ReadOnly = True
        Me.gradeCde.Visible = False
        '
        'AssayCdeDataGridViewTextBoxColumn1
        '
        Me.AssayCdeDataGridViewTextBoxColumn1.DataPropertyName = "assayCde"
        Me.AssayCdeDataGridViewTextBoxColumn1.HeaderText = "assayCde"
        Me.AssayCdeDataGridViewTextBoxColumn1.Name = "AssayCdeDataGridViewTextBoxColumn1"
        Me.AssayCdeDataGridViewTextBoxColumn1.ReadOnly = True
        Me.AssayCdeDataGridViewTextBoxColumn1.Visible = False
        '
        'CollarCdeDataGridViewTextBoxColumn7
        '
        Me.CollarCdeDataGridViewTextBoxColumn7.DataPropertyName = "collarCde"
        Me.CollarCdeDataGridViewTextBoxColumn7.HeaderText = "collarCde"
        Me.CollarCdeDataGridViewTextBoxColumn7.Name = "CollarCdeDataGridViewTextBoxColumn7"
        Me.CollarCdeDataGridViewTextBoxColumn7.ReadOnly = True
        Me.CollarCdeDataGridViewTextBoxColumn7.Visible = False
        '
        'BoreholeIDDataGridViewTextBoxColumn7
        '
        Me.BoreholeIDDataGridViewTextBoxColumn7.DataPropertyName = "boreholeID"
        Me.BoreholeIDDataGridViewTextBoxColumn7.HeaderText = "boreholeID"
        Me.BoreholeIDDataGridViewTextBoxColumn7.Name = "BoreholeIDDataGridViewTextBoxColumn7"
        Me.BoreholeIDDataGridViewTextBoxColumn7.ReadOnly = True
        Me.BoreholeIDDataGridViewTextBoxColumn7.Visible = False
        '
        'DFromDataGridViewTextBoxColumn5
        '
        Me.DFromDataGridViewTextBoxColumn5.DataPropertyName = "dFrom"
        Me.DFromDataGridViewTextBoxColumn5.HeaderText = "dFrom"
        Me.DFromDataGridViewTextBoxColumn5.Name = "DFromDataGridViewTextBoxColumn5"
        Me.DFromDataGridViewTextBoxColumn5.ReadOnly = True
        Me.DFromDataGridViewTextBoxColumn5.Visible = False
        '
        'DToDataGridViewTextBoxColumn5
        '
        Me.DToDataGridViewTextBoxColumn5.DataPropertyName = "dTo"
        Me.DToDataGridViewTextBoxColumn5.HeaderText = "dTo"
        Me.DToDataGridViewTextBoxColumn5.Name = "DToDataGridViewTextBoxColumn5"
        Me.DToDataGridViewTextBoxColumn5.ReadOnly = True
        Me.DToDataGridViewTextBoxColumn5.Visible = False
        '
        'MineralCdeDataGridViewTextBoxColumn
        '
        Me.MineralCdeDataGridViewTextBoxColumn.DataPropertyName = "mineralCde"
        Me.MineralCdeDataGridViewTextBoxColumn.HeaderText = "mineralCde"
        Me.MineralCdeDataGridViewTextBoxColumn.Name = "MineralCdeDataGridViewTextBoxColumn"
        Me.MineralCdeDataGridViewTextBoxColumn.ReadOnly = True
        Me.MineralCdeDataGridViewTextBoxColumn.Visible = False
        '
        'MineralAbbrDataGridViewTextBoxColumn
        '
        Me.MineralAbbrDataGridViewTextBoxColumn.DataPropertyName = "mineralAbbr"
        Me.MineralAbbrDataGridViewTextBoxColumn.HeaderText = "Commodity"
        Me.MineralAbbrDataGridViewTextBoxColumn.Name = "MineralAbbrDataGridViewTextBoxColumn"
        Me.MineralAbbrDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MineralDescDataGridViewTextBoxColumn
        '
        Me.MineralDescDataGridViewTextBoxColumn.DataPropertyName = "mineralDesc"
        Me.MineralDescDataGridViewTextBoxColumn.HeaderText = "mineralDesc"
        Me.MineralDescDataGridViewTextBoxColumn.Name = "MineralDescDataGridViewTextBoxColumn"
        Me.MineralDescDataGridViewTextBoxColumn.ReadOnly = True
        Me.MineralDescDataGridViewTextBoxColumn.Visible = False
        '
        'GradeValueDataGridViewTextBoxColumn
        '
        Me.GradeValueDataGridViewTextBoxColumn.DataPropertyName = "gradeValue"
        Me.GradeValueDataGridViewTextBoxColumn.HeaderText = "Grade Value"
        Me.GradeValueDataGridViewTextBoxColumn.Name = "GradeValueDataGridViewTextBoxColumn"
        Me.GradeValueDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SpGetAssaysGradesBindingSource
        '
        Me.SpGetAssaysGradesBindingSource.DataMember = "spGetAssaysGrades"
        Me.SpGetAssaysGradesBindingSource.DataSource = Me.GarsavoSoftwareDataSet
        '
        'Panel17
        '
        Me.Panel17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.btnAssayGradeDelete)
        Me.Panel17.Controls.Add(Me.btnAssayGradeApply)
        Me.Panel17.Controls.Add(Me.btnAssayGradesNew)
        Me.Panel17.Controls.Add(Me.btnAssayExport)
        Me.Panel17.Controls.Add(Me.btnAssayViewAndSort)
        Me.Panel17.Controls.Add(Me.btnAssayFilter)
        Me.Panel17.Controls.Add(Me.btnAssayNew)
        Me.Panel17.Controls.Add(Me.btnAssayApply)
        Me.Panel17.Controls.Add(Me.btnAssayDelete)
        Me.Panel17.Location = New System.Drawing.Point(3, 671)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(739, 30)
        Me.Panel17.TabIndex = 8
        '
        'btnAssayGradeDelete
        '
        Me.btnAssayGradeDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAssayGradeDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAssayGradeDelete.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnAssayGradeDelete.Location = New System.Drawing.Point(660, 3)
        Me.btnAssayGradeDelete.Name = "btnAssayGradeDelete"
        Me.btnAssayGradeDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnAssayGradeDelete.TabIndex = 56
        Me.btnAssayGradeDelete.Text = "Delete"
        Me.btnAssayGradeDelete.UseVisualStyleBackColor = True
        '
        'btnAssayGradeApply
        '
        Me.btnAssayGradeApply.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAssayGradeApply.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAssayGradeApply.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnAssayGradeApply.Location = New System.Drawing.Point(583, 3)
        Me.btnAssayGradeApply.Name = "btnAssayGradeApply"
        Me.btnAssayGradeApply.Size = New System.Drawing.Size(75, 23)
        Me.btnAssayGradeApply.TabIndex = 55
        Me.btnAssayGradeApply.Text = "Apply"
        Me.btnAssayGradeApply.UseVisualStyleBackColor = True
        '
        'btnAssayGradesNew
        '
        Me.btnAssayGradesNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAssayGradesNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAssayGradesNew.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnAssayGradesNew.Location = New System.Drawing.Point(506, 3)
        Me.btnAssayGradesNew.Name = "btnAssayGradesNew"
        Me.btnAssayGradesNew.Size = New System.Drawing.Size(75, 23)
        Me.btnAssayGradesNew.TabIndex = 54
        Me.btnAssayGradesNew.Text = "New"
        Me.btnAssayGradesNew.UseVisualStyleBackColor = True
        '
        'btnAssayExport
        '
        Me.btnAssayExport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAssayExport.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnAssayExport.Location = New System.Drawing.Point(389, 3)
        Me.btnAssayExport.Name = "btnAssayExport"
        Me.btnAssayExport.Size = New System.Drawing.Size(75, 23)
        Me.btnAssayExport.TabIndex = 53
        Me.btnAssayExport.Text = "Export"
        Me.btnAssayExport.UseVisualStyleBackColor = True
        '
        'btnAssayViewAndSort
        '
        Me.btnAssayViewAndSort.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAssayViewAndSort.ForeColor = System.Drawing.Color.Orange
        Me.btnAssayViewAndSort.Location = New System.Drawing.Point(312, 3)
        Me.btnAssayViewAndSort.Name = "btnAssayViewAndSort"
        Me.btnAssayViewAndSort.Size = New System.Drawing.Size(75, 23)
        Me.btnAssayViewAndSort.TabIndex = 50
        Me.btnAssayViewAndSort.Text = "View"
        Me.btnAssayViewAndSort.UseVisualStyleBackColor = True
        '
        'btnAssayFilter
        '
        Me.btnAssayFilter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAssayFilter.ForeColor = System.Drawing.Color.Orange
        Me.btnAssayFilter.Location = New System.Drawing.Point(235, 3)
        Me.btnAssayFilter.Name = "btnAssayFilter"
        Me.btnAssayFilter.Size = New System.Drawing.Size(75, 23)
        Me.btnAssayFilter.TabIndex = 49
        Me.btnAssayFilter.Text = "Filter"
        Me.btnAssayFilter.UseVisualStyleBackColor = True
        '
        'btnAssayNew
        '
        Me.btnAssayNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAssayNew.ForeColor = System.Drawing.Color.Orange
        Me.btnAssayNew.Location = New System.Drawing.Point(3, 3)
        Me.btnAssayNew.Name = "btnAssayNew"
        Me.btnAssayNew.Size = New System.Drawing.Size(75, 23)
        Me.btnAssayNew.TabIndex = 48
        Me.btnAssayNew.Text = "New"
        Me.btnAssayNew.UseVisualStyleBackColor = True
        '
        'btnAssayApply
        '
        Me.btnAssayApply.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAssayApply.ForeColor = System.Drawing.Color.Orange
        Me.btnAssayApply.Location = New System.Drawing.Point(80, 3)
        Me.btnAssayApply.Name = "btnAssayApply"
        Me.btnAssayApply.Size = New System.Drawing.Size(75, 23)
        Me.btnAssayApply.TabIndex = 47
        Me.btnAssayApply.Text = "Apply"
        Me.btnAssayApply.UseVisualStyleBackColor = True
        '
        'btnAssayDelete
        '
        Me.btnAssayDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAssayDelete.ForeColor = System.Drawing.Color.Orange
        Me.btnAssayDelete.Location = New System.Drawing.Point(158, 3)
        Me.btnAssayDelete.Name = "btnAssayDelete"
        Me.btnAssayDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnAssayDelete.TabIndex = 46
        Me.btnAssayDelete.Text = "Delete"
        Me.btnAssayDelete.UseVisualStyleBackColor = True
        '
        'pnlAssay
        '
        Me.pnlAssay.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlAssay.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnlAssay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlAssay.Controls.Add(Me.Label77)
        Me.pnlAssay.Controls.Add(Me.cmbAssayReef)
        Me.pnlAssay.Controls.Add(Me.Label70)
        Me.pnlAssay.Controls.Add(Me.cmbAssayUom)
        Me.pnlAssay.Controls.Add(Me.Label64)
        Me.pnlAssay.Controls.Add(Me.txtAssayTo)
        Me.pnlAssay.Controls.Add(Me.txtAssayFrom)
        Me.pnlAssay.Controls.Add(Me.Label27)
        Me.pnlAssay.Controls.Add(Me.Label26)
        Me.pnlAssay.Location = New System.Drawing.Point(3, 574)
        Me.pnlAssay.Name = "pnlAssay"
        Me.pnlAssay.Size = New System.Drawing.Size(465, 94)
        Me.pnlAssay.TabIndex = 1
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(317, 35)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(38, 13)
        Me.Label77.TabIndex = 12
        Me.Label77.Text = "Reef:"
        '
        'cmbAssayReef
        '
        Me.cmbAssayReef.BackColor = System.Drawing.Color.DarkOrange
        Me.cmbAssayReef.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAssayReef.FormattingEnabled = True
        Me.cmbAssayReef.Location = New System.Drawing.Point(320, 60)
        Me.cmbAssayReef.Name = "cmbAssayReef"
        Me.cmbAssayReef.Size = New System.Drawing.Size(84, 21)
        Me.cmbAssayReef.TabIndex = 11
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(215, 35)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(101, 13)
        Me.Label70.TabIndex = 10
        Me.Label70.Text = "Unit of Measure:"
        '
        'cmbAssayUom
        '
        Me.cmbAssayUom.BackColor = System.Drawing.Color.DarkOrange
        Me.cmbAssayUom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAssayUom.FormattingEnabled = True
        Me.cmbAssayUom.Location = New System.Drawing.Point(220, 60)
        Me.cmbAssayUom.Name = "cmbAssayUom"
        Me.cmbAssayUom.Size = New System.Drawing.Size(84, 21)
        Me.cmbAssayUom.TabIndex = 9
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label64.Location = New System.Drawing.Point(20, 9)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(105, 13)
        Me.Label64.TabIndex = 8
        Me.Label64.Text = "Assay Properties:"
        '
        'txtAssayTo
        '
        Me.txtAssayTo.BackColor = System.Drawing.Color.DarkOrange
        Me.txtAssayTo.Location = New System.Drawing.Point(120, 60)
        Me.txtAssayTo.Name = "txtAssayTo"
        Me.txtAssayTo.Size = New System.Drawing.Size(86, 20)
        Me.txtAssayTo.TabIndex = 5
        '
        'txtAssayFrom
        '
        Me.txtAssayFrom.BackColor = System.Drawing.Color.DarkOrange
        Me.txtAssayFrom.Location = New System.Drawing.Point(20, 60)
        Me.txtAssayFrom.Name = "txtAssayFrom"
        Me.txtAssayFrom.Size = New System.Drawing.Size(83, 20)
        Me.txtAssayFrom.TabIndex = 4
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(117, 35)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(26, 13)
        Me.Label27.TabIndex = 1
        Me.Label27.Text = "To:"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(20, 35)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(38, 13)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "From:"
        '
        'grdAssays
        '
        Me.grdAssays.AllowUserToResizeRows = False
        Me.grdAssays.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdAssays.AutoGenerateColumns = False
        Me.grdAssays.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.grdAssays.BackgroundColor = System.Drawing.Color.White
        Me.grdAssays.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdAssays.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AssayCdeDataGridViewTextBoxColumn, Me.CollarCdeDataGridViewTextBoxColumn1, Me.BoreholeIDDataGridViewTextBoxColumn1, Me.DFromDataGridViewTextBoxColumn, Me.DToDataGridViewTextBoxColumn, Me.uomDesc, Me.reefDesc})
        Me.grdAssays.DataSource = Me.SpGetAssaysBindingSource
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle41.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle41.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle41.SelectionBackColor = System.Drawing.Color.DarkOrange
        DataGridViewCellStyle41.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle41.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdAssays.DefaultCellStyle = DataGridViewCellStyle41
        Me.grdAssays.Location = New System.Drawing.Point(3, 4)
        Me.grdAssays.MultiSelect = False
        Me.grdAssays.Name = "grdAssays"
        Me.grdAssays.ReadOnly = True
        Me.grdAssays.RowHeadersVisible = False
        Me.grdAssays.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdAssays.Size = New System.Drawing.Size(465, 567)
        Me.grdAssays.TabIndex = 0
        '
        'AssayCdeDataGridViewTextBoxColumn
        '
        Me.AssayCdeDataGridViewTextBoxColumn.DataPropertyName = "assayCde"
        Me.AssayCdeDataGridViewTextBoxColumn.HeaderText = "System Field: assayCde"
        Me.AssayCdeDataGridViewTextBoxColumn.Name = "AssayCdeDataGridViewTextBoxColumn"
        Me.AssayCdeDataGridViewTextBoxColumn.ReadOnly = True
        Me.AssayCdeDataGridViewTextBoxColumn.Visible = False
        '
        'CollarCdeDataGridViewTextBoxColumn1
        '
        Me.CollarCdeDataGridViewTextBoxColumn1.DataPropertyName = "collarCde"
        Me.CollarCdeDataGridViewTextBoxColumn1.HeaderText = "System Field: collarCde"
        Me.CollarCdeDataGridViewTextBoxColumn1.Name = "CollarCdeDataGridViewTextBoxColumn1"
        Me.CollarCdeDataGridViewTextBoxColumn1.ReadOnly = True
        Me.CollarCdeDataGridViewTextBoxColumn1.Visible = False
        '
        'BoreholeIDDataGridViewTextBoxColumn1
        '
        Me.BoreholeIDDataGridViewTextBoxColumn1.DataPropertyName = "boreholeID"
        Me.BoreholeIDDataGridViewTextBoxColumn1.HeaderText = "Borehole ID"
        Me.BoreholeIDDataGridViewTextBoxColumn1.Name = "BoreholeIDDataGridViewTextBoxColumn1"
        Me.BoreholeIDDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DFromDataGridViewTextBoxColumn
        '
        Me.DFromDataGridViewTextBoxColumn.DataPropertyName = "dFrom"
        Me.DFromDataGridViewTextBoxColumn.HeaderText = "From"
        Me.DFromDataGridViewTextBoxColumn.Name = "DFromDataGridViewTextBoxColumn"
        Me.DFromDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DToDataGridViewTextBoxColumn
        '
        Me.DToDataGridViewTextBoxColumn.DataPropertyName = "dTo"
        Me.DToDataGridViewTextBoxColumn.HeaderText = "To"
        Me.DToDataGridViewTextBoxColumn.Name = "DToDataGridViewTextBoxColumn"
        Me.DToDataGridViewTextBoxColumn.ReadOnly = True
        '
        'uomDesc
        '
        Me.uomDesc.DataPropertyName = "uomDesc"
        Me.uomDesc.HeaderText = "Unit"
        Me.uomDesc.Name = "uomDesc"
        Me.uomDesc.ReadOnly = True
        '
        'reefDesc
        '
        Me.reefDesc.DataPropertyName = "reefDesc"
        Me.reefDesc.HeaderText = "Reef"
        Me.reefDesc.Name = "reefDesc"
        Me.reefDesc.ReadOnly = True
        '
        'SpGetAssaysBindingSource
        '
        Me.SpGetAssaysBindingSource.DataMember = "spGetAssays"
        Me.SpGetAssaysBindingSource.DataSource = Me.GarsavoSoftwareDataSet
        '
        'tabCoreInfo
        '
        Me.tabCoreInfo.Controls.Add(Me.Panel16)
        Me.tabCoreInfo.Controls.Add(Me.pnlCoreInfo)
        Me.tabCoreInfo.Controls.Add(Me.grdCoreInfo)
        Me.tabCoreInfo.Location = New System.Drawing.Point(4, 22)
        Me.tabCoreInfo.Name = "tabCoreInfo"
        Me.tabCoreInfo.Padding = New System.Windows.Forms.Padding(3)
        Me.tabCoreInfo.Size = New System.Drawing.Size(745, 704)
        Me.tabCoreInfo.TabIndex = 2
        Me.tabCoreInfo.Text = "Core Info"
        Me.tabCoreInfo.UseVisualStyleBackColor = True
        '
        'Panel16
        '
        Me.Panel16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.btnCoreInfoExport)
        Me.Panel16.Controls.Add(Me.btnCoreClose)
        Me.Panel16.Controls.Add(Me.btnCoreViewAndSort)
        Me.Panel16.Controls.Add(Me.btnCoreFilter)
        Me.Panel16.Controls.Add(Me.btnCoreNew)
        Me.Panel16.Controls.Add(Me.btnCoreApply)
        Me.Panel16.Controls.Add(Me.btnCoreDelete)
        Me.Panel16.Location = New System.Drawing.Point(3, 668)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(738, 30)
        Me.Panel16.TabIndex = 8
        '
        'btnCoreInfoExport
        '
        Me.btnCoreInfoExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCoreInfoExport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCoreInfoExport.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnCoreInfoExport.Location = New System.Drawing.Point(581, 3)
        Me.btnCoreInfoExport.Name = "btnCoreInfoExport"
        Me.btnCoreInfoExport.Size = New System.Drawing.Size(75, 23)
        Me.btnCoreInfoExport.TabIndex = 52
        Me.btnCoreInfoExport.Text = "Export"
        Me.btnCoreInfoExport.UseVisualStyleBackColor = True
        '
        'btnCoreClose
        '
        Me.btnCoreClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCoreClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCoreClose.ForeColor = System.Drawing.Color.Orange
        Me.btnCoreClose.Location = New System.Drawing.Point(659, 3)
        Me.btnCoreClose.Name = "btnCoreClose"
        Me.btnCoreClose.Size = New System.Drawing.Size(75, 23)
        Me.btnCoreClose.TabIndex = 51
        Me.btnCoreClose.Text = "Close"
        Me.btnCoreClose.UseVisualStyleBackColor = True
        '
        'btnCoreViewAndSort
        '
        Me.btnCoreViewAndSort.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCoreViewAndSort.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCoreViewAndSort.ForeColor = System.Drawing.Color.Orange
        Me.btnCoreViewAndSort.Location = New System.Drawing.Point(502, 3)
        Me.btnCoreViewAndSort.Name = "btnCoreViewAndSort"
        Me.btnCoreViewAndSort.Size = New System.Drawing.Size(75, 23)
        Me.btnCoreViewAndSort.TabIndex = 50
        Me.btnCoreViewAndSort.Text = "View"
        Me.btnCoreViewAndSort.UseVisualStyleBackColor = True
        '
        'btnCoreFilter
        '
        Me.btnCoreFilter.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCoreFilter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCoreFilter.ForeColor = System.Drawing.Color.Orange
        Me.btnCoreFilter.Location = New System.Drawing.Point(423, 3)
        Me.btnCoreFilter.Name = "btnCoreFilter"
        Me.btnCoreFilter.Size = New System.Drawing.Size(75, 23)
        Me.btnCoreFilter.TabIndex = 49
        Me.btnCoreFilter.Text = "Filter"
        Me.btnCoreFilter.UseVisualStyleBackColor = True
        '
        'btnCoreNew
        '
        Me.btnCoreNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCoreNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCoreNew.ForeColor = System.Drawing.Color.Orange
        Me.btnCoreNew.Location = New System.Drawing.Point(189, 3)
        Me.btnCoreNew.Name = "btnCoreNew"
        Me.btnCoreNew.Size = New System.Drawing.Size(75, 23)
        Me.btnCoreNew.TabIndex = 48
        Me.btnCoreNew.Text = "New"
        Me.btnCoreNew.UseVisualStyleBackColor = True
        '
        'btnCoreApply
        '
        Me.btnCoreApply.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCoreApply.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCoreApply.ForeColor = System.Drawing.Color.Orange
        Me.btnCoreApply.Location = New System.Drawing.Point(345, 3)
        Me.btnCoreApply.Name = "btnCoreApply"
        Me.btnCoreApply.Size = New System.Drawing.Size(75, 23)
        Me.btnCoreApply.TabIndex = 47
        Me.btnCoreApply.Text = "Apply"
        Me.btnCoreApply.UseVisualStyleBackColor = True
        '
        'btnCoreDelete
        '
        Me.btnCoreDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCoreDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCoreDelete.ForeColor = System.Drawing.Color.Orange
        Me.btnCoreDelete.Location = New System.Drawing.Point(267, 3)
        Me.btnCoreDelete.Name = "btnCoreDelete"
        Me.btnCoreDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnCoreDelete.TabIndex = 46
        Me.btnCoreDelete.Text = "Delete"
        Me.btnCoreDelete.UseVisualStyleBackColor = True
        '
        'pnlCoreInfo
        '
        Me.pnlCoreInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlCoreInfo.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnlCoreInfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCoreInfo.Controls.Add(Me.Label65)
        Me.pnlCoreInfo.Controls.Add(Me.txtCoreRemarks)
        Me.pnlCoreInfo.Controls.Add(Me.cmbCoreRodType)
        Me.pnlCoreInfo.Controls.Add(Me.cmbCoreContractor)
        Me.pnlCoreInfo.Controls.Add(Me.txtCoreCoreSize)
        Me.pnlCoreInfo.Controls.Add(Me.cmbCoreUOM)
        Me.pnlCoreInfo.Controls.Add(Me.txtCoreTo)
        Me.pnlCoreInfo.Controls.Add(Me.txtCoreFrom)
        Me.pnlCoreInfo.Controls.Add(Me.Label36)
        Me.pnlCoreInfo.Controls.Add(Me.Label35)
        Me.pnlCoreInfo.Controls.Add(Me.Label34)
        Me.pnlCoreInfo.Controls.Add(Me.Label33)
        Me.pnlCoreInfo.Controls.Add(Me.Label32)
        Me.pnlCoreInfo.Controls.Add(Me.Label31)
        Me.pnlCoreInfo.Controls.Add(Me.Label30)
        Me.pnlCoreInfo.Location = New System.Drawing.Point(3, 515)
        Me.pnlCoreInfo.Name = "pnlCoreInfo"
        Me.pnlCoreInfo.Size = New System.Drawing.Size(738, 150)
        Me.pnlCoreInfo.TabIndex = 1
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label65.Location = New System.Drawing.Point(12, 12)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(165, 13)
        Me.Label65.TabIndex = 29
        Me.Label65.Text = "Core Information Properties:"
        '
        'txtCoreRemarks
        '
        Me.txtCoreRemarks.BackColor = System.Drawing.Color.White
        Me.txtCoreRemarks.Location = New System.Drawing.Point(528, 62)
        Me.txtCoreRemarks.Multiline = True
        Me.txtCoreRemarks.Name = "txtCoreRemarks"
        Me.txtCoreRemarks.Size = New System.Drawing.Size(201, 74)
        Me.txtCoreRemarks.TabIndex = 28
        '
        'cmbCoreRodType
        '
        Me.cmbCoreRodType.BackColor = System.Drawing.Color.White
        Me.cmbCoreRodType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCoreRodType.FormattingEnabled = True
        Me.cmbCoreRodType.Location = New System.Drawing.Point(313, 61)
        Me.cmbCoreRodType.Name = "cmbCoreRodType"
        Me.cmbCoreRodType.Size = New System.Drawing.Size(193, 21)
        Me.cmbCoreRodType.TabIndex = 26
        '
        'cmbCoreContractor
        '
        Me.cmbCoreContractor.BackColor = System.Drawing.Color.White
        Me.cmbCoreContractor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCoreContractor.FormattingEnabled = True
        Me.cmbCoreContractor.Location = New System.Drawing.Point(313, 115)
        Me.cmbCoreContractor.Name = "cmbCoreContractor"
        Me.cmbCoreContractor.Size = New System.Drawing.Size(193, 21)
        Me.cmbCoreContractor.TabIndex = 27
        '
        'txtCoreCoreSize
        '
        Me.txtCoreCoreSize.BackColor = System.Drawing.Color.DarkOrange
        Me.txtCoreCoreSize.Location = New System.Drawing.Point(182, 116)
        Me.txtCoreCoreSize.Name = "txtCoreCoreSize"
        Me.txtCoreCoreSize.Size = New System.Drawing.Size(114, 20)
        Me.txtCoreCoreSize.TabIndex = 25
        '
        'cmbCoreUOM
        '
        Me.cmbCoreUOM.BackColor = System.Drawing.Color.DarkOrange
        Me.cmbCoreUOM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCoreUOM.FormattingEnabled = True
        Me.cmbCoreUOM.Location = New System.Drawing.Point(182, 62)
        Me.cmbCoreUOM.Name = "cmbCoreUOM"
        Me.cmbCoreUOM.Size = New System.Drawing.Size(114, 21)
        Me.cmbCoreUOM.TabIndex = 24
        '
        'txtCoreTo
        '
        Me.txtCoreTo.BackColor = System.Drawing.Color.DarkOrange
        Me.txtCoreTo.Location = New System.Drawing.Point(15, 116)
        Me.txtCoreTo.Name = "txtCoreTo"
        Me.txtCoreTo.Size = New System.Drawing.Size(148, 20)
        Me.txtCoreTo.TabIndex = 23
        '
        'txtCoreFrom
        '
        Me.txtCoreFrom.BackColor = System.Drawing.Color.DarkOrange
        Me.txtCoreFrom.Location = New System.Drawing.Point(15, 62)
        Me.txtCoreFrom.Name = "txtCoreFrom"
        Me.txtCoreFrom.Size = New System.Drawing.Size(148, 20)
        Me.txtCoreFrom.TabIndex = 22
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(525, 35)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(52, 13)
        Me.Label36.TabIndex = 21
        Me.Label36.Text = "Remarks:"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(310, 35)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(57, 13)
        Me.Label35.TabIndex = 20
        Me.Label35.Text = "Rod Type:"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(310, 88)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(59, 13)
        Me.Label34.TabIndex = 19
        Me.Label34.Text = "Contractor:"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(179, 92)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(65, 13)
        Me.Label33.TabIndex = 18
        Me.Label33.Text = "Core Size:"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(179, 35)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(101, 13)
        Me.Label32.TabIndex = 17
        Me.Label32.Text = "Unit of Measure:"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(12, 92)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(26, 13)
        Me.Label31.TabIndex = 16
        Me.Label31.Text = "To:"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(12, 35)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(38, 13)
        Me.Label30.TabIndex = 15
        Me.Label30.Text = "From:"
        '
        'grdCoreInfo
        '
        Me.grdCoreInfo.AllowUserToResizeRows = False
        Me.grdCoreInfo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdCoreInfo.AutoGenerateColumns = False
        Me.grdCoreInfo.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.grdCoreInfo.BackgroundColor = System.Drawing.Color.White
        Me.grdCoreInfo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdCoreInfo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CoreCdeDataGridViewTextBoxColumn, Me.CollarCdeDataGridViewTextBoxColumn2, Me.BoreholeIDDataGridViewTextBoxColumn2, Me.DFromDataGridViewTextBoxColumn1, Me.DToDataGridViewTextBoxColumn1, Me.UomCdeDataGridViewTextBoxColumn, Me.UomDescDataGridViewTextBoxColumn, Me.CoreSizeDataGridViewTextBoxColumn, Me.ContractorCompanyCdeDataGridViewTextBoxColumn, Me.CompanyDescDataGridViewTextBoxColumn, Me.RodTypeCdeDataGridViewTextBoxColumn, Me.RodTypeDescDataGridViewTextBoxColumn, Me.RemarksDataGridViewTextBoxColumn, Me.UserCdeDataGridViewTextBoxColumn, Me.UserDtmDataGridViewTextBoxColumn, Me.IsDeletedDataGridViewCheckBoxColumn})
        Me.grdCoreInfo.DataSource = Me.SpGetCoreInfoBindingSource
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle42.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle42.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle42.SelectionBackColor = System.Drawing.Color.DarkOrange
        DataGridViewCellStyle42.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle42.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdCoreInfo.DefaultCellStyle = DataGridViewCellStyle42
        Me.grdCoreInfo.Location = New System.Drawing.Point(3, 3)
        Me.grdCoreInfo.MultiSelect = False
        Me.grdCoreInfo.Name = "grdCoreInfo"
        Me.grdCoreInfo.ReadOnly = True
        Me.grdCoreInfo.RowHeadersVisible = False
        Me.grdCoreInfo.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdCoreInfo.Size = New System.Drawing.Size(739, 509)
        Me.grdCoreInfo.TabIndex = 0
        '
        'CoreCdeDataGridViewTextBoxColumn
        '
        Me.CoreCdeDataGridViewTextBoxColumn.DataPropertyName = "coreCde"
        Me.CoreCdeDataGridViewTextBoxColumn.HeaderText = "coreCde"
        Me.CoreCdeDataGridViewTextBoxColumn.Name = "CoreCdeDataGridViewTextBoxColumn"
        Me.CoreCdeDataGridViewTextBoxColumn.ReadOnly = True
        Me.CoreCdeDataGridViewTextBoxColumn.Visible = False
        '
        'CollarCdeDataGridViewTextBoxColumn2
        '
        Me.CollarCdeDataGridViewTextBoxColumn2.DataPropertyName = "collarCde"
        Me.CollarCdeDataGridViewTextBoxColumn2.HeaderText = "collarCde"
        Me.CollarCdeDataGridViewTextBoxColumn2.Name = "CollarCdeDataGridViewTextBoxColumn2"
        Me.CollarCdeDataGridViewTextBoxColumn2.ReadOnly = True
        Me.CollarCdeDataGridViewTextBoxColumn2.Visible = False
        '
        'BoreholeIDDataGridViewTextBoxColumn2
        '
        Me.BoreholeIDDataGridViewTextBoxColumn2.DataPropertyName = "boreholeID"
        Me.BoreholeIDDataGridViewTextBoxColumn2.HeaderText = "Borehole ID"
        Me.BoreholeIDDataGridViewTextBoxColumn2.Name = "BoreholeIDDataGridViewTextBoxColumn2"
        Me.BoreholeIDDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DFromDataGridViewTextBoxColumn1
        '
        Me.DFromDataGridViewTextBoxColumn1.DataPropertyName = "dFrom"
        Me.DFromDataGridViewTextBoxColumn1.HeaderText = "From"
        Me.DFromDataGridViewTextBoxColumn1.Name = "DFromDataGridViewTextBoxColumn1"
        Me.DFromDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DToDataGridViewTextBoxColumn1
        '
        Me.DToDataGridViewTextBoxColumn1.DataPropertyName = "dTo"
        Me.DToDataGridViewTextBoxColumn1.HeaderText = "To"
        Me.DToDataGridViewTextBoxColumn1.Name = "DToDataGridViewTextBoxColumn1"
        Me.DToDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'UomCdeDataGridViewTextBoxColumn
        '
        Me.UomCdeDataGridViewTextBoxColumn.DataPropertyName = "uomCde"
        Me.UomCdeDataGridViewTextBoxColumn.HeaderText = "uomCde"
        Me.UomCdeDataGridViewTextBoxColumn.Name = "UomCdeDataGridViewTextBoxColumn"
        Me.UomCdeDataGridViewTextBoxColumn.ReadOnly = True
        Me.UomCdeDataGridViewTextBoxColumn.Visible = False
        '
        'UomDescDataGridViewTextBoxColumn
        '
        Me.UomDescDataGridViewTextBoxColumn.DataPropertyName = "uomDesc"
        Me.UomDescDataGridViewTextBoxColumn.HeaderText = "Unit of Measure"
        Me.UomDescDataGridViewTextBoxColumn.Name = "UomDescDataGridViewTextBoxColumn"
        Me.UomDescDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CoreSizeDataGridViewTextBoxColumn
        '
        Me.CoreSizeDataGridViewTextBoxColumn.DataPropertyName = "coreSize"
        Me.CoreSizeDataGridViewTextBoxColumn.HeaderText = "Core Size"
        Me.CoreSizeDataGridViewTextBoxColumn.Name = "CoreSizeDataGridViewTextBoxColumn"
        Me.CoreSizeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ContractorCompanyCdeDataGridViewTextBoxColumn
        '
        Me.ContractorCompanyCdeDataGridViewTextBoxColumn.DataPropertyName = "contractorCompanyCde"
        Me.ContractorCompanyCdeDataGridViewTextBoxColumn.HeaderText = "contractorCompanyCde"
        Me.ContractorCompanyCdeDataGridViewTextBoxColumn.Name = "ContractorCompanyCdeDataGridViewTextBoxColumn"
        Me.ContractorCompanyCdeDataGridViewTextBoxColumn.ReadOnly = True
        Me.ContractorCompanyCdeDataGridViewTextBoxColumn.Visible = False
        '
        'CompanyDescDataGridViewTextBoxColumn
        '
        Me.CompanyDescDataGridViewTextBoxColumn.DataPropertyName = "companyDesc"
        Me.CompanyDescDataGridViewTextBoxColumn.HeaderText = "Contractor"
        Me.CompanyDescDataGridViewTextBoxColumn.Name = "CompanyDescDataGridViewTextBoxColumn"
        Me.CompanyDescDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RodTypeCdeDataGridViewTextBoxColumn
        '
        Me.RodTypeCdeDataGridViewTextBoxColumn.DataPropertyName = "rodTypeCde"
        Me.RodTypeCdeDataGridViewTextBoxColumn.HeaderText = "rodTypeCde"
        Me.RodTypeCdeDataGridViewTextBoxColumn.Name = "RodTypeCdeDataGridViewTextBoxColumn"
        Me.RodTypeCdeDataGridViewTextBoxColumn.ReadOnly = True
        Me.RodTypeCdeDataGridViewTextBoxColumn.Visible = False
        '
        'RodTypeDescDataGridViewTextBoxColumn
        '
        Me.RodTypeDescDataGridViewTextBoxColumn.DataPropertyName = "rodTypeDesc"
        Me.RodTypeDescDataGridViewTextBoxColumn.HeaderText = "Rod Type"
        Me.RodTypeDescDataGridViewTextBoxColumn.Name = "RodTypeDescDataGridViewTextBoxColumn"
        Me.RodTypeDescDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RemarksDataGridViewTextBoxColumn
        '
        Me.RemarksDataGridViewTextBoxColumn.DataPropertyName = "remarks"
        Me.RemarksDataGridViewTextBoxColumn.HeaderText = "Remarks"
        Me.RemarksDataGridViewTextBoxColumn.Name = "RemarksDataGridViewTextBoxColumn"
        Me.RemarksDataGridViewTextBoxColumn.ReadOnly = True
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
        'IsDeletedDataGridViewCheckBoxColumn
        '
        Me.IsDeletedDataGridViewCheckBoxColumn.DataPropertyName = "isDeleted"
        Me.IsDeletedDataGridViewCheckBoxColumn.HeaderText = "isDeleted"
        Me.IsDeletedDataGridViewCheckBoxColumn.Name = "IsDeletedDataGridViewCheckBoxColumn"
        Me.IsDeletedDataGridViewCheckBoxColumn.ReadOnly = True
        Me.IsDeletedDataGridViewCheckBoxColumn.Visible = False
        '
        'SpGetCoreInfoBindingSource
        '
        Me.SpGetCoreInfoBindingSource.DataMember = "spGetCoreInfo"
        Me.SpGetCoreInfoBindingSource.DataSource = Me.GarsavoSoftwareDataSet
        '
        'tabGeology
        '
        Me.tabGeology.Controls.Add(Me.Panel15)
        Me.tabGeology.Controls.Add(Me.pnlGeology)
        Me.tabGeology.Controls.Add(Me.grdGeology)
        Me.tabGeology.Location = New System.Drawing.Point(4, 22)
        Me.tabGeology.Name = "tabGeology"
        Me.tabGeology.Padding = New System.Windows.Forms.Padding(3)
        Me.tabGeology.Size = New System.Drawing.Size(745, 704)
        Me.tabGeology.TabIndex = 3
        Me.tabGeology.Text = "Geology"
        Me.tabGeology.UseVisualStyleBackColor = True
        '
        'Panel15
        '
        Me.Panel15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.btnGeologyExport)
        Me.Panel15.Controls.Add(Me.btnGeologyClose)
        Me.Panel15.Controls.Add(Me.btnGeologyViewAndSort)
        Me.Panel15.Controls.Add(Me.btnGeologyFilter)
        Me.Panel15.Controls.Add(Me.btnGeologyNew)
        Me.Panel15.Controls.Add(Me.btnGeologyApply)
        Me.Panel15.Controls.Add(Me.btnGeologyDelete)
        Me.Panel15.Location = New System.Drawing.Point(3, 662)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(738, 30)
        Me.Panel15.TabIndex = 8
        '
        'btnGeologyExport
        '
        Me.btnGeologyExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGeologyExport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGeologyExport.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnGeologyExport.Location = New System.Drawing.Point(581, 3)
        Me.btnGeologyExport.Name = "btnGeologyExport"
        Me.btnGeologyExport.Size = New System.Drawing.Size(75, 23)
        Me.btnGeologyExport.TabIndex = 52
        Me.btnGeologyExport.Text = "Export"
        Me.btnGeologyExport.UseVisualStyleBackColor = True
        '
        'btnGeologyClose
        '
        Me.btnGeologyClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGeologyClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGeologyClose.ForeColor = System.Drawing.Color.Orange
        Me.btnGeologyClose.Location = New System.Drawing.Point(659, 3)
        Me.btnGeologyClose.Name = "btnGeologyClose"
        Me.btnGeologyClose.Size = New System.Drawing.Size(75, 23)
        Me.btnGeologyClose.TabIndex = 51
        Me.btnGeologyClose.Text = "Close"
        Me.btnGeologyClose.UseVisualStyleBackColor = True
        '
        'btnGeologyViewAndSort
        '
        Me.btnGeologyViewAndSort.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGeologyViewAndSort.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGeologyViewAndSort.ForeColor = System.Drawing.Color.Orange
        Me.btnGeologyViewAndSort.Location = New System.Drawing.Point(504, 3)
        Me.btnGeologyViewAndSort.Name = "btnGeologyViewAndSort"
        Me.btnGeologyViewAndSort.Size = New System.Drawing.Size(75, 23)
        Me.btnGeologyViewAndSort.TabIndex = 50
        Me.btnGeologyViewAndSort.Text = "View"
        Me.btnGeologyViewAndSort.UseVisualStyleBackColor = True
        '
        'btnGeologyFilter
        '
        Me.btnGeologyFilter.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGeologyFilter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGeologyFilter.ForeColor = System.Drawing.Color.Orange
        Me.btnGeologyFilter.Location = New System.Drawing.Point(425, 3)
        Me.btnGeologyFilter.Name = "btnGeologyFilter"
        Me.btnGeologyFilter.Size = New System.Drawing.Size(75, 23)
        Me.btnGeologyFilter.TabIndex = 49
        Me.btnGeologyFilter.Text = "Filter"
        Me.btnGeologyFilter.UseVisualStyleBackColor = True
        '
        'btnGeologyNew
        '
        Me.btnGeologyNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGeologyNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGeologyNew.ForeColor = System.Drawing.Color.Orange
        Me.btnGeologyNew.Location = New System.Drawing.Point(191, 3)
        Me.btnGeologyNew.Name = "btnGeologyNew"
        Me.btnGeologyNew.Size = New System.Drawing.Size(75, 23)
        Me.btnGeologyNew.TabIndex = 48
        Me.btnGeologyNew.Text = "New"
        Me.btnGeologyNew.UseVisualStyleBackColor = True
        '
        'btnGeologyApply
        '
        Me.btnGeologyApply.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGeologyApply.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGeologyApply.ForeColor = System.Drawing.Color.Orange
        Me.btnGeologyApply.Location = New System.Drawing.Point(347, 3)
        Me.btnGeologyApply.Name = "btnGeologyApply"
        Me.btnGeologyApply.Size = New System.Drawing.Size(75, 23)
        Me.btnGeologyApply.TabIndex = 47
        Me.btnGeologyApply.Text = "Apply"
        Me.btnGeologyApply.UseVisualStyleBackColor = True
        '
        'btnGeologyDelete
        '
        Me.btnGeologyDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGeologyDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGeologyDelete.ForeColor = System.Drawing.Color.Orange
        Me.btnGeologyDelete.Location = New System.Drawing.Point(269, 3)
        Me.btnGeologyDelete.Name = "btnGeologyDelete"
        Me.btnGeologyDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnGeologyDelete.TabIndex = 46
        Me.btnGeologyDelete.Text = "Delete"
        Me.btnGeologyDelete.UseVisualStyleBackColor = True
        '
        'pnlGeology
        '
        Me.pnlGeology.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlGeology.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnlGeology.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlGeology.Controls.Add(Me.txtUnitNo)
        Me.pnlGeology.Controls.Add(Me.lblUnitNo)
        Me.pnlGeology.Controls.Add(Me.cmbGeologyStratType)
        Me.pnlGeology.Controls.Add(Me.Label85)
        Me.pnlGeology.Controls.Add(Me.txtGeologySandSilt)
        Me.pnlGeology.Controls.Add(Me.cmbGeologyContact)
        Me.pnlGeology.Controls.Add(Me.cmbGeologyGrading)
        Me.pnlGeology.Controls.Add(Me.cmbGeologyOccurrence)
        Me.pnlGeology.Controls.Add(Me.txtGeologyMaxSize)
        Me.pnlGeology.Controls.Add(Me.cmbGeologyMineralType)
        Me.pnlGeology.Controls.Add(Me.cmbGeologyPosition)
        Me.pnlGeology.Controls.Add(Me.txtGeology10Largest)
        Me.pnlGeology.Controls.Add(Me.cmbGeologyMaturity)
        Me.pnlGeology.Controls.Add(Me.txtGeologyAmount)
        Me.pnlGeology.Controls.Add(Me.cmbGeologyAssembly)
        Me.pnlGeology.Controls.Add(Me.cmbGeologyPacking)
        Me.pnlGeology.Controls.Add(Me.cmbGeologySorting)
        Me.pnlGeology.Controls.Add(Me.cmbGeologyRoundness)
        Me.pnlGeology.Controls.Add(Me.txtGeologyMaxPebbleSize)
        Me.pnlGeology.Controls.Add(Me.cmbGeologyWeathering)
        Me.pnlGeology.Controls.Add(Me.cmbGeologyColour)
        Me.pnlGeology.Controls.Add(Me.Label95)
        Me.pnlGeology.Controls.Add(Me.Label94)
        Me.pnlGeology.Controls.Add(Me.Label93)
        Me.pnlGeology.Controls.Add(Me.Label92)
        Me.pnlGeology.Controls.Add(Me.Label91)
        Me.pnlGeology.Controls.Add(Me.Label90)
        Me.pnlGeology.Controls.Add(Me.Label89)
        Me.pnlGeology.Controls.Add(Me.Label88)
        Me.pnlGeology.Controls.Add(Me.Label87)
        Me.pnlGeology.Controls.Add(Me.Label86)
        Me.pnlGeology.Controls.Add(Me.lblPebbleAssemblage)
        Me.pnlGeology.Controls.Add(Me.Label84)
        Me.pnlGeology.Controls.Add(Me.Label83)
        Me.pnlGeology.Controls.Add(Me.Label82)
        Me.pnlGeology.Controls.Add(Me.Label81)
        Me.pnlGeology.Controls.Add(Me.Label80)
        Me.pnlGeology.Controls.Add(Me.Label79)
        Me.pnlGeology.Controls.Add(Me.cmbGeologyLithology)
        Me.pnlGeology.Controls.Add(Me.Label71)
        Me.pnlGeology.Controls.Add(Me.Label66)
        Me.pnlGeology.Controls.Add(Me.txtGeologySpecificGravity)
        Me.pnlGeology.Controls.Add(Me.Label45)
        Me.pnlGeology.Controls.Add(Me.cmbGeologyGeologist)
        Me.pnlGeology.Controls.Add(Me.Label44)
        Me.pnlGeology.Controls.Add(Me.txtGeologyRemarks)
        Me.pnlGeology.Controls.Add(Me.cmbGeologyReef)
        Me.pnlGeology.Controls.Add(Me.cmbGeologyCoreBearingAngleType)
        Me.pnlGeology.Controls.Add(Me.txtGeologyCoreBearingAngle)
        Me.pnlGeology.Controls.Add(Me.cmbGeologyUOM)
        Me.pnlGeology.Controls.Add(Me.txtGeologyTo)
        Me.pnlGeology.Controls.Add(Me.txtGeologyFrom)
        Me.pnlGeology.Controls.Add(Me.Label37)
        Me.pnlGeology.Controls.Add(Me.Label38)
        Me.pnlGeology.Controls.Add(Me.Label39)
        Me.pnlGeology.Controls.Add(Me.Label40)
    End Sub
End Class
