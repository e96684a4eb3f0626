''' <summary>
''' A Windows form for maintaining person types: the combo box lists the descriptions returned by
''' spGetPersonTypes, picking one loads it into the text box and records its code, and the buttons
''' insert, rename or delete through stored procedures. Two fields are shared by every method:
''' gbSaved tracks unsaved edits and guPTypeCde holds the loaded type's code. Typing clears gbSaved,
''' and CheckSave offers to save before New, Close or a new selection would discard the edit. Each
''' database method opens its own connection and closes it before returning.
''' </summary>
Public Class frmSetupPersonTypes

    ''' <summary>
    ''' Starts True so a fresh form has nothing to save; it also decides whether New or Save is
    ''' enabled.
    ''' </summary>
    Private gbSaved As Boolean = True
    ''' <summary>
    ''' Guid.Empty means the text box holds a new type; otherwise it is the code of the loaded type
    ''' that Save and Delete act on.
    ''' </summary>
    Private guPTypeCde As Guid

    Private Sub PrepareScreen()
        PopulateLookups()
        ' Resets to a blank form; its CheckSave prompts only if gbSaved is False.
        btnNew_Click(Nothing, Nothing)
    End Sub

    Private Sub Delete()
        If txtType.Text <> "" Then
            If MessageBox.Show("Are you sure you want to delete the current item?", Me.Text, MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                Dim dbConn As New SqlClient.SqlConnection(frmMain.gsDataConnectionString)
                dbConn.Open()
                Dim sqlCmd As New SqlClient.SqlCommand
                sqlCmd.Connection = dbConn
                Dim objGarsavo As New clsGarsavoSoftware
                ' The code is looked up from the combo's text, and the trailing 1 (Save passes 0)
                ' is what separates this call from a rename.
                guPTypeCde = objGarsavo.GetPersonTypeCde(cmbType.Text)
                sqlCmd.CommandText = " spUpdatePersonTypes @PersonTypeCde, @PersonTypeDesc, @UserCde, 1 "
                sqlCmd.Parameters.AddWithValue("@PersonTypeCde", guPTypeCde.ToString)
                sqlCmd.Parameters.AddWithValue("@PersonTypeDesc", txtType.Text)
                sqlCmd.Parameters.AddWithValue("@UserCde", frmMain.guUserCde.ToString)
                sqlCmd.ExecuteNonQuery()
                dbConn.Close()
                ' Marking the form saved first keeps PrepareScreen's btnNew_Click from asking to
                ' save the deleted item.
                gbSaved = True
                PrepareScreen()
            End If
        Else
            MessageBox.Show("Please select an item to delete.", Me.Text)
        End If
    End Sub

    Private Sub ChangeMade()
        gbSaved = False
        btnNew.Enabled = gbSaved
        btnSave.Enabled = Not gbSaved
        ' Delete is enabled only while a listed type is selected.
        btnDelete.Enabled = (cmbType.Text <> "")
    End Sub

    Private Sub LoadFromDatabase()
        If cmbType.Text <> "" Then
            Dim dbConn As New SqlClient.SqlConnection(frmMain.gsDataConnectionString)
            dbConn.Open()
            Dim sqlCmd As New SqlClient.SqlCommand
            sqlCmd.Connection = dbConn
            Dim objRdr As SqlClient.SqlDataReader

            sqlCmd.CommandText = " spGetPersonTypes NULL, @PersonTypeDesc "
            sqlCmd.Parameters.AddWithValue("@PersonTypeDesc", cmbType.Text)
            objRdr = sqlCmd.ExecuteReader()
            ' Only the first matching row is read; with no rows the text box is left as it was.
            If objRdr.HasRows Then
                objRdr.Read()
            End If
            If objRdr.HasRows Then txtType.Text = CStr(objRdr("personTypeDesc"))
            objRdr.Close()
            dbConn.Close()
            ' Setting txtType.Text above fires ChangeMade, so the loaded state is marked saved
            ' again here.
            gbSaved = True
            btnNew.Enabled = gbSaved
            btnSave.Enabled = Not gbSaved
            btnDelete.Enabled = (cmbType.Text <> "")

            Dim objGarsavo As New clsGarsavoSoftware
            guPTypeCde = objGarsavo.GetPersonTypeCde(cmbType.Text)
        End If
    End Sub

    Private Sub PopulateLookups()
        Dim dbConn As New SqlClient.SqlConnection(frmMain.gsDataConnectionString)
        Dim objRdr As SqlClient.SqlDataReader
        dbConn.Open()
        Dim sqlCmd As New SqlClient.SqlCommand
        sqlCmd.Connection = dbConn
        sqlCmd.CommandText = " spGetPersonTypes NULL, NULL "
        objRdr = sqlCmd.ExecuteReader()
        cmbType.Items.Clear()
        Do While objRdr.Read()
            ' Only the second column is listed, so the combo holds text alone and codes are looked
            ' up by that text when needed.
            cmbType.Items.Add(objRdr(1).ToString())
        Loop
        objRdr.Close()
        dbConn.Close()
    End Sub

    Private Sub Save()
        ' With an empty text box nothing is written and gbSaved stays False.
        If txtType.Text <> "" Then
            Dim dbConn As New SqlClient.SqlConnection(frmMain.gsDataConnectionString)
            dbConn.Open()
            Dim sqlCmd As New SqlClient.SqlCommand
            sqlCmd.Connection = dbConn
            ' No loaded code means the text is a new type and is inserted; otherwise the code
            ' captured when the type was loaded identifies the row to rename.
            If guPTypeCde = Guid.Empty Then
                sqlCmd.CommandText = " spInsertPersonTypes @PersonTypeDesc, @UserCde "
                sqlCmd.Parameters.AddWithValue("@PersonTypeDesc", txtType.Text)
                sqlCmd.Parameters.AddWithValue("@UserCde", frmMain.guUserCde.ToString)
            Else
                sqlCmd.CommandText = " spUpdatePersonTypes @PersonTypeCde, @PersonTypeDesc, @UserCde, 0 "
                sqlCmd.Parameters.AddWithValue("@PersonTypeCde", guPTypeCde.ToString)
                sqlCmd.Parameters.AddWithValue("@PersonTypeDesc", txtType.Text)
                sqlCmd.Parameters.AddWithValue("@UserCde", frmMain.guUserCde.ToString)
            End If
            sqlCmd.ExecuteNonQuery()
            dbConn.Close()
            gbSaved = True
            ' Clears the form; gbSaved is already True, so its CheckSave does not prompt again.
            btnNew_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub CheckSave()
        If Not gbSaved Then
            ' Answering No leaves gbSaved False; the caller then proceeds and the edit is lost.
            If MessageBox.Show("Do you want to save your changes?", Me.Text, MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                Save()
            End If
        End If
    End Sub

    Private Sub frmSetupPersonTypes_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        PrepareScreen()
    End Sub

    Private Sub frmSetupPersonTypes_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        CheckSave()
        Me.Close()
    End Sub

    Private Sub cmbType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbType.SelectedIndexChanged
        ' Saving calls btnNew_Click, which sets SelectedIndex to -1, so the user's pick is
        ' remembered. Example: choosing index 3 with unsaved edits, answering Yes, leaves the
        ' index at -1; it is set back to 3, which reruns this handler, now without a prompt, and
        ' that run loads item 3.
        Dim iIndex As Integer = cmbType.SelectedIndex
        CheckSave()
        If cmbType.SelectedIndex <> iIndex Then
            cmbType.SelectedIndex = iIndex
        Else
            LoadFromDatabase()
        End If
    End Sub

    Private Sub txtType_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtType.TextChanged
        ChangeMade()
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        CheckSave()
        guPTypeCde = Guid.Empty
        cmbType.SelectedIndex = -1
        ' This also fires ChangeMade, so the blank form is marked saved again below.
        txtType.Text = ""
        gbSaved = True
        btnNew.Enabled = gbSaved
        btnSave.Enabled = Not gbSaved
        btnDelete.Enabled = (cmbType.Text <> "")
        ' Puts the cursor in the text box ready to type a new type.
        txtType.Select()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Delete()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If Not gbSaved Then
            Save()
            ' Refills the list so a new or renamed description appears; Save has already cleared
            ' the form.
            PopulateLookups()
        End If
    End Sub
End Class
