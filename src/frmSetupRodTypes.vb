Imports System.Data.SqlClient

Public Class frmSetupRodTypes

    ''' <summary>
    ''' Tracks whether txtRodType holds unsaved edits. False makes CheckSave prompt, enables Save
    ''' and disables New.
    ''' </summary>
    Dim gbSaved As Boolean = True
    ''' <summary>
    ''' Code of the record on screen, cached by LoadFromDatabase. Guid.Empty means a new item is
    ''' being typed, which makes Save insert rather than update.
    ''' </summary>
    Dim guRTypeCde As Guid

    ''' <summary>
    ''' Refills the list, then resets to a blank new item through btnNew_Click. Callers leave
    ''' gbSaved True first, so the CheckSave inside it does not prompt.
    ''' </summary>
    Private Sub PrepareScreen()

        PopulateLookups()
        Call btnNew_Click(Nothing, Nothing)

    End Sub

    Private Sub Delete()

        Dim oGarsavo As clsGarsavoSoftware

        'delete
        Dim lResult As DialogResult

        ' A name must be showing in the combo. The code is looked up again by that name rather
        ' than taken from the cached guRTypeCde.
        If cmbRodType.Text <> "" Then

            lResult = MessageBox.Show("Are you sure you want to delete the current item?", Me.Text, MessageBoxButtons.YesNo)

            If lResult = DialogResult.Yes Then
                Dim oDBConnection As New SqlConnection(frmMain.gsDataConnectionString)
                Dim oDBCommand As SqlCommand
                oDBConnection.Open()
                oDBCommand = New SqlCommand()
                oDBCommand.Connection = oDBConnection

                oGarsavo = New clsGarsavoSoftware

                guRTypeCde = oGarsavo.GetRodTypeCde(cmbRodType.Text)

                ' Same procedure that Save uses for updates, but with a final argument of 1 where
                ' Save passes 0.
                oDBCommand.CommandText = " spUpdateRodTypes @RTypeCde, @RodType, @UserCde, 1 "
                oDBCommand.Parameters.AddWithValue("@RTypeCde", guRTypeCde.ToString)
                oDBCommand.Parameters.AddWithValue("@RodType", txtRodType.Text)
                oDBCommand.Parameters.AddWithValue("@UserCde", frmMain.guUserCde.ToString)

                oDBCommand.ExecuteNonQuery()
                oDBConnection.Close()

                ' Marked saved before PrepareScreen so its btnNew_Click does not offer to save the
                ' item that was just deleted.
                gbSaved = True

                Call PrepareScreen()
            End If

        Else
            MessageBox.Show("Please select an item to delete.", Me.Text)
        End If


    End Sub

    ''' <summary>
    ''' Runs on every change to txtRodType, including changes made in code. Callers that fill the
    ''' box themselves must restore gbSaved afterwards.
    ''' </summary>
    Private Sub ChangeMade()

        gbSaved = False

        btnNew.Enabled = gbSaved
        btnSave.Enabled = Not gbSaved
        ' Delete stays enabled only while the combo shows a name.
        btnDelete.Enabled = Not (cmbRodType.Text = "")

    End Sub

    Private Sub LoadFromDatabase()

        Dim oGarsavo As clsGarsavoSoftware


        Dim oDBConnection As New SqlConnection(frmMain.gsDataConnectionString)
        Dim oDBCommand As SqlCommand
        Dim oDBDataReader As SqlDataReader

        oDBConnection.Open()
        oDBCommand = New SqlCommand()
        oDBCommand.Connection = oDBConnection

        ' Looks the record up by name, with NULL for the code. Column 1 holds the name, the same
        ' column PopulateLookups lists. If no row matches, txtRodType keeps its previous text.
        oDBCommand.CommandText = " spGetRodTypes NULL, @RodType "
        oDBCommand.Parameters.AddWithValue("@RodType", cmbRodType.Text)
        oDBDataReader = oDBCommand.ExecuteReader()

        If oDBDataReader.HasRows = True Then

            Call oDBDataReader.Read()

            txtRodType.Text = oDBDataReader.Item(1).ToString

        End If
        oDBDataReader.Close()
        oDBConnection.Close()

        ' Filling txtRodType above fired ChangeMade, so the flag is reset only after the text is
        ' set.
        gbSaved = True

        btnNew.Enabled = gbSaved
        btnSave.Enabled = Not gbSaved
        btnDelete.Enabled = Not (cmbRodType.Text = "")

        oGarsavo = New clsGarsavoSoftware

        guRTypeCde = oGarsavo.GetRodTypeCde(cmbRodType.Text)

    End Sub


    Private Sub PopulateLookups()

        Dim oDBConnection As New SqlConnection(frmMain.gsDataConnectionString)
        Dim oDBCommand As SqlCommand
        Dim oDBDataReader As SqlDataReader

        oDBConnection.Open()
        oDBCommand = New SqlCommand()
        oDBCommand.Connection = oDBConnection

        ' NULL for both arguments returns every rod type. The combo is cleared first so repeated
        ' calls do not duplicate names.
        oDBCommand.CommandText = " spGetRodTypes NULL, NULL "
        oDBDataReader = oDBCommand.ExecuteReader()

        cmbRodType.Items.Clear()

        Do While oDBDataReader.Read()
            cmbRodType.Items.Add(oDBDataReader.Item(1).ToString)
        Loop
        oDBDataReader.Close()
        oDBConnection.Close()

    End Sub

    Private Sub Save()

        Dim oGarsavo As clsGarsavoSoftware

        ' A blank name saves nothing and leaves gbSaved unchanged, so the edit stays flagged as
        ' unsaved.
        If txtRodType.Text = "" Then

            Exit Sub

        End If

        Dim oDBConnection As New SqlConnection(frmMain.gsDataConnectionString)
        Dim oDBCommand As SqlCommand
        oDBConnection.Open()
        oDBCommand = New SqlCommand()
        oDBCommand.Connection = oDBConnection

        oGarsavo = New clsGarsavoSoftware

        ' No cached code means a new item is being entered. Otherwise the code cached by
        ' LoadFromDatabase identifies the row to update.
        If guRTypeCde = Guid.Empty Then

            'Save brand new item
            oDBCommand.CommandText = " spInsertRodTypes @RodType, @UserCde "
            oDBCommand.Parameters.AddWithValue("@RodType", txtRodType.Text)
            oDBCommand.Parameters.AddWithValue("@UserCde", frmMain.guUserCde.ToString)

        Else

            'Save existing item
            oDBCommand.CommandText = " spUpdateRodTypes @RTypeCde, @RodType, @UserCde, 0 "
            oDBCommand.Parameters.AddWithValue("@RTypeCde", guRTypeCde.ToString)
            oDBCommand.Parameters.AddWithValue("@RodType", txtRodType.Text)
            oDBCommand.Parameters.AddWithValue("@UserCde", frmMain.guUserCde.ToString)

        End If

        oDBCommand.ExecuteNonQuery()
        oDBConnection.Close()

        ' This must be set before btnNew_Click. Otherwise the CheckSave inside it would prompt
        ' again and call Save a second time.
        gbSaved = True

        'refresh everything
        Call btnNew_Click(Nothing, Nothing)

    End Sub

    ''' <summary>
    ''' Asks only when edits are pending. Answering No discards nothing here: the caller simply
    ''' carries on, and its next step overwrites or clears the text.
    ''' </summary>
    Private Sub CheckSave()

        If gbSaved = False Then

            If MessageBox.Show("Do you want to save your changes?", Me.Text, MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then

                Call Save()

            End If

        End If

    End Sub

    Private Sub frmSetupRodTypes_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        Call PrepareScreen()

    End Sub

    Private Sub frmSetupRodTypes_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' Releases the form once it closes, so it is opened as a new instance next time.
        Me.Dispose()

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        ' Gives the user a chance to save pending edits before the form goes away.
        Call CheckSave()

        Me.Close()

    End Sub

    Private Sub cmbRodType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbRodType.SelectedIndexChanged

        ' Runs before the load so pending edits can be saved before txtRodType is overwritten with
        ' the chosen record. A save clears the selection, so the chosen record is selected again.
        Dim iSelected As Integer = cmbRodType.SelectedIndex
        Call CheckSave()
        cmbRodType.SelectedIndex = iSelected

        Call LoadFromDatabase()

    End Sub

    Private Sub txtRodType_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRodType.TextChanged

        Call ChangeMade()

    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click

        Call CheckSave()

        ' Clearing the selection can raise the combo handler, which loads by the empty name. The
        ' lines below then reset the text, the flag and the code it may have set, in that order:
        ' the flag is reset after the text because clearing the text fires ChangeMade.
        cmbRodType.SelectedIndex = -1
        txtRodType.Text = ""
        guRTypeCde = Guid.Empty
        gbSaved = True
        btnNew.Enabled = gbSaved
        btnSave.Enabled = Not gbSaved
        btnDelete.Enabled = Not (cmbRodType.Text = "")
        ' Puts the cursor in the name box, ready for a new entry.
        txtRodType.Select()

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        Call Delete()

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        ' Saves only when something changed. Save ends by clearing the screen, and the list is
        ' then refilled so an inserted or renamed item appears.
        If gbSaved = False Then
            Call Save()
            Call PopulateLookups()
        End If

    End Sub


End Class
