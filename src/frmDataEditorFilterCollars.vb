''' <summary>
''' Shows every collar in a grid when the form appears, then lets the user pick one, open the shared
''' filter dialog, or export the grid. Results go back through public fields on frmDataEditor. The
''' select and export paths end by closing this form, and closing always disposes it.
''' </summary>
Public Class frmDataEditorFilterCollars
    Private Sub frmDataEditorFilterCollars_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        'update the datasource and show all collars with by default empty filters
        Dim myDataTable As New GarsavoSoftwareDataSet.spGetCollarsDataTable
        Dim myTableAdapter As New GarsavoSoftwareDataSetTableAdapters.spGetCollarsTableAdapter

        ' Passing Nothing for all four procedure parameters fills the table with no filter values
        ' set.
        myTableAdapter.Fill(myDataTable, Nothing, Nothing, Nothing, Nothing)

        Me.grdCollarsAdvanced.DataSource = myDataTable
        Me.grdCollarsAdvanced.Refresh()

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

    Private Sub frmDataEditorFilterCollars_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        ' Only a selected row writes guCollarCde, so otherwise the earlier value stays. Column 0
        ' is read as the collar code, so the grid's first column must hold that Guid.
        If frmDataEditor.UserHasSelectedAGridRow(Me.grdCollarsAdvanced) Then
            'copy the selected collar's collarCde Guid to frmDataEditor.guCollarCde
            frmDataEditor.guCollarCde = Me.grdCollarsAdvanced.Item(0, Me.grdCollarsAdvanced.CurrentRow.Index).Value
        End If
        Me.Close()
    End Sub

    Private Sub btnFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFilter.Click

        ' A visible data sets panel is taken to mean no data set is in use. After the modal filter
        ' dialog closes, the filter is applied to frmDataEditor's collars table and grid, not to
        ' this form's grid.
        If frmDataEditor.pnlDataSets.Visible = False Then
            frmDataEditorFilter.gsTableName = "Collars"
            frmDataEditorFilter.guDesurveyCde = frmDataEditor.guDesurveyCde
            frmDataEditorFilter.ShowDialog()
            frmDataEditor.ApplyFilter("Collars", frmDataEditor.gdtCollars, frmDataEditor.grdCollars)
        Else
            MessageBox.Show("No data set is in use.  Please create or select a data set to use before filtering.", _
                            Me.Text)
        End If

    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        Dim tableName As String

        'show export options form, with all collars in the list already set as current
        frmDataExportOptions.cmbFormat.SelectedIndex = 0
        ' Both collar choices are locked so the export covers this whole grid. They are re-enabled
        ' after the modal dialog returns, because the same default form instance is reused.
        frmDataExportOptions.rbtAllCollars.Enabled = False
        frmDataExportOptions.rbtAllCollars.Checked = True
        frmDataExportOptions.rbtCurrentCollar.Enabled = False

        frmDataExportOptions.ShowDialog()

        'reset export options form
        frmDataExportOptions.rbtAllCollars.Enabled = True
        frmDataExportOptions.rbtCurrentCollar.Enabled = True

        ' The cancel flag and export format are read from frmDataEditor once the options dialog
        ' has closed.
        If Not frmDataEditor.gbDataExportCancelled Then
            'show export form
            frmDataExport.MdiParent = frmMain
            frmDataExport.WindowState = Me.WindowState
            frmDataExport.Show()

            tableName = "Collars"

            frmDataExport.DataToExport(Me.grdCollarsAdvanced, tableName, frmDataEditor.giDataExportFormat)

        End If

        Me.Close()
    End Sub

End Class
