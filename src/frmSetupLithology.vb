' Edits lithology records in a SQL Server database through stored procedures. A combo box lists
' every description, and choosing one loads its description, profile colour and profile image into
' the editing controls. Save inserts or updates the row and then stores the image. Two fields
' carry state between handlers: gbSaved, which any edit clears and which drives the New, Save and
' Delete buttons, and guLithologyCde, the key of the loaded row. CheckSave runs before anything
' that discards edits, and after a save or delete the form is reset through btnNew_Click.
Imports System.IO
Imports System.Data.SqlClient
Public Class frmSetupLithology
    ''' <summary>
    ''' Becomes False through ChangeMade after any edit; loading, saving and resetting set it back
    ''' to True.
    ''' </summary>
    Dim gbSaved As Boolean = True
    ''' <summary>
    ''' Key of the row being edited, where Guid.Empty means a new record. It is found from the
    ''' description through GetLithologyCde, so a description works as the lookup key.
    ''' </summary>
    Dim guLithologyCde As Guid

    ''' <summary>
    ''' Refills the list and then clears the editing controls as if New were clicked; the CheckSave
    ''' inside btnNew_Click prompts only if gbSaved is False.
    ''' </summary>
    Private Sub PrepareScreen()
        PopulateLookups()
        btnNew_Click(Nothing, Nothing)
    End Sub

    Private Sub Delete()

        If txtLithology.Text <> "" Then
            If MessageBox.Show("Are you sure you want to delete the current item?", Me.Text, MessageBoxButtons.YesNo) = DialogResult.Yes Then
                Dim adoConn As New SqlClient.SqlConnection(frmMain.gsDataConnectionString)
                adoConn.Open()
                Dim adoCmd As New SqlClient.SqlCommand
                adoCmd.Connection = adoConn

                Dim msSoft As New clsGarsavoSoftware
                ' The key is looked up again from the selected list text instead of being taken
                ' from guLithologyCde, so the item deleted is the one shown in the combo box.
                guLithologyCde = msSoft.GetLithologyCde(cmbLithology.Text)


                adoCmd.CommandText = " spDeleteLithology '" & guLithologyCde.ToString & "' "
                adoCmd.ExecuteNonQuery()
                adoConn.Close()
                ' Set before PrepareScreen so the reset does not offer to save the item that was
                ' just deleted.
                gbSaved = True
                PrepareScreen()
            End If
        Else
            MessageBox.Show("Please select an item to delete.", Me.Text)
        End If

    End Sub

    ''' <summary>
    ''' Delete stays enabled only while an item is selected in the list, and New is disabled until
    ''' the edits are saved.
    ''' </summary>
    Private Sub ChangeMade()
        gbSaved = False
        btnNew.Enabled = gbSaved
        btnSave.Enabled = Not gbSaved
        btnDelete.Enabled = Not (cmbLithology.Text = "")
    End Sub



    ''' <summary>
    ''' Reads the single row whose description matches the combo text. Profile colour is stored as a
    ''' signed ARGB integer, and a blank value or "0" is shown as orange, the same as a fresh form.
    ''' </summary>
    Private Sub LoadFromDatabase()


        Dim adoConn As New SqlClient.SqlConnection(frmMain.gsDataConnectionString)
        adoConn.Open()
        Dim adoCmd As New SqlClient.SqlCommand
        adoCmd.Connection = adoConn

        adoCmd.CommandText = " EXEC spGetLithology NULL, @lithologyDesc "
        adoCmd.Parameters.AddWithValue("@lithologyDesc", cmbLithology.Text)
        Dim adoRst As SqlClient.SqlDataReader = adoCmd.ExecuteReader()
        If adoRst.HasRows Then
            adoRst.Read()

            'Lithology Description
            txtLithology.Text = CStr(adoRst("lithologyDesc"))

            'Profile Color
            txtPColor.Text = adoRst("profileColor").ToString
            If txtPColor.Text = "0" Then
                txtPColor.Text = "0"
            End If
            If adoRst("profileColor").ToString = "" Or adoRst("profileColor").ToString = "0" Then
                txtPColor.BackColor = Color.Orange
            Else
                txtPColor.BackColor = Color.FromArgb(CInt(adoRst("profileColor").ToString))
            End If

            'Profile Image
            If adoRst("profileImage").ToString <> "" Then
                ' The image bytes go to a fixed file beside the executable, which is overwritten
                ' on each load. The picture box shows that path, and Save later reads it back
                ' through ImageLocation.
                Dim sFileName As String = My.Application.Info.DirectoryPath + "\ProfileImage.jpg"
                If File.Exists(sFileName) Then
                    File.Delete(sFileName)
                End If

                Dim arrSize As Long
                ' need to find out # of bytes to write      
                arrSize = UBound(DirectCast(adoRst("profileImage"), Array))
                Dim fs As New FileStream(sFileName, FileMode.OpenOrCreate, FileAccess.Write)

                ' Write the data to the file.
                fs.Write(DirectCast((adoRst("profileImage")), Byte()), 0, CInt(arrSize))
                fs.Close()

                picPImage.ImageLocation = sFileName
            Else
                ' "0" in ImageLocation is the form's marker for no image; Save checks for it
                ' before reading a file.
                picPImage.ImageLocation = "0"
            End If

        End If
        adoRst.Close()
        adoConn.Close()


        ' Filling txtLithology fires TextChanged, which calls ChangeMade, so the clean state and
        ' button flags must be restored after the fill.
        gbSaved = True
        btnNew.Enabled = gbSaved
        btnSave.Enabled = Not gbSaved
        btnDelete.Enabled = Not (cmbLithology.Text = "")


        ' Keeps the key of the loaded row so that a later Save updates this row instead of
        ' inserting a new one.
        Dim msSoft As New clsGarsavoSoftware
        guLithologyCde = msSoft.GetLithologyCde(cmbLithology.Text)

    End Sub

    Private Sub PopulateLookups()

        Dim adoConn As New SqlClient.SqlConnection(frmMain.gsDataConnectionString)
        adoConn.Open()
        Dim adoCmd As New SqlClient.SqlCommand
        adoCmd.Connection = adoConn

        ' Passing NULL for both arguments returns all rows, and the column at ordinal 1 of each
        ' row is added to the list.
        adoCmd.CommandText = " spGetLithology NULL, NULL "
        Dim adoRst As SqlClient.SqlDataReader = adoCmd.ExecuteReader()

        cmbLithology.Items.Clear()

        Do While adoRst.Read()
            cmbLithology.Items.Add(adoRst.Item(1).ToString)
        Loop
        adoRst.Close()
        adoConn.Close()

    End Sub

    Private Sub Save()
        If txtLithology.Text <> "" Then
            Dim adoConn As New SqlClient.SqlConnection(frmMain.gsDataConnectionString)
            adoConn.Open()
            Dim adoCmd As New SqlClient.SqlCommand
            adoCmd.Connection = adoConn

            Dim msSoft As New clsGarsavoSoftware

            ' An empty code means btnNew_Click cleared it, so this is a new row.
            ' Otherwise the row loaded into guLithologyCde is updated.
            If guLithologyCde = Guid.Empty Then
                'Means it is an insert

                adoCmd.CommandText = " EXEC spInsertLithology @lithologyDesc, @profileColor, " & _
                                     "NULL, '" & frmMain.guUserCde.ToString() & "' "
            Else

                ' The key and user code are inserted into the SQL text, while the description and
                ' colour are passed as parameters. Both branches use the same parameter names,
                ' which are added below.
                adoCmd.CommandText = " EXEC spUpdateLithology '" & Me.guLithologyCde.ToString() & "', @lithologyDesc, " & _
                                     "@profileColor, '" & frmMain.guUserCde.ToString() & "' "
            End If
            adoCmd.Parameters.AddWithValue("@lithologyDesc", txtLithology.Text)
            ' A blank colour is stored as NULL; otherwise the ARGB text written by btnColor_Click
            ' is sent.
            If txtPColor.Text.Trim() = "" Then
                adoCmd.Parameters.AddWithValue("@profileColor", DBNull.Value)
            Else
                adoCmd.Parameters.AddWithValue("@profileColor", txtPColor.Text.Trim())
            End If
            adoCmd.ExecuteNonQuery()
            adoConn.Close()
            gbSaved = True
            ' Looks the key up by description, which after an insert gives the new row's key, so
            ' the image is stored against the row just written.
            guLithologyCde = msSoft.GetLithologyCde(txtLithology.Text)

            ' Reads the whole chosen file into a byte array and stores it through the table
            ' adapter together with the key.
            If picPImage.ImageLocation <> "0" Then
                Dim fs As New System.IO.FileStream(picPImage.ImageLocation, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Integer = Convert.ToInt32(fs.Length)
                Dim b(img) As Byte
                fs.Read(b, 0, img)
                fs.Close()

                Dim updateLithologyImage As New GarsavoSoftwareDataSetTableAdapters.spUpdateLithologyImageTableAdapter
                updateLithologyImage.GetData(guLithologyCde, b)
            End If

            ' gbSaved is already True, so the reset clears the form without prompting again.
            btnNew_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub CheckSave()
        If Not gbSaved Then
            ' Answering No leaves the edits unsaved, and the caller then discards them.
            If MessageBox.Show("Do you want to save your changes?", Me.Text, MessageBoxButtons.YesNo) = DialogResult.Yes Then
                Save()
            End If
        End If
    End Sub
    Private Sub frmSetupLithology_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        PrepareScreen()
    End Sub

    Private Sub frmSetupLithology_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
        frmMain.Focus()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' If the user declines to save, the unsaved edits are lost when the form closes.
        CheckSave()
        Me.Close()
    End Sub

    Private Sub cmbLithology_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbLithology.SelectedIndexChanged
        ' guLithologyCde still holds the previous item here, so any save offered applies to the
        ' edits made before the selection changed. A save clears the selection, so the chosen
        ' item is selected again.
        Dim iSelected As Integer = cmbLithology.SelectedIndex
        CheckSave()
        cmbLithology.SelectedIndex = iSelected
        If cmbLithology.Text <> "" Then
            LoadFromDatabase()
        End If
    End Sub

    Private Sub txtLithology_TextChanged(sender As Object, e As EventArgs) Handles txtLithology.TextChanged
        ChangeMade()
    End Sub

    Private Sub btnNew_Click(sender As Object, e As EventArgs) Handles btnNew.Click
        CheckSave()
        ' Clearing the selection and the text fires TextChanged and thus ChangeMade, which is why
        ' gbSaved and the buttons are reset after these lines.
        cmbLithology.SelectedIndex = -1
        txtLithology.Text = ""
        txtPColor.Text = "0"
        txtPColor.BackColor = Color.Orange
        picPImage.ImageLocation = "0"
        guLithologyCde = Guid.Empty
        gbSaved = True
        btnNew.Enabled = gbSaved
        btnSave.Enabled = Not gbSaved
        btnDelete.Enabled = Not (cmbLithology.Text = "")
        txtLithology.Select()
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Delete()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' Does nothing when there are no unsaved edits. The list is refilled so that a new or
        ' renamed description appears.
        If Not gbSaved Then
            Save()
            PopulateLookups()
        End If

    End Sub

    Private Sub btnColor_Click(sender As Object, e As EventArgs) Handles btnColor.Click
        ' On Cancel the current colour stays.
        If cdColor.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' For example, pure blue gives ToArgb = -16776961, which LoadFromDatabase turns back into
        ' the same colour with Color.FromArgb.
        txtPColor.Text = CStr(cdColor.Color.ToArgb)
        txtPColor.BackColor = cdColor.Color
        ChangeMade()
    End Sub

    Private Sub btnImage_Click(sender As Object, e As EventArgs) Handles btnImage.Click
        fdFile.Filter = "JPG Files|*.jpg"
        Dim ofd As DialogResult = fdFile.ShowDialog()

        If ofd = DialogResult.OK Then
            ' Only the path is kept here; Save reads the file itself when the record is saved.
            picPImage.ImageLocation = fdFile.FileName
            ChangeMade()
        End If
    End Sub
End Class
