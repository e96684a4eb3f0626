''' <summary>
''' Edits the project list. An empty guProjectCde means a new project; any other code means the
''' loaded project is being renamed.
''' </summary>
Public Class frmSetupProjects
    'Variables
    Dim gbSaved As Boolean = True
    ''' <summary>
    ''' Code of the project last loaded or deleted, empty after New. Save passes it when updating.
    ''' </summary>
    Dim guProjectCde As Guid

#Region "Functions/Subroutines"

    ''' <summary>
    ''' Reloads the project list, then reuses the New button's handler to reach a blank new-project
    ''' state. That handler calls CheckSave first, so unsaved edits are offered for saving.
    ''' </summary>
    Private Sub PrepareScreen()
        PopulateLookups()
        btnNew_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Deletion calls the same update procedure Save uses, but its last argument is 1, where Save
    ''' passes 0. Nothing happens when no project name is shown in the combo box.
    ''' </summary>
    Private Sub Delete()
        If cmbProject.Text <> "" Then
            If MessageBox.Show("Are you sure you want to delete the current item?", Me.Text, _
       MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                'Delete from database
                Dim dbcConnection As New SqlClient.SqlConnection(frmMain.gsDataConnectionString)
                Dim dbrReader As SqlClient.SqlDataReader
                dbcConnection.Open()
                Dim dbcCommand As New SqlClient.SqlCommand
                dbcCommand.Connection = dbcConnection
                'Get the project code
                Dim clsSoftware As New clsGarsavoSoftware
                ' The code is looked up again from the displayed name rather than trusted from the
                ' last load. PrepareScreen later resets it to Guid.Empty.
                guProjectCde = clsSoftware.GetProjectCde(cmbProject.Text)
                dbcCommand.CommandText = " spUpdateProjects @ProjectCde, @Project, @UserCde, 1 "
                dbcCommand.Parameters.AddWithValue("@ProjectCde", guProjectCde.ToString())
                dbcCommand.Parameters.AddWithValue("@Project", txtProject.Text)
                dbcCommand.Parameters.AddWithValue("@UserCde", frmMain.guUserCde.ToString())

                dbrReader = dbcCommand.ExecuteReader()
                dbrReader.Close()
                dbcConnection.Close()
                ' Marking the form saved before PrepareScreen keeps CheckSave, reached through
                ' btnNew_Click, from offering to save the project that was just deleted.
                gbSaved = True
                PrepareScreen()
            End If
        Else
            MessageBox.Show("Please select an item to delete.", Me.Text)
        End If

    End Sub

    ''' <summary>
    ''' Every edit of txtProject lands here, including edits made by code in LoadFromDatabase and
    ''' btnNew_Click. Those routines therefore set gbSaved and the buttons again afterwards. Delete
    ''' stays enabled only while a project name is shown.
    ''' </summary>
    Private Sub ChangeMade()
        gbSaved = False
        btnNew.Enabled = gbSaved
        btnSave.Enabled = Not gbSaved
        btnDelete.Enabled = (Not cmbProject.Text = "")
    End Sub

    Private Sub LoadFromDatabase()
        'Load from database
        Dim dbcConnection As New SqlClient.SqlConnection(frmMain.gsDataConnectionString)
        Dim dbrReader As SqlClient.SqlDataReader
        dbcConnection.Open()
        Dim dbcCommand As New SqlClient.SqlCommand
        dbcCommand.Connection = dbcConnection
        ' A NULL first argument with a name second fetches by name. Only the first returned row is
        ' read, and column 1 holds the name, as in PopulateLookups.
        dbcCommand.CommandText = " spGetProjects NULL, @Project "
        dbcCommand.Parameters.AddWithValue("@Project", cmbProject.Text)
        dbrReader = dbcCommand.ExecuteReader()
        ' If no row matches, txtProject keeps its previous text.
        If dbrReader.HasRows Then
            dbrReader.Read()
            txtProject.Text = dbrReader.Item(1).ToString()
        End If
        dbrReader.Close()
        dbcConnection.Close()
        ' Writing txtProject above raised TextChanged and marked the form unsaved, so the saved
        ' state is restored here.
        gbSaved = True
        btnNew.Enabled = gbSaved
        btnSave.Enabled = Not gbSaved
        btnDelete.Enabled = (Not cmbProject.Text = "")
        'Get the project code
        Dim clsSoftware As New clsGarsavoSoftware
        guProjectCde = clsSoftware.GetProjectCde(cmbProject.Text)
    End Sub

    Private Sub PopulateLookups()
        'Get projects
        Dim dbcConnection As New SqlClient.SqlConnection(frmMain.gsDataConnectionString)
        Dim dbrReader As SqlClient.SqlDataReader
        dbcConnection.Open()
        Dim dbcCommand As New SqlClient.SqlCommand
        dbcCommand.Connection = dbcConnection
        ' With both arguments NULL, every project is returned. Column 1 is what the list shows and
        ' what LoadFromDatabase matches on.
        dbcCommand.CommandText = " spGetProjects NULL, NULL "
        dbrReader = dbcCommand.ExecuteReader()
        cmbProject.Items.Clear()

        While dbrReader.Read()
            cmbProject.Items.Add(dbrReader.Item(1).ToString())
        End While
        dbrReader.Close()
        dbcConnection.Close()

    End Sub

    ''' <summary>
    ''' An empty name makes this do nothing and leaves gbSaved False. The choice follows
    ''' guProjectCde: for example, after loading "Alpha" and typing "Beta", the code is not empty,
    ''' so Alpha's row is updated with the flag 0. After New, the code is empty, so a row is
    ''' inserted.
    ''' </summary>
    Private Sub Save()
        If txtProject.Text <> "" Then
            'Save to database
            Dim dbcConnection As New SqlClient.SqlConnection(frmMain.gsDataConnectionString)
            Dim dbrReader As SqlClient.SqlDataReader
            dbcConnection.Open()
            Dim dbcCommand As New SqlClient.SqlCommand
            dbcCommand.Connection = dbcConnection

            If guProjectCde = Guid.Empty Then
                dbcCommand.CommandText = " spInsertProjects @Project, @UserCde "
                dbcCommand.Parameters.AddWithValue("@Project", txtProject.Text)
                dbcCommand.Parameters.AddWithValue("@UserCde", frmMain.guUserCde.ToString())
            Else
                dbcCommand.CommandText = " spUpdateProjects @ProjectCde, @Project, @UserCde, 0 "
                dbcCommand.Parameters.AddWithValue("@ProjectCde", guProjectCde.ToString())
                dbcCommand.Parameters.AddWithValue("@Project", txtProject.Text)
                dbcCommand.Parameters.AddWithValue("@UserCde", frmMain.guUserCde.ToString())
            End If
            dbcCommand.ExecuteNonQuery()
            dbcConnection.Close()
            gbSaved = True
            ' gbSaved is already True, so the CheckSave inside btnNew_Click does not prompt again.
            ' Only btnSave_Click reloads the combo list afterwards.
            btnNew_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub CheckSave()
        ' Answering No leaves gbSaved False. Callers then carry on and overwrite or clear the
        ' edits.
        If Not gbSaved Then
            If MessageBox.Show("Do you want to save your changes?", Me.Text, _
       MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                Save()
            End If

        End If
    End Sub



#End Region

#Region "Events"


    Private Sub frmSetupProjects_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        PrepareScreen()
    End Sub

    Private Sub frmSetupProjects_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dispose()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The form closes whatever the answer to the save prompt.
        CheckSave()
        Me.Close()
    End Sub

    Private Sub cmbProjects_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbProject.SelectedIndexChanged
        ' Runs before LoadFromDatabase, which overwrites txtProject and guProjectCde with the
        ' newly selected project. A save clears the selection, so the chosen project is selected
        ' again.
        Dim iSelected As Integer = cmbProject.SelectedIndex
        CheckSave()
        ' If a save cleared the selection, this assignment raises the handler once more. With
        ' gbSaved now True, that nested pass loads without prompting.
        cmbProject.SelectedIndex = iSelected
        LoadFromDatabase()
    End Sub

    Private Sub txtProject_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtProject.TextChanged
        ChangeMade()
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        CheckSave()

        ' Clearing a selection raises SelectedIndexChanged, which may load data and set
        ' guProjectCde. The lines after it therefore reset the code and the text once that handler
        ' has run.
        cmbProject.SelectedIndex = -1
        guProjectCde = Guid.Empty
        txtProject.Text = ""
        ' Clearing the name raises TextChanged, so the blank form is marked saved again.
        gbSaved = True
        btnNew.Enabled = gbSaved
        btnSave.Enabled = Not gbSaved
        btnDelete.Enabled = (Not cmbProject.Text = "")

        txtProject.Select()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Delete()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If Not gbSaved Then
            Save()
            ' Reloading the list makes inserted or renamed names appear in the combo box.
            PopulateLookups()
        End If
    End Sub


#End Region

End Class
