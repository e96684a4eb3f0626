''' <summary>
''' Lets the user list, add, edit and delete the saved filter rows for one desurvey record and one
''' table. When the form is shown, PopulateFilters fills the column combo from the DataPropertyName
''' of each column in the matching editor grid, then loads the existing filters into grdFilters
''' through spGetDesurveyFilters. Clicking a row copies its values into the editors and switches to
''' update mode, while Add clears them and switches back to insert mode. Apply runs an insert or
''' update stored procedure and Remove runs a delete after confirmation, and both then reload the
''' grid. The caller must set guDesurveyCde and gsTableName before the form is shown.
''' </summary>
Public Class frmDataEditorFilter

    ''' <summary>
    ''' Sent as the desurvey key to the fill, insert and update calls.
    ''' </summary>
    Public guDesurveyCde As Guid
    Public gsTableName As String
    ''' <summary>
    ''' Starts True so that Apply without a clicked row inserts. PopulateFilterProperties sets it
    ''' False and NewFilter sets it back to True.
    ''' </summary>
    Private gbNewFilter As Boolean = True
    ''' <summary>
    ''' Key of the row last clicked in grdFilters, used only by the update call.
    ''' </summary>
    Private guFilterCde As Guid

    Private Sub PopulateComboBoxItems()
        Dim l_int_Counter As Integer

        Me.cmbTableName.Items.Clear()
        Me.cmbColumnName.Items.Clear()

        ' With a table name set, the table combo shows only that name and is locked. With an empty
        ' name it stays empty and enabled.
        If gsTableName <> "" Then
            Me.cmbTableName.Items.Add(gsTableName)
            Me.cmbTableName.SelectedIndex = 0
            Me.cmbTableName.Enabled = False
        End If

        ' The match ignores case, so "Assays" takes the ASSAYS branch. A name matching no case
        ' leaves the column combo empty.
        Select Case gsTableName.ToUpper
            Case "ASSAYS"
                For l_int_Counter = 0 To My.Forms.frmDataEditor.grdAssays.ColumnCount - 1
                    Me.cmbColumnName.Items.Add(My.Forms.frmDataEditor.grdAssays.Columns(l_int_Counter).DataPropertyName)
                Next
            Case "COLLARS"
                ' COLLARS takes its columns from the advanced grid on frmDataEditorFilterCollars
                ' rather than from frmDataEditor.
                For l_int_Counter = 0 To My.Forms.frmDataEditorFilterCollars.grdCollarsAdvanced.ColumnCount - 1
                    Me.cmbColumnName.Items.Add(My.Forms.frmDataEditorFilterCollars.grdCollarsAdvanced.Columns(l_int_Counter).DataPropertyName)
                Next
            Case "COREINFO"
                For l_int_Counter = 0 To My.Forms.frmDataEditor.grdCoreInfo.ColumnCount - 1
                    Me.cmbColumnName.Items.Add(My.Forms.frmDataEditor.grdCoreInfo.Columns(l_int_Counter).DataPropertyName)
                Next
            Case "RECOVERY"
                For l_int_Counter = 0 To My.Forms.frmDataEditor.grdRecovery.ColumnCount - 1
                    Me.cmbColumnName.Items.Add(My.Forms.frmDataEditor.grdRecovery.Columns(l_int_Counter).DataPropertyName)
                Next
            Case "SURVEY"
                For l_int_Counter = 0 To My.Forms.frmDataEditor.grdSurvey.ColumnCount - 1
                    Me.cmbColumnName.Items.Add(My.Forms.frmDataEditor.grdSurvey.Columns(l_int_Counter).DataPropertyName)
                Next
            Case "STRATIGRAPHY"
                For l_int_Counter = 0 To My.Forms.frmDataEditor.grdStrat.ColumnCount - 1
                    Me.cmbColumnName.Items.Add(My.Forms.frmDataEditor.grdStrat.Columns(l_int_Counter).DataPropertyName)
                Next
            Case "GEOLOGY"
                For l_int_Counter = 0 To My.Forms.frmDataEditor.grdGeology.ColumnCount - 1
                    Me.cmbColumnName.Items.Add(My.Forms.frmDataEditor.grdGeology.Columns(l_int_Counter).DataPropertyName)
                Next
        End Select

    End Sub

    Private Sub PopulateFilters()
        'Populate the Combo Box Items with the column names
        PopulateComboBoxItems()

        Dim l_spGetDesurveyFilters As LanveDex.GarsavoSoftwareDataSet.spGetDesurveyFiltersDataTable
        Dim l_spGetDesurveyFiltersTableAdapter As LanveDex.GarsavoSoftwareDataSetTableAdapters.spGetDesurveyFiltersTableAdapter

        l_spGetDesurveyFiltersTableAdapter = New LanveDex.GarsavoSoftwareDataSetTableAdapters.spGetDesurveyFiltersTableAdapter
        l_spGetDesurveyFilters = New LanveDex.GarsavoSoftwareDataSet.spGetDesurveyFiltersDataTable

        ' The second argument is passed as Nothing. Rows are selected by desurvey key and table
        ' name, and the table is bound straight to the grid.
        l_spGetDesurveyFiltersTableAdapter.Fill(l_spGetDesurveyFilters, Nothing, guDesurveyCde, gsTableName)
        grdFilters.DataSource = l_spGetDesurveyFilters
        grdFilters.Refresh()

    End Sub

    Private Sub PopulateFilterProperties()
        If My.Forms.frmDataEditor.UserHasSelectedAGridRow(grdFilters) = False Then
            Exit Sub
        End If

        Me.gbNewFilter = False
        ' Grid cells are read by position: 0 is the filter key, 3 the column name, 4 the operator
        ' and 5 the value. If the stored text is not among the combo items, IndexOf returns -1 and
        ' the selection is cleared.
        Me.guFilterCde = grdFilters.Item(0, grdFilters.CurrentRow.Index).Value()
        Me.txtValue.Text = grdFilters.Item(5, grdFilters.CurrentRow.Index).Value()
        Me.cmbColumnName.SelectedIndex = cmbColumnName.Items.IndexOf(grdFilters.Item(3, grdFilters.CurrentRow.Index).Value.ToString)
        Me.cmbOperator.SelectedIndex = cmbOperator.Items.IndexOf(grdFilters.Item(4, grdFilters.CurrentRow.Index).Value.ToString)
    End Sub

    Private Sub NewFilter()
        Me.gbNewFilter = True
        Me.txtValue.Text = ""
        Me.cmbColumnName.SelectedIndex = -1
        Me.cmbOperator.SelectedIndex = -1
        Me.cmbColumnName.Select()
    End Sub

    Private Sub SaveFilter()
        Dim l_clsGarsavoSoftware As clsGarsavoSoftware

        ' Returns before any database call if a mandatory field on this form is blank.
        If My.Forms.frmDataEditor.CheckMandatoryFields_OnForm(Me) = False Then
            Exit Sub
        End If

        l_clsGarsavoSoftware = New clsGarsavoSoftware()

        If gbNewFilter = True Then
            ' Values are built into the command text, and every single quote is doubled, so
            ' O'Brien is sent as 'O''Brien'. The GUID is not escaped because its text contains no
            ' quotes.
            l_clsGarsavoSoftware.DoDataCommand("spInsertDesurveyFilters '" & Me.guDesurveyCde.ToString & "', '" & Replace(Me.gsTableName, "'", "''") & "', '" & Replace(Me.cmbColumnName.Text, "'", "''") _
                      & "', '" & Replace(Me.cmbOperator.Text, "'", "''") & "', '" & Replace(Me.txtValue.Text, "'", "''") & "'", My.Forms.frmMain.gsDataConnectionString)
        Else
            ' Same argument order as the insert, with the filter key first. gbNewFilter is left
            ' unchanged here, so a second Apply repeats the same kind of call.
            l_clsGarsavoSoftware.DoDataCommand("spUpdateDesurveyFilters '" & Me.guFilterCde.ToString() & "', '" & Me.guDesurveyCde.ToString() & "', '" & Replace(Me.gsTableName, "'", "''") & "', '" & Replace(Me.cmbColumnName.Text, "'", "''") _
                       & "', '" & Replace(Me.cmbOperator.Text, "'", "''") & "', '" & Replace(Me.txtValue.Text, "'", "''") & "'", My.Forms.frmMain.gsDataConnectionString)
        End If

        ' The reload also clears and rebuilds the column combo items.
        PopulateFilters()

    End Sub

    Private Sub DeleteFilter()
        Dim l_clsGarsavoSoftware As clsGarsavoSoftware

        If My.Forms.frmDataEditor.UserHasSelectedAGridRow(grdFilters) = False Then
            Exit Sub
        End If

        ' Only Yes deletes. The key comes from column 0 of the current row.
        If MessageBox.Show("Are you sure you want to delete the selected filter?", Me.Text, MessageBoxButtons.YesNo) = DialogResult.Yes Then
            l_clsGarsavoSoftware = New clsGarsavoSoftware()
            l_clsGarsavoSoftware.DoDataCommand("spDeleteDesurveyFilters '" & grdFilters.Item(0, grdFilters.CurrentRow.Index).Value.ToString() & "'", My.Forms.frmMain.gsDataConnectionString)

            PopulateFilters()
        End If

    End Sub

    Private Sub grdFilters_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdFilters.CellClick
        PopulateFilterProperties()
    End Sub

    ''' <summary>
    ''' Loading on Shown rather than at construction lets the caller's fields be set first.
    ''' </summary>
    Private Sub frmDataEditorFilter_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        PopulateFilters()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Call NewFilter()
    End Sub

    Private Sub frmDataEditorFilter_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Frees the form's resources once it closes.
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' OK only closes the form. Edits not yet applied with Apply are not saved.
        Me.Close()
    End Sub

    Private Sub btnApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApply.Click
        Call SaveFilter()
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        Call DeleteFilter()
    End Sub
End Class
