' Maintains the lookup values of five user-defined geology fields through a grid and a single name
' box. On load, the field captions are read from the settings row and added to the combo box, and
' its first entry is selected; the selection handler sets giUserDefinedNo and calls
' LoadFromDatabase, which refills the grid and resets the controls to their idle state. New and
' Edit set EditOrAdd and lock the combo box and grid. Save, Delete and Cancel each end by
' reloading, which restores the idle state. The field number picks which numbered stored procedure
' is called.
Imports GarsavoRegistrationDLL
Imports System.Data.SqlClient
Public Class frmSetupUserDefinedGeologyFields

    'Global variables
    Public gsUserDefinedGeologyFields(4) As String
    ''' <summary>
    ''' One-based field number, set from the combo box index plus one and appended to each stored
    ''' procedure name, so index 2 gives 3 and calls spGetGeologyUserDefined3.
    ''' </summary>
    Public giUserDefinedNo As Integer

    'Local variables
    Private EditOrAdd As String = String.Empty

    Private Sub LoadFromDatabase()

        ' An Integer compared with Nothing is compared with zero, so nothing loads until a field
        ' has been chosen.
        If giUserDefinedNo = Nothing Then Exit Sub
        'Load datagrid from geology user defined table specified in cmb GeologyField

        'Open connection and create command objects
        Dim con As SqlConnection = New SqlConnection(frmMain.gsDataConnectionString)
        con.Open()
        Dim cmd As SqlCommand = New SqlCommand
        cmd.Connection = con

        'Load stored procedure that creates geology user defined object
        cmd.CommandText = " spGetGeologyUserDefined" + CStr(giUserDefinedNo) + " NULL, NULL"
        Dim objRead As SqlDataReader = cmd.ExecuteReader()
        ' The grid is cleared first so that rows from the previously selected field do not remain.
        grdFields.Rows.Clear()

        'Set control enables for initial form load
        cmbGeologyField.Enabled = True
        txtName.Enabled = False
        grdFields.Enabled = True
        btnEdit.Enabled = False
        btnCancel.Visible = False
        btnClose.Visible = True
        btnNew.Enabled = True
        btnSave.Enabled = False
        txtName.Text = String.Empty

        'Read from results
        Dim i As Integer
        If objRead.HasRows = True Then
            btnEdit.Enabled = True
            btnDelete.Enabled = True
            ' Column 0 receives the first result column, which Save and Delete later read back as
            ' the record key. Column 1 receives the name shown in the box. The counter i tracks
            ' the grid row being filled.
            Do While objRead.Read = True
                grdFields.Rows.Add()
                grdFields.Item(0, i).Value = objRead.Item(0).ToString()
                grdFields.Item(1, i).Value = objRead.Item(1).ToString()
                i = i + 1
                ' After the first record, the name box shows that record's name, so it has a value
                ' before any cell is clicked.
                If i = 1 Then
                    txtName.Text = objRead.Item(1).ToString()

                End If
            Loop
        Else

            btnEdit.Enabled = False
            btnDelete.Enabled = False
        End If

        objRead.Close()
        con.Close()

    End Sub

    Private Sub Save()
        'Copy contents of name text box on form to the relevant database table

        'Check for null entries
        If txtName.Text <> "" Then

            'Create a connection and a command object
            Dim con As SqlConnection = New SqlConnection(frmMain.gsDataConnectionString)
            con.Open()
            Dim cmd As SqlCommand = New SqlCommand
            cmd.Connection = con

            'Add or save?
            Dim OldName As String

            ' "ADD" inserts a new name. Any other mode updates the record whose key is in the
            ' current grid row.
            If EditOrAdd = "ADD" Then

                'Create stored procedure that inserts new geology user defined object
                cmd.CommandText = " spInsertGeologyUserDefined" + CStr(giUserDefinedNo) + " @NewName"
                cmd.Parameters.AddWithValue("@NewName", txtName.Text)
            Else

                ' The grid is disabled while editing, so the current row is still the one selected
                ' before Edit was clicked.
                OldName = grdFields.Item(0, grdFields.CurrentRow.Index).Value.ToString()


                cmd.CommandText = " spUpdateGeologyUserDefined" + CStr(giUserDefinedNo) + " @OldName, @NewName"
                cmd.Parameters.AddWithValue("@OldName", OldName)
                cmd.Parameters.AddWithValue("@NewName", txtName.Text)

            End If

            cmd.ExecuteNonQuery()
            con.Close()

        End If

        ' The mode leaves "ADD" and "EDIT" even when the box was empty and nothing was written.
        EditOrAdd = "SAVED"

    End Sub

    Private Sub frmSetupUserDefinedGeologyFields_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Me.Dispose()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Handles both SelectedIndexChanged and DropDownClosed, so setting the index in code also
    ''' reloads the grid.
    ''' </summary>
    Private Sub cmbGeologyField_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbGeologyField.SelectedIndexChanged, cmbGeologyField.DropDownClosed
        ' Combo box index 0 maps to field number 1.
        giUserDefinedNo = cmbGeologyField.SelectedIndex + 1

        LoadFromDatabase()
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        'Clear text box ready for entry of a new lookup
        EditOrAdd = "ADD"
        txtName.Enabled = True
        cmbGeologyField.Enabled = False
        grdFields.Enabled = False
        btnEdit.Enabled = False
        btnNew.Enabled = False
        btnDelete.Enabled = False
        btnSave.Enabled = True
        btnClose.Visible = False
        btnCancel.Visible = True
        txtName.Text = String.Empty
        txtName.Focus()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Delete()
        ' Also reloads when the deletion is declined, returning the controls to the idle state.
        LoadFromDatabase()
    End Sub
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Reloading afterwards shows the new or changed name and locks the controls again.
        Save()
        LoadFromDatabase()
    End Sub

    Private Sub Delete()
        ' The record is removed only on a Yes answer.
        If MsgBox("Are you sure you want to delete the selected record?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Delete") = MsgBoxResult.Yes Then
            'Delete currently selected name

            Dim CurrentCo As String = grdFields.Item(0, grdFields.CurrentRow.Index).Value.ToString()

            'Create a connection and a command object
            Dim con As SqlConnection = New SqlConnection(frmMain.gsDataConnectionString)
            con.Open()
            Dim cmd As SqlCommand = New SqlCommand
            cmd.Connection = con

            'Create stored procedure that deletes user defined object

            cmd.CommandText = " spDeleteGeologyUserDefined" + CStr(giUserDefinedNo) + " @Name"
            ' The key comes from column 0 of the current row, not from the name box.
            cmd.Parameters.AddWithValue("@Name", CurrentCo)

            cmd.ExecuteNonQuery()
            con.Close()

            EditOrAdd = "DELETED"
            LoadFromDatabase()


        End If
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        'enable the text box 
        cmbGeologyField.Enabled = False
        grdFields.Enabled = False
        btnSave.Enabled = True
        btnDelete.Enabled = False
        btnClose.Visible = False
        btnCancel.Visible = True
        btnEdit.Enabled = False
        btnNew.Enabled = False
        txtName.Enabled = True
        EditOrAdd = "EDIT"
        txtName.Focus()
    End Sub

    Private Sub txtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.TextChanged
        ' Typing re-enables Save only while adding or editing.
        If EditOrAdd = "ADD" Or EditOrAdd = "EDIT" Then
            btnSave.Enabled = True
        Else
            btnSave.Enabled = False
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancelling discards the typed text by reloading from the database.
        EditOrAdd = "CANCELLED"
        LoadFromDatabase()
    End Sub

    Private Sub grdFields_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdFields.CellClick

        Dim i As Integer = 0
        ' CurrentRow is Nothing when the grid has no rows, for example after loading an empty
        ' field.
        If grdFields.CurrentRow Is Nothing Then Exit Sub
        i = grdFields.CurrentRow.Index
        If grdFields.Rows.Count > 0 And i >= 0 Then
            ' Copies the name column of the clicked row into the box, ready for Edit.
            txtName.Text = grdFields.Item(1, i).Value.ToString()


        End If


    End Sub

    Private Sub frmSetupUserDefinedGeologyFields_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' set default values

        'Open connection and create command objects
        Dim con As SqlConnection = New SqlConnection(frmMain.gsDataConnectionString)
        con.Open()
        Dim cmd As SqlCommand = New SqlCommand
        cmd.Connection = con


        ' load default values from database

        'Load stored procedure that creates app options object
        cmd.CommandText = " spGetSettings"
        Dim objRead As SqlDataReader = cmd.ExecuteReader()

        'Read from database
        objRead.Read()

        ' Only the first settings row is read. Its columns 11 to 15 hold the five field captions,
        ' each paired with its one-based field number.
        cmbGeologyField.Items.Add(GetDefaultValue(objRead.Item(11).ToString, 1))
        cmbGeologyField.Items.Add(GetDefaultValue(objRead.Item(12).ToString, 2))
        cmbGeologyField.Items.Add(GetDefaultValue(objRead.Item(13).ToString, 3))
        cmbGeologyField.Items.Add(GetDefaultValue(objRead.Item(14).ToString, 4))
        cmbGeologyField.Items.Add(GetDefaultValue(objRead.Item(15).ToString, 5))
        ' Close object
        objRead.Close()
        con.Close()

        ' set combobox to first value and load from database
        cmbGeologyField.SelectedIndex = 0
        ' Loads the grid for field 1 through the same path as a user selection.
        cmbGeologyField_DropDownClosed(sender, e)
    End Sub

    Private Function GetDefaultValue(ByVal sMyValue As String, ByVal iIndex As Integer) As String

        ' An empty caption falls back to a numbered label, so an empty caption at index 3 becomes
        ' "User Defined 3".
        If sMyValue.Length = 0 Then
            Return "User Defined " + iIndex.ToString
        Else
            Return sMyValue
        End If

    End Function


End Class
