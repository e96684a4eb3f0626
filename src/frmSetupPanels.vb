''' <summary>
''' A Windows form for maintaining panel descriptions, which it stores in SQL Server through stored
''' procedures. A combo box lists the descriptions, and picking one loads its text into a text box
''' for editing. The Save, Delete and New buttons write that text back or reset the form. gbSaved
''' tracks whether there are unsaved edits and drives which buttons are enabled, while guPanelCde
''' holds the key of the loaded entry and decides whether Save inserts or updates. CheckSave runs
''' before any step that would discard the text box contents, so the user can save first.
''' </summary>
Public Class frmSetupPanels

    ''' <summary>
    ''' Starts true so that the first reset on Shown does not prompt. Any text change clears it, and
    ''' a load, save, delete or reset sets it again.
    ''' </summary>
    Dim gbSaved As Boolean = True
    ''' <summary>
    ''' Guid.Empty means no entry is loaded.
    ''' </summary>
    Dim guPanelCde As System.Guid

    Private Sub PrepareScreen()

        PopulateLookups()
        ' The reset goes through btnNew_Click, so it also runs CheckSave.
        btnNew_Click(Nothing, Nothing)

    End Sub

    Private Sub Delete()

        If txtPanel.Text <> "" Then

            If MessageBox.Show("Are you sure you want to delete the current item?", Me.Text, _
                    MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then

                Dim oDatabaseConnection As New SqlClient.SqlConnection(frmMain.gsDataConnectionString)
                oDatabaseConnection.Open()

                Dim oDatabaseCommand As New SqlClient.SqlCommand
                oDatabaseCommand.Connection = oDatabaseConnection

                Dim clsGarsavoSoftware As New clsGarsavoSoftware

                'get the key of the entry selected in the list first
                guPanelCde = clsGarsavoSoftware.GetPanelCde(cmbPanel.Text)

                oDatabaseCommand.CommandText = " spDeletePanels '" & _
                    guPanelCde.ToString() & "' "
                oDatabaseCommand.ExecuteNonQuery()
                oDatabaseConnection.Close()

                ' Set before PrepareScreen so the reset inside it does not offer to save the entry
                ' that was just deleted.
                gbSaved = True

                PrepareScreen()

            End If

        Else

            MessageBox.Show("Please select an item to delete.", Me.Text)

        End If

    End Sub

    ''' <summary>
    ''' Runs on every text change, including the programmatic ones in LoadFromDatabase and
    ''' btnNew_Click. Those callers restore gbSaved and the buttons afterwards.
    ''' </summary>
    Private Sub ChangeMade()

        gbSaved = False
        btnNew.Enabled = gbSaved
        btnSave.Enabled = Not gbSaved
        btnDelete.Enabled = (cmbPanel.Text <> "")

    End Sub

    Private Sub LoadFromDatabase()

        Dim oDatabaseConnection As New SqlClient.SqlConnection(frmMain.gsDataConnectionString)
        oDatabaseConnection.Open()

        Dim oDatabaseCommand As New SqlClient.SqlCommand
        oDatabaseCommand.Connection = oDatabaseConnection
        ' The first argument is NULL and the second filters by the selected description. Only the
        ' first returned row is read. If nothing matches, the text box keeps its previous
        ' contents.
        oDatabaseCommand.CommandText = " spGetPanels NULL, @panelDesc "
        oDatabaseCommand.Parameters.AddWithValue("@panelDesc", cmbPanel.Text)

        Dim oReader As SqlClient.SqlDataReader
        oReader = oDatabaseCommand.ExecuteReader()

        If oReader.HasRows = True Then
            oReader.Read()
            txtPanel.Text = oReader.Item("panelDesc").ToString()
        End If
        oReader.Close()
        oDatabaseConnection.Close()

        ' The assignment to txtPanel above fired ChangeMade, so the saved state is restored here.
        gbSaved = True
        btnNew.Enabled = gbSaved
        btnSave.Enabled = Not gbSaved
        btnDelete.Enabled = (cmbPanel.Text <> "")

        'update the key
        Dim clsGarsavoSoftware As New clsGarsavoSoftware
        guPanelCde = clsGarsavoSoftware.GetPanelCde(cmbPanel.Text)

    End Sub

    Private Sub PopulateLookups()

        Dim oDatabaseConnection As New SqlClient.SqlConnection(frmMain.gsDataConnectionString)
        oDatabaseConnection.Open()

        Dim oDatabaseCommand As New SqlClient.SqlCommand
        oDatabaseCommand.Connection = oDatabaseConnection
        ' With both arguments NULL, every row returned is listed, taking the column at ordinal 1
        ' of each.
        oDatabaseCommand.CommandText = " spGetPanels NULL, NULL "

        Dim oReader As SqlClient.SqlDataReader
        oReader = oDatabaseCommand.ExecuteReader()

        ' The list is cleared first so that repeated calls do not duplicate items.
        cmbPanel.Items.Clear()
        Do While (oReader.Read())
            cmbPanel.Items.Add(oReader.Item(1).ToString())
        Loop
        oReader.Close()
        oDatabaseConnection.Close()

    End Sub

    Private Sub Save()

        ' Empty text is never written, and gbSaved then stays false.
        If txtPanel.Text <> "" Then

            Dim oDatabaseConnection As New SqlClient.SqlConnection(frmMain.gsDataConnectionString)
            oDatabaseConnection.Open()

            Dim oDatabaseCommand As New SqlClient.SqlCommand
            oDatabaseCommand.Connection = oDatabaseConnection


            ' No loaded key means a new entry, so it is inserted. Otherwise the entry
            ' identified by guPanelCde is updated.
            If guPanelCde = System.Guid.Empty Then

                oDatabaseCommand.CommandText = " spInsertPanels @panelDesc, '" & _
                frmMain.guUserCde.ToString() & _
                "' "

            Else

                ' key is already set from the cmbPanel_SelectedIndexChanged event
                oDatabaseCommand.CommandText = " spUpdatePanels '" & _
                    guPanelCde.ToString() & "', @panelDesc, '" & _
                    frmMain.guUserCde.ToString() & _
                    "' "

            End If

            ' Added after the branch because both command texts use @panelDesc.
            oDatabaseCommand.Parameters.AddWithValue("@panelDesc", txtPanel.Text)
            oDatabaseCommand.ExecuteNonQuery()
            oDatabaseConnection.Close()

            gbSaved = True
            ' gbSaved is already true here, so the CheckSave inside btnNew_Click does not prompt a
            ' second time.
            btnNew_Click(Nothing, Nothing)

        End If

    End Sub

    Private Sub CheckSave()

        If gbSaved = False Then

            If MessageBox.Show("Do you want to save your changes?", Me.Text, _
                    MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                ' If the user declines, the caller goes on and the edits are lost.
                Call Save()
            End If

        End If

    End Sub

    Private Sub frmSetupPanels_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown

        Call PrepareScreen()

    End Sub

    Private Sub frmSetupPanels_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        Dispose()

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Call CheckSave()
        Me.Close()

    End Sub

    Private Sub cmbPanel_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPanel.SelectedIndexChanged

        ' Pending edits are offered for saving before the text box is overwritten. At this point
        ' guPanelCde still holds the key of the entry that was showing before. A save clears the
        ' selection, so the chosen entry is selected again.
        Dim iSelected As Integer = cmbPanel.SelectedIndex
        Call CheckSave()
        ' After a save the selection is -1, so restoring the index raises this event again, and
        ' the nested call loads the entry before this one does.
        cmbPanel.SelectedIndex = iSelected
        Call LoadFromDatabase()

    End Sub

    Private Sub txtPanel_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPanel.TextChanged

        Call ChangeMade()

    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click

        Call CheckSave()

        ' When an item was selected, this raises SelectedIndexChanged, which loads using an empty
        ' combo text. The key is cleared on the next lines, so the reset wins.
        cmbPanel.SelectedIndex = -1
        Me.txtPanel.Text = ""
        guPanelCde = System.Guid.Empty
        gbSaved = True
        btnNew.Enabled = gbSaved
        btnSave.Enabled = Not gbSaved
        btnDelete.Enabled = (cmbPanel.Text <> "")
        Me.txtPanel.Select()

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        Call Delete()

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        ' Save has already reset the form, so the lookup refresh afterwards makes new or renamed
        ' descriptions appear in the list.
        If gbSaved = False Then
            Call Save()
            Call PopulateLookups()
        End If

    End Sub

End Class
