' Maintains working place records through a form whose cmbWP list holds the existing names.
' Choosing a name loads that record into text boxes and five lookup combos, and every edit marks
' the form unsaved. CheckSave offers to save before the selection changes, a new entry starts or
' the form closes. Save inserts or updates according to guWPCde, which LoadFromDatabase sets and
' btnNew_Click clears. The lookup lists must be filled before a record loads, because loading
' selects combo items by matching their text.
Imports System.Data.SqlClient

Public Class frmSetupWorkingPlaces

    ''' <summary>
    ''' True while there are no unsaved edits; it starts True so the first reset from PrepareScreen
    ''' does not prompt.
    ''' </summary>
    Dim gbSaved As Boolean = True
    ''' <summary>
    ''' Code of the record being edited; Guid.Empty means the fields describe a new record.
    ''' </summary>
    Dim guWPCde As System.Guid

    'Purpose : To Prepare the screen
    'Accepts : Nothing
    'Returns : Nothing
    Private Sub PrepareScreen()
        ' The lists are filled first and then btnNew_Click clears every selection, so the form
        ' opens blank with full lookup lists.
        PopulateLookups()
        btnNew_Click(Nothing, Nothing)
    End Sub

    'Purpose : To delete the current working place 
    'Accepts : Nothing
    'Returns : Nothing
    Private Sub Delete()
        Dim mySQLConnection As SqlConnection
        Dim mySQLCommand As SqlCommand
        Dim oGarsavo As clsGarsavoSoftware

        If txtWP.Text <> "" Then
            If MessageBox.Show("Are you sure you want to delete the current item?", Me.Text, MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                mySQLConnection = New SqlConnection(frmMain.gsDataConnectionString)
                mySQLConnection.Open()
                mySQLCommand = New SqlCommand
                mySQLCommand.Connection = mySQLConnection
                oGarsavo = New clsGarsavoSoftware
                ' The record to delete is looked up from the list selection, not from the name in
                ' the text box.
                guWPCde = oGarsavo.GetWorkingPlaceCde(cmbWP.Text)
                mySQLCommand.CommandText = " spDeleteWorkingPlaces '" & guWPCde.ToString & "' "

                ' The working place code is placed inside quotes as the procedure's single
                ' argument.
                mySQLCommand.ExecuteNonQuery()
                mySQLConnection.Close()
                ' The flag is set before PrepareScreen so that the reset's CheckSave does not
                ' offer to save the record just deleted.
                gbSaved = True
                PrepareScreen()
            End If
        Else
            MessageBox.Show("Please select an item to delete.", Me.Text)
        End If
    End Sub

    'Purpose : to set save needed flag
    'Accepts : Nothing
    'Returns : Nothing
    Private Sub ChangeMade()
        gbSaved = False
        ' While edits are pending New is disabled and Save enabled; Delete depends only on whether
        ' cmbWP shows a name.
        btnNew.Enabled = gbSaved
        btnSave.Enabled = Not gbSaved
        btnDelete.Enabled = cmbWP.Text <> ""
    End Sub

    'Purpose : Prepare screen values from database
    'Accepts : Nothing
    'Returns : Nothing
    Private Sub LoadFromDatabase()
        Dim mySQLConnection As SqlConnection
        Dim mySQLCommand As SqlCommand
        Dim oGarsavo As clsGarsavoSoftware

        mySQLConnection = New SqlConnection(frmMain.gsDataConnectionString)
        mySQLConnection.Open()
        mySQLCommand = New SqlCommand
        mySQLCommand.Connection = mySQLConnection

        ' Only the name argument is supplied, so the procedure is asked for the one working place
        ' whose name matches cmbWP; only the first returned row is read.
        mySQLCommand.CommandText = " spGetWorkingPlaces NULL, @WorkingPlace, NULL, NULL "
        mySQLCommand.Parameters.AddWithValue("@WorkingPlace", cmbWP.Text)

        Dim myReaderStk As SqlDataReader = mySQLCommand.ExecuteReader()
        Dim sShaft As String
        Dim sLevel As String
        Dim sDirection As String
        Dim sLine As String
        Dim sPanel As String
        If myReaderStk.HasRows = True Then
            myReaderStk.Read()
            ' Columns are read by position: 1 is the name, 2 the other name, 3 to 7 the shaft,
            ' level, direction, line and panel names.
            txtWP.Text = myReaderStk(1).ToString
            txtOther.Text = myReaderStk(2).ToString
            sShaft = myReaderStk(3).ToString
            sLevel = myReaderStk(4).ToString
            sDirection = myReaderStk(5).ToString
            sLine = myReaderStk(6).ToString
            sPanel = myReaderStk(7).ToString
            txtOtherAlias.Text = myReaderStk("otherAlias").ToString

            ' IndexOf gives -1 when the stored name is not in the list, which leaves that combo
            ' blank; for example a shaft missing from spGetShafts shows as no selection.
            cmbShaft.SelectedIndex = cmbShaft.Items.IndexOf(sShaft)
            cmbLevel.SelectedIndex = cmbLevel.Items.IndexOf(sLevel)
            cmbDirection.SelectedIndex = cmbDirection.Items.IndexOf(sDirection)
            cmbLine.SelectedIndex = cmbLine.Items.IndexOf(sLine)
            cmbPanel.SelectedIndex = cmbPanel.Items.IndexOf(sPanel)
        Else
            ' An empty cmbWP or an unknown name returns no rows, so only the lookup combos are
            ' cleared and the text boxes keep their contents.
            cmbShaft.SelectedIndex = -1
            cmbLevel.SelectedIndex = -1
            cmbDirection.SelectedIndex = -1
            cmbLine.SelectedIndex = -1
            cmbPanel.SelectedIndex = -1
        End If
        myReaderStk.Close()
        mySQLConnection.Close()

        ' Filling the fields above raises the change handlers, which call ChangeMade, so the flag
        ' and buttons are put back to the saved state here.
        gbSaved = True
        btnNew.Enabled = gbSaved
        btnSave.Enabled = Not gbSaved
        btnDelete.Enabled = cmbWP.Text <> ""


        'get working place Code of current working place
        oGarsavo = New clsGarsavoSoftware
        ' The code is fetched after the reader and connection are closed; Save uses it to choose
        ' update over insert.
        guWPCde = oGarsavo.GetWorkingPlaceCde(cmbWP.Text)

    End Sub

    'Purpose : Populate the lookup combos
    'Accepts : Nothing
    'Returns : Nothing
    Private Sub PopulateLookups()
        Dim mySQLConnection As SqlConnection
        Dim mySQLCommand As SqlCommand
        Dim myReader As SqlDataReader

        mySQLConnection = New SqlConnection(frmMain.gsDataConnectionString)
        mySQLConnection.Open()
        mySQLCommand = New SqlCommand
        ' One connection serves all six queries, so each reader is closed before the next
        ' ExecuteReader runs on it.
        mySQLCommand.Connection = mySQLConnection

        mySQLCommand.CommandText = " spGetWorkingPlaces NULL, NULL, NULL, NULL "
        myReader = mySQLCommand.ExecuteReader()
        cmbWP.Items.Clear()
        Do While myReader.Read = True
            ' Column 1 of each result set is the display name; the codes are looked up again by
            ' name when saving.
            cmbWP.Items.Add(myReader(1).ToString)
        Loop
        myReader.Close()

        mySQLCommand.CommandText = " spGetShafts NULL, NULL "
        myReader = mySQLCommand.ExecuteReader()
        cmbShaft.Items.Clear()
        Do While myReader.Read = True
            cmbShaft.Items.Add(myReader(1).ToString)
        Loop
        myReader.Close()

        mySQLCommand.CommandText = " spGetLevels NULL, NULL "
        myReader = mySQLCommand.ExecuteReader()
        cmbLevel.Items.Clear()
        Do While myReader.Read = True
            cmbLevel.Items.Add(myReader(1).ToString)
        Loop
        myReader.Close()

        mySQLCommand.CommandText = " spGetLines NULL, NULL "
        myReader = mySQLCommand.ExecuteReader()
        cmbLine.Items.Clear()
        Do While myReader.Read = True
            cmbLine.Items.Add(myReader(1).ToString)
        Loop
        myReader.Close()

        mySQLCommand.CommandText = " spGetDirections NULL, NULL "
        myReader = mySQLCommand.ExecuteReader()
        cmbDirection.Items.Clear()
        Do While myReader.Read = True
            cmbDirection.Items.Add(myReader(1).ToString)
        Loop
        myReader.Close()

        mySQLCommand.CommandText = " spGetPanels NULL, NULL "
        myReader = mySQLCommand.ExecuteReader()
        cmbPanel.Items.Clear()
        Do While myReader.Read = True
            cmbPanel.Items.Add(myReader(1).ToString)
        Loop
        myReader.Close()
        mySQLConnection.Close()

    End Sub

    'Purpose : To Save the current working place details
    'Accepts : Nothing
    'Returns : Nothing
    Private Sub Save()
        Dim mySQLConnection As SqlConnection
        Dim mySQLCommand As SqlCommand
        Dim sShaftCde As String, sLevelCde As String, sDirectionCde As String, sLineCde As String, sPanelCde As String
        Dim oGarsavo As clsGarsavoSoftware

        ' A blank name makes Save do nothing, with no message, and gbSaved stays False.
        If txtWP.Text <> "" Then
            mySQLConnection = New SqlConnection(frmMain.gsDataConnectionString)
            mySQLConnection.Open()
            mySQLCommand = New SqlCommand
            mySQLCommand.Connection = mySQLConnection

            'get lookup Codes
            oGarsavo = New clsGarsavoSoftware
            ' Each combo's display text is turned into its code through clsGarsavoSoftware, and
            ' the codes are passed to SQL as strings.
            sShaftCde = oGarsavo.GetShaftCde(cmbShaft.Text).ToString
            sLevelCde = oGarsavo.GetLevelCde(cmbLevel.Text).ToString
            sDirectionCde = oGarsavo.GetDirectionCde(cmbDirection.Text).ToString
            sLineCde = oGarsavo.GetLineCde(cmbLine.Text).ToString
            sPanelCde = oGarsavo.GetPanelCde(cmbPanel.Text).ToString

            If sShaftCde = "00000000-0000-0000-0000-000000000000" Then
                mySQLCommand.Parameters.AddWithValue("@ShaftCde", DBNull.Value)
            Else
                mySQLCommand.Parameters.AddWithValue("@ShaftCde", sShaftCde)
            End If

            If sLevelCde = "00000000-0000-0000-0000-000000000000" Then
                mySQLCommand.Parameters.AddWithValue("@LevelCde", DBNull.Value)
            Else
                mySQLCommand.Parameters.AddWithValue("@LevelCde", sLevelCde)
            End If

            If sDirectionCde = "00000000-0000-0000-0000-000000000000" Then
                mySQLCommand.Parameters.AddWithValue("@DirectionCde", DBNull.Value)
            Else
                mySQLCommand.Parameters.AddWithValue("@DirectionCde", sDirectionCde)
            End If

            If sLineCde = "00000000-0000-0000-0000-000000000000" Then
                mySQLCommand.Parameters.AddWithValue("@LineCde", DBNull.Value)
            Else
                mySQLCommand.Parameters.AddWithValue("@LineCde", sLineCde)
            End If

            If sPanelCde = "00000000-0000-0000-0000-000000000000" Then
                mySQLCommand.Parameters.AddWithValue("@PanelCde", DBNull.Value)
            Else
                mySQLCommand.Parameters.AddWithValue("@PanelCde", sPanelCde)
            End If

            ' TextOrNull stores a blank box as a database null instead of an empty string.
            mySQLCommand.Parameters.AddWithValue("@WorkingPlace", TextOrNull(txtWP.Text))
            mySQLCommand.Parameters.AddWithValue("@Other", TextOrNull(txtOther.Text))
            ' The signed-in user's code from the main form is passed with every insert and update.
            mySQLCommand.Parameters.AddWithValue("@UserCde", frmMain.guUserCde.ToString)
            mySQLCommand.Parameters.AddWithValue("@OtherAlias", TextOrNull(txtOtherAlias.Text))

            ' No loaded record code means a new record; btnNew_Click clears the code.
            If guWPCde = System.Guid.Empty Then
                mySQLCommand.CommandText = " spInsertWorkingPlaces @WorkingPlace, @Other, " & _
                    "@ShaftCde, @LevelCde, @DirectionCde, @LineCde, @PanelCde, @UserCde, @OtherAlias "
            Else
                ' @WPCde is added only on this path because the insert text does not name it.
                mySQLCommand.Parameters.AddWithValue("@WPCde", guWPCde.ToString)
                mySQLCommand.CommandText = " spUpdateWorkingPlaces @WPCde, @WorkingPlace, @Other, " & _
                    "@ShaftCde, @LevelCde, @DirectionCde, @LineCde, @PanelCde, @UserCde, @OtherAlias "
            End If

            mySQLCommand.ExecuteNonQuery()
            mySQLConnection.Close()
            gbSaved = True
            ' gbSaved is already True, so the CheckSave inside btnNew_Click does not prompt again
            ' and the form simply resets for a new entry.
            btnNew_Click(Nothing, Nothing)
        End If
    End Sub

    Private Shared Function TextOrNull(ByVal sValue As String) As Object
        If sValue = "" Then Return DBNull.Value
        Return sValue
    End Function

    'Purpose : To Check if there are any unsaved changes
    'Accepts : Nothing
    'Returns : Nothing
    Private Sub CheckSave()
        ' On a No answer gbSaved stays False; the callers then reload or reset the fields, so the
        ' edits are discarded.
        If gbSaved = False Then
            If MessageBox.Show("Do you want to save your changes?", Me.Text, MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                Save()
            End If
        End If
    End Sub

    'Purpose : To Prepare the screen for use
    Private Sub frmSetupWorkingPlaces_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        PrepareScreen()
    End Sub

    'Purpose : To Cleanup objects on screen close
    Private Sub frmSetupWorkingPlaces_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Disposing on close means the form instance cannot be shown again afterwards.
        Me.Dispose()
    End Sub

    'Purpose : To Close the current screen
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        CheckSave()
        Me.Close()
    End Sub

    'Purpose : To check for save and then to load values from database
    Private Sub cmbwp_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbWP.SelectedIndexChanged
        ' The index is kept because a save from CheckSave ends in btnNew_Click, which sets cmbWP
        ' to -1.
        Dim iSelected As Integer = cmbWP.SelectedIndex
        CheckSave()
        ' When Save reset the list, restoring the index raises this handler again; gbSaved is then
        ' True, so the nested call loads without prompting.
        cmbWP.SelectedIndex = iSelected
        LoadFromDatabase()
    End Sub

    'Purpose : To Set changes flag
    Private Sub txtwp_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWP.TextChanged, txtOther.TextChanged, cmbShaft.DropDownClosed, cmbShaft.SelectedIndexChanged, cmbLevel.DropDownClosed, cmbLevel.SelectedIndexChanged, cmbDirection.DropDownClosed, cmbDirection.SelectedIndexChanged, cmbLine.DropDownClosed, cmbLine.SelectedIndexChanged, cmbPanel.DropDownClosed, cmbPanel.SelectedIndexChanged, txtOtherAlias.TextChanged
        ' Combo changes made by code also arrive here, which is why LoadFromDatabase and
        ' btnNew_Click reset the flag after setting fields.
        ChangeMade()
    End Sub

    'Purpose : To Prepare the screen for a new entry
    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        ' Any save happens before the fields are cleared, so Save still sees the current values.
        CheckSave()
        ' When cmbWP had a selection this raises its SelectedIndexChanged handler, which loads
        ' with an empty name and sets guWPCde.
        cmbWP.SelectedIndex = -1
        cmbShaft.SelectedIndex = -1
        cmbLevel.SelectedIndex = -1
        cmbLine.SelectedIndex = -1
        cmbDirection.SelectedIndex = -1
        cmbPanel.SelectedIndex = -1
        txtWP.Text = ""
        txtOther.Text = ""
        txtOtherAlias.Text = ""
        ' This must follow the combo reset, because that reset runs LoadFromDatabase, which fills
        ' guWPCde from the lookup.
        guWPCde = System.Guid.Empty
        ' Clearing the text boxes fired ChangeMade, so the saved state is restored only after all
        ' fields are blank.
        gbSaved = True
        btnNew.Enabled = gbSaved
        btnSave.Enabled = Not gbSaved
        btnDelete.Enabled = cmbWP.Text <> ""
        txtWP.Select()
    End Sub

    'Purpose : To delete current entry from database
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Delete()
    End Sub

    'Purpose : To save current entry to database
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If gbSaved = False Then
            Save()
            ' The lists are refilled so that a newly inserted name appears in cmbWP; Save has
            ' already reset the form.
            PopulateLookups()
        End If
    End Sub

    'Purpose : Alias (other) working place name
    Private Sub btnUseAlias_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUseAlias.Click
        ' Copies the other name into the name box; its TextChanged handler marks the form unsaved.
        txtWP.Text = txtOther.Text
    End Sub

    'Purpose : auto generate working place name 
    Private Sub btnAutoName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAutoName.Click
        txtWP.Text = cmbShaft.Text & "-" & cmbLevel.Text & "-" & cmbDirection.Text & "-" & cmbLine.Text & "-" & cmbPanel.Text
    End Sub
End Class
