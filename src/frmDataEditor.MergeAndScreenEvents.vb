' Handles the drill-data editor's button and grid events, and runs the merge-and-desurvey
' pipeline. MergeAndDesurveyData loads each included table into grids on frmDataEditorDesurvey. It
' then folds them one at a time into a chain of grids, each holding the tables joined so far, adds
' collar data into grdDesurvey and desurveys it when survey data is included. Most handlers route
' a click to a Populate, New, Save or Delete method of the same partial class. They share
' selection keys such as guCollarCde, guDesurveyCde and guAssayCde, which the grid click handlers
' set before dependent calls read them. The export handlers reuse the same loaders and then hand
' the filled grid to frmDataExport.
Partial Public Class frmDataEditor
    Inherits System.Windows.Forms.Form

#Region "Macros"

    Private Sub MergeAndDesurveyData()

        Dim oBase As New clsGarsavoSoftware()

        Dim bWithCoreInfo As Boolean
        Dim bWithRecovery As Boolean
        Dim bWithStrat As Boolean
        Dim bWithGeology As Boolean
        Dim bWithAssay As Boolean
        Dim bWithSurvey As Boolean
        Dim oDesurvey As clsDesurveyCalcs

        Dim oMerge As clsFileMerge

        ' Both bars start at zero. The overall maximum of 15 matches the UpdateOverallProgressBar
        ' calls below: seven load stages, five merge stages, then collar, desurvey and finished.
        barDesurveyCurrent.Value = 0
        barDesurveyOverall.Value = 0
        barDesurveyOverall.Maximum = 15

        ' Which tables take part is read once from the Enabled state of the tab buttons. The whole
        ' run then uses one consistent selection, even if those buttons change while it works.
        bWithAssay = btnAssay.Enabled
        bWithCoreInfo = btnCoreInfo.Enabled
        bWithGeology = btnGeology.Enabled
        bWithRecovery = btnRecovery.Enabled
        bWithStrat = btnStrat.Enabled
        bWithSurvey = btnSurvey.Enabled

        ' Lets pending window messages, such as the repaint of the reset bars, be handled before
        ' the long synchronous work starts.
        Application.DoEvents()
        ' These two calls run before any loading. The collar load receives gsWhereDataSetFilter,
        ' while the other loaders receive gsWhere, and survey also gets its target grid.
        Call GetCollarCdes("B")
        Call GetDataSetFilter_Collars("Collars")

        Call UpdateOverallProgressBar("Load collar data")
        Call MergeAndDesurveyData_LoadCollarData(gsWhereDataSetFilter)

        ' Each stage reports progress even when its table is skipped, so the overall bar still
        ' advances through all fifteen steps.
        Call UpdateOverallProgressBar("Load assay data")
        If bWithAssay Then
            Call MergeAndDesurveyData_LoadAssayData(gsWhere, gsWhereAlias)
        End If

        Call UpdateOverallProgressBar("Load geology data")
        If bWithGeology Then
            Call MergeAndDesurveyData_LoadGeologyData(gsWhere)
        End If

        Call UpdateOverallProgressBar("Load core info data")
        If bWithCoreInfo Then
            Call MergeAndDesurveyData_LoadCoreInfoData(gsWhere)
        End If

        Call UpdateOverallProgressBar("Load recovery data")
        If bWithRecovery Then
            Call MergeAndDesurveyData_LoadRecoveryData(gsWhere)
        End If

        Call UpdateOverallProgressBar("Load stratigraphy data")
        If bWithStrat Then
            Call MergeAndDesurveyData_LoadStratigraphyData(gsWhere)
        End If

        Call UpdateOverallProgressBar("Load survey data")
        If bWithSurvey Then
            Call MergeAndDesurveyData_LoadSurveyData(gsWhere, frmDataEditorDesurvey.grdSurvey)
        End If

        'merge geology with assay
        Call UpdateOverallProgressBar("Merge assay & geology")
        ' One merger object serves every stage. Each stage writes a new grid named for the tables
        ' joined so far, and the next stage reads that grid.
        oMerge = New clsFileMerge()
        ' With both tables included, the grid with more rows is passed first. For example, 500
        ' assay rows against 120 geology rows puts assay first, and a tie also keeps assay first.
        If bWithAssay And bWithGeology Then
            If frmDataEditorDesurvey.grdAssay.RowCount >= frmDataEditorDesurvey.grdGeology.RowCount Then
                Call oMerge.MergeFiles(frmDataEditorDesurvey.grdAssay, frmDataEditorDesurvey.grdGeology, frmDataEditorDesurvey.grdAssayGeology, barDesurveyCurrent)
            Else
                Call oMerge.MergeFiles(frmDataEditorDesurvey.grdGeology, frmDataEditorDesurvey.grdAssay, frmDataEditorDesurvey.grdAssayGeology, barDesurveyCurrent)
            End If
        ElseIf Not bWithAssay Then
            ' This branch runs whenever assay is excluded, so the geology grid becomes the
            ' starting table when geology is included; otherwise the chain starts empty.
            If bWithGeology Then
                Call oMerge.CopyGrid(frmDataEditorDesurvey.grdGeology, frmDataEditorDesurvey.grdAssayGeology, barDesurveyCurrent)
            Else
                Call oMerge.ClearGrid(frmDataEditorDesurvey.grdAssayGeology)
            End If
        Else
            ' Assay included without geology: the assay rows pass through unchanged as the
            ' starting table.
            Call oMerge.CopyGrid(frmDataEditorDesurvey.grdAssay, frmDataEditorDesurvey.grdAssayGeology, barDesurveyCurrent)
        End If

        'merge with core info
        Call UpdateOverallProgressBar("Merge with core info")
        ' Same rule at each later stage: an included table is merged with the larger grid first,
        ' ties favouring the accumulated grid. An excluded table is replaced by a straight copy so
        ' the chain keeps its shape.
        If bWithCoreInfo Then
            If frmDataEditorDesurvey.grdAssayGeology.RowCount >= frmDataEditorDesurvey.grdCoreInfo.RowCount Then
                Call oMerge.MergeFiles(frmDataEditorDesurvey.grdAssayGeology, frmDataEditorDesurvey.grdCoreInfo, frmDataEditorDesurvey.grdAssayGeologyCoreInfo, barDesurveyCurrent)
            Else
                Call oMerge.MergeFiles(frmDataEditorDesurvey.grdCoreInfo, frmDataEditorDesurvey.grdAssayGeology, frmDataEditorDesurvey.grdAssayGeologyCoreInfo, barDesurveyCurrent)
            End If
        Else
            ' Core info excluded: the previous result is copied forward so the recovery stage
            ' still finds its input grid filled.
            Call oMerge.CopyGrid(frmDataEditorDesurvey.grdAssayGeology, frmDataEditorDesurvey.grdAssayGeologyCoreInfo, barDesurveyCurrent)
        End If

        'merge with core recovery
        Call UpdateOverallProgressBar("Merge with recovery")
        ' Recovery stage, reading the grid produced by the core info stage.
        If bWithRecovery Then
            If frmDataEditorDesurvey.grdAssayGeologyCoreInfo.RowCount >= frmDataEditorDesurvey.grdRecovery.RowCount Then
                Call oMerge.MergeFiles(frmDataEditorDesurvey.grdAssayGeologyCoreInfo, frmDataEditorDesurvey.grdRecovery, frmDataEditorDesurvey.grdAssayGeologyCoreInfoRecovery, barDesurveyCurrent)
            Else
                Call oMerge.MergeFiles(frmDataEditorDesurvey.grdRecovery, frmDataEditorDesurvey.grdAssayGeologyCoreInfo, frmDataEditorDesurvey.grdAssayGeologyCoreInfoRecovery, barDesurveyCurrent)
            End If
        Else
            Call oMerge.CopyGrid(frmDataEditorDesurvey.grdAssayGeologyCoreInfo, frmDataEditorDesurvey.grdAssayGeologyCoreInfoRecovery, barDesurveyCurrent)
        End If

        'merge with stratigraphy
        Call UpdateOverallProgressBar("Merge with stratigraphy")
        ' Stratigraphy stage, reading the grid produced by the recovery stage.
        If bWithStrat Then
            If frmDataEditorDesurvey.grdAssayGeologyCoreInfoRecovery.RowCount >= frmDataEditorDesurvey.grdStratigraphy.RowCount Then
                Call oMerge.MergeFiles(frmDataEditorDesurvey.grdAssayGeologyCoreInfoRecovery, frmDataEditorDesurvey.grdStratigraphy, frmDataEditorDesurvey.grdAssayGeologyCoreInfoRecoveryStratigraphy, barDesurveyCurrent)
            Else
                Call oMerge.MergeFiles(frmDataEditorDesurvey.grdStratigraphy, frmDataEditorDesurvey.grdAssayGeologyCoreInfoRecovery, frmDataEditorDesurvey.grdAssayGeologyCoreInfoRecoveryStratigraphy, barDesurveyCurrent)
            End If
        Else
            Call oMerge.CopyGrid(frmDataEditorDesurvey.grdAssayGeologyCoreInfoRecovery, frmDataEditorDesurvey.grdAssayGeologyCoreInfoRecoveryStratigraphy, barDesurveyCurrent)
        End If

        'merge survey
        Call UpdateOverallProgressBar("Merge with survey")
        ' Survey stage. Its output is the last grid in the chain and the input for adding collars.
        If bWithSurvey Then
            If frmDataEditorDesurvey.grdAssayGeologyCoreInfoRecoveryStratigraphy.RowCount >= frmDataEditorDesurvey.grdSurvey.RowCount Then
                Call oMerge.MergeFiles(frmDataEditorDesurvey.grdAssayGeologyCoreInfoRecoveryStratigraphy, frmDataEditorDesurvey.grdSurvey, frmDataEditorDesurvey.grdAssayGeologyCoreInfoRecoveryStratigraphySurvey, barDesurveyCurrent)
            Else
                Call oMerge.MergeFiles(frmDataEditorDesurvey.grdSurvey, frmDataEditorDesurvey.grdAssayGeologyCoreInfoRecoveryStratigraphy, frmDataEditorDesurvey.grdAssayGeologyCoreInfoRecoveryStratigraphySurvey, barDesurveyCurrent)
            End If
        Else
            Call oMerge.CopyGrid(frmDataEditorDesurvey.grdAssayGeologyCoreInfoRecoveryStratigraphy, frmDataEditorDesurvey.grdAssayGeologyCoreInfoRecoveryStratigraphySurvey, barDesurveyCurrent)
        End If

        'now add collar info
        Call UpdateOverallProgressBar("Add collar information")
        ' Collar data is always merged in, whatever the flags, with the collar grid passed first.
        ' The result lands in grdDesurvey on this form, not on frmDataEditorDesurvey.
        Call oMerge.MergeFilesAddCollars(frmDataEditorDesurvey.grdCollar, frmDataEditorDesurvey.grdAssayGeologyCoreInfoRecoveryStratigraphySurvey, grdDesurvey, barDesurveyCurrent)

        'desurvey data
        Call UpdateOverallProgressBar("Desurvey data")
        ' Desurvey calculations run only when survey data was included. Otherwise grdDesurvey
        ' keeps the merged rows as they are.
        If bWithSurvey Then
            oDesurvey = New clsDesurveyCalcs()
            Call oDesurvey.DesurveyData(grdDesurvey, barDesurveyCurrent)
        End If

        Call UpdateOverallProgressBar("Finished")

        ' The reported count is grdDesurvey.RowCount minus one. For example, a grid with 1001 rows
        ' reports 1000 records.
        MessageBox.Show("The desurvey process has been completed.  A total of " & grdDesurvey.RowCount - 1 & " records have been processed.", Me.Text)
    End Sub

#End Region

#Region "Main - Screen Events"

    ''' <summary>
    ''' One handler serves six close buttons and closes the whole editor, whichever tab is showing.
    ''' </summary>
    Private Sub btnCollarClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCollarClose.Click, btnGeologyClose.Click, btnRecoveryClose.Click, btnStratClose.Click, btnSurveyClose.Click, btnCoreClose.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' Unlike the other tab buttons, the collar button only switches tab and does not repopulate a
    ''' grid.
    ''' </summary>
    Private Sub btnCollar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCollar.Click

        tabData.SelectedTab = tabCollar

    End Sub

    Private Sub btnAssay_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAssay.Click

        ' The tab is selected first, then the assay grid is refilled, presumably for the collar in
        ' guCollarCde.
        tabData.SelectedTab = tabAssay
        Call PopulateForm_AssaysGrid()

    End Sub

    Private Sub btnCoreInfo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCoreInfo.Click

        tabData.SelectedTab = tabCoreInfo
        Call PopulateForm_CoreInfoGrid()

    End Sub

    Private Sub btnGeology_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnGeology.Click

        tabData.SelectedTab = tabGeology
        Call PopulateForm_GeologyGrid()

    End Sub

    Private Sub btnRecovery_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRecovery.Click

        tabData.SelectedTab = tabRecovery
        Call PopulateForm_RecoveryGrid()

    End Sub

    Private Sub btnStrat_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnStrat.Click

        tabData.SelectedTab = tabStratigraphy
        Call PopulateForm_StratGrid()

    End Sub

    Private Sub btnSurvey_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSurvey.Click

        tabData.SelectedTab = tabSurvey
        Call PopulateForm_SurveyGrid()

    End Sub

    ''' <summary>
    ''' Filtering is allowed only while pnlDataSets is hidden. A visible panel is treated as no data
    ''' set in use, and the user gets the message instead.
    ''' </summary>
    Private Sub btnAssayFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAssayFilter.Click

        If pnlDataSets.Visible = False Then

            Call SetFilter_Assay()
            Call ApplyFilter("Assays", gdtGetAssays, grdAssays)

        Else

            MessageBox.Show("No data set is in use.  Please create or select a data set to use before filtering.", Me.Text)

        End If

    End Sub

    Private Sub btnAssayViewAndSort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAssayViewAndSort.Click

        ' gsType must be set before the modal ShowDialog so the dialog knows which table to work
        ' on.
        frmDataEditorViewAndSort.gsType = "Assays"
        frmDataEditorViewAndSort.ShowDialog()

    End Sub

    Private Sub btnDataSetNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDataSetNew.Click

        Call NewDataSet()

    End Sub

#End Region

#Region "Load and main grid selection"

    Private Sub frmDataEditor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The collar row window starts at zero. Val reads the leading number of the text box, so
        ' "250 rows" gives 250 and non-numeric text gives 0.
        giCollarRowStart = 0
        giCollarRowEnd = Val(txtCollarRange.Text)

        ' Lookups and data sets are filled before the collar grid, then a simulated click
        ' populates the detail for whatever row is current.
        Call PopulateForm_Lookups()
        Call PopulateForm_DataSets()
        Call PopulateForm_CollarsGrid()

        ' Calling the handler directly passes Nothing for both arguments, which it never reads. It
        ' does not fire grdDataSets_CellClick, which a real collar click also triggers.
        Call grdCollars_CellClick(Nothing, Nothing)

    End Sub

    Private Sub grdCollars_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdCollars.CellClick

        ' Only a selected row proceeds. Column 0 of that row holds the collar key that the
        ' Populate methods and the single-collar exports read.
        If Me.UserHasSelectedAGridRow(grdCollars) Then

            guCollarCde = grdCollars.Item(0, grdCollars.CurrentRow.Index).Value

            ' Tab index 0 to 6 picks which detail grid to refresh for the new collar. Any other
            ' index refreshes nothing, so reordering tabs means updating these cases.
            Select Case Me.tabData.SelectedIndex
                Case 0
                    Call PopulateForm_Collars()
                Case 1
                    Call PopulateForm_AssaysGrid()
                Case 2
                    Call PopulateForm_CoreInfoGrid()
                Case 3
                    Call PopulateForm_GeologyGrid()
                Case 4
                    Call PopulateForm_RecoveryGrid()
                Case 5
                    Call PopulateForm_StratGrid()
                Case 6
                    Call PopulateForm_SurveyGrid()
            End Select

        End If

    End Sub

#End Region

#Region "Collars - Screen Events"

    Private Sub btnCollarNew_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCollarNew.Click

        Call NewCollar()

    End Sub

    Private Sub btnCollarSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCollarSave.Click

        Call SaveCollar()

    End Sub

    Private Sub btnCollarDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCollarDelete.Click

        Call DeleteCollar()

    End Sub

    Private Sub btnCollarSearchWP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCollarSearchWP.Click

        Call SearchWorkingPlace_Collars()

    End Sub

#End Region

#Region "Assays - Screen Events"

    Private Sub grdAssays_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles grdAssays.CellClick

        ' Clicking an assay row fills both the assay detail fields and its grades grid.
        Call PopulateForm_Assays()
        Call PopulateForm_AssaysGradesGrid()

    End Sub

    Private Sub btnAssayDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAssayDelete.Click

        Call DeleteAssay()

    End Sub

    Private Sub btnAssayNew_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAssayNew.Click

        Call NewAssay()

    End Sub

    Private Sub btnAssayApply_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAssayApply.Click

        ' The assay Apply button saves through SaveAssay.
        Call SaveAssay()

    End Sub

#End Region

#Region "Core Info - Screen Events"

    Private Sub grdCoreInfo_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdCoreInfo.CellClick

        ' Shows the detail of the clicked core info row.
        Call PopulateForm_CoreInfo()

    End Sub

    Private Sub btnCoreNew_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCoreNew.Click

        Call NewCoreInfo()

    End Sub

    Private Sub btnCoreApply_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCoreApply.Click

        Call SaveCoreInfo()

    End Sub

#End Region

#Region "Geology - Screen Events"

    Private Sub btnGeologyNew_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnGeologyNew.Click

        ' Geology New, Delete and Apply map directly onto NewGeology, DeleteGeology and
        ' SaveGeology.
        Call NewGeology()

    End Sub

    Private Sub btnGeologyDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnGeologyDelete.Click

        Call DeleteGeology()

    End Sub

    Private Sub btnGeologyApply_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnGeologyApply.Click

        Call SaveGeology()

    End Sub

#End Region

#Region "Recovery - Screen Events"

    Private Sub btnRecoveryNew_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRecoveryNew.Click

        Call NewRecovery()

    End Sub

    Private Sub btnRecoveryDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRecoveryDelete.Click

        Call DeleteRecovery()

    End Sub

    Private Sub btnRecoveryApply_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRecoveryApply.Click

        Call SaveRecovery()

    End Sub

    Private Sub grdRecovery_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdRecovery.CellClick

        ' Shows the detail of the clicked recovery row.
        Call PopulateForm_Recovery()

    End Sub

#End Region

#Region "Strat - Screen Events"

    Private Sub grdStrat_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdStrat.CellClick

        ' Shows the detail of the clicked stratigraphy row.
        Call PopulateForm_Strat()

    End Sub

    Private Sub btnStratNew_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnStratNew.Click

        Call NewStrat()

    End Sub

    Private Sub btnStratDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnStratDelete.Click

        Call DeleteStrat()

    End Sub

    Private Sub btnStratApply_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnStratApply.Click

        Call SaveStrat()

    End Sub

#End Region

#Region "Survey - Screen Events"

    Private Sub grdSurvey_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdSurvey.CellClick

        ' Shows the detail of the clicked survey row.
        Call PopulateForm_Survey()

    End Sub

    Private Sub btnSurveyNew_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSurveyNew.Click

        Call NewSurvey()

    End Sub

    Private Sub btnSurveyDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSurveyDelete.Click

        Call DeleteSurvey()

    End Sub

    Private Sub btnSurveyApply_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSurveyApply.Click

        Call SaveSurvey()

    End Sub

#End Region

#Region "Data Sets - Screen Events"

    Private Sub btnDataSetEdit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDataSetEdit.Click

        Call EditDataSet()

    End Sub

    Private Sub btnDataSetUse_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDataSetUse.Click

        ' Guid.Empty is passed here. The edit-and-use path further down passes a stored key
        ' instead.
        Call UseDataSet(Guid.Empty)

    End Sub

    Private Sub btnCollarsFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCollarsFilter.Click

        Call AdvancedCollars()

    End Sub

    Private Sub btnDataSetDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDataSetDelete.Click

        Call DeleteDataSet()

    End Sub

    ''' <summary>
    ''' Runs for clicks on both grdDataSets and grdCollars, so a collar click also refreshes
    ''' guDesurveyCde from the data set grid's current row.
    ''' </summary>
    Private Sub grdDataSets_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles grdDataSets.CellClick, grdCollars.CellClick

        'set the survey cde to the selected row in the data set grid

        If Me.grdDataSets.RowCount > 1 Then
            ' Needs more than one row in grdDataSets. With one row or none, guDesurveyCde keeps
            ' its previous value.
            guDesurveyCde = grdDataSets.Item(0, grdDataSets.CurrentRow.Index).Value
        End If

    End Sub

    Private Sub btnDataSetStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDataSetStop.Click

        Call StopUsingDataSet()

    End Sub

    Private Sub btnCoreDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCoreDelete.Click

        Call DeleteCoreInfo()

    End Sub

#End Region

#Region "Data Set Filter"

    ''' <summary>
    ''' Reuses the plain edit handler, then applies the data set again so the edited filter takes
    ''' effect at once.
    ''' </summary>
    Private Sub btnDataSetEdit2_Click(sender As System.Object, e As System.EventArgs) Handles btnDataSetEdit2.Click

        'retrieve the survey cde
        Dim gu As Guid = guDesurveyCde

        'update dataset
        Call btnDataSetEdit_Click(sender, e)

        ' The key was copied before editing, so UseDataSet gets the data set that was current at
        ' the click, even if guDesurveyCde changes during the edit.
        Call UseDataSet(gu)

    End Sub

#End Region

#Region "Quick Search"

    'this is a feature of having so many collars.  they can select a range to filter by searching a text value in the collar

    Private Sub txtCollarSearch_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtCollarSearch.TextChanged

        ' Runs on every keystroke, so the collar list narrows while the user types.
        Call FilterCollarsQuick()

    End Sub

#End Region

#Region "Geology - Screen Events"

    Private Sub grdGeology_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdGeology.CellClick

        ' Shows the detail of the clicked geology row.
        Call PopulateForm_Geology()

    End Sub

#End Region

#Region "Assays Export"

    Private Sub btnAssayExport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAssayExport.Click

        ' The options dialog is modal, so the cancel, all-collars and format globals are read only
        ' after it closes.
        frmDataExportOptions.ShowDialog()

        If Not gbDataExportCancelled Then

            If gbDataExportAllCollars Then

                ' All collars: GetCollarCdes runs with "C" rather than the "B" the merge uses,
                ' before gsWhere and gsWhereAlias are passed to the assay loader.
                Call GetCollarCdes("C")
                Call MergeAndDesurveyData_LoadAssayData(gsWhere, gsWhereAlias)

            Else

                ' One collar: the same clause, built from guCollarCde and qualified with the C
                ' alias, is passed for both the where and the alias arguments.
                Call MergeAndDesurveyData_LoadAssayData(" C.collarCde = '" & guCollarCde.ToString & "'", " C.collarCde = '" & guCollarCde.ToString & "'")

            End If

            ' The export form opens as an MDI child of frmMain, matching this form's window state,
            ' before it receives the loaded assay grid.
            frmDataExport.MdiParent = frmMain
            frmDataExport.WindowState = Me.WindowState
            frmDataExport.Show()
            ' Assay export is the only one that passes the user's chosen format,
            ' giDataExportFormat. The others force format 0.
            frmDataExport.DataToExport(frmDataEditorDesurvey.grdAssay, "Assays", giDataExportFormat)

        End If

    End Sub

#End Region

#Region "Assay Grades"

    Private Sub grdAssaysGrades_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdAssaysGrades.CellClick

        ' Clearing the new-grade flag before populating marks the form as editing an existing
        ' grade, not creating one.
        gbAssaysGradesNew = False
        Call PopulateForm_AssaysGrades()

    End Sub

    Private Sub btnAssayGradesNew_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAssayGradesNew.Click

        ' Nothing happens without a current row in grdAssays. The key is read again on each click
        ' so the grade attaches to the assay selected now.
        If grdAssays.CurrentRow IsNot Nothing Then
            ' Reads column 0 of the current assay row as the parent key for the new grade.
            guAssayCde = grdAssays.Item(0, grdAssays.CurrentRow.Index).Value
            Call NewAssayGrade()
        End If

    End Sub

    Private Sub btnAssayGradeApply_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAssayGradeApply.Click

        ' Re-reads the selected assay's key so the saved grade attaches to the assay selected at
        ' the time of saving.
        guAssayCde = grdAssays.Item(0, grdAssays.CurrentRow.Index).Value
        Call SaveAssayGrade()

    End Sub

    Private Sub btnAssayGradeDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAssayGradeDelete.Click

        ' Deletion runs through DeleteAssayGrade, which is called without first re-reading the
        ' assay key.
        Call DeleteAssayGrade()

    End Sub

#End Region

#Region "Core Info Export"

    Private Sub btnCoreInfoExport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCoreInfoExport.Click

        ' The format is forced to index 0 and the combo is locked while the dialog is open.
        ' Re-enabling it afterwards leaves it usable for the next assay export.
        frmDataExportOptions.cmbFormat.SelectedIndex = 0
        frmDataExportOptions.cmbFormat.Enabled = False
        frmDataExportOptions.ShowDialog()
        frmDataExportOptions.cmbFormat.Enabled = True

        If Not gbDataExportCancelled Then

            If gbDataExportAllCollars Then

                Call GetCollarCdes("C")
                Call MergeAndDesurveyData_LoadCoreInfoData(gsWhere)

            Else

                ' Unlike the assay export, the single-collar filter here uses the bare column name
                ' without the C alias.
                Call MergeAndDesurveyData_LoadCoreInfoData(" collarCde = '" & guCollarCde.ToString & "'")

            End If

            frmDataExport.MdiParent = frmMain
            frmDataExport.WindowState = Me.WindowState
            frmDataExport.Show()
            ' The loaded core info grid goes to the export form with format 0, matching the index
            ' locked in the dialog.
            frmDataExport.DataToExport(frmDataEditorDesurvey.grdCoreInfo, "Core Info", 0)

        End If

    End Sub

#End Region

#Region "Geology Export"

    Private Sub btnGeologyExport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnGeologyExport.Click

        ' Same locked-format pattern as the core info export, applied to geology.
        frmDataExportOptions.cmbFormat.SelectedIndex = 0
        frmDataExportOptions.cmbFormat.Enabled = False
        frmDataExportOptions.ShowDialog()
        frmDataExportOptions.cmbFormat.Enabled = True

        If Not gbDataExportCancelled Then

            If gbDataExportAllCollars Then

                Call GetCollarCdes("C")
                Call MergeAndDesurveyData_LoadGeologyData(gsWhere)

            Else

                ' Single-collar geology export filters on the selected collar key only.
                Call MergeAndDesurveyData_LoadGeologyData(" collarCde = '" & guCollarCde.ToString & "'")

            End If

            frmDataExport.MdiParent = frmMain
            frmDataExport.WindowState = Me.WindowState
            frmDataExport.Show()
            frmDataExport.DataToExport(frmDataEditorDesurvey.grdGeology, "Geology", 0)

        End If

    End Sub

#End Region

#Region "Recovery Export"

    Private Sub btnRecoveryExport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRecoveryExport.Click

        ' Same locked-format pattern, applied to recovery.
        frmDataExportOptions.cmbFormat.SelectedIndex = 0
        frmDataExportOptions.cmbFormat.Enabled = False
        frmDataExportOptions.ShowDialog()
        frmDataExportOptions.cmbFormat.Enabled = True

        If Not gbDataExportCancelled Then

            If gbDataExportAllCollars Then

                Call GetCollarCdes("C")
                Call MergeAndDesurveyData_LoadRecoveryData(gsWhere)

            Else

                ' Single-collar recovery export filters on the selected collar key only.
                Call MergeAndDesurveyData_LoadRecoveryData(" collarCde = '" & guCollarCde.ToString & "'")

            End If

            frmDataExport.MdiParent = frmMain
            frmDataExport.WindowState = Me.WindowState
            frmDataExport.Show()
            frmDataExport.DataToExport(frmDataEditorDesurvey.grdRecovery, "Recovery", 0)

        End If

    End Sub

#End Region

#Region "Strat Export"

    Private Sub btnStratExport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnStratExport.Click

        ' Same locked-format pattern, applied to stratigraphy.
        frmDataExportOptions.cmbFormat.SelectedIndex = 0
        frmDataExportOptions.cmbFormat.Enabled = False
        frmDataExportOptions.ShowDialog()
        frmDataExportOptions.cmbFormat.Enabled = True

        If Not gbDataExportCancelled Then

            If gbDataExportAllCollars Then

                Call GetCollarCdes("C")
                Call MergeAndDesurveyData_LoadStratigraphyData(gsWhere)

            Else

                ' Single-collar stratigraphy export filters on the selected collar key only.
                Call MergeAndDesurveyData_LoadStratigraphyData(" collarCde = '" & guCollarCde.ToString & "'")

            End If

            frmDataExport.MdiParent = frmMain
            frmDataExport.WindowState = Me.WindowState
            frmDataExport.Show()
            ' The stratigraphy grid filled by the loader above is what gets exported.
            frmDataExport.DataToExport(frmDataEditorDesurvey.grdStratigraphy, "Stratigraphy", 0)

        End If

    End Sub

#End Region


End Class
