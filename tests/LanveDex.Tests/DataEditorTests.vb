' Jobs 3, 4 and 8: the Data Editor's collars and per-collar tabs, its data sets and filters, and
' the import of lab data, driven through the program's own forms as a geologist would.
Public Class DataEditorTests

    ''' <summary>
    ''' Must equal the text the geology tab's geologist list shows for the person OpenEditor inserts
    ''' (surname Khumalo, first name Thandi). GeologyIsSavedChangedAndDeleted selects and checks the
    ''' geologist by this exact string.
    ''' </summary>
    Private Const Geologist As String = "Khumalo, Thandi"
    ''' <summary>
    ''' OpenEditor inserts this description into WorkingPlaces. The collar working-place list and
    ''' the working-place search grid are both searched for it.
    ''' </summary>
    Private Const WorkingPlace As String = "DE Stope 12W"

#Region "Helpers"
    ' Signs in and opens the Data Editor from the menu; the geologist and the working place the tabs
    ' pick from are put in first, and an editor opened before they were there is opened again.
    Private Function OpenEditor() As frmDataEditor
        SignIn()
        ' INSERT ... SELECT with NOT EXISTS makes the seeding repeatable: the first call in a run
        ' adds the person and later calls add nothing. The check is on surname only, so any live
        ' or earlier Khumalo blocks it. If no PersonTypes row is described as Geologist, the
        ' SELECT yields no row and nothing is inserted.
        Scalar("INSERT INTO Persons (surname, firstName, personTypeCde) SELECT @p0, @p1, personTypeCde FROM PersonTypes " &
               "WHERE personTypeDesc = @p2 AND NOT EXISTS (SELECT 1 FROM Persons WHERE surname = @p0)", "Khumalo", "Thandi", "Geologist")
        ' Same pattern for the working place, keyed on its description. The SELECT has no FROM, so
        ' it yields one row only while that description is absent.
        Scalar("INSERT INTO WorkingPlaces (workingPlaceDesc, otherDesc) SELECT @p0, @p1 " &
               "WHERE NOT EXISTS (SELECT 1 FROM WorkingPlaces WHERE workingPlaceDesc = @p0)", WorkingPlace, "Data editor")
        ' An open editor whose working-place list lacks the new place was opened before the
        ' insert. Closing it lets the menu click below open the editor again with the place
        ' listed.
        If Forms.frmDataEditor.Visible AndAlso Not Forms.frmDataEditor.cmbCollarWP.Items.Contains(WorkingPlace) Then
            Forms.frmDataEditor.btnCollarClose.PerformClick()
            Pump()
        End If
        Forms.frmMain.mnuDataEditor.PerformClick()
        Pump()
        ' A data set left in use by an earlier test is put away
        If Not Forms.frmDataEditor.pnlDataSets.Visible Then Forms.frmDataEditor.btnDataSetStop.PerformClick()
        Pump()
        Return Forms.frmDataEditor
    End Function

    ' Enters and saves a new collar (borehole psId, deflection 0) and selects it in the collar list;
    ' returns its borehole ID as the editor stores it
    Private Function MakeCollar(ByVal psId As String) As String
        ' Index 0 is picked in each required list, so the helper needs only one entry in each of
        ' them. The X value 1500.25 is what CollarIsSavedListedChangedAndDeleted reads back.
        Dim ed = OpenEditor()
        ed.btnCollar.PerformClick()
        ed.btnCollarNew.PerformClick()
        ed.txtCollarBoreholeID.Text = psId
        ed.txtCollarDeflectionID.Text = "0"
        ed.cmbCollarBoreholeType.SelectedIndex = 0
        ed.txtCollarXCollar.Text = "1500.25"
        ed.txtCollarYCollar.Text = "-2600.5"
        ed.txtCollarZCollar.Text = "1650"
        ed.cmbCollarUOM.SelectedIndex = 0
        ed.cmbCollarCoordSys.SelectedIndex = 0
        ed.btnCollarSave.PerformClick()
        Pump()
        ' The helper expects the editor to store the ID as BH, then the typed ID, then D and the
        ' deflection. For example, DEP1 with deflection 0 becomes BHDEP1D0.
        Dim lsBoreholeID = "BH" & psId & "D0"
        ' If the save was refused, RowOf gives -1, and ClickRow's assertion stops the test here
        ' with the grid's name.
        ClickRow(ed.grdCollars, RowOf(ed.grdCollars, "boreholeID", lsBoreholeID))
        Return lsBoreholeID
    End Function

    ' The index of the grid row whose bound column psColumn reads psValue, or -1
    Private Function RowOf(ByVal pgGrid As DataGridView, ByVal psColumn As String, ByVal psValue As String) As Integer
        ' The first match in the grid's current order wins. The blank new-row is skipped before
        ' the cast, because it has no bound DataRowView. Values are compared as text, so a Guid
        ' key must be passed in its ToString form, as the data set tests do.
        For Each loRow As DataGridViewRow In pgGrid.Rows
            If Not loRow.IsNewRow AndAlso CType(loRow.DataBoundItem, DataRowView)(psColumn).ToString = psValue Then Return loRow.Index
        Next
        Return -1
    End Function

    ''' <summary>
    ''' Gives the column's values as text in the grid's current row order, without the new-row.
    ''' Tests compare the list to arrays, so order and count both matter; for example, two assays
    ''' give {"1", "5"}.
    ''' </summary>
    Private Function Values(ByVal pgGrid As DataGridView, ByVal psColumn As String) As List(Of String)
        Return (From loRow As DataGridViewRow In pgGrid.Rows Where Not loRow.IsNewRow
                Select lsValue = CType(loRow.DataBoundItem, DataRowView)(psColumn).ToString).ToList
    End Function

    ' Makes row piRow current and clicks its first visible cell, as a user's click does
    Private Sub ClickRow(ByVal pgGrid As DataGridView, ByVal piRow As Integer)
        ' A -1 from RowOf fails here with the grid's name, rather than with an index error on
        ' Rows(-1).
        Assert.True(piRow >= 0, pgGrid.Name & ": row not listed")
        ' The first visible column is used because DataGridView will not make a cell in a hidden
        ' column current.
        Dim liColumn = pgGrid.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.Visible).Index
        pgGrid.CurrentCell = pgGrid.Rows(piRow).Cells(liColumn)
        ' Setting CurrentCell does not raise CellClick. Invoking the protected OnCellClick through
        ' reflection raises it, so handlers tied to a click run as they would for a mouse click.
        GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic) _
            .Invoke(pgGrid, New Object() {New DataGridViewCellEventArgs(liColumn, piRow)})
        Pump()
    End Sub

    Private Sub PressEnter(ByVal poControl As Control)
        ' KeyUp with Enter is raised through the protected OnKeyUp, because controls offer nothing
        ' like PerformClick for keys. CollarListPagesByRangeAndQuickSearchNarrowsIt uses this to
        ' apply the collar range.
        GetType(Control).GetMethod("OnKeyUp", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic) _
            .Invoke(poControl, New Object() {New KeyEventArgs(Keys.Enter)})
        Pump()
    End Sub

    ' Creates a data set through the New button and returns its code
    Private Function MakeDataSet(ByVal psName As String, ByVal pbAssay As Boolean, ByVal pbGeology As Boolean) As Guid
        ' The window's handler is given before btnDataSetNew is clicked, because that click opens
        ' the data set window the handler fills in and confirms.
        Dim ed = OpenEditor()
        Answer(Sub(f)
                   Dim loSet = DirectCast(f, frmDataEditorDataSets)
                   loSet.txtDataSetName.Text = psName
                   loSet.chkUseAssayTable.Checked = pbAssay
                   loSet.chkUseGeologyTable.Checked = pbGeology
                   loSet.btnOK.PerformClick()
               End Sub)
        ed.btnDataSetNew.PerformClick()
        Pump()
        ' The new code is read back by name among rows that are not soft-deleted. Each test
        ' therefore gives its data set a name no other live set has, or the query could match more
        ' than one row.
        Return CType(Scalar("SELECT desurveyCde FROM Desurvey WHERE desurveyDesc = @p0 AND NOT deleted", psName), Guid)
    End Function
#End Region

#Region "Collars"
    <Fact>
    Public Sub CollarIsSavedListedChangedAndDeleted()
        ' A borehole ID with an apostrophe is shown as typed
        Dim lsId = MakeCollar("DE'C1")
        Dim ed = Forms.frmDataEditor
        ' After MakeCollar's row click, guCollarCde holds this collar's key. It is kept so the row
        ' can still be queried once the form's fields are cleared.
        Dim luCde = ed.guCollarCde
        Assert.Equal("DE'C1", ed.txtCollarBoreholeID.Text)
        Assert.Equal("1500.25", ed.txtCollarXCollar.Text)
        Assert.Equal(ed.cmbCollarBoreholeType.Items(0), ed.cmbCollarBoreholeType.Text)
        ' Counting live rows with this ID shows the save made exactly one row and not a duplicate.
        Assert.Equal(1, CInt(Scalar("SELECT count(*) FROM Collars WHERE boreholeID = @p0 AND NOT deleted", lsId)))

        ' Optional fields: planned ID left empty, a core location in words, a remark, the seeded
        ' project and its phase
        ed.txtCollarCoreLocation.Text = "Core shed 2"
        ed.txtCollarRemarks.Text = "Re-surveyed"
        ed.txtCollarZCollar.Text = "1651.5"
        ed.cmbCollarProject.SelectedIndex = ed.cmbCollarProject.Items.IndexOf("Exploration")
        ed.cmbCollarProjectPhase.SelectedIndex = ed.cmbCollarProjectPhase.Items.IndexOf("Phase 1")
        ed.btnCollarSave.PerformClick()
        Pump()
        ' After the save the form clears its fields, so the remark is checked in the database by
        ' the collar's key.
        Assert.Equal("", ed.txtCollarBoreholeID.Text)
        Assert.Equal("Re-surveyed", Scalar("SELECT remarks FROM Collars WHERE collarCde = @p0", luCde))

        ' Shown again in a reopened editor, the collar has its project and phase, and Apply keeps them
        Scalar("INSERT INTO Projects (projectDesc) VALUES (@p0)", "No phases yet")
        ed.btnCollarClose.PerformClick()
        Pump()
        ed = OpenEditor()
        ed.btnCollar.PerformClick()
        ClickRow(ed.grdCollars, RowOf(ed.grdCollars, "boreholeID", lsId))
        Assert.Equal("1651.5", ed.txtCollarZCollar.Text)
        Assert.Equal("Core shed 2", ed.txtCollarCoreLocation.Text)
        Assert.Equal({"Exploration", "Phase 1"}, {ed.cmbCollarProject.Text, ed.cmbCollarProjectPhase.Text})
        ed.txtCollarRemarks.Text = "Capped"
        ed.btnCollarSave.PerformClick()
        Pump()
        ' Joining on phaseCde shows that the save stored the phase picked from the list, not only
        ' its text.
        Assert.Equal("Phase 1", Scalar("SELECT p.phaseDesc FROM Collars c JOIN ProjectsPhases p ON p.phaseCde = c.phaseCde WHERE c.collarCde = @p0", luCde))
        ' A project with no phases lists none
        ed.cmbCollarProject.SelectedIndex = ed.cmbCollarProject.Items.IndexOf("No phases yet")
        ' Choosing a project with no phases must leave the phase list empty; that is the expected
        ' result, not an error.
        Assert.Equal(0, ed.cmbCollarProjectPhase.Items.Count)
        ' The collar row is clicked again after the project change, so Delete acts on this collar.
        ClickRow(ed.grdCollars, RowOf(ed.grdCollars, "boreholeID", lsId))

        ' Delete asks for confirmation, so the Yes is given before the click.
        Answer("Yes")
        ed.btnCollarDelete.PerformClick()
        Pump()
        ' Deletion is soft: the row leaves the grid, and IsDeleted checks the row's flag by its
        ' key.
        Assert.Equal(-1, RowOf(ed.grdCollars, "boreholeID", lsId))
        Assert.True(IsDeleted("Collars", "collarCde", luCde))
    End Sub

    <Fact>
    Public Sub CollarSaveRefusesMissingRequiredFieldAndTextInNumberField()
        Dim ed = OpenEditor()
        ed.btnCollar.PerformClick()
        ed.btnCollarNew.PerformClick()
        ed.txtCollarDeflectionID.Text = "0"
        ed.cmbCollarBoreholeType.SelectedIndex = 0
        ed.txtCollarXCollar.Text = "1"
        ed.txtCollarYCollar.Text = "2"
        ed.txtCollarZCollar.Text = "3"
        ed.cmbCollarUOM.SelectedIndex = 0
        ed.cmbCollarCoordSys.SelectedIndex = 0
        ' No borehole ID: the required field stops the save
        Answer("OK")
        Answer("OK")
        ed.btnCollarSave.PerformClick()
        Pump()
        Assert.StartsWith("You have not completed all the required information", Messages.Last)

        ' Text where a number belongs
        ed.txtCollarBoreholeID.Text = "DEREF"
        ' The ID is now filled and only Y holds text, so the number check is the only thing that
        ' can stop this save.
        ed.txtCollarYCollar.Text = "two"
        Answer("OK")
        ed.btnCollarSave.PerformClick()
        Pump()
        Assert.Equal("Please enter a valid number.", Messages.Last)
        ' The count uses boreholeOriginalID, the ID as typed, because the stored boreholeID
        ' carries the BH and D0 additions.
        Assert.Equal(0, CInt(Scalar("SELECT count(*) FROM Collars WHERE boreholeOriginalID = @p0", "DEREF")))
        ' After the refused save the typed ID is still on the form.
        Assert.Equal("DEREF", ed.txtCollarBoreholeID.Text)
    End Sub

    <Fact>
    Public Sub CollarListPagesByRangeAndQuickSearchNarrowsIt()
        MakeCollar("DEP1")
        MakeCollar("DEP2")
        Dim ed = Forms.frmDataEditor
        ' Other tests leave collars in the same database. The expected page after Next is
        ' therefore the second live collar by boreholeID, then collarCde, whatever test made it.
        Dim lsSecond = CStr(Scalar("SELECT boreholeID FROM Collars WHERE NOT deleted ORDER BY boreholeID, collarCde OFFSET 1 LIMIT 1"))
        ' Back and Next apply the collar filters of the data set last clicked; as on a fresh start, none is
        ed.guDesurveyCde = Guid.Empty
        ' With a range of 1 and Enter, each page holds one row, so Next must show the row at
        ' offset 1.
        ed.txtCollarRange.Text = "1"
        PressEnter(ed.txtCollarRange)
        Assert.Equal(1, Values(ed.grdCollars, "boreholeID").Count)
        ed.btnCollarNext.PerformClick()
        Pump()
        Assert.Equal({lsSecond}, Values(ed.grdCollars, "boreholeID"))
        ed.btnCollarBack.PerformClick()
        ' A range of 100 widens the page again, and BHDEP2D0 is expected somewhere in it.
        ed.txtCollarRange.Text = "100"
        PressEnter(ed.txtCollarRange)
        Assert.Contains("BHDEP2D0", Values(ed.grdCollars, "boreholeID"))

        ' The assertion expects the quick search to leave exactly this test's two collars, in this
        ' order.
        ed.txtCollarSearch.Text = "BHDEP"
        Pump()
        Assert.Equal({"BHDEP1D0", "BHDEP2D0"}, Values(ed.grdCollars, "boreholeID"))
        ' The editor form stays open for later tests, so the search box is emptied to leave them
        ' the full list.
        ed.txtCollarSearch.Text = ""
        Pump()
    End Sub

    <Fact>
    Public Sub WorkingPlaceSearchSetsTheCollarsWorkingPlace()
        Dim ed = OpenEditor()
        ed.btnCollar.PerformClick()
        ed.btnCollarNew.PerformClick()
        Answer(Sub(f)
                   Dim loSearch = DirectCast(f, frmSearchWorkingPlaces)
                   ' The handler makes the working-place row current in the search window's grid
                   ' and clicks OK. The choice must then appear both in
                   ' frmMain.gsSearchReturnWorkingPlace and in the collar's working-place box.
                   Dim liRow = RowOf(loSearch.grdWorkingPlaces, "workingPlaceDesc", WorkingPlace)
                   loSearch.grdWorkingPlaces.CurrentCell = loSearch.grdWorkingPlaces.Rows(liRow).Cells("workingPlaceDesc")
                   Click(f, "OK")
               End Sub)
        ed.btnCollarSearchWP.PerformClick()
        Pump()
        Assert.Equal(WorkingPlace, Forms.frmMain.gsSearchReturnWorkingPlace)
        Assert.Equal(WorkingPlace, ed.cmbCollarWP.Text)
    End Sub

    <Fact>
    Public Sub AdvancedCollarViewListsCollarsAndSelectsOne()
        MakeCollar("DEA1")
        Dim ed = Forms.frmDataEditor
        ed.btnCollarsFilter.PerformClick()
        Pump()
        Dim loView = Forms.frmDataEditorFilterCollars
        ' The advanced view is expected to open as an MDI child of the main form.
        Assert.Same(Forms.frmMain, loView.MdiParent)
        Dim liRow = RowOf(loView.grdCollarsAdvanced, "boreholeID", "BHDEA1D0")
        ClickRow(loView.grdCollarsAdvanced, liRow)
        ' The key is cleared before Select, so the assertion shows that Select set it, not
        ' MakeCollar's earlier row click.
        ed.guCollarCde = Guid.Empty
        loView.btnSelect.PerformClick()
        Pump()
        Assert.Equal(Scalar("SELECT collarCde FROM Collars WHERE boreholeID = @p0", "BHDEA1D0"), ed.guCollarCde)
    End Sub
#End Region

#Region "Per-collar tabs"
    <Fact>
    Public Sub AssayWithGradeIsSavedChangedAndDeletedAndDeletingTheGradeKeepsTheAssay()
        Dim lsId = MakeCollar("DEAS")
        Dim ed = Forms.frmDataEditor
        ed.btnAssay.PerformClick()
        ed.btnAssayNew.PerformClick()
        ed.txtAssayFrom.Text = "10.5"
        ed.txtAssayTo.Text = "11"
        ' Lookup items are chosen by their text. A missing item gives IndexOf -1, which clears the
        ' selection instead of choosing one.
        ed.cmbAssayUom.SelectedIndex = ed.cmbAssayUom.Items.IndexOf("m")
        ed.cmbAssayReef.SelectedIndex = ed.cmbAssayReef.Items.IndexOf("MR")
        ed.btnAssayApply.PerformClick()
        Pump()
        ' Values reads the bound column as text, so 10.5 must come back as "10.5".
        Assert.Equal({"10.5"}, Values(ed.grdAssays, "dFrom"))
        ClickRow(ed.grdAssays, 0)
        Assert.Equal("11", ed.txtAssayTo.Text)
        Assert.Equal("MR", ed.cmbAssayReef.Text)
        ' The assay's key is kept so the test can check later that deleting its grade leaves the
        ' assay alone.
        Dim luAssay = ed.guAssayCde
        ed.txtAssayTo.Text = "11.25"
        ed.btnAssayApply.PerformClick()
        Pump()
        Assert.Equal({"11.25"}, Values(ed.grdAssays, "dTo"))

        ' A grade of the assay
        ClickRow(ed.grdAssays, 0)
        ed.btnAssayGradesNew.PerformClick()
        ed.cmbAssayCommodity.SelectedIndex = ed.cmbAssayCommodity.Items.IndexOf("Au")
        ed.txtAssayGradeValue.Text = "7.5"
        ed.cmbAssayGradeUom.SelectedIndex = ed.cmbAssayGradeUom.Items.IndexOf("g/t")
        ed.btnAssayGradeApply.PerformClick()
        Pump()
        Assert.Equal({"Au"}, Values(ed.grdAssaysGrades, "mineralAbbr"))
        ClickRow(ed.grdAssaysGrades, 0)
        Assert.Equal("7.5", ed.txtAssayGradeValue.Text)
        Assert.Equal("g/t", ed.cmbAssayGradeUom.Text)
        ed.txtAssayGradeValue.Text = "8.25"
        ed.btnAssayGradeApply.PerformClick()
        Pump()
        Assert.Equal({"8.25"}, Values(ed.grdAssaysGrades, "gradeValue"))

        ' Deleting the grade leaves its assay
        ClickRow(ed.grdAssaysGrades, 0)
        ' The grade's key is read right after its row is clicked, while it is the current grade.
        Dim luGrade = ed.guAssaysGradesCde
        Answer("Yes")
        ed.btnAssayGradeDelete.PerformClick()
        Pump()
        ' The grade's soft delete must not reach its assay: the assay stays live and still shows
        ' once in its grid.
        Assert.Empty(Values(ed.grdAssaysGrades, "gradeCde"))
        Assert.True(IsDeleted("AssaysGrades", "gradeCde", luGrade))
        Assert.False(IsDeleted("Assays", "assayCde", luAssay))
        Assert.Equal(1, Values(ed.grdAssays, "assayCde").Count)

        ClickRow(ed.grdAssays, 0)
        Answer("Yes")
        ed.btnAssayDelete.PerformClick()
        Pump()
        Assert.Empty(Values(ed.grdAssays, "assayCde"))
        Assert.True(IsDeleted("Assays", "assayCde", luAssay))
    End Sub

    <Fact>
    Public Sub CoreInfoIsSavedChangedAndDeleted()
        MakeCollar("DECI")
        Dim ed = Forms.frmDataEditor
        ed.btnCoreInfo.PerformClick()
        ed.btnCoreNew.PerformClick()
        ed.txtCoreFrom.Text = "0"
        ed.txtCoreTo.Text = "25.5"
        ed.cmbCoreUOM.SelectedIndex = ed.cmbCoreUOM.Items.IndexOf("m")
        ed.txtCoreCoreSize.Text = "47.6"
        ed.cmbCoreContractor.SelectedIndex = ed.cmbCoreContractor.Items.IndexOf("Contract Drilling")
        ed.cmbCoreRodType.SelectedIndex = ed.cmbCoreRodType.Items.IndexOf("NQ")
        ' Text where a number belongs is refused
        ed.txtCoreCoreSize.Text = "NQ size"
        Answer("OK")
        ed.btnCoreApply.PerformClick()
        Pump()
        Assert.Equal("Please enter numeric values in the numeric fields.", Messages.Last)
        ' The refused Apply must leave the grid without any core row.
        Assert.Empty(Values(ed.grdCoreInfo, "coreCde"))
        ' With a valid size the same entries are applied again, and this time the row must be
        ' saved.
        ed.txtCoreCoreSize.Text = "47.6"
        ed.btnCoreApply.PerformClick()
        Pump()
        Assert.Equal({"25.5"}, Values(ed.grdCoreInfo, "dTo"))
        ClickRow(ed.grdCoreInfo, 0)
        Assert.Equal("47.6", ed.txtCoreCoreSize.Text)
        Assert.Equal("NQ", ed.cmbCoreRodType.Text)
        Assert.Equal("Contract Drilling", ed.cmbCoreContractor.Text)
        Dim luCore = ed.guCoreInfoCde
        ed.txtCoreRemarks.Text = "Broken at 12 m"
        ed.btnCoreApply.PerformClick()
        Pump()
        Assert.Equal({"Broken at 12 m"}, Values(ed.grdCoreInfo, "remarks"))

        ClickRow(ed.grdCoreInfo, 0)
        Answer("Yes")
        ed.btnCoreDelete.PerformClick()
        Pump()
        Assert.Empty(Values(ed.grdCoreInfo, "coreCde"))
        Assert.True(IsDeleted("CoreInfo", "coreCde", luCore))
    End Sub

    <Fact>
    Public Sub GeologyIsSavedChangedAndDeleted()
        MakeCollar("DEGE")
        Dim ed = Forms.frmDataEditor
        ed.btnGeology.PerformClick()
        ed.btnGeologyNew.PerformClick()
        ed.txtGeologyFrom.Text = "3"
        ed.txtGeologyTo.Text = "4.2"
        ed.cmbGeologyUOM.SelectedIndex = ed.cmbGeologyUOM.Items.IndexOf("m")
        ed.cmbGeologyReef.SelectedIndex = ed.cmbGeologyReef.Items.IndexOf("Main Reef")
        ed.cmbGeologyLithology.SelectedIndex = ed.cmbGeologyLithology.Items.IndexOf("Conglomerate")
        ed.cmbGeologyGeologist.SelectedIndex = ed.cmbGeologyGeologist.Items.IndexOf(Geologist)
        ed.txtGeologyAmount.Text = "5"
        ed.btnGeologyApply.PerformClick()
        Pump()
        Assert.Equal({"Conglomerate"}, Values(ed.grdGeology, "lithologyDesc"))
        ' After Apply the amount box is empty, so the saved amount is checked by clicking the row
        ' back in.
        Assert.Equal("", ed.txtGeologyAmount.Text)
        ClickRow(ed.grdGeology, 0)
        Assert.Equal("4.2", ed.txtGeologyTo.Text)
        Assert.Equal("5", ed.txtGeologyAmount.Text)
        Assert.Equal(Geologist, ed.cmbGeologyGeologist.Text)
        Assert.Equal("Main Reef", ed.cmbGeologyReef.Text)
        Dim luGeology = ed.guGeologyCde
        ' Only the lithology changes, and the grid must show the new one in place of the old.
        ed.cmbGeologyLithology.SelectedIndex = ed.cmbGeologyLithology.Items.IndexOf("Quartzite")
        ed.btnGeologyApply.PerformClick()
        Pump()
        Assert.Equal({"Quartzite"}, Values(ed.grdGeology, "lithologyDesc"))

        ClickRow(ed.grdGeology, 0)
        Answer("Yes")
        ed.btnGeologyDelete.PerformClick()
        Pump()
        Assert.Empty(Values(ed.grdGeology, "geologyCde"))
        Assert.True(IsDeleted("Geology", "geologyCde", luGeology))
    End Sub

    <Fact>
    Public Sub RecoveryIsSavedChangedAndDeleted()
        MakeCollar("DERE")
        Dim ed = Forms.frmDataEditor
        ed.btnRecovery.PerformClick()
        ed.btnRecoveryNew.PerformClick()
        ed.txtRecoveryFrom.Text = "0"
        ed.txtRecoveryTo.Text = "3"
        ed.cmbRecoveryUom.SelectedIndex = ed.cmbRecoveryUom.Items.IndexOf("m")
        ed.txtRecoveryCoreLength.Text = "2.85"
        ed.btnRecoveryApply.PerformClick()
        Pump()
        Assert.Equal({"2.85"}, Values(ed.grdRecovery, "coreLength"))
        ' Saved without an RQD, the record still shows
        ClickRow(ed.grdRecovery, 0)
        Assert.Equal("3", ed.txtRecoveryTo.Text)
        ' An RQD left blank reads back as an empty box, not as 0.
        Assert.Equal("", ed.txtRQD.Text)
        Dim luRecovery = ed.guRecoveryCde
        ed.txtRQD.Text = "87.5"
        ed.btnRecoveryApply.PerformClick()
        Pump()
        ' A second Apply on the same row sets the RQD, and the grid still holds one row.
        Assert.Equal({"87.5"}, Values(ed.grdRecovery, "RQD"))
        ClickRow(ed.grdRecovery, 0)
        Assert.Equal("87.5", ed.txtRQD.Text)

        Answer("Yes")
        ed.btnRecoveryDelete.PerformClick()
        Pump()
        Assert.Empty(Values(ed.grdRecovery, "recoveryCde"))
        Assert.True(IsDeleted("Recovery", "recoveryCde", luRecovery))
    End Sub

    <Fact>
    Public Sub StratigraphyIsSavedChangedAndDeleted()
        MakeCollar("DEST")
        Dim ed = Forms.frmDataEditor
        ed.btnStrat.PerformClick()
        ed.btnStratNew.PerformClick()
        ed.txtStratFrom.Text = "4.2"
        ed.txtStratTo.Text = "5"
        ed.cmbStratUOM.SelectedIndex = ed.cmbStratUOM.Items.IndexOf("m")
        ed.cmbStratType.SelectedIndex = ed.cmbStratType.Items.IndexOf("Reef")
        ed.btnStratApply.PerformClick()
        Pump()
        Assert.Equal({"Reef"}, Values(ed.grdStrat, "stratDesc"))
        ClickRow(ed.grdStrat, 0)
        Assert.Equal("4.2", ed.txtStratFrom.Text)
        Dim luStrat = ed.guStratCde
        ed.cmbStratType.SelectedIndex = ed.cmbStratType.Items.IndexOf("Footwall")
        ed.btnStratApply.PerformClick()
        Pump()
        Assert.Equal({"Footwall"}, Values(ed.grdStrat, "stratDesc"))

        ClickRow(ed.grdStrat, 0)
        ' No answer is given before this delete, so the test expects it to go ahead without a
        ' confirmation.
        ed.btnStratDelete.PerformClick()
        Pump()
        Assert.Empty(Values(ed.grdStrat, "stratCde"))
        Assert.True(IsDeleted("Stratigraphy", "stratCde", luStrat))
    End Sub

    <Fact>
    Public Sub SurveyIsSavedChangedAndDeleted()
        MakeCollar("DESU")
        Dim ed = Forms.frmDataEditor
        ed.btnSurvey.PerformClick()
        ed.btnSurveyNew.PerformClick()
        ed.txtSurveyDepth.Text = "50"
        ed.cmbSurveyUOM.SelectedIndex = ed.cmbSurveyUOM.Items.IndexOf("m")
        ed.txtSurveyBearing.Text = "120.5"
        ' A negative dip and declination check that signed values survive the save and the reload.
        ed.txtSurveyDip.Text = "-85"
        ed.txtSurveyMagneticDeclination.Text = "-18.2"
        ed.btnSurveyApply.PerformClick()
        Pump()
        Assert.Equal({"120.5"}, Values(ed.grdSurvey, "bearing"))
        ClickRow(ed.grdSurvey, 0)
        Assert.Equal("-85", ed.txtSurveyDip.Text)
        Dim luSurvey = ed.guSurveyCde
        ed.txtSurveyDip.Text = "-84"
        ed.btnSurveyApply.PerformClick()
        Pump()
        Assert.Equal({"-84"}, Values(ed.grdSurvey, "dip"))

        ClickRow(ed.grdSurvey, 0)
        Answer("Yes")
        ed.btnSurveyDelete.PerformClick()
        Pump()
        Assert.Empty(Values(ed.grdSurvey, "surveyDownholeCde"))
        Assert.True(IsDeleted("SurveyDownhole", "surveyDownholeCde", luSurvey))
    End Sub
#End Region

#Region "Data sets"
    <Fact>
    Public Sub DataSetInUseEnablesOnlyItsTablesAndStopUsingEnablesAll()
        Dim luSet = MakeDataSet("DE assay and geology", True, True)
        Dim ed = Forms.frmDataEditor
        ' Data set rows are found by their key as text, not by name.
        ClickRow(ed.grdDataSets, RowOf(ed.grdDataSets, "desurveyCde", luSet.ToString))
        ed.btnDataSetUse.PerformClick()
        Pump()
        Assert.Equal("DE assay and geology", ed.lblDataSetName.Text)
        Assert.False(ed.pnlDataSets.Visible)
        ' The set uses only the assay and geology tables, so only those tabs must stay enabled.
        ' The collar range box is also disabled while a set is in use.
        Assert.True(ed.btnAssay.Enabled)
        Assert.True(ed.btnGeology.Enabled)
        Assert.False(ed.btnCoreInfo.Enabled)
        Assert.False(ed.btnSurvey.Enabled)
        Assert.False(ed.txtCollarRange.Enabled)

        ' Stop must show the panel again and enable every tab and the range box.
        ed.btnDataSetStop.PerformClick()
        Pump()
        Assert.True(ed.pnlDataSets.Visible)
        Assert.True(ed.btnCoreInfo.Enabled)
        Assert.True(ed.btnSurvey.Enabled)
        Assert.True(ed.txtCollarRange.Enabled)
    End Sub

    <Fact>
    Public Sub DataSetIsEditedAndDeleted()
        Dim luSet = MakeDataSet("DE to edit", True, False)
        Dim ed = Forms.frmDataEditor
        ClickRow(ed.grdDataSets, RowOf(ed.grdDataSets, "desurveyCde", luSet.ToString))
        ' The handler first checks that the window opened with the set's stored name and assay
        ' flag, then renames the set and turns on the survey table.
        Answer(Sub(f)
                   Dim loSet = DirectCast(f, frmDataEditorDataSets)
                   Assert.Equal("DE to edit", loSet.txtDataSetName.Text)
                   Assert.True(loSet.chkUseAssayTable.Checked)
                   loSet.txtDataSetName.Text = "DE edited"
                   loSet.chkUseSurveyTable.Checked = True
                   loSet.btnOK.PerformClick()
               End Sub)
        ed.btnDataSetEdit.PerformClick()
        Pump()
        Assert.Contains("DE edited", Values(ed.grdDataSets, "desurveyDesc"))
        ' The survey flag is read back from Desurvey by the set's key.
        Assert.True(CBool(Scalar("SELECT useSurveyTable FROM Desurvey WHERE desurveyCde = @p0", luSet)))

        ClickRow(ed.grdDataSets, RowOf(ed.grdDataSets, "desurveyCde", luSet.ToString))
        Answer("Yes")
        ed.btnDataSetDelete.PerformClick()
        Pump()
        Assert.Equal(-1, RowOf(ed.grdDataSets, "desurveyCde", luSet.ToString))
        Assert.True(IsDeleted("Desurvey", "desurveyCde", luSet))
    End Sub

    ' The filter window of a tab, acted on through poAction
    Private Sub WithFilter(ByVal poAction As Action(Of frmDataEditorFilter))
        ' Runs poAction on the filter window, then presses its OK, so each caller only describes
        ' the change to the filter.
        Answer(Sub(f)
                   poAction(DirectCast(f, frmDataEditorFilter))
                   DirectCast(f, frmDataEditorFilter).btnOK.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub DataSetFilterNarrowsTheAssayGridUntilRemoved()
        Dim luSet = MakeDataSet("DE filtered", True, False)
        Dim ed = Forms.frmDataEditor
        ' MakeCollar reopens the editor, and the set is put in use only after both assays are
        ' entered, so they are saved with no data set in use.
        MakeCollar("DEFI")
        ed.btnAssay.PerformClick()
        ' Two assays, from 1 to 1.5 and from 5 to 5.5, so a From > 3 filter must keep only the
        ' second.
        For Each lsFrom In {"1", "5"}
            ed.btnAssayNew.PerformClick()
            ed.txtAssayFrom.Text = lsFrom
            ed.txtAssayTo.Text = lsFrom & ".5"
            ed.cmbAssayUom.SelectedIndex = 0
            ed.cmbAssayReef.SelectedIndex = 0
            ed.btnAssayApply.PerformClick()
            Pump()
        Next
        ClickRow(ed.grdDataSets, RowOf(ed.grdDataSets, "desurveyCde", luSet.ToString))
        ed.btnDataSetUse.PerformClick()
        Pump()
        ' With the set in use, the collar is selected again and its assay tab reopened, so the
        ' grid shows the set's view of this collar.
        ClickRow(ed.grdCollars, RowOf(ed.grdCollars, "boreholeID", "BHDEFID0"))
        ed.btnAssay.PerformClick()
        Pump()
        Assert.Equal({"1", "5"}, Values(ed.grdAssays, "dFrom"))

        ' From greater than 3 keeps the second assay
        WithFilter(Sub(loFilter)
                       loFilter.btnAdd.PerformClick()
                       loFilter.cmbColumnName.SelectedIndex = loFilter.cmbColumnName.Items.IndexOf("dFrom")
                       loFilter.cmbOperator.SelectedIndex = loFilter.cmbOperator.Items.IndexOf("Greater Than (>)")
                       loFilter.txtValue.Text = "3"
                       loFilter.btnApply.PerformClick()
                   End Sub)
        ed.btnAssayFilter.PerformClick()
        Pump()
        Assert.Equal({"5"}, Values(ed.grdAssays, "dFrom"))
        ' One filter level must leave exactly one DesurveyFilters row for the set.
        Assert.Equal(1, CInt(Scalar("SELECT count(*) FROM DesurveyFilters WHERE desurveyCde = @p0", luSet)))

        WithFilter(Sub(loFilter)
                       loFilter.btnAdd.PerformClick()
                       loFilter.cmbColumnName.SelectedIndex = loFilter.cmbColumnName.Items.IndexOf("boreholeID")
                       loFilter.cmbOperator.SelectedIndex = loFilter.cmbOperator.Items.IndexOf("Does Not Equal (<>)")
                       loFilter.txtValue.Text = "BHDEFID0"
                       loFilter.btnApply.PerformClick()
                   End Sub)
        ' A second level, with its own operator and a text value, is joined with OR
        ed.btnAssayFilter.PerformClick()
        Pump()
        ' The second level gives dFrom > 3 OR boreholeID <> BHDEFID0. For this collar's rows the
        ' second term is false, so the result is still only the assay from 5.
        Assert.Equal({"5"}, Values(ed.grdAssays, "dFrom"))

        ' Removing both levels shows every assay again; the removal asks first, so it is clicked
        ' once the filter window's own answer is done
        For i = 1 To 2
            ' Each pass removes the top level. Yes answers the removal's question, and a further
            ' handler presses OK on a filter window. BeginInvoke posts the Remove click, so it
            ' runs only after this handler has returned.
            Answer(Sub(f)
                       Dim loFilter = DirectCast(f, frmDataEditorFilter)
                       ClickRow(loFilter.grdFilters, 0)
                       Answer("Yes")
                       Answer(Sub(g) DirectCast(g, frmDataEditorFilter).btnOK.PerformClick())
                       f.BeginInvoke(New Action(Sub() loFilter.btnRemove.PerformClick()))
                   End Sub)
            ed.btnAssayFilter.PerformClick()
            Pump()
        Next
        ' After two removals, no filter rows remain for the set and both assays show again.
        Assert.Equal(0, CInt(Scalar("SELECT count(*) FROM DesurveyFilters WHERE desurveyCde = @p0", luSet)))
        Assert.Equal({"1", "5"}, Values(ed.grdAssays, "dFrom"))
        ' Stop puts the set away here, so it is not left in use for the next test.
        ed.btnDataSetStop.PerformClick()
        Pump()
    End Sub

    <Fact>
    Public Sub ViewAndSortHidesTheUncheckedColumns()
        MakeCollar("DEVS")
        Dim ed = Forms.frmDataEditor
        ed.btnGeology.PerformClick()
        ' The grid column's index is used as the item index in the view window's checklist. This
        ' relies on both listing the columns in the same order.
        Dim liColumn = ed.grdGeology.Columns("lithologyDesc").Index
        Assert.True(ed.grdGeology.Columns(liColumn).Visible)
        Answer(Sub(f)
                   Dim loView = DirectCast(f, frmDataEditorViewAndSort)
                   loView.lstColumnsView.SetItemChecked(liColumn, False)
                   loView.btnOK.PerformClick()
               End Sub)
        ed.btnGeologyViewAndSort.PerformClick()
        Pump()
        Assert.False(ed.grdGeology.Columns(liColumn).Visible)
        ' Checking the item again must make the column visible once more, leaving the grid as
        ' later tests expect it.
        Answer(Sub(f)
                   Dim loView = DirectCast(f, frmDataEditorViewAndSort)
                   loView.lstColumnsView.SetItemChecked(liColumn, True)
                   loView.btnOK.PerformClick()
               End Sub)
        ed.btnGeologyViewAndSort.PerformClick()
        Pump()
        Assert.True(ed.grdGeology.Columns(liColumn).Visible)
    End Sub
#End Region

#Region "Import data from labs"
    <Fact>
    Public Sub LabImportMarksRowsWhoseHoleIsNotInTheDatabase()
        Dim lsKnown = MakeCollar("DELAB")
        ' The CSV has a fixed name in the temp folder and is overwritten on each run.
        Dim lsFile = IO.Path.Combine(IO.Path.GetTempPath(), "DataEditorTests_lab.csv")
        ' One row names the collar just made and the other names a hole that does not exist, so
        ' exactly one row should be marked.
        IO.File.WriteAllLines(lsFile, {"HoleID,ProjectCode,SampFrom,SampTo,SampleType,Au_FA_ppm",
                                       lsKnown & ",EXP,10,11,Core,7.5",
                                       "BHNOSUCHD0,EXP,1,2,Core,0.2"})
        ' The file dialog the window opens with gets the file's path in its name box, then Open
        Answer(Sub(f)
                   ' The path is typed into every ComboBox on the dialog and on its direct child
                   ' controls, then Open is clicked. Controls nested deeper than that are not
                   ' searched.
                   For Each loBox In f.Controls.OfType(Of ComboBox)().Concat(f.Controls.OfType(Of Control).SelectMany(Function(c) c.Controls.OfType(Of ComboBox)()))
                       loBox.Text = lsFile
                   Next
                   Click(f, "Open")
               End Sub)
        Forms.frmMain.mnuImportDataFromLabs.PerformClick()
        Pump()
        Dim loImport = Forms.frmImportDataFromLabs
        ' Both rows are expected to load in file order, with Import enabled, before anything is
        ' checked against the database.
        Assert.Equal({lsKnown, "BHNOSUCHD0"}, Values(loImport.grdData, "HoleID"))
        Assert.True(loImport.cmdImport.Enabled)

        Answer("OK")
        loImport.cmdImport.PerformClick()
        Pump()
        Assert.Equal("Import Completed!", Messages.Last)
        ' After the import, only the row whose hole has no collar is painted red; the known hole's
        ' row keeps another color.
        Assert.NotEqual(Drawing.Color.Red, loImport.grdData.Rows(0).DefaultCellStyle.BackColor)
        Assert.Equal(Drawing.Color.Red, loImport.grdData.Rows(1).DefaultCellStyle.BackColor)
        loImport.cmdCancel.PerformClick()
        Pump()
    End Sub
#End Region
End Class
