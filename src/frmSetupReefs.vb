' Edits reef records held in SQL Server through stored procedures. The combo box lists reef
' abbreviations, and picking one loads that row's full name, abbreviation, flag and colour into
' the fields while guReefCde keeps its key. Edits set gbSaved to False and swap which buttons are
' enabled. Save inserts when no key is loaded and updates otherwise, then resets the screen. New,
' Close and a change of selection first go through CheckSave, which offers to save pending edits.
Imports System.Data.SqlClient

Public Class frmSetupReefs

    ''' <summary>
    ''' True when the fields match the database or have just been cleared; New is enabled only while
    ''' it is True and Save only while it is False.
    ''' </summary>
    Private gbSaved As Boolean = True
    ''' <summary>
    ''' Key of the loaded row; Guid.Empty means the fields describe a new unit, which Save uses to
    ''' choose between insert and update.
    ''' </summary>
    Private guReefCde As Guid

    '*** Private Subroutines ***'

    Private Sub PrepareScreen()
        ' The list is refilled before the reset so a deleted unit drops out of the combo box.
        PopulateLookups()

        btnNew_Click(Nothing, Nothing)
    End Sub

    Private Sub Delete()

        ' Start by confirming that the user has selected an item: '
        If Me.txtReef.Text <> "" Then

            Dim Result As Integer = MessageBox.Show("Are you sure you want to delete the current item?", Me.Text, MessageBoxButtons.YesNo)

            If Result = Windows.Forms.DialogResult.Yes Then

                Dim MyConnection As SqlConnection
                Dim MyCommand As SqlCommand
                MyConnection = New SqlConnection(frmMain.gsDataConnectionString)
                MyConnection.Open()

                MyCommand = New SqlCommand
                MyCommand.Connection = MyConnection

                Dim MyGarsavo As New clsGarsavoSoftware

                ' The unit to delete is looked up from the list selection, not from the
                ' abbreviation in the text box.
                guReefCde = MyGarsavo.GetReefCde(cmbReef.Text)

                ' The key is placed as a quoted string in the command text.
                MyCommand.CommandText = " spDeleteReefs '" & Me.guReefCde.ToString & "' "

                MyCommand.ExecuteNonQuery()
                MyConnection.Close()

                ' Marked saved before the reset so the reset's CheckSave does not offer to save
                ' the deleted unit's fields.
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
        ' Delete stays enabled only while the combo box shows a unit.
        btnDelete.Enabled = (cmbReef.Text <> "")

    End Sub

    Private Sub LoadFromDatabase()

        Dim MyConnection As SqlConnection
        Dim MyCommand As SqlCommand
        MyConnection = New SqlConnection(frmMain.gsDataConnectionString)
        MyConnection.Open()

        MyCommand = New SqlCommand
        MyCommand.Connection = MyConnection

        ' Columns are read by position: 1 full name, 2 abbreviation, 3 reef flag, 4 colour as an
        ' ARGB integer.
        MyCommand.CommandText = " spGetReefs NULL, @Reef "
        MyCommand.Parameters.AddWithValue("@Reef", cmbReef.Text)

        Dim MyDataReader As SqlDataReader = MyCommand.ExecuteReader

        If MyDataReader.HasRows Then
            MyDataReader.Read()
            Me.txtFullName.Text = MyDataReader.Item(1).ToString
            Me.txtReef.Text = MyDataReader.Item(2).ToString
            Me.txtColor.Text = MyDataReader.Item(4).ToString
            ' The stored colour is shown only when both the flag and colour columns have text;
            ' otherwise the field falls back to orange, the same default New uses.
            If MyDataReader.Item(3).ToString <> "" And MyDataReader.Item(4).ToString <> "" Then
                Me.txtColor.BackColor = System.Drawing.Color.FromArgb(MyDataReader.Item(4))
            Else
                Me.txtColor.BackColor = System.Drawing.Color.Orange
            End If
            Me.chkReef.Checked = MyDataReader.Item(3)
        End If
        MyDataReader.Close()
        MyConnection.Close()

        ' Filling the fields above raises the change handlers, which mark the form unsaved, so the
        ' saved state is restored here.
        gbSaved = True
        btnNew.Enabled = gbSaved
        btnSave.Enabled = Not gbSaved
        btnDelete.Enabled = (cmbReef.Text <> "")

        Dim MyGarsavo As New clsGarsavoSoftware

        guReefCde = MyGarsavo.GetReefCde(cmbReef.Text)

    End Sub



    Private Sub PopulateLookups()

        Dim MyConnection As SqlConnection
        Dim MyCommand As SqlCommand
        MyConnection = New SqlConnection(frmMain.gsDataConnectionString)
        MyConnection.Open()

        MyCommand = New SqlCommand
        MyCommand.Connection = MyConnection

        MyCommand.CommandText = " spGetReefs NULL, NULL "

        Dim MyDataReader As SqlDataReader = MyCommand.ExecuteReader
        ' Cleared first so repeated calls do not duplicate entries; each row adds its abbreviation
        ' from column 2.
        cmbReef.Items.Clear()
        While MyDataReader.Read

            cmbReef.Items.Add(MyDataReader.Item(2).ToString)

        End While
        MyDataReader.Close()
        MyConnection.Close()

    End Sub

    Private Sub Save()

        Dim MyConnection As SqlConnection
        Dim MyCommand As SqlCommand
        MyConnection = New SqlConnection(frmMain.gsDataConnectionString)
        MyConnection.Open()

        MyCommand = New SqlCommand
        MyCommand.Connection = MyConnection

        Dim ReefOrNot As String

        ' The flag goes into the command text as a literal 1 or 0.
        If Me.chkReef.Checked then
            ReefOrNot = "1"
        Else
            ReefOrNot = "0"
        End If

        ' No loaded key means the fields describe a new unit, so it is inserted; New clears the
        ' key.
        If guReefCde = Guid.Empty Then
            ' Both insert and update pass the current user's key from frmMain.
            MyCommand.CommandText = " spInsertReefs @FullName, @Reef, " & ReefOrNot & ", @Color, '" & frmMain.guUserCde.ToString & "' "
        Else
            MyCommand.CommandText = " spUpdateReefs '" & Me.guReefCde.ToString & "', @FullName, @Reef, " & ReefOrNot & ", @Color, '" & frmMain.guUserCde.ToString & "' "
        End If
        MyCommand.Parameters.AddWithValue("@FullName", Me.txtFullName.Text)
        MyCommand.Parameters.AddWithValue("@Reef", Me.txtReef.Text)
        ' A blank colour is stored as NULL; otherwise the ARGB text written by btnColor is sent.
        If Me.txtColor.Text.Trim() = "" Then
            MyCommand.Parameters.AddWithValue("@Color", DBNull.Value)
        Else
            MyCommand.Parameters.AddWithValue("@Color", Me.txtColor.Text.Trim())
        End If

        MyCommand.ExecuteNonQuery()
        MyConnection.Close()

        gbSaved = True
        ' gbSaved is already True, so the CheckSave inside btnNew_Click does not prompt again
        ' before clearing the fields and key.
        btnNew_Click(Nothing, Nothing)


    End Sub

    Private Sub CheckSave()
        Dim Result As Integer

        If gbSaved = False Then
            ' Only Yes saves; on No the edits are dropped, since every caller then clears, reloads
            ' or closes.
            Result = MessageBox.Show("Do you want to save your changes?", Me.Text, MessageBoxButtons.YesNo)
            If Result = Windows.Forms.DialogResult.Yes Then
                Save()
            End If
        End If

    End Sub

#Region "Control Changes"

    Private Sub btnColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnColor.Click

        ' On Cancel the current colour stays.
        If cdColor.ShowDialog() <> DialogResult.OK Then Exit Sub

        ' The colour is kept as its signed ARGB integer, for example pure red gives -65536, which
        ' LoadFromDatabase turns back with FromArgb.
        txtColor.Text = cdColor.Color.ToArgb()
        txtColor.BackColor = cdColor.Color

        ' The text change above does not go through ChangeMade, so it is called here.
        Call ChangeMade()

    End Sub

#End Region

#Region "Form Control"

    Private Sub frmSetupReefs_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown

        Call PrepareScreen()

    End Sub

    Private Sub frmSetupReefs_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        Me.Dispose()

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Call CheckSave()

        ' CheckSave runs first so pending edits can be saved before the form closes.
        Me.Close()

    End Sub

#End Region

#Region "Change Data"

    Private Sub cmbReef_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbReef.SelectedIndexChanged

        ' A save clears the selection, so the chosen unit is selected again.
        Dim iSelected As Integer = cmbReef.SelectedIndex
        Call CheckSave()
        cmbReef.SelectedIndex = iSelected

        Call LoadFromDatabase()

    End Sub

    ''' <summary>
    ''' One handler serves the name and abbreviation text boxes, the colour box and the reef
    ''' checkbox.
    ''' </summary>
    Private Sub txtReef_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtReef.TextChanged, txtFullName.TextChanged, txtColor.TextAlignChanged, chkReef.CheckedChanged

        Call ChangeMade()

    End Sub

#End Region

#Region "Button Controls"

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click

        Call CheckSave()

        cmbReef.SelectedIndex = -1

        txtReef.Text = ""
        txtColor.Text = ""
        txtFullName.Text = ""

        txtColor.BackColor = System.Drawing.Color.Orange
        chkReef.Checked = False
        guReefCde = Guid.Empty
        gbSaved = True
        btnNew.Enabled = gbSaved
        btnSave.Enabled = Not gbSaved
        ' The combo box was just cleared, so Delete is disabled until a unit is chosen.
        btnDelete.Enabled = (cmbReef.Text <> "")

        ' Focus goes to the abbreviation field, ready for a new unit.
        txtReef.Select()

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        Call Delete()

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        If gbSaved = False Then

            ' The list is refilled so an inserted or renamed abbreviation appears in the combo
            ' box.
            Call Save()
            Call PopulateLookups()

        End If

    End Sub

#End Region

End Class
