' Edits ten user-defined field captions that are stored in one database row alongside other
' settings. LoadFromDatabase reads that row through spGetSettings. It keeps the first eleven
' columns in Settings and shows the next ten in the text boxes. Save writes all twenty-one values
' back through spUpdateSettings, so the eleven values the form does not show are preserved. Any
' text edit sets gbChanged and switches the buttons to Save/Cancel, and closing is refused until a
' save or cancel reloads the row and clears the flag.
Imports System.Data.SqlClient
Public Class frmSetupUserDefinedFields
    Dim gbChanged As Boolean = False
    ''' <summary>
    ''' Holds eleven values (indices 0 to 10) that this form never displays; they exist only so Save
    ''' can pass them back unchanged.
    ''' </summary>
    Dim Settings(10) As String

    Private Sub LoadFromDatabase()
        Dim cn As New SqlConnection(frmMain.gsDataConnectionString)
        Dim cmd As SqlCommand
        Dim dr As SqlDataReader

        cn.Open()
        cmd = New SqlCommand
        cmd.Connection = cn

        cmd.CommandText = " spGetSettings"

        dr = cmd.ExecuteReader

        ' Only the first row is read; if there are no rows, the text boxes and Settings keep
        ' whatever they already held.
        If dr.HasRows Then
            dr.Read()
            Settings(0) = dr(0).ToString()
            Settings(1) = dr(1).ToString()
            Settings(2) = dr(2).ToString()
            Settings(3) = dr(3).ToString()
            Settings(4) = dr(4).ToString()
            Settings(5) = dr(5).ToString()
            Settings(6) = dr(6).ToString()
            Settings(7) = dr(7).ToString()
            Settings(8) = dr(8).ToString()
            Settings(9) = dr(9).ToString()
            Settings(10) = dr(10).ToString()

            ' Assigning these text boxes raises txtFields_TextChanged, which sets gbChanged, so
            ' the reset below must come after them.
            txtField1.Text = dr(11).ToString
            txtField2.Text = dr(12).ToString
            txtField3.Text = dr(13).ToString
            txtField4.Text = dr(14).ToString
            txtField5.Text = dr(15).ToString
            txtField6.Text = dr(16).ToString
            txtField7.Text = dr(17).ToString
            txtField8.Text = dr(18).ToString
            txtField9.Text = dr(19).ToString
            txtField10.Text = dr(20).ToString

        End If
        dr.Close()
        cn.Close()

        btnClose.Enabled = True
        btnCancel.Enabled = False
        btnSave.Enabled = False
        gbChanged = False
        txtField1.Focus()

    End Sub
    Private Sub Save()
        Dim cn As New SqlConnection(frmMain.gsDataConnectionString)
        Dim cmd As SqlCommand
        Dim Software As clsGarsavoSoftware
        cn.Open()

        cmd = New SqlCommand
        cmd.Connection = cn
        Software = New clsGarsavoSoftware()

        ' The eleven settings are spliced in as numbers through Val, so a stored "12abc" is
        ' written back as 12 and a non-numeric value as 0. The ten captions travel as parameters
        ' in the procedure's argument positions 12 to 21.
        cmd.CommandText = " spUpdateSettings " & Val(Settings(0)) & "," & Val(Settings(1)) & "," & Val(Settings(2)) & "," & Val(Settings(3)) & "," & Val(Settings(4)) & "," & Val(Settings(5)) & "," & Val(Settings(6)) & "," & Val(Settings(7)) & "," & Val(Settings(8)) & "," & Val(Settings(9)) & "," & Val(Settings(10)) & ",@Field1,@Field2,@Field3,@Field4,@Field5,@Field6,@Field7,@Field8,@Field9,@Field10"
        cmd.Parameters.AddWithValue("@Field1", txtField1.Text)
        cmd.Parameters.AddWithValue("@Field2", txtField2.Text)
        cmd.Parameters.AddWithValue("@Field3", txtField3.Text)
        cmd.Parameters.AddWithValue("@Field4", txtField4.Text)
        cmd.Parameters.AddWithValue("@Field5", txtField5.Text)
        cmd.Parameters.AddWithValue("@Field6", txtField6.Text)
        cmd.Parameters.AddWithValue("@Field7", txtField7.Text)
        cmd.Parameters.AddWithValue("@Field8", txtField8.Text)
        cmd.Parameters.AddWithValue("@Field9", txtField9.Text)
        cmd.Parameters.AddWithValue("@Field10", txtField10.Text)

        cmd.ExecuteNonQuery()
        cn.Close()

    End Sub
    Private Sub frmSetupUserDefinedFields_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Save()
        ' Reloading after the save clears gbChanged and resets the buttons, which is what lets the
        ' form close afterwards.
        LoadFromDatabase()
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadFromDatabase()
    End Sub
    Private Sub frmSetupUserDefinedFields_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Blocks every close, including the window's own close box, while unsaved edits remain.
        If gbChanged = True Then
            MsgBox("Please save the changes first!", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Save")
            e.Cancel = True
        End If
    End Sub
    Private Sub frmSetupUserDefinedFields_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadFromDatabase()
    End Sub
    Private Sub txtFields_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtField1.TextChanged, txtField7.TextChanged, txtField6.TextChanged, txtField5.TextChanged, txtField4.TextChanged, txtField3.TextChanged, txtField2.TextChanged, txtField10.TextChanged, txtField9.TextChanged, txtField8.TextChanged
        ' Shared by all ten boxes; it also fires during LoadFromDatabase, which resets the flag
        ' afterwards.
        gbChanged = True
        btnSave.Enabled = True
        btnCancel.Enabled = True
        btnClose.Enabled = False
    End Sub
    Private Sub btnCancel_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Discards edits by rereading the stored row, which also clears gbChanged.
        LoadFromDatabase()
    End Sub
End Class
