' Maintains mineral records (a name and an abbreviation) in SQL Server through stored procedures.
' The combo lists every mineral name, and picking one loads its fields and looks up its Guid code.
' That code decides whether Save inserts or updates, and it is also what Delete and the colour
' ranges dialog receive. gbSaved records unsaved edits, and CheckSave offers to save before any
' action that replaces the current entry: New, a change of selection, or Close.
Imports System.Data.SqlClient
Imports GarsavoRegistration
Public Class frmSetupMinerals

    ''' <summary>
    ''' True while the fields match what was last loaded, saved or cleared. ChangeMade sets it
    ''' False, and it drives the button states and the save prompt.
    ''' </summary>
    Dim gbSaved As Boolean = True
    ''' <summary>
    ''' Guid.Empty marks a new, unsaved entry. Otherwise it holds the code of the loaded mineral.
    ''' </summary>
    Dim guMineralCde As Guid

    ''' <summary>
    ''' Refills the combo, then resets to a blank new entry. It runs when the form is shown and
    ''' after a delete.
    ''' </summary>
    Private Sub PrepareScreen()
        PopulateLookups()
        btnNew_Click(Nothing, Nothing)
    End Sub

    Private Sub Delete()
        If txtMineral.Text <> "" Then
            If (MessageBox.Show("Are you sure you want to delete the current item?", Me.Text, MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes) Then
                Dim sqlConnection1 As SqlConnection
                Dim sqlcmd As SqlCommand

                sqlConnection1 = New SqlConnection(frmMain.gsDataConnectionString)
                sqlConnection1.Open()
                sqlcmd = New SqlCommand()
                sqlcmd.Connection = sqlConnection1
                Dim objGarsavo As New clsGarsavoSoftware
                ' The code is looked up from the name of the item selected in the combo, not from
                ' the text box.
                guMineralCde = objGarsavo.GetMineralCde(cmbMineral.Text)
                sqlcmd.CommandText = " spDeleteMinerals '" & guMineralCde.ToString & "', '" & frmMain.guUserCde.ToString & "'"
                sqlcmd.ExecuteReader()
                sqlConnection1.Close()
                ' Marking the entry saved first keeps the CheckSave inside PrepareScreen from
                ' asking about a record that was just deleted.
                gbSaved = True
                PrepareScreen()
            End If
        Else
            MessageBox.Show("Please select an item to delete.", Me.Text)
        End If
    End Sub

    ''' <summary>
    ''' New stays disabled until the entry is saved or cleared. Delete is enabled only when the
    ''' combo shows a name.
    ''' </summary>
    Private Sub ChangeMade()
        gbSaved = False
        btnNew.Enabled = gbSaved
        btnSave.Enabled = Not gbSaved
        btnDelete.Enabled = (cmbMineral.Text <> "")
    End Sub

    Private Sub LoadFromDatabase()

        Dim sqlConnection1 As SqlConnection
        Dim sqlcmd As SqlCommand

        sqlConnection1 = New SqlConnection(frmMain.gsDataConnectionString)
        sqlConnection1.Open()
        sqlcmd = New SqlCommand()
        sqlcmd.Connection = sqlConnection1
        ' Only the first matching row is read. If there is none, the text boxes keep their
        ' previous contents.
        sqlcmd.CommandText = " spGetMinerals NULL, NULL, @Mineral "
        sqlcmd.Parameters.AddWithValue("@Mineral", cmbMineral.Text)

        Dim reader As SqlDataReader = sqlcmd.ExecuteReader()
        If reader.HasRows Then
            reader.Read()
            txtMineral.Text = reader.Item(1).ToString
            txtAbbr.Text = reader.Item(2).ToString
        End If
        reader.Close()
        sqlConnection1.Close()

        ' Filling txtMineral above fires ChangeMade, so the saved state and buttons must be reset
        ' after loading.
        gbSaved = True
        btnNew.Enabled = gbSaved
        btnSave.Enabled = Not gbSaved
        btnDelete.Enabled = (cmbMineral.Text <> "")

        Dim objGarsavo As New clsGarsavoSoftware
        guMineralCde = objGarsavo.GetMineralCde(cmbMineral.Text)

    End Sub

    Private Sub PopulateLookups()
        Dim sqlConnection1 As SqlConnection
        Dim sqlcmd As SqlCommand

        sqlConnection1 = New SqlConnection(frmMain.gsDataConnectionString)
        sqlConnection1.Open()
        sqlcmd = New SqlCommand()
        sqlcmd.Connection = sqlConnection1
        ' Column 1 of each row is the name shown in the combo and later passed back as @Mineral.
        sqlcmd.CommandText = " spGetMinerals NULL, NULL "

        Dim reader As SqlDataReader = sqlcmd.ExecuteReader()
        cmbMineral.Items.Clear()
        While reader.Read()
            cmbMineral.Items.Add(reader.Item(1).ToString)
        End While
        reader.Close()
        sqlConnection1.Close()

    End Sub

    Private Sub Save()
        ' Both fields are required. If either is empty, nothing is written and gbSaved stays
        ' False, although callers such as btnNew_Click go on regardless.
        If txtAbbr.Text <> "" And txtMineral.Text <> "" Then

            Dim sqlConnection1 As SqlConnection
            Dim sqlcmd As SqlCommand

            sqlConnection1 = New SqlConnection(frmMain.gsDataConnectionString)
            sqlConnection1.Open()
            sqlcmd = New SqlCommand()
            sqlcmd.Connection = sqlConnection1

            ' An empty code means the entry is new and is inserted. Otherwise the row
            ' is updated using the code resolved when the item was loaded.
            If guMineralCde = Guid.Empty Then
                sqlcmd.CommandText = " spInsertMinerals @Abbr, @Mineral, '" & frmMain.guUserCde.ToString & "' "
            Else
                sqlcmd.CommandText = " spUpdateMinerals '" & guMineralCde.ToString & "', @Abbr, @Mineral, '" & frmMain.guUserCde.ToString & "', 0 "
            End If
            sqlcmd.Parameters.AddWithValue("@Abbr", txtAbbr.Text)
            sqlcmd.Parameters.AddWithValue("@Mineral", txtMineral.Text)

            ' The Finally closes the connection even when the procedure fails, and the exception
            ' still reaches the caller.
            Try
                sqlcmd.ExecuteNonQuery()
            Finally
                sqlConnection1.Close()
            End Try

            ' Setting the flag before btnNew_Click stops its CheckSave from prompting again and
            ' calling Save a second time.
            gbSaved = True
            btnNew_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub CheckSave()
        If Not gbSaved Then
            Dim result As Integer = MessageBox.Show("Do you want to save your changes?", Me.Text, MessageBoxButtons.YesNo)
            If (result = DialogResult.Yes) Then
                Save()
            End If
        End If

    End Sub

    Private Sub frmSetupMinerals_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        PrepareScreen()
    End Sub

    Private Sub frmSetupMinerals_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        CheckSave()
        Me.Close()
    End Sub

    ''' <summary>
    ''' CheckSave can run Save, which clears the selection to -1. Example: with unsaved edits the
    ''' user picks index 3 and answers Yes. The index becomes -1, so it is set back to 3, and the
    ''' handler runs again with nothing unsaved, which loads the item.
    ''' </summary>
    Private Sub cmbMineral_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMineral.SelectedIndexChanged
        Dim iSelected As Integer = cmbMineral.SelectedIndex
        CheckSave()
        If cmbMineral.SelectedIndex <> iSelected Then
            cmbMineral.SelectedIndex = iSelected
        Else
            LoadFromDatabase()
        End If
    End Sub

    Private Sub txtMineral_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMineral.TextChanged
        ChangeMade()
    End Sub

    ''' <summary>
    ''' This also serves as the reset after Save and from PrepareScreen. Setting SelectedIndex to -1
    ''' raises cmbMineral_SelectedIndexChanged.
    ''' </summary>
    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        CheckSave()
        cmbMineral.SelectedIndex = -1
        guMineralCde = Guid.Empty
        txtMineral.Text = ""
        txtAbbr.Text = ""
        ' Clearing the name runs ChangeMade, so the blank form is marked saved again.
        gbSaved = True
        btnNew.Enabled = gbSaved
        btnSave.Enabled = Not gbSaved
        btnDelete.Enabled = (cmbMineral.Text <> "")
        txtMineral.Select()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Delete()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' The list is refreshed so that new or renamed names appear. This happens even when Save
        ' wrote nothing.
        If Not gbSaved Then
            Save()
            PopulateLookups()
        End If
    End Sub

    Private Sub txtAbbr_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAbbr.KeyDown
        ' Any key press in the abbreviation counts as a change, even one that leaves the text
        ' unchanged.
        txtMineral_TextChanged(sender, e)
    End Sub

    Private Sub btnRange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRange.Click
        If cmbMineral.Text <> "" Then
            ' The code goes to the default instance of the ranges form before it is shown modally.
            frmSetupMineralsRanges.guMineralCde = Me.guMineralCde
            frmSetupMineralsRanges.ShowDialog()
        Else
            MessageBox.Show("Please select a mineral before setting up colour ranges", Me.Text)
        End If

    End Sub
End Class
