Partial Class frmDataEditor
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        pnlGeology.Controls.Add(Me.Label41)
        pnlGeology.Controls.Add(Me.Label42)
        pnlGeology.Controls.Add(Me.Label43)
        Me.pnlGeology.Location = New System.Drawing.Point(3, 285)
        Me.pnlGeology.Name = "pnlGeology"
        Me.pnlGeology.Size = New System.Drawing.Size(738, 374)
        Me.pnlGeology.TabIndex = 1
        '
        'txtGeologySandSilt
        '
        Me.txtGeologySandSilt.BackColor = System.Drawing.Color.White
        Me.txtGeologySandSilt.Location = New System.Drawing.Point(597, 30)
        Me.txtGeologySandSilt.Name = "txtGeologySandSilt"
        Me.txtGeologySandSilt.Size = New System.Drawing.Size(110, 20)
        Me.txtGeologySandSilt.TabIndex = 25
        '
        'cmbGeologyContact
        '
        Me.cmbGeologyContact.BackColor = System.Drawing.Color.White
        Me.cmbGeologyContact.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGeologyContact.FormattingEnabled = True
        Me.cmbGeologyContact.Location = New System.Drawing.Point(480, 275)
        Me.cmbGeologyContact.Name = "cmbGeologyContact"
        Me.cmbGeologyContact.Size = New System.Drawing.Size(110, 21)
        Me.cmbGeologyContact.TabIndex = 24
        '
        'cmbGeologyGrading
        '
        Me.cmbGeologyGrading.BackColor = System.Drawing.Color.White
        Me.cmbGeologyGrading.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGeologyGrading.FormattingEnabled = True
        Me.cmbGeologyGrading.Location = New System.Drawing.Point(479, 209)
        Me.cmbGeologyGrading.Name = "cmbGeologyGrading"
        Me.cmbGeologyGrading.Size = New System.Drawing.Size(110, 21)
        Me.cmbGeologyGrading.TabIndex = 23
        '
        'cmbGeologyOccurrence
        '
        Me.cmbGeologyOccurrence.BackColor = System.Drawing.Color.White
        Me.cmbGeologyOccurrence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGeologyOccurrence.FormattingEnabled = True
        Me.cmbGeologyOccurrence.Location = New System.Drawing.Point(480, 151)
        Me.cmbGeologyOccurrence.Name = "cmbGeologyOccurrence"
        Me.cmbGeologyOccurrence.Size = New System.Drawing.Size(110, 21)
        Me.cmbGeologyOccurrence.TabIndex = 22
        '
        'txtGeologyMaxSize
        '
        Me.txtGeologyMaxSize.BackColor = System.Drawing.Color.White
        Me.txtGeologyMaxSize.Location = New System.Drawing.Point(484, 89)
        Me.txtGeologyMaxSize.Name = "txtGeologyMaxSize"
        Me.txtGeologyMaxSize.Size = New System.Drawing.Size(110, 20)
        Me.txtGeologyMaxSize.TabIndex = 21
        '
        'cmbGeologyMineralType
        '
        Me.cmbGeologyMineralType.BackColor = System.Drawing.Color.White
        Me.cmbGeologyMineralType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGeologyMineralType.FormattingEnabled = True
        Me.cmbGeologyMineralType.Location = New System.Drawing.Point(479, 29)
        Me.cmbGeologyMineralType.Name = "cmbGeologyMineralType"
        Me.cmbGeologyMineralType.Size = New System.Drawing.Size(110, 21)
        Me.cmbGeologyMineralType.TabIndex = 20
        '
        'cmbGeologyPosition
        '
        Me.cmbGeologyPosition.BackColor = System.Drawing.Color.White
        Me.cmbGeologyPosition.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGeologyPosition.FormattingEnabled = True
        Me.cmbGeologyPosition.Location = New System.Drawing.Point(363, 275)
        Me.cmbGeologyPosition.Name = "cmbGeologyPosition"
        Me.cmbGeologyPosition.Size = New System.Drawing.Size(110, 21)
        Me.cmbGeologyPosition.TabIndex = 19
        '
        'txtGeology10Largest
        '
        Me.txtGeology10Largest.BackColor = System.Drawing.Color.White
        Me.txtGeology10Largest.Location = New System.Drawing.Point(363, 210)
        Me.txtGeology10Largest.Name = "txtGeology10Largest"
        Me.txtGeology10Largest.Size = New System.Drawing.Size(110, 20)
        Me.txtGeology10Largest.TabIndex = 18
        '
        'cmbGeologyMaturity
        '
        Me.cmbGeologyMaturity.BackColor = System.Drawing.Color.White
        Me.cmbGeologyMaturity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGeologyMaturity.FormattingEnabled = True
        Me.cmbGeologyMaturity.Location = New System.Drawing.Point(363, 151)
        Me.cmbGeologyMaturity.Name = "cmbGeologyMaturity"
        Me.cmbGeologyMaturity.Size = New System.Drawing.Size(110, 21)
        Me.cmbGeologyMaturity.TabIndex = 17
        '
        'txtGeologyAmount
        '
        Me.txtGeologyAmount.BackColor = System.Drawing.Color.White
        Me.txtGeologyAmount.Location = New System.Drawing.Point(366, 89)
        Me.txtGeologyAmount.Name = "txtGeologyAmount"
        Me.txtGeologyAmount.Size = New System.Drawing.Size(110, 20)
        Me.txtGeologyAmount.TabIndex = 16
        '
        'cmbGeologyAssembly
        '
        Me.cmbGeologyAssembly.BackColor = System.Drawing.Color.White
        Me.cmbGeologyAssembly.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGeologyAssembly.FormattingEnabled = True
        Me.cmbGeologyAssembly.Location = New System.Drawing.Point(362, 29)
        Me.cmbGeologyAssembly.Name = "cmbGeologyAssembly"
        Me.cmbGeologyAssembly.Size = New System.Drawing.Size(110, 21)
        Me.cmbGeologyAssembly.TabIndex = 15
        '
        'cmbGeologyPacking
        '
        Me.cmbGeologyPacking.BackColor = System.Drawing.Color.White
        Me.cmbGeologyPacking.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGeologyPacking.FormattingEnabled = True
        Me.cmbGeologyPacking.Location = New System.Drawing.Point(245, 275)
        Me.cmbGeologyPacking.Name = "cmbGeologyPacking"
        Me.cmbGeologyPacking.Size = New System.Drawing.Size(110, 21)
        Me.cmbGeologyPacking.TabIndex = 14
        '
        'cmbGeologySorting
        '
        Me.cmbGeologySorting.BackColor = System.Drawing.Color.White
        Me.cmbGeologySorting.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGeologySorting.FormattingEnabled = True
        Me.cmbGeologySorting.Location = New System.Drawing.Point(245, 210)
        Me.cmbGeologySorting.Name = "cmbGeologySorting"
        Me.cmbGeologySorting.Size = New System.Drawing.Size(110, 21)
        Me.cmbGeologySorting.TabIndex = 13
        '
        'cmbGeologyRoundness
        '
        Me.cmbGeologyRoundness.BackColor = System.Drawing.Color.White
        Me.cmbGeologyRoundness.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGeologyRoundness.FormattingEnabled = True
        Me.cmbGeologyRoundness.Location = New System.Drawing.Point(245, 151)
        Me.cmbGeologyRoundness.Name = "cmbGeologyRoundness"
        Me.cmbGeologyRoundness.Size = New System.Drawing.Size(110, 21)
        Me.cmbGeologyRoundness.TabIndex = 12
        '
        'txtGeologyMaxPebbleSize
        '
        Me.txtGeologyMaxPebbleSize.BackColor = System.Drawing.Color.White
        Me.txtGeologyMaxPebbleSize.Location = New System.Drawing.Point(248, 91)
        Me.txtGeologyMaxPebbleSize.Name = "txtGeologyMaxPebbleSize"
        Me.txtGeologyMaxPebbleSize.Size = New System.Drawing.Size(110, 20)
        Me.txtGeologyMaxPebbleSize.TabIndex = 11
        '
        'cmbGeologyWeathering
        '
        Me.cmbGeologyWeathering.BackColor = System.Drawing.Color.White
        Me.cmbGeologyWeathering.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGeologyWeathering.FormattingEnabled = True
        Me.cmbGeologyWeathering.Location = New System.Drawing.Point(245, 29)
        Me.cmbGeologyWeathering.Name = "cmbGeologyWeathering"
        Me.cmbGeologyWeathering.Size = New System.Drawing.Size(110, 21)
        Me.cmbGeologyWeathering.TabIndex = 10
        '
        'cmbGeologyColour
        '
        Me.cmbGeologyColour.BackColor = System.Drawing.Color.White
        Me.cmbGeologyColour.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGeologyColour.FormattingEnabled = True
        Me.cmbGeologyColour.Location = New System.Drawing.Point(129, 275)
        Me.cmbGeologyColour.Name = "cmbGeologyColour"
        Me.cmbGeologyColour.Size = New System.Drawing.Size(110, 21)
        Me.cmbGeologyColour.TabIndex = 9
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(597, 13)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(97, 13)
        Me.Label95.TabIndex = 74
        Me.Label95.Text = "Sand'Silt Max Size:"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(481, 256)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(47, 13)
        Me.Label94.TabIndex = 73
        Me.Label94.Text = "Contact:"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(480, 195)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(47, 13)
        Me.Label93.TabIndex = 72
        Me.Label93.Text = "Grading:"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(484, 133)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(66, 13)
        Me.Label92.TabIndex = 71
        Me.Label92.Text = "Occurrence:"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(479, 71)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(53, 13)
        Me.Label91.TabIndex = 70
        Me.Label91.Text = "Max Size:"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(479, 13)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(71, 13)
        Me.Label90.TabIndex = 69
        Me.Label90.Text = "Mineral Type:"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(361, 256)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(47, 13)
        Me.Label89.TabIndex = 68
        Me.Label89.Text = "Position:"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(364, 195)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(101, 13)
        Me.Label88.TabIndex = 67
        Me.Label88.Text = "10 Largest Pebbles:"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(365, 135)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(47, 13)
        Me.Label87.TabIndex = 66
        Me.Label87.Text = "Maturity:"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(365, 71)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(46, 13)
        Me.Label86.TabIndex = 65
        Me.Label86.Text = "Amount:"
        '
        'lblPebbleAssemblage
        '
        Me.lblPebbleAssemblage.AutoSize = True
        Me.lblPebbleAssemblage.Location = New System.Drawing.Point(362, 13)
        Me.lblPebbleAssemblage.Name = "lblPebbleAssemblage"
        Me.lblPebbleAssemblage.Size = New System.Drawing.Size(103, 13)
        Me.lblPebbleAssemblage.TabIndex = 64
        Me.lblPebbleAssemblage.Text = "Pebble Assemblage:"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(242, 256)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(49, 13)
        Me.Label84.TabIndex = 63
        Me.Label84.Text = "Packing:"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(245, 195)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(43, 13)
        Me.Label83.TabIndex = 62
        Me.Label83.Text = "Sorting:"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(245, 133)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(64, 13)
        Me.Label82.TabIndex = 61
        Me.Label82.Text = "Roundness:"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(244, 71)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(89, 13)
        Me.Label81.TabIndex = 60
        Me.Label81.Text = "Max Pebble Size:"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(244, 13)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(65, 13)
        Me.Label80.TabIndex = 59
        Me.Label80.Text = "Weathering:"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(125, 259)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(40, 13)
        Me.Label79.TabIndex = 58
        Me.Label79.Text = "Colour:"
        '
        'cmbGeologyLithology
        '
        Me.cmbGeologyLithology.BackColor = System.Drawing.Color.DarkOrange
        Me.cmbGeologyLithology.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGeologyLithology.FormattingEnabled = True
        Me.cmbGeologyLithology.Location = New System.Drawing.Point(131, 90)
        Me.cmbGeologyLithology.Name = "cmbGeologyLithology"
        Me.cmbGeologyLithology.Size = New System.Drawing.Size(110, 21)
        Me.cmbGeologyLithology.TabIndex = 6
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(128, 71)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(62, 13)
        Me.Label71.TabIndex = 56
        Me.Label71.Text = "Lithology:"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label66.Location = New System.Drawing.Point(16, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(118, 13)
        Me.Label66.TabIndex = 53
        Me.Label66.Text = "Geology Properties:"
        '
        'txtGeologySpecificGravity
        '
        Me.txtGeologySpecificGravity.BackColor = System.Drawing.Color.White
        Me.txtGeologySpecificGravity.Location = New System.Drawing.Point(128, 211)
        Me.txtGeologySpecificGravity.Name = "txtGeologySpecificGravity"
        Me.txtGeologySpecificGravity.Size = New System.Drawing.Size(110, 20)
        Me.txtGeologySpecificGravity.TabIndex = 8
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(128, 195)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(84, 13)
        Me.Label45.TabIndex = 51
        Me.Label45.Text = "Specific Gravity:"
        '
        'cmbGeologyGeologist
        '
        Me.cmbGeologyGeologist.BackColor = System.Drawing.Color.DarkOrange
        Me.cmbGeologyGeologist.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGeologyGeologist.FormattingEnabled = True
        Me.cmbGeologyGeologist.Location = New System.Drawing.Point(128, 151)
        Me.cmbGeologyGeologist.Name = "cmbGeologyGeologist"
        Me.cmbGeologyGeologist.Size = New System.Drawing.Size(110, 21)
        Me.cmbGeologyGeologist.TabIndex = 7
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(128, 135)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(64, 13)
        Me.Label44.TabIndex = 49
        Me.Label44.Text = "Geologist:"
        '
        'txtGeologyRemarks
        '
        Me.txtGeologyRemarks.BackColor = System.Drawing.Color.White
        Me.txtGeologyRemarks.Location = New System.Drawing.Point(597, 89)
        Me.txtGeologyRemarks.Multiline = True
        Me.txtGeologyRemarks.Name = "txtGeologyRemarks"
        Me.txtGeologyRemarks.Size = New System.Drawing.Size(131, 262)
        Me.txtGeologyRemarks.TabIndex = 26
        '
        'cmbGeologyReef
        '
        Me.cmbGeologyReef.BackColor = System.Drawing.Color.DarkOrange
        Me.cmbGeologyReef.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGeologyReef.FormattingEnabled = True
        Me.cmbGeologyReef.Location = New System.Drawing.Point(128, 29)
        Me.cmbGeologyReef.Name = "cmbGeologyReef"
        Me.cmbGeologyReef.Size = New System.Drawing.Size(110, 21)
        Me.cmbGeologyReef.TabIndex = 5
        '
        'cmbGeologyCoreBearingAngleType
        '
        Me.cmbGeologyCoreBearingAngleType.BackColor = System.Drawing.Color.White
        Me.cmbGeologyCoreBearingAngleType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGeologyCoreBearingAngleType.FormattingEnabled = True
        Me.cmbGeologyCoreBearingAngleType.Location = New System.Drawing.Point(13, 275)
        Me.cmbGeologyCoreBearingAngleType.Name = "cmbGeologyCoreBearingAngleType"
        Me.cmbGeologyCoreBearingAngleType.Size = New System.Drawing.Size(110, 21)
        Me.cmbGeologyCoreBearingAngleType.TabIndex = 4
        '
        'txtGeologyCoreBearingAngle
        '
        Me.txtGeologyCoreBearingAngle.BackColor = System.Drawing.Color.White
        Me.txtGeologyCoreBearingAngle.Location = New System.Drawing.Point(13, 211)
        Me.txtGeologyCoreBearingAngle.Name = "txtGeologyCoreBearingAngle"
        Me.txtGeologyCoreBearingAngle.Size = New System.Drawing.Size(110, 20)
        Me.txtGeologyCoreBearingAngle.TabIndex = 3
        '
        'cmbGeologyUOM
        '
        Me.cmbGeologyUOM.BackColor = System.Drawing.Color.DarkOrange
        Me.cmbGeologyUOM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGeologyUOM.FormattingEnabled = True
        Me.cmbGeologyUOM.Location = New System.Drawing.Point(13, 151)
        Me.cmbGeologyUOM.Name = "cmbGeologyUOM"
        Me.cmbGeologyUOM.Size = New System.Drawing.Size(110, 21)
        Me.cmbGeologyUOM.TabIndex = 2
        '
        'txtGeologyTo
        '
        Me.txtGeologyTo.BackColor = System.Drawing.Color.DarkOrange
        Me.txtGeologyTo.Location = New System.Drawing.Point(16, 87)
        Me.txtGeologyTo.Name = "txtGeologyTo"
        Me.txtGeologyTo.Size = New System.Drawing.Size(110, 20)
        Me.txtGeologyTo.TabIndex = 1
        '
        'txtGeologyFrom
        '
        Me.txtGeologyFrom.BackColor = System.Drawing.Color.DarkOrange
        Me.txtGeologyFrom.Location = New System.Drawing.Point(13, 29)
        Me.txtGeologyFrom.Name = "txtGeologyFrom"
        Me.txtGeologyFrom.Size = New System.Drawing.Size(110, 20)
        Me.txtGeologyFrom.TabIndex = 0
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(597, 71)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(52, 13)
        Me.Label37.TabIndex = 38
        Me.Label37.Text = "Remarks:"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(128, 13)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(88, 13)
        Me.Label38.TabIndex = 37
        Me.Label38.Text = "Strata Design:"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(13, 259)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(98, 13)
        Me.Label39.TabIndex = 36
        Me.Label39.Text = "Core Bearing Type:"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(13, 195)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(101, 13)
        Me.Label40.TabIndex = 35
        Me.Label40.Text = "Core Bearing Angle:"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(13, 135)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(101, 13)
        Me.Label41.TabIndex = 34
        Me.Label41.Text = "Unit of Measure:"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(13, 71)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(26, 13)
        Me.Label42.TabIndex = 33
        Me.Label42.Text = "To:"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(13, 13)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(38, 13)
        Me.Label43.TabIndex = 32
        Me.Label43.Text = "From:"
        '
        'grdGeology
        '
        Me.grdGeology.AllowUserToResizeRows = False
        Me.grdGeology.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdGeology.AutoGenerateColumns = False
        Me.grdGeology.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        Me.grdGeology.BackgroundColor = System.Drawing.Color.White
        Me.grdGeology.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdGeology.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.GeologyCdeDataGridViewTextBoxColumn, Me.CollarCdeDataGridViewTextBoxColumn3, Me.BoreholeIDDataGridViewTextBoxColumn3, Me.DFromDataGridViewTextBoxColumn2, Me.DToDataGridViewTextBoxColumn2, Me.UomCdeDataGridViewTextBoxColumn1, Me.UomDescDataGridViewTextBoxColumn1, Me.CoreBearingAngleDataGridViewTextBoxColumn, Me.CoreBearingAngleTypeCdeDataGridViewTextBoxColumn, Me.CoreBearingTypeDescDataGridViewTextBoxColumn, Me.ReefCdeDataGridViewTextBoxColumn, Me.lithologyCde, Me.lithologyDesc, Me.ReefDescDataGridViewTextBoxColumn, Me.GeologyCde1DataGridViewTextBoxColumn, Me.SurnameDataGridViewTextBoxColumn, Me.FirstNameDataGridViewTextBoxColumn, Me.GeologistNameDataGridViewTextBoxColumn, Me.SpecificGravityDataGridViewTextBoxColumn, Me.RemarksDataGridViewTextBoxColumn1, Me.UserCdeDataGridViewTextBoxColumn1, Me.UserCde1DataGridViewTextBoxColumn, Me.UserDtmDataGridViewTextBoxColumn1, Me.colouringDesc, Me.weatheringDesc, Me.maxPebbleSize, Me.roundnessDesc, Me.sortingDesc, Me.packingDesc, Me.assemblageDesc, Me.amount, Me.maturityDesc, Me.largestPebbles, Me.positionDesc, Me.mineralTypeDesc, Me.maxSize, Me.occurrenceDesc, Me.gradingDesc, Me.contactDesc, Me.sandSiltFraction})
        Me.grdGeology.DataSource = Me.SpGetGeologyBindingSource
        Me.grdGeology.Location = New System.Drawing.Point(3, 3)
        Me.grdGeology.MultiSelect = False
        Me.grdGeology.Name = "grdGeology"
        Me.grdGeology.ReadOnly = True
        Me.grdGeology.RowHeadersVisible = False
        Me.grdGeology.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdGeology.Size = New System.Drawing.Size(738, 276)
        Me.grdGeology.TabIndex = 0
        '
        'GeologyCdeDataGridViewTextBoxColumn
        '
        Me.GeologyCdeDataGridViewTextBoxColumn.DataPropertyName = "geologyCde"
        Me.GeologyCdeDataGridViewTextBoxColumn.HeaderText = "geologyCde"
        Me.GeologyCdeDataGridViewTextBoxColumn.Name = "GeologyCdeDataGridViewTextBoxColumn"
        Me.GeologyCdeDataGridViewTextBoxColumn.ReadOnly = True
        Me.GeologyCdeDataGridViewTextBoxColumn.Visible = False
        Me.GeologyCdeDataGridViewTextBoxColumn.Width = 69
        '
        'CollarCdeDataGridViewTextBoxColumn3
        '
        Me.CollarCdeDataGridViewTextBoxColumn3.DataPropertyName = "collarCde"
        Me.CollarCdeDataGridViewTextBoxColumn3.HeaderText = "collarCde"
        Me.CollarCdeDataGridViewTextBoxColumn3.Name = "CollarCdeDataGridViewTextBoxColumn3"
        Me.CollarCdeDataGridViewTextBoxColumn3.ReadOnly = True
        Me.CollarCdeDataGridViewTextBoxColumn3.Visible = False
        Me.CollarCdeDataGridViewTextBoxColumn3.Width = 57
        '
        'BoreholeIDDataGridViewTextBoxColumn3
        '
        Me.BoreholeIDDataGridViewTextBoxColumn3.DataPropertyName = "boreholeID"
        Me.BoreholeIDDataGridViewTextBoxColumn3.HeaderText = "Borehole ID"
        Me.BoreholeIDDataGridViewTextBoxColumn3.Name = "BoreholeIDDataGridViewTextBoxColumn3"
        Me.BoreholeIDDataGridViewTextBoxColumn3.ReadOnly = True
        Me.BoreholeIDDataGridViewTextBoxColumn3.Width = 81
        '
        'DFromDataGridViewTextBoxColumn2
        '
        Me.DFromDataGridViewTextBoxColumn2.DataPropertyName = "dFrom"
        Me.DFromDataGridViewTextBoxColumn2.HeaderText = "From"
        Me.DFromDataGridViewTextBoxColumn2.Name = "DFromDataGridViewTextBoxColumn2"
        Me.DFromDataGridViewTextBoxColumn2.ReadOnly = True
        Me.DFromDataGridViewTextBoxColumn2.Width = 55
        '
        'DToDataGridViewTextBoxColumn2
        '
        Me.DToDataGridViewTextBoxColumn2.DataPropertyName = "dTo"
        Me.DToDataGridViewTextBoxColumn2.HeaderText = "To"
        Me.DToDataGridViewTextBoxColumn2.Name = "DToDataGridViewTextBoxColumn2"
        Me.DToDataGridViewTextBoxColumn2.ReadOnly = True
        Me.DToDataGridViewTextBoxColumn2.Width = 45
        '
        'UomCdeDataGridViewTextBoxColumn1
        '
        Me.UomCdeDataGridViewTextBoxColumn1.DataPropertyName = "uomCde"
        Me.UomCdeDataGridViewTextBoxColumn1.HeaderText = "uomCde"
        Me.UomCdeDataGridViewTextBoxColumn1.Name = "UomCdeDataGridViewTextBoxColumn1"
        Me.UomCdeDataGridViewTextBoxColumn1.ReadOnly = True
        Me.UomCdeDataGridViewTextBoxColumn1.Visible = False
        Me.UomCdeDataGridViewTextBoxColumn1.Width = 71
        '
        'UomDescDataGridViewTextBoxColumn1
        '
        Me.UomDescDataGridViewTextBoxColumn1.DataPropertyName = "uomDesc"
        Me.UomDescDataGridViewTextBoxColumn1.HeaderText = "Unit"
        Me.UomDescDataGridViewTextBoxColumn1.Name = "UomDescDataGridViewTextBoxColumn1"
        Me.UomDescDataGridViewTextBoxColumn1.ReadOnly = True
        Me.UomDescDataGridViewTextBoxColumn1.Width = 51
        '
        'CoreBearingAngleDataGridViewTextBoxColumn
        '
        Me.CoreBearingAngleDataGridViewTextBoxColumn.DataPropertyName = "coreBearingAngle"
        Me.CoreBearingAngleDataGridViewTextBoxColumn.HeaderText = "Core Bearing Angle"
        Me.CoreBearingAngleDataGridViewTextBoxColumn.Name = "CoreBearingAngleDataGridViewTextBoxColumn"
        Me.CoreBearingAngleDataGridViewTextBoxColumn.ReadOnly = True
        Me.CoreBearingAngleDataGridViewTextBoxColumn.Width = 113
        '
        'CoreBearingAngleTypeCdeDataGridViewTextBoxColumn
        '
        Me.CoreBearingAngleTypeCdeDataGridViewTextBoxColumn.DataPropertyName = "coreBearingAngleTypeCde"
        Me.CoreBearingAngleTypeCdeDataGridViewTextBoxColumn.HeaderText = "coreBearingAngleTypeCde"
        Me.CoreBearingAngleTypeCdeDataGridViewTextBoxColumn.Name = "CoreBearingAngleTypeCdeDataGridViewTextBoxColumn"
        Me.CoreBearingAngleTypeCdeDataGridViewTextBoxColumn.ReadOnly = True
        Me.CoreBearingAngleTypeCdeDataGridViewTextBoxColumn.Visible = False
        Me.CoreBearingAngleTypeCdeDataGridViewTextBoxColumn.Width = 159
        '
        'CoreBearingTypeDescDataGridViewTextBoxColumn
        '
        Me.CoreBearingTypeDescDataGridViewTextBoxColumn.DataPropertyName = "coreBearingTypeDesc"
        Me.CoreBearingTypeDescDataGridViewTextBoxColumn.HeaderText = "Core Bearing Type"
        Me.CoreBearingTypeDescDataGridViewTextBoxColumn.Name = "CoreBearingTypeDescDataGridViewTextBoxColumn"
        Me.CoreBearingTypeDescDataGridViewTextBoxColumn.ReadOnly = True
        Me.CoreBearingTypeDescDataGridViewTextBoxColumn.Width = 110
        '
        'ReefCdeDataGridViewTextBoxColumn
        '
        Me.ReefCdeDataGridViewTextBoxColumn.DataPropertyName = "reefCde"
        Me.ReefCdeDataGridViewTextBoxColumn.HeaderText = "reefCde"
        Me.ReefCdeDataGridViewTextBoxColumn.Name = "ReefCdeDataGridViewTextBoxColumn"
        Me.ReefCdeDataGridViewTextBoxColumn.ReadOnly = True
        Me.ReefCdeDataGridViewTextBoxColumn.Visible = False
        Me.ReefCdeDataGridViewTextBoxColumn.Width = 69
        '
        'lithologyCde
        '
        Me.lithologyCde.DataPropertyName = "lithologyCde"
        Me.lithologyCde.HeaderText = "lithologyCde"
        Me.lithologyCde.Name = "lithologyCde"
        Me.lithologyCde.ReadOnly = True
        Me.lithologyCde.Visible = False
        Me.lithologyCde.Width = 89
        '
        'lithologyDesc
        '
        Me.lithologyDesc.DataPropertyName = "lithologyDesc"
        Me.lithologyDesc.HeaderText = "Lithology"
        Me.lithologyDesc.Name = "lithologyDesc"
        Me.lithologyDesc.ReadOnly = True
        Me.lithologyDesc.Width = 74
        '
        'ReefDescDataGridViewTextBoxColumn
        '
        Me.ReefDescDataGridViewTextBoxColumn.DataPropertyName = "reefDesc"
        Me.ReefDescDataGridViewTextBoxColumn.HeaderText = "Stratigraphy"
        Me.ReefDescDataGridViewTextBoxColumn.Name = "ReefDescDataGridViewTextBoxColumn"
        Me.ReefDescDataGridViewTextBoxColumn.ReadOnly = True
        Me.ReefDescDataGridViewTextBoxColumn.Width = 88
        '
        'GeologyCde1DataGridViewTextBoxColumn
        '
        Me.GeologyCde1DataGridViewTextBoxColumn.DataPropertyName = "geologyCde1"
        Me.GeologyCde1DataGridViewTextBoxColumn.HeaderText = "geologyCde1"
        Me.GeologyCde1DataGridViewTextBoxColumn.Name = "GeologyCde1DataGridViewTextBoxColumn"
        Me.GeologyCde1DataGridViewTextBoxColumn.ReadOnly = True
        Me.GeologyCde1DataGridViewTextBoxColumn.Visible = False
        Me.GeologyCde1DataGridViewTextBoxColumn.Width = 94
        '
        'SurnameDataGridViewTextBoxColumn
        '
        Me.SurnameDataGridViewTextBoxColumn.DataPropertyName = "surname"
        Me.SurnameDataGridViewTextBoxColumn.HeaderText = "surname"
        Me.SurnameDataGridViewTextBoxColumn.Name = "SurnameDataGridViewTextBoxColumn"
        Me.SurnameDataGridViewTextBoxColumn.ReadOnly = True
        Me.SurnameDataGridViewTextBoxColumn.Visible = False
        Me.SurnameDataGridViewTextBoxColumn.Width = 72
        '
        'FirstNameDataGridViewTextBoxColumn
        '
        Me.FirstNameDataGridViewTextBoxColumn.DataPropertyName = "firstName"
        Me.FirstNameDataGridViewTextBoxColumn.HeaderText = "firstName"
        Me.FirstNameDataGridViewTextBoxColumn.Name = "FirstNameDataGridViewTextBoxColumn"
        Me.FirstNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.FirstNameDataGridViewTextBoxColumn.Visible = False
        Me.FirstNameDataGridViewTextBoxColumn.Width = 76
        '
        'GeologistNameDataGridViewTextBoxColumn
        '
        Me.GeologistNameDataGridViewTextBoxColumn.DataPropertyName = "geologistName"
        Me.GeologistNameDataGridViewTextBoxColumn.HeaderText = "Geologist"
        Me.GeologistNameDataGridViewTextBoxColumn.Name = "GeologistNameDataGridViewTextBoxColumn"
        Me.GeologistNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.GeologistNameDataGridViewTextBoxColumn.Width = 76
        '
        'SpecificGravityDataGridViewTextBoxColumn
        '
        Me.SpecificGravityDataGridViewTextBoxColumn.DataPropertyName = "specificGravity"
        Me.SpecificGravityDataGridViewTextBoxColumn.HeaderText = "Specific Gravity"
        Me.SpecificGravityDataGridViewTextBoxColumn.Name = "SpecificGravityDataGridViewTextBoxColumn"
        Me.SpecificGravityDataGridViewTextBoxColumn.ReadOnly = True
        Me.SpecificGravityDataGridViewTextBoxColumn.Width = 97
        '
        'RemarksDataGridViewTextBoxColumn1
        '
        Me.RemarksDataGridViewTextBoxColumn1.DataPropertyName = "remarks"
        Me.RemarksDataGridViewTextBoxColumn1.HeaderText = "Remarks"
        Me.RemarksDataGridViewTextBoxColumn1.Name = "RemarksDataGridViewTextBoxColumn1"
        Me.RemarksDataGridViewTextBoxColumn1.ReadOnly = True
        Me.RemarksDataGridViewTextBoxColumn1.Visible = False
        Me.RemarksDataGridViewTextBoxColumn1.Width = 74
        '
        'UserCdeDataGridViewTextBoxColumn1
        '
        Me.UserCdeDataGridViewTextBoxColumn1.DataPropertyName = "userCde"
        Me.UserCdeDataGridViewTextBoxColumn1.HeaderText = "userCde"
        Me.UserCdeDataGridViewTextBoxColumn1.Name = "UserCdeDataGridViewTextBoxColumn1"
        Me.UserCdeDataGridViewTextBoxColumn1.ReadOnly = True
        Me.UserCdeDataGridViewTextBoxColumn1.Visible = False
        Me.UserCdeDataGridViewTextBoxColumn1.Width = 71
        '
        'UserCde1DataGridViewTextBoxColumn
        '
        Me.UserCde1DataGridViewTextBoxColumn.DataPropertyName = "userCde1"
        Me.UserCde1DataGridViewTextBoxColumn.HeaderText = "userCde1"
        Me.UserCde1DataGridViewTextBoxColumn.Name = "UserCde1DataGridViewTextBoxColumn"
        Me.UserCde1DataGridViewTextBoxColumn.ReadOnly = True
        Me.UserCde1DataGridViewTextBoxColumn.Visible = False
        Me.UserCde1DataGridViewTextBoxColumn.Width = 77
        '
        'UserDtmDataGridViewTextBoxColumn1
        '
        Me.UserDtmDataGridViewTextBoxColumn1.DataPropertyName = "userDtm"
        Me.UserDtmDataGridViewTextBoxColumn1.HeaderText = "userDtm"
        Me.UserDtmDataGridViewTextBoxColumn1.Name = "UserDtmDataGridViewTextBoxColumn1"
        Me.UserDtmDataGridViewTextBoxColumn1.ReadOnly = True
        Me.UserDtmDataGridViewTextBoxColumn1.Visible = False
        Me.UserDtmDataGridViewTextBoxColumn1.Width = 71
        '
        'colouringDesc
        '
        Me.colouringDesc.DataPropertyName = "colouringDesc"
        Me.colouringDesc.HeaderText = "Colouring"
        Me.colouringDesc.Name = "colouringDesc"
        Me.colouringDesc.ReadOnly = True
        Me.colouringDesc.Width = 76
        '
        'weatheringDesc
        '
        Me.weatheringDesc.DataPropertyName = "weatheringDesc"
        Me.weatheringDesc.HeaderText = "Weathering"
        Me.weatheringDesc.Name = "weatheringDesc"
        Me.weatheringDesc.ReadOnly = True
        Me.weatheringDesc.Width = 87
        '
        'maxPebbleSize
        '
        Me.maxPebbleSize.DataPropertyName = "maxPebbleSize"
        Me.maxPebbleSize.HeaderText = "Max Pebble Size"
        Me.maxPebbleSize.Name = "maxPebbleSize"
        Me.maxPebbleSize.ReadOnly = True
        Me.maxPebbleSize.Width = 102
        '
        'roundnessDesc
        '
        Me.roundnessDesc.DataPropertyName = "roundnessDesc"
        Me.roundnessDesc.HeaderText = "Roundness"
        Me.roundnessDesc.Name = "roundnessDesc"
        Me.roundnessDesc.ReadOnly = True
        Me.roundnessDesc.Width = 86
        '
        'sortingDesc
        '
        Me.sortingDesc.DataPropertyName = "sortingDesc"
        Me.sortingDesc.HeaderText = "Sorting"
        Me.sortingDesc.Name = "sortingDesc"
        Me.sortingDesc.ReadOnly = True
        Me.sortingDesc.Width = 65
        '
        'packingDesc
        '
        Me.packingDesc.DataPropertyName = "packingDesc"
        Me.packingDesc.HeaderText = "Packing"
        Me.packingDesc.Name = "packingDesc"
        Me.packingDesc.ReadOnly = True
        Me.packingDesc.Width = 71
        '
        'assemblageDesc
        '
        Me.assemblageDesc.DataPropertyName = "assemblageDesc"
        Me.assemblageDesc.HeaderText = "Assemblage"
        Me.assemblageDesc.Name = "assemblageDesc"
        Me.assemblageDesc.ReadOnly = True
        Me.assemblageDesc.Width = 89
        '
        'amount
        '
        Me.amount.DataPropertyName = "amount"
        Me.amount.HeaderText = "Amount"
        Me.amount.Name = "amount"
        Me.amount.ReadOnly = True
        Me.amount.Width = 68
        '
        'maturityDesc
        '
        Me.maturityDesc.DataPropertyName = "maturityDesc"
        Me.maturityDesc.HeaderText = "Maturity"
        Me.maturityDesc.Name = "maturityDesc"
        Me.maturityDesc.ReadOnly = True
        Me.maturityDesc.Width = 69
        '
        'largestPebbles
        '
        Me.largestPebbles.DataPropertyName = "largestPebbles"
        Me.largestPebbles.HeaderText = "Largest Pebbles"
        Me.largestPebbles.Name = "largestPebbles"
        Me.largestPebbles.ReadOnly = True
        Me.largestPebbles.Width = 99
        '
        'positionDesc
        '
        Me.positionDesc.DataPropertyName = "positionDesc"
        Me.positionDesc.HeaderText = "Position"
        Me.positionDesc.Name = "positionDesc"
        Me.positionDesc.ReadOnly = True
        Me.positionDesc.Width = 69
        '
        'mineralTypeDesc
        '
        Me.mineralTypeDesc.DataPropertyName = "mineralTypeDesc"
        Me.mineralTypeDesc.HeaderText = "Mineral Type"
        Me.mineralTypeDesc.Name = "mineralTypeDesc"
        Me.mineralTypeDesc.ReadOnly = True
        Me.mineralTypeDesc.Width = 86
        '
        'maxSize
        '
        Me.maxSize.DataPropertyName = "maxSize"
        Me.maxSize.HeaderText = "Max Size"
        Me.maxSize.Name = "maxSize"
        Me.maxSize.ReadOnly = True
        Me.maxSize.Width = 52
        '
        'occurrenceDesc
        '
        Me.occurrenceDesc.DataPropertyName = "occurrenceDesc"
        Me.occurrenceDesc.HeaderText = "Occurrence"
        Me.occurrenceDesc.Name = "occurrenceDesc"
        Me.occurrenceDesc.ReadOnly = True
        Me.occurrenceDesc.Width = 88
        '
        'gradingDesc
        '
        Me.gradingDesc.DataPropertyName = "gradingDesc"
        Me.gradingDesc.HeaderText = "Grading"
        Me.gradingDesc.Name = "gradingDesc"
        Me.gradingDesc.ReadOnly = True
        Me.gradingDesc.Width = 69
        '
        'contactDesc
        '
        Me.contactDesc.DataPropertyName = "contactDesc"
        Me.contactDesc.HeaderText = "Contact"
        Me.contactDesc.Name = "contactDesc"
        Me.contactDesc.ReadOnly = True
        Me.contactDesc.Width = 69
        '
        'sandSiltFraction
        '
        Me.sandSiltFraction.DataPropertyName = "sandSiltFraction"
        Me.sandSiltFraction.HeaderText = "Sand Silt Fraction"
        Me.sandSiltFraction.Name = "sandSiltFraction"
        Me.sandSiltFraction.ReadOnly = True
        Me.sandSiltFraction.Width = 106
        '
        'SpGetGeologyBindingSource
        '
        Me.SpGetGeologyBindingSource.DataMember = "spGetGeology"
        Me.SpGetGeologyBindingSource.DataSource = Me.GarsavoSoftwareDataSet
        '
        'tabRecovery
        '
        Me.tabRecovery.Controls.Add(Me.Panel8)
        Me.tabRecovery.Controls.Add(Me.pnlRecovery)
        Me.tabRecovery.Controls.Add(Me.grdRecovery)
        Me.tabRecovery.Location = New System.Drawing.Point(4, 22)
        Me.tabRecovery.Name = "tabRecovery"
        Me.tabRecovery.Padding = New System.Windows.Forms.Padding(3)
        Me.tabRecovery.Size = New System.Drawing.Size(745, 704)
        Me.tabRecovery.TabIndex = 4
        Me.tabRecovery.Text = "Recovery"
        Me.tabRecovery.UseVisualStyleBackColor = True
        '
        'Panel8
        '
        Me.Panel8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.btnRecoveryExport)
        Me.Panel8.Controls.Add(Me.btnRecoveryClose)
        Me.Panel8.Controls.Add(Me.btnRecoveryViewAndSort)
        Me.Panel8.Controls.Add(Me.btnRecoveryFilter)
        Me.Panel8.Controls.Add(Me.btnRecoveryNew)
        Me.Panel8.Controls.Add(Me.btnRecoveryApply)
        Me.Panel8.Controls.Add(Me.btnRecoveryDelete)
        Me.Panel8.Location = New System.Drawing.Point(3, 665)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(736, 30)
        Me.Panel8.TabIndex = 3
        '
        'btnRecoveryExport
        '
        Me.btnRecoveryExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRecoveryExport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRecoveryExport.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnRecoveryExport.Location = New System.Drawing.Point(579, 3)
        Me.btnRecoveryExport.Name = "btnRecoveryExport"
        Me.btnRecoveryExport.Size = New System.Drawing.Size(75, 23)
        Me.btnRecoveryExport.TabIndex = 52
        Me.btnRecoveryExport.Text = "Export"
        Me.btnRecoveryExport.UseVisualStyleBackColor = True
        '
        'btnRecoveryClose
        '
        Me.btnRecoveryClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRecoveryClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRecoveryClose.ForeColor = System.Drawing.Color.Orange
        Me.btnRecoveryClose.Location = New System.Drawing.Point(657, 3)
        Me.btnRecoveryClose.Name = "btnRecoveryClose"
        Me.btnRecoveryClose.Size = New System.Drawing.Size(75, 23)
        Me.btnRecoveryClose.TabIndex = 51
        Me.btnRecoveryClose.Text = "Close"
        Me.btnRecoveryClose.UseVisualStyleBackColor = True
        '
        'btnRecoveryViewAndSort
        '
        Me.btnRecoveryViewAndSort.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRecoveryViewAndSort.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRecoveryViewAndSort.ForeColor = System.Drawing.Color.Orange
        Me.btnRecoveryViewAndSort.Location = New System.Drawing.Point(501, 3)
        Me.btnRecoveryViewAndSort.Name = "btnRecoveryViewAndSort"
        Me.btnRecoveryViewAndSort.Size = New System.Drawing.Size(75, 23)
        Me.btnRecoveryViewAndSort.TabIndex = 50
        Me.btnRecoveryViewAndSort.Text = "View"
        Me.btnRecoveryViewAndSort.UseVisualStyleBackColor = True
        '
        'btnRecoveryFilter
        '
        Me.btnRecoveryFilter.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRecoveryFilter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRecoveryFilter.ForeColor = System.Drawing.Color.Orange
        Me.btnRecoveryFilter.Location = New System.Drawing.Point(422, 3)
        Me.btnRecoveryFilter.Name = "btnRecoveryFilter"
        Me.btnRecoveryFilter.Size = New System.Drawing.Size(75, 23)
        Me.btnRecoveryFilter.TabIndex = 49
        Me.btnRecoveryFilter.Text = "Filter"
        Me.btnRecoveryFilter.UseVisualStyleBackColor = True
        '
        'btnRecoveryNew
        '
        Me.btnRecoveryNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRecoveryNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRecoveryNew.ForeColor = System.Drawing.Color.Orange
        Me.btnRecoveryNew.Location = New System.Drawing.Point(188, 3)
        Me.btnRecoveryNew.Name = "btnRecoveryNew"
        Me.btnRecoveryNew.Size = New System.Drawing.Size(75, 23)
        Me.btnRecoveryNew.TabIndex = 48
        Me.btnRecoveryNew.Text = "New"
        Me.btnRecoveryNew.UseVisualStyleBackColor = True
        '
        'btnRecoveryApply
        '
        Me.btnRecoveryApply.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRecoveryApply.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRecoveryApply.ForeColor = System.Drawing.Color.Orange
        Me.btnRecoveryApply.Location = New System.Drawing.Point(344, 3)
        Me.btnRecoveryApply.Name = "btnRecoveryApply"
        Me.btnRecoveryApply.Size = New System.Drawing.Size(75, 23)
        Me.btnRecoveryApply.TabIndex = 47
        Me.btnRecoveryApply.Text = "Apply"
        Me.btnRecoveryApply.UseVisualStyleBackColor = True
        '
        'btnRecoveryDelete
        '
        Me.btnRecoveryDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRecoveryDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRecoveryDelete.ForeColor = System.Drawing.Color.Orange
        Me.btnRecoveryDelete.Location = New System.Drawing.Point(266, 3)
        Me.btnRecoveryDelete.Name = "btnRecoveryDelete"
        Me.btnRecoveryDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnRecoveryDelete.TabIndex = 46
        Me.btnRecoveryDelete.Text = "Delete"
        Me.btnRecoveryDelete.UseVisualStyleBackColor = True
        '
        'pnlRecovery
        '
        Me.pnlRecovery.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlRecovery.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnlRecovery.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlRecovery.Controls.Add(Me.txtRQD)
        Me.pnlRecovery.Controls.Add(Me.Label98)
        Me.pnlRecovery.Controls.Add(Me.Label73)
        Me.pnlRecovery.Controls.Add(Me.cmbRecoveryUom)
        Me.pnlRecovery.Controls.Add(Me.Label67)
        Me.pnlRecovery.Controls.Add(Me.txtRecoveryRemarks)
        Me.pnlRecovery.Controls.Add(Me.txtRecoveryCoreLength)
        Me.pnlRecovery.Controls.Add(Me.txtRecoveryTo)
        Me.pnlRecovery.Controls.Add(Me.txtRecoveryFrom)
        Me.pnlRecovery.Controls.Add(Me.Label48)
        Me.pnlRecovery.Controls.Add(Me.Label51)
        Me.pnlRecovery.Controls.Add(Me.Label53)
        Me.pnlRecovery.Controls.Add(Me.Label54)
        Me.pnlRecovery.Location = New System.Drawing.Point(3, 555)
        Me.pnlRecovery.Name = "pnlRecovery"
        Me.pnlRecovery.Size = New System.Drawing.Size(738, 108)
        Me.pnlRecovery.TabIndex = 2
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(219, 46)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(34, 13)
        Me.Label73.TabIndex = 48
        Me.Label73.Text = "Unit:"
        '
        'cmbRecoveryUom
        '
        Me.cmbRecoveryUom.BackColor = System.Drawing.Color.DarkOrange
        Me.cmbRecoveryUom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRecoveryUom.FormattingEnabled = True
        Me.cmbRecoveryUom.Location = New System.Drawing.Point(222, 71)
        Me.cmbRecoveryUom.Name = "cmbRecoveryUom"
        Me.cmbRecoveryUom.Size = New System.Drawing.Size(88, 21)
        Me.cmbRecoveryUom.TabIndex = 47
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label67.Location = New System.Drawing.Point(11, 16)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(126, 13)
        Me.Label67.TabIndex = 46
        Me.Label67.Text = "Recovery Properties:"
        '
        'txtRecoveryRemarks
        '
        Me.txtRecoveryRemarks.BackColor = System.Drawing.Color.White
        Me.txtRecoveryRemarks.Location = New System.Drawing.Point(545, 72)
        Me.txtRecoveryRemarks.Multiline = True
        Me.txtRecoveryRemarks.Name = "txtRecoveryRemarks"
        Me.txtRecoveryRemarks.Size = New System.Drawing.Size(174, 20)
        Me.txtRecoveryRemarks.TabIndex = 45
        '
        'txtRecoveryCoreLength
        '
        Me.txtRecoveryCoreLength.BackColor = System.Drawing.Color.DarkOrange
        Me.txtRecoveryCoreLength.Location = New System.Drawing.Point(328, 72)
        Me.txtRecoveryCoreLength.Name = "txtRecoveryCoreLength"
        Me.txtRecoveryCoreLength.Size = New System.Drawing.Size(88, 20)
        Me.txtRecoveryCoreLength.TabIndex = 42
        '
        'txtRecoveryTo
        '
        Me.txtRecoveryTo.BackColor = System.Drawing.Color.DarkOrange
        Me.txtRecoveryTo.Location = New System.Drawing.Point(118, 72)
        Me.txtRecoveryTo.Name = "txtRecoveryTo"
        Me.txtRecoveryTo.Size = New System.Drawing.Size(88, 20)
        Me.txtRecoveryTo.TabIndex = 40
        '
        'txtRecoveryFrom
        '
        Me.txtRecoveryFrom.BackColor = System.Drawing.Color.DarkOrange
        Me.txtRecoveryFrom.Location = New System.Drawing.Point(14, 72)
        Me.txtRecoveryFrom.Name = "txtRecoveryFrom"
        Me.txtRecoveryFrom.Size = New System.Drawing.Size(88, 20)
        Me.txtRecoveryFrom.TabIndex = 39
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(542, 46)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(52, 13)
        Me.Label48.TabIndex = 38
        Me.Label48.Text = "Remarks:"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(325, 46)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(65, 13)
        Me.Label51.TabIndex = 35
        Me.Label51.Text = "Recovery:"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(115, 46)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(26, 13)
        Me.Label53.TabIndex = 33
        Me.Label53.Text = "To:"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(11, 46)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(38, 13)
        Me.Label54.TabIndex = 32
        Me.Label54.Text = "From:"
        '
        'grdRecovery
        '
        Me.grdRecovery.AllowUserToResizeRows = False
        Me.grdRecovery.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdRecovery.AutoGenerateColumns = False
        Me.grdRecovery.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.grdRecovery.BackgroundColor = System.Drawing.Color.White
        Me.grdRecovery.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdRecovery.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RecoveryCdeDataGridViewTextBoxColumn, Me.CollarCdeDataGridViewTextBoxColumn4, Me.BoreholeIDDataGridViewTextBoxColumn, Me.DFromDataGridViewTextBoxColumn3, Me.DToDataGridViewTextBoxColumn3, Me.UomCdeDataGridViewTextBoxColumn3, Me.UomDescDataGridViewTextBoxColumn4, Me.CoreLengthDataGridViewTextBoxColumn, Me.RQDDataGridViewTextBoxColumn, Me.RemarksDataGridViewTextBoxColumn2, Me.UserCdeDataGridViewTextBoxColumn2, Me.UserDtmDataGridViewTextBoxColumn2})
        Me.grdRecovery.DataSource = Me.SpGetRecoveryBindingSource
        Me.grdRecovery.Location = New System.Drawing.Point(3, 2)
    End Sub

End Class
