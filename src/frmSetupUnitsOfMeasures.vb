Imports System.Data.SqlClient

Public Class frmSetupUnitsOfMeasures

    ' local variables
    Dim gbSaved As Boolean = True               ' flag if saved
    ''' <summary>
    ''' This holds the key of the unit last loaded or looked up, or an empty key after New. Delete overwrites it.
    ''' </summary>
    Dim guUomCde As System.Guid

    ' PrepareScreen
    '
    ' Description: Procedure to prepare the screen
    '
    ' Parameters: None
    '
    ' Returns: None
    Private Sub PrepareScreen()

        ' populate combos etc
        PopulateLookups()

        ' initialise screen
        btnNew_Click(Nothing, Nothing)

    End Sub

    ' Delete
    '
    ' Description: DELETE event
    '
    ' Parameters: None
    '
    ' Returns:    None
    Private Sub Delete()

        ' initialise variables
        Dim SQLConnection As SqlConnection
        Dim SQLCommand As SqlCommand
        Dim clsGarsavoSoftware As clsGarsavoSoftware

        ' check if not blank
        If txtUom.Text <> "" Then

            ' check if user is sure
            If MessageBox.Show("Are you sure you want to delete the current item?", Me.Text, MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then

                ' delete
                SQLConnection = New SqlConnection(frmMain.gsDataConnectionString)
                SQLConnection.Open()

                SQLCommand = New SqlCommand
                SQLCommand.Connection = SQLConnection

                clsGarsavoSoftware = New clsGarsavoSoftware
                ' The key is looked up from the unit selected in the list, not from the name now
                ' in the text box.
                guUomCde = clsGarsavoSoftware.GetUomCde(cmbUom.Text)

                SQLCommand.CommandText = " spDeleteUnitsOfMeasure '" & guUomCde.ToString & "' "
                SQLCommand.ExecuteReader()
                SQLConnection.Close()

                ' change made
                gbSaved = True          ' set saved flag

                ' gbSaved is already True here, so the reset in PrepareScreen does not prompt.
                PrepareScreen()
            End If
        Else
            ' advise user nothing is selected

            MessageBox.Show("Please select an item to delete.", Me.Text)

        End If

    End Sub

    ' ChangeMade
    '
    ' Description: Marks the screen as unsaved
    '
    ' Parameters: None
    '
    ' Returns:    None
    Private Sub ChangeMade()

        ' initialise variables
        gbSaved = False                         ' mark as changed
        ' New stays disabled while there are unsaved edits, and Save is enabled only then.
        btnNew.Enabled = gbSaved                ' enable new button
        btnSave.Enabled = Not gbSaved           ' enable save button
        ' Delete depends on whether a type is shown, not on whether a name is.
        btnDelete.Enabled = Not cmbUomT.Text = "" ' enable delete button if item is selected

    End Sub

    ' LoadFromDatabase
    '
    ' Description: Load the combos etc
    '
    ' Parameters: None
    '
    ' Returns:    None
    Private Sub LoadFromDatabase()

        ' initialise variables
        Dim SQLConnection As SqlConnection
        Dim SQLCommand As SqlCommand
        Dim SQLDataReader As SqlDataReader
        Dim clsGarsavoSoftware As New clsGarsavoSoftware
        Dim sUomTDesc As String
        Dim guUomTCde As New System.Guid

        ' populate all combos etc
        SQLConnection = New SqlConnection(frmMain.gsDataConnectionString)
        SQLConnection.Open()

        SQLCommand = New SqlCommand
        SQLCommand.Connection = SQLConnection

        ' get the selected unit of measure
        SQLCommand.CommandText = " spGetUnitsOfMeasure NULL, @UomDesc, NULL "
        SQLCommand.Parameters.AddWithValue("@UomDesc", cmbUom.Text)
        SQLDataReader = SQLCommand.ExecuteReader()
        ' When no row matches, the name and type keep their current values, but the screen is
        ' still marked saved below.
        If SQLDataReader.HasRows Then

            ' populate unit of measure name
            SQLDataReader.Read()
            ' Row columns are read as 0 key, 1 name, 2 type code.
            txtUom.Text = SQLDataReader(1).ToString

            sUomTDesc = clsGarsavoSoftware.GetUomTypeDesc(SQLDataReader(2))
            ' Assigning the name and type above raises ChangeMade, which marks the screen unsaved;
            ' the flag is set back to saved below, so it must stay after these assignments.
            cmbUomT.SelectedIndex = cmbUomT.Items.IndexOf(sUomTDesc)
            ' This key is used by the update in Save.
            guUomCde = SQLDataReader(0)
        End If
        SQLConnection.Close()

        ' change made
        gbSaved = True                          ' mark as saved
        btnNew.Enabled = gbSaved                ' enable new button
        btnSave.Enabled = Not gbSaved           ' enable save button
        ' This uses the same enable rule as ChangeMade.
        btnDelete.Enabled = Not cmbUomT.Text = ""

    End Sub

    ' PopulateLookups
    '
    ' Description:  Fills all lookup comobox. Early bound.
    '
    ' Parameters: None    
    '
    ' Returns:    None
    Private Sub PopulateLookups()

        ' initialise variables
        Dim SQLConnection As SqlConnection
        Dim SQLCommand As SqlCommand
        Dim SQLDataReader As SqlDataReader

        ' populate all combos etc
        SQLConnection = New SqlConnection(frmMain.gsDataConnectionString)
        SQLConnection.Open()

        SQLCommand = New SqlCommand
        SQLCommand.Connection = SQLConnection

        ' populate units of measure types combo
        SQLCommand.CommandText = " spGetUnitsOfMeasureTypes NULL, NULL "
        SQLDataReader = SQLCommand.ExecuteReader()

        ' clear the combo box
        cmbUomT.Items.Clear()

        ' get the data row reader object
        Do While SQLDataReader.Read = True
            ' Only display names are listed; Save turns the chosen name back into a type code with
            ' GetUomTypeCde.
            cmbUomT.Items.Add(SQLDataReader(1).ToString)
        Loop

        ' The reader must be closed before the same connection can run the next ExecuteReader.
        SQLDataReader.Close()

        ' populate units of measures combo
        SQLCommand.CommandText = " spGetUnitsOfMeasure NULL, NULL, NULL "
        SQLDataReader = SQLCommand.ExecuteReader()

        ' clear the combo box
        cmbUom.Items.Clear()

        ' get the data row reader object
        Do While SQLDataReader.Read = True
            cmbUom.Items.Add(SQLDataReader(1).ToString)
        Loop
        SQLDataReader.Close()
        SQLConnection.Close()

    End Sub

    ' Save
    '
    ' Description: save the unit of measure to the database
    '
    ' Parameters: None
    '
    ' Returns:    None
    Private Sub Save()

        ' initialise local variables
        Dim guUomTCde As System.Guid
        Dim SQLConnection As SqlConnection
        Dim SQLCommand As SqlCommand
        Dim clsGarsavoSoftware As clsGarsavoSoftware

        ' check if not blank
        If txtUom.Text <> "" And cmbUomT.Text <> "" Then

            ' save
            SQLConnection = New SqlConnection(frmMain.gsDataConnectionString)
            ' This is reached only with both a name and a type. Otherwise Save does nothing,
            ' gbSaved stays False, and the prompt appears again on the next check.
            SQLConnection.Open()

            SQLCommand = New SqlCommand
            SQLCommand.Connection = SQLConnection

            ' Find the UomT GUID
            clsGarsavoSoftware = New clsGarsavoSoftware
            guUomTCde = clsGarsavoSoftware.GetUomTypeCde(cmbUomT.Text)

            ' An empty key means no existing unit is loaded, so insert; otherwise
            ' update the row keyed by guUomCde from the last load.
            If guUomCde = System.Guid.Empty Then
                ' this is a new unit of measure, so insert it
                SQLCommand.CommandText = " spInsertUnitsOfMeasure @UomDesc, '" & guUomTCde.ToString & "', '" & frmMain.guUserCde.ToString & "' "
            Else
                ' update record
                SQLCommand.CommandText = " spUpdateUnitsOfMeasure '" & guUomCde.ToString & "', @UomDesc, " & _
                                         "'" & guUomTCde.ToString & "', '" & frmMain.guUserCde.ToString & "' "
            End If
            ' Both the insert and the update text refer to @UomDesc, so the name is always passed
            ' as a parameter.
            SQLCommand.Parameters.AddWithValue("@UomDesc", txtUom.Text)
            ' gbSaved is set True before btnNew_Click is called below, so its CheckSave neither
            ' prompts again nor re-enters Save.
            SQLCommand.ExecuteNonQuery()
            SQLConnection.Close()

            ' change made
            gbSaved = True          ' set saved flag

            ' reload screen
            btnNew_Click(Nothing, Nothing)
        End If

    End Sub

    ' CheckSave
    '
    ' Description: Determine if a save is required
    '
    ' Parameters: None
    '
    ' Returns:    None
    Private Sub CheckSave()

        ' check if already saved
        If gbSaved = False Then

            ' check if user wants to save the current item
            If MessageBox.Show("Do you want to save your changes?", Me.Text, MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then

                ' save
                Save()

            End If
        End If

    End Sub

    'EVENTS
    'EVENTS
    'EVENTS
    'EVENTS
    'EVENTS
    'EVENTS
    'EVENTS
    'EVENTS
    'EVENTS

    ' EVENT:        SHOWN
    '
    ' Description:  form shown event
    '
    ' Parameters:   ByVal sender As System.Object
    '               ByVal e As System.EventArgs
    '
    ' Returns:      None
    Private Sub frmSetupUnitsOfMeasure_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        ' Defaults Setup
        PrepareScreen()

    End Sub

    ' EVENT:        FORMCLOSED
    '
    ' Description:  form closed event
    '
    ' Parameters:   ByVal sender As Object
    '               ByVal e As System.Windows.Forms.FormClosedEventArgs
    '
    ' Returns:      None
    Private Sub frmSetupUnitsOfMeasure_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' dispose of object
        Me.Dispose()

    End Sub

    ' EVENT:        CLICK
    '
    ' Description:  exit button
    '
    ' Parameters:   ByVal sender As System.Object
    '               ByVal e As System.EventArgs
    '
    ' Returns:      None
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        ' check if save required
        CheckSave()

        ' CheckSave runs before Close, because closing raises FormClosed, which disposes the form.
        Me.Close()

    End Sub

    ' EVENT:        SELECTEDINDEXCHANGED
    '
    ' Description:  prepare for load from database
    '
    ' Parameters:   ByVal sender As System.Object
    '               ByVal e As System.EventArgs
    '
    ' Returns:      None
    Private Sub cmbuom_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbUom.SelectedIndexChanged

        ' check if save required; a save clears the selection, so the chosen unit is selected again
        Dim iSelected As Integer = cmbUom.SelectedIndex
        CheckSave()
        cmbUom.SelectedIndex = iSelected

        ' we want to load this one
        LoadFromDatabase()

    End Sub

    ' EVENT:        TEXTCHANGED
    '
    ' Description:  changes have been made
    '
    ' Parameters:   ByVal sender As System.Object
    '               ByVal e As System.EventArgs
    '
    ' Returns:      None
    Private Sub txtuom_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUom.TextChanged, cmbUomT.SelectedIndexChanged

        ' This handles both the name box and the type list. It also runs when code sets these
        ' controls, so loads and resets mark the screen unsaved unless gbSaved is reset
        ' afterwards.
        ChangeMade()

    End Sub

    ' EVENT:        CLICK
    '
    ' Description:  new button
    '
    ' Parameters:   ByVal sender As System.Object
    '               ByVal e As System.EventArgs
    '
    ' Returns:      None
    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click

        ' check if save required
        CheckSave()

        ' reset combos
        cmbUom.SelectedIndex = -1
        ' Clearing the unit list raises its SelectedIndexChanged when the index changes, which
        ' runs CheckSave and LoadFromDatabase.
        cmbUomT.SelectedIndex = -1

        ' blank text box
        txtUom.Text = ""

        ' no unit loaded, nothing to save
        guUomCde = System.Guid.Empty
        gbSaved = True                          ' mark as saved
        btnNew.Enabled = gbSaved                ' enable new button
        btnSave.Enabled = Not gbSaved           ' enable save button
        btnDelete.Enabled = Not cmbUomT.Text = ""
        ' Focus goes to the name box so a new unit can be typed straight away.
        txtUom.Select()

    End Sub

    ' EVENT:        CLICK
    '
    ' Description:  delete button
    '
    ' Parameters:   ByVal sender As System.Object
    '               ByVal e As System.EventArgs
    '
    ' Returns:      None
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        Delete()

    End Sub

    ' EVENT:        CLICK
    '
    ' Description:  save button
    '
    ' Parameters:   ByVal sender As System.Object
    '               ByVal e As System.EventArgs
    '
    ' Returns:      None
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        ' check if already saved
        If gbSaved = False Then

            ' save
            Save()

            ' reload combos
            PopulateLookups()
        End If

    End Sub

End Class
