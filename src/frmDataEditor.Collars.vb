Partial Public Class frmDataEditor
    Inherits System.Windows.Forms.Form

#Region "Control Routines"


    ''' <summary>
    ''' Puts the collar panel into insert mode. gbCollarNew is the flag SaveCollar reads to choose
    ''' between spInsertCollars and spUpdateCollars, and DeleteCollar does nothing while it is True.
    ''' Combos set to -1 show no selection, and both dates reset to today.
    ''' </summary>
    Public Sub NewCollar()
        gbCollarNew = True

        txtCollarBoreholeID.Text = ""
        txtCollarDeflectionID.Text = ""
        cmbCollarBoreholeType.SelectedIndex = -1
        chkCollarSurface.Checked = False
        txtCollarXCollar.Text = ""
        txtCollarYCollar.Text = ""
        txtCollarZCollar.Text = ""
        cmbCollarUOM.SelectedIndex = -1
        cmbCollarCoordSys.SelectedIndex = -1
        txtCollarXCollar2.Text = ""
        txtCollarYCollar2.Text = ""
        txtCollarZCollar2.Text = ""
        cmbCollarUOM2.SelectedIndex = -1
        cmbCollarCoordSys2.SelectedIndex = -1
        txtCollarDatumXY.Text = ""
        txtCollarDatumZ.Text = ""
        dtpCollarStart.Value = Today.Date
        dtpCollarEnd.Value = Today.Date
        cmbCollarProjectPhase.SelectedIndex = -1
        cmbCollarFarm.SelectedIndex = -1
        cmbCollarWP.SelectedIndex = -1
        cmbCollarSurveyCompany.SelectedIndex = -1
        cmbCollarSurveyMethod.SelectedIndex = -1
        txtCollarCasingSize.Text = ""
        cmbCollarCasingSizeUom.SelectedIndex = -1
        txtCollarCasingLength.Text = ""
        cmbCollarCasingLengthUom.SelectedIndex = -1
        txtCollarHoleDepth.Text = ""
        cmbCollarHoleDepthUOM.SelectedIndex = -1
        chkCollarCapped.Checked = False
        chkCollarMarked.Checked = False
        chkCollarGrouted.Checked = False
        txtCollarCoreLocation.Text = ""
        txtCollarRemarks.Text = ""

        ' Focus goes to the borehole ID box so the user can start typing the key of the new
        ' collar.
        txtCollarBoreholeID.Select()
    End Sub

    ''' <summary>
    ''' Validates the panel, writes one collar row through a stored procedure, then returns the
    ''' panel to insert mode and reloads the grid.
    ''' </summary>
    Private Sub SaveCollar()
        ' Mandatory fields are checked before numbers, so an empty required box is reported first.
        If CheckMandatoryFields_OnPanel(pnlCollar) = False Then Exit Sub
        ' Each box in this list ends up in the command text, so every one must pass
        ' IsNumericEntry. The first failing box takes focus and nothing is saved. Blank boxes pass
        ' here and are left to CheckNull.
        For Each txtNumeric As System.Windows.Forms.TextBox In New System.Windows.Forms.TextBox() {txtCollarXCollar, txtCollarYCollar, txtCollarZCollar, txtCollarXCollar2, txtCollarYCollar2, txtCollarZCollar2, txtCollarDatumXY, txtCollarDatumZ, txtCollarCasingSize, txtCollarCasingLength, txtCollarHoleDepth, txtPlannedID}
            If Not IsNumericEntry(txtNumeric.Text) Then
                MessageBox.Show("Please enter a valid number.", Me.Text)
                txtNumeric.Select()
                Exit Sub
            End If
        Next
        Dim clsMinSoft As New clsGarsavoSoftware
        Dim sScript As String = ""
        ' Composite key built from the two IDs: borehole 123 with deflection 2 gives "BH123D2".
        ' Its single quotes are doubled when it is quoted below.
        sScript = "BH" & txtCollarBoreholeID.Text & "D" & txtCollarDeflectionID.Text
        If gbCollarNew Then
            ' The argument order must match spInsertCollars. Text values are quoted with single
            ' quotes doubled, and the three required coordinates go in unquoted as typed. Optional
            ' values go through CheckNull, with True for codes and text and False for numbers.
            ' Check boxes become True or False, and dates use DateTime.ToString in the current
            ' culture. The phase code is looked up under the project code taken from
            ' cmbCollarProject.
            clsMinSoft.DoDataCommand("spInsertCollars '" & sScript.Replace("'", "''") & "', '" & txtCollarBoreholeID.Text.Replace("'", "''") & "', '" & txtCollarDeflectionID.Text.Replace("'", "''") & "', '" & clsMinSoft.GetBoreholeTypeCde(cmbCollarBoreholeType.Text).ToString & "', " & chkCollarSurface.Checked.ToString & ", " & txtCollarXCollar.Text & ", " & txtCollarYCollar.Text & ", " & txtCollarZCollar.Text & ", '" & clsMinSoft.GetUomCde(cmbCollarUOM.Text).ToString & "', '" & clsMinSoft.GetCoordinateSystemsCde(cmbCollarCoordSys.Text).ToString & "', " & clsMinSoft.CheckNull(txtCollarXCollar2.Text, False) & ", " & clsMinSoft.CheckNull(txtCollarYCollar2.Text, False) & ", " & clsMinSoft.CheckNull(txtCollarZCollar2.Text, False) & ", " & clsMinSoft.CheckNull(clsMinSoft.GetUomCde(cmbCollarUOM2.Text).ToString, True) & ", " & clsMinSoft.CheckNull(clsMinSoft.GetCoordinateSystemsCde(cmbCollarCoordSys2.Text).ToString, True) & ", " & clsMinSoft.CheckNull(txtCollarDatumXY.Text, False) & ", " & clsMinSoft.CheckNull(txtCollarDatumZ.Text, False) & ", '" & dtpCollarStart.Value.ToString & "', '" & dtpCollarEnd.Value.ToString & "', " & clsMinSoft.CheckNull(clsMinSoft.GetProjectPhaseCde(clsMinSoft.GetProjectCde(cmbCollarProject.Text), cmbCollarProjectPhase.Text).ToString, True) & ", " & clsMinSoft.CheckNull(clsMinSoft.GetFarmCde(cmbCollarFarm.Text, Nothing, Nothing, Nothing).ToString, True) & ", " & clsMinSoft.CheckNull(clsMinSoft.GetWorkingPlaceCde(cmbCollarWP.Text).ToString, True) & ", " & clsMinSoft.CheckNull(clsMinSoft.GetCompaniesCde(cmbCollarSurveyCompany.Text).ToString, True) & ", " & clsMinSoft.CheckNull(clsMinSoft.GetSurveyMethodCde(cmbCollarSurveyMethod.Text).ToString, True) & ", " & clsMinSoft.CheckNull(txtCollarCasingSize.Text, False) & ", " & clsMinSoft.CheckNull(clsMinSoft.GetUomCde(cmbCollarCasingSizeUom.Text).ToString, True) & ", " & clsMinSoft.CheckNull(txtCollarCasingLength.Text, False) & ", " & clsMinSoft.CheckNull(clsMinSoft.GetUomCde(cmbCollarCasingLengthUom.Text).ToString, True) & ", " & clsMinSoft.CheckNull(txtCollarHoleDepth.Text, False) & ", " & clsMinSoft.CheckNull(clsMinSoft.GetUomCde(cmbCollarHoleDepthUOM.Text).ToString, True) & ", " & chkCollarCapped.Checked.ToString & ", " & chkCollarMarked.Checked.ToString & ", " & chkCollarGrouted.Checked.ToString & ", " & clsMinSoft.CheckNull(txtCollarCoreLocation.Text, True) & ", " & clsMinSoft.CheckNull(txtCollarRemarks.Text, True) & ", " & clsMinSoft.CheckNull(txtPlannedID.Text, False) & ", '" & frmMain.guUserCde.ToString & "'", frmMain.gsDataConnectionString)
        Else
            ' Same argument list as the insert, led by guCollarCde, which PopulateForm_Collars
            ' sets when a grid row is loaded.
            clsMinSoft.DoDataCommand("spUpdateCollars '" & guCollarCde.ToString & "', '" & sScript.Replace("'", "''") & "', '" & txtCollarBoreholeID.Text.Replace("'", "''") & "', '" & txtCollarDeflectionID.Text.Replace("'", "''") & "', '" & clsMinSoft.GetBoreholeTypeCde(cmbCollarBoreholeType.Text).ToString & "', " & chkCollarSurface.Checked.ToString & ", " & txtCollarXCollar.Text & ", " & txtCollarYCollar.Text & ", " & txtCollarZCollar.Text & ", '" & clsMinSoft.GetUomCde(cmbCollarUOM.Text).ToString & "', '" & clsMinSoft.GetCoordinateSystemsCde(cmbCollarCoordSys.Text).ToString & "', " & clsMinSoft.CheckNull(txtCollarXCollar2.Text, False) & ", " & clsMinSoft.CheckNull(txtCollarYCollar2.Text, False) & ", " & clsMinSoft.CheckNull(txtCollarZCollar2.Text, False) & ", " & clsMinSoft.CheckNull(clsMinSoft.GetUomCde(cmbCollarUOM2.Text).ToString, True) & ", " & clsMinSoft.CheckNull(clsMinSoft.GetCoordinateSystemsCde(cmbCollarCoordSys2.Text).ToString, True) & ", " & clsMinSoft.CheckNull(txtCollarDatumXY.Text, False) & ", " & clsMinSoft.CheckNull(txtCollarDatumZ.Text, False) & ", '" & dtpCollarStart.Value.ToString & "', '" & dtpCollarEnd.Value.ToString & "', " & clsMinSoft.CheckNull(clsMinSoft.GetProjectPhaseCde(clsMinSoft.GetProjectCde(cmbCollarProject.Text), cmbCollarProjectPhase.Text).ToString, True) & ", " & clsMinSoft.CheckNull(clsMinSoft.GetFarmCde(cmbCollarFarm.Text, Nothing, Nothing, Nothing).ToString, True) & ", " & clsMinSoft.CheckNull(clsMinSoft.GetWorkingPlaceCde(cmbCollarWP.Text).ToString, True) & ", " & clsMinSoft.CheckNull(clsMinSoft.GetCompaniesCde(cmbCollarSurveyCompany.Text).ToString, True) & ", " & clsMinSoft.CheckNull(clsMinSoft.GetSurveyMethodCde(cmbCollarSurveyMethod.Text).ToString, True) & ", " & clsMinSoft.CheckNull(txtCollarCasingSize.Text, False) & ", " & clsMinSoft.CheckNull(clsMinSoft.GetUomCde(cmbCollarCasingSizeUom.Text).ToString, True) & ", " & clsMinSoft.CheckNull(txtCollarCasingLength.Text, False) & ", " & clsMinSoft.CheckNull(clsMinSoft.GetUomCde(cmbCollarCasingLengthUom.Text).ToString, True) & ", " & clsMinSoft.CheckNull(txtCollarHoleDepth.Text, False) & ", " & clsMinSoft.CheckNull(clsMinSoft.GetUomCde(cmbCollarHoleDepthUOM.Text).ToString, True) & ", " & chkCollarCapped.Checked.ToString & ", " & chkCollarMarked.Checked.ToString & ", " & chkCollarGrouted.Checked.ToString & ", " & clsMinSoft.CheckNull(txtCollarCoreLocation.Text, True) & ", " & clsMinSoft.CheckNull(txtCollarRemarks.Text, True) & ", " & clsMinSoft.CheckNull(txtPlannedID.Text, False) & ", '" & frmMain.guUserCde.ToString & "'", frmMain.gsDataConnectionString)
        End If

        ' Resetting sets gbCollarNew back to True, so the next Save inserts rather than updating
        ' guCollarCde again.
        NewCollar()
        PopulateForm_CollarsGrid()

        ' The saved data-set filter is reapplied to the reloaded grid only while the data-set
        ' panel is hidden.
        If pnlDataSets.Visible = False Then
            ApplyFilter("Collars", gdtCollars, grdCollars)
        End If
    End Sub


    ''' <summary>
    ''' Blank or Nothing counts as valid, so optional fields can stay empty. Otherwise the text must
    ''' parse as a finite Double in the invariant culture. "1.5" and "1e3" pass, while "1,5" and
    ''' "12abc" fail. "NaN" and "Infinity" parse but are rejected by the last two checks.
    ''' </summary>
    Private Function IsNumericEntry(ByVal sValue As String) As Boolean
        Dim dValue As Double
        If sValue Is Nothing OrElse sValue.Trim = "" Then Return True
        Return Double.TryParse(sValue, System.Globalization.NumberStyles.Float, System.Globalization.CultureInfo.InvariantCulture, dValue) AndAlso Not Double.IsNaN(dValue) AndAlso Not Double.IsInfinity(dValue)
    End Function

    Private Sub DeleteCollar()
        ' Only an existing record, loaded by PopulateForm_Collars and holding guCollarCde, can be
        ' deleted. In insert mode the call does nothing.
        If gbCollarNew = False Then
            If MessageBox.Show("Are you sure you want to delete the selected collar?", Me.Text, MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                Dim clsMinSoft As New clsGarsavoSoftware
                Dim sScript As String = ""
                If txtCollarDeflectionID.Text <> "" Then
                    sScript = txtCollarBoreholeID.Text & "D" & txtCollarDeflectionID.Text
                Else
                    sScript = txtCollarBoreholeID.Text
                End If


                ' The delete is keyed by guCollarCde alone, with the user code passed alongside.
                clsMinSoft.DoDataCommand("spDeleteCollars '" & guCollarCde.ToString & "', '" & frmMain.guUserCde.ToString & "'", frmMain.gsDataConnectionString)
                ' Calls the New button's click handler directly, with no sender or event
                ' arguments, before the grid is reloaded.
                btnCollarNew_Click(Nothing, Nothing)
                PopulateForm_CollarsGrid()
            End If

        End If
    End Sub

#End Region

End Class
