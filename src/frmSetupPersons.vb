' A Windows Forms screen for maintaining person records through stored procedures. When the form
' is shown, PrepareScreen fills four combo boxes and resets the form through btnNew_Click.
' Choosing a person splits the list text into surname and first name, loads that row and captures
' its code in guPersonCde. Edits call ChangeMade, which clears gbSaved, and CheckSave asks to save
' before the form is reset, closed or moved to another person. Save inserts when guPersonCde is
' Guid.Empty and updates otherwise. Delete sends the same update procedure with a trailing 1
' instead of 0.
Option Explicit On

Imports System.Data.SqlClient

Public Class frmSetupPersons

    ''' <summary>
    ''' True means there are no unsaved edits; it drives the button states and whether CheckSave
    ''' prompts.
    ''' </summary>
    Private gbSaved As Boolean = True
    ''' <summary>
    ''' Guid.Empty means no person is loaded, so the next Save inserts; LoadFromDatabase sets it and
    ''' btnNew_Click clears it.
    ''' </summary>
    Private guPersonCde As Guid

#Region "Custom methods"
    ''' <summary>
    ''' btnNew_Click doubles as the reset routine here, so it goes through CheckSave and may prompt
    ''' if edits are pending.
    ''' </summary>
    Private Sub PrepareScreen()
        PopulateLookups()

        btnNew_Click(Nothing, Nothing)
    End Sub

    Private Sub Delete()
        ' Either name is enough to attempt a delete, while Save needs both.
        If txtSurname.Text <> "" Or txtFirstName.Text <> "" Then
            If MessageBox.Show("Are you sure you want to delete the current item?", Me.Text, MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                Dim oCon As SqlClient.SqlConnection
                Dim oCmd As SqlClient.SqlCommand
                oCon = New SqlClient.SqlConnection(frmMain.gsDataConnectionString)
                oCon.Open()
                oCmd = New SqlClient.SqlCommand
                oCmd.Connection = oCon

                Dim oMtSoft As New clsGarsavoSoftware
                Dim guPersonTypeCde As Guid
                Dim guCompanyCde As Guid
                Dim guUserCde As Guid
                Dim oSystemUserCde As Object = Nothing

                guPersonTypeCde = oMtSoft.GetPersonTypeCde(cmbType.Text)
                guCompanyCde = oMtSoft.GetCompaniesCde(cmbCompany.Text)

                ' An empty user box becomes DBNull so the procedure receives NULL rather than a
                ' Guid.
                If cmbUser.Text <> "" Then
                    guUserCde = oMtSoft.GetUserCde(cmbUser.Text)
                    oSystemUserCde = guUserCde
                Else
                    oSystemUserCde = DBNull.Value
                End If

                ' The person code is the one captured when the selected list item was loaded, not
                ' looked up again from the names in the text boxes.

                oCmd.CommandText = " spUpdatePersons @personCde, @surname, @firstName, @personTypeCde, @companyCde, @systemUserCde, @userCde, 1 "
                ' The literal 1 at the end of the command text is the only difference from the
                ' update that Save issues, which passes 0.
                oCmd.Parameters.AddWithValue("@personCde", guPersonCde)
                oCmd.Parameters.AddWithValue("@surname", txtSurname.Text)
                oCmd.Parameters.AddWithValue("@firstName", txtFirstName.Text)
                oCmd.Parameters.AddWithValue("@personTypeCde", guPersonTypeCde)
                oCmd.Parameters.AddWithValue("@companyCde", guCompanyCde)
                oCmd.Parameters.AddWithValue("@systemUserCde", oSystemUserCde)
                oCmd.Parameters.AddWithValue("@userCde", frmMain.guUserCde)

                oCmd.ExecuteNonQuery()
                oCon.Close()

                ' Marking the form saved first keeps the reset in PrepareScreen from offering to
                ' save the record just removed.
                gbSaved = True

                Me.PrepareScreen()
            End If
        Else
            MessageBox.Show("Please select an item to delete.", Me.Text)
        End If
    End Sub

    ''' <summary>
    ''' New stays disabled while edits are pending, and Delete is enabled only while a person is
    ''' selected in the list.
    ''' </summary>
    Private Sub ChangeMade()
        gbSaved = False

        btnNew.Enabled = gbSaved
        btnSave.Enabled = Not gbSaved
        btnDelete.Enabled = Not (cmbPerson.Text = "")
    End Sub

    Private Sub LoadFromDatabase()
        If cmbPerson.Text <> "" Then
            Dim oCon As SqlClient.SqlConnection
            Dim oCmd As SqlClient.SqlCommand
            Dim oRS As SqlClient.SqlDataReader

            ' The text must contain a comma, as the entries built by PopulateLookups do; for
            ' "Smith, John", IndexOf gives 5, surname is "Smith", the remainder is " John" (11-5-1
            ' = 5 characters) and the next step drops its leading space to give "John".
            Dim sSurname As String = cmbPerson.Text.Substring(0, cmbPerson.Text.IndexOf(","))
            Dim sFirstName As String = cmbPerson.Text.Substring(cmbPerson.Text.IndexOf(",") + 1, _
                                                                cmbPerson.Text.Length - cmbPerson.Text.IndexOf(",") - 1)
            sFirstName = sFirstName.Substring(1, sFirstName.Length - 1)

            oCon = New SqlClient.SqlConnection(frmMain.gsDataConnectionString)
            oCon.Open()
            oCmd = New SqlClient.SqlCommand
            oCmd.Connection = oCon

            oCmd.CommandText = " spGetPersons NULL, @surname, @firstName, NULL, NULL "
            oCmd.Parameters.AddWithValue("@surname", sSurname)
            oCmd.Parameters.AddWithValue("@firstName", sFirstName)

            oRS = oCmd.ExecuteReader()

            ' Only the first matching row is read.
            If oRS.HasRows Then

                oRS.Read()

                txtSurname.Text = CStr(oRS("surname"))
                txtFirstName.Text = CStr(oRS("firstName"))
                ' IndexOf returns -1 when the description is not in the list, which leaves that
                ' combo with no selection.
                cmbType.SelectedIndex = cmbType.Items.IndexOf(oRS("personTypeDesc"))
                cmbCompany.SelectedIndex = cmbCompany.Items.IndexOf(oRS("companyDesc"))
                Me.cmbUser.SelectedIndex = Me.cmbUser.Items.IndexOf(oRS("userDesc"))
            End If
            oRS.Close()
            oCon.Close()

            ' Filling the text boxes and combos above raised their change events and called
            ' ChangeMade, so the loaded record is marked saved again here.
            gbSaved = True

            btnNew.Enabled = gbSaved
            btnSave.Enabled = Not gbSaved
            btnDelete.Enabled = Not (cmbPerson.Text = "")

            Dim oMTSoft As New clsGarsavoSoftware
            ' The person code is fetched by name in a separate call after the reader and
            ' connection are closed.
            guPersonCde = oMTSoft.GetPersonCde(sSurname, sFirstName)

        End If
    End Sub

    ''' <summary>
    ''' All four lists share one connection; each reader is closed before the next command runs on
    ''' it.
    ''' </summary>
    Private Sub PopulateLookups()
        Dim oCon As SqlClient.SqlConnection
        Dim oCmd As SqlClient.SqlCommand
        Dim oRS As SqlClient.SqlDataReader

        oCon = New SqlClient.SqlConnection(frmMain.gsDataConnectionString)
        oCon.Open()
        oCmd = New SqlClient.SqlCommand
        oCmd.Connection = oCon

        'Populate Person Type combobox
        oCmd.CommandText = " spGetPersonTypes NULL, NULL "
        oRS = oCmd.ExecuteReader()
        cmbType.Items.Clear()
        While oRS.Read()
            ' Person types are listed from the second column by ordinal, not by name.
            cmbType.Items.Add(oRS(1).ToString)
        End While
        oRS.Close()

        'Populate Persons combobox
        oCmd.CommandText = " spGetPersons NULL, NULL, NULL, NULL, NULL "
        oRS = oCmd.ExecuteReader()
        cmbPerson.Items.Clear()
        While oRS.Read()
            ' Builds the "surname, firstName" text that LoadFromDatabase splits back apart.
            cmbPerson.Items.Add(oRS("surname") + ", " + oRS("firstName"))
        End While
        oRS.Close()

        'Populate Companies combobox
        oCmd.CommandText = " spGetCompanies NULL, NULL "
        oRS = oCmd.ExecuteReader()
        cmbCompany.Items.Clear()
        While oRS.Read()
            cmbCompany.Items.Add(oRS("companyDesc"))
        End While
        oRS.Close()

        'Populate users combobox
        oCmd.CommandText = " spGetUsers NULL, NULL "
        oRS = oCmd.ExecuteReader()
        cmbUser.Items.Clear()
        While oRS.Read()
            Me.cmbUser.Items.Add(oRS("userDesc"))

        End While
        oRS.Close()
        oCon.Close()

    End Sub

    ''' <summary>
    ''' With either name blank, nothing is written and gbSaved stays False.
    ''' </summary>
    Private Sub Save()
        If txtFirstName.Text <> "" And txtSurname.Text <> "" Then
            Dim oCon As SqlClient.SqlConnection
            Dim oCmd As SqlClient.SqlCommand

            oCon = New SqlClient.SqlConnection(frmMain.gsDataConnectionString)
            oCon.Open()
            oCmd = New SqlClient.SqlCommand
            oCmd.Connection = oCon

            Dim oMtSoft As New clsGarsavoSoftware
            Dim guPersonTypeCde As Guid
            Dim guCompanyCde As Guid
            Dim guUserCde As Guid
            Dim oSystemUserCde As Object = Nothing

            guPersonTypeCde = oMtSoft.GetPersonTypeCde(cmbType.Text)
            guCompanyCde = oMtSoft.GetCompaniesCde(cmbCompany.Text)

            If cmbUser.Text <> "" Then
                guUserCde = oMtSoft.GetUserCde(cmbUser.Text)
                oSystemUserCde = guUserCde
            Else
                oSystemUserCde = DBNull.Value
            End If

            ' The shared parameters are added before the command is chosen; @personCde is added
            ' only for the update.
            oCmd.Parameters.AddWithValue("@surname", txtSurname.Text)
            oCmd.Parameters.AddWithValue("@firstName", txtFirstName.Text)
            oCmd.Parameters.AddWithValue("@personTypeCde", guPersonTypeCde)
            oCmd.Parameters.AddWithValue("@companyCde", guCompanyCde)
            oCmd.Parameters.AddWithValue("@systemUserCde", oSystemUserCde)
            oCmd.Parameters.AddWithValue("@userCde", frmMain.guUserCde)

            ' With no person loaded, the record is inserted. Otherwise it is updated using the
            ' guPersonCde captured when the record was loaded.
            If guPersonCde = Guid.Empty Then
                oCmd.CommandText = " spInsertPersons @surname, @firstName, @personTypeCde, @companyCde, @systemUserCde, @userCde "
            Else
                oCmd.CommandText = " spUpdatePersons @personCde, @surname, @firstName, @personTypeCde, @companyCde, @systemUserCde, @userCde, 0 "
                oCmd.Parameters.AddWithValue("@personCde", guPersonCde)
            End If

            oCmd.ExecuteNonQuery()
            oCon.Close()

            gbSaved = True

            ' gbSaved is already True, so this reset does not prompt again.
            btnNew_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Declining leaves gbSaved False, but callers continue anyway and btnNew_Click then resets the
    ''' flag.
    ''' </summary>
    Private Sub CheckSave()
        If Not gbSaved Then
            If MessageBox.Show("Do you want to save your changes?", Me.Text, MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                Save()
            End If
        End If
    End Sub
#End Region

#Region "Form Events"
    Private Sub frmSetupPersons_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Me.PrepareScreen()
    End Sub

    Private Sub frmSetupPersons_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The form is disposed once closed, so each use needs a new instance.
        Me.Dispose()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        CheckSave()

        Me.Close()
    End Sub

    Private Sub cmbPerson_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPerson.SelectedIndexChanged
        ' A save clears the selection, so the chosen person is selected again.
        Dim iSelected As Integer = cmbPerson.SelectedIndex
        CheckSave()
        ' When the save cleared the selection, restoring it raises this handler again; gbSaved is
        ' then True, so that nested call loads without prompting.
        cmbPerson.SelectedIndex = iSelected

        Me.LoadFromDatabase()
    End Sub

    Private Sub txtSurname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSurname.TextChanged, txtFirstName.TextChanged
        ' The surname and first-name boxes share this handler.
        Me.ChangeMade()
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        CheckSave()

        ' Clearing the selection raises cmbPerson_SelectedIndexChanged, whose load step does
        ' nothing for empty text.
        Me.cmbPerson.SelectedIndex = -1

        'Clear form
        Me.cmbType.SelectedIndex = -1
        Me.cmbCompany.SelectedIndex = -1
        Me.cmbUser.SelectedIndex = -1

        ' Clearing these boxes raises TextChanged and calls ChangeMade, which is why gbSaved is
        ' set back to True afterwards.
        Me.txtSurname.Text = ""
        Me.txtFirstName.Text = ""
        ' With the code cleared, the next Save inserts a new person.
        guPersonCde = Guid.Empty
        gbSaved = True
        btnNew.Enabled = gbSaved
        btnSave.Enabled = Not gbSaved
        btnDelete.Enabled = Not (cmbPerson.Text = "")
        txtSurname.Select()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Me.Delete()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If Not gbSaved Then
            Save()
            ' Refreshes the lists so a new or renamed person appears; this runs even when Save
            ' wrote nothing because a name was blank.
            PopulateLookups()
        End If
    End Sub


    Private Sub cmbType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbType.SelectedIndexChanged, cmbCompany.SelectedIndexChanged, cmbUser.SelectedIndexChanged
        ' Combo changes reuse the text-changed path to mark edits, including changes made while
        ' loading or resetting, which those routines undo by resetting gbSaved.
        txtSurname_TextChanged(Nothing, Nothing)
    End Sub
#End Region

  
End Class
