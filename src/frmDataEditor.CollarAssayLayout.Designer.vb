Partial Class frmDataEditor
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'grdCollars
        '
        Me.grdCollars.Size = New System.Drawing.Size(249, 373)
        Me.grdCollars.TabIndex = 14
        '
        'CollarCdeDataGridViewTextBoxColumn
        '
        Me.CollarCdeDataGridViewTextBoxColumn.DataPropertyName = "collarCde"
        Me.CollarCdeDataGridViewTextBoxColumn.HeaderText = "collarCde"
        Me.CollarCdeDataGridViewTextBoxColumn.Name = "CollarCdeDataGridViewTextBoxColumn"
        Me.CollarCdeDataGridViewTextBoxColumn.ReadOnly = True
        Me.CollarCdeDataGridViewTextBoxColumn.Visible = False
        '
        'boreholeID
        '
        Me.boreholeID.DataPropertyName = "boreholeID"
        Me.boreholeID.HeaderText = "Borehole ID"
        Me.boreholeID.Name = "boreholeID"
        Me.boreholeID.ReadOnly = True
        '
        'BoreholeOriginalIDDataGridViewTextBoxColumn
        '
        Me.BoreholeOriginalIDDataGridViewTextBoxColumn.DataPropertyName = "boreholeOriginalID"
        Me.BoreholeOriginalIDDataGridViewTextBoxColumn.HeaderText = "Original BHID"
        Me.BoreholeOriginalIDDataGridViewTextBoxColumn.Name = "BoreholeOriginalIDDataGridViewTextBoxColumn"
        Me.BoreholeOriginalIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DeflectionIDDataGridViewTextBoxColumn
        '
        Me.DeflectionIDDataGridViewTextBoxColumn.DataPropertyName = "deflectionID"
        Me.DeflectionIDDataGridViewTextBoxColumn.HeaderText = "Deflection ID"
        Me.DeflectionIDDataGridViewTextBoxColumn.Name = "DeflectionIDDataGridViewTextBoxColumn"
        Me.DeflectionIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'xCollar
        '
        Me.xCollar.DataPropertyName = "xCollar"
        Me.xCollar.HeaderText = "xCollar"
        Me.xCollar.Name = "xCollar"
        Me.xCollar.ReadOnly = True
        Me.xCollar.Visible = False
        '
        'yCollar
        '
        Me.yCollar.DataPropertyName = "yCollar"
        Me.yCollar.HeaderText = "yCollar"
        Me.yCollar.Name = "yCollar"
        Me.yCollar.ReadOnly = True
        Me.yCollar.Visible = False
        '
        'zCollar
        '
        Me.zCollar.DataPropertyName = "zCollar"
        Me.zCollar.HeaderText = "zCollar"
        Me.zCollar.Name = "zCollar"
        Me.zCollar.ReadOnly = True
        Me.zCollar.Visible = False
        '
        'SpGetCollarsBindingSource
        '
        Me.SpGetCollarsBindingSource.DataMember = "spGetCollars"
        Me.SpGetCollarsBindingSource.DataSource = Me.GarsavoSoftwareDataSet
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(Me.tabData)
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(742, 734)
        Me.Panel2.TabIndex = 2
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.btnDesurvey)
        Me.Panel3.Controls.Add(Me.btnDisplay)
        Me.Panel3.Controls.Add(Me.btnSurvey)
        Me.Panel3.Controls.Add(Me.btnStrat)
        Me.Panel3.Controls.Add(Me.btnGeology)
        Me.Panel3.Controls.Add(Me.btnRecovery)
        Me.Panel3.Controls.Add(Me.btnCoreInfo)
        Me.Panel3.Controls.Add(Me.btnAssay)
        Me.Panel3.Controls.Add(Me.btnCollar)
        Me.Panel3.Location = New System.Drawing.Point(0, 4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(739, 30)
        Me.Panel3.TabIndex = 1
        '
        'btnDesurvey
        '
        Me.btnDesurvey.BackColor = System.Drawing.Color.DarkOrange
        Me.btnDesurvey.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDesurvey.ForeColor = System.Drawing.Color.White
        Me.btnDesurvey.Location = New System.Drawing.Point(529, 2)
        Me.btnDesurvey.Name = "btnDesurvey"
        Me.btnDesurvey.Size = New System.Drawing.Size(75, 23)
        Me.btnDesurvey.TabIndex = 10
        Me.btnDesurvey.Text = "Desurvey"
        Me.btnDesurvey.UseVisualStyleBackColor = False
        '
        'btnDisplay
        '
        Me.btnDisplay.BackColor = System.Drawing.Color.DarkOrange
        Me.btnDisplay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDisplay.ForeColor = System.Drawing.Color.White
        Me.btnDisplay.Location = New System.Drawing.Point(606, 2)
        Me.btnDisplay.Name = "btnDisplay"
        Me.btnDisplay.Size = New System.Drawing.Size(75, 23)
        Me.btnDisplay.TabIndex = 9
        Me.btnDisplay.Text = "Display"
        Me.btnDisplay.UseVisualStyleBackColor = False
        '
        'btnSurvey
        '
        Me.btnSurvey.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSurvey.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnSurvey.Location = New System.Drawing.Point(453, 2)
        Me.btnSurvey.Name = "btnSurvey"
        Me.btnSurvey.Size = New System.Drawing.Size(73, 23)
        Me.btnSurvey.TabIndex = 8
        Me.btnSurvey.Text = "Survey"
        Me.btnSurvey.UseVisualStyleBackColor = True
        '
        'btnStrat
        '
        Me.btnStrat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStrat.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnStrat.Location = New System.Drawing.Point(378, 2)
        Me.btnStrat.Name = "btnStrat"
        Me.btnStrat.Size = New System.Drawing.Size(73, 23)
        Me.btnStrat.TabIndex = 7
        Me.btnStrat.Text = "Strat"
        Me.btnStrat.UseVisualStyleBackColor = True
        '
        'btnGeology
        '
        Me.btnGeology.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGeology.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnGeology.Location = New System.Drawing.Point(228, 2)
        Me.btnGeology.Name = "btnGeology"
        Me.btnGeology.Size = New System.Drawing.Size(73, 23)
        Me.btnGeology.TabIndex = 6
        Me.btnGeology.Text = "Geology"
        Me.btnGeology.UseVisualStyleBackColor = True
        '
        'btnRecovery
        '
        Me.btnRecovery.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRecovery.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnRecovery.Location = New System.Drawing.Point(303, 2)
        Me.btnRecovery.Name = "btnRecovery"
        Me.btnRecovery.Size = New System.Drawing.Size(73, 23)
        Me.btnRecovery.TabIndex = 5
        Me.btnRecovery.Text = "Recovery"
        Me.btnRecovery.UseVisualStyleBackColor = True
        '
        'btnCoreInfo
        '
        Me.btnCoreInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCoreInfo.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnCoreInfo.Location = New System.Drawing.Point(153, 2)
        Me.btnCoreInfo.Name = "btnCoreInfo"
        Me.btnCoreInfo.Size = New System.Drawing.Size(73, 23)
        Me.btnCoreInfo.TabIndex = 4
        Me.btnCoreInfo.Text = "Core Info"
        Me.btnCoreInfo.UseVisualStyleBackColor = True
        '
        'btnAssay
        '
        Me.btnAssay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAssay.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnAssay.Location = New System.Drawing.Point(78, 2)
        Me.btnAssay.Name = "btnAssay"
        Me.btnAssay.Size = New System.Drawing.Size(73, 23)
        Me.btnAssay.TabIndex = 3
        Me.btnAssay.Text = "Assay"
        Me.btnAssay.UseVisualStyleBackColor = True
        '
        'btnCollar
        '
        Me.btnCollar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCollar.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnCollar.Location = New System.Drawing.Point(3, 2)
        Me.btnCollar.Name = "btnCollar"
        Me.btnCollar.Size = New System.Drawing.Size(73, 23)
        Me.btnCollar.TabIndex = 2
        Me.btnCollar.Text = "Collar"
        Me.btnCollar.UseVisualStyleBackColor = True
        '
        'tabData
        '
        Me.tabData.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabData.Controls.Add(Me.tabCollar)
        Me.tabData.Controls.Add(Me.tabAssay)
        Me.tabData.Controls.Add(Me.tabCoreInfo)
        Me.tabData.Controls.Add(Me.tabGeology)
        Me.tabData.Controls.Add(Me.tabRecovery)
        Me.tabData.Controls.Add(Me.tabStratigraphy)
        Me.tabData.Controls.Add(Me.tabSurvey)
        Me.tabData.Controls.Add(Me.tabDesurvey)
        Me.tabData.Location = New System.Drawing.Point(-7, 11)
        Me.tabData.Name = "tabData"
        Me.tabData.SelectedIndex = 0
        Me.tabData.Size = New System.Drawing.Size(753, 730)
        Me.tabData.TabIndex = 0
        '
        'tabCollar
        '
        Me.tabCollar.Controls.Add(Me.pnlCollar)
        Me.tabCollar.Controls.Add(Me.Panel9)
        Me.tabCollar.Location = New System.Drawing.Point(4, 22)
        Me.tabCollar.Name = "tabCollar"
        Me.tabCollar.Padding = New System.Windows.Forms.Padding(3)
        Me.tabCollar.Size = New System.Drawing.Size(745, 704)
        Me.tabCollar.TabIndex = 0
        Me.tabCollar.Text = "Collar"
        Me.tabCollar.UseVisualStyleBackColor = True
        '
        'pnlCollar
        '
        Me.pnlCollar.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlCollar.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnlCollar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCollar.Controls.Add(Me.txtPlannedID)
        Me.pnlCollar.Controls.Add(Me.Label97)
        Me.pnlCollar.Controls.Add(Me.cmbCollarHoleDepthUOM)
        Me.pnlCollar.Controls.Add(Me.txtCollarHoleDepth)
        Me.pnlCollar.Controls.Add(Me.Label78)
        Me.pnlCollar.Controls.Add(Me.cmbCollarCoordSys2)
        Me.pnlCollar.Controls.Add(Me.cmbCollarUOM2)
        Me.pnlCollar.Controls.Add(Me.txtCollarZCollar2)
        Me.pnlCollar.Controls.Add(Me.txtCollarYCollar2)
        Me.pnlCollar.Controls.Add(Me.txtCollarXCollar2)
        Me.pnlCollar.Controls.Add(Me.cmbCollarCasingLengthUom)
        Me.pnlCollar.Controls.Add(Me.cmbCollarCasingSizeUom)
        Me.pnlCollar.Controls.Add(Me.Label63)
        Me.pnlCollar.Controls.Add(Me.btnCollarSearchWP)
        Me.pnlCollar.Controls.Add(Me.cmbCollarProject)
        Me.pnlCollar.Controls.Add(Me.txtCollarRemarks)
        Me.pnlCollar.Controls.Add(Me.txtCollarCoreLocation)
        Me.pnlCollar.Controls.Add(Me.chkCollarGrouted)
        Me.pnlCollar.Controls.Add(Me.chkCollarMarked)
        Me.pnlCollar.Controls.Add(Me.chkCollarCapped)
        Me.pnlCollar.Controls.Add(Me.txtCollarCasingLength)
        Me.pnlCollar.Controls.Add(Me.txtCollarCasingSize)
        Me.pnlCollar.Controls.Add(Me.cmbCollarSurveyMethod)
        Me.pnlCollar.Controls.Add(Me.cmbCollarSurveyCompany)
        Me.pnlCollar.Controls.Add(Me.cmbCollarWP)
        Me.pnlCollar.Controls.Add(Me.cmbCollarFarm)
        Me.pnlCollar.Controls.Add(Me.cmbCollarProjectPhase)
        Me.pnlCollar.Controls.Add(Me.Label25)
        Me.pnlCollar.Controls.Add(Me.Label24)
        Me.pnlCollar.Controls.Add(Me.Label23)
        Me.pnlCollar.Controls.Add(Me.Label22)
        Me.pnlCollar.Controls.Add(Me.Label21)
        Me.pnlCollar.Controls.Add(Me.Label20)
        Me.pnlCollar.Controls.Add(Me.Label19)
        Me.pnlCollar.Controls.Add(Me.Label18)
        Me.pnlCollar.Controls.Add(Me.Label17)
        Me.pnlCollar.Controls.Add(Me.Label16)
        Me.pnlCollar.Controls.Add(Me.Label15)
        Me.pnlCollar.Controls.Add(Me.Label14)
        Me.pnlCollar.Controls.Add(Me.dtpCollarEnd)
        Me.pnlCollar.Controls.Add(Me.dtpCollarStart)
        Me.pnlCollar.Controls.Add(Me.txtCollarDatumZ)
        Me.pnlCollar.Controls.Add(Me.txtCollarDatumXY)
        Me.pnlCollar.Controls.Add(Me.cmbCollarCoordSys)
        Me.pnlCollar.Controls.Add(Me.cmbCollarUOM)
        Me.pnlCollar.Controls.Add(Me.txtCollarZCollar)
        Me.pnlCollar.Controls.Add(Me.txtCollarYCollar)
        Me.pnlCollar.Controls.Add(Me.txtCollarXCollar)
        Me.pnlCollar.Controls.Add(Me.chkCollarSurface)
        Me.pnlCollar.Controls.Add(Me.cmbCollarBoreholeType)
        Me.pnlCollar.Controls.Add(Me.txtCollarDeflectionID)
        Me.pnlCollar.Controls.Add(Me.txtCollarBoreholeID)
        Me.pnlCollar.Controls.Add(Me.Label13)
        Me.pnlCollar.Controls.Add(Me.Label12)
        Me.pnlCollar.Controls.Add(Me.Label11)
        Me.pnlCollar.Controls.Add(Me.Label10)
        Me.pnlCollar.Controls.Add(Me.Label9)
        Me.pnlCollar.Controls.Add(Me.Label8)
        Me.pnlCollar.Controls.Add(Me.Label7)
        Me.pnlCollar.Controls.Add(Me.Label6)
        Me.pnlCollar.Controls.Add(Me.Label5)
        Me.pnlCollar.Controls.Add(Me.Label4)
        Me.pnlCollar.Controls.Add(Me.Label3)
        Me.pnlCollar.Controls.Add(Me.Label2)
        Me.pnlCollar.Controls.Add(Me.Label1)
        Me.pnlCollar.Location = New System.Drawing.Point(3, 3)
        Me.pnlCollar.Name = "pnlCollar"
        Me.pnlCollar.Size = New System.Drawing.Size(739, 662)
        Me.pnlCollar.TabIndex = 70
        '
        'cmbCollarHoleDepthUOM
        '
        Me.cmbCollarHoleDepthUOM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCollarHoleDepthUOM.FormattingEnabled = True
        Me.cmbCollarHoleDepthUOM.Location = New System.Drawing.Point(616, 347)
        Me.cmbCollarHoleDepthUOM.Name = "cmbCollarHoleDepthUOM"
        Me.cmbCollarHoleDepthUOM.Size = New System.Drawing.Size(95, 21)
        Me.cmbCollarHoleDepthUOM.TabIndex = 30
        '
        'txtCollarHoleDepth
        '
        Me.txtCollarHoleDepth.BackColor = System.Drawing.Color.White
        Me.txtCollarHoleDepth.Location = New System.Drawing.Point(515, 347)
        Me.txtCollarHoleDepth.Name = "txtCollarHoleDepth"
        Me.txtCollarHoleDepth.Size = New System.Drawing.Size(95, 20)
        Me.txtCollarHoleDepth.TabIndex = 29
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(358, 350)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(64, 13)
        Me.Label78.TabIndex = 126
        Me.Label78.Text = "Hole Depth:"
        '
        'cmbCollarCoordSys2
        '
        Me.cmbCollarCoordSys2.BackColor = System.Drawing.Color.White
        Me.cmbCollarCoordSys2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCollarCoordSys2.FormattingEnabled = True
        Me.cmbCollarCoordSys2.Location = New System.Drawing.Point(243, 392)
        Me.cmbCollarCoordSys2.Name = "cmbCollarCoordSys2"
        Me.cmbCollarCoordSys2.Size = New System.Drawing.Size(81, 21)
        Me.cmbCollarCoordSys2.TabIndex = 13
        '
        'cmbCollarUOM2
        '
        Me.cmbCollarUOM2.BackColor = System.Drawing.Color.White
        Me.cmbCollarUOM2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCollarUOM2.FormattingEnabled = True
        Me.cmbCollarUOM2.Location = New System.Drawing.Point(243, 350)
        Me.cmbCollarUOM2.Name = "cmbCollarUOM2"
        Me.cmbCollarUOM2.Size = New System.Drawing.Size(81, 21)
        Me.cmbCollarUOM2.TabIndex = 11
        '
        'txtCollarZCollar2
        '
        Me.txtCollarZCollar2.BackColor = System.Drawing.Color.White
        Me.txtCollarZCollar2.Location = New System.Drawing.Point(243, 308)
        Me.txtCollarZCollar2.Name = "txtCollarZCollar2"
        Me.txtCollarZCollar2.Size = New System.Drawing.Size(81, 20)
        Me.txtCollarZCollar2.TabIndex = 9
        '
        'txtCollarYCollar2
        '
        Me.txtCollarYCollar2.BackColor = System.Drawing.Color.White
        Me.txtCollarYCollar2.Location = New System.Drawing.Point(243, 263)
        Me.txtCollarYCollar2.Name = "txtCollarYCollar2"
        Me.txtCollarYCollar2.Size = New System.Drawing.Size(81, 20)
        Me.txtCollarYCollar2.TabIndex = 7
        '
        'txtCollarXCollar2
        '
        Me.txtCollarXCollar2.BackColor = System.Drawing.Color.White
        Me.txtCollarXCollar2.Location = New System.Drawing.Point(243, 220)
        Me.txtCollarXCollar2.Name = "txtCollarXCollar2"
        Me.txtCollarXCollar2.Size = New System.Drawing.Size(81, 20)
        Me.txtCollarXCollar2.TabIndex = 5
        '
        'cmbCollarCasingLengthUom
        '
        Me.cmbCollarCasingLengthUom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCollarCasingLengthUom.FormattingEnabled = True
        Me.cmbCollarCasingLengthUom.Location = New System.Drawing.Point(616, 303)
        Me.cmbCollarCasingLengthUom.Name = "cmbCollarCasingLengthUom"
        Me.cmbCollarCasingLengthUom.Size = New System.Drawing.Size(95, 21)
        Me.cmbCollarCasingLengthUom.TabIndex = 28
        '
        'cmbCollarCasingSizeUom
        '
        Me.cmbCollarCasingSizeUom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCollarCasingSizeUom.FormattingEnabled = True
        Me.cmbCollarCasingSizeUom.Location = New System.Drawing.Point(616, 259)
        Me.cmbCollarCasingSizeUom.Name = "cmbCollarCasingSizeUom"
        Me.cmbCollarCasingSizeUom.Size = New System.Drawing.Size(95, 21)
        Me.cmbCollarCasingSizeUom.TabIndex = 26
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label63.Location = New System.Drawing.Point(12, 17)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(104, 13)
        Me.Label63.TabIndex = 118
        Me.Label63.Text = "Collar Properties:"
        '
        'btnCollarSearchWP
        '
        Me.btnCollarSearchWP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCollarSearchWP.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnCollarSearchWP.Location = New System.Drawing.Point(642, 137)
        Me.btnCollarSearchWP.Name = "btnCollarSearchWP"
        Me.btnCollarSearchWP.Size = New System.Drawing.Size(69, 23)
        Me.btnCollarSearchWP.TabIndex = 22
        Me.btnCollarSearchWP.Text = "Search"
        Me.btnCollarSearchWP.UseVisualStyleBackColor = True
        '
        'cmbCollarProject
        '
        Me.cmbCollarProject.BackColor = System.Drawing.Color.White
        Me.cmbCollarProject.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCollarProject.FormattingEnabled = True
        Me.cmbCollarProject.Location = New System.Drawing.Point(515, 55)
        Me.cmbCollarProject.Name = "cmbCollarProject"
        Me.cmbCollarProject.Size = New System.Drawing.Size(96, 21)
        Me.cmbCollarProject.TabIndex = 18
        '
        'txtCollarRemarks
        '
        Me.txtCollarRemarks.BackColor = System.Drawing.Color.White
        Me.txtCollarRemarks.Location = New System.Drawing.Point(514, 560)
        Me.txtCollarRemarks.Multiline = True
        Me.txtCollarRemarks.Name = "txtCollarRemarks"
        Me.txtCollarRemarks.Size = New System.Drawing.Size(196, 89)
        Me.txtCollarRemarks.TabIndex = 35
        '
        'txtCollarCoreLocation
        '
        Me.txtCollarCoreLocation.BackColor = System.Drawing.Color.White
        Me.txtCollarCoreLocation.Location = New System.Drawing.Point(515, 518)
        Me.txtCollarCoreLocation.Name = "txtCollarCoreLocation"
        Me.txtCollarCoreLocation.Size = New System.Drawing.Size(102, 20)
        Me.txtCollarCoreLocation.TabIndex = 34
        '
        'chkCollarGrouted
        '
        Me.chkCollarGrouted.AutoSize = True
        Me.chkCollarGrouted.Location = New System.Drawing.Point(516, 392)
        Me.chkCollarGrouted.Name = "chkCollarGrouted"
        Me.chkCollarGrouted.Size = New System.Drawing.Size(15, 14)
        Me.chkCollarGrouted.TabIndex = 31
        Me.chkCollarGrouted.UseVisualStyleBackColor = True
        '
        'chkCollarMarked
        '
        Me.chkCollarMarked.AutoSize = True
        Me.chkCollarMarked.Location = New System.Drawing.Point(515, 418)
        Me.chkCollarMarked.Name = "chkCollarMarked"
        Me.chkCollarMarked.Size = New System.Drawing.Size(15, 14)
        Me.chkCollarMarked.TabIndex = 32
        Me.chkCollarMarked.UseVisualStyleBackColor = True
        '
        'chkCollarCapped
        '
        Me.chkCollarCapped.AutoSize = True
        Me.chkCollarCapped.Location = New System.Drawing.Point(515, 443)
        Me.chkCollarCapped.Name = "chkCollarCapped"
        Me.chkCollarCapped.Size = New System.Drawing.Size(15, 14)
        Me.chkCollarCapped.TabIndex = 33
        Me.chkCollarCapped.UseVisualStyleBackColor = True
        '
        'txtCollarCasingLength
        '
        Me.txtCollarCasingLength.BackColor = System.Drawing.Color.White
        Me.txtCollarCasingLength.Location = New System.Drawing.Point(515, 304)
        Me.txtCollarCasingLength.Name = "txtCollarCasingLength"
        Me.txtCollarCasingLength.Size = New System.Drawing.Size(95, 20)
        Me.txtCollarCasingLength.TabIndex = 27
        '
        'txtCollarCasingSize
        '
        Me.txtCollarCasingSize.BackColor = System.Drawing.Color.White
        Me.txtCollarCasingSize.Location = New System.Drawing.Point(515, 260)
        Me.txtCollarCasingSize.Name = "txtCollarCasingSize"
        Me.txtCollarCasingSize.Size = New System.Drawing.Size(94, 20)
        Me.txtCollarCasingSize.TabIndex = 25
        '
        'cmbCollarSurveyMethod
        '
        Me.cmbCollarSurveyMethod.BackColor = System.Drawing.Color.White
        Me.cmbCollarSurveyMethod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCollarSurveyMethod.FormattingEnabled = True
        Me.cmbCollarSurveyMethod.Location = New System.Drawing.Point(515, 220)
        Me.cmbCollarSurveyMethod.Name = "cmbCollarSurveyMethod"
        Me.cmbCollarSurveyMethod.Size = New System.Drawing.Size(195, 21)
        Me.cmbCollarSurveyMethod.TabIndex = 24
        '
        'cmbCollarSurveyCompany
        '
        Me.cmbCollarSurveyCompany.BackColor = System.Drawing.Color.White
        Me.cmbCollarSurveyCompany.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCollarSurveyCompany.FormattingEnabled = True
        Me.cmbCollarSurveyCompany.Location = New System.Drawing.Point(515, 179)
        Me.cmbCollarSurveyCompany.Name = "cmbCollarSurveyCompany"
        Me.cmbCollarSurveyCompany.Size = New System.Drawing.Size(195, 21)
        Me.cmbCollarSurveyCompany.TabIndex = 23
        '
        'cmbCollarWP
        '
        Me.cmbCollarWP.BackColor = System.Drawing.Color.White
        Me.cmbCollarWP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCollarWP.FormattingEnabled = True
        Me.cmbCollarWP.Location = New System.Drawing.Point(515, 137)
        Me.cmbCollarWP.Name = "cmbCollarWP"
        Me.cmbCollarWP.Size = New System.Drawing.Size(121, 21)
        Me.cmbCollarWP.TabIndex = 21
        '
        'cmbCollarFarm
        '
        Me.cmbCollarFarm.BackColor = System.Drawing.Color.White
        Me.cmbCollarFarm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCollarFarm.FormattingEnabled = True
        Me.cmbCollarFarm.Location = New System.Drawing.Point(515, 95)
        Me.cmbCollarFarm.Name = "cmbCollarFarm"
        Me.cmbCollarFarm.Size = New System.Drawing.Size(195, 21)
        Me.cmbCollarFarm.TabIndex = 20
        '
        'cmbCollarProjectPhase
        '
        Me.cmbCollarProjectPhase.BackColor = System.Drawing.Color.White
        Me.cmbCollarProjectPhase.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCollarProjectPhase.FormattingEnabled = True
        Me.cmbCollarProjectPhase.Location = New System.Drawing.Point(616, 55)
        Me.cmbCollarProjectPhase.Name = "cmbCollarProjectPhase"
        Me.cmbCollarProjectPhase.Size = New System.Drawing.Size(95, 21)
        Me.cmbCollarProjectPhase.TabIndex = 19
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(359, 560)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(52, 13)
        Me.Label25.TabIndex = 114
        Me.Label25.Text = "Remarks:"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(358, 518)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(76, 13)
        Me.Label24.TabIndex = 111
        Me.Label24.Text = "Core Location:"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(360, 392)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(51, 13)
        Me.Label23.TabIndex = 110
        Me.Label23.Text = "Grouted?"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(359, 418)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(49, 13)
        Me.Label22.TabIndex = 107
        Me.Label22.Text = "Marked?"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(358, 443)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(50, 13)
        Me.Label21.TabIndex = 106
        Me.Label21.Text = "Capped?"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(359, 311)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(78, 13)
        Me.Label20.TabIndex = 104
        Me.Label20.Text = "Casing Length:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(359, 266)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(65, 13)
        Me.Label19.TabIndex = 101
        Me.Label19.Text = "Casing Size:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(359, 224)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(82, 13)
        Me.Label18.TabIndex = 99
        Me.Label18.Text = "Survey Method:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(359, 182)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(90, 13)
        Me.Label17.TabIndex = 98
        Me.Label17.Text = "Survey Company:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(359, 140)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(80, 13)
        Me.Label16.TabIndex = 96
        Me.Label16.Text = "Working Place:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(359, 98)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(33, 13)
        Me.Label15.TabIndex = 93
        Me.Label15.Text = "Farm:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(359, 58)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(43, 13)
        Me.Label14.TabIndex = 92
        Me.Label14.Text = "Project:"
        '
        'dtpCollarEnd
        '
        Me.dtpCollarEnd.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpCollarEnd.Location = New System.Drawing.Point(156, 560)
        Me.dtpCollarEnd.Name = "dtpCollarEnd"
        Me.dtpCollarEnd.Size = New System.Drawing.Size(168, 20)
        Me.dtpCollarEnd.TabIndex = 17
        '
        'dtpCollarStart
        '
        Me.dtpCollarStart.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpCollarStart.Location = New System.Drawing.Point(156, 518)
        Me.dtpCollarStart.Name = "dtpCollarStart"
        Me.dtpCollarStart.Size = New System.Drawing.Size(168, 20)
        Me.dtpCollarStart.TabIndex = 16
        '
        'txtCollarDatumZ
        '
        Me.txtCollarDatumZ.BackColor = System.Drawing.Color.White
        Me.txtCollarDatumZ.Location = New System.Drawing.Point(156, 476)
        Me.txtCollarDatumZ.Name = "txtCollarDatumZ"
        Me.txtCollarDatumZ.Size = New System.Drawing.Size(168, 20)
        Me.txtCollarDatumZ.TabIndex = 15
        '
        'txtCollarDatumXY
        '
        Me.txtCollarDatumXY.BackColor = System.Drawing.Color.White
        Me.txtCollarDatumXY.Location = New System.Drawing.Point(156, 434)
        Me.txtCollarDatumXY.Name = "txtCollarDatumXY"
        Me.txtCollarDatumXY.Size = New System.Drawing.Size(168, 20)
        Me.txtCollarDatumXY.TabIndex = 14
        '
        'cmbCollarCoordSys
        '
        Me.cmbCollarCoordSys.BackColor = System.Drawing.Color.DarkOrange
        Me.cmbCollarCoordSys.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCollarCoordSys.FormattingEnabled = True
        Me.cmbCollarCoordSys.Location = New System.Drawing.Point(156, 392)
        Me.cmbCollarCoordSys.Name = "cmbCollarCoordSys"
        Me.cmbCollarCoordSys.Size = New System.Drawing.Size(81, 21)
        Me.cmbCollarCoordSys.TabIndex = 12
        '
        'cmbCollarUOM
        '
        Me.cmbCollarUOM.BackColor = System.Drawing.Color.DarkOrange
        Me.cmbCollarUOM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCollarUOM.FormattingEnabled = True
        Me.cmbCollarUOM.Location = New System.Drawing.Point(156, 350)
        Me.cmbCollarUOM.Name = "cmbCollarUOM"
        Me.cmbCollarUOM.Size = New System.Drawing.Size(81, 21)
        Me.cmbCollarUOM.TabIndex = 10
        '
        'txtCollarZCollar
        '
        Me.txtCollarZCollar.BackColor = System.Drawing.Color.DarkOrange
        Me.txtCollarZCollar.Location = New System.Drawing.Point(156, 308)
        Me.txtCollarZCollar.Name = "txtCollarZCollar"
        Me.txtCollarZCollar.Size = New System.Drawing.Size(81, 20)
        Me.txtCollarZCollar.TabIndex = 8
        '
        'txtCollarYCollar
        '
        Me.txtCollarYCollar.BackColor = System.Drawing.Color.DarkOrange
        Me.txtCollarYCollar.Location = New System.Drawing.Point(156, 263)
        Me.txtCollarYCollar.Name = "txtCollarYCollar"
        Me.txtCollarYCollar.Size = New System.Drawing.Size(81, 20)
        Me.txtCollarYCollar.TabIndex = 6
        '
        'txtCollarXCollar
        '
        Me.txtCollarXCollar.BackColor = System.Drawing.Color.DarkOrange
        Me.txtCollarXCollar.Location = New System.Drawing.Point(156, 220)
        Me.txtCollarXCollar.Name = "txtCollarXCollar"
        Me.txtCollarXCollar.Size = New System.Drawing.Size(81, 20)
        Me.txtCollarXCollar.TabIndex = 4
        '
        'chkCollarSurface
        '
        Me.chkCollarSurface.AutoSize = True
        Me.chkCollarSurface.Location = New System.Drawing.Point(156, 183)
        Me.chkCollarSurface.Name = "chkCollarSurface"
        Me.chkCollarSurface.Size = New System.Drawing.Size(15, 14)
        Me.chkCollarSurface.TabIndex = 3
        Me.chkCollarSurface.UseVisualStyleBackColor = True
        '
        'cmbCollarBoreholeType
        '
        Me.cmbCollarBoreholeType.BackColor = System.Drawing.Color.DarkOrange
        Me.cmbCollarBoreholeType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCollarBoreholeType.FormattingEnabled = True
        Me.cmbCollarBoreholeType.Location = New System.Drawing.Point(156, 141)
        Me.cmbCollarBoreholeType.Name = "cmbCollarBoreholeType"
        Me.cmbCollarBoreholeType.Size = New System.Drawing.Size(168, 21)
        Me.cmbCollarBoreholeType.TabIndex = 2
        '
        'txtCollarDeflectionID
        '
        Me.txtCollarDeflectionID.BackColor = System.Drawing.Color.DarkOrange
        Me.txtCollarDeflectionID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCollarDeflectionID.Location = New System.Drawing.Point(156, 99)
        Me.txtCollarDeflectionID.Name = "txtCollarDeflectionID"
        Me.txtCollarDeflectionID.Size = New System.Drawing.Size(168, 20)
        Me.txtCollarDeflectionID.TabIndex = 1
        '
        'txtCollarBoreholeID
        '
        Me.txtCollarBoreholeID.BackColor = System.Drawing.Color.DarkOrange
        Me.txtCollarBoreholeID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCollarBoreholeID.Location = New System.Drawing.Point(156, 57)
        Me.txtCollarBoreholeID.Name = "txtCollarBoreholeID"
        Me.txtCollarBoreholeID.Size = New System.Drawing.Size(168, 20)
        Me.txtCollarBoreholeID.TabIndex = 0
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(12, 560)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(64, 13)
        Me.Label13.TabIndex = 90
        Me.Label13.Text = "End Date:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(12, 518)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(69, 13)
        Me.Label12.TabIndex = 88
        Me.Label12.Text = "Start Date:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(12, 476)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(51, 13)
        Me.Label11.TabIndex = 86
        Me.Label11.Text = "Datum Z:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 434)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(61, 13)
        Me.Label10.TabIndex = 84
        Me.Label10.Text = "Datum X Y:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(12, 392)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(116, 13)
        Me.Label9.TabIndex = 81
        Me.Label9.Text = "Coordinate System:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(12, 350)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(101, 13)
        Me.Label8.TabIndex = 79
        Me.Label8.Text = "Unit of Measure:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(12, 308)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(55, 13)
        Me.Label7.TabIndex = 77
        Me.Label7.Text = "Z Collar:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(12, 263)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(55, 13)
        Me.Label6.TabIndex = 75
        Me.Label6.Text = "Y Collar:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 220)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 13)
        Me.Label5.TabIndex = 74
        Me.Label5.Text = "X Collar:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 183)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(95, 13)
        Me.Label4.TabIndex = 72
        Me.Label4.Text = "Surface Borehole?"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 141)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(93, 13)
        Me.Label3.TabIndex = 69
        Me.Label3.Text = "Borehole Type:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 99)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 13)
        Me.Label2.TabIndex = 68
        Me.Label2.Text = "Deflection ID:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 57)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(122, 13)
        Me.Label1.TabIndex = 66
        Me.Label1.Text = "Orginal Borehole ID:"
        '
        'Panel9
        '
        Me.Panel9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.btnCollarClose)
        Me.Panel9.Controls.Add(Me.btnCollarNew)
        Me.Panel9.Controls.Add(Me.btnCollarSave)
        Me.Panel9.Controls.Add(Me.btnCollarDelete)
        Me.Panel9.Location = New System.Drawing.Point(3, 668)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(739, 30)
        Me.Panel9.TabIndex = 69
        '
        'btnCollarClose
        '
        Me.btnCollarClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCollarClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCollarClose.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnCollarClose.Location = New System.Drawing.Point(659, 2)
        Me.btnCollarClose.Name = "btnCollarClose"
        Me.btnCollarClose.Size = New System.Drawing.Size(75, 23)
        Me.btnCollarClose.TabIndex = 51
        Me.btnCollarClose.Text = "Close"
        Me.btnCollarClose.UseVisualStyleBackColor = True
        '
        'btnCollarNew
        '
        Me.btnCollarNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCollarNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCollarNew.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnCollarNew.Location = New System.Drawing.Point(425, 2)
        Me.btnCollarNew.Name = "btnCollarNew"
        Me.btnCollarNew.Size = New System.Drawing.Size(75, 23)
        Me.btnCollarNew.TabIndex = 48
        Me.btnCollarNew.Text = "New"
        Me.btnCollarNew.UseVisualStyleBackColor = True
        '
        'btnCollarSave
        '
        Me.btnCollarSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCollarSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCollarSave.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnCollarSave.Location = New System.Drawing.Point(503, 2)
        Me.btnCollarSave.Name = "btnCollarSave"
        Me.btnCollarSave.Size = New System.Drawing.Size(75, 23)
        Me.btnCollarSave.TabIndex = 47
        Me.btnCollarSave.Text = "Apply"
        Me.btnCollarSave.UseVisualStyleBackColor = True
        '
        'btnCollarDelete
        '
        Me.btnCollarDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCollarDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCollarDelete.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnCollarDelete.Location = New System.Drawing.Point(581, 2)
        Me.btnCollarDelete.Name = "btnCollarDelete"
        Me.btnCollarDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnCollarDelete.TabIndex = 46
        Me.btnCollarDelete.Text = "Delete"
        Me.btnCollarDelete.UseVisualStyleBackColor = True
        '
        'tabAssay
        '
        Me.tabAssay.Controls.Add(Me.pnlAssayGrade)
        Me.tabAssay.Controls.Add(Me.grdAssaysGrades)
        Me.tabAssay.Controls.Add(Me.Panel17)
        Me.tabAssay.Controls.Add(Me.pnlAssay)
        Me.tabAssay.Controls.Add(Me.grdAssays)
        Me.tabAssay.Location = New System.Drawing.Point(4, 22)
        Me.tabAssay.Name = "tabAssay"
        Me.tabAssay.Padding = New System.Windows.Forms.Padding(3)
        Me.tabAssay.Size = New System.Drawing.Size(745, 704)
        Me.tabAssay.TabIndex = 1
        Me.tabAssay.Text = "Assay"
        Me.tabAssay.UseVisualStyleBackColor = True
        '
        'pnlAssayGrade
        '
        Me.pnlAssayGrade.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlAssayGrade.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnlAssayGrade.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlAssayGrade.Controls.Add(Me.cmbAssayGradeUom)
        Me.pnlAssayGrade.Controls.Add(Me.Label72)
        Me.pnlAssayGrade.Controls.Add(Me.Label46)
        Me.pnlAssayGrade.Controls.Add(Me.txtAssayGradeValue)
        Me.pnlAssayGrade.Controls.Add(Me.cmbAssayCommodity)
        Me.pnlAssayGrade.Controls.Add(Me.Label29)
        Me.pnlAssayGrade.Controls.Add(Me.Label28)
        Me.pnlAssayGrade.Location = New System.Drawing.Point(471, 574)
        Me.pnlAssayGrade.Name = "pnlAssayGrade"
        Me.pnlAssayGrade.Size = New System.Drawing.Size(271, 94)
        Me.pnlAssayGrade.TabIndex = 10
        '
        'cmbAssayGradeUom
        '
        Me.cmbAssayGradeUom.BackColor = System.Drawing.Color.DarkOrange
        Me.cmbAssayGradeUom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAssayGradeUom.FormattingEnabled = True
        Me.cmbAssayGradeUom.Location = New System.Drawing.Point(192, 59)
        Me.cmbAssayGradeUom.Name = "cmbAssayGradeUom"
        Me.cmbAssayGradeUom.Size = New System.Drawing.Size(69, 21)
        Me.cmbAssayGradeUom.TabIndex = 14
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(191, 35)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(34, 13)
        Me.Label72.TabIndex = 13
        Me.Label72.Text = "Unit:"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label46.Location = New System.Drawing.Point(14, 9)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(143, 13)
        Me.Label46.TabIndex = 12
        Me.Label46.Text = "Assay Grade Properties:"
        '
        'txtAssayGradeValue
        '
        Me.txtAssayGradeValue.BackColor = System.Drawing.Color.DarkOrange
        Me.txtAssayGradeValue.Location = New System.Drawing.Point(119, 60)
        Me.txtAssayGradeValue.Name = "txtAssayGradeValue"
        Me.txtAssayGradeValue.Size = New System.Drawing.Size(66, 20)
        Me.txtAssayGradeValue.TabIndex = 11
        '
        'cmbAssayCommodity
        '
        Me.cmbAssayCommodity.BackColor = System.Drawing.Color.DarkOrange
        Me.cmbAssayCommodity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAssayCommodity.FormattingEnabled = True
        Me.cmbAssayCommodity.Location = New System.Drawing.Point(17, 60)
        Me.cmbAssayCommodity.Name = "cmbAssayCommodity"
        Me.cmbAssayCommodity.Size = New System.Drawing.Size(96, 21)
        Me.cmbAssayCommodity.TabIndex = 10
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(116, 35)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(45, 13)
        Me.Label29.TabIndex = 9
        Me.Label29.Text = "Grade:"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(14, 36)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(71, 13)
        Me.Label28.TabIndex = 8
        Me.Label28.Text = "Commodity:"
        '
        'grdAssaysGrades
        '
        Me.grdAssaysGrades.AllowUserToResizeRows = False
        Me.grdAssaysGrades.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdAssaysGrades.AutoGenerateColumns = False
        Me.grdAssaysGrades.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.grdAssaysGrades.BackgroundColor = System.Drawing.Color.White
        Me.grdAssaysGrades.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdAssaysGrades.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.gradeCde, Me.AssayCdeDataGridViewTextBoxColumn1, Me.CollarCdeDataGridViewTextBoxColumn7, Me.BoreholeIDDataGridViewTextBoxColumn7, Me.DFromDataGridViewTextBoxColumn5, Me.DToDataGridViewTextBoxColumn5, Me.MineralCdeDataGridViewTextBoxColumn, Me.MineralAbbrDataGridViewTextBoxColumn, Me.MineralDescDataGridViewTextBoxColumn, Me.GradeValueDataGridViewTextBoxColumn})
        Me.grdAssaysGrades.DataSource = Me.SpGetAssaysGradesBindingSource
    End Sub
End Class
