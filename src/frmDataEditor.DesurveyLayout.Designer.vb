Partial Class frmDataEditor
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDataEditor))
        '
        'barDesurveyCurrent
        '
        Me.barDesurveyCurrent.Size = New System.Drawing.Size(501, 23)
        Me.barDesurveyCurrent.Step = 1
        Me.barDesurveyCurrent.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.barDesurveyCurrent.TabIndex = 3
        '
        'lblDesurveyProgress
        '
        Me.lblDesurveyProgress.AutoSize = True
        Me.lblDesurveyProgress.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDesurveyProgress.Location = New System.Drawing.Point(5, 7)
        Me.lblDesurveyProgress.Name = "lblDesurveyProgress"
        Me.lblDesurveyProgress.Size = New System.Drawing.Size(97, 13)
        Me.lblDesurveyProgress.TabIndex = 2
        Me.lblDesurveyProgress.Text = "Current Process"
        '
        'grdDesurvey
        '
        Me.grdDesurvey.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdDesurvey.BackgroundColor = System.Drawing.Color.White
        Me.grdDesurvey.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.DarkOrange
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdDesurvey.DefaultCellStyle = DataGridViewCellStyle8
        Me.grdDesurvey.Location = New System.Drawing.Point(3, 4)
        Me.grdDesurvey.Name = "grdDesurvey"
        Me.grdDesurvey.ReadOnly = True
        Me.grdDesurvey.RowHeadersVisible = False
        Me.grdDesurvey.Size = New System.Drawing.Size(739, 597)
        Me.grdDesurvey.TabIndex = 0
        '
        'SpGetCollarsTableAdapter
        '
        Me.SpGetCollarsTableAdapter.ClearBeforeFill = True
        '
        'SpGetAssaysTableAdapter
        '
        Me.SpGetAssaysTableAdapter.ClearBeforeFill = True
        '
        'SpGetCoreInfoTableAdapter
        '
        Me.SpGetCoreInfoTableAdapter.ClearBeforeFill = True
        '
        'SpGetGeologyTableAdapter
        '
        Me.SpGetGeologyTableAdapter.ClearBeforeFill = True
        '
        'SpGetRecoveryTableAdapter
        '
        Me.SpGetRecoveryTableAdapter.ClearBeforeFill = True
        '
        'SpGetStratigraphyTableAdapter
        '
        Me.SpGetStratigraphyTableAdapter.ClearBeforeFill = True
        '
        'SpGetDesurveyTableAdapter
        '
        Me.SpGetDesurveyTableAdapter.ClearBeforeFill = True
        '
        'SpGetAssaysGradesTableAdapter
        '
        Me.SpGetAssaysGradesTableAdapter.ClearBeforeFill = True
        '
        'cmbGeologyStratType
        '
        Me.cmbGeologyStratType.BackColor = System.Drawing.Color.White
        Me.cmbGeologyStratType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGeologyStratType.FormattingEnabled = True
        Me.cmbGeologyStratType.Location = New System.Drawing.Point(13, 330)
        Me.cmbGeologyStratType.Name = "cmbGeologyStratType"
        Me.cmbGeologyStratType.Size = New System.Drawing.Size(110, 21)
        Me.cmbGeologyStratType.TabIndex = 75
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(13, 314)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(65, 13)
        Me.Label85.TabIndex = 76
        Me.Label85.Text = "Strata Type:"
        '
        'txtUnitNo
        '
        Me.txtUnitNo.BackColor = System.Drawing.Color.White
        Me.txtUnitNo.Location = New System.Drawing.Point(128, 331)
        Me.txtUnitNo.Name = "txtUnitNo"
        Me.txtUnitNo.Size = New System.Drawing.Size(110, 20)
        Me.txtUnitNo.TabIndex = 77
        '
        'lblUnitNo
        '
        Me.lblUnitNo.AutoSize = True
        Me.lblUnitNo.Location = New System.Drawing.Point(124, 314)
        Me.lblUnitNo.Name = "lblUnitNo"
        Me.lblUnitNo.Size = New System.Drawing.Size(66, 13)
        Me.lblUnitNo.TabIndex = 78
        Me.lblUnitNo.Text = "Unit Number"
        '
        'txtPlannedID
        '
        Me.txtPlannedID.BackColor = System.Drawing.Color.White
        Me.txtPlannedID.Location = New System.Drawing.Point(514, 476)
        Me.txtPlannedID.Name = "txtPlannedID"
        Me.txtPlannedID.Size = New System.Drawing.Size(102, 20)
        Me.txtPlannedID.TabIndex = 127
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(357, 476)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(63, 13)
        Me.Label97.TabIndex = 128
        Me.Label97.Text = "Planned ID:"
        '
        'txtRQD
        '
        Me.txtRQD.BackColor = System.Drawing.Color.White
        Me.txtRQD.Location = New System.Drawing.Point(435, 72)
        Me.txtRQD.Name = "txtRQD"
        Me.txtRQD.Size = New System.Drawing.Size(88, 20)
        Me.txtRQD.TabIndex = 50
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(432, 46)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(38, 13)
        Me.Label98.TabIndex = 49
        Me.Label98.Text = "RQD:"
        '
        'RecoveryCdeDataGridViewTextBoxColumn
        '
        Me.RecoveryCdeDataGridViewTextBoxColumn.DataPropertyName = "recoveryCde"
        Me.RecoveryCdeDataGridViewTextBoxColumn.HeaderText = "recoveryCde"
        Me.RecoveryCdeDataGridViewTextBoxColumn.Name = "RecoveryCdeDataGridViewTextBoxColumn"
        Me.RecoveryCdeDataGridViewTextBoxColumn.ReadOnly = True
        Me.RecoveryCdeDataGridViewTextBoxColumn.Visible = False
        '
        'CollarCdeDataGridViewTextBoxColumn4
        '
        Me.CollarCdeDataGridViewTextBoxColumn4.DataPropertyName = "collarCde"
        Me.CollarCdeDataGridViewTextBoxColumn4.HeaderText = "collarCde"
        Me.CollarCdeDataGridViewTextBoxColumn4.Name = "CollarCdeDataGridViewTextBoxColumn4"
        Me.CollarCdeDataGridViewTextBoxColumn4.ReadOnly = True
        Me.CollarCdeDataGridViewTextBoxColumn4.Visible = False
        '
        'BoreholeIDDataGridViewTextBoxColumn
        '
        Me.BoreholeIDDataGridViewTextBoxColumn.DataPropertyName = "boreholeID"
        Me.BoreholeIDDataGridViewTextBoxColumn.HeaderText = "Borehole ID"
        Me.BoreholeIDDataGridViewTextBoxColumn.Name = "BoreholeIDDataGridViewTextBoxColumn"
        Me.BoreholeIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DFromDataGridViewTextBoxColumn3
        '
        Me.DFromDataGridViewTextBoxColumn3.DataPropertyName = "dFrom"
        Me.DFromDataGridViewTextBoxColumn3.HeaderText = "From"
        Me.DFromDataGridViewTextBoxColumn3.Name = "DFromDataGridViewTextBoxColumn3"
        Me.DFromDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DToDataGridViewTextBoxColumn3
        '
        Me.DToDataGridViewTextBoxColumn3.DataPropertyName = "dTo"
        Me.DToDataGridViewTextBoxColumn3.HeaderText = "To"
        Me.DToDataGridViewTextBoxColumn3.Name = "DToDataGridViewTextBoxColumn3"
        Me.DToDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'UomCdeDataGridViewTextBoxColumn3
        '
        Me.UomCdeDataGridViewTextBoxColumn3.DataPropertyName = "uomCde"
        Me.UomCdeDataGridViewTextBoxColumn3.HeaderText = "uomCde"
        Me.UomCdeDataGridViewTextBoxColumn3.Name = "UomCdeDataGridViewTextBoxColumn3"
        Me.UomCdeDataGridViewTextBoxColumn3.ReadOnly = True
        Me.UomCdeDataGridViewTextBoxColumn3.Visible = False
        '
        'UomDescDataGridViewTextBoxColumn4
        '
        Me.UomDescDataGridViewTextBoxColumn4.DataPropertyName = "uomDesc"
        Me.UomDescDataGridViewTextBoxColumn4.HeaderText = "uomDesc"
        Me.UomDescDataGridViewTextBoxColumn4.Name = "UomDescDataGridViewTextBoxColumn4"
        Me.UomDescDataGridViewTextBoxColumn4.ReadOnly = True
        Me.UomDescDataGridViewTextBoxColumn4.Visible = False
        '
        'CoreLengthDataGridViewTextBoxColumn
        '
        Me.CoreLengthDataGridViewTextBoxColumn.DataPropertyName = "coreLength"
        Me.CoreLengthDataGridViewTextBoxColumn.HeaderText = "Recovery"
        Me.CoreLengthDataGridViewTextBoxColumn.Name = "CoreLengthDataGridViewTextBoxColumn"
        Me.CoreLengthDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RQDDataGridViewTextBoxColumn
        '
        Me.RQDDataGridViewTextBoxColumn.DataPropertyName = "RQD"
        Me.RQDDataGridViewTextBoxColumn.HeaderText = "RQD"
        Me.RQDDataGridViewTextBoxColumn.Name = "RQDDataGridViewTextBoxColumn"
        Me.RQDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RemarksDataGridViewTextBoxColumn2
        '
        Me.RemarksDataGridViewTextBoxColumn2.DataPropertyName = "remarks"
        Me.RemarksDataGridViewTextBoxColumn2.HeaderText = "remarks"
        Me.RemarksDataGridViewTextBoxColumn2.Name = "RemarksDataGridViewTextBoxColumn2"
        Me.RemarksDataGridViewTextBoxColumn2.ReadOnly = True
        Me.RemarksDataGridViewTextBoxColumn2.Visible = False
        '
        'UserCdeDataGridViewTextBoxColumn2
        '
        Me.UserCdeDataGridViewTextBoxColumn2.DataPropertyName = "userCde"
        Me.UserCdeDataGridViewTextBoxColumn2.HeaderText = "userCde"
        Me.UserCdeDataGridViewTextBoxColumn2.Name = "UserCdeDataGridViewTextBoxColumn2"
        Me.UserCdeDataGridViewTextBoxColumn2.ReadOnly = True
        Me.UserCdeDataGridViewTextBoxColumn2.Visible = False
        '
        'UserDtmDataGridViewTextBoxColumn2
        '
        Me.UserDtmDataGridViewTextBoxColumn2.DataPropertyName = "userDtm"
        Me.UserDtmDataGridViewTextBoxColumn2.HeaderText = "userDtm"
        Me.UserDtmDataGridViewTextBoxColumn2.Name = "UserDtmDataGridViewTextBoxColumn2"
        Me.UserDtmDataGridViewTextBoxColumn2.ReadOnly = True
        Me.UserDtmDataGridViewTextBoxColumn2.Visible = False
        '
        'frmDataEditor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.SplitContainer2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmDataEditor"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Data Editor"
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.pnlDataSetInUse.ResumeLayout(False)
        Me.pnlDataSetInUse.PerformLayout()
        Me.pnlDataSets.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        CType(Me.grdDataSets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpGetDesurveyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GarsavoSoftwareDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel20.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        CType(Me.grdCollars, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpGetCollarsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.tabData.ResumeLayout(False)
        Me.tabCollar.ResumeLayout(False)
        Me.pnlCollar.ResumeLayout(False)
        Me.pnlCollar.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.tabAssay.ResumeLayout(False)
        Me.pnlAssayGrade.ResumeLayout(False)
        Me.pnlAssayGrade.PerformLayout()
        CType(Me.grdAssaysGrades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpGetAssaysGradesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel17.ResumeLayout(False)
        Me.pnlAssay.ResumeLayout(False)
        Me.pnlAssay.PerformLayout()
        CType(Me.grdAssays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpGetAssaysBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabCoreInfo.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.pnlCoreInfo.ResumeLayout(False)
        Me.pnlCoreInfo.PerformLayout()
        CType(Me.grdCoreInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpGetCoreInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabGeology.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.pnlGeology.ResumeLayout(False)
        Me.pnlGeology.PerformLayout()
        CType(Me.grdGeology, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpGetGeologyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabRecovery.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.pnlRecovery.ResumeLayout(False)
        Me.pnlRecovery.PerformLayout()
        CType(Me.grdRecovery, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpGetRecoveryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabStratigraphy.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.pnlStrat.ResumeLayout(False)
        Me.pnlStrat.PerformLayout()
        CType(Me.grdStrat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpGetStratigraphyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabSurvey.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.pnlSurvey.ResumeLayout(False)
        Me.pnlSurvey.PerformLayout()
        CType(Me.grdSurvey, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpGetSurveyDownholeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabDesurvey.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.pnlDesurveyProcess.ResumeLayout(False)
        Me.pnlDesurveyProcess.PerformLayout()
        CType(Me.grdDesurvey, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
