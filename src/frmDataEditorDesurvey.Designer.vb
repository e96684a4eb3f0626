<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDataEditorDesurvey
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
        Me.grdAssay = New System.Windows.Forms.DataGridView()
        Me.grdGeology = New System.Windows.Forms.DataGridView()
        Me.grdAssayGeology = New System.Windows.Forms.DataGridView()
        Me.grdCoreInfo = New System.Windows.Forms.DataGridView()
        Me.grdAssayGeologyCoreInfo = New System.Windows.Forms.DataGridView()
        Me.grdRecovery = New System.Windows.Forms.DataGridView()
        Me.grdAssayGeologyCoreInfoRecovery = New System.Windows.Forms.DataGridView()
        Me.grdStratigraphy = New System.Windows.Forms.DataGridView()
        Me.grdAssayGeologyCoreInfoRecoveryStratigraphy = New System.Windows.Forms.DataGridView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.grdSurvey = New System.Windows.Forms.DataGridView()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.grdAssayGeologyCoreInfoRecoveryStratigraphySurvey = New System.Windows.Forms.DataGridView()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.grdCollar = New System.Windows.Forms.DataGridView()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.grdMerged = New System.Windows.Forms.DataGridView()
        Me.Label13 = New System.Windows.Forms.Label()
        CType(Me.grdAssay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdGeology, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdAssayGeology, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdCoreInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdAssayGeologyCoreInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdRecovery, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdAssayGeologyCoreInfoRecovery, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdStratigraphy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdAssayGeologyCoreInfoRecoveryStratigraphy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdSurvey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdAssayGeologyCoreInfoRecoveryStratigraphySurvey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdCollar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdMerged, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grdAssay
        '
        Me.grdAssay.BackgroundColor = System.Drawing.Color.White
        Me.grdAssay.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdAssay.Location = New System.Drawing.Point(8, 20)
        Me.grdAssay.Name = "grdAssay"
        Me.grdAssay.Size = New System.Drawing.Size(987, 114)
        Me.grdAssay.TabIndex = 0
        '
        'grdGeology
        '
        Me.grdGeology.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdGeology.BackgroundColor = System.Drawing.Color.White
        Me.grdGeology.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdGeology.Location = New System.Drawing.Point(1005, 20)
        Me.grdGeology.Name = "grdGeology"
        Me.grdGeology.Size = New System.Drawing.Size(575, 114)
        Me.grdGeology.TabIndex = 1
        '
        'grdAssayGeology
        '
        Me.grdAssayGeology.BackgroundColor = System.Drawing.Color.White
        Me.grdAssayGeology.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdAssayGeology.Location = New System.Drawing.Point(8, 154)
        Me.grdAssayGeology.Name = "grdAssayGeology"
        Me.grdAssayGeology.Size = New System.Drawing.Size(987, 115)
        Me.grdAssayGeology.TabIndex = 2
        '
        'grdCoreInfo
        '
        Me.grdCoreInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdCoreInfo.BackgroundColor = System.Drawing.Color.White
        Me.grdCoreInfo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdCoreInfo.Location = New System.Drawing.Point(1005, 154)
        Me.grdCoreInfo.Name = "grdCoreInfo"
        Me.grdCoreInfo.Size = New System.Drawing.Size(575, 115)
        Me.grdCoreInfo.TabIndex = 3
        '
        'grdAssayGeologyCoreInfo
        '
        Me.grdAssayGeologyCoreInfo.BackgroundColor = System.Drawing.Color.White
        Me.grdAssayGeologyCoreInfo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdAssayGeologyCoreInfo.Location = New System.Drawing.Point(8, 290)
        Me.grdAssayGeologyCoreInfo.Name = "grdAssayGeologyCoreInfo"
        Me.grdAssayGeologyCoreInfo.Size = New System.Drawing.Size(987, 117)
        Me.grdAssayGeologyCoreInfo.TabIndex = 4
        '
        'grdRecovery
        '
        Me.grdRecovery.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdRecovery.BackgroundColor = System.Drawing.Color.White
        Me.grdRecovery.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdRecovery.Location = New System.Drawing.Point(1005, 290)
        Me.grdRecovery.Name = "grdRecovery"
        Me.grdRecovery.Size = New System.Drawing.Size(575, 117)
        Me.grdRecovery.TabIndex = 5
        '
        'grdAssayGeologyCoreInfoRecovery
        '
        Me.grdAssayGeologyCoreInfoRecovery.BackgroundColor = System.Drawing.Color.White
        Me.grdAssayGeologyCoreInfoRecovery.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdAssayGeologyCoreInfoRecovery.Location = New System.Drawing.Point(8, 429)
        Me.grdAssayGeologyCoreInfoRecovery.Name = "grdAssayGeologyCoreInfoRecovery"
        Me.grdAssayGeologyCoreInfoRecovery.Size = New System.Drawing.Size(987, 117)
        Me.grdAssayGeologyCoreInfoRecovery.TabIndex = 6
        '
        'grdStratigraphy
        '
        Me.grdStratigraphy.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdStratigraphy.BackgroundColor = System.Drawing.Color.White
        Me.grdStratigraphy.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdStratigraphy.Location = New System.Drawing.Point(1005, 429)
        Me.grdStratigraphy.Name = "grdStratigraphy"
        Me.grdStratigraphy.Size = New System.Drawing.Size(575, 117)
        Me.grdStratigraphy.TabIndex = 7
        '
        'grdAssayGeologyCoreInfoRecoveryStratigraphy
        '
        Me.grdAssayGeologyCoreInfoRecoveryStratigraphy.BackgroundColor = System.Drawing.Color.White
        Me.grdAssayGeologyCoreInfoRecoveryStratigraphy.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdAssayGeologyCoreInfoRecoveryStratigraphy.Location = New System.Drawing.Point(8, 569)
        Me.grdAssayGeologyCoreInfoRecoveryStratigraphy.Name = "grdAssayGeologyCoreInfoRecoveryStratigraphy"
        Me.grdAssayGeologyCoreInfoRecoveryStratigraphy.Size = New System.Drawing.Size(987, 117)
        Me.grdAssayGeologyCoreInfoRecoveryStratigraphy.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 13)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "1. Assay"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(1002, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "2. Geology"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(5, 138)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(98, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "3. Assay + Geology"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(1002, 138)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(62, 13)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "4. Core Info"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(5, 274)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(153, 13)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "5. Assay + Geology + Core Info"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(1002, 274)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(65, 13)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "6. Recovery"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(5, 413)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(211, 13)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "7. Assay + Geology + Core Info + Recovery"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(1002, 413)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(75, 13)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "8. Stratigraphy"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(5, 550)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(274, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "9. Assay + Geology + Core Info + Recover + Stratigraphy"
        '
        'grdSurvey
        '
        Me.grdSurvey.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdSurvey.BackgroundColor = System.Drawing.Color.White
        Me.grdSurvey.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdSurvey.Location = New System.Drawing.Point(1005, 569)
        Me.grdSurvey.Name = "grdSurvey"
        Me.grdSurvey.Size = New System.Drawing.Size(575, 117)
        Me.grdSurvey.TabIndex = 18
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(1002, 550)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(58, 13)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "10. Survey"
        '
        'grdAssayGeologyCoreInfoRecoveryStratigraphySurvey
        '
        Me.grdAssayGeologyCoreInfoRecoveryStratigraphySurvey.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdAssayGeologyCoreInfoRecoveryStratigraphySurvey.BackgroundColor = System.Drawing.Color.White
        Me.grdAssayGeologyCoreInfoRecoveryStratigraphySurvey.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdAssayGeologyCoreInfoRecoveryStratigraphySurvey.Location = New System.Drawing.Point(8, 705)
        Me.grdAssayGeologyCoreInfoRecoveryStratigraphySurvey.Name = "grdAssayGeologyCoreInfoRecoveryStratigraphySurvey"
        Me.grdAssayGeologyCoreInfoRecoveryStratigraphySurvey.Size = New System.Drawing.Size(987, 117)
        Me.grdAssayGeologyCoreInfoRecoveryStratigraphySurvey.TabIndex = 20
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(5, 689)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(327, 13)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "11. Assay + Geology + Core Info + Recovery+ Stratigraphy + Survey"
        '
        'grdCollar
        '
        Me.grdCollar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdCollar.BackgroundColor = System.Drawing.Color.White
        Me.grdCollar.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdCollar.Location = New System.Drawing.Point(1005, 705)
        Me.grdCollar.Name = "grdCollar"
        Me.grdCollar.Size = New System.Drawing.Size(575, 117)
        Me.grdCollar.TabIndex = 22
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(1002, 689)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(51, 13)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "12. Collar"
        '
        'grdMerged
        '
        Me.grdMerged.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdMerged.BackgroundColor = System.Drawing.Color.White
        Me.grdMerged.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdMerged.Location = New System.Drawing.Point(8, 842)
        Me.grdMerged.Name = "grdMerged"
        Me.grdMerged.Size = New System.Drawing.Size(1572, 117)
        Me.grdMerged.TabIndex = 24
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(5, 825)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(142, 13)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "13. Merged and Desurveyed"
        '
        'frmDataEditorDesurvey
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1592, 966)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.grdMerged)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.grdCollar)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.grdAssayGeologyCoreInfoRecoveryStratigraphySurvey)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.grdSurvey)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.grdAssayGeologyCoreInfoRecoveryStratigraphy)
        Me.Controls.Add(Me.grdStratigraphy)
        Me.Controls.Add(Me.grdAssayGeologyCoreInfoRecovery)
        Me.Controls.Add(Me.grdRecovery)
        Me.Controls.Add(Me.grdAssayGeologyCoreInfo)
        Me.Controls.Add(Me.grdCoreInfo)
        Me.Controls.Add(Me.grdAssayGeology)
        Me.Controls.Add(Me.grdGeology)
        Me.Controls.Add(Me.grdAssay)
        Me.MinimizeBox = False
        Me.Name = "frmDataEditorDesurvey"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Data Merge and Desurvey Process"
        CType(Me.grdAssay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdGeology, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdAssayGeology, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdCoreInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdAssayGeologyCoreInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdRecovery, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdAssayGeologyCoreInfoRecovery, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdStratigraphy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdAssayGeologyCoreInfoRecoveryStratigraphy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdSurvey, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdAssayGeologyCoreInfoRecoveryStratigraphySurvey, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdCollar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdMerged, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grdAssay As System.Windows.Forms.DataGridView
    Friend WithEvents grdGeology As System.Windows.Forms.DataGridView
    Friend WithEvents grdAssayGeology As System.Windows.Forms.DataGridView
    Friend WithEvents grdCoreInfo As System.Windows.Forms.DataGridView
    Friend WithEvents grdAssayGeologyCoreInfo As System.Windows.Forms.DataGridView
    Friend WithEvents grdRecovery As System.Windows.Forms.DataGridView
    Friend WithEvents grdAssayGeologyCoreInfoRecovery As System.Windows.Forms.DataGridView
    Friend WithEvents grdStratigraphy As System.Windows.Forms.DataGridView
    Friend WithEvents grdAssayGeologyCoreInfoRecoveryStratigraphy As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents grdSurvey As System.Windows.Forms.DataGridView
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents grdAssayGeologyCoreInfoRecoveryStratigraphySurvey As System.Windows.Forms.DataGridView
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents grdCollar As System.Windows.Forms.DataGridView
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents grdMerged As System.Windows.Forms.DataGridView
    Friend WithEvents Label13 As System.Windows.Forms.Label
End Class
