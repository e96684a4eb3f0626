Imports System.Data.SqlClient
''' <summary>
''' This dialog adds or edits one colour range of the mineral listed in frmSetupMineralsRanges.
''' For an edit the caller fills the text boxes and guMineralRangeCde before showing it.
''' </summary>
Public Class frmSetupMineralsRangesEdit
    ''' <summary>
    ''' True saves through the insert procedure; False updates the range guMineralRangeCde.
    ''' </summary>
    Public gbNew As Boolean = True
    ''' <summary>
    ''' Read only when gbNew is False, where it picks the range the update procedure changes; an
    ''' insert never sends it.
    ''' </summary>
    Public guMineralRangeCde As Guid

    ''' <summary>
    ''' Only the caption changes for an edit; the boxes keep whatever the caller put in them.
    ''' </summary>
    Private Sub frmSetupMineralsRangesEdit_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        If gbNew = False Then
            Me.Label1.Text = "Edit Mineral Range:"
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub frmSetupMineralsRangesEdit_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' A fresh default instance is created next time, so New starts with empty boxes.
        Me.Dispose()
        ' Focus goes back to the ranges list whether the dialog closed after a save or a cancel.
        frmSetupMineralsRanges.Focus()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim ldFrom As Double
        Dim ldTo As Double

        ' Each bound must parse as a number in the current culture; a blank or non-numeric box
        ' stops the save and returns the cursor to that box.
        If Not Double.TryParse(txtvFrom.Text.Trim, ldFrom) Then
            MessageBox.Show("Please enter a number for Range From.", Me.Text)
            txtvFrom.Focus()
            Exit Sub
        End If
        If Not Double.TryParse(txtvTo.Text.Trim, ldTo) Then
            MessageBox.Show("Please enter a number for Range To.", Me.Text)
            txtvTo.Focus()
            Exit Sub
        End If

        Dim sqlConnection1 As SqlConnection = New SqlConnection(frmMain.gsDataConnectionString)
        Dim cmd As SqlCommand = New SqlCommand
        ' A blank colour box is stored as a database NULL rather than an empty string.
        Dim loColor As Object = If(txtColor.Text.Trim = "", CObj(DBNull.Value), CObj(txtColor.Text.Trim))

        ' Only the update call carries @MineralRangeCde; the mineral, bounds, colour and user
        ' parameters are added for both calls after this branch.
        If gbNew Then
            cmd.CommandText = " spInsertMineralsRanges @MineralCde, @vFrom, @vTo, @Color, @UserCde "
        Else
            cmd.CommandText = " spUpdateMineralsRanges @MineralRangeCde, @MineralCde, @vFrom, @vTo, @Color, @UserCde, 0 "
            cmd.Parameters.AddWithValue("@MineralRangeCde", guMineralRangeCde)
        End If
        ' The mineral code is read from frmSetupMineralsRanges at save time, so that form must
        ' still hold the mineral whose ranges are listed.
        cmd.Parameters.AddWithValue("@MineralCde", frmSetupMineralsRanges.guMineralCde)
        cmd.Parameters.AddWithValue("@vFrom", ldFrom)
        cmd.Parameters.AddWithValue("@vTo", ldTo)
        cmd.Parameters.AddWithValue("@Color", loColor)
        cmd.Parameters.AddWithValue("@UserCde", frmMain.guUserCde)

        Try
            sqlConnection1.Open()
            cmd.Connection = sqlConnection1
            cmd.ExecuteNonQuery()
            sqlConnection1.Close()
            ' The dialog closes only after a successful save; on failure it stays open with the
            ' entered values so the user can try again.
            Me.Close()
        Catch ex As Exception
            sqlConnection1.Close()
            If MessageBox.Show("An error occurred while trying to save the Mineral Range.  Would you like to view the error message?", Me.Text, MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                MessageBox.Show(ex.Message, Me.Text)
            End If
        End Try
    End Sub
End Class
