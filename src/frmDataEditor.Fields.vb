' Holds the shared state of the data editor form: for each data kind (collars, assays, grades,
' core info, geology, recovery, stratigraphy and downhole survey) a flag that starts True, a table
' adapter and an empty typed data table, plus filter strings and export settings. It also builds
' the form's controls on construction and releases the designer components on disposal. Field
' initializers run before the constructor body, so every adapter and table exists before
' InitializeComponent runs.
Imports System.Data.OleDb
Imports LanveDex.BoreHoleClass.Processing
Imports System.Data.SqlClient
Imports CrystalDecisions.Shared
Imports System.Math

Imports LanveDex.TraySize
Imports LanveDex.Utils

Partial Public Class frmDataEditor
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    'New Data variables

    '---------------
    Public gbCollarNew As Boolean = True
    ''' <summary>
    ''' The adapter and the table next to it share one stored-procedure type, so this adapter's Fill
    ''' can load this table directly.
    ''' </summary>
    Public gtaCollars As New Global.LanveDex.GarsavoSoftwareDataSetTableAdapters.spGetCollars_RangeTableAdapter
    Public gdtCollars As New LanveDex.GarsavoSoftwareDataSet.spGetCollars_RangeDataTable
    'New Data variables

    '---------------
    Public gbAssayNew As Boolean = True
    Public gtaGetAssays As New Global.LanveDex.GarsavoSoftwareDataSetTableAdapters.spGetAssaysTableAdapter
    Public gdtGetAssays As New LanveDex.GarsavoSoftwareDataSet.spGetAssaysDataTable

    '---------------
    Public gbAssaysGradesNew As Boolean = True
    Public gtaGetAssaysGrades As New Global.LanveDex.GarsavoSoftwareDataSetTableAdapters.spGetAssaysGradesTableAdapter
    Public gdtGetAssaysGrades As New LanveDex.GarsavoSoftwareDataSet.spGetAssaysGradesDataTable

    '---------------
    Public gbCoreInfoNew As Boolean = True
    Public gtaGetCoreInfo As New Global.LanveDex.GarsavoSoftwareDataSetTableAdapters.spGetCoreInfoTableAdapter
    Public gdtGetCoreInfo As New LanveDex.GarsavoSoftwareDataSet.spGetCoreInfoDataTable

    '---------------
    Public gbGeologyNew As Boolean = True
    Public gtaGetGeology As New Global.LanveDex.GarsavoSoftwareDataSetTableAdapters.spGetGeologyTableAdapter
    Public gdtGetGeology As New LanveDex.GarsavoSoftwareDataSet.spGetGeologyDataTable

    '---------------
    Public gbRecoveryNew As Boolean = True
    Public gtaGetRecovery As New Global.LanveDex.GarsavoSoftwareDataSetTableAdapters.spGetRecoveryTableAdapter
    Public gdtGetRecovery As New LanveDex.GarsavoSoftwareDataSet.spGetRecoveryDataTable

    '---------------
    Public gbStratNew As Boolean = True
    Public gtaGetStrat As New Global.LanveDex.GarsavoSoftwareDataSetTableAdapters.spGetStratigraphyTableAdapter
    Public gdtGetStrat As New LanveDex.GarsavoSoftwareDataSet.spGetStratigraphyDataTable

    '---------------
    Public gbSurveyNew As Boolean = True
    Public gtaGetSurvey As New Global.LanveDex.GarsavoSoftwareDataSetTableAdapters.spGetSurveyDownholeTableAdapter
    Public gdtGetSurvey As New LanveDex.GarsavoSoftwareDataSet.spGetSurveyDownholeDataTable


    '---------------
    Public gsWhere As String = ""
    Public gsWhereAlias As String = ""
    'new data variables
    Public gsWhereDataSetFilter As String = ""
    '----------------

    ''' <summary>
    ''' Export data variables
    ''' </summary>
    Public gbDataExportCancelled As Boolean = False
    Public gbDataExportAllCollars As Boolean = False
    Public giDataExportFormat As Integer = 0

    ''' <summary>
    ''' InitializeComponent creates and lays out the designer controls, so it must run before any
    ''' code touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components is only set when the designer added non-visual components, so it can be
            ' Nothing here.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Being in Finally, the base form still releases its handle and controls even if
            ' components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
