''' <summary>
''' Asks which collars to export and in which file format; the answer is left in
''' frmDataEditor.gbDataExportCancelled, gbDataExportAllCollars and giDataExportFormat.
''' </summary>
Public Class frmDataExportOptions

    ''' <summary>
    ''' Set by OK just before closing; any other way of closing counts as a cancel.
    ''' </summary>
    Private gbOk As Boolean = False

    Private Sub frmDataExportOptions_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Callers usually pick the format before showing the form; the assay export does not.
        If cmbFormat.SelectedIndex < 0 Then cmbFormat.SelectedIndex = 0
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        gbOk = True
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub frmDataExportOptions_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        frmDataEditor.gbDataExportCancelled = Not gbOk
        frmDataEditor.gbDataExportAllCollars = rbtAllCollars.Checked
        ' Index 0 (comma separated) whenever nothing is selected.
        frmDataEditor.giDataExportFormat = Math.Max(cmbFormat.SelectedIndex, 0)
        ' The default instance is shown again by the next export.
        gbOk = False
    End Sub

End Class
