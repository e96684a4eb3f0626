' Fills the data editor's drop-down lists from lookup stored procedures and finds grid columns by
' header text. PopulateForm_Lookups runs one loader per lookup table in a fixed order. Each loader
' passes an exec string with NULL arguments to clsGarsavoSoftware.GetData using
' frmMain.gsDataConnectionString, clears its combo boxes, adds one value per returned row and
' closes the reader before the next loader starts. The lists hold only display text, so a chosen
' item is known by its text alone; the phase loader turns the selected project's text back into a
' code with GetProjectCde. The phase list depends on the project selection and is reloaded
' whenever that selection changes.
Imports System.Data.SqlClient

Partial Public Class frmDataEditor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Finds a grid column by comparing each header text to the given name without regard to case,
    ''' so "depth" matches a header "Depth". Both arguments are passed ByRef, but neither is
    ''' changed. The name must not be Nothing when the grid has columns, because ToUpper is called
    ''' on it for every column.
    ''' </summary>
    Public Function GetColumnPosition(ByRef pgGrid As DataGridView, ByRef psColumnName As String) As Integer
        ' Stays -1 when no header matches or the grid has no columns, so callers must test for -1
        ' before indexing Columns.
        Dim liReturnValue As Integer = -1

            ' The loop never exits early, so when two headers match, the later index wins. For
            ' example, "Depth" at 0 and "DEPTH" at 3 give 3.
            For liIndex = 0 To pgGrid.ColumnCount - 1
                ' Compares HeaderText rather than the column Name, so changing a header's caption
                ' changes what this finds.
                If pgGrid.Columns(liIndex).HeaderText.ToUpper = psColumnName.ToUpper Then
                    liReturnValue = liIndex
                End If
            Next

        Return liReturnValue
    End Function

#Region "Populate Form Lookups"
    ''' <summary>
    ''' Loads every lookup list on the form through one GetData call per list, run in sequence. An
    ''' exception from any loader propagates and leaves the later lists unloaded. Projects load
    ''' before ProjectsPhases. Because the project list has just been cleared and refilled with
    ''' nothing selected, the phase call here does nothing, and phases load only once a project is
    ''' picked.
    ''' </summary>
    Public Sub PopulateForm_Lookups()
        Call PopulateForm_Lookups_BoreholeTypes()
        Call PopulateForm_Lookups_Companies()
        Call PopulateForm_Lookups_CoordinateSystems()
        Call PopulateForm_Lookups_Farms()
        Call PopulateForm_Lookups_Lithology()
        Call PopulateForm_Lookups_Projects()
        Call PopulateForm_Lookups_ProjectsPhases()
        Call PopulateForm_Lookups_RodTypes()
        Call PopulateForm_Lookups_SurveyMethods()
        Call PopulateForm_Lookups_UnitsOfMeasure()
        Call PopulateForm_Lookups_WorkingPlaces()
        Call PopulateForm_Lookups_Minerals()
        Call PopulateForm_Lookups_Persons()
        Call PopulateForm_Lookups_Reefs()
        Call PopulateForm_Lookups_CoreBearingAngleTypes()
        Call PopulateForm_Lookups_StratigraphyTypes()
        Call PopulateForm_Lookups_Stratification()
        Call PopulateForm_Lookups_MineralTypes()
        Call PopulateForm_Lookups_PebbleColouring()
        Call PopulateForm_Lookups_PebbleWeathering()
        Call PopulateForm_Lookups_PebbleRoundness()
        Call PopulateForm_Lookups_PebbleSorting()
        Call PopulateForm_Lookups_PebblePacking()
        Call PopulateForm_Lookups_PebbleAssemblage()
        Call PopulateForm_Lookups_PebbleMaturity()
        Call PopulateForm_Lookups_PebblePosition()
        Call PopulateForm_Lookups_PebbleOccurrence()
        Call PopulateForm_Lookups_PebbleGrading()
        Call PopulateForm_Lookups_PebbleContact()
    End Sub

    ''' <summary>
    ''' Fills the contact list from column ordinal 1 of spGetPebbleContact. Like the other pebble
    ''' loaders, it reads by position, so the procedure's second column must hold the display text.
    ''' </summary>
    Private Sub PopulateForm_Lookups_PebbleContact()
        Dim loSql As New clsGarsavoSoftware
        Dim loRec As SqlDataReader

        ' The two NULL arguments are literal text inside the command string handed to GetData.
        loRec = loSql.GetData("spGetPebbleContact NULL, NULL", frmMain.gsDataConnectionString)

        ' Clearing first keeps a repeated call from doubling the list.
        cmbGeologyContact.Items.Clear()
        ' With no rows, the list is left empty and the reader is closed without being read.
        If loRec.HasRows Then
            ' The body runs before the first Read, so the reader returned by GetData must already
            ' sit on the first row. Read then moves to the next row and ends the loop when it
            ' returns False. For example, three rows give three Adds and a final Read of False.
            Do
                cmbGeologyContact.Items.Add(loRec.Item(1))
            Loop While loRec.Read
        End If

        ' Closing here releases this reader before the next loader opens its own.
        loRec.Close()
    End Sub

    ''' <summary>
    ''' Same shape as the contact loader: column 1 of spGetPebbleGrading goes into the grading list.
    ''' </summary>
    Private Sub PopulateForm_Lookups_PebbleGrading()
        Dim loSql As New clsGarsavoSoftware
        Dim loRec As SqlDataReader

        loRec = loSql.GetData("spGetPebbleGrading NULL, NULL", frmMain.gsDataConnectionString)

        cmbGeologyGrading.Items.Clear()
        If loRec.HasRows Then
            Do
                cmbGeologyGrading.Items.Add(loRec.Item(1))
            Loop While loRec.Read
        End If

        loRec.Close()
    End Sub

    ''' <summary>
    ''' Colouring values go to cmbGeologyColour, read by ordinal 1 like the other pebble lookups.
    ''' </summary>
    Private Sub PopulateForm_Lookups_PebbleColouring()
        Dim loSql As New clsGarsavoSoftware
        Dim loRec As SqlDataReader

        loRec = loSql.GetData("spGetPebbleColouring NULL, NULL", frmMain.gsDataConnectionString)

        cmbGeologyColour.Items.Clear()
        If loRec.HasRows Then
            Do
                cmbGeologyColour.Items.Add(loRec.Item(1))
            Loop While loRec.Read
        End If

        loRec.Close()
    End Sub

    Private Sub PopulateForm_Lookups_PebblePosition()
        Dim loSql As New clsGarsavoSoftware
        Dim loRec As SqlDataReader

        loRec = loSql.GetData("spGetPebblePosition NULL, NULL", frmMain.gsDataConnectionString)

        cmbGeologyPosition.Items.Clear()
        If loRec.HasRows Then
            Do
                cmbGeologyPosition.Items.Add(loRec.Item(1))
            Loop While loRec.Read
        End If

        loRec.Close()
    End Sub

    Private Sub PopulateForm_Lookups_PebbleOccurrence()
        Dim loSql As New clsGarsavoSoftware
        Dim loRec As SqlDataReader

        loRec = loSql.GetData("spGetPebbleOccurrence NULL, NULL", frmMain.gsDataConnectionString)

        cmbGeologyOccurrence.Items.Clear()
        If loRec.HasRows Then
            Do
                cmbGeologyOccurrence.Items.Add(loRec.Item(1))
            Loop While loRec.Read
        End If

        loRec.Close()
    End Sub

    Private Sub PopulateForm_Lookups_PebbleMaturity()
        Dim loSql As New clsGarsavoSoftware
        Dim loRec As SqlDataReader

        loRec = loSql.GetData("spGetPebbleMaturity NULL, NULL", frmMain.gsDataConnectionString)

        cmbGeologyMaturity.Items.Clear()
        If loRec.HasRows Then
            Do
                cmbGeologyMaturity.Items.Add(loRec.Item(1))
            Loop While loRec.Read
        End If

        loRec.Close()
    End Sub

    ''' <summary>
    ''' Assemblage values land in cmbGeologyAssembly; the combo's name differs from the lookup's
    ''' name.
    ''' </summary>
    Private Sub PopulateForm_Lookups_PebbleAssemblage()
        Dim loSql As New clsGarsavoSoftware
        Dim loRec As SqlDataReader

        loRec = loSql.GetData("spGetPebbleAssemblage NULL, NULL", frmMain.gsDataConnectionString)

        cmbGeologyAssembly.Items.Clear()
        If loRec.HasRows Then
            Do
                cmbGeologyAssembly.Items.Add(loRec.Item(1))
            Loop While loRec.Read
        End If

        loRec.Close()
    End Sub

    Private Sub PopulateForm_Lookups_PebblePacking()
        Dim loSql As New clsGarsavoSoftware
        Dim loRec As SqlDataReader

        loRec = loSql.GetData("spGetPebblePacking NULL, NULL", frmMain.gsDataConnectionString)

        cmbGeologyPacking.Items.Clear()
        If loRec.HasRows Then
            Do
                cmbGeologyPacking.Items.Add(loRec.Item(1))
            Loop While loRec.Read
        End If

        loRec.Close()
    End Sub

    Private Sub PopulateForm_Lookups_PebbleSorting()
        Dim loSql As New clsGarsavoSoftware
        Dim loRec As SqlDataReader

        loRec = loSql.GetData("spGetPebbleSorting NULL, NULL", frmMain.gsDataConnectionString)

        cmbGeologySorting.Items.Clear()
        If loRec.HasRows Then
            Do
                cmbGeologySorting.Items.Add(loRec.Item(1))
            Loop While loRec.Read
        End If

        loRec.Close()
    End Sub

    Private Sub PopulateForm_Lookups_PebbleRoundness()
        Dim loSql As New clsGarsavoSoftware
        Dim loRec As SqlDataReader

        loRec = loSql.GetData("spGetPebbleRoundness NULL, NULL", frmMain.gsDataConnectionString)

        cmbGeologyRoundness.Items.Clear()
        If loRec.HasRows Then
            Do
                cmbGeologyRoundness.Items.Add(loRec.Item(1))
            Loop While loRec.Read
        End If

        loRec.Close()
    End Sub

    Private Sub PopulateForm_Lookups_PebbleWeathering()
        Dim loSql As New clsGarsavoSoftware
        Dim loRec As SqlDataReader

        loRec = loSql.GetData("spGetPebbleWeathering NULL, NULL", frmMain.gsDataConnectionString)

        cmbGeologyWeathering.Items.Clear()
        If loRec.HasRows Then
            Do
                cmbGeologyWeathering.Items.Add(loRec.Item(1))
            Loop While loRec.Read
        End If

        loRec.Close()
    End Sub

    ''' <summary>
    ''' Mineral types are also read by ordinal 1, not by column name.
    ''' </summary>
    Private Sub PopulateForm_Lookups_MineralTypes()
        Dim loSql As New clsGarsavoSoftware
        Dim loRec As SqlDataReader

        loRec = loSql.GetData("spGetMineralTypes NULL, NULL", frmMain.gsDataConnectionString)

        cmbGeologyMineralType.Items.Clear()
        If loRec.HasRows Then
            Do
                cmbGeologyMineralType.Items.Add(loRec.Item(1))
            Loop While loRec.Read
        End If

        loRec.Close()
    End Sub

    ''' <summary>
    ''' Stratification is read by ordinal 1, unlike the stratigraphy types below, which are read by
    ''' name.
    ''' </summary>
    Private Sub PopulateForm_Lookups_Stratification()
        Dim loSql As New clsGarsavoSoftware
        Dim loRec As SqlDataReader

        loRec = loSql.GetData("spGetStratification NULL, NULL", frmMain.gsDataConnectionString)

        cmbStratification.Items.Clear()
        If loRec.HasRows Then
            Do
                cmbStratification.Items.Add(loRec.Item(1))
            Loop While loRec.Read
        End If

        loRec.Close()
    End Sub

    Private Sub PopulateForm_Lookups_StratigraphyTypes()
        Dim loSql As New clsGarsavoSoftware
        Dim loRec As SqlDataReader

        ' This procedure takes three NULL arguments, where most lookups here take two.
        loRec = loSql.GetData("spGetStratigraphyTypes NULL, NULL, NULL", frmMain.gsDataConnectionString)

        'reset lists
        cmbStratType.Items.Clear()
        cmbGeologyStratType.Items.Clear()

        If loRec.HasRows Then
            Do
                ' Both stratigraphy lists get the same text in the same order, so an index chosen
                ' in one points at the same row in the other.
                cmbStratType.Items.Add(loRec.Item("stratDesc"))
                cmbGeologyStratType.Items.Add(loRec.Item("stratDesc"))
            Loop While loRec.Read
        End If

        loRec.Close()
    End Sub

    ''' <summary>
    ''' Only people of type "Geologist" reach the list; all other rows are read and skipped.
    ''' </summary>
    Private Sub PopulateForm_Lookups_Persons()
        Dim loSql As New clsGarsavoSoftware
        Dim loRec As SqlDataReader
        Dim loPersonType As Object

        loRec = loSql.GetData("spGetPersons NULL, NULL, NULL, NULL, NULL", frmMain.gsDataConnectionString)

        'reset Geologist names list
        cmbGeologyGeologist.Items.Clear()

        If loRec.HasRows Then
            Do
                ' Held as Object because it comes straight from the reader.
                loPersonType = loRec.Item("personTypeDesc")
                ' The Select has one case, so any type text other than exactly "Geologist" adds
                ' nothing.
                Select Case loPersonType
                    Case "Geologist"
                        ' Builds the display as surname, comma, space, first name. For example,
                        ' surname "Ab" and first name "Cd" give "Ab, Cd".
                        cmbGeologyGeologist.Items.Add(loRec.Item("surname") + ", " + loRec.Item("firstName"))
                End Select
            Loop While loRec.Read
        End If

        loRec.Close()

    End Sub

    ''' <summary>
    ''' The geology list shows reefName while the assay list shows reefDesc for the same row. Both
    ''' lists therefore share count and order but show different text.
    ''' </summary>
    Private Sub PopulateForm_Lookups_Reefs()
        Dim loSql As New clsGarsavoSoftware
        Dim loRec As SqlDataReader

        loRec = loSql.GetData("spGetReefs NULL, NULL", frmMain.gsDataConnectionString)

        'reset the reefs lists
        cmbGeologyReef.Items.Clear()
        cmbAssayReef.Items.Clear()

        If loRec.HasRows Then
            Do
                cmbGeologyReef.Items.Add(loRec.Item("reefName"))
                cmbAssayReef.Items.Add(loRec.Item("reefDesc"))
            Loop While loRec.Read
        End If

        loRec.Close()

    End Sub

    ''' <summary>
    ''' Lithology descriptions are read by column name, so a renamed column in spGetLithology breaks
    ''' this loader.
    ''' </summary>
    Private Sub PopulateForm_Lookups_Lithology()
        Dim loSql As New clsGarsavoSoftware
        Dim loRec As SqlDataReader

        loRec = loSql.GetData("spGetLithology NULL, NULL", frmMain.gsDataConnectionString)

        'reset the Lithologies list
        cmbGeologyLithology.Items.Clear()

        'then add items to the lists
        If loRec.HasRows Then
            Do
                cmbGeologyLithology.Items.Add(loRec.Item("lithologyDesc"))
            Loop While loRec.Read
        End If

        loRec.Close()

    End Sub

    Private Sub PopulateForm_Lookups_CoreBearingAngleTypes()
        Dim loSql As New clsGarsavoSoftware
        Dim loRec As SqlDataReader

        loRec = loSql.GetData("spGetCoreBearingAngleTypes NULL, NULL", frmMain.gsDataConnectionString)

        'reset the lists
        cmbGeologyCoreBearingAngleType.Items.Clear()


        'then add items to the lists
        If loRec.HasRows Then
            Do
                ' Indexing the reader directly with a name reads the same value as Item with that
                ' name.
                cmbGeologyCoreBearingAngleType.Items.Add(loRec("coreBearingTypeDesc"))
            Loop While loRec.Read
        End If

        loRec.Close()

    End Sub

    ''' <summary>
    ''' The commodity list shows mineral abbreviations, not descriptions.
    ''' </summary>
    Private Sub PopulateForm_Lookups_Minerals()
        Dim loSql As New clsGarsavoSoftware
        Dim loRec As SqlDataReader

        loRec = loSql.GetData("spGetMinerals NULL, NULL", frmMain.gsDataConnectionString)

        'reset the Commodities list
        cmbAssayCommodity.Items.Clear()

        'add items to the lists
        If loRec.HasRows Then
            Do

                cmbAssayCommodity.Items.Add(loRec.Item("mineralAbbr"))

            Loop While loRec.Read
        End If


        loRec.Close()

    End Sub

    ''' <summary>
    ''' Borehole types fill only the collar borehole-type list.
    ''' </summary>
    Private Sub PopulateForm_Lookups_BoreholeTypes()
        Dim loSql As New clsGarsavoSoftware
        Dim loRec As SqlDataReader

        loRec = loSql.GetData("spGetBoreholeTypes NULL, NULL", frmMain.gsDataConnectionString)

        'reset the borehole types list
        cmbCollarBoreholeType.Items.Clear()

        'then add items to the lists
        If loRec.HasRows Then
            Do
                cmbCollarBoreholeType.Items.Add(loRec("boreholeTypeDesc"))
            Loop While loRec.Read
        End If

        loRec.Close()

    End Sub

    ''' <summary>
    ''' Every unit-of-measure combo on the form gets the same uomDesc values in the same order. A
    ''' new unit combo needs a Clear here and an Add in the loop below, or it stays empty.
    ''' </summary>
    Private Sub PopulateForm_Lookups_UnitsOfMeasure()
        Dim loSql As New clsGarsavoSoftware
        Dim loRec As SqlDataReader

        Const lsSproc As String = "spGetUnitsOfMeasure"

        ' The procedure name is kept in a constant and joined with three NULL arguments.
        loRec = loSql.GetData(lsSproc + " NULL, NULL, NULL", frmMain.gsDataConnectionString)

        'reset the UOM list
        cmbCollarUOM.Items.Clear()
        cmbCollarUOM2.Items.Clear()
        cmbCollarHoleDepthUOM.Items.Clear()
        cmbCoreUOM.Items.Clear()
        cmbGeologyUOM.Items.Clear()
        cmbStratUOM.Items.Clear()
        cmbSurveyUOM.Items.Clear()
        cmbCollarCasingLengthUom.Items.Clear()
        cmbCollarCasingSizeUom.Items.Clear()
        cmbAssayUom.Items.Clear()
        cmbAssayGradeUom.Items.Clear()
        cmbRecoveryUom.Items.Clear()

        If loRec.HasRows Then
            ' Each row is added once to each of the twelve lists, so ten units give ten entries in
            ' every list.
            Do
                cmbCollarUOM.Items.Add(loRec("uomDesc"))
                cmbCollarUOM2.Items.Add(loRec("uomDesc"))
                cmbCollarHoleDepthUOM.Items.Add(loRec("uomDesc"))
                cmbCoreUOM.Items.Add(loRec("uomDesc"))
                cmbGeologyUOM.Items.Add(loRec("uomDesc"))
                cmbStratUOM.Items.Add(loRec("uomDesc"))
                cmbSurveyUOM.Items.Add(loRec("uomDesc"))
                cmbCollarCasingLengthUom.Items.Add(loRec("uomDesc"))
                cmbCollarCasingSizeUom.Items.Add(loRec("uomDesc"))
                cmbAssayUom.Items.Add(loRec("uomDesc"))
                cmbAssayGradeUom.Items.Add(loRec("uomDesc"))
                cmbRecoveryUom.Items.Add(loRec("uomDesc"))
            Loop While loRec.Read
        End If

        loRec.Close()

    End Sub

    ''' <summary>
    ''' Both collar coordinate-system combos receive the same coordSysDesc list.
    ''' </summary>
    Private Sub PopulateForm_Lookups_CoordinateSystems()
        Dim loSql As New clsGarsavoSoftware
        Dim loRec As SqlDataReader

        Const lsSproc As String = "spGetCoordinateSystems"

        ' The procedure name comes from the constant, followed by two NULL arguments.
        loRec = loSql.GetData(lsSproc + " NULL, NULL", frmMain.gsDataConnectionString)

        'reset the CoordinateSystems list
        cmbCollarCoordSys.Items.Clear()
        cmbCollarCoordSys2.Items.Clear()

        ' Rows are read only when the result has any.
        If loRec.HasRows Then
            Do
                cmbCollarCoordSys.Items.Add(loRec("coordSysDesc"))
                cmbCollarCoordSys2.Items.Add(loRec("coordSysDesc"))
            Loop While loRec.Read
        End If

        loRec.Close()

    End Sub

    ''' <summary>
    ''' Project descriptions fill the collar project list. Its selection drives the phase list
    ''' through the SelectedIndexChanged handler below.
    ''' </summary>
    Private Sub PopulateForm_Lookups_Projects()
        Dim loSql As New clsGarsavoSoftware
        Dim loRec As SqlDataReader

        loRec = loSql.GetData("spGetProjects NULL, NULL", frmMain.gsDataConnectionString)

        'reset the projects list
        cmbCollarProject.Items.Clear()

        If loRec.HasRows Then
            Do
                cmbCollarProject.Items.Add(loRec("projectDesc"))
            Loop While loRec.Read
        End If

        loRec.Close()

    End Sub

    ''' <summary>
    ''' Reloads the phase list whenever the selected project changes. When the index becomes -1, the
    ''' loader does nothing.
    ''' </summary>
    Private Sub cmbCollarProject_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCollarProject.SelectedIndexChanged
        ' The phase list follows the project chosen.
        PopulateForm_Lookups_ProjectsPhases()
    End Sub

    Private Sub PopulateForm_Lookups_ProjectsPhases()
        ' Without a selected project there is no code to filter by, so the phase list is left
        ' holding whatever it last contained.
        If cmbCollarProject.SelectedIndex > -1 Then
            Dim loSql As New clsGarsavoSoftware
            Dim loRec As SqlDataReader

            ' The selected project's text is turned into a code by GetProjectCde, converted to a
            ' string and placed in single quotes as the second of three arguments; the first and
            ' third stay NULL. The phase list is cleared only inside this guard, so switching
            ' projects replaces its entries rather than appending to them.
            loRec = loSql.GetData("spGetProjectsPhases NULL, '" + loSql.GetProjectCde(cmbCollarProject.Text).ToString + "', NULL", frmMain.gsDataConnectionString)

            'reset the projectPhases list
            cmbCollarProjectPhase.Items.Clear()

            ' Like the coordinate systems, rows are read only when the result has any.
            If loRec.HasRows Then
                Do
                    cmbCollarProjectPhase.Items.Add(loRec("phaseDesc"))
                Loop While loRec.Read
            End If

            loRec.Close()
        End If

    End Sub

    ''' <summary>
    ''' Farm descriptions fill only the collar farm list.
    ''' </summary>
    Private Sub PopulateForm_Lookups_Farms()
        Dim loSql As New clsGarsavoSoftware
        Dim loRec As SqlDataReader

        loRec = loSql.GetData("spGetFarms NULL, NULL", frmMain.gsDataConnectionString)

        'reset the farms list
        cmbCollarFarm.Items.Clear()

        'then add farms to the list
        If loRec.HasRows Then
            Do
                cmbCollarFarm.Items.Add(loRec("farmDesc"))
            Loop While loRec.Read
        End If

        loRec.Close()

    End Sub

    Private Sub PopulateForm_Lookups_WorkingPlaces()
        Dim loSql As New clsGarsavoSoftware
        Dim loRec As SqlDataReader

        ' Working places take four NULL arguments, and their descriptions fill the collar
        ' working-place list.
        loRec = loSql.GetData("spGetWorkingPlaces NULL, NULL, NULL, NULL", frmMain.gsDataConnectionString)

        'reset the working places list
        cmbCollarWP.Items.Clear()

        If loRec.HasRows Then
            Do
                cmbCollarWP.Items.Add(loRec("workingPlaceDesc"))
            Loop While loRec.Read
        End If

        loRec.Close()
    End Sub

    ''' <summary>
    ''' The collar survey list gets only companies typed "Survey", while both contractor lists get
    ''' every company.
    ''' </summary>
    Private Sub PopulateForm_Lookups_Companies()
        Dim loSql As New clsGarsavoSoftware
        Dim loRec As SqlDataReader
        Dim loCompanyType As Object

        loRec = loSql.GetData("spGetCompanies NULL, NULL", frmMain.gsDataConnectionString)

        'reset the drilling company list
        cmbCollarSurveyCompany.Items.Clear()
        cmbCoreContractor.Items.Clear()
        cmbSurveyContractor.Items.Clear()

        'then add items to the lists
        If loRec.HasRows Then
            Do
                loCompanyType = loRec.Item("companyTypeDesc")
                ' Any company type other than exactly "Survey" is skipped for the collar survey
                ' list only.
                Select Case loCompanyType
                    Case "Survey"
                        cmbCollarSurveyCompany.Items.Add(loRec("companyDesc"))
                End Select
                ' These two Adds sit outside the Select, so they run for every row whatever its
                ' type. For example, five companies with two of type Survey give two, five and
                ' five entries.
                cmbCoreContractor.Items.Add(loRec("companyDesc"))
                cmbSurveyContractor.Items.Add(loRec("companyDesc"))
            Loop While loRec.Read
        End If

        loRec.Close()
    End Sub

    Private Sub PopulateForm_Lookups_SurveyMethods()
        Dim loSql As New clsGarsavoSoftware
        Dim loRec As SqlDataReader

        loRec = loSql.GetData("spGetSurveyMethods NULL, NULL", frmMain.gsDataConnectionString)

        'reset the surveyMethods list
        cmbCollarSurveyMethod.Items.Clear()

        'add items to the lists
        If loRec.HasRows Then
            Do
                ' Survey method descriptions fill the collar survey-method list.
                cmbCollarSurveyMethod.Items.Add(loRec.Item("surveyMethodDesc"))
            Loop While loRec.Read
        End If

        loRec.Close()
    End Sub

    Private Sub PopulateForm_Lookups_RodTypes()
        Dim loSql As New clsGarsavoSoftware
        Dim loRec As SqlDataReader

        loRec = loSql.GetData("spGetRodTypes NULL, NULL", frmMain.gsDataConnectionString)

        'reset the rodtypes list
        cmbCoreRodType.Items.Clear()

        'add items to the lists
        If loRec.HasRows Then
            Do
                ' Rod type descriptions fill only the core rod-type list.
                cmbCoreRodType.Items.Add(loRec.Item("rodTypeDesc"))
            Loop While loRec.Read
        End If

        loRec.Close()

    End Sub

#End Region

End Class
