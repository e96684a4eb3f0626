Partial Class frmDataEditor
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()

        Me.grdRecovery.MultiSelect = False
        Me.grdRecovery.Name = "grdRecovery"
        Me.grdRecovery.ReadOnly = True
        Me.grdRecovery.RowHeadersVisible = False
        Me.grdRecovery.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdRecovery.Size = New System.Drawing.Size(739, 551)
        Me.grdRecovery.TabIndex = 0
        '
        'SpGetRecoveryBindingSource
        '
        Me.SpGetRecoveryBindingSource.DataMember = "spGetRecovery"
        Me.SpGetRecoveryBindingSource.DataSource = Me.GarsavoSoftwareDataSet
        '
        'tabStratigraphy
        '
        Me.tabStratigraphy.Controls.Add(Me.Panel11)
        Me.tabStratigraphy.Controls.Add(Me.pnlStrat)
        Me.tabStratigraphy.Controls.Add(Me.grdStrat)
        Me.tabStratigraphy.Location = New System.Drawing.Point(4, 22)
        Me.tabStratigraphy.Name = "tabStratigraphy"
        Me.tabStratigraphy.Padding = New System.Windows.Forms.Padding(3)
        Me.tabStratigraphy.Size = New System.Drawing.Size(745, 704)
        Me.tabStratigraphy.TabIndex = 5
        Me.tabStratigraphy.Text = "Stratigprahy"
        Me.tabStratigraphy.UseVisualStyleBackColor = True
        '
        'Panel11
        '
        Me.Panel11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.btnStratExport)
        Me.Panel11.Controls.Add(Me.btnStratClose)
        Me.Panel11.Controls.Add(Me.btnStratViewAndSort)
        Me.Panel11.Controls.Add(Me.btnStratFilter)
        Me.Panel11.Controls.Add(Me.btnStratNew)
        Me.Panel11.Controls.Add(Me.btnStratApply)
        Me.Panel11.Controls.Add(Me.btnStratDelete)
        Me.Panel11.Location = New System.Drawing.Point(3, 662)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(737, 30)
        Me.Panel11.TabIndex = 5
        '
        'btnStratExport
        '
        Me.btnStratExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStratExport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStratExport.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnStratExport.Location = New System.Drawing.Point(580, 3)
        Me.btnStratExport.Name = "btnStratExport"
        Me.btnStratExport.Size = New System.Drawing.Size(75, 23)
        Me.btnStratExport.TabIndex = 52
        Me.btnStratExport.Text = "Export"
        Me.btnStratExport.UseVisualStyleBackColor = True
        '
        'btnStratClose
        '
        Me.btnStratClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStratClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStratClose.ForeColor = System.Drawing.Color.Orange
        Me.btnStratClose.Location = New System.Drawing.Point(658, 3)
        Me.btnStratClose.Name = "btnStratClose"
        Me.btnStratClose.Size = New System.Drawing.Size(75, 23)
        Me.btnStratClose.TabIndex = 51
        Me.btnStratClose.Text = "Close"
        Me.btnStratClose.UseVisualStyleBackColor = True
        '
        'btnStratViewAndSort
        '
        Me.btnStratViewAndSort.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStratViewAndSort.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStratViewAndSort.ForeColor = System.Drawing.Color.Orange
        Me.btnStratViewAndSort.Location = New System.Drawing.Point(502, 3)
        Me.btnStratViewAndSort.Name = "btnStratViewAndSort"
        Me.btnStratViewAndSort.Size = New System.Drawing.Size(75, 23)
        Me.btnStratViewAndSort.TabIndex = 50
        Me.btnStratViewAndSort.Text = "View"
        Me.btnStratViewAndSort.UseVisualStyleBackColor = True
        '
        'btnStratFilter
        '
        Me.btnStratFilter.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStratFilter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStratFilter.ForeColor = System.Drawing.Color.Orange
        Me.btnStratFilter.Location = New System.Drawing.Point(423, 3)
        Me.btnStratFilter.Name = "btnStratFilter"
        Me.btnStratFilter.Size = New System.Drawing.Size(75, 23)
        Me.btnStratFilter.TabIndex = 49
        Me.btnStratFilter.Text = "Filter"
        Me.btnStratFilter.UseVisualStyleBackColor = True
        '
        'btnStratNew
        '
        Me.btnStratNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStratNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStratNew.ForeColor = System.Drawing.Color.Orange
        Me.btnStratNew.Location = New System.Drawing.Point(189, 3)
        Me.btnStratNew.Name = "btnStratNew"
        Me.btnStratNew.Size = New System.Drawing.Size(75, 23)
        Me.btnStratNew.TabIndex = 48
        Me.btnStratNew.Text = "New"
        Me.btnStratNew.UseVisualStyleBackColor = True
        '
        'btnStratApply
        '
        Me.btnStratApply.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStratApply.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStratApply.ForeColor = System.Drawing.Color.Orange
        Me.btnStratApply.Location = New System.Drawing.Point(345, 3)
        Me.btnStratApply.Name = "btnStratApply"
        Me.btnStratApply.Size = New System.Drawing.Size(75, 23)
        Me.btnStratApply.TabIndex = 47
        Me.btnStratApply.Text = "Apply"
        Me.btnStratApply.UseVisualStyleBackColor = True
        '
        'btnStratDelete
        '
        Me.btnStratDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStratDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStratDelete.ForeColor = System.Drawing.Color.Orange
        Me.btnStratDelete.Location = New System.Drawing.Point(267, 3)
        Me.btnStratDelete.Name = "btnStratDelete"
        Me.btnStratDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnStratDelete.TabIndex = 46
        Me.btnStratDelete.Text = "Delete"
        Me.btnStratDelete.UseVisualStyleBackColor = True
        '
        'pnlStrat
        '
        Me.pnlStrat.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlStrat.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnlStrat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlStrat.Controls.Add(Me.cmbStratification)
        Me.pnlStrat.Controls.Add(Me.Label96)
        Me.pnlStrat.Controls.Add(Me.Label68)
        Me.pnlStrat.Controls.Add(Me.cmbStratType)
        Me.pnlStrat.Controls.Add(Me.Label52)
        Me.pnlStrat.Controls.Add(Me.cmbStratUOM)
        Me.pnlStrat.Controls.Add(Me.txtStratTo)
        Me.pnlStrat.Controls.Add(Me.txtStratFrom)
        Me.pnlStrat.Controls.Add(Me.Label47)
        Me.pnlStrat.Controls.Add(Me.Label49)
        Me.pnlStrat.Controls.Add(Me.Label50)
        Me.pnlStrat.Location = New System.Drawing.Point(3, 557)
        Me.pnlStrat.Name = "pnlStrat"
        Me.pnlStrat.Size = New System.Drawing.Size(737, 103)
        Me.pnlStrat.TabIndex = 4
        '
        'cmbStratification
        '
        Me.cmbStratification.BackColor = System.Drawing.Color.White
        Me.cmbStratification.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStratification.FormattingEnabled = True
        Me.cmbStratification.Location = New System.Drawing.Point(502, 66)
        Me.cmbStratification.Name = "cmbStratification"
        Me.cmbStratification.Size = New System.Drawing.Size(142, 21)
        Me.cmbStratification.TabIndex = 51
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(499, 42)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(68, 13)
        Me.Label96.TabIndex = 50
        Me.Label96.Text = "Stratification:"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label68.Location = New System.Drawing.Point(14, 13)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(140, 13)
        Me.Label68.TabIndex = 49
        Me.Label68.Text = "Stratigraphy Properties:"
        '
        'cmbStratType
        '
        Me.cmbStratType.BackColor = System.Drawing.Color.DarkOrange
        Me.cmbStratType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStratType.FormattingEnabled = True
        Me.cmbStratType.Location = New System.Drawing.Point(356, 67)
        Me.cmbStratType.Name = "cmbStratType"
        Me.cmbStratType.Size = New System.Drawing.Size(142, 21)
        Me.cmbStratType.TabIndex = 48
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(353, 43)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(111, 13)
        Me.Label52.TabIndex = 47
        Me.Label52.Text = "Stratigraphy Type:"
        '
        'cmbStratUOM
        '
        Me.cmbStratUOM.BackColor = System.Drawing.Color.DarkOrange
        Me.cmbStratUOM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStratUOM.FormattingEnabled = True
        Me.cmbStratUOM.Location = New System.Drawing.Point(237, 67)
        Me.cmbStratUOM.Name = "cmbStratUOM"
        Me.cmbStratUOM.Size = New System.Drawing.Size(111, 21)
        Me.cmbStratUOM.TabIndex = 46
        '
        'txtStratTo
        '
        Me.txtStratTo.BackColor = System.Drawing.Color.DarkOrange
        Me.txtStratTo.Location = New System.Drawing.Point(127, 68)
        Me.txtStratTo.Name = "txtStratTo"
        Me.txtStratTo.Size = New System.Drawing.Size(104, 20)
        Me.txtStratTo.TabIndex = 40
        '
        'txtStratFrom
        '
        Me.txtStratFrom.BackColor = System.Drawing.Color.DarkOrange
        Me.txtStratFrom.Location = New System.Drawing.Point(17, 68)
        Me.txtStratFrom.Name = "txtStratFrom"
        Me.txtStratFrom.Size = New System.Drawing.Size(104, 20)
        Me.txtStratFrom.TabIndex = 39
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(234, 42)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(101, 13)
        Me.Label47.TabIndex = 35
        Me.Label47.Text = "Unit of Measure:"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(124, 43)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(26, 13)
        Me.Label49.TabIndex = 33
        Me.Label49.Text = "To:"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(14, 43)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(38, 13)
        Me.Label50.TabIndex = 32
        Me.Label50.Text = "From:"
        '
        'grdStrat
        '
        Me.grdStrat.AllowUserToResizeRows = False
        Me.grdStrat.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdStrat.AutoGenerateColumns = False
        Me.grdStrat.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.grdStrat.BackgroundColor = System.Drawing.Color.White
        Me.grdStrat.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdStrat.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StratCdeDataGridViewTextBoxColumn, Me.CollarCdeDataGridViewTextBoxColumn5, Me.BoreholeIDDataGridViewTextBoxColumn5, Me.DFromDataGridViewTextBoxColumn4, Me.DToDataGridViewTextBoxColumn4, Me.UomCdeDataGridViewTextBoxColumn2, Me.UomDescDataGridViewTextBoxColumn2, Me.StratTypeCdeDataGridViewTextBoxColumn, Me.StratDescDataGridViewTextBoxColumn, Me.UserCdeDataGridViewTextBoxColumn3, Me.UserDtmDataGridViewTextBoxColumn3, Me.stratificationDesc})
        Me.grdStrat.DataSource = Me.SpGetStratigraphyBindingSource
        Me.grdStrat.Location = New System.Drawing.Point(3, 3)
        Me.grdStrat.MultiSelect = False
        Me.grdStrat.Name = "grdStrat"
        Me.grdStrat.ReadOnly = True
        Me.grdStrat.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        Me.grdStrat.RowHeadersVisible = False
        Me.grdStrat.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdStrat.Size = New System.Drawing.Size(738, 552)
        Me.grdStrat.TabIndex = 0
        '
        'StratCdeDataGridViewTextBoxColumn
        '
        Me.StratCdeDataGridViewTextBoxColumn.DataPropertyName = "stratCde"
        Me.StratCdeDataGridViewTextBoxColumn.HeaderText = "stratCde"
        Me.StratCdeDataGridViewTextBoxColumn.Name = "StratCdeDataGridViewTextBoxColumn"
        Me.StratCdeDataGridViewTextBoxColumn.ReadOnly = True
        Me.StratCdeDataGridViewTextBoxColumn.Visible = False
        '
        'CollarCdeDataGridViewTextBoxColumn5
        '
        Me.CollarCdeDataGridViewTextBoxColumn5.DataPropertyName = "collarCde"
        Me.CollarCdeDataGridViewTextBoxColumn5.HeaderText = "collarCde"
        Me.CollarCdeDataGridViewTextBoxColumn5.Name = "CollarCdeDataGridViewTextBoxColumn5"
        Me.CollarCdeDataGridViewTextBoxColumn5.ReadOnly = True
        Me.CollarCdeDataGridViewTextBoxColumn5.Visible = False
        '
        'BoreholeIDDataGridViewTextBoxColumn5
        '
        Me.BoreholeIDDataGridViewTextBoxColumn5.DataPropertyName = "boreholeID"
        Me.BoreholeIDDataGridViewTextBoxColumn5.HeaderText = "Borehole ID"
        Me.BoreholeIDDataGridViewTextBoxColumn5.Name = "BoreholeIDDataGridViewTextBoxColumn5"
        Me.BoreholeIDDataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DFromDataGridViewTextBoxColumn4
        '
        Me.DFromDataGridViewTextBoxColumn4.DataPropertyName = "dFrom"
        Me.DFromDataGridViewTextBoxColumn4.HeaderText = "From"
        Me.DFromDataGridViewTextBoxColumn4.Name = "DFromDataGridViewTextBoxColumn4"
        Me.DFromDataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DToDataGridViewTextBoxColumn4
        '
        Me.DToDataGridViewTextBoxColumn4.DataPropertyName = "dTo"
        Me.DToDataGridViewTextBoxColumn4.HeaderText = "To"
        Me.DToDataGridViewTextBoxColumn4.Name = "DToDataGridViewTextBoxColumn4"
        Me.DToDataGridViewTextBoxColumn4.ReadOnly = True
        '
        'UomCdeDataGridViewTextBoxColumn2
        '
        Me.UomCdeDataGridViewTextBoxColumn2.DataPropertyName = "uomCde"
        Me.UomCdeDataGridViewTextBoxColumn2.HeaderText = "uomCde"
        Me.UomCdeDataGridViewTextBoxColumn2.Name = "UomCdeDataGridViewTextBoxColumn2"
        Me.UomCdeDataGridViewTextBoxColumn2.ReadOnly = True
        Me.UomCdeDataGridViewTextBoxColumn2.Visible = False
        '
        'UomDescDataGridViewTextBoxColumn2
        '
        Me.UomDescDataGridViewTextBoxColumn2.DataPropertyName = "uomDesc"
        Me.UomDescDataGridViewTextBoxColumn2.HeaderText = "Unit"
        Me.UomDescDataGridViewTextBoxColumn2.Name = "UomDescDataGridViewTextBoxColumn2"
        Me.UomDescDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'StratTypeCdeDataGridViewTextBoxColumn
        '
        Me.StratTypeCdeDataGridViewTextBoxColumn.DataPropertyName = "stratTypeCde"
        Me.StratTypeCdeDataGridViewTextBoxColumn.HeaderText = "stratTypeCde"
        Me.StratTypeCdeDataGridViewTextBoxColumn.Name = "StratTypeCdeDataGridViewTextBoxColumn"
        Me.StratTypeCdeDataGridViewTextBoxColumn.ReadOnly = True
        Me.StratTypeCdeDataGridViewTextBoxColumn.Visible = False
        '
        'StratDescDataGridViewTextBoxColumn
        '
        Me.StratDescDataGridViewTextBoxColumn.DataPropertyName = "stratDesc"
        Me.StratDescDataGridViewTextBoxColumn.HeaderText = "Stratigraphy Type"
        Me.StratDescDataGridViewTextBoxColumn.Name = "StratDescDataGridViewTextBoxColumn"
        Me.StratDescDataGridViewTextBoxColumn.ReadOnly = True
        '
        'UserCdeDataGridViewTextBoxColumn3
        '
        Me.UserCdeDataGridViewTextBoxColumn3.DataPropertyName = "userCde"
        Me.UserCdeDataGridViewTextBoxColumn3.HeaderText = "userCde"
        Me.UserCdeDataGridViewTextBoxColumn3.Name = "UserCdeDataGridViewTextBoxColumn3"
        Me.UserCdeDataGridViewTextBoxColumn3.ReadOnly = True
        Me.UserCdeDataGridViewTextBoxColumn3.Visible = False
        '
        'UserDtmDataGridViewTextBoxColumn3
        '
        Me.UserDtmDataGridViewTextBoxColumn3.DataPropertyName = "userDtm"
        Me.UserDtmDataGridViewTextBoxColumn3.HeaderText = "userDtm"
        Me.UserDtmDataGridViewTextBoxColumn3.Name = "UserDtmDataGridViewTextBoxColumn3"
        Me.UserDtmDataGridViewTextBoxColumn3.ReadOnly = True
        Me.UserDtmDataGridViewTextBoxColumn3.Visible = False
        '
        'stratificationDesc
        '
        Me.stratificationDesc.DataPropertyName = "stratificationDesc"
        Me.stratificationDesc.HeaderText = "Stratification"
        Me.stratificationDesc.Name = "stratificationDesc"
        Me.stratificationDesc.ReadOnly = True
        '
        'SpGetStratigraphyBindingSource
        '
        Me.SpGetStratigraphyBindingSource.DataMember = "spGetStratigraphy"
        Me.SpGetStratigraphyBindingSource.DataSource = Me.GarsavoSoftwareDataSet
        '
        'tabSurvey
        '
        Me.tabSurvey.Controls.Add(Me.Panel13)
        Me.tabSurvey.Controls.Add(Me.pnlSurvey)
        Me.tabSurvey.Controls.Add(Me.grdSurvey)
        Me.tabSurvey.Location = New System.Drawing.Point(4, 22)
        Me.tabSurvey.Name = "tabSurvey"
        Me.tabSurvey.Padding = New System.Windows.Forms.Padding(3)
        Me.tabSurvey.Size = New System.Drawing.Size(745, 704)
        Me.tabSurvey.TabIndex = 6
        Me.tabSurvey.Text = "Survey"
        Me.tabSurvey.UseVisualStyleBackColor = True
        '
        'Panel13
        '
        Me.Panel13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.btnSurveyExport)
        Me.Panel13.Controls.Add(Me.btnSurveyClose)
        Me.Panel13.Controls.Add(Me.btnSurveyViewAndSort)
        Me.Panel13.Controls.Add(Me.btnSurveyFilter)
        Me.Panel13.Controls.Add(Me.btnSurveyNew)
        Me.Panel13.Controls.Add(Me.btnSurveyApply)
        Me.Panel13.Controls.Add(Me.btnSurveyDelete)
        Me.Panel13.Location = New System.Drawing.Point(3, 667)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(738, 30)
        Me.Panel13.TabIndex = 7
        '
        'btnSurveyExport
        '
        Me.btnSurveyExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSurveyExport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSurveyExport.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnSurveyExport.Location = New System.Drawing.Point(582, 3)
        Me.btnSurveyExport.Name = "btnSurveyExport"
        Me.btnSurveyExport.Size = New System.Drawing.Size(75, 23)
        Me.btnSurveyExport.TabIndex = 52
        Me.btnSurveyExport.Text = "Export"
        Me.btnSurveyExport.UseVisualStyleBackColor = True
        '
        'btnSurveyClose
        '
        Me.btnSurveyClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSurveyClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSurveyClose.ForeColor = System.Drawing.Color.Orange
        Me.btnSurveyClose.Location = New System.Drawing.Point(659, 3)
        Me.btnSurveyClose.Name = "btnSurveyClose"
        Me.btnSurveyClose.Size = New System.Drawing.Size(75, 23)
        Me.btnSurveyClose.TabIndex = 51
        Me.btnSurveyClose.Text = "Close"
        Me.btnSurveyClose.UseVisualStyleBackColor = True
        '
        'btnSurveyViewAndSort
        '
        Me.btnSurveyViewAndSort.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSurveyViewAndSort.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSurveyViewAndSort.ForeColor = System.Drawing.Color.Orange
        Me.btnSurveyViewAndSort.Location = New System.Drawing.Point(504, 3)
        Me.btnSurveyViewAndSort.Name = "btnSurveyViewAndSort"
        Me.btnSurveyViewAndSort.Size = New System.Drawing.Size(75, 23)
        Me.btnSurveyViewAndSort.TabIndex = 50
        Me.btnSurveyViewAndSort.Text = "View"
        Me.btnSurveyViewAndSort.UseVisualStyleBackColor = True
        '
        'btnSurveyFilter
        '
        Me.btnSurveyFilter.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSurveyFilter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSurveyFilter.ForeColor = System.Drawing.Color.Orange
        Me.btnSurveyFilter.Location = New System.Drawing.Point(425, 3)
        Me.btnSurveyFilter.Name = "btnSurveyFilter"
        Me.btnSurveyFilter.Size = New System.Drawing.Size(75, 23)
        Me.btnSurveyFilter.TabIndex = 49
        Me.btnSurveyFilter.Text = "Filter"
        Me.btnSurveyFilter.UseVisualStyleBackColor = True
        '
        'btnSurveyNew
        '
        Me.btnSurveyNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSurveyNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSurveyNew.ForeColor = System.Drawing.Color.Orange
        Me.btnSurveyNew.Location = New System.Drawing.Point(191, 3)
        Me.btnSurveyNew.Name = "btnSurveyNew"
        Me.btnSurveyNew.Size = New System.Drawing.Size(75, 23)
        Me.btnSurveyNew.TabIndex = 48
        Me.btnSurveyNew.Text = "New"
        Me.btnSurveyNew.UseVisualStyleBackColor = True
        '
        'btnSurveyApply
        '
        Me.btnSurveyApply.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSurveyApply.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSurveyApply.ForeColor = System.Drawing.Color.Orange
        Me.btnSurveyApply.Location = New System.Drawing.Point(347, 3)
        Me.btnSurveyApply.Name = "btnSurveyApply"
        Me.btnSurveyApply.Size = New System.Drawing.Size(75, 23)
        Me.btnSurveyApply.TabIndex = 47
        Me.btnSurveyApply.Text = "Apply"
        Me.btnSurveyApply.UseVisualStyleBackColor = True
        '
        'btnSurveyDelete
        '
        Me.btnSurveyDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSurveyDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSurveyDelete.ForeColor = System.Drawing.Color.Orange
        Me.btnSurveyDelete.Location = New System.Drawing.Point(269, 3)
        Me.btnSurveyDelete.Name = "btnSurveyDelete"
        Me.btnSurveyDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnSurveyDelete.TabIndex = 46
        Me.btnSurveyDelete.Text = "Delete"
        Me.btnSurveyDelete.UseVisualStyleBackColor = True
        '
        'pnlSurvey
        '
        Me.pnlSurvey.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlSurvey.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnlSurvey.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSurvey.Controls.Add(Me.Label69)
        Me.pnlSurvey.Controls.Add(Me.cmbSurveyContractor)
        Me.pnlSurvey.Controls.Add(Me.Label62)
        Me.pnlSurvey.Controls.Add(Me.chkSurveyDipUp)
        Me.pnlSurvey.Controls.Add(Me.Label61)
        Me.pnlSurvey.Controls.Add(Me.txtSurveyMagneticDeclination)
        Me.pnlSurvey.Controls.Add(Me.Label60)
        Me.pnlSurvey.Controls.Add(Me.txtSurveyDip)
        Me.pnlSurvey.Controls.Add(Me.Label58)
        Me.pnlSurvey.Controls.Add(Me.txtSurveyBearing)
        Me.pnlSurvey.Controls.Add(Me.Label55)
        Me.pnlSurvey.Controls.Add(Me.cmbSurveyUOM)
        Me.pnlSurvey.Controls.Add(Me.txtSurveyDepth)
        Me.pnlSurvey.Controls.Add(Me.Label57)
        Me.pnlSurvey.Controls.Add(Me.Label59)
        Me.pnlSurvey.Location = New System.Drawing.Point(3, 483)
        Me.pnlSurvey.Name = "pnlSurvey"
        Me.pnlSurvey.Size = New System.Drawing.Size(739, 182)
        Me.pnlSurvey.TabIndex = 6
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label69.Location = New System.Drawing.Point(13, 12)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(111, 13)
        Me.Label69.TabIndex = 57
        Me.Label69.Text = "Survey Properties:"
        '
        'cmbSurveyContractor
        '
        Me.cmbSurveyContractor.BackColor = System.Drawing.Color.White
        Me.cmbSurveyContractor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSurveyContractor.FormattingEnabled = True
        Me.cmbSurveyContractor.Location = New System.Drawing.Point(511, 72)
        Me.cmbSurveyContractor.Name = "cmbSurveyContractor"
        Me.cmbSurveyContractor.Size = New System.Drawing.Size(203, 21)
        Me.cmbSurveyContractor.TabIndex = 56
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(508, 44)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(59, 13)
        Me.Label62.TabIndex = 55
        Me.Label62.Text = "Contractor:"
        '
        'chkSurveyDipUp
        '
        Me.chkSurveyDipUp.AutoSize = True
        Me.chkSurveyDipUp.Location = New System.Drawing.Point(347, 148)
        Me.chkSurveyDipUp.Name = "chkSurveyDipUp"
        Me.chkSurveyDipUp.Size = New System.Drawing.Size(15, 14)
        Me.chkSurveyDipUp.TabIndex = 54
        Me.chkSurveyDipUp.UseVisualStyleBackColor = True
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(344, 116)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(97, 13)
        Me.Label61.TabIndex = 53
        Me.Label61.Text = "M/Declination Up?"
        '
        'txtSurveyMagneticDeclination
        '
        Me.txtSurveyMagneticDeclination.BackColor = System.Drawing.Color.DarkOrange
        Me.txtSurveyMagneticDeclination.Location = New System.Drawing.Point(347, 72)
        Me.txtSurveyMagneticDeclination.Name = "txtSurveyMagneticDeclination"
        Me.txtSurveyMagneticDeclination.Size = New System.Drawing.Size(151, 20)
        Me.txtSurveyMagneticDeclination.TabIndex = 52
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(344, 44)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(131, 13)
        Me.Label60.TabIndex = 51
        Me.Label60.Text = "Magnetic Declination:"
        '
        'txtSurveyDip
        '
        Me.txtSurveyDip.BackColor = System.Drawing.Color.DarkOrange
        Me.txtSurveyDip.Location = New System.Drawing.Point(181, 146)
        Me.txtSurveyDip.Name = "txtSurveyDip"
        Me.txtSurveyDip.Size = New System.Drawing.Size(151, 20)
        Me.txtSurveyDip.TabIndex = 50
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(178, 116)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(30, 13)
        Me.Label58.TabIndex = 49
        Me.Label58.Text = "Dip:"
        '
        'txtSurveyBearing
        '
        Me.txtSurveyBearing.BackColor = System.Drawing.Color.DarkOrange
        Me.txtSurveyBearing.Location = New System.Drawing.Point(181, 72)
        Me.txtSurveyBearing.Name = "txtSurveyBearing"
        Me.txtSurveyBearing.Size = New System.Drawing.Size(151, 20)
        Me.txtSurveyBearing.TabIndex = 48
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(178, 44)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(54, 13)
        Me.Label55.TabIndex = 47
        Me.Label55.Text = "Bearing:"
        '
        'cmbSurveyUOM
        '
        Me.cmbSurveyUOM.BackColor = System.Drawing.Color.DarkOrange
        Me.cmbSurveyUOM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSurveyUOM.FormattingEnabled = True
        Me.cmbSurveyUOM.Location = New System.Drawing.Point(16, 145)
        Me.cmbSurveyUOM.Name = "cmbSurveyUOM"
        Me.cmbSurveyUOM.Size = New System.Drawing.Size(151, 21)
        Me.cmbSurveyUOM.TabIndex = 46
        '
        'txtSurveyDepth
        '
        Me.txtSurveyDepth.BackColor = System.Drawing.Color.DarkOrange
        Me.txtSurveyDepth.Location = New System.Drawing.Point(16, 72)
        Me.txtSurveyDepth.Name = "txtSurveyDepth"
        Me.txtSurveyDepth.Size = New System.Drawing.Size(151, 20)
        Me.txtSurveyDepth.TabIndex = 39
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(13, 116)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(101, 13)
        Me.Label57.TabIndex = 35
        Me.Label57.Text = "Unit of Measure:"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(13, 44)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(45, 13)
        Me.Label59.TabIndex = 32
        Me.Label59.Text = "Depth:"
        '
        'grdSurvey
        '
        Me.grdSurvey.AllowUserToResizeRows = False
        Me.grdSurvey.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdSurvey.AutoGenerateColumns = False
        Me.grdSurvey.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.grdSurvey.BackgroundColor = System.Drawing.Color.White
        Me.grdSurvey.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdSurvey.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SurveyDownholeCdeDataGridViewTextBoxColumn, Me.CollarCdeDataGridViewTextBoxColumn6, Me.BoreholeIDDataGridViewTextBoxColumn6, Me.DepthDataGridViewTextBoxColumn, Me.DepthUOMCdeDataGridViewTextBoxColumn, Me.UomDescDataGridViewTextBoxColumn3, Me.BearingDataGridViewTextBoxColumn, Me.DipDataGridViewTextBoxColumn, Me.MagneticDeclDataGridViewTextBoxColumn, Me.IsUpDataGridViewCheckBoxColumn, Me.ContractorCompanyCdeDataGridViewTextBoxColumn1, Me.CompanyDescDataGridViewTextBoxColumn1, Me.UserCdeDataGridViewTextBoxColumn4, Me.UserDescDataGridViewTextBoxColumn, Me.UserDtmDataGridViewTextBoxColumn4})
        Me.grdSurvey.DataSource = Me.SpGetSurveyDownholeBindingSource
        Me.grdSurvey.Location = New System.Drawing.Point(3, 2)
        Me.grdSurvey.MultiSelect = False
        Me.grdSurvey.Name = "grdSurvey"
        Me.grdSurvey.ReadOnly = True
        Me.grdSurvey.RowHeadersVisible = False
        Me.grdSurvey.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdSurvey.Size = New System.Drawing.Size(739, 479)
        Me.grdSurvey.TabIndex = 0
        '
        'SurveyDownholeCdeDataGridViewTextBoxColumn
        '
        Me.SurveyDownholeCdeDataGridViewTextBoxColumn.DataPropertyName = "surveyDownholeCde"
        Me.SurveyDownholeCdeDataGridViewTextBoxColumn.HeaderText = "surveyDownholeCde"
        Me.SurveyDownholeCdeDataGridViewTextBoxColumn.Name = "SurveyDownholeCdeDataGridViewTextBoxColumn"
        Me.SurveyDownholeCdeDataGridViewTextBoxColumn.ReadOnly = True
        Me.SurveyDownholeCdeDataGridViewTextBoxColumn.Visible = False
        '
        'CollarCdeDataGridViewTextBoxColumn6
        '
        Me.CollarCdeDataGridViewTextBoxColumn6.DataPropertyName = "collarCde"
        Me.CollarCdeDataGridViewTextBoxColumn6.HeaderText = "collarCde"
        Me.CollarCdeDataGridViewTextBoxColumn6.Name = "CollarCdeDataGridViewTextBoxColumn6"
        Me.CollarCdeDataGridViewTextBoxColumn6.ReadOnly = True
        Me.CollarCdeDataGridViewTextBoxColumn6.Visible = False
        '
        'BoreholeIDDataGridViewTextBoxColumn6
        '
        Me.BoreholeIDDataGridViewTextBoxColumn6.DataPropertyName = "boreholeID"
        Me.BoreholeIDDataGridViewTextBoxColumn6.HeaderText = "Borehole ID"
        Me.BoreholeIDDataGridViewTextBoxColumn6.Name = "BoreholeIDDataGridViewTextBoxColumn6"
        Me.BoreholeIDDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DepthDataGridViewTextBoxColumn
        '
        Me.DepthDataGridViewTextBoxColumn.DataPropertyName = "depth"
        Me.DepthDataGridViewTextBoxColumn.HeaderText = "Depth"
        Me.DepthDataGridViewTextBoxColumn.Name = "DepthDataGridViewTextBoxColumn"
        Me.DepthDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DepthUOMCdeDataGridViewTextBoxColumn
        '
        Me.DepthUOMCdeDataGridViewTextBoxColumn.DataPropertyName = "depthUOMCde"
        Me.DepthUOMCdeDataGridViewTextBoxColumn.HeaderText = "depthUOMCde"
        Me.DepthUOMCdeDataGridViewTextBoxColumn.Name = "DepthUOMCdeDataGridViewTextBoxColumn"
        Me.DepthUOMCdeDataGridViewTextBoxColumn.ReadOnly = True
        Me.DepthUOMCdeDataGridViewTextBoxColumn.Visible = False
        '
        'UomDescDataGridViewTextBoxColumn3
        '
        Me.UomDescDataGridViewTextBoxColumn3.DataPropertyName = "uomDesc"
        Me.UomDescDataGridViewTextBoxColumn3.HeaderText = "Unit"
        Me.UomDescDataGridViewTextBoxColumn3.Name = "UomDescDataGridViewTextBoxColumn3"
        Me.UomDescDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'BearingDataGridViewTextBoxColumn
        '
        Me.BearingDataGridViewTextBoxColumn.DataPropertyName = "bearing"
        Me.BearingDataGridViewTextBoxColumn.HeaderText = "Bearing"
        Me.BearingDataGridViewTextBoxColumn.Name = "BearingDataGridViewTextBoxColumn"
        Me.BearingDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DipDataGridViewTextBoxColumn
        '
        Me.DipDataGridViewTextBoxColumn.DataPropertyName = "dip"
        Me.DipDataGridViewTextBoxColumn.HeaderText = "Dip"
        Me.DipDataGridViewTextBoxColumn.Name = "DipDataGridViewTextBoxColumn"
        Me.DipDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MagneticDeclDataGridViewTextBoxColumn
        '
        Me.MagneticDeclDataGridViewTextBoxColumn.DataPropertyName = "magneticDecl"
        Me.MagneticDeclDataGridViewTextBoxColumn.HeaderText = "Magnetic Declination"
        Me.MagneticDeclDataGridViewTextBoxColumn.Name = "MagneticDeclDataGridViewTextBoxColumn"
        Me.MagneticDeclDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IsUpDataGridViewCheckBoxColumn
        '
        Me.IsUpDataGridViewCheckBoxColumn.DataPropertyName = "isUp"
        Me.IsUpDataGridViewCheckBoxColumn.HeaderText = "Up?"
        Me.IsUpDataGridViewCheckBoxColumn.Name = "IsUpDataGridViewCheckBoxColumn"
        Me.IsUpDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'ContractorCompanyCdeDataGridViewTextBoxColumn1
        '
        Me.ContractorCompanyCdeDataGridViewTextBoxColumn1.DataPropertyName = "contractorCompanyCde"
        Me.ContractorCompanyCdeDataGridViewTextBoxColumn1.HeaderText = "contractorCompanyCde"
        Me.ContractorCompanyCdeDataGridViewTextBoxColumn1.Name = "ContractorCompanyCdeDataGridViewTextBoxColumn1"
        Me.ContractorCompanyCdeDataGridViewTextBoxColumn1.ReadOnly = True
        Me.ContractorCompanyCdeDataGridViewTextBoxColumn1.Visible = False
        '
        'CompanyDescDataGridViewTextBoxColumn1
        '
        Me.CompanyDescDataGridViewTextBoxColumn1.DataPropertyName = "companyDesc"
        Me.CompanyDescDataGridViewTextBoxColumn1.HeaderText = "Contractor Company"
        Me.CompanyDescDataGridViewTextBoxColumn1.Name = "CompanyDescDataGridViewTextBoxColumn1"
        Me.CompanyDescDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'UserCdeDataGridViewTextBoxColumn4
        '
        Me.UserCdeDataGridViewTextBoxColumn4.DataPropertyName = "userCde"
        Me.UserCdeDataGridViewTextBoxColumn4.HeaderText = "userCde"
        Me.UserCdeDataGridViewTextBoxColumn4.Name = "UserCdeDataGridViewTextBoxColumn4"
        Me.UserCdeDataGridViewTextBoxColumn4.ReadOnly = True
        Me.UserCdeDataGridViewTextBoxColumn4.Visible = False
        '
        'UserDescDataGridViewTextBoxColumn
        '
        Me.UserDescDataGridViewTextBoxColumn.DataPropertyName = "userDesc"
        Me.UserDescDataGridViewTextBoxColumn.HeaderText = "userDesc"
        Me.UserDescDataGridViewTextBoxColumn.Name = "UserDescDataGridViewTextBoxColumn"
        Me.UserDescDataGridViewTextBoxColumn.ReadOnly = True
        Me.UserDescDataGridViewTextBoxColumn.Visible = False
        '
        'UserDtmDataGridViewTextBoxColumn4
        '
        Me.UserDtmDataGridViewTextBoxColumn4.DataPropertyName = "userDtm"
        Me.UserDtmDataGridViewTextBoxColumn4.HeaderText = "userDtm"
        Me.UserDtmDataGridViewTextBoxColumn4.Name = "UserDtmDataGridViewTextBoxColumn4"
        Me.UserDtmDataGridViewTextBoxColumn4.ReadOnly = True
        Me.UserDtmDataGridViewTextBoxColumn4.Visible = False
        '
        'SpGetSurveyDownholeBindingSource
        '
        Me.SpGetSurveyDownholeBindingSource.DataMember = "spGetSurveyDownhole"
        Me.SpGetSurveyDownholeBindingSource.DataSource = Me.GarsavoSoftwareDataSet
        '
        'tabDesurvey
        '
        Me.tabDesurvey.Controls.Add(Me.Panel5)
        Me.tabDesurvey.Controls.Add(Me.pnlDesurveyProcess)
        Me.tabDesurvey.Controls.Add(Me.grdDesurvey)
        Me.tabDesurvey.Location = New System.Drawing.Point(4, 22)
        Me.tabDesurvey.Name = "tabDesurvey"
        Me.tabDesurvey.Padding = New System.Windows.Forms.Padding(3)
        Me.tabDesurvey.Size = New System.Drawing.Size(745, 704)
        Me.tabDesurvey.TabIndex = 7
        Me.tabDesurvey.Text = "TabPage1"
        Me.tabDesurvey.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.btnDesurveySave)
        Me.Panel5.Controls.Add(Me.btnDesurveyExport)
        Me.Panel5.Controls.Add(Me.btnDesurveyViewSort)
        Me.Panel5.Controls.Add(Me.btnDesurveyUpdate)
        Me.Panel5.Location = New System.Drawing.Point(3, 668)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(739, 30)
        Me.Panel5.TabIndex = 2
        '
        'btnDesurveySave
        '
        Me.btnDesurveySave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDesurveySave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDesurveySave.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnDesurveySave.Location = New System.Drawing.Point(659, 3)
        Me.btnDesurveySave.Name = "btnDesurveySave"
        Me.btnDesurveySave.Size = New System.Drawing.Size(75, 23)
        Me.btnDesurveySave.TabIndex = 3
        Me.btnDesurveySave.Text = "Save"
        Me.btnDesurveySave.UseVisualStyleBackColor = True
        '
        'btnDesurveyExport
        '
        Me.btnDesurveyExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDesurveyExport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDesurveyExport.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnDesurveyExport.Location = New System.Drawing.Point(582, 3)
        Me.btnDesurveyExport.Name = "btnDesurveyExport"
        Me.btnDesurveyExport.Size = New System.Drawing.Size(75, 23)
        Me.btnDesurveyExport.TabIndex = 2
        Me.btnDesurveyExport.Text = "Export"
        Me.btnDesurveyExport.UseVisualStyleBackColor = True
        '
        'btnDesurveyViewSort
        '
        Me.btnDesurveyViewSort.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDesurveyViewSort.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDesurveyViewSort.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnDesurveyViewSort.Location = New System.Drawing.Point(504, 3)
        Me.btnDesurveyViewSort.Name = "btnDesurveyViewSort"
        Me.btnDesurveyViewSort.Size = New System.Drawing.Size(75, 23)
        Me.btnDesurveyViewSort.TabIndex = 1
        Me.btnDesurveyViewSort.Text = "View/Sort"
        Me.btnDesurveyViewSort.UseVisualStyleBackColor = True
        '
        'btnDesurveyUpdate
        '
        Me.btnDesurveyUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDesurveyUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDesurveyUpdate.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnDesurveyUpdate.Location = New System.Drawing.Point(426, 3)
        Me.btnDesurveyUpdate.Name = "btnDesurveyUpdate"
        Me.btnDesurveyUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnDesurveyUpdate.TabIndex = 0
        Me.btnDesurveyUpdate.Text = "Update"
        Me.btnDesurveyUpdate.UseVisualStyleBackColor = True
        '
        'pnlDesurveyProcess
        '
        Me.pnlDesurveyProcess.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlDesurveyProcess.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlDesurveyProcess.Controls.Add(Me.barDesurveyOverall)
        Me.pnlDesurveyProcess.Controls.Add(Me.Label75)
        Me.pnlDesurveyProcess.Controls.Add(Me.barDesurveyCurrent)
        Me.pnlDesurveyProcess.Controls.Add(Me.lblDesurveyProgress)
        Me.pnlDesurveyProcess.Location = New System.Drawing.Point(3, 604)
        Me.pnlDesurveyProcess.Name = "pnlDesurveyProcess"
        Me.pnlDesurveyProcess.Size = New System.Drawing.Size(739, 61)
        Me.pnlDesurveyProcess.TabIndex = 1
        '
        'barDesurveyOverall
        '
        Me.barDesurveyOverall.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.barDesurveyOverall.BackColor = System.Drawing.Color.White
        Me.barDesurveyOverall.ForeColor = System.Drawing.Color.DarkOrange
        Me.barDesurveyOverall.Location = New System.Drawing.Point(228, 32)
        Me.barDesurveyOverall.Name = "barDesurveyOverall"
        Me.barDesurveyOverall.Size = New System.Drawing.Size(501, 23)
        Me.barDesurveyOverall.Step = 1
        Me.barDesurveyOverall.TabIndex = 6
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(5, 35)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(100, 13)
        Me.Label75.TabIndex = 4
        Me.Label75.Text = "Overall Progress"
        '
        'barDesurveyCurrent
        '
        Me.barDesurveyCurrent.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.barDesurveyCurrent.BackColor = System.Drawing.Color.White
        Me.barDesurveyCurrent.ForeColor = System.Drawing.Color.DarkOrange
        Me.barDesurveyCurrent.Location = New System.Drawing.Point(228, 4)
        Me.barDesurveyCurrent.Name = "barDesurveyCurrent"

    End Sub
End Class
