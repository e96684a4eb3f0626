Partial Public Class frmDataEditor
    Inherits System.Windows.Forms.Form

#Region "Private Methods"
#Region "Recovery"
    ''' <summary>
    ''' Save the current recovery details on screen to the database.
    ''' </summary>
    Private Sub SaveRecovery()
        'check if all mandatory fields have been populated
        If Not CheckMandatoryFields_OnPanel(pnlRecovery) Then
            Exit Sub
        End If

        'check that the numeric fields hold numbers
        Dim lsFrom As String = Nothing
        Dim lsTo As String = Nothing
        Dim lsCoreLength As String = Nothing
        Dim lsRQD As String = txtRQD.Text
        If Not TryFormatNumber(txtRecoveryFrom.Text, lsFrom) OrElse Not TryFormatNumber(txtRecoveryTo.Text, lsTo) OrElse Not TryFormatNumber(txtRecoveryCoreLength.Text, lsCoreLength) OrElse (Not String.IsNullOrWhiteSpace(txtRQD.Text) AndAlso Not TryFormatNumber(txtRQD.Text, lsRQD)) Then
            MessageBox.Show("Please enter numeric values in the numeric fields.", Me.Text)
            Exit Sub
        End If

        'create new software object
        Dim lGarsavoSoftware As New clsGarsavoSoftware

        'if user is creating a new recovery record
        If gbRecoveryNew Then
            'create database command to insert the new record to the database
            lGarsavoSoftware.DoDataCommand("spInsertRecovery '" & guCollarCde.ToString & "', " & lsFrom & ", " & lsTo & ", '" & lGarsavoSoftware.GetUomCde(cmbRecoveryUom.Text).ToString & "', " & lsCoreLength & ", " & lGarsavoSoftware.CheckNull(txtRecoveryRemarks.Text, True) & ", " & lGarsavoSoftware.CheckNull(lsRQD, False) & ", '" & frmMain.guUserCde.ToString & "'", frmMain.gsDataConnectionString)
            'user has updated an existing recovery record
        Else
            'create database command to update the existing recovery details
            lGarsavoSoftware.DoDataCommand("spUpdateRecovery '" & guRecoveryCde.ToString & "', '" & guCollarCde.ToString & "', " & lsFrom & ", " & lsTo & ", '" & lGarsavoSoftware.GetUomCde(cmbRecoveryUom.Text).ToString & "', " & lsCoreLength & ", " & lGarsavoSoftware.CheckNull(txtRecoveryRemarks.Text, True) & ", " & lGarsavoSoftware.CheckNull(lsRQD, False) & ", '" & frmMain.guUserCde.ToString & "'", frmMain.gsDataConnectionString)
        End If

        'refill the grid with recovery records
        PopulateForm_RecoveryGrid()
        'reset window to create a new recovery
        NewRecovery()
    End Sub


    ''' <summary>
    ''' Delete the selected recovery record.
    ''' </summary>
    Private Sub DeleteRecovery()
        'check if the user has selected a record in the grid
        If Not UserHasSelectedAGridRow(grdRecovery) Then
            Exit Sub
        End If

        'check with user this is what they wish to do
        If Windows.Forms.MessageBox.Show("Are you sure you want to delete the selected recovery record?", Text, Windows.Forms.MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            'create new software object
            Dim lGarsavoSoftware As New clsGarsavoSoftware
            'create database command to delete the selected recovery record
            lGarsavoSoftware.DoDataCommand("spDeleteRecovery '" & guRecoveryCde.ToString & "', '" & frmMain.guUserCde.ToString & "'", frmMain.gsDataConnectionString)

            'refill the grid with recovery records
            PopulateForm_RecoveryGrid()
            'reset window to create a new recovery
            NewRecovery()
        End If
    End Sub


    ''' <summary>
    ''' Show the filter window for recovery records.
    ''' </summary>
    Private Sub SetFilter_Recovery()
        frmDataEditorFilter.gsTableName = "Recovery"
        frmDataEditorFilter.guDesurveyCde = guDesurveyCde

        frmDataEditorFilter.ShowDialog()
    End Sub
#End Region
#Region "Stratigraphy"
    ''' <summary>
    ''' Refill the stratigraphy grid with the current records for the selected collar.
    ''' </summary>
    Private Sub PopulateForm_StratGrid()
        'set collar code
        guCollarCde = grdCollars.Item(0, grdCollars.CurrentRow.Index).Value

        'fill data table
        grdStrat.DataSource = Nothing   ' unbound first: Mono's grid does not follow a Clear and Fill of its bound table
        gtaGetStrat.Fill(gdtGetStrat, Nothing, guCollarCde, Nothing, Nothing)
        'set grid source
        grdStrat.DataSource = gdtGetStrat
        grdStrat.Refresh()

        'if not using data set, end filter
        If pnlDataSets.Visible = False Then
            Call ApplyFilter("Stratigraphy", gdtGetStrat, grdStrat)
        End If
    End Sub


    ''' <summary>
    ''' Fill the form with the selected stratigraphy record.
    ''' </summary>
    Private Sub PopulateForm_Strat()
        'check if the user has selected a record in the grid
        If Not UserHasSelectedAGridRow(grdStrat) Then
            Exit Sub
        End If

        'create new software object
        Dim lGarsavoSoftware As New clsGarsavoSoftware
        'setup SQL command to refill details
        Dim lSqlDataReader = lGarsavoSoftware.GetData("spGetStratigraphy '" & grdStrat.Item(0, grdStrat.CurrentRow.Index).Value.ToString & "', NULL, NULL, NULL", frmMain.gsDataConnectionString)

        'fill form with current strat information
        If lSqlDataReader.HasRows Then
            guStratCde = lSqlDataReader("stratCde")
            txtStratFrom.Text = lSqlDataReader("dFrom")
            txtStratTo.Text = lSqlDataReader("dTo")
            cmbStratType.SelectedIndex = cmbStratType.Items.IndexOf(lSqlDataReader("stratDesc"))
            cmbStratUOM.SelectedIndex = cmbStratUOM.Items.IndexOf(lSqlDataReader("uomDesc"))
            cmbStratification.SelectedIndex = cmbStratification.Items.IndexOf(lSqlDataReader("stratificationDesc").ToString)
        End If

        'inform routines the user is editing an existing strat record
        gbStratNew = False

        'close sql data reader
        lSqlDataReader.Close()
    End Sub


    ''' <summary>
    ''' Prepare form for a new stratigraphy record.
    ''' </summary>
    Private Sub NewStrat()
        'inform routines the user is adding a new strat record
        gbStratNew = True

        'set strat controls to empty strings
        txtStratFrom.Text = ""
        txtStratTo.Text = ""
        cmbStratType.SelectedIndex = -1
        cmbStratUOM.SelectedIndex = -1
        cmbStratification.SelectedIndex = -1

        'set focus of window to strat from
        txtStratFrom.Select()
    End Sub


    ''' <summary>
    ''' Save the current stratigraphy details on screen to the database.
    ''' </summary>
    Private Sub SaveStrat()
        'check if all mandatory fields have been populated
        If Not CheckMandatoryFields_OnPanel(pnlStrat) Then
            Exit Sub
        End If

        'check that the numeric fields hold numbers
        Dim lsFrom As String = Nothing
        Dim lsTo As String = Nothing
        If Not TryFormatNumber(txtStratFrom.Text, lsFrom) OrElse Not TryFormatNumber(txtStratTo.Text, lsTo) Then
            MessageBox.Show("Please enter numeric values in the numeric fields.", Me.Text)
            Exit Sub
        End If

        'create new software object
        Dim lGarsavoSoftware As New clsGarsavoSoftware

        'if the user is creating a new strat record
        If gbStratNew Then
            'create database command to insert the new strat record to the database
            lGarsavoSoftware.DoDataCommand("spInsertStratigraphy '" & guCollarCde.ToString & "', " & lsFrom & ", " & lsTo & ", '" & lGarsavoSoftware.GetUomCde(cmbStratUOM.Text).ToString & "', '" & lGarsavoSoftware.GetStratigraphyTypeCde(cmbStratType.Text).ToString & "', " & lGarsavoSoftware.CheckNull(lGarsavoSoftware.GetStratificationCde(cmbStratification.Text).ToString, True) & ", '" & frmMain.guUserCde.ToString & "'", frmMain.gsDataConnectionString)
            'if the user is modifying the strat record
        Else
            'create database command to update the current strat record
            lGarsavoSoftware.DoDataCommand("spUpdateStratigraphy '" & guStratCde.ToString & "', '" & guCollarCde.ToString & "', " & lsFrom & ", " & lsTo & ", '" & lGarsavoSoftware.GetUomCde(cmbStratUOM.Text).ToString & "', '" & lGarsavoSoftware.GetStratigraphyTypeCde(cmbStratType.Text).ToString & "', " & lGarsavoSoftware.CheckNull(lGarsavoSoftware.GetStratificationCde(cmbStratification.Text).ToString, True) & ", '" & frmMain.guUserCde.ToString & "'", frmMain.gsDataConnectionString)
        End If

        'refill the grid with strat records
        PopulateForm_StratGrid()
        'reset window to create a new strat record
        NewStrat()
    End Sub


    ''' <summary>
    ''' Delete the selected stratigraphy record.
    ''' </summary>
    Private Sub DeleteStrat()
        'check if the user has selected a record in the grid
        If Not UserHasSelectedAGridRow(grdStrat) Then
            Exit Sub
        End If

        'create new software object
        Dim lGarsavoSoftware As New clsGarsavoSoftware
        'create database command to delete the selected strat record
        lGarsavoSoftware.DoDataCommand("spDeleteStratigraphy '" & guStratCde.ToString & "'", frmMain.gsDataConnectionString)

        'refill the grid with strat records
        PopulateForm_StratGrid()
        'reset window to create a new strat record
        NewStrat()
    End Sub


    ''' <summary>
    ''' Show the filter window for the stratigraphy records.
    ''' </summary>
    Private Sub SetFilter_Strat()
        frmDataEditorFilter.gsTableName = "Stratigraphy"
        frmDataEditorFilter.guDesurveyCde = guDesurveyCde

        frmDataEditorFilter.ShowDialog()
    End Sub
#End Region
#Region "Survey"
    ''' <summary>
    ''' Refill the survey grid with the current records for the selected collar.
    ''' </summary>
    Private Sub PopulateForm_SurveyGrid()
        'set collar code
        guCollarCde = grdCollars.Item(0, grdCollars.CurrentRow.Index).Value

        'fill data table
        grdSurvey.DataSource = Nothing   ' unbound first: Mono's grid does not follow a Clear and Fill of its bound table
        gtaGetSurvey.Fill(gdtGetSurvey, Nothing, guCollarCde, Nothing)
        'set grid source
        grdSurvey.DataSource = gdtGetSurvey
        grdSurvey.Refresh()

        'if not using data set, end filter
        If pnlDataSets.Visible = False Then
            Call ApplyFilter("Survey", gdtGetSurvey, grdSurvey)
        End If
    End Sub


    ''' <summary>
    ''' Fill the form with the selected survey record.
    ''' </summary>
    Private Sub PopulateForm_Survey()
        'check if the user has selected a record in the grid
        If Not UserHasSelectedAGridRow(grdSurvey) Then
            Exit Sub
        End If

        'create new software object
        Dim lGarsavoSoftware As New clsGarsavoSoftware
        'setup SQL command to refill details
        Dim lSqlDataReader = lGarsavoSoftware.GetData("spGetSurveyDownhole '" & grdSurvey.Item(0, grdSurvey.CurrentRow.Index).Value.ToString & "', NULL, NULL", frmMain.gsDataConnectionString)

        'if the survey wasn't deleted then populate the form
        If lSqlDataReader.HasRows Then
            'fill form with current survey information
            guSurveyCde = lSqlDataReader("surveyDownholeCde")
            txtSurveyBearing.Text = lSqlDataReader("bearing")
            txtSurveyDepth.Text = lSqlDataReader("depth")
            txtSurveyDip.Text = lSqlDataReader("dip")
            txtSurveyMagneticDeclination.Text = lSqlDataReader("magneticDecl")
            cmbSurveyContractor.SelectedIndex = cmbSurveyContractor.Items.IndexOf(lSqlDataReader("companyDesc"))
            cmbSurveyUOM.SelectedIndex = cmbSurveyUOM.Items.IndexOf(lSqlDataReader("uomDesc"))
        End If

        'close sql data reader
        lSqlDataReader.Close()

        gbSurveyNew = False
    End Sub


    ''' <summary>
    ''' Prepare form for a new survey record.
    ''' </summary>
    Private Sub NewSurvey()
        'set survey controls to empty strings
        txtSurveyBearing.Text = ""
        txtSurveyDepth.Text = ""
        txtSurveyDip.Text = ""
        txtSurveyMagneticDeclination.Text = ""

        'set combo box indexes
        cmbSurveyContractor.SelectedIndex = -1
        cmbSurveyUOM.SelectedIndex = -1

        'inform routines the new survey record
        gbSurveyNew = True

        'set focus to from control
        txtSurveyDepth.Select()
    End Sub


    ''' <summary>
    ''' Save the current survey details on screen to the database.
    ''' </summary>
    Private Sub SaveSurvey()
        'check if all mandatory fields have been populated
        If Not CheckMandatoryFields_OnPanel(pnlSurvey) Then
            Exit Sub
        End If

        'check that the numeric fields hold numbers
        Dim lsDepth As String = Nothing
        Dim lsBearing As String = Nothing
        Dim lsDip As String = Nothing
        Dim lsMagneticDecl As String = Nothing
        If Not TryFormatNumber(txtSurveyDepth.Text, lsDepth) OrElse Not TryFormatNumber(txtSurveyBearing.Text, lsBearing) OrElse Not TryFormatNumber(txtSurveyDip.Text, lsDip) OrElse Not TryFormatNumber(txtSurveyMagneticDeclination.Text, lsMagneticDecl) Then
            MessageBox.Show("Please enter numeric values in the numeric fields.", Me.Text)
            Exit Sub
        End If

        'create new software object
        Dim lGarsavoSoftware As New clsGarsavoSoftware

        'if user is creating a new survey record
        If gbSurveyNew Then
            'create database command to insert the new survey record to the database
            lGarsavoSoftware.DoDataCommand("spInsertSurveyDownhole '" & guCollarCde.ToString & "', " & lsDepth & ", '" & lGarsavoSoftware.GetUomCde(cmbSurveyUOM.Text).ToString & "', " & lsBearing & ", " & lsDip & ", " & lsMagneticDecl & ", " & chkSurveyDipUp.Checked.ToString & ", " & lGarsavoSoftware.CheckNull(lGarsavoSoftware.GetCompaniesCde(cmbSurveyContractor.Text).ToString, True) & ", '" & frmMain.guUserCde.ToString & "'", frmMain.gsDataConnectionString)
            'user has updated an existing survey
        Else
            'create database command to update the existing survey details
            lGarsavoSoftware.DoDataCommand("spUpdateSurveyDownhole '" & guSurveyCde.ToString & "', '" & guCollarCde.ToString & "', " & lsDepth & ", '" & lGarsavoSoftware.GetUomCde(cmbSurveyUOM.Text).ToString & "', " & lsBearing & ", " & lsDip & ", " & lsMagneticDecl & ", " & chkSurveyDipUp.Checked.ToString & ", " & lGarsavoSoftware.CheckNull(lGarsavoSoftware.GetCompaniesCde(cmbSurveyContractor.Text).ToString, True) & ", '" & frmMain.guUserCde.ToString & "'", frmMain.gsDataConnectionString)
        End If

        'refill the grid with survey records
        PopulateForm_SurveyGrid()
        'reset window to create a new survey
        NewSurvey()
    End Sub


    ''' <summary>
    ''' Delete the selected survey record.
    ''' </summary>
    Private Sub DeleteSurvey()
        'check if the user has selected a record in the grid
        If Not UserHasSelectedAGridRow(grdSurvey) Then
            Exit Sub
        End If

        'check with user this is what they wish to do
        If Windows.Forms.MessageBox.Show("Are you sure you want to delete the selected survey record?", Text, Windows.Forms.MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            'create new software object
            Dim lGarsavoSoftware As New clsGarsavoSoftware
            'create database command to delete the selected survey record
            lGarsavoSoftware.DoDataCommand("spDeleteSurveyDownhole '" & guSurveyCde.ToString & "', '" & frmMain.guUserCde.ToString & "'", frmMain.gsDataConnectionString)

            'refill the grid with survey records
            PopulateForm_SurveyGrid()
            'reset window to create a new survey
            NewSurvey()
        End If
    End Sub


    ''' <summary>
    ''' Show the filter window for survey records.
    ''' </summary>
    Private Sub SetFilter_Survey()
        frmDataEditorFilter.gsTableName = "Survey"
        frmDataEditorFilter.guDesurveyCde = guDesurveyCde

        frmDataEditorFilter.ShowDialog()
    End Sub
#End Region
#Region "Data Sets"

    ''' <summary>
    ''' Save the current desurvey data set back in the database.
    ''' </summary>

    Private Sub SaveDesurvey()

        If Not My.Computer.FileSystem.DirectoryExists(My.Application.Info.DirectoryPath & "\Temp") Then
            My.Computer.FileSystem.CreateDirectory(My.Application.Info.DirectoryPath & "\Temp")
        End If
        ExportDataInGridToTextFile(grdDesurvey, My.Application.Info.DirectoryPath & "\Temp\Desurvey.csv")

        'Open the file that we have just exported
        Dim strmInput As IO.FileStream = New IO.FileStream(My.Application.Info.DirectoryPath & "\Temp\Desurvey.csv", IO.FileMode.Open, IO.FileAccess.Read)
        Dim sFilelength As Integer = Convert.ToInt32(strmInput.Length)
        'Convert to bytes the text file  '
        Dim bytImage(sFilelength) As Byte
        'read the file and put in bytImage variable
        strmInput.Read(bytImage, 0, sFilelength)
        strmInput.Close()

        'Do database update to save desurvey file
        Dim lLanveDexTableAdapter As New GarsavoSoftwareDataSetTableAdapters.spUpdateDesurveyUploadFileTableAdapter
        Dim lspExportFileSuccess As New GarsavoSoftwareDataSet.spUpdateDesurveyUploadFileDataTable
        lLanveDexTableAdapter.Fill(lspExportFileSuccess, guDesurveyCde, bytImage, frmMain.guUserCde)

        MessageBox.Show("Finished saving/uploading the desurvey file to the database.", Me.Text)
    End Sub
    ''' <summary>
    ''' Fill the data editor grid with records.
    ''' </summary>
    Private Sub PopulateForm_DataSets()
        'create new table adapter and data table
        Dim lTableAdapter As New GarsavoSoftwareDataSetTableAdapters.spGetDesurveyTableAdapter
        Dim lDataTable As New GarsavoSoftwareDataSet.spGetDesurveyDataTable

        'fill the table with the current data sets
        lTableAdapter.Fill(lDataTable, Nothing, Nothing, Nothing, Nothing, Nothing)

        'set data source to data sets
        grdDataSets.DataSource = lDataTable
        grdDataSets.Refresh()
    End Sub


    ''' <summary>
    ''' Paginate through the records in the collar grid.
    ''' </summary>
    Private Overloads Sub PopulateForm_CollarsGrid()
        'refill the collar grid; unbound first, as Mono's grid does not follow a Clear and Fill of its bound table
        grdCollars.DataSource = Nothing
        If pnlDataSets.Visible = False Then
            gtaCollars.Fill(gdtCollars, Nothing, Nothing)
        Else
            gtaCollars.Fill(gdtCollars, giCollarRowStart, giCollarRowEnd)
        End If
        grdCollars.DataSource = gdtCollars
        grdCollars.Refresh()
    End Sub


    ''' <summary>
    ''' Open the search working place window to enable the user to choose a working place for the collar.
    ''' </summary>
    Private Sub SearchWorkingPlace_Collars()
        'shows search working place window
        frmSearchWorkingPlaces.ShowDialog()

        'sets working place combo box in collar editing page to the selected working place in the search working place window
        If Not frmMain.gsSearchReturnWorkingPlace = "" Then
            cmbCollarWP.SelectedIndex = cmbCollarWP.Items.IndexOf(frmMain.gsSearchReturnWorkingPlace)
        End If
    End Sub


    ''' <summary>
    ''' User has chosen a desurvey record as the current data set
    ''' </summary>
    ''' <param name="puDesurveyCde">DeSurvey Code</param>
    Private Sub UseDataSet(ByRef puDesurveyCde As System.Guid)
        'check if the user has selected a record in the grid
        If Not UserHasSelectedAGridRow(grdDataSets) Then
            MessageBox.Show("You have not selected a data set to use.", Me.Text)
            Exit Sub
        End If

        'get the desurveyCde
        If puDesurveyCde <> System.Guid.Empty And Not puDesurveyCde.ToString = "00000000-0000-0000-0000-000000000000" Then
            guDesurveyCde = puDesurveyCde
        Else
            guDesurveyCde = grdDataSets.Item(0, grdDataSets.CurrentRow.Index).Value
        End If

        'create new software object
        Dim lGarsavoSoftware As New clsGarsavoSoftware

        'setup SQL command to refill details
        Dim lSqlDataReader = lGarsavoSoftware.GetData("spGetDesurvey '" & guDesurveyCde.ToString & "'", frmMain.gsDataConnectionString)
        Try

            'set dataset name in main form
            lblDataSetName.Text = lSqlDataReader("desurveyDesc")

            'HIDE REFINE RESULTS TO DATA SET PANEL
            pnlDataSets.Visible = False

            'refill the collar grid
            PopulateForm_CollarsGrid()
            Call ApplyFilter("Collars", gdtCollars, grdCollars)

            'set tab to collars
            tabData.SelectedTab = tabCollar

            'set fields to their query position
            NewCollar()

            'depending on the data set (which tables are populated and which arent), enable and disable certain buttons within the data editor
            btnAssay.Enabled = lSqlDataReader("useAssayTable")
            btnCoreInfo.Enabled = lSqlDataReader("useCoreInfoTable")
            btnGeology.Enabled = lSqlDataReader("useGeologyTable")
            btnRecovery.Enabled = lSqlDataReader("useRecoveryTable")
            btnStrat.Enabled = lSqlDataReader("useStratigraphyTable")
            btnSurvey.Enabled = lSqlDataReader("useSurveyTable")


        Finally
            'close reader
            lSqlDataReader.Close()
        End Try

        'disable the collar pagination textbox
        txtCollarRange.Enabled = False
        txtCollarRange.BackColor = Color.Gray

        btnCollarBack.Enabled = False
        btnCollarNext.Enabled = False

        'fill the form with details for the record that is selected
        grdCollars_CellClick(Nothing, Nothing)
    End Sub


    ''' <summary>
    ''' Stop using the data set as we are no longer selected it.
    ''' </summary>
    Private Sub StopUsingDataSet()
        'SHOW REFINE RESULTS TO DATA SET PANEL
        pnlDataSets.Visible = True

        btnAssay.Enabled = True
        btnCoreInfo.Enabled = True
        btnGeology.Enabled = True
        btnRecovery.Enabled = True
        btnStrat.Enabled = True
        btnSurvey.Enabled = True

        'enable collar pagination textbox
        txtCollarRange.Enabled = True

        txtCollarRange.BackColor = Color.DarkOrange

        btnCollarBack.Enabled = True
        btnCollarNext.Enabled = True

        'refill the collar grid
        PopulateForm_CollarsGrid()
    End Sub


    ''' <summary>
    ''' Show the new windows for creating a new data set.
    ''' </summary>
    Private Sub NewDataSet()
        frmDataEditorDataSets.guDesurveyCde = System.Guid.Empty
        frmDataEditorDataSets.ShowDialog()
        PopulateForm_DataSets()
    End Sub


    ''' <summary>
    ''' Show the new windows for editing the current data set.
    ''' </summary>
    Private Sub EditDataSet()
        'check if the user has selected a record in the grid
        If Not UserHasSelectedAGridRow(grdDataSets) Then
            MessageBox.Show("You have not selected a data set to edit.", Me.Text)
            Exit Sub
        End If

        'show new window
        frmDataEditorDataSets.guDesurveyCde = grdDataSets.Item(0, grdDataSets.CurrentRow.Index).Value
        frmDataEditorDataSets.ShowDialog()
        PopulateForm_DataSets()
    End Sub


    ''' <summary>
    ''' Delete the current data set from the database.
    ''' </summary>
    Private Sub DeleteDataSet()
        'check if the user has selected a record in the grid
        If Not UserHasSelectedAGridRow(grdDataSets) Then
            MessageBox.Show("You have not selected a data set to delete.", Me.Text)
            Exit Sub
        End If

        'check with user this is what they wish to do
        If Windows.Forms.MessageBox.Show("Are you sure you want to delete the selected data set?", Text, Windows.Forms.MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            'create new software object
            Dim lGarsavoSoftware As New clsGarsavoSoftware
            'create database command to delete the selected data set
            guDesurveyCde = grdDataSets.Item(0, grdDataSets.CurrentRow.Index).Value
            lGarsavoSoftware.DoDataCommand("spDeleteDesurvey '" & guDesurveyCde.ToString & "'", frmMain.gsDataConnectionString)

            'refill the grid with data sets
            PopulateForm_DataSets()
        End If
    End Sub
#End Region
    ''' <summary>
    ''' Checks all of the control within a passed panel to see if any of the controls have the Mandatory color. If they have then the text is checked to see if it has been populated.
    ''' </summary>
    Private Function CheckMandatoryFields_OnPanel(ByRef ppPanelToCheck As Windows.Forms.Panel) As Boolean
        Dim liLoop As Integer
        Dim lbCheckPassed As Boolean = True

        For liLoop = 0 To ppPanelToCheck.Controls.Count - 1

            If lbCheckPassed = True AndAlso (TypeName(ppPanelToCheck.Controls.Item(liLoop)).ToString.ToUpper = "TEXTBOX" Or TypeName(ppPanelToCheck.Controls.Item(liLoop)).ToString.ToUpper = "COMBOBOX") Then
                If ppPanelToCheck.Controls.Item(liLoop).BackColor = Color.DarkOrange Then
                    lbCheckPassed = (Not ppPanelToCheck.Controls.Item(liLoop).Text = "")
                End If
                If lbCheckPassed = False Then
                    MsgBox(ppPanelToCheck.Controls.Item(liLoop).Name)
                End If
            End If
        Next

        If lbCheckPassed = False Then
            MessageBox.Show("You have not completed all the required information, please do so before attempting to save", Me.Text)
        End If

        CheckMandatoryFields_OnPanel = lbCheckPassed
    End Function


    ''' <summary>
    ''' Reads a number from the given text and returns it as an invariant numeric literal.
    ''' </summary>
    Private Function TryFormatNumber(ByVal psText As String, ByRef psNumber As String) As Boolean
        Dim ldValue As Decimal
        If Decimal.TryParse(psText, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, ldValue) Then
            psNumber = ldValue.ToString(Globalization.CultureInfo.InvariantCulture)
            Return True
        End If
        psNumber = Nothing
        Return False
    End Function
#End Region
End Class
