' Maintains the unit-of-measure types stored in SQL Server through stored procedures. The user
' picks a type from the drop-down, edits its description in the text box, and saves or deletes it.
' The key field guUomTCde decides whether a save inserts or updates. The flag gbSaved tracks
' unsaved edits and sets which of the New, Save and Delete buttons are enabled. CheckSave prompts
' before any step that would discard an edit, and the editor is reset through btnNew_Click after a
' save or delete.
Option Explicit On

Imports System.Data
Imports System.Data.SqlClient

Public Class frmSetupUnitsOfMeasuresTypes
    ''' <summary>
    ''' True means there are no pending edits. Any text change sets it False, and loading, saving,
    ''' resetting or deleting sets it back to True.
    ''' </summary>
    Dim gbSaved As Boolean = True

    ''' <summary>
    ''' Key of the loaded type; Guid.Empty means the text box holds a new type that is not yet
    ''' stored.
    ''' </summary>
    Dim guUomTCde As System.Guid

    ''' <summary>
    ''' Reloads the list, then clears the editor through the New handler, which prompts only when
    ''' edits are pending.
    ''' </summary>
    Private Sub PrepareScreen()
        Call PopulateLookups()

        Call btnNew_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Runs only when the text box is non-empty and the user confirms.
    ''' </summary>
    Private Sub Delete()
        If txtUomT.Text <> "" Then
            If MessageBox.Show("Are you sure you want to delete the current item?", Me.Text, MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                Dim locConn As SqlConnection = New SqlConnection(frmMain.gsDataConnectionString)

                locConn.Open()

                Dim locCmd As SqlCommand = New SqlCommand
                locCmd.Connection = locConn

                Dim locGarsavo As New clsGarsavoSoftware

                ' The key is looked up from the list selection, not the text box name.
                guUomTCde = locGarsavo.GetUomTypeCde(cmbUomT.Text)

                ' The key of the type and the key of the current user are passed as quoted
                ' strings.
                locCmd.CommandText = " spDeleteUnitsOfMeasureTypes '" & guUomTCde.ToString & "', '" & frmMain.guUserCde.ToString & "'"
                locCmd.ExecuteNonQuery()
                locConn.Close()

                ' Marking the form as saved before PrepareScreen stops the New handler from
                ' offering to save the deleted item.
                gbSaved = True

                Call PrepareScreen()
            End If
        Else
            MessageBox.Show("Please select an item to delete.", Me.Text)
        End If
    End Sub

    ''' <summary>
    ''' Runs on every text change, including the ones made in code by LoadFromDatabase and
    ''' btnNew_Click, which then reset the flag.
    ''' </summary>
    Private Sub ChangeMade()
        gbSaved = False
        btnNew.Enabled = gbSaved
        btnSave.Enabled = Not gbSaved
        btnDelete.Enabled = cmbUomT.Text <> ""
    End Sub

    ''' <summary>
    ''' Looks up the selected type by description, with the first argument NULL. It copies column 1
    ''' of the first row into the text box, then fetches the key.
    ''' </summary>
    Private Sub LoadFromDatabase()
        Dim locConn As SqlConnection = New SqlConnection(frmMain.gsDataConnectionString)

        locConn.Open()

        Dim locCmd As SqlCommand = New SqlCommand
        locCmd.Connection = locConn

        locCmd.CommandText = " spGetUnitsOfMeasureTypes " & "NULL, @UomTDesc "
        locCmd.Parameters.AddWithValue("@UomTDesc", cmbUomT.Text)
        Dim locR As SqlDataReader = locCmd.ExecuteReader

        ' If no row matches, the text box keeps its previous contents.
        If locR.HasRows Then
            locR.Read()

            txtUomT.Text = locR(1).ToString
        End If
        locR.Close()
        locConn.Close()

        ' Setting the text above raised TextChanged and cleared the flag, so the flag is restored
        ' here.
        gbSaved = True

        btnNew.Enabled = gbSaved
        btnSave.Enabled = Not gbSaved
        btnDelete.Enabled = cmbUomT.Text <> ""

        Dim locGarsavo As New clsGarsavoSoftware
        guUomTCde = locGarsavo.GetUomTypeCde(cmbUomT.Text)
    End Sub

    ''' <summary>
    ''' Passing both arguments as NULL fetches every type, and column 1 of each row fills the list.
    ''' </summary>
    Private Sub PopulateLookups()
        Dim locConn As SqlConnection = New SqlConnection(frmMain.gsDataConnectionString)

        locConn.Open()

        Dim locCmd As SqlCommand = New SqlCommand
        locCmd.Connection = locConn

        locCmd.CommandText = " spGetUnitsOfMeasureTypes " & "NULL, NULL "
        Dim locR As SqlDataReader = locCmd.ExecuteReader

        ' The list is cleared first so that a reload does not duplicate entries.
        cmbUomT.Items.Clear()

        Do While locR.Read()
            cmbUomT.Items.Add(locR(1).ToString)
        Loop
        locR.Close()
        locConn.Close()
    End Sub

    ''' <summary>
    ''' An empty description is not saved, and gbSaved stays as it was.
    ''' </summary>
    Private Sub Save()
        If txtUomT.Text <> "" Then
            Dim locConn As SqlConnection = New SqlConnection(frmMain.gsDataConnectionString)

            locConn.Open()

            Dim locCmd As SqlCommand = New SqlCommand
            locCmd.Connection = locConn

            ' No loaded key means a new type, so it is inserted; otherwise the loaded key is
            ' updated.
            If guUomTCde = System.Guid.Empty Then
                locCmd.CommandText = " spInsertUnitsOfMeasureTypes @UomTDesc, '" & frmMain.guUserCde.ToString & "' "
            Else
                locCmd.CommandText = " spUpdateUnitsOfMeasureTypes '" & guUomTCde.ToString & "', @UomTDesc, '" & frmMain.guUserCde.ToString & "' "
            End If
            locCmd.Parameters.AddWithValue("@UomTDesc", txtUomT.Text)

            locCmd.ExecuteNonQuery()
            locConn.Close()

            gbSaved = True

            ' This resets the editor; gbSaved is already True, so no prompt appears.
            Call btnNew_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' If the user declines, gbSaved stays False.
    ''' </summary>
    Private Sub CheckSave()
        If Not gbSaved Then
            If MessageBox.Show("Do you want to save your changes?", Me.Text, MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                Call Save()
            End If
        End If
    End Sub

#Region "Form Events"
    Private Sub frmSetupUnitsOfMeasureTypes_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Call PrepareScreen()
    End Sub

    Private Sub frmSetupUnitsOfMeasureTypes_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
#End Region

#Region "Button Events"
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Call CheckSave()

        Me.Close()
    End Sub
#End Region

#Region "Control Events"
    Private Sub cmbuomt_SelectedIndexChanged(ByVal sender As Object, _
                                             ByVal e As System.EventArgs) Handles cmbUomT.SelectedIndexChanged
        ' Prompt first, since loading replaces the text box contents. A save clears the
        ' selection, so the chosen type is selected again.
        Dim iSelected As Integer = cmbUomT.SelectedIndex
        Call CheckSave()
        cmbUomT.SelectedIndex = iSelected

        Call LoadFromDatabase()
    End Sub

    Private Sub txtuomt_TextChanged(ByVal sender As Object, _
                                    ByVal e As System.EventArgs) Handles txtUomT.TextChanged
        Call ChangeMade()
    End Sub
#End Region

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        Call CheckSave()

        ' When an entry was selected, clearing it raises SelectedIndexChanged, whose load runs
        ' before the fields below are reset.
        cmbUomT.SelectedIndex = -1
        txtUomT.Text = ""
        ' An empty key makes the next save an insert.
        guUomTCde = System.Guid.Empty
        gbSaved = True
        btnNew.Enabled = gbSaved
        btnSave.Enabled = Not gbSaved
        btnDelete.Enabled = cmbUomT.Text <> ""
        txtUomT.Select()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Call Delete()
    End Sub

    ''' <summary>
    ''' Save resets the editor; the list is reloaded afterwards so a new or renamed type appears in
    ''' it.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If Not gbSaved Then
            Call Save()

            Call PopulateLookups()
        End If
    End Sub
End Class
