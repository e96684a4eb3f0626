' A stratigraphy type is edited here and saved to the row selected in
' frmSetupStratigraphyTypes.grdStratTypes, whose column 0 holds the type's Guid. gbNew picks the
' mode: when False, Shown copies columns 2 and 1 into the text boxes, and LoadFromDatabase adds
' the stored color and image. btnSave runs an update or insert procedure and then, if an image
' path is set, stores that file's bytes under the type's Guid. Colors travel as ARGB integers
' written as decimal text in txtPColor.
Imports System.Data.SqlClient
Imports System.IO
Public Class frmSetupStratigraphyTypesEdit
    ''' <summary>
    ''' The caller sets this before showing the form; the default True means insert, and btnSave
    ''' also switches to True when the grid gives no usable Guid.
    ''' </summary>
    Public gbNew As Boolean = True

    Private Sub frmSetupStratigraphyTypesEdit_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        If gbNew = False Then
            Me.txtSType.Text = frmSetupStratigraphyTypes.grdStratTypes.Item(2, frmSetupStratigraphyTypes.grdStratTypes.CurrentRow.Index).Value.ToString()
            Me.txtSNo.Text = frmSetupStratigraphyTypes.grdStratTypes.Item(1, frmSetupStratigraphyTypes.grdStratTypes.CurrentRow.Index).Value.ToString()
            ' Orange's ARGB value stays only if LoadFromDatabase finds no row; otherwise it is
            ' overwritten.
            Me.txtPColor.Text = Color.Orange.ToArgb()
            LoadFromDatabase()
        End If


    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frmSetupStratigraphyTypesEdit_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
        ' Focus returns to the list form that supplied the selected row.
        frmSetupStratigraphyTypes.Focus()

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim sqlConnection1 As SqlConnection = New SqlConnection(frmMain.gsDataConnectionString)
        Dim cmd As SqlCommand = New SqlCommand
        sqlConnection1.Open()
        cmd.Connection = sqlConnection1

        Dim oSW As New clsGarsavoSoftware

        Dim lUse As Guid
        Try
            ' If there is no current row or column 0 isn't a Guid, the cast throws and the save
            ' becomes an insert.
            lUse = CType(frmSetupStratigraphyTypes.grdStratTypes.Item(0, frmSetupStratigraphyTypes.grdStratTypes.CurrentRow.Index).Value, Guid)
        Catch ex As Exception
            gbNew = True
        End Try
        If gbNew = False Then
            cmd.CommandText = " spUpdateStratigraphyTypes @StratId, @SNo, @SType, @PColor, @UserCde, 0"
            cmd.Parameters.AddWithValue("@StratId", lUse.ToString)
            cmd.Parameters.AddWithValue("@SNo", txtSNo.Text)
            cmd.Parameters.AddWithValue("@SType", txtSType.Text)
            ' An empty color box is stored as NULL rather than as an empty string.
            cmd.Parameters.AddWithValue("@PColor", IIf(txtPColor.Text = "", DBNull.Value, txtPColor.Text))
            cmd.Parameters.AddWithValue("@UserCde", frmMain.guUserCde.ToString)
        Else
            cmd.CommandText = " spInsertStratigraphyTypes @SNo, @SType, @PColor, null, @UserCde "
            cmd.Parameters.AddWithValue("@SNo", txtSNo.Text)
            cmd.Parameters.AddWithValue("@SType", txtSType.Text)
            cmd.Parameters.AddWithValue("@PColor", IIf(txtPColor.Text = "", DBNull.Value, txtPColor.Text))
            cmd.Parameters.AddWithValue("@UserCde", frmMain.guUserCde.ToString)
        End If
        Try
            cmd.ExecuteNonQuery()
            Me.Close()
            ' An empty or unset ImageLocation has length 0, so the image step is skipped.
            If Len(Me.picPImage.ImageLocation) >= 8 Then

                Dim strm As FileStream
                strm = New FileStream(Me.picPImage.ImageLocation, _
                                      FileMode.Open, _
                                      FileAccess.Read)
                Dim int_ImageSize As Int32 = Convert.ToInt32(strm.Length)
                ' A VB array bound is the upper index, so a 1000-byte file gives a 1001-byte array
                ' whose last byte stays zero.
                Dim byt_ImageBytes(int_ImageSize) As Byte
                strm.Read(byt_ImageBytes, 0, int_ImageSize)

                ' Now close the file.
                strm.Close()

                ' A new type's code is looked up by its description so the image reaches it.
                If gbNew Then lUse = oSW.GetStratigraphyTypeCde(txtSType.Text)
                Dim taAdapter As New GarsavoSoftwareDataSetTableAdapters.spUpdateStratigraphyTypesImageTableAdapter
                ' GetData is what executes the image-update procedure with the Guid and the bytes.
                taAdapter.GetData(lUse, byt_ImageBytes)

            End If

        Catch ex As Exception
            If MessageBox.Show("An error occurred while trying to save the Stratigraphy Type.  Would you like to view the error message?", Me.Text, MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                MessageBox.Show(ex.Message, Me.Text)
            End If
        End Try
        sqlConnection1.Close()
    End Sub

    Private Sub btnColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnColor.Click
        ' On Cancel the current color stays.
        If Me.cdColor.ShowDialog() <> DialogResult.OK Then
            Return
        End If
        ' The color is kept as signed ARGB text, so opaque red becomes "-65536".
        Me.txtPColor.Text = Me.cdColor.Color.ToArgb().ToString()
        Me.txtPColor.BackColor = Me.cdColor.Color

    End Sub

    Private Sub LoadFromDatabase()
        Dim sqlConnection1 As SqlConnection = New SqlConnection(frmMain.gsDataConnectionString)

        sqlConnection1.Open()
        Dim cmd As SqlCommand = New SqlCommand
        cmd.Connection = sqlConnection1

        cmd.CommandText = "spGetStratigraphyTypes @StratId, NULL, NULL"
        ' The Guid is passed as text, like the update in btnSave.
        cmd.Parameters.AddWithValue("@StratId", frmSetupStratigraphyTypes.grdStratTypes.Item(0, frmSetupStratigraphyTypes.grdStratTypes.CurrentRow.Index).Value.ToString)

        Dim sdr As SqlDataReader = cmd.ExecuteReader()
        If sdr.HasRows = True Then
            sdr.Read()
            Me.txtPColor.Text = sdr.Item("profileColor").ToString

            If txtPColor.Text = "0" Then
                txtPColor.Text = 0
            End If
            If sdr.Item("profileColor").ToString <> "" Then
                ' The stored text is parsed back, so "-65536" paints the box red.
                txtPColor.BackColor = Color.FromArgb(CInt(sdr.Item("profileColor").ToString))
            Else
                txtPColor.BackColor = Color.Orange
            End If
            If sdr.Item("profileImage").ToString <> "" Then
                ' The old temp file is deleted first, because OpenOrCreate would keep the trailing
                ' bytes of a longer earlier image.
                Dim sTempFile As String = My.Application.Info.DirectoryPath & "\ProfileImage.jpg"
                If System.IO.File.Exists(sTempFile) = True Then
                    File.Delete(sTempFile)
                End If

                ' UBound is the last index, so for a 1000-byte file stored as 1001 bytes exactly
                ' the 1000 file bytes are written back.
                Dim lboundarray As Long = UBound(sdr.Item("profileImage"))
                Dim oStream As New FileStream(sTempFile, FileMode.OpenOrCreate, FileAccess.Write)
                oStream.Write(sdr.Item("profileImage"), 0, CInt(lboundarray))
                oStream.Close()
                ' This temp path is also what btnSave rereads if the user saves without picking a
                ' new image.
                picPImage.ImageLocation = sTempFile
            End If
        End If
        sdr.Close()
        sqlConnection1.Close()
    End Sub

    Private Sub btnImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImage.Click
        fdFile.Filter = "JPG Files|*.jpg"
        ' Cancel yields an empty string, which leaves the current image unchanged.
        Dim sa As String = If(fdFile.ShowDialog = DialogResult.OK, fdFile.FileName, "")
        If sa.Length > 0 Then
            picPImage.ImageLocation = fdFile.FileName
        End If
    End Sub
End Class
