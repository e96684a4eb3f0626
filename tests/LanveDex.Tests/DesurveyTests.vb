' Jobs 5 and 6: the Data Editor merges a data set's tables into its Desurvey tab, desurveys them,
' saves them and shows the saved ones again; and its tabs export their rows to a file.
Public Class DesurveyTests

    Private Shared gbHolesMade As Boolean = False

    ' The code of the first row of a look-up list
    Private Shared Function First(ByVal psTable As String, ByVal psColumn As String) As Object
        Return Scalar("SELECT " & psColumn & " FROM " & psTable & " WHERE NOT deleted LIMIT 1")
    End Function

    Private Shared Function Metre() As Object
        Return Scalar("SELECT uomCde FROM UnitsOfMeasure WHERE uomDesc = @p0", "m")
    End Function

    ' Runs psProc with the values as parameters, NULL up to piArgs, and the user's code last when pbUser
    Private Shared Sub Exec(ByVal psProc As String, ByVal piArgs As Integer, ByVal pbUser As Boolean, ByVal ParamArray poValues() As Object)
        Dim loValues As New List(Of Object)(poValues)
        While loValues.Count < piArgs - If(pbUser, 1, 0)
            loValues.Add(DBNull.Value)
        End While
        If pbUser Then loValues.Add(Forms.frmMain.guUserCde)
        Scalar("EXEC " & psProc & " " & String.Join(", ", Enumerable.Range(0, piArgs).Select(Function(i) "@p" & i)), loValues.ToArray)
    End Sub

    ' A collar with the fields the editor's collar list requires
    Private Shared Function NewCollar(ByVal psHole As String, ByVal prX As Double, ByVal prY As Double, ByVal prZ As Double) As Guid
        Dim loNull As Object = DBNull.Value
        Exec("spInsertCollars", 37, True, psHole, psHole, "0", First("BoreholeTypes", "boreholeTypeCde"), False, prX, prY, prZ, Metre(),
             First("CoordinateSystems", "coordSysCde"), loNull, loNull, loNull, loNull, loNull, loNull, loNull, #1/2/2024#, #1/9/2024#)
        Return Scalar("SELECT collarCde FROM Collars WHERE boreholeID = @p0", psHole)
    End Function

    ' An assay with two grades: prGrade of DsvAu and twice that of DsvAg
    Private Shared Sub NewAssay(ByVal puCollar As Guid, ByVal prFrom As Double, ByVal prTo As Double, ByVal prGrade As Double)
        Exec("spInsertAssays", 6, True, puCollar, prFrom, prTo, First("Reefs", "reefCde"), Metre())
        For Each lsMineral As String In {"DsvAu", "DsvAg"}
            Exec("spInsertAssaysGrades", 5, True, Scalar("SELECT assayCde FROM Assays WHERE collarCde = @p0 AND dFrom = @p1", puCollar, prFrom),
                 Scalar("SELECT mineralCde FROM Minerals WHERE mineralAbbr = @p0", lsMineral), If(lsMineral = "DsvAu", prGrade, 2 * prGrade), Metre())
        Next
    End Sub

    ' Geology whose specific gravity is the value followed through the merge
    Private Shared Sub NewGeology(ByVal puCollar As Guid, ByVal prFrom As Double, ByVal prTo As Double, ByVal prGravity As Double)
        Dim loValues As New List(Of Object) From {puCollar, prFrom, prTo, Metre(), DBNull.Value, DBNull.Value, First("Reefs", "reefCde"),
            First("Lithology", "lithologyCde"), Scalar("SELECT personCde FROM Persons WHERE surname = @p0", "Dsv"), prGravity, DBNull.Value,
            Forms.frmMain.guUserCde}
        While loValues.Count < 30
            loValues.Add(DBNull.Value)
        End While
        loValues.Add(First("StratigraphyTypes", "stratTypeCde"))
        Exec("spInsertGeology", 31, False, loValues.ToArray)
    End Sub

    Private Shared Sub NewSurvey(ByVal puCollar As Guid, ByVal prDepth As Double, ByVal prBearing As Double, ByVal prDip As Double)
        Exec("spInsertSurveyDownhole", 9, True, puCollar, prDepth, Metre(), prBearing, prDip, 0.0)
    End Sub

    ' Hole DSV-A at (1000, 2000, 500): three assays, two geology intervals, a survey at 10 m due
    ' north (bearing 0) dipping 45, one core info, recovery and stratigraphy interval. Hole DSV-B at
    ' (3000, 4000, 600): two assays, one geology interval, inclined surveys at 3 m and 6 m. Each assay
    ' has two grades.
    Private Shared Sub MakeHoles()
        SignIn()
        If gbHolesMade Then Return
        gbHolesMade = True
        Exec("spInsertMinerals", 3, True, "DsvAu", "Desurvey gold")
        Exec("spInsertMinerals", 3, True, "DsvAg", "Desurvey silver")
        Exec("spInsertPersons", 6, False, "Dsv", "Geo", Scalar("SELECT personTypeCde FROM PersonTypes WHERE personTypeDesc = @p0", "Geologist"))
        Dim luA As Guid = NewCollar("DSV-A", 1000, 2000, 500)
        Dim luB As Guid = NewCollar("DSV-B", 3000, 4000, 600)
        NewAssay(luA, 0, 2, 1.5)
        NewAssay(luA, 2, 5, 2.5)
        NewAssay(luA, 5, 10, 3.5)
        NewAssay(luB, 0, 3, 4.5)
        NewAssay(luB, 3, 6, 5.5)
        NewGeology(luA, 0, 4, 2.7)
        NewGeology(luA, 4, 10, 2.9)
        NewGeology(luB, 0, 6, 3.1)
        NewSurvey(luA, 10, 0, 45)
        NewSurvey(luB, 3, 45, 60)
        NewSurvey(luB, 6, 50, 55)
        Exec("spInsertCoreInfo", 9, True, luA, 0.0, 10.0, Metre(), "NQ")
        Exec("spInsertRecovery", 8, True, luA, 0.0, 10.0, Metre(), 9.5)
        Exec("spInsertStratigraphy", 7, True, luA, 0.0, 10.0, Metre(), First("StratigraphyTypes", "stratTypeCde"))
    End Sub

    ' A new data set, made in frmDataEditorDataSets with the tables whose check boxes are named in
    ' psTables and a collar filter that keeps only the DSV holes, in use in the Data Editor
    Private Shared Function UseNewDataSet(ByVal psName As String, ByVal ParamArray psTables() As String) As frmDataEditor
        MakeHoles()
        Forms.frmMain.mnuDataEditor.PerformClick()
        Pump()
        Dim loEditor As frmDataEditor = Forms.frmDataEditor
        If Not loEditor.pnlDataSets.Visible Then loEditor.btnDataSetStop.PerformClick()
        Answer(Sub(f)
                   Dim loForm As frmDataEditorDataSets = CType(f, frmDataEditorDataSets)
                   loForm.txtDataSetName.Text = psName
                   For Each lsTable As String In psTables
                       CType(loForm.Controls.Find("chkUse" & lsTable & "Table", True)(0), CheckBox).Checked = True
                   Next
                   loForm.btnOK.PerformClick()
               End Sub)
        loEditor.btnDataSetNew.PerformClick()
        Pump()
        Dim luDataSet As Guid = Scalar("SELECT desurveyCde FROM Desurvey WHERE desurveyDesc = @p0", psName)
        Exec("spInsertDesurveyFilters", 5, False, luDataSet, "Collars", "boreholeID", "Contains (LIKE)", "DSV-%")
        For Each loRow As DataGridViewRow In loEditor.grdDataSets.Rows
            If luDataSet.Equals(loRow.Cells(0).Value) Then loEditor.grdDataSets.CurrentCell = loRow.Cells(1)
        Next
        loEditor.btnDataSetUse.PerformClick()
        Pump()
        Return loEditor
    End Function

    ' The value under the last column headed psHeader, as clsDesurveyCalcs finds its columns
    Private Shared Function Cell(ByVal pgGrid As DataGridView, ByVal psHeader As String, ByVal piRow As Integer) As Object
        For lColumn As Integer = pgGrid.ColumnCount - 1 To 0 Step -1
            If pgGrid.Columns(lColumn).HeaderText = psHeader Then Return pgGrid.Item(lColumn, piRow).Value
        Next
        Throw New ArgumentException("No column " & psHeader)
    End Function

    ' Each data row as "hole from-to", leaving out the new-row placeholder
    Private Shared Function Intervals(ByVal pgGrid As DataGridView) As String
        Dim lsRows As New List(Of String)
        For lRow As Integer = 0 To pgGrid.RowCount - 1
            If lRow <> pgGrid.NewRowIndex Then lsRows.Add(String.Format("{0} {1}-{2}", Cell(pgGrid, "Borehole ID", lRow), Cell(pgGrid, "From", lRow), Cell(pgGrid, "To", lRow)))
        Next
        Return String.Join(", ", lsRows)
    End Function

    <Fact>
    Public Sub MergeAndDesurveyGivesARowPerAssayWithItsGeologyAndPositions()
        Dim loEditor As frmDataEditor = UseNewDataSet("DSV merge", "Assay", "Geology", "Survey")
        Answer("Yes")
        Answer("OK")
        loEditor.btnDesurvey.PerformClick()
        Pump()
        Dim lg As DataGridView = loEditor.grdDesurvey

        Assert.Equal("This data set has not been merged and desurveyed.  Would you like to merge and desurvey the data now?", Messages(Messages.Count - 2))
        Assert.Equal("The desurvey process has been completed.  A total of 5 records have been processed.", Messages.Last)
        ' One row per assay, holding both of its grades, and no row besides
        Assert.Equal("DSV-A 0-2, DSV-A 2-5, DSV-A 5-10, DSV-B 0-3, DSV-B 3-6", Intervals(lg))
        ' Geology of the interval holding each assay's midpoint: 1 and 3.5 in 0-4, 7.5 in 4-10
        Assert.Equal({2.7, 2.7, 2.9, 3.1, 3.1}, Enumerable.Range(0, 5).Select(Function(r) Math.Round(CDbl(Cell(lg, "Specific Gravity", r)), 3)))
        Assert.Equal({1.5, 2.5, 3.5, 4.5, 5.5}, Enumerable.Range(0, 5).Select(Function(r) CDbl(Cell(lg, "DSVAU", r))))
        Assert.Equal({3.0, 5.0, 7.0, 9.0, 11.0}, Enumerable.Range(0, 5).Select(Function(r) CDbl(Cell(lg, "DSVAG", r))))
        Assert.Equal({45.0, 50.0}, {CDbl(Cell(lg, "Bearing", 3)), CDbl(Cell(lg, "Bearing", 4))})

        ' Each hole starts at its own collar and each interval where the one above ended
        Assert.Equal({1000.0, 2000.0, 500.0}, {CDbl(Cell(lg, "X Start", 0)), CDbl(Cell(lg, "Y Start", 0)), CDbl(Cell(lg, "Z Start", 0))})
        Assert.Equal(Cell(lg, "X End", 0), Cell(lg, "X Start", 1))
        Assert.Equal({3000.0, 4000.0, 600.0}, {CDbl(Cell(lg, "X Start", 3)), CDbl(Cell(lg, "Y Start", 3)), CDbl(Cell(lg, "Z Start", 3))})
        ' DSV-B 0-3 by hand: bearing 45 and dip 60 over 3 m go 1.5 m across, half of it east and half
        ' north (times the square root of 2), and 3 sin 60 = 2.598 m down
        Assert.Equal(3000 + 1.5 * Math.Sqrt(0.5), CDbl(Cell(lg, "X End", 3)), 6)
        Assert.Equal(4000 + 1.5 * Math.Sqrt(0.5), CDbl(Cell(lg, "Y End", 3)), 6)
        Assert.Equal(600 - 3 * Math.Sqrt(3) / 2, CDbl(Cell(lg, "Z End", 3)), 6)
        ' DSV-A runs due north at 45: X stays at the collar, and over 10 m Y goes north and Z goes down
        ' by 10 sin 45
        Assert.Equal(1000.0, CDbl(Cell(lg, "X End", 2)), 6)
        Assert.Equal(2000 + 10 * Math.Sqrt(0.5), CDbl(Cell(lg, "Y End", 2)), 6)
        Assert.Equal(500 - 10 * Math.Sqrt(0.5), CDbl(Cell(lg, "Z End", 2)), 6)
    End Sub

    <Fact>
    Public Sub MergeWithoutAssayAndGeologyTakesNoGeologyFromAnEarlierMerge()
        For Each lsTable As String In {"Geology", "CoreInfo"}
            Dim loEditor As frmDataEditor = UseNewDataSet("DSV " & lsTable, lsTable)
            Answer("Yes")
            Answer("OK")
            loEditor.btnDesurvey.PerformClick()
            Pump()
            ' Mono's grid cannot drop the columns around a current cell
            loEditor.grdDesurvey.CurrentCell = Nothing
        Next
        Assert.Equal("DSV-A 0-10", Intervals(Forms.frmDataEditor.grdDesurvey))
    End Sub

    <Fact>
    Public Sub SavedDesurveyIsShownAgainFromTheDatabase()
        Dim loEditor As frmDataEditor = UseNewDataSet("DSV save", "Assay", "Geology", "Survey")
        Answer("No")
        loEditor.btnDesurvey.PerformClick()
        Pump()
        Assert.Equal(0, loEditor.grdDesurvey.ColumnCount)
        Answer("Yes")
        Answer("OK")
        loEditor.btnDesurveyUpdate.PerformClick()
        Pump()
        Dim lsMerged As String = Intervals(loEditor.grdDesurvey)
        Dim lsXEnd As String = Convert.ToString(Cell(loEditor.grdDesurvey, "X End", 4))
        Dim lsHeaders = loEditor.grdDesurvey.Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible).Select(Function(c) c.HeaderText).ToList

        Answer("OK")
        loEditor.btnDesurveySave.PerformClick()
        Pump()
        Assert.Equal("Finished saving/uploading the desurvey file to the database.", Messages.Last)
        Dim lsFolder As String = IO.Path.GetDirectoryName(GetType(frmDataEditor).Assembly.Location)
        Assert.True(IO.File.Exists(IO.Path.Combine(lsFolder, "Temp", "Desurvey.csv")))
        Assert.Equal(lsHeaders.Count, IO.File.ReadAllLines(IO.Path.Combine(lsFolder, "Temp", "Desurvey.csv"))(0).Split(","c).Length)

        Dim liMessages As Integer = Messages.Count
        loEditor.btnDesurvey.PerformClick()
        Pump()
        Assert.Equal(liMessages, Messages.Count)
        Assert.Equal(lsHeaders, loEditor.grdDesurvey.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.HeaderText))
        Assert.Equal(lsMerged, Intervals(loEditor.grdDesurvey))
        Assert.Equal(lsXEnd, Cell(loEditor.grdDesurvey, "X End", 4))
    End Sub

    ' Answers the SaveFileDialog with a path in the temporary folder and returns that path
    Private Shared Function SaveExportAs(ByVal psDefaultName As String) As String
        Dim lsFile As String = IO.Path.Combine(IO.Path.GetTempPath(), "DesurveyTests-" & Guid.NewGuid.ToString & IO.Path.GetExtension(psDefaultName))
        Answer(Sub(f)
                   For Each loControl As Control In f.Controls
                       If loControl.Text = psDefaultName Then loControl.Text = lsFile
                   Next
                   Click(f, "Save")
               End Sub)
        Forms.frmDataExport.btnExport.PerformClick()
        Pump()
        Return lsFile
    End Function

    ' Answers frmDataExportOptions: all collars or the current one, in format piFormat
    Private Shared Sub ChooseExport(ByVal pbAllCollars As Boolean, ByVal piFormat As Integer)
        Answer(Sub(f)
                   Dim loOptions As frmDataExportOptions = CType(f, frmDataExportOptions)
                   loOptions.rbtAllCollars.Checked = pbAllCollars
                   loOptions.rbtCurrentCollar.Checked = Not pbAllCollars
                   loOptions.cmbFormat.SelectedIndex = piFormat
                   Click(f, "OK")
               End Sub)
    End Sub

    <Fact>
    Public Sub AssayExportWritesTheShownGridToTheChosenFile()
        Dim loEditor As frmDataEditor = UseNewDataSet("DSV assay export", "Assay")
        loEditor.btnAssay.PerformClick()
        Pump()
        ChooseExport(True, 1)
        loEditor.btnAssayExport.PerformClick()
        Pump()
        Dim lg As DataGridView = Forms.frmDataExport.grdExport
        Assert.Equal("DSV-A 0-2, DSV-A 2-5, DSV-A 5-10, DSV-B 0-3, DSV-B 3-6", Intervals(lg))

        Dim lsFile As String = SaveExportAs("Assays.txt")
        Dim lsLines() As String = IO.File.ReadAllLines(lsFile)
        IO.File.Delete(lsFile)
        Assert.Equal(String.Join(vbTab, lg.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.HeaderText)), lsLines(0))
        Assert.Equal(6, lsLines.Length)
        For lRow As Integer = 0 To 4
            Assert.Equal(String.Join(vbTab, lg.Rows(lRow).Cells.Cast(Of DataGridViewCell).Select(Function(c) Convert.ToString(c.Value))), lsLines(lRow + 1))
        Next
        Assert.StartsWith("Borehole ID" & vbTab & "From" & vbTab & "To" & vbTab & "Reef Type" & vbTab & "DSVAU", lsLines(0))
        Assert.StartsWith("DSV-B" & vbTab & "3" & vbTab & "6" & vbTab & "MR" & vbTab & "5.5", lsLines(5))
        Forms.frmDataExport.Close()
    End Sub

    ' Each hole's row count in the export window's grid, e.g. "DSV-A 3"
    Private Shared Function ExportedHoles() As String
        Dim lg As DataGridView = Forms.frmDataExport.grdExport
        Dim lsHoles As New List(Of String)
        For lRow As Integer = 0 To lg.RowCount - 1
            If lRow <> lg.NewRowIndex Then lsHoles.Add(Convert.ToString(Cell(lg, "Borehole ID", lRow)))
        Next
        Forms.frmDataExport.Close()
        Return String.Join(", ", lsHoles.Where(Function(s) s.StartsWith("DSV-")).GroupBy(Function(s) s).Select(Function(g) g.Key & " " & g.Count))
    End Function

    <Fact>
    Public Sub EachTabExportsTheCurrentCollarOrAllCollars()
        Dim loEditor As frmDataEditor = UseNewDataSet("DSV exports", "Assay", "CoreInfo", "Geology", "Recovery", "Stratigraphy", "Survey")
        Dim loTabs = {
            ({loEditor.btnAssay, loEditor.btnAssayExport, "Assays", "DSV-A 3", "DSV-A 3, DSV-B 2"}),
            ({loEditor.btnCoreInfo, loEditor.btnCoreInfoExport, "Core Info", "DSV-A 1", "DSV-A 1"}),
            ({loEditor.btnGeology, loEditor.btnGeologyExport, "Geology", "DSV-A 2", "DSV-A 2, DSV-B 1"}),
            ({loEditor.btnRecovery, loEditor.btnRecoveryExport, "Recovery", "DSV-A 1", "DSV-A 1"}),
            ({loEditor.btnStrat, loEditor.btnStratExport, "Stratigraphy", "DSV-A 1", "DSV-A 1"}),
            ({loEditor.btnSurvey, loEditor.btnSurveyExport, "Survey", "DSV-A 1", "DSV-A 1, DSV-B 2"})}
        For Each loTab As Object() In loTabs
            CType(loTab(0), Button).PerformClick()
            Pump()
            For Each lbAll As Boolean In {False, True}
                ChooseExport(lbAll, 0)
                CType(loTab(1), Button).PerformClick()
                Pump()
                Assert.Equal("Export " & loTab(2), Forms.frmDataExport.Text)
                Assert.Equal(loTab(If(lbAll, 4, 3)), ExportedHoles())
            Next
        Next

        ' The advanced collar view exports all the collars it lists
        loEditor.btnCollar.PerformClick()
        loEditor.btnCollarsFilter.PerformClick()
        Pump()
        Answer("OK")
        Forms.frmDataEditorFilterCollars.btnExport.PerformClick()
        Pump()
        Assert.Equal("Export Collars", Forms.frmDataExport.Text)
        Assert.Equal("DSV-A 1, DSV-B 1", ExportedHoles())

        ' The desurvey export takes the Desurvey tab's rows as they are shown
        Answer("Yes")
        Answer("OK")
        loEditor.btnDesurvey.PerformClick()
        Pump()
        loEditor.btnDesurveyExport.PerformClick()
        Pump()
        Assert.Equal("Export Desurvey", Forms.frmDataExport.Text)
        Assert.Equal("DSV-A 3, DSV-B 2", ExportedHoles())
    End Sub

    ' A grid with the given headers and rows, as the merge stages pass them on
    Private Shared Function Grid(ByVal psHeaders As String, ByVal ParamArray poRows()() As Object) As DataGridView
        Dim lg As New DataGridView
        For Each lsHeader As String In psHeaders.Split(","c)
            lg.Columns.Add(lsHeader.Replace(" ", ""), lsHeader)
        Next
        For Each loRow As Object() In poRows
            lg.Rows.Add(loRow)
        Next
        Return lg
    End Function

    <Fact>
    Public Sub MergeTakesTheIntervalHoldingTheMidpointInTheSameHoleOnly()
        Dim lgAssays As DataGridView = Grid("Borehole ID,From,To,Grade", {"X", 0, 2, 1.5}, {"X", 2, 4, 2.5}, {"Y", 0, 2, 3.5})
        Dim lgGeology As DataGridView = Grid("Borehole ID,From,To,Rock", {"Y", 0, 10, "Shale"}, {"X", 0, 1, "Reef"}, {"X", 1, 3, "Quartzite"})
        Dim lgResult As New DataGridView
        Call New clsFileMerge().MergeFiles(lgAssays, lgGeology, lgResult, New ProgressBar)

        Assert.Equal({"Borehole ID", "From", "To", "Grade", "Rock"}, lgResult.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.HeaderText))
        ' X 0-2 (midpoint 1) is in X 1-3, not in Y 0-10 listed first; X 2-4 (midpoint 3) is in no X
        ' interval, as each interval ends before its To; Y 0-2 is in Y 0-10
        Assert.Equal("Quartzite", lgResult.Item(4, 0).Value)
        Assert.Null(lgResult.Item(4, 1).Value)
        Assert.Equal({"X", 2, 4, 2.5}, Enumerable.Range(0, 4).Select(Function(c) lgResult.Item(c, 1).Value))
        Assert.Equal("Shale", lgResult.Item(4, 2).Value)
        Assert.Equal(3, lgResult.RowCount - If(lgResult.NewRowIndex >= 0, 1, 0))
    End Sub
End Class
