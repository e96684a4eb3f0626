Partial Public Class frmDataEditor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validation runs before any database call, so a failed check leaves both the form and the
    ''' database as they were. TryFormatNumber writes its formatted text into the ByRef strings
    ''' declared below. gbCoreInfoNew chooses between the insert and update procedures. On success,
    ''' the form is cleared and the grid reloaded.
    ''' </summary>
    Private Sub SaveCoreInfo()
        '*** Check mandatory fields have been completed.
        If CheckMandatoryFields_OnPanel(pnlCoreInfo) = False Then Exit Sub

        '*** Check numeric fields hold numbers.
        Dim lsFrom As String = Nothing
        Dim lsTo As String = Nothing
        Dim lsCoreSize As String = Nothing
        ' OrElse stops at the first field that fails, so later strings can stay Nothing. That is
        ' harmless because the method exits before they are used.
        If Not TryFormatNumber(txtCoreFrom.Text, lsFrom) OrElse Not TryFormatNumber(txtCoreTo.Text, lsTo) OrElse Not TryFormatNumber(txtCoreCoreSize.Text, lsCoreSize) Then
            MessageBox.Show("Please enter numeric values in the numeric fields.", Text)
            Exit Sub
        End If

        '*** Add new core info.
        Dim clsGarsavoSoftware As New clsGarsavoSoftware

        '*** Save the core info.
        If gbCoreInfoNew = True Then
            ' The argument order is collar, from, to, unit code, core size, contractor, rod type,
            ' remarks and user. Guid codes are wrapped in quotes here and the formatted numbers
            ' are not. Contractor, rod type and remarks go through CheckNull instead of being
            ' quoted inline.
            clsGarsavoSoftware.DoDataCommand("spInsertCoreInfo '" & _
            guCollarCde.ToString & "', " & _
            lsFrom & ", " & _
            lsTo & ", '" & _
            clsGarsavoSoftware.GetUomCde(cmbCoreUOM.Text).ToString & "', " & _
            lsCoreSize & ", " & _
            clsGarsavoSoftware.CheckNull(clsGarsavoSoftware.GetCompaniesCde(cmbCoreContractor.Text).ToString, True) & ", " & _
            clsGarsavoSoftware.CheckNull(clsGarsavoSoftware.GetRodTypeCde(cmbCoreRodType.Text).ToString, True) & ", " & _
            clsGarsavoSoftware.CheckNull(txtCoreRemarks.Text, True) & ", '" & _
            frmMain.guUserCde.ToString & "'", _
            frmMain.gsDataConnectionString)
        Else
            ' The update takes the same arguments as the insert, with guCoreInfoCde placed first
            ' to identify the record. It relies on guCoreInfoCde having been set when the record
            ' was loaded.
            clsGarsavoSoftware.DoDataCommand("spUpdateCoreInfo '" & _
            guCoreInfoCde.ToString & "', '" & _
            guCollarCde.ToString & "', " & _
            lsFrom & ", " & _
            lsTo & ", '" & _
            clsGarsavoSoftware.GetUomCde(cmbCoreUOM.Text).ToString & "', " & _
            lsCoreSize & ", " & _
            clsGarsavoSoftware.CheckNull(clsGarsavoSoftware.GetCompaniesCde(cmbCoreContractor.Text).ToString, True) & ", " & _
            clsGarsavoSoftware.CheckNull(clsGarsavoSoftware.GetRodTypeCde(cmbCoreRodType.Text).ToString, True) & ", " & _
            clsGarsavoSoftware.CheckNull(txtCoreRemarks.Text, True) & ", '" & _
            frmMain.guUserCde.ToString & "'", _
            frmMain.gsDataConnectionString)
        End If

        '*** Reset form for user.
        NewCoreInfo()
        ' The grid is reloaded after the save so that the new or changed row appears in it.
        PopulateForm_CoreInfoGrid()
    End Sub

    ''' <summary>
    ''' This asks for a selected grid row and a Yes confirmation before deleting. The user code is
    ''' passed along with the record code.
    ''' </summary>
    Private Sub DeleteCoreInfo()
        '*** Check that the user has selected a grid row.
        If UserHasSelectedAGridRow(grdCoreInfo) = False Then Exit Sub

        '*** Delete the selected record.
        If MessageBox.Show("Are you sure you want to delete the current core info record?", Text, MessageBoxButtons.YesNo) = DialogResult.Yes Then
            Dim clsGarsavoSoftware As New clsGarsavoSoftware
            ' The record removed is the one held in guCoreInfoCde, which is not read from the
            ' selected grid row here.
            clsGarsavoSoftware.DoDataCommand("spDeleteCoreInfo '" & _
            guCoreInfoCde.ToString & "', '" & _
            frmMain.guUserCde.ToString & "'", _
            frmMain.gsDataConnectionString)

            '*** Reset form for user.
            NewCoreInfo()
            PopulateForm_CoreInfoGrid()
        End If
    End Sub

    ''' <summary>
    ''' Both properties are set before ShowDialog so the dialog opens for the CoreInfo table.
    ''' ShowDialog blocks until the dialog closes, so a caller's following ApplyFilter runs only
    ''' after the user has finished.
    ''' </summary>
    Private Sub SetFilter_CoreInfo()
        '*** Display the filter form.
        frmDataEditorFilter.gsTableName = "CoreInfo"
        frmDataEditorFilter.guDesurveyCde = guDesurveyCde
        frmDataEditorFilter.ShowDialog()
    End Sub

    ''' <summary>
    ''' This first updates the shared guCollarCde from column 0 of the current collar row, so
    ''' grdCollars must have a current row. It then reloads the geology table for that collar and
    ''' rebinds the grid.
    ''' </summary>
    Private Sub PopulateForm_GeologyGrid()
        ' This is declared without a value, so Fill receives a null geology code together with the
        ' collar code.
        Dim nuGeologyCde As New Nullable(Of Guid)
        guCollarCde = grdCollars.Item(0, grdCollars.CurrentRow.Index).Value
        grdGeology.DataSource = Nothing   ' unbound first: Mono's grid does not follow a Clear and Fill of its bound table
        gtaGetGeology.Fill(gdtGetGeology, nuGeologyCde, guCollarCde)
        grdGeology.DataSource = gdtGetGeology
        grdGeology.Refresh()
        ' As with the filter buttons, the filter is applied only while a data set is in use, which
        ' is when pnlDataSets is hidden.
        If pnlDataSets.Visible = False Then
            ApplyFilter("Geology", gdtGetGeology, grdGeology)
        End If

    End Sub

    ''' <summary>
    ''' This loads one geology record, identified by column 0 of the selected grid row, into the
    ''' editor. Text boxes take the field text, and each combo box selects the item whose text
    ''' matches the field. It also marks the editor as holding an existing record rather than a new
    ''' one.
    ''' </summary>
    Private Sub PopulateForm_Geology()
        '*** Check that the user has selected a grid row.
        If UserHasSelectedAGridRow(grdGeology) = False Then Exit Sub

        Dim clsGarsavoSoftware As New clsGarsavoSoftware
        Dim sdrGetData As SqlClient.SqlDataReader
        ' The selected row's code is the first argument and NULL is the second.
        sdrGetData = clsGarsavoSoftware.GetData("spGetGeology '" & grdGeology.Item(0, grdGeology.CurrentRow.Index).Value.ToString & "', NULL", frmMain.gsDataConnectionString)
        If sdrGetData.HasRows Then
            guGeologyCde = sdrGetData.Item("geologyCde")
            txtGeologyCoreBearingAngle.Text = sdrGetData.Item("coreBearingAngle").ToString
            txtGeologyFrom.Text = sdrGetData.Item("dFrom")
            txtGeologyRemarks.Text = sdrGetData.Item("remarks").ToString
            txtGeologySpecificGravity.Text = sdrGetData.Item("specificGravity").ToString
            txtGeologyTo.Text = sdrGetData.Item("dTo")
            ' IndexOf compares the field value with each item. A value that is not in the list
            ' gives -1, which leaves the combo box with no selection.
            cmbGeologyLithology.SelectedIndex = cmbGeologyLithology.Items.IndexOf(sdrGetData.Item("lithologyDesc"))
            cmbGeologyCoreBearingAngleType.SelectedIndex = cmbGeologyCoreBearingAngleType.Items.IndexOf(sdrGetData.Item("coreBearingTypeDesc").ToString)
            cmbGeologyGeologist.SelectedIndex = cmbGeologyGeologist.Items.IndexOf(sdrGetData.Item("geologistName"))
            cmbGeologyReef.SelectedIndex = cmbGeologyReef.Items.IndexOf(sdrGetData.Item("reefName"))
            cmbGeologyUOM.SelectedIndex = cmbGeologyUOM.Items.IndexOf(sdrGetData.Item("uomDesc"))
            cmbGeologyColour.SelectedIndex = cmbGeologyColour.Items.IndexOf(sdrGetData.Item("colouringDesc").ToString)
            cmbGeologyWeathering.SelectedIndex = cmbGeologyWeathering.Items.IndexOf(sdrGetData.Item("weatheringDesc").ToString)
            cmbGeologyRoundness.SelectedIndex = cmbGeologyRoundness.Items.IndexOf(sdrGetData.Item("roundnessDesc").ToString)
            cmbGeologySorting.SelectedIndex = cmbGeologySorting.Items.IndexOf(sdrGetData.Item("sortingDesc").ToString)
            cmbGeologyPacking.SelectedIndex = cmbGeologyPacking.Items.IndexOf(sdrGetData.Item("packingDesc").ToString)
            cmbGeologyAssembly.SelectedIndex = cmbGeologyAssembly.Items.IndexOf(sdrGetData.Item("assemblageDesc").ToString)
            cmbGeologyMaturity.SelectedIndex = cmbGeologyMaturity.Items.IndexOf(sdrGetData.Item("maturityDesc").ToString)
            cmbGeologyPosition.SelectedIndex = cmbGeologyPosition.Items.IndexOf(sdrGetData.Item("positionDesc").ToString)
            cmbGeologyMineralType.SelectedIndex = cmbGeologyMineralType.Items.IndexOf(sdrGetData.Item("mineralTypeDesc").ToString)
            cmbGeologyOccurrence.SelectedIndex = cmbGeologyOccurrence.Items.IndexOf(sdrGetData.Item("occurrenceDesc").ToString)
            cmbGeologyGrading.SelectedIndex = cmbGeologyGrading.Items.IndexOf(sdrGetData.Item("gradingDesc").ToString)
            cmbGeologyContact.SelectedIndex = cmbGeologyContact.Items.IndexOf(sdrGetData.Item("contactDesc").ToString)
            txtGeologyMaxPebbleSize.Text = sdrGetData.Item("maxPebbleSize").ToString
            txtGeologyAmount.Text = sdrGetData.Item("amount").ToString
            txtGeology10Largest.Text = sdrGetData.Item("largestPebbles").ToString
            txtGeologyMaxSize.Text = sdrGetData.Item("maxSize").ToString
            txtGeologySandSilt.Text = sdrGetData.Item("sandSiltFraction").ToString
            txtUnitNo.Text = sdrGetData.Item("unitNo").ToString
            cmbGeologyStratType.SelectedIndex = cmbGeologyStratType.Items.IndexOf(sdrGetData.Item("stratDesc").ToString)
        End If
        ' The reader is closed once every field has been copied, whether or not a row was found.
        sdrGetData.Close()
        ' The flag is cleared even when no row was returned.
        gbGeologyNew = False
    End Sub

    ''' <summary>
    ''' This clears exactly the fields that PopulateForm_Geology fills, so a field added there needs
    ''' clearing here as well. guGeologyCde is left unchanged and the flag switches the editor to a
    ''' new record.
    ''' </summary>
    Private Sub NewGeology()
        gbGeologyNew = True
        txtGeologyCoreBearingAngle.Text = ""
        txtGeologyFrom.Text = ""
        txtGeologyRemarks.Text = ""
        txtGeologySpecificGravity.Text = ""
        txtGeologyTo.Text = ""
        ' An index of -1 removes the selection without changing the list items.
        cmbGeologyLithology.SelectedIndex = -1
        cmbGeologyCoreBearingAngleType.SelectedIndex = -1
        cmbGeologyGeologist.SelectedIndex = -1
        cmbGeologyReef.SelectedIndex = -1
        cmbGeologyUOM.SelectedIndex = -1
        cmbGeologyColour.SelectedIndex = -1
        cmbGeologyWeathering.SelectedIndex = -1
        cmbGeologyRoundness.SelectedIndex = -1
        cmbGeologySorting.SelectedIndex = -1
        cmbGeologyPacking.SelectedIndex = -1
        cmbGeologyAssembly.SelectedIndex = -1
        cmbGeologyMaturity.SelectedIndex = -1
        cmbGeologyPosition.SelectedIndex = -1
        cmbGeologyMineralType.SelectedIndex = -1
        cmbGeologyOccurrence.SelectedIndex = -1
        cmbGeologyGrading.SelectedIndex = -1
        cmbGeologyContact.SelectedIndex = -1
        txtGeologyMaxPebbleSize.Text = ""
        txtGeologyAmount.Text = ""
        txtGeology10Largest.Text = ""
        txtGeologyMaxSize.Text = ""
        txtGeologySandSilt.Text = ""
        txtUnitNo.Text = ""
        cmbGeologyStratType.SelectedIndex = -1
        ' Focus moves to the From box, ready for the first entry of the new record.
        txtGeologyFrom.Select()
    End Sub

End Class
