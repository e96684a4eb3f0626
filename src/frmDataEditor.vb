Imports CrystalDecisions
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmDataEditor
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents txtRQD As System.Windows.Forms.TextBox
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents RecoveryCdeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CollarCdeDataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BoreholeIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DFromDataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DToDataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UomCdeDataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UomDescDataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CoreLengthDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RQDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RemarksDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserCdeDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserDtmDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn

#Region "Variables"
    ' Global vars
    Public guDataSetCde As Guid             ' Current DataSet code

    ' Collar tab
    ''' <summary>
    ''' These region fields are Public, so any code holding this form can read or overwrite them.
    ''' They keep their values between button clicks until reassigned, so a stale flag or code from
    ''' the previous row stays in effect.
    ''' </summary>
    Public guCollarCde As Guid              ' Current collar code
    ''' <summary>
    ''' Both are Integer and start at 0. Nothing in the declaration keeps the start at or below the
    ''' end, so code that uses them as a range must check that itself.
    ''' </summary>
    Public giCollarRowStart, giCollarRowEnd As Integer      ' Current row and total row index on grid

    ' Assays tab
    ''' <summary>
    ''' Guid is a value type and cannot hold a null reference. A null check therefore cannot show
    ''' whether a row has been chosen; gbAssayNew and the other flags carry that state instead.
    ''' </summary>
    Public guAssayCde As Guid

    ' Assay grade tab
    Public guAssaysGradesCde As Guid

    ' Core Info tab
    Public guCoreInfoCde As Guid

    ' Geology tab

    Public guGeologyCde As Guid

    ' Recovery tab
    Public guRecoveryCde As Guid

    ' Stratigraphy tab
    Public guStratCde As Guid

    ' Survey tab
    Public guSurveyCde As Guid

    ' Desurvey tab
    Public guDesurveyCde As Guid

    ' Filter/View/Sort

    ' Data exports


#End Region

End Class
