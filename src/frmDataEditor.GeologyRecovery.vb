Partial Public Class frmDataEditor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saving stops before any database work when CheckMandatoryFields_OnPanel reports a missing
    ''' required entry on the geology panel.
    ''' </summary>
    Private Sub SaveGeology()
        If CheckMandatoryFields_OnPanel(pnlGeology) = False Then Exit Sub

        Dim goGarsavoSoftware = New clsGarsavoSoftware

        ' gbGeologyNew chooses between insert and update. It starts True with the form, so a save
        ' made before any geology row has been loaded inserts a new record.
        If gbGeologyNew = True Then
            ' The command is built as one text call whose arguments are matched to the stored
            ' procedure by position, so the order here must not change. From and To go in as bare
            ' text. The unit, reef, geologist and user keys are wrapped in quotes here. Each other
            ' value passes through CheckNull. Its second argument is True for lookup codes and
            ' remarks and False for numeric text boxes. Each combo box's text is turned into a key
            ' by a lookup on the same clsGarsavoSoftware object.
            goGarsavoSoftware.DoDataCommand("spInsertGeology '" & guCollarCde.ToString & "', " & txtGeologyFrom.Text & ", " & txtGeologyTo.Text & ", '" _
                                             & goGarsavoSoftware.GetUomCde(cmbGeologyUOM.Text).ToString & "', " _
                                             & goGarsavoSoftware.CheckNull(txtGeologyCoreBearingAngle.Text, False) & ", " _
                                             & goGarsavoSoftware.CheckNull(goGarsavoSoftware.GetCoreBearingAngleTypeCde(cmbGeologyCoreBearingAngleType.Text).ToString, True) & ", '" _
                                             & goGarsavoSoftware.GetReefCdeByReefName(cmbGeologyReef.Text).ToString & "', " _
                                             & goGarsavoSoftware.CheckNull(goGarsavoSoftware.GetLithologyCde(cmbGeologyLithology.Text).ToString, True) & ", '" _
                                             & goGarsavoSoftware.GetPersonCdeByCombination(cmbGeologyGeologist.Text).ToString & "', " _
                                             & goGarsavoSoftware.CheckNull(txtGeologySpecificGravity.Text, False) & ", " _
                                             & goGarsavoSoftware.CheckNull(txtGeologyRemarks.Text, True) & ", '" _
                                             & frmMain.guUserCde.ToString & "', " _
                                             & goGarsavoSoftware.CheckNull(goGarsavoSoftware.GetPebbleColouringCde(cmbGeologyColour.Text).ToString, True) & ", " _
                                             & goGarsavoSoftware.CheckNull(goGarsavoSoftware.GetPebbleWeatheringCde(cmbGeologyWeathering.Text).ToString, True) & ", " _
                                             & goGarsavoSoftware.CheckNull(txtGeologyMaxPebbleSize.Text, False) & ", " _
                                             & goGarsavoSoftware.CheckNull(goGarsavoSoftware.GetPebbleRoundnessCde(cmbGeologyRoundness.Text).ToString, True) & ", " _
                                             & goGarsavoSoftware.CheckNull(goGarsavoSoftware.GetPebbleSortingCde(cmbGeologySorting.Text).ToString, True) & ", " _
                                             & goGarsavoSoftware.CheckNull(goGarsavoSoftware.GetPebblePackingCde(cmbGeologyPacking.Text).ToString, True) & ", " _
                                             & goGarsavoSoftware.CheckNull(goGarsavoSoftware.GetPebbleAssemblageCde(cmbGeologyAssembly.Text).ToString, True) & ", " _
                                             & goGarsavoSoftware.CheckNull(txtGeologyAmount.Text, False) & ", " _
                                             & goGarsavoSoftware.CheckNull(goGarsavoSoftware.GetPebbleMaturityCde(cmbGeologyMaturity.Text).ToString, True) & ", " _
                                             & goGarsavoSoftware.CheckNull(txtGeology10Largest.Text, False) & ", " _
                                             & goGarsavoSoftware.CheckNull(goGarsavoSoftware.GetPebblePositionCde(cmbGeologyPosition.Text).ToString, True) & ", " _
                                             & goGarsavoSoftware.CheckNull(goGarsavoSoftware.GetMineralTypeCde(cmbGeologyMineralType.Text).ToString, True) & ", " _
                                             & goGarsavoSoftware.CheckNull(txtGeologyMaxSize.Text, False) & ", " _
                                             & goGarsavoSoftware.CheckNull(goGarsavoSoftware.GetPebbleOccurrenceCde(cmbGeologyOccurrence.Text).ToString, True) & ", " _
                                             & goGarsavoSoftware.CheckNull(goGarsavoSoftware.GetPebbleGradingCde(cmbGeologyGrading.Text).ToString, True) & ", " _
                                             & goGarsavoSoftware.CheckNull(goGarsavoSoftware.GetPebbleContactCde(cmbGeologyContact.Text).ToString, True) & ", " _
                                             & goGarsavoSoftware.CheckNull(txtGeologySandSilt.Text, False) & "," _
                                             & goGarsavoSoftware.CheckNull(txtUnitNo.Text, False) & ", " _
                                             & goGarsavoSoftware.CheckNull(goGarsavoSoftware.GetStratigraphyTypeCde(cmbGeologyStratType.Text).ToString, True), _
                                             frmMain.gsDataConnectionString)
        Else
            ' The update sends guGeologyCde first and then the same values, in the same order as
            ' the insert. A field added to one list must be added at the same position in the
            ' other.
            goGarsavoSoftware.DoDataCommand("spUpdateGeology '" & guGeologyCde.ToString & "', '" _
                                             & guCollarCde.ToString & "', " _
                                             & txtGeologyFrom.Text & ", " _
                                             & txtGeologyTo.Text & ", '" _
                                             & goGarsavoSoftware.GetUomCde(cmbGeologyUOM.Text).ToString & "', " _
                                             & goGarsavoSoftware.CheckNull(txtGeologyCoreBearingAngle.Text, False) & ", " _
                                             & goGarsavoSoftware.CheckNull(goGarsavoSoftware.GetCoreBearingAngleTypeCde(cmbGeologyCoreBearingAngleType.Text).ToString, True) & ", '" _
                                             & goGarsavoSoftware.GetReefCdeByReefName(cmbGeologyReef.Text).ToString & "', " _
                                             & goGarsavoSoftware.CheckNull(goGarsavoSoftware.GetLithologyCde(cmbGeologyLithology.Text).ToString, True) & ", '" _
                                             & goGarsavoSoftware.GetPersonCdeByCombination(cmbGeologyGeologist.Text).ToString & "', " _
                                             & goGarsavoSoftware.CheckNull(txtGeologySpecificGravity.Text, False) & ", " _
                                             & goGarsavoSoftware.CheckNull(txtGeologyRemarks.Text, True) & ", '" _
                                             & frmMain.guUserCde.ToString & "', " _
                                             & goGarsavoSoftware.CheckNull(goGarsavoSoftware.GetPebbleColouringCde(cmbGeologyColour.Text).ToString, True) & ", " _
                                             & goGarsavoSoftware.CheckNull(goGarsavoSoftware.GetPebbleWeatheringCde(cmbGeologyWeathering.Text).ToString, True) & ", " _
                                             & goGarsavoSoftware.CheckNull(txtGeologyMaxPebbleSize.Text, False) & ", " _
                                             & goGarsavoSoftware.CheckNull(goGarsavoSoftware.GetPebbleRoundnessCde(cmbGeologyRoundness.Text).ToString, True) & ", " _
                                             & goGarsavoSoftware.CheckNull(goGarsavoSoftware.GetPebbleSortingCde(cmbGeologySorting.Text).ToString, True) & ", " _
                                             & goGarsavoSoftware.CheckNull(goGarsavoSoftware.GetPebblePackingCde(cmbGeologyPacking.Text).ToString, True) & ", " _
                                             & goGarsavoSoftware.CheckNull(goGarsavoSoftware.GetPebbleAssemblageCde(cmbGeologyAssembly.Text).ToString, True) & ", " _
                                             & goGarsavoSoftware.CheckNull(txtGeologyAmount.Text, False) & ", " _
                                             & goGarsavoSoftware.CheckNull(goGarsavoSoftware.GetPebbleMaturityCde(cmbGeologyMaturity.Text).ToString, True) & ", " _
                                             & goGarsavoSoftware.CheckNull(txtGeology10Largest.Text, False) & ", " _
                                             & goGarsavoSoftware.CheckNull(goGarsavoSoftware.GetPebblePositionCde(cmbGeologyPosition.Text).ToString, True) & ", " _
                                             & goGarsavoSoftware.CheckNull(goGarsavoSoftware.GetMineralTypeCde(cmbGeologyMineralType.Text).ToString, True) & ", " _
                                             & goGarsavoSoftware.CheckNull(txtGeologyMaxSize.Text, False) & ", " _
                                             & goGarsavoSoftware.CheckNull(goGarsavoSoftware.GetPebbleOccurrenceCde(cmbGeologyOccurrence.Text).ToString, True) & ", " _
                                             & goGarsavoSoftware.CheckNull(goGarsavoSoftware.GetPebbleGradingCde(cmbGeologyGrading.Text).ToString, True) & ", " _
                                             & goGarsavoSoftware.CheckNull(goGarsavoSoftware.GetPebbleContactCde(cmbGeologyContact.Text).ToString, True) & ", " _
                                             & goGarsavoSoftware.CheckNull(txtGeologySandSilt.Text, False) & "," _
                                             & goGarsavoSoftware.CheckNull(txtUnitNo.Text, False) & ", " _
                                             & goGarsavoSoftware.CheckNull(goGarsavoSoftware.GetStratigraphyTypeCde(cmbGeologyStratType.Text).ToString, True), _
                                             frmMain.gsDataConnectionString)
        End If

        ' The grid is refilled after the command so the saved row appears. NewGeology then clears
        ' the panel, so the next save is an insert unless a row is picked again.
        PopulateForm_GeologyGrid()

        NewGeology()
    End Sub

    ''' <summary>
    ''' The record deleted is the one whose key is held in guGeologyCde, not a key read from the
    ''' selected grid row. A row must be selected and the user must answer Yes before anything is
    ''' sent.
    ''' </summary>
    Private Sub DeleteGeology()
        If UserHasSelectedAGridRow(grdGeology) = False Then Exit Sub

        If MessageBox.Show("Are you sure you want to delete the selected geology record?", Me.Text _
                           , MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then

            Dim goGarsavoSoftware = New clsGarsavoSoftware

            ' The current user's key is passed with the record key, in the same way that insert
            ' and update pass it.
            goGarsavoSoftware.DoDataCommand("spDeleteGeology '" & guGeologyCde.ToString & "', '" & frmMain.guUserCde.ToString & "'", frmMain.gsDataConnectionString)

            ' The panel is reset before the grid is refilled, so it no longer shows values from
            ' the deleted record.
            NewGeology()

            PopulateForm_GeologyGrid()
        End If
    End Sub

#Region "Filter"
    ''' <summary>
    ''' The filter dialog learns which table to filter and which data set is active. ShowDialog
    ''' blocks until the dialog closes, so a caller can apply the filter straight afterwards.
    ''' </summary>
    Private Sub SetFilter_Geology()
        frmDataEditorFilter.gsTableName = "Geology"
        frmDataEditorFilter.guDesurveyCde = guDesurveyCde
        frmDataEditorFilter.ShowDialog()
    End Sub
#End Region

#Region "Recovery"
    ''' <summary>
    ''' The recovery grid always follows the collar row that is current now. Its key is copied into
    ''' guCollarCde first, and that value is the only non-Nothing argument Fill receives.
    ''' </summary>
    Private Sub PopulateForm_RecoveryGrid()
        guCollarCde = grdCollars.Item(0, grdCollars.CurrentRow.Index).Value

        grdRecovery.DataSource = Nothing   ' unbound first: Mono's grid does not follow a Clear and Fill of its bound table
        gtaGetRecovery.Fill(gdtGetRecovery, Nothing, guCollarCde, Nothing, Nothing)

        ' The grid is rebound to the same table after Fill, so it shows the fresh rows.
        grdRecovery.DataSource = gdtGetRecovery

        grdRecovery.Refresh()

        ' The saved filter is reapplied only while the data set panel is hidden. The button
        ' handlers use the same rule to mean that a data set is in use.
        If pnlDataSets.Visible = False Then
            ApplyFilter("Recovery", gdtGetRecovery, grdRecovery)
        End If
    End Sub

    ''' <summary>
    ''' Loads one recovery record into the edit fields. Its key comes from column 0 of the selected
    ''' grid row.
    ''' </summary>
    Private Sub PopulateForm_Recovery()
        If UserHasSelectedAGridRow(grdRecovery) = False Then Exit Sub

        Dim goGarsavoSoftware As New clsGarsavoSoftware

        ' Only the key is given to spGetRecovery. The other three parameters are sent as NULL.
        Dim lrReader As SqlClient.SqlDataReader = goGarsavoSoftware.GetData("spGetRecovery '" & grdRecovery.Item(0, grdRecovery.CurrentRow.Index).Value.ToString _
                                                                     & "', NULL, NULL, NULL", frmMain.gsDataConnectionString)
        ' When no row comes back, the fields keep what they showed before.
        If lrReader.HasRows Then
            guRecoveryCde = lrReader.Item("recoveryCde")
            txtRecoveryCoreLength.Text = lrReader.Item("coreLength")
            txtRecoveryFrom.Text = lrReader.Item("dFrom")
            ' Remarks and RQD go through ToString, so a database null shows as empty text. The
            ' other values are assigned straight from the reader.
            txtRecoveryRemarks.Text = lrReader.Item("remarks").ToString
            txtRecoveryTo.Text = lrReader.Item("dTo")
            ' IndexOf returns -1 when the stored unit description is not among the combo items,
            ' and that index leaves nothing selected.
            cmbRecoveryUom.SelectedIndex = cmbRecoveryUom.Items.IndexOf(lrReader.Item("uomDesc"))
            txtRQD.Text = lrReader.Item("RQD").ToString
        End If

        ' The reader is closed before the method returns, because it was opened for this one
        ' lookup.
        lrReader.Close()

        ' The flag is cleared even when no row was found, so the next save of this panel is
        ' treated as an update.
        gbRecoveryNew = False
    End Sub

    ''' <summary>
    ''' Resets the recovery panel for a new entry. Setting the flag to True makes the next save an
    ''' insert.
    ''' </summary>
    Private Sub NewRecovery()
        gbRecoveryNew = True

        txtRecoveryCoreLength.Text = ""
        txtRecoveryFrom.Text = ""
        txtRecoveryRemarks.Text = ""
        txtRecoveryTo.Text = ""
        ' An index of -1 clears the unit selection instead of choosing the first unit.
        cmbRecoveryUom.SelectedIndex = -1
        txtRQD.Text = ""

        ' Focus moves to the From box, the first value of a new interval.
        txtRecoveryFrom.Select()
    End Sub
#End Region
End Class
