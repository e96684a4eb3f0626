Imports System.Drawing
Imports System.IO

' Job 7: the setup screens, each reached from the main window's menu, against the database.
Public Class SetupTests

    ''' <summary>
    ''' Text of the prompt a screen shows when another item is picked while the current one has
    ''' unsaved edits.
    ''' </summary>
    Private Const AskSave As String = "Do you want to save your changes?"

    ' Opens a setup screen through its menu item and returns the form it showed
    Private Shared Function Open(ByVal psMenu As String, ByVal psForm As String) As Form
        ' Signs in before every open, so each test can start on its own.
        SignIn()
        ' The menu item is found by reflection from its name, so one theory row can reach any
        ' screen.
        CType(Member(Forms.frmMain, psMenu), ToolStripMenuItem).PerformClick()
        Pump()
        ' The form is then read from the Forms object by name, which gives the instance the menu
        ' click just showed.
        Return CType(Member(Forms, psForm), Form)
    End Function

    ' A Friend property by name (menu items, default form instances)
    Private Shared Function Member(ByVal poOwner As Object, ByVal psName As String) As Object
        ' Both public and non-public instance properties are searched so Friend members are found
        ' too; an unknown name makes GetProperty return Nothing, and the GetValue call then
        ' throws.
        Return poOwner.GetType().GetProperty(psName, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic).GetValue(poOwner)
    End Function

    Private Shared Function Ctl(Of T As Control)(ByVal poForm As Form, ByVal psName As String) As T
        ' Find searches all nested containers because of the True argument, and only the first
        ' match is used; no match throws an index error, and a control of the wrong type throws a
        ' cast error.
        Return CType(poForm.Controls.Find(psName, True)(0), T)
    End Function

    Private Shared Sub Press(ByVal poForm As Form, ByVal psButton As String)
        Ctl(Of Button)(poForm, psButton).PerformClick()
        Pump()
    End Sub

    Private Shared Sub Pick(ByVal poList As ComboBox, ByVal psText As String)
        ' A text that is not in the list gives an index of -1, which clears the selection instead
        ' of raising, so a mistyped name only shows up in later assertions.
        poList.SelectedIndex = poList.Items.IndexOf(psText)
        Pump()
    End Sub

    ' Acts on the next modal form once its answer has been given, so the action may itself wait
    ' on a further modal window (a message box, a dialog) that Answer then handles
    Private Shared Sub Act(ByVal poAction As Action(Of Form))
        ' The answer given for the modal form only posts the action with BeginInvoke and returns
        ' at once, so the modal loop keeps running; the action then runs inside that loop, where
        ' it may open and wait on another modal window.
        Answer(Sub(f) f.BeginInvoke(New MethodInvoker(Sub() poAction(f))))
    End Sub

    Private Shared Function Listed(ByVal poList As ComboBox) As List(Of String)
        ' Items are compared by their ToString text, which is the value the assertions look for.
        Return poList.Items.Cast(Of Object).Select(Function(o) o.ToString).ToList
    End Function

    ' The texts of one grid column, row by row
    Private Shared Function Column(ByVal poGrid As DataGridView, ByVal piColumn As Integer) As List(Of String)
        ' The grid's placeholder row for new entries is skipped, and Convert.ToString turns
        ' Nothing or DBNull cells into an empty string.
        Return poGrid.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) Convert.ToString(r.Cells(piColumn).Value)).ToList
    End Function

    Private Shared Sub SelectRow(ByVal poGrid As DataGridView, ByVal piColumn As Integer, ByVal psText As String)
        ' Setting the current cell moves the grid's current row to the matching text, so a
        ' following Edit or Delete works on that row; a missing text gives index -1, and the grid
        ' indexer then throws.
        poGrid.CurrentCell = poGrid(piColumn, Column(poGrid, piColumn).IndexOf(psText))
    End Sub

    ' A small picture in a temp file, as the image buttons' file dialogs would give
    Private Shared Function WritePng(ByVal poColor As Color) As String
        ' A new Guid in the name keeps repeated runs from sharing a file; the file is left in the
        ' temp folder.
        Dim lsPath As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid.ToString & ".png")
        ' A 4 by 3 bitmap keeps the file small, so comparing its bytes with the stored image stays
        ' cheap.
        Using loBitmap As New Bitmap(4, 3)
            Using loGraphics As Graphics = Graphics.FromImage(loBitmap)
                loGraphics.Clear(poColor)
            End Using
            loBitmap.Save(lsPath, Imaging.ImageFormat.Png)
        End Using
        Return lsPath
    End Function

    ' Fills the second field a screen needs besides the name (a text box, or a list's first item)
    ' and returns the text it shows
    Private Shared Function FillOther(ByVal poForm As Form, ByVal psOther As String) As String
        ' An empty name means the screen needs nothing besides its name box, so nothing is filled
        ' and an empty text is returned.
        If psOther = "" Then Return ""
        Dim loControl As Control = poForm.Controls.Find(psOther, True)(0)
        ' A list gets its first item and any other control gets the text Other; the control's
        ' resulting text is returned so the caller can compare it after reloading.
        If TypeOf loControl Is ComboBox Then CType(loControl, ComboBox).SelectedIndex = 0 Else loControl.Text = "Other"
        Return loControl.Text
    End Function

    ' The one-list screens: a list to pick from, a name box, Save, Delete
    <Theory>
    <InlineData("mnuSetupPanels", "frmSetupPanels", "cmbPanel", "txtPanel", "Panels", "panelDesc", "")>
    <InlineData("mnuSetupPersonTypes", "frmSetupPersonTypes", "cmbType", "txtType", "PersonTypes", "personTypeDesc", "")>
    <InlineData("mnuSetupProjects", "frmSetupProjects", "cmbProject", "txtProject", "Projects", "projectDesc", "")>
    <InlineData("mnuSetupRodTypes", "frmSetupRodTypes", "cmbRodType", "txtRodType", "RodTypes", "rodTypeDesc", "")>
    <InlineData("mnuSetupUnitsOfMeasuresTypes", "frmSetupUnitsOfMeasuresTypes", "cmbUomT", "txtUomT", "UnitsOfMeasureTypes", "uomTypeDesc", "")>
    <InlineData("mnuSetupUnitsOfMeasures", "frmSetupUnitsOfMeasures", "cmbUom", "txtUom", "UnitsOfMeasure", "uomDesc", "cmbUomT")>
    <InlineData("mnuSetupMinerals", "frmSetupMinerals", "cmbMineral", "txtMineral", "Minerals", "mineralDesc", "txtAbbr")>
    <InlineData("mnuSetupReefs", "frmSetupReefs", "cmbReef", "txtReef", "Reefs", "reefDesc", "txtFullName")>
    <InlineData("mnuSetupLithology", "frmSetupLithology", "cmbLithology", "txtLithology", "Lithology", "lithologyDesc", "")>
    Public Sub ListScreenSavesRenamesAndSoftDeletes(ByVal psMenu As String, ByVal psForm As String, ByVal psList As String, ByVal psName As String,
                                                     ByVal psTable As String, ByVal psColumn As String, ByVal psOther As String)
        ' Opened outside the Try, so a failure to open never reaches the Close in Finally.
        Dim loForm As Form = Open(psMenu, psForm)
        Try
            Dim loList As ComboBox = Ctl(Of ComboBox)(loForm, psList)
            Dim loName As TextBox = Ctl(Of TextBox)(loForm, psName)
            ' The second field is filled before the name so the first save has everything the
            ' screen needs.
            Dim lsOther As String = FillOther(loForm, psOther)
            loName.Text = "Item One"
            ' Nothing is picked yet, so this save inserts a new item, which must then appear in
            ' the list.
            Press(loForm, "btnSave")
            Assert.Contains("Item One", Listed(loList))
            ' The blank screen after a save has nothing to save
            Assert.True(Ctl(Of Button)(loForm, "btnNew").Enabled)

            ' Picking the saved item reloads it, which proves both the name and the second field
            ' were stored.
            Pick(loList, "Item One")
            Assert.Equal("Item One", loName.Text)
            If psOther <> "" Then Assert.Equal(lsOther, loForm.Controls.Find(psOther, True)(0).Text)
            ' With an item picked, saving under a new name updates that same row, so Item One must
            ' vanish from the list rather than sit beside Item Two.
            loName.Text = "Item Two"
            Press(loForm, "btnSave")
            Assert.Contains("Item Two", Listed(loList))
            Assert.DoesNotContain("Item One", Listed(loList))

            ' A new entry typed before another item is picked is inserted when the save prompt is
            ' answered Yes, and the picked item is shown
            FillOther(loForm, psOther)
            loName.Text = "Item Three"
            ' The Yes is queued before the pick because picking another item while Item Three is
            ' unsaved raises the save prompt, and that prompt must be answered for the pick to
            ' finish.
            Answer("Yes")
            Pick(loList, "Item Two")
            Assert.Equal(AskSave, Messages.Last)
            Assert.Equal("Item Two", loName.Text)
            ' A count of exactly one shows the prompted save inserted Item Three once; the table
            ' and column names are joined into the SQL text, while the value goes in as parameter
            ' @p0.
            Assert.Equal(1L, CLng(Scalar("SELECT count(*) FROM " & psTable & " WHERE " & psColumn & " = @p0", "Item Three")))

            ' The Yes answers the confirmation that Delete asks for before it removes anything.
            Answer("Yes")
            Press(loForm, "btnDelete")
            Assert.Equal("Are you sure you want to delete the current item?", Messages.Last)
            Assert.DoesNotContain("Item Two", Listed(loList))
            ' The row is checked through IsDeleted instead of by its absence from the table,
            ' matching the soft delete in the test's name.
            Assert.True(IsDeleted(psTable, psColumn, "Item Two"))
        Finally
            ' Closing in Finally keeps a failed assertion from leaving the screen open for the
            ' tests that follow.
            loForm.Close()
        End Try
    End Sub

    ' Where Save checks the name, an empty one writes nothing
    <Theory>
    <InlineData("mnuSetupPanels", "frmSetupPanels", "txtPanel", "Panels", "")>
    <InlineData("mnuSetupPersonTypes", "frmSetupPersonTypes", "txtType", "PersonTypes", "")>
    <InlineData("mnuSetupProjects", "frmSetupProjects", "txtProject", "Projects", "")>
    <InlineData("mnuSetupRodTypes", "frmSetupRodTypes", "txtRodType", "RodTypes", "")>
    <InlineData("mnuSetupUnitsOfMeasuresTypes", "frmSetupUnitsOfMeasuresTypes", "txtUomT", "UnitsOfMeasureTypes", "")>
    <InlineData("mnuSetupUnitsOfMeasures", "frmSetupUnitsOfMeasures", "txtUom", "UnitsOfMeasure", "cmbUomT")>
    <InlineData("mnuSetupMinerals", "frmSetupMinerals", "txtMineral", "Minerals", "txtAbbr")>
    <InlineData("mnuSetupLithology", "frmSetupLithology", "txtLithology", "Lithology", "")>
    <InlineData("mnuSetupPersons", "frmSetupPersons", "txtSurname", "Persons", "txtFirstName")>
    <InlineData("mnuSetupWorkingPlaces", "frmSetupWorkingPlaces", "txtWP", "WorkingPlaces", "txtOther")>
    Public Sub SaveRefusesAnEmptyName(ByVal psMenu As String, ByVal psForm As String, ByVal psName As String, ByVal psTable As String, ByVal psOther As String)
        Dim loForm As Form = Open(psMenu, psForm)
        Try
            ' The row count is taken before the save, with the table name joined into the text
            ' because a table name cannot be a query parameter.
            Dim liRows As Long = CLng(Scalar("SELECT count(*) FROM " & psTable))
            FillOther(loForm, psOther)
            ' Typing a character and then clearing it makes the name box raise its change events,
            ' so Save meets an edited screen whose name is empty.
            Ctl(Of TextBox)(loForm, psName).Text = "x"
            Ctl(Of TextBox)(loForm, psName).Text = ""
            Press(loForm, "btnSave")
            ' An unchanged count shows nothing was inserted, and since the second field was
            ' filled, the empty name is the only reason.
            Assert.Equal(liRows, CLng(Scalar("SELECT count(*) FROM " & psTable)))
        Finally
            loForm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub LithologyStoresColourAndImageAndShowsThemAgain()
        ' The file's bytes are read before the form touches it, so the comparisons below have a
        ' fixed reference.
        Dim lsPng As String = WritePng(Color.Green)
        Dim lbPng As Byte() = File.ReadAllBytes(lsPng)
        Open("mnuSetupLithology", "frmSetupLithology")
        With Forms.frmSetupLithology
            Try
                ' The dialog's colour is set before the click and the OK answer accepts it, so the
                ' button takes whatever colour the dialog holds.
                .cdColor.Color = Color.Red
                Answer("OK")
                .btnColor.PerformClick()
                ' The colour box shows the colour as its ARGB integer written as text.
                Assert.Equal(Color.Red.ToArgb.ToString, .txtPColor.Text)
                .txtLithology.Text = "Banded Iron"
                ' The picture's location is set directly, standing in for the file dialog behind
                ' the image button.
                .picPImage.ImageLocation = lsPng
                .btnSave.PerformClick()
                ' The colour is stored as the same ARGB integer, so CInt of the column must equal
                ' Color.Red.ToArgb.
                Assert.Equal(Color.Red.ToArgb, CInt(Scalar("SELECT profileColor FROM Lithology WHERE lithologyDesc = @p0", "Banded Iron")))
                Dim lbStored As Byte() = CType(Scalar("SELECT profileImage FROM Lithology WHERE lithologyDesc = @p0", "Banded Iron"), Byte())
                ' Only the leading bytes of the stored image, up to the file's length, are
                ' compared, so a longer stored value still passes if it begins with the file.
                Assert.Equal(lbPng, lbStored.Take(lbPng.Length).ToArray)

                ' Picking the item reloads it from the database; the stored integer comes back as
                ' the colour box's back colour.
                Pick(.cmbLithology, "Banded Iron")
                Assert.Equal(Color.Red.ToArgb, .txtPColor.BackColor.ToArgb)
                ' A cancelled colour dialog keeps the shown colour, whatever the dialog last held
                .cdColor.Color = Color.Blue
                ' With Cancel, the Blue set on the dialog above must not reach the colour box,
                ' which still shows the Red integer.
                Answer("Cancel")
                .btnColor.PerformClick()
                Assert.Equal(Color.Red.ToArgb.ToString, .txtPColor.Text)
                ' After the reload, the picture's location points to a readable file with the same
                ' bytes as the original PNG.
                Assert.Equal(lbPng, File.ReadAllBytes(.picPImage.ImageLocation))
                ' An item without a picture shows none, so its save stores none
                Pick(.cmbLithology, "Shale")
                ' The expected location text is 0 when the picked item has no stored picture.
                Assert.Equal("0", .picPImage.ImageLocation)
            Finally
                .Close()
            End Try
        End With
    End Sub

    <Fact>
    Public Sub ReefColourPickedAloneIsSaved()
        Open("mnuSetupReefs", "frmSetupReefs")
        With Forms.frmSetupReefs
            Try
                ' FWQ is an existing reef, and only its colour is changed here, so Save must
                ' notice a change made through the colour button alone.
                Pick(.cmbReef, "FWQ")
                .cdColor.Color = Color.Red
                Answer("OK")
                .btnColor.PerformClick()
                .btnSave.PerformClick()
                ' The Red ARGB integer must now be in the reef's colour column.
                Assert.Equal(Color.Red.ToArgb, CInt(Scalar("SELECT reefColor FROM Reefs WHERE reefDesc = @p0", "FWQ")))
            Finally
                .Close()
            End Try
        End With
    End Sub

    <Fact>
    Public Sub StratigraphyTypesAddEditAndDeleteThroughTheEditForm()
        Dim lsPng As String = WritePng(Color.Blue)
        Dim lbPng As Byte() = File.ReadAllBytes(lsPng)
        Open("mnuSetupStratigraphyTypes", "frmSetupStratigraphyTypes")
        Try
            ' Act is used because the edit form's colour button opens a further modal dialog, and
            ' it is queued before New since New shows the edit form modally.
            Act(Sub(f)
                       Dim loEdit = CType(f, frmSetupStratigraphyTypesEdit)
                       loEdit.txtSNo.Text = "9"
                       loEdit.txtSType.Text = "Test Strat"
                       loEdit.cdColor.Color = Color.Blue
                       ' This OK is for the colour dialog that the edit form's colour button opens
                       ' next.
                       Answer("OK")
                       loEdit.btnColor.PerformClick()
                       loEdit.picPImage.ImageLocation = lsPng
                       loEdit.btnSave.PerformClick()
                   End Sub)
            ' The click returns only after the edit form closes; Pump then lets the list screen
            ' refresh its grid.
            Forms.frmSetupStratigraphyTypes.btnNew.PerformClick()
            Pump()
            Dim loGrid As DataGridView = Forms.frmSetupStratigraphyTypes.grdStratTypes
            ' Column 2 of the grid holds the description.
            Assert.Contains("Test Strat", Column(loGrid, 2))
            Assert.Equal(Color.Blue.ToArgb, CInt(Scalar("SELECT profileColor FROM StratigraphyTypes WHERE stratDesc = @p0", "Test Strat")))
            Dim lbStored As Byte() = CType(Scalar("SELECT profileImage FROM StratigraphyTypes WHERE stratDesc = @p0", "Test Strat"), Byte())
            ' As with lithology, only the leading bytes of the stored image are compared with the
            ' file.
            Assert.Equal(lbPng, lbStored.Take(lbPng.Length).ToArray)

            ' Edit shows the stored number, colour and picture, and saves the new name
            Dim lsNo As String = "", liColor As Integer, lbShown As Byte() = Nothing
            ' Selecting the row first makes Edit open the edit form on Test Strat.
            SelectRow(loGrid, 2, "Test Strat")
            ' The shown values are copied into locals and checked once Edit has returned, so the
            ' assertions run outside the edit form's message loop.
            Answer(Sub(f)
                       Dim loEdit = CType(f, frmSetupStratigraphyTypesEdit)
                       lsNo = loEdit.txtSNo.Text
                       liColor = loEdit.txtPColor.BackColor.ToArgb
                       lbShown = File.ReadAllBytes(loEdit.picPImage.ImageLocation)
                       loEdit.txtSType.Text = "Test Strat B"
                       loEdit.btnSave.PerformClick()
                   End Sub)
            ' Edit blocks until the queued action saves and the edit form closes.
            Forms.frmSetupStratigraphyTypes.btnEdit.PerformClick()
            Pump()
            ' The number typed at creation, 9, must come back into the edit form unchanged.
            Assert.Equal("9", lsNo)
            Assert.Equal(Color.Blue.ToArgb, liColor)
            Assert.Equal(lbPng, lbShown)
            Assert.Contains("Test Strat B", Column(loGrid, 2))
            ' The rename updates the existing row instead of adding one, so the old name is gone
            ' from the grid.
            Assert.DoesNotContain("Test Strat", Column(loGrid, 2))

            ' The grid was refreshed after the edit, so the row is selected again by its new name.
            SelectRow(loGrid, 2, "Test Strat B")
            Answer("Yes")
            Forms.frmSetupStratigraphyTypes.btnDelete.PerformClick()
            Pump()
            Assert.DoesNotContain("Test Strat B", Column(loGrid, 2))
            ' As in the other screens, the row is checked with IsDeleted rather than by its
            ' absence.
            Assert.True(IsDeleted("StratigraphyTypes", "stratDesc", "Test Strat B"))
        Finally
            Forms.frmSetupStratigraphyTypes.Close()
        End Try
    End Sub

    <Fact>
    Public Sub MineralRangesAddEditAndDeleteFromTheMineralsScreen()
        ' One snapshot of the ranges grid is stored per step, because the ranges window is modal
        ' and has closed before btnRange returns and the assertions run.
        Dim loRows As New List(Of List(Of String))
        Dim lsLabel As String = ""
        Open("mnuSetupMinerals", "frmSetupMinerals")
        With Forms.frmSetupMinerals
            Try
                Pick(.cmbMineral, "Silver")
                ' Two modal levels are handled here: Act for the ranges window, and a nested Act
                ' for its edit window, whose first save raises a message box.
                Act(Sub(f)
                           Dim loRanges = CType(f, frmSetupMineralsRanges)
                           ' Each grid row becomes text of the form from-to:colour, built from
                           ' cells 2, 3 and 4, so a whole row compares as one string.
                           Dim fnRows = Function() loRanges.grdMineralsRanges.Rows.Cast(Of DataGridViewRow).Select(
                                            Function(r) r.Cells(2).Value.ToString & "-" & r.Cells(3).Value.ToString & ":" & r.Cells(4).Value.ToString).ToList
                           ' A range that is not a number is refused with a message; then it saves
                           Act(Sub(e)
                                      Dim loEdit = CType(e, frmSetupMineralsRangesEdit)
                                      ' The non-numeric From value makes the first save show a
                                      ' message, which the OK dismisses; the edit form stays open,
                                      ' so the second save with 0 goes through.
                                      loEdit.txtvFrom.Text = "low"
                                      loEdit.txtvTo.Text = "5"
                                      loEdit.txtColor.Text = "-65536"
                                      Answer("OK")
                                      loEdit.btnSave.PerformClick()
                                      loEdit.txtvFrom.Text = "0"
                                      loEdit.btnSave.PerformClick()
                                  End Sub)
                           ' New blocks until the nested edit form closes, so the grid already
                           ' holds the new range when its snapshot is taken.
                           loRanges.btnNew.PerformClick()
                           loRows.Add(fnRows())
                           ' A plain Answer is enough here, since this action opens no further
                           ' modal window.
                           Answer(Sub(e)
                                      Dim loEdit = CType(e, frmSetupMineralsRangesEdit)
                                      lsLabel = loEdit.Label1.Text
                                      loEdit.txtvTo.Text = "7.5"
                                      loEdit.btnSave.PerformClick()
                                  End Sub)
                           loRanges.btnEdit.PerformClick()
                           loRows.Add(fnRows())
                           ' The Yes confirms the delete that comes next.
                           Answer("Yes")
                           loRanges.btnDelete.PerformClick()
                           loRows.Add(fnRows())
                           ' Closing the ranges window ends its modal loop and lets btnRange
                           ' return.
                           loRanges.btnClose.PerformClick()
                       End Sub)
                .btnRange.PerformClick()
                Pump()
                ' The refusal is the second last message, because the delete confirmation was
                ' shown after it.
                Assert.Equal("Please enter a number for Range From.", Messages(Messages.Count - 2))
                ' After the add the grid holds one row, 0 to 5 with the typed colour.
                Assert.Equal({"0-5:-65536"}, loRows(0))
                Assert.Equal("Edit Mineral Range:", lsLabel)
                Assert.Equal({"0-7.5:-65536"}, loRows(1))
                ' The third snapshot, taken after the delete, shows an empty grid.
                Assert.Empty(loRows(2))
                ' The range row is still in the table with vTo 7.5 and its deleted flag set, which
                ' shows the edit was saved before the delete marked it.
                Assert.Equal(1L, CLng(Scalar("SELECT count(*) FROM MineralsRanges r JOIN Minerals m ON m.mineralCde = r.mineralCde " &
                                             "WHERE m.mineralDesc = @p0 AND r.vTo = @p1 AND r.deleted", "Silver", 7.5)))
            Finally
                .Close()
            End Try
        End With
    End Sub

    <Fact>
    Public Sub ProjectPhasesAddRenameAndDeleteForTheChosenProject()
        ' A fresh project is saved first so that its list of phases starts empty; the projects
        ' screen is closed before the phases screen opens.
        Dim loProjects As Form = Open("mnuSetupProjects", "frmSetupProjects")
        Forms.frmSetupProjects.txtProject.Text = "Phased"
        Forms.frmSetupProjects.btnSave.PerformClick()
        loProjects.Close()
        Dim lsLoaded As String = ""
        Open("mnuSetupProjectsPhases", "frmSetupProjectsPhases")
        With Forms.frmSetupProjectsPhases
            Try
                Pick(.cmbProject, "Phased")
                ' The new project must show no phases before any are added.
                Assert.Empty(Column(.grdProjectsPhases, 2))
                ' An empty phase is refused with a message; then it saves
                Act(Sub(f)
                           Dim loEdit = CType(f, frmSetupProjectsPhasesEdit)
                           Answer("OK")
                           ' This first save has an empty phase and must be refused; the OK queued
                           ' above answers the message it raises.
                           loEdit.btnSave.PerformClick()
                           loEdit.txtPhase.Text = "Ph 1"
                           loEdit.btnSave.PerformClick()
                       End Sub)
                .btnNew.PerformClick()
                Pump()
                ' The refusal is the last message, since nothing else raised one after it.
                Assert.Equal("Please enter a Phase Description.", Messages.Last)
                ' Only the second save stored a row, so the grid holds exactly one phase.
                Assert.Equal({"Ph 1"}, Column(.grdProjectsPhases, 2))

                ' Edit acts on the grid's current row, which here is the only phase, so no row
                ' needs selecting first.
                Answer(Sub(f)
                           Dim loEdit = CType(f, frmSetupProjectsPhasesEdit)
                           lsLoaded = loEdit.txtPhase.Text
                           loEdit.txtPhase.Text = "Ph 2"
                           loEdit.btnSave.PerformClick()
                       End Sub)
                .btnEdit.PerformClick()
                Pump()
                ' The edit form must open with the stored phase text before it is changed.
                Assert.Equal("Ph 1", lsLoaded)
                Assert.Equal({"Ph 2"}, Column(.grdProjectsPhases, 2))

                Answer("Yes")
                .btnDelete.PerformClick()
                Pump()
                Assert.Empty(Column(.grdProjectsPhases, 2))
                ' The phase is flagged through IsDeleted after Delete, not removed from the table.
                Assert.True(IsDeleted("ProjectsPhases", "phaseDesc", "Ph 2"))
            Finally
                .Close()
            End Try
        End With
    End Sub

    <Fact>
    Public Sub PersonsSaveWithTypeCompanyAndUserRenameAndDelete()
        Open("mnuSetupPersons", "frmSetupPersons")
        With Forms.frmSetupPersons
            Try
                ' Surname and first name are entered with TypeKeys, unlike the name boxes of the
                ' other screens.
                TypeKeys(.txtSurname, "Mokoena-Mahlangu")
                TypeKeys(.txtFirstName, "Thabo")
                Pick(.cmbType, "Geologist")
                Pick(.cmbCompany, "Assay Laboratory")
                Pick(.cmbUser, "admin")
                .btnSave.PerformClick()
                ' The person list shows each entry as the surname, a comma and a space, then the
                ' first name.
                Assert.Contains("Mokoena-Mahlangu, Thabo", Listed(.cmbPerson))

                Pick(.cmbPerson, "Mokoena-Mahlangu, Thabo")
                Assert.Equal({"Mokoena-Mahlangu", "Thabo", "Geologist", "Assay Laboratory", "admin"},
                             {.txtSurname.Text, .txtFirstName.Text, .cmbType.Text, .cmbCompany.Text, .cmbUser.Text})
                ' The box is cleared before typing so the new first name replaces the old one
                ' instead of being added to it.
                .txtFirstName.Clear()
                TypeKeys(.txtFirstName, "Nomathemba")
                .btnSave.PerformClick()
                Assert.Contains("Mokoena-Mahlangu, Nomathemba", Listed(.cmbPerson))
                Assert.DoesNotContain("Mokoena-Mahlangu, Thabo", Listed(.cmbPerson))

                Pick(.cmbPerson, "Mokoena-Mahlangu, Nomathemba")
                Answer("Yes")
                .btnDelete.PerformClick()
                Assert.DoesNotContain("Mokoena-Mahlangu, Nomathemba", Listed(.cmbPerson))
                ' The check goes by first name, because the surname is the same in both versions
                ' of the person.
                Assert.True(IsDeleted("Persons", "firstName", "Nomathemba"))
            Finally
                .Close()
            End Try
        End With
    End Sub

    <Fact>
    Public Sub WorkingPlacesSaveLookupsLeaveEmptyOnesNullRenameAndDelete()
        Open("mnuSetupWorkingPlaces", "frmSetupWorkingPlaces")
        With Forms.frmSetupWorkingPlaces
            Try
                Pick(.cmbShaft, "No 1 Shaft")
                Pick(.cmbLevel, "10 Level")
                Pick(.cmbDirection, "North")
                Pick(.cmbLine, "Line 1")
                ' Auto name builds the name from the picked parts joined by hyphens; with no panel
                ' picked it still ends in a hyphen, as the expected text shows.
                .btnAutoName.PerformClick()
                Assert.Equal("No 1 Shaft-10 Level-North-Line 1-", .txtWP.Text)
                .txtOther.Text = "Stope A"
                .btnSave.PerformClick()
                Assert.Contains("No 1 Shaft-10 Level-North-Line 1-", Listed(.cmbWP))
                ' One query checks both cases: the panel that was never picked is stored as NULL,
                ' while the picked level is not.
                Assert.Equal(True, Scalar("SELECT panelCde IS NULL AND levelCde IS NOT NULL FROM WorkingPlaces WHERE otherDesc = @p0", "Stope A"))

                ' Picking the saved place reloads every list, and the panel list stays empty.
                Pick(.cmbWP, "No 1 Shaft-10 Level-North-Line 1-")
                Assert.Equal({"No 1 Shaft", "10 Level", "North", "Line 1", ""},
                             {.cmbShaft.Text, .cmbLevel.Text, .cmbDirection.Text, .cmbLine.Text, .cmbPanel.Text})
                ' Use alias puts the other description into the name, so this save renames the
                ' place to Stope A.
                .btnUseAlias.PerformClick()
                .btnSave.PerformClick()
                Assert.Contains("Stope A", Listed(.cmbWP))
                Assert.DoesNotContain("No 1 Shaft-10 Level-North-Line 1-", Listed(.cmbWP))

                Pick(.cmbWP, "Stope A")
                ' Delete goes by the place picked, not by an edited name
                .txtWP.Text = "Stope B"
                ' The Yes confirms the delete; the row checked afterwards is Stope A, even though
                ' the name box reads Stope B.
                Answer("Yes")
                .btnDelete.PerformClick()
                Assert.DoesNotContain("Stope A", Listed(.cmbWP))
                Assert.True(IsDeleted("WorkingPlaces", "workingPlaceDesc", "Stope A"))
            Finally
                .Close()
            End Try
        End With
    End Sub

    <Fact>
    Public Sub UserDefinedFieldsSaveNamesThatCaptionTheGeologyLists()
        Open("mnuSetupUserDefinedFields", "frmSetupUserDefinedFields")
        With Forms.frmSetupUserDefinedFields
            ' The field is changed before the close attempt so the screen has unsaved changes.
            .txtField1.Text = "Colour"
            ' Closing is refused while there are unsaved changes
            Answer("OK")
            ' The close is answered with a message instead of closing; the OK dismisses that
            ' message.
            .Close()
            Pump()
            Assert.Equal("Please save the changes first!", Messages.Last)
            ' The form is still visible, so the close was cancelled.
            Assert.True(.Visible)
            .btnSave.PerformClick()
            ' After the save, closing through the button goes through.
            .btnClose.PerformClick()
        End With
        Try
            ' Scalar returns the first value of the result, so this reads the stored name from the
            ' Settings table.
            Assert.Equal("Colour", Scalar("SELECT userDefined1 FROM Settings"))
            ' Reopening the screen shows the saved name loaded back into the first field.
            Assert.Equal("Colour", Open("mnuSetupUserDefinedFields", "frmSetupUserDefinedFields").Controls.Find("txtField1", True)(0).Text)
            ' The geology fields screen takes the same saved name as the caption shown for the
            ' first list.
            Assert.Equal("Colour", Open("mnuSetupUserDefinedGeologyFields", "frmSetupUserDefinedGeologyFields").Controls.Find("cmbGeologyField", True)(0).Text)
            Forms.frmSetupUserDefinedGeologyFields.Close()
        Finally
            ' Back to no name, as the others expect
            Forms.frmSetupUserDefinedFields.txtField1.Text = ""
            ' Saving an empty name puts the setting back for the tests that follow.
            Forms.frmSetupUserDefinedFields.btnSave.PerformClick()
            Forms.frmSetupUserDefinedFields.Close()
        End Try
    End Sub

    <Fact>
    Public Sub UserDefinedGeologyListAddRenameAndDelete()
        Open("mnuSetupUserDefinedGeologyFields", "frmSetupUserDefinedGeologyFields")
        With Forms.frmSetupUserDefinedGeologyFields
            Try
                ' The second list is picked; its items are stored with listNo 2, as the final
                ' query shows.
                Pick(.cmbGeologyField, "User Defined 2")
                .btnNew.PerformClick()
                .txtName.Text = "Pyrite"
                .btnSave.PerformClick()
                Assert.Contains("Pyrite", Column(.grdFields, 1))
                ' Cancel puts the list back in browse state, with nothing to save
                .btnNew.PerformClick()
                .btnCancel.PerformClick()
                Assert.False(.btnSave.Enabled)

                ' The row is selected by its text, so Edit opens the item just added.
                SelectRow(.grdFields, 1, "Pyrite")
                .btnEdit.PerformClick()
                .txtName.Text = "Pyrrhotite"
                .btnSave.PerformClick()
                Assert.Contains("Pyrrhotite", Column(.grdFields, 1))
                Assert.DoesNotContain("Pyrite", Column(.grdFields, 1))

                SelectRow(.grdFields, 1, "Pyrrhotite")
                Answer("Yes")
                .btnDelete.PerformClick()
                Assert.DoesNotContain("Pyrrhotite", Column(.grdFields, 1))
                ' The item is still in the table for list 2, with its deleted flag set.
                Assert.Equal(True, Scalar("SELECT deleted FROM GeologyUserDefined WHERE userDefinedDesc = @p0 AND listNo = @p1", "Pyrrhotite", 2))
            Finally
                .Close()
            End Try
        End With
    End Sub

    <Theory>
    <InlineData("btnOk")>
    <InlineData("btnCancel")>
    Public Sub ValidationsClosesOnOkAndCancel(ByVal psButton As String)
        ' The theory runs once with each button, and both must leave the screen hidden.
        Dim loForm As Form = Open("mnuSetupValidations", "frmSetupValidations")
        Assert.True(loForm.Visible)
        Press(loForm, psButton)
        ' Not visible is the check for both buttons, so OK and Cancel each end by closing the
        ' screen.
        Assert.False(loForm.Visible)
    End Sub
End Class
