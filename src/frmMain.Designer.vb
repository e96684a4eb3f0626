<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Me.mnuMain = New System.Windows.Forms.MenuStrip
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuData = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDataEditor = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuImportDataFromLabs = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSetup = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSetupLithology = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSetupMinerals = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSetupPanels = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSetupPersonTypes = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSetupPersons = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSetupProjects = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSetupProjectsPhases = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSetupReefs = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSetupRodTypes = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSetupStratigraphyTypes = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSetupUnitsOfMeasures = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSetupUnitsOfMeasuresTypes = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSetupUserDefinedFields = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSetupUserDefinedGeologyFields = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSetupValidations = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSetupWorkingPlaces = New System.Windows.Forms.ToolStripMenuItem
        Me.stsMain = New System.Windows.Forms.StatusStrip
        Me.stsUsername = New System.Windows.Forms.ToolStripStatusLabel
        Me.stsServer = New System.Windows.Forms.ToolStripStatusLabel
        Me.mnuMain.SuspendLayout()
        Me.stsMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'mnuMain
        '
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuData, Me.mnuSetup})
        Me.mnuMain.Location = New System.Drawing.Point(0, 0)
        Me.mnuMain.Name = "mnuMain"
        Me.mnuMain.Size = New System.Drawing.Size(1024, 24)
        Me.mnuMain.TabIndex = 0
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuExit})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Text = "&File"
        '
        'mnuExit
        '
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.Text = "E&xit"
        '
        'mnuData
        '
        Me.mnuData.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuDataEditor, Me.mnuImportDataFromLabs})
        Me.mnuData.Name = "mnuData"
        Me.mnuData.Text = "&Data"
        '
        'mnuDataEditor
        '
        Me.mnuDataEditor.Name = "mnuDataEditor"
        Me.mnuDataEditor.Text = "Data &Editor"
        '
        'mnuImportDataFromLabs
        '
        Me.mnuImportDataFromLabs.Name = "mnuImportDataFromLabs"
        Me.mnuImportDataFromLabs.Text = "&Import Data from Labs"
        '
        'mnuSetup
        '
        Me.mnuSetup.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSetupLithology, Me.mnuSetupMinerals, Me.mnuSetupPanels, Me.mnuSetupPersonTypes, Me.mnuSetupPersons, Me.mnuSetupProjects, Me.mnuSetupProjectsPhases, Me.mnuSetupReefs, Me.mnuSetupRodTypes, Me.mnuSetupStratigraphyTypes, Me.mnuSetupUnitsOfMeasures, Me.mnuSetupUnitsOfMeasuresTypes, Me.mnuSetupUserDefinedFields, Me.mnuSetupUserDefinedGeologyFields, Me.mnuSetupValidations, Me.mnuSetupWorkingPlaces})
        Me.mnuSetup.Name = "mnuSetup"
        Me.mnuSetup.Text = "&Setup"
        '
        'mnuSetupLithology
        '
        Me.mnuSetupLithology.Name = "mnuSetupLithology"
        Me.mnuSetupLithology.Text = "&Lithology"
        '
        'mnuSetupMinerals
        '
        Me.mnuSetupMinerals.Name = "mnuSetupMinerals"
        Me.mnuSetupMinerals.Text = "&Minerals"
        '
        'mnuSetupPanels
        '
        Me.mnuSetupPanels.Name = "mnuSetupPanels"
        Me.mnuSetupPanels.Text = "&Panels"
        '
        'mnuSetupPersonTypes
        '
        Me.mnuSetupPersonTypes.Name = "mnuSetupPersonTypes"
        Me.mnuSetupPersonTypes.Text = "Person &Types"
        '
        'mnuSetupPersons
        '
        Me.mnuSetupPersons.Name = "mnuSetupPersons"
        Me.mnuSetupPersons.Text = "P&ersons"
        '
        'mnuSetupProjects
        '
        Me.mnuSetupProjects.Name = "mnuSetupProjects"
        Me.mnuSetupProjects.Text = "P&rojects"
        '
        'mnuSetupProjectsPhases
        '
        Me.mnuSetupProjectsPhases.Name = "mnuSetupProjectsPhases"
        Me.mnuSetupProjectsPhases.Text = "Project P&hases"
        '
        'mnuSetupReefs
        '
        Me.mnuSetupReefs.Name = "mnuSetupReefs"
        Me.mnuSetupReefs.Text = "Reef&s"
        '
        'mnuSetupRodTypes
        '
        Me.mnuSetupRodTypes.Name = "mnuSetupRodTypes"
        Me.mnuSetupRodTypes.Text = "R&od Types"
        '
        'mnuSetupStratigraphyTypes
        '
        Me.mnuSetupStratigraphyTypes.Name = "mnuSetupStratigraphyTypes"
        Me.mnuSetupStratigraphyTypes.Text = "Str&atigraphy Types"
        '
        'mnuSetupUnitsOfMeasures
        '
        Me.mnuSetupUnitsOfMeasures.Name = "mnuSetupUnitsOfMeasures"
        Me.mnuSetupUnitsOfMeasures.Text = "&Units of Measure"
        '
        'mnuSetupUnitsOfMeasuresTypes
        '
        Me.mnuSetupUnitsOfMeasuresTypes.Name = "mnuSetupUnitsOfMeasuresTypes"
        Me.mnuSetupUnitsOfMeasuresTypes.Text = "Unit of Measure T&ypes"
        '
        'mnuSetupUserDefinedFields
        '
        Me.mnuSetupUserDefinedFields.Name = "mnuSetupUserDefinedFields"
        Me.mnuSetupUserDefinedFields.Text = "User &Defined Fields"
        '
        'mnuSetupUserDefinedGeologyFields
        '
        Me.mnuSetupUserDefinedGeologyFields.Name = "mnuSetupUserDefinedGeologyFields"
        Me.mnuSetupUserDefinedGeologyFields.Text = "User Defined &Geology Fields"
        '
        'mnuSetupValidations
        '
        Me.mnuSetupValidations.Name = "mnuSetupValidations"
        Me.mnuSetupValidations.Text = "&Validations"
        '
        'mnuSetupWorkingPlaces
        '
        Me.mnuSetupWorkingPlaces.Name = "mnuSetupWorkingPlaces"
        Me.mnuSetupWorkingPlaces.Text = "&Working Places"
        '
        'stsMain
        '
        Me.stsMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.stsUsername, Me.stsServer})
        Me.stsMain.Location = New System.Drawing.Point(0, 706)
        Me.stsMain.Name = "stsMain"
        Me.stsMain.Size = New System.Drawing.Size(1024, 22)
        Me.stsMain.TabIndex = 1
        '
        'stsUsername
        '
        Me.stsUsername.Name = "stsUsername"
        Me.stsUsername.Size = New System.Drawing.Size(0, 17)
        '
        'stsServer
        '
        Me.stsServer.Name = "stsServer"
        Me.stsServer.Size = New System.Drawing.Size(0, 17)
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 728)
        Me.Controls.Add(Me.stsMain)
        Me.Controls.Add(Me.mnuMain)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.mnuMain
        Me.Name = "frmMain"
        Me.Text = "LanveDex"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        Me.stsMain.ResumeLayout(False)
        Me.stsMain.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents mnuMain As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuData As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDataEditor As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuImportDataFromLabs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSetup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSetupLithology As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSetupMinerals As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSetupPanels As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSetupPersonTypes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSetupPersons As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSetupProjects As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSetupProjectsPhases As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSetupReefs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSetupRodTypes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSetupStratigraphyTypes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSetupUnitsOfMeasures As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSetupUnitsOfMeasuresTypes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSetupUserDefinedFields As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSetupUserDefinedGeologyFields As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSetupValidations As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSetupWorkingPlaces As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents stsMain As System.Windows.Forms.StatusStrip
    Friend WithEvents stsUsername As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents stsServer As System.Windows.Forms.ToolStripStatusLabel
End Class
