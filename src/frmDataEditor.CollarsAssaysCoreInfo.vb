Imports System.Data.SqlClient
Imports System.Globalization

Partial Public Class frmDataEditor
    Inherits System.Windows.Forms.Form

    Private Sub PopulateForm_Collars()

        Dim dr As SqlDataReader
        Dim bi As New clsGarsavoSoftware
        ' X receives the exception in the Catch X clause below, and its Message is shown to the
        ' user.
        Dim X As Exception

        Try

            dr = bi.GetData("spGetCollars NULL, @boreholeID, NULL, NULL", frmMain.gsDataConnectionString, "@boreholeID", grdCollars.Item(1, grdCollars.CurrentRow.Index).Value.ToString)
            ' Fields read without ToString must hold values. A failure anywhere jumps to the Catch
            ' and leaves the later boxes as they were.
            guCollarCde = dr("collarCde")
            txtCollarBoreholeID.Text = dr("boreholeOriginalID")
            txtCollarDeflectionID.Text = dr("deflectionID")
            ' Combos are matched on their display text. A description that is not in the list
            ' gives IndexOf -1, which clears the selection.
            cmbCollarBoreholeType.SelectedIndex = Me.cmbCollarBoreholeType.Items.IndexOf(dr("boreholeTypeDesc"))
            chkCollarSurface.Checked = dr("surfaceBorehole")
            txtCollarXCollar.Text = dr("xCollar")
            txtCollarYCollar.Text = dr("yCollar")
            txtCollarZCollar.Text = dr("zCollar")
            cmbCollarUOM.SelectedIndex = Me.cmbCollarUOM.Items.IndexOf(dr("uomDesc"))
            cmbCollarCoordSys.SelectedIndex = Me.cmbCollarCoordSys.Items.IndexOf(dr("coordSysDesc"))
            ' ToString turns a DBNull in these optional columns into an empty string.
            txtCollarXCollar2.Text = dr("xCollar2").ToString
            txtCollarYCollar2.Text = dr("yCollar2").ToString
            txtCollarZCollar2.Text = dr("zCollar2").ToString
            cmbCollarUOM2.SelectedIndex = Me.cmbCollarUOM.Items.IndexOf(dr("uomDesc2").ToString)
            cmbCollarCoordSys2.SelectedIndex = Me.cmbCollarCoordSys.Items.IndexOf(dr("coordSysDesc2").ToString)
            txtCollarDatumXY.Text = dr("datumXY").ToString
            txtCollarDatumZ.Text = dr("datumZ").ToString
            dtpCollarStart.Value = dr("startDtm")
            dtpCollarEnd.Value = dr("endDtm")
            cmbCollarProject.SelectedIndex = Me.cmbCollarProject.Items.IndexOf(dr("projectDesc"))
            cmbCollarProjectPhase.SelectedIndex = Me.cmbCollarProjectPhase.Items.IndexOf(dr("phaseDesc"))
            cmbCollarFarm.SelectedIndex = Me.cmbCollarFarm.Items.IndexOf(dr("farmDesc"))
            cmbCollarWP.SelectedIndex = Me.cmbCollarWP.Items.IndexOf(dr("workingPlaceDesc"))
            cmbCollarSurveyCompany.SelectedIndex = Me.cmbCollarSurveyCompany.Items.IndexOf(dr("companyDesc"))
            cmbCollarSurveyMethod.SelectedIndex = Me.cmbCollarSurveyMethod.Items.IndexOf(dr("surveyMethodDesc"))
            txtCollarCasingSize.Text = dr("casingSize").ToString
            cmbCollarCasingSizeUom.SelectedIndex = Me.cmbCollarCasingSizeUom.Items.IndexOf(dr("casingSizeUomDesc").ToString)
            txtCollarCasingLength.Text = dr("casingLength").ToString
            cmbCollarCasingLengthUom.SelectedIndex = Me.cmbCollarCasingLengthUom.Items.IndexOf(dr("casingLengthUomDesc").ToString)
            txtCollarHoleDepth.Text = dr("holeDepth").ToString
            cmbCollarHoleDepthUOM.SelectedIndex = Me.cmbCollarHoleDepthUOM.Items.IndexOf(dr("holeDepthUomDesc").ToString)
            ' Case-insensitive text match: "True" or "TRUE" checks the box, while False, DBNull
            ' (empty text) or anything else leaves it unchecked.
            chkCollarCapped.Checked = CType(dr("isCapped").ToString.ToUpper = "TRUE", Boolean)
            chkCollarMarked.Checked = CType(dr("isMarked").ToString.ToUpper = "TRUE", Boolean)
            chkCollarGrouted.Checked = CType(dr("isGrouted").ToString.ToUpper = "TRUE", Boolean)
            txtCollarCoreLocation.Text = dr("coreLocation").ToString
            txtCollarRemarks.Text = dr("remarks").ToString
            txtPlannedID.Text = dr("plannedID").ToString

        Catch X
            MessageBox.Show("The following error has occurred in the application: " & X.Message, Me.Text)
        Finally
            ' Runs on success and on error. The reader is closed if it was opened, and the panel
            ' is put in update mode either way.
            If dr IsNot Nothing Then dr.Close()
            gbCollarNew = False
        End Try

    End Sub

    ''' <summary>
    ''' Quick prefix search on boreholeID: typing 12 keeps 123 and 12A. Single quotes are doubled
    ''' for the RowFilter expression. The grid gets a copied table, so it is no longer bound to
    ''' gdtCollars.
    ''' </summary>
    Private Sub FilterCollarsQuick()
        Dim dv As DataView
        dv = New DataView(gdtCollars)
        dv.RowFilter = " boreholeID LIKE '" & txtCollarSearch.Text.Replace("'", "''") & "%' "
        grdCollars.DataSource = dv.ToTable.DefaultView
    End Sub

    Private Sub AdvancedCollars()
        ' Shown as a non-modal child of frmMain through its default instance.
        frmDataEditorFilterCollars.MdiParent = frmMain
        frmDataEditorFilterCollars.Show()
    End Sub

    Private Sub SetFilter_Collars()
        ' Opened modally, so this call returns only when the filter dialog closes.
        frmDataEditorFilter.ShowDialog()
    End Sub

    '-- Returns the entered number as a SQL numeric literal
    Private Shared Function SqlNumber(ByVal psValue As String) As String
        ' Parses with the invariant culture and writes the value back the same way, so the SQL
        ' always gets a point as the decimal separator; " 1e2 " becomes 100. Text that is blank or
        ' not a number throws FormatException.
        Return Decimal.Parse(psValue.Trim, NumberStyles.Float, CultureInfo.InvariantCulture).ToString(CultureInfo.InvariantCulture)
    End Function


    ''' <summary>
    ''' Column 0 of the selected collar row holds the collar code. It becomes guCollarCde, which the
    ''' assay and core-info saves use as the parent key.
    ''' </summary>
    Private Sub PopulateForm_AssaysGrid()

        guCollarCde = grdCollars(0, grdCollars.CurrentRow.Index).Value
        grdAssays.DataSource = Nothing   ' unbound first: Mono's grid does not follow a Clear and Fill of its bound table
        ' The collar code is the table adapter's second argument; the first is passed as Nothing.
        gtaGetAssays.Fill(gdtGetAssays, Nothing, guCollarCde)

        grdAssays.DataSource = gdtGetAssays
        grdAssays.Refresh()

        If pnlDataSets.Visible = False Then
            ApplyFilter("Assays", gdtGetAssays, grdAssays)
        End If

        ' Invokes the assay grid's cell-click handler directly, with no sender or event arguments,
        ' once the grid is rebound and filtered.
        grdAssays_CellClick(Nothing, Nothing)

    End Sub

    ''' <summary>
    ''' Reloads the grades for guAssayCde, so PopulateForm_Assays must have set that code first.
    ''' </summary>
    Private Sub PopulateForm_AssaysGradesGrid()

        grdAssaysGrades.DataSource = Nothing   ' unbound first: Mono's grid does not follow a Clear and Fill of its bound table
        gtaGetAssaysGrades.Fill(gdtGetAssaysGrades, Nothing, guAssayCde)

        grdAssaysGrades.DataSource = gdtGetAssaysGrades
        grdAssaysGrades.Refresh()

    End Sub


    ''' <summary>
    ''' Loads the selected assay into the edit boxes, using column 0 of the current row as the assay
    ''' code. Returns early when no row is selected.
    ''' </summary>
    Private Sub PopulateForm_Assays()

        Dim dr As SqlDataReader
        Dim bi As clsGarsavoSoftware

        If Not UserHasSelectedAGridRow(grdAssays) Then Exit Sub

        bi = New clsGarsavoSoftware

        dr = bi.GetData("spGetAssays '" & grdAssays.Item(0, grdAssays.CurrentRow.Index).Value.ToString & "', NULL", frmMain.gsDataConnectionString)
        ' With no matching row the boxes keep their old contents, yet gbAssayNew is still cleared
        ' below.
        If dr.HasRows Then
            guAssayCde = dr("assayCde")
            ' The distances are assigned without ToString and so must be non-null.
            txtAssayFrom.Text = dr("dFrom")
            txtAssayTo.Text = dr("dTo")
            cmbAssayUom.SelectedIndex = Me.cmbAssayUom.Items.IndexOf(dr("uomDesc"))
            cmbAssayReef.SelectedIndex = Me.cmbAssayReef.Items.IndexOf(dr("reefDesc"))
        End If

        ' The reader is closed whether or not a row came back.
        dr.Close()
        gbAssayNew = False

    End Sub

    Private Sub PopulateForm_AssaysGrades()

        Dim dr As SqlDataReader
        Dim bi As clsGarsavoSoftware

        If Not UserHasSelectedAGridRow(grdAssaysGrades) Then Exit Sub

        bi = New clsGarsavoSoftware

        ' Column 0 of the selected grade row is the grade code passed to spGetAssaysGrades.
        dr = bi.GetData("spGetAssaysGrades '" & grdAssaysGrades.Item(0, grdAssaysGrades.CurrentRow.Index).Value.ToString & "', NULL", frmMain.gsDataConnectionString)
        If dr.HasRows Then
            guAssaysGradesCde = dr("gradeCde")
            txtAssayGradeValue.Text = dr("gradeValue")
            ' The commodity combo lists mineral abbreviations, which SaveAssayGrade turns back
            ' into a code with GetMineralCdeByAbbr.
            cmbAssayCommodity.SelectedIndex = Me.cmbAssayCommodity.Items.IndexOf(dr("mineralAbbr"))
            cmbAssayGradeUom.SelectedIndex = Me.cmbAssayGradeUom.Items.IndexOf(dr("uomDesc"))
        End If

        dr.Close()
        gbAssaysGradesNew = False

    End Sub

    '-- Set the form fields for a new Assay record
    Private Sub NewAssay()

        ' True makes SaveAssay insert a new row under guCollarCde instead of updating guAssayCde.
        gbAssayNew = True
        txtAssayFrom.Text = ""
        txtAssayTo.Text = ""
        cmbAssayUom.SelectedIndex = -1
        cmbAssayReef.SelectedIndex = -1
        txtAssayFrom.Select()

    End Sub

    '-- Set the form fields for a new AssaysGrades record
    Private Sub NewAssayGrade()

        ' True makes SaveAssayGrade insert under guAssayCde instead of updating guAssaysGradesCde.
        gbAssaysGradesNew = True
        txtAssayGradeValue.Text = ""
        cmbAssayCommodity.SelectedIndex = -1
        cmbAssayGradeUom.SelectedIndex = -1
        ' Focus starts on the commodity combo, the first field of a grade entry.
        cmbAssayCommodity.Select()

    End Sub

    Private Sub SaveAssay()

        Dim bi As clsGarsavoSoftware

        ' From and To are passed through SqlNumber, which throws on text that is not a number, so
        ' this check must come first.
        If Not CheckMandatoryFields_OnPanel(pnlAssay) Then Exit Sub

        bi = New clsGarsavoSoftware

        If gbAssayNew = True Then
            ' The new assay is attached to guCollarCde, the collar last loaded by
            ' PopulateForm_AssaysGrid. Codes are quoted, and distances go in as bare
            ' invariant-culture numbers.
            bi.DoDataCommand("spInsertAssays '" & guCollarCde.ToString & "', " & SqlNumber(txtAssayFrom.Text) & ", " & _
                             SqlNumber(txtAssayTo.Text) & ", '" & bi.GetReefCde(cmbAssayReef.Text).ToString & "', '" & _
                             bi.GetUomCde(cmbAssayUom.Text).ToString & "', '" & _
                             frmMain.guUserCde.ToString & "'", frmMain.gsDataConnectionString)
        Else
            ' Updates the row for guAssayCde and also rewrites its collar code with the current
            ' guCollarCde.
            bi.DoDataCommand("spUpdateAssays '" & guAssayCde.ToString & "', '" & guCollarCde.ToString & "', " & _
                             SqlNumber(txtAssayFrom.Text) & ", " & SqlNumber(txtAssayTo.Text) & ", '" & _
                             bi.GetReefCde(cmbAssayReef.Text).ToString & "', '" & _
                             bi.GetUomCde(cmbAssayUom.Text).ToString & "', '" & _
                             frmMain.guUserCde.ToString & "'", frmMain.gsDataConnectionString)
        End If

        '-- Refresh the assays grid and reset the assay boxes
        PopulateForm_AssaysGrid()
        ' PopulateForm_AssaysGrid ends by invoking the cell-click handler. Calling NewAssay
        ' afterwards leaves the boxes blank and gbAssayNew True, whatever that handler loaded.
        NewAssay()

    End Sub


    Private Sub SaveAssayGrade()

        Dim bi As clsGarsavoSoftware

        If Not CheckMandatoryFields_OnPanel(pnlAssayGrade) Then Exit Sub

        bi = New clsGarsavoSoftware

        If gbAssaysGradesNew = True Then
            ' The grade is attached to guAssayCde, and its value goes in as a bare number from
            ' SqlNumber.
            bi.DoDataCommand("spInsertAssaysGrades '" & guAssayCde.ToString & "', '" & bi.GetMineralCdeByAbbr(cmbAssayCommodity.Text).ToString & "', " & _
                             SqlNumber(txtAssayGradeValue.Text) & ", '" & bi.GetUomCde(cmbAssayGradeUom.Text).ToString & "', '" & _
                             frmMain.guUserCde.ToString & "'", frmMain.gsDataConnectionString)
        Else
            bi.DoDataCommand("spUpdateAssaysGrades '" & guAssaysGradesCde.ToString & "', '" & guAssayCde.ToString & "', '" & _
                             bi.GetMineralCdeByAbbr(cmbAssayCommodity.Text).ToString & "', " & SqlNumber(txtAssayGradeValue.Text) & ", '" & _
                             bi.GetUomCde(cmbAssayGradeUom.Text).ToString & "', '" & _
                             frmMain.guUserCde.ToString & "'", frmMain.gsDataConnectionString)
        End If

        '-- Refresh the assays grades grid and reset the assay grades boxes
        PopulateForm_AssaysGradesGrid()
        ' The grid is refreshed before the reset, so the boxes end blank and in insert mode.
        NewAssayGrade()

    End Sub

    ''' <summary>
    ''' Deletes by guAssayCde, the assay last loaded into the boxes, after a grid-row check and a
    ''' Yes/No confirmation.
    ''' </summary>
    Private Sub DeleteAssay()

        Dim bi As clsGarsavoSoftware

        '-- Check that the user has selected a grid row
        If Not UserHasSelectedAGridRow(grdAssays) Then Exit Sub

        If MessageBox.Show("Are you sure you want to delete the selected assay?", Me.Text, MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then

            bi = New clsGarsavoSoftware

            '-- Call the update stored procedure to update the appropriate superseded fields
            bi.DoDataCommand("spDeleteAssays '" & guAssayCde.ToString & "', '" & _
                             frmMain.guUserCde.ToString & "'", frmMain.gsDataConnectionString)

            '-- Refresh the assays grid and reset the assay boxes
            PopulateForm_AssaysGrid()
            NewAssay()

        End If

    End Sub

    ''' <summary>
    ''' Same pattern for grades, keyed by guAssaysGradesCde, the grade last loaded by
    ''' PopulateForm_AssaysGrades.
    ''' </summary>
    Private Sub DeleteAssayGrade()

        Dim bi As clsGarsavoSoftware

        '-- Check that the user has selected a grid row
        If Not UserHasSelectedAGridRow(grdAssaysGrades) Then Exit Sub

        If MessageBox.Show("Are you sure you want to delete the selected assay grade?", Me.Text, MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then

            bi = New clsGarsavoSoftware

            '-- Call the update stored procedure to update the appropriate superseded fields
            bi.DoDataCommand("spDeleteAssaysGrades '" & guAssaysGradesCde.ToString & "', '" & _
                             frmMain.guUserCde.ToString & "'", frmMain.gsDataConnectionString)

            '-- Refresh the assays grades grid and reset the assay grades boxes
            PopulateForm_AssaysGradesGrid()
            NewAssayGrade()

        End If

    End Sub

    ''' <summary>
    ''' The table name and guDesurveyCde are set on the dialog's default instance before ShowDialog,
    ''' so they are in place while the modal dialog runs.
    ''' </summary>
    Private Sub SetFilter_Assay()
        frmDataEditorFilter.gsTableName = "Assays"
        frmDataEditorFilter.guDesurveyCde = guDesurveyCde
        frmDataEditorFilter.ShowDialog()
    End Sub


    ''' <summary>
    ''' Builds the same OR-joined filter text as ApplyFilter, from the saved filter rows for
    ''' guDesurveyCde and psTableName. Instead of applying it to a grid, it stores the text in
    ''' gsWhereDataSetFilter. With no rows, gsWhereDataSetFilter is left unchanged.
    ''' </summary>
    Public Sub GetDataSetFilter_Collars(ByVal psTableName As String)

        Dim dr As SqlDataReader
        Dim sUserFilter As String = ""
        Dim sWhereClause As String = ""
        Dim bi As clsGarsavoSoftware

        '-- Get the user filter
        bi = New clsGarsavoSoftware
        dr = bi.GetData("spGetDesurveyFilters " & "NULL, '" & guDesurveyCde.ToString & "', '" & psTableName & "'", frmMain.gsDataConnectionString)

        If dr.HasRows Then

            ' The first row is read before the loop, from the position the reader is handed back
            ' in. The While loop then adds any further rows.
            sWhereClause = dr("operatorType")
            ' Keeps the text after the first "(" and then drops the last character, so "Equals
            ' (=)" gives "=" and the clause becomes [attributeName] = 'filterValue'. With no "(",
            ' IndexOf is -1, the whole text is kept, and only its last character is dropped.
            sWhereClause = sWhereClause.Substring(sWhereClause.IndexOf("(") + 1, sWhereClause.Length - sWhereClause.IndexOf("(") - 1)
            sWhereClause = sWhereClause.Substring(0, sWhereClause.Length - 1)
            sUserFilter = "[" + dr("attributeName") + "] " + sWhereClause + " '" + dr("filterValue") + "'"

            ' Each later row is joined with OR, so a record matches if any one saved condition
            ' holds.
            While dr.Read

                sWhereClause = dr("operatorType")
                sWhereClause = sWhereClause.Substring(sWhereClause.IndexOf("(") + 1, sWhereClause.Length - sWhereClause.IndexOf("(") - 1)
                sWhereClause = sWhereClause.Substring(0, sWhereClause.Length - 1)
                sUserFilter = sUserFilter & " OR "
                sUserFilter = sUserFilter + "[" + dr("attributeName") + "] " + sWhereClause + " '" + dr("filterValue") + "'"

            End While
            dr.Close()

            '-- Apply filters to the grid
            gsWhereDataSetFilter = sUserFilter

        End If

        '-- If we are here, no filters are applied on the dataset type - don't filter                

    End Sub

    ''' <summary>
    ''' Filters a grid by the saved conditions for guDesurveyCde and psTableName, built the same way
    ''' as in GetDataSetFilter_Collars. With conditions, the grid is bound to a filtered copy; with
    ''' none, the grid for a known table name is rebound to its full table. Table names are compared
    ''' upper-case, so "CoreInfo" matches "COREINFO".
    ''' </summary>
    Public Sub ApplyFilter(ByVal psTableName As String, ByVal pdDataTableToFilter As DataTable, ByVal pgGridToFilter As DataGridView)

        Dim dr As SqlDataReader
        Dim sUserFilter As String = ""
        Dim sWhereClause As String = ""
        Dim lViewData As DataView
        Dim bi As clsGarsavoSoftware

        '-- Get the user filter
        bi = New clsGarsavoSoftware
        dr = bi.GetData("spGetDesurveyFilters " & "NULL, '" & guDesurveyCde.ToString & "', '" & psTableName & "'", frmMain.gsDataConnectionString)

        If dr.HasRows Then

            sWhereClause = dr("operatorType")
            sWhereClause = sWhereClause.Substring(sWhereClause.IndexOf("(") + 1, sWhereClause.Length - sWhereClause.IndexOf("(") - 1)
            sWhereClause = sWhereClause.Substring(0, sWhereClause.Length - 1)
            sUserFilter = "[" + dr("attributeName") + "] " + sWhereClause + " '" + dr("filterValue") + "'"

            While dr.Read

                sWhereClause = dr("operatorType")
                sWhereClause = sWhereClause.Substring(sWhereClause.IndexOf("(") + 1, sWhereClause.Length - sWhereClause.IndexOf("(") - 1)
                sWhereClause = sWhereClause.Substring(0, sWhereClause.Length - 1)
                sUserFilter = sUserFilter & " OR "
                sUserFilter = sUserFilter + "[" + dr("attributeName") + "] " + sWhereClause + " '" + dr("filterValue") + "'"

            End While
            dr.Close()

            '-- Apply filters to the grid
            lViewData = New DataView(pdDataTableToFilter)
            ' RowFilter uses DataView expression syntax, so an operator or value that does not
            ' form a valid expression throws here.
            lViewData.RowFilter = sUserFilter
            ' ToTable makes a detached copy of the filtered rows. Later changes to the source
            ' table do not show in this grid until the filter is applied again.
            pgGridToFilter.DataSource = lViewData.ToTable.DefaultView

            '-- If we are here then the dataview is the collars, we need to apply the filters to the advanced utility as well
            If psTableName.ToUpper = "COLLARS" Then

                ' The advanced collar form gets its own second copy of the same filtered rows.
                frmDataEditorFilterCollars.grdCollarsAdvanced.DataSource = lViewData.ToTable.DefaultView

            End If

        Else

            '-- If we are here, no filters are applied on the dataset type 
            If psTableName.ToUpper = "COLLARS" Then

                ' In this branch the named form grids are rebound, not pgGridToFilter. A table
                ' name not listed here changes nothing.
                grdCollars.DataSource = gdtCollars

            ElseIf psTableName.ToUpper = "ASSAYS" Then

                grdAssays.DataSource = gdtGetAssays

            ElseIf psTableName.ToUpper = "COREINFO" Then

                grdCoreInfo.DataSource = gdtGetCoreInfo

            ElseIf psTableName.ToUpper = "GEOLOGY" Then

                grdGeology.DataSource = gdtGetGeology

            ElseIf psTableName.ToUpper = "RECOVERY" Then

                grdRecovery.DataSource = gdtGetRecovery

            ElseIf psTableName.ToUpper = "STRATIGRAPHY" Then

                grdStrat.DataSource = gdtGetStrat

            ElseIf psTableName.ToUpper = "SURVEY" Then

                grdSurvey.DataSource = gdtGetSurvey

            End If

        End If

    End Sub

    ''' <summary>
    ''' Same flow as PopulateForm_AssaysGrid for core info. The collar code from column 0 is the
    ''' adapter's second argument, and the other three arguments are Nothing.
    ''' </summary>
    Private Sub PopulateForm_CoreInfoGrid()

        guCollarCde = grdCollars(0, grdCollars.CurrentRow.Index).Value
        grdCoreInfo.DataSource = Nothing   ' unbound first: Mono's grid does not follow a Clear and Fill of its bound table
        gtaGetCoreInfo.Fill(gdtGetCoreInfo, Nothing, guCollarCde, Nothing, Nothing)

        grdCoreInfo.DataSource = gdtGetCoreInfo
        grdCoreInfo.Refresh()

        If pnlDataSets.Visible = False Then
            ApplyFilter("CoreInfo", gdtGetCoreInfo, grdCoreInfo)
        End If


    End Sub

    ''' <summary>
    ''' Loads the selected core-info row, keyed by column 0 of the current grid row. Returns early
    ''' when no row is selected.
    ''' </summary>
    Private Sub PopulateForm_CoreInfo()

        Dim dr As SqlDataReader
        Dim bi As clsGarsavoSoftware

        If Not UserHasSelectedAGridRow(grdCoreInfo) Then Exit Sub

        bi = New clsGarsavoSoftware

        dr = bi.GetData("spGetCoreInfo '" & grdCoreInfo.Item(0, grdCoreInfo.CurrentRow.Index).Value.ToString & "', NULL, NULL, NULL", frmMain.gsDataConnectionString)
        If dr.HasRows Then
            guCoreInfoCde = dr("coreCde")
            ' From, To and core size are assigned without ToString and so must be non-null.
            ' Remarks and combo descriptions use ToString, so a DBNull gives empty text or a
            ' cleared combo.
            txtCoreFrom.Text = dr("dFrom")
            txtCoreTo.Text = dr("dTo")
            txtCoreCoreSize.Text = dr("coreSize")
            txtCoreRemarks.Text = dr("remarks").ToString
            cmbCoreContractor.SelectedIndex = Me.cmbCoreContractor.Items.IndexOf(dr("companyDesc").ToString)
            cmbCoreRodType.SelectedIndex = Me.cmbCoreRodType.Items.IndexOf(dr("rodTypeDesc").ToString)
            cmbCoreUOM.SelectedIndex = Me.cmbCoreUOM.Items.IndexOf(dr("uomDesc").ToString)
        End If

        dr.Close()
        ' Set even when no row matched, as in PopulateForm_Assays.
        gbCoreInfoNew = False

    End Sub

    '-- Set the form fields for a new CoreInfo record
    Private Sub NewCoreInfo()

        ' True marks the core-info boxes as a new record. The three combos are cleared to -1, and
        ' focus goes to From.
        gbCoreInfoNew = True
        txtCoreFrom.Text = ""
        txtCoreTo.Text = ""
        txtCoreCoreSize.Text = ""
        txtCoreRemarks.Text = ""
        cmbCoreContractor.SelectedIndex = -1
        cmbCoreRodType.SelectedIndex = -1
        cmbCoreUOM.SelectedIndex = -1
        txtCoreFrom.Select()

    End Sub
End Class
