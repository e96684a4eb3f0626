' Handles the data editor's buttons and keys for survey export, the desurvey tab, collar paging,
' and per-table filtering and view-and-sort. Most actions check pnlDataSets first, and a visible
' panel means no data set is in use yet. Collar paging moves giCollarRowStart and giCollarRowEnd,
' reloads the collars grid, then reapplies the collars filter. The KeyUp handlers pass arrow-key
' moves to the matching CellClick handler with Nothing arguments, so those handlers must not use
' sender or e. Exports go through the shared frmDataExport, shown as an MDI child of frmMain.
Partial Public Class frmDataEditor
    Inherits System.Windows.Forms.Form

#Region " Data Export "
    Private Sub btnExportSurvey_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSurveyExport.Click
        ' The options dialog is a reused form instance, so the format is reset to the first entry
        ' each time before it is shown.
        frmDataExportOptions.cmbFormat.SelectedIndex = 0
        frmDataExportOptions.ShowDialog()
        ' The cancel and all-collars flags are read only after ShowDialog returns, so they reflect
        ' the choices just made in the options dialog.
        If Not gbDataExportCancelled Then
            If gbDataExportAllCollars Then
                ' In all-collars mode the survey rows are loaded with gsWhere, which is read after
                ' GetCollarCdes("C") has run.
                Call GetCollarCdes("C")
                Call MergeAndDesurveyData_LoadSurveyData(gsWhere, frmDataEditorDesurvey.grdSurvey)
            Else
                ' A Guid's text holds only hex digits and hyphens, so quoting it directly gives a
                ' valid clause such as collarCde = '<guid>'.
                Call MergeAndDesurveyData_LoadSurveyData(" collarCde = '" & guCollarCde.ToString & "'", frmDataEditorDesurvey.grdSurvey)
            End If
            ' The export form takes this form's window state, and it gets the survey grid only
            ' after it is shown.
            frmDataExport.MdiParent = frmMain
            frmDataExport.WindowState = Me.WindowState
            frmDataExport.Show()
            frmDataExport.DataToExport(frmDataEditorDesurvey.grdSurvey, "Survey", giDataExportFormat)
        End If
    End Sub

#End Region

    Private Sub btnDesurvey_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDesurvey.Click
        ' pnlDataSets is hidden only while a data set is in use, so desurveying is refused until
        ' one is chosen.
        If pnlDataSets.Visible = False Then
            tabData.SelectedTab = tabDesurvey
            Call PopulateForm_DesurveyGrid()
        Else
            MessageBox.Show("Please create or select a data set to use before attempting to desurvey data.", Me.Text)
        End If
    End Sub

#Region " Datagrid version of Up Down Arrow Key no longer require mouseclick "
    Private Sub grdCollars_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grdCollars.KeyUp
        ' Arrow keys change the current row without a click, so releasing a key replays the click
        ' handler to keep the dependent views in step.
        Call grdCollars_CellClick(Nothing, Nothing)
    End Sub
    Private Sub grdAssays_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grdAssays.KeyUp
        Call grdAssays_CellClick(Nothing, Nothing)
    End Sub
    Private Sub grdAssaysGrades_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grdAssaysGrades.KeyUp
        Call grdAssaysGrades_CellClick(Nothing, Nothing)
    End Sub
    Private Sub grdCoreInfo_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grdCoreInfo.KeyUp
        Call grdCoreInfo_CellClick(Nothing, Nothing)
    End Sub
    Private Sub grdRecovery_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grdRecovery.KeyUp
        Call grdRecovery_CellClick(Nothing, Nothing)
    End Sub
    Private Sub grdStrat_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grdStrat.KeyUp
        Call grdStrat_CellClick(Nothing, Nothing)
    End Sub
    Private Sub grdSurvey_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grdSurvey.KeyUp
        Call grdSurvey_CellClick(Nothing, Nothing)
    End Sub
#End Region

    Private Sub btnDesurveyExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDesurveyExport.Click
        ' Desurvey export skips the options dialog and always uses format 0, and it hands over the
        ' grid before the form is shown.
        frmDataExport.DataToExport(grdDesurvey, "Desurvey", 0)
        frmDataExport.MdiParent = frmMain
        frmDataExport.WindowState = Me.WindowState
        frmDataExport.Show()
    End Sub

    Private Sub btnDesurveyUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDesurveyUpdate.Click
        ' Only a Yes answer reruns the full merge and desurvey.
        If MessageBox.Show("Are you sure you want to run the merge and desurvey process again?", Me.Text, MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            Call MergeAndDesurveyData()
        End If
    End Sub

    Private Sub btnDesurveySave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDesurveySave.Click
        Call SaveDesurvey()
    End Sub

    Private Sub btnCollarNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCollarNext.Click
        ' Val reads the leading number of the range box, and non-numeric text gives 0, which
        ' leaves the page where it is. For example, start 0 and range 50 become start 50 and end
        ' 100.
        giCollarRowStart = giCollarRowStart + Val(txtCollarRange.Text)
        giCollarRowEnd = giCollarRowStart + Val(txtCollarRange.Text)
        Call PopulateForm_CollarsGrid()
        Call ApplyFilter("Collars", gdtCollars, grdCollars)
    End Sub

    Private Sub btnCollarBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCollarBack.Click
        ' Going back moves the start down by one range. For example, start 50 and range 50 give
        ' start 0 and end 50.
        giCollarRowStart = giCollarRowStart - Val(txtCollarRange.Text)
        giCollarRowEnd = giCollarRowStart + Val(txtCollarRange.Text)
        Call PopulateForm_CollarsGrid()
        Call ApplyFilter("Collars", gdtCollars, grdCollars)
    End Sub

    Private Sub txtCollarRange_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCollarRange.KeyUp
        ' Enter keeps the current start and only resizes the page. For example, start 100 with a
        ' new range 25 gives end 125.
        If e.KeyCode = Keys.Enter Then
            Call PopulateForm_CollarsGrid()
            giCollarRowEnd = giCollarRowStart + Val(txtCollarRange.Text)
            Call PopulateForm_CollarsGrid()
            ' Unlike Next and Back, Enter reapplies the filter only when a data set is in use.
            If pnlDataSets.Visible = False Then
                Call ApplyFilter("Collars", gdtCollars, grdCollars)
            End If
        End If
    End Sub

    Private Sub btnCoreFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCoreFilter.Click
        ' Each filter button builds its filter with the table's SetFilter routine before
        ' ApplyFilter uses it on that table's data and grid.
        If pnlDataSets.Visible = False Then
            Call SetFilter_CoreInfo()
            Call ApplyFilter("CoreInfo", gdtGetCoreInfo, grdCoreInfo)
        Else
            MessageBox.Show("No data set is in use.  Please create or select a data set to use before filtering.", Me.Text)
        End If
    End Sub

    Private Sub btnGeologyFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGeologyFilter.Click
        If pnlDataSets.Visible = False Then
            Call SetFilter_Geology()
            Call ApplyFilter("Geology", gdtGetGeology, grdGeology)
        Else
            MessageBox.Show("No data set is in use.  Please create or select a data set to use before filtering.", Me.Text)
        End If
    End Sub

    Private Sub btnRecoveryFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRecoveryFilter.Click
        If pnlDataSets.Visible = False Then
            Call SetFilter_Recovery()
            Call ApplyFilter("Recovery", gdtGetRecovery, grdRecovery)
        Else
            MessageBox.Show("No data set is in use.  Please create or select a data set to use before filtering.", Me.Text)
        End If
    End Sub

    Private Sub btnStratFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStratFilter.Click
        If pnlDataSets.Visible = False Then
            Call SetFilter_Strat()
            ' The stratigraphy table is passed under the name "Stratigraphy", which is the same
            ' string the view-and-sort button uses.
            Call ApplyFilter("Stratigraphy", gdtGetStrat, grdStrat)
        Else
            MessageBox.Show("No data set is in use.  Please create or select a data set to use before filtering.", Me.Text)
        End If
    End Sub

    Private Sub btnSurveyFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSurveyFilter.Click
        If pnlDataSets.Visible = False Then
            Call SetFilter_Survey()
            Call ApplyFilter("Survey", gdtGetSurvey, grdSurvey)
        Else
            MessageBox.Show("No data set is in use.  Please create or select a data set to use before filtering.", Me.Text)
        End If
    End Sub

    Private Sub btnCoreViewAndSort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCoreViewAndSort.Click
        ' gsType must be set on the shared dialog before ShowDialog, because the value stays on
        ' the instance and picks the table it works on.
        frmDataEditorViewAndSort.gsType = "CoreInfo"
        frmDataEditorViewAndSort.ShowDialog()
    End Sub

    Private Sub btnGeologyViewAndSort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGeologyViewAndSort.Click
        frmDataEditorViewAndSort.gsType = "Geology"
        frmDataEditorViewAndSort.ShowDialog()
    End Sub

    Private Sub btnRecoveryViewAndSort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRecoveryViewAndSort.Click
        frmDataEditorViewAndSort.gsType = "Recovery"
        frmDataEditorViewAndSort.ShowDialog()
    End Sub

    Private Sub btnStratViewAndSort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStratViewAndSort.Click
        frmDataEditorViewAndSort.gsType = "Stratigraphy"
        frmDataEditorViewAndSort.ShowDialog()
    End Sub

    Private Sub btnSurveyViewAndSort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSurveyViewAndSort.Click
        frmDataEditorViewAndSort.gsType = "Survey"
        frmDataEditorViewAndSort.ShowDialog()
    End Sub

End Class
