Imports System.Data.SqlClient

''' <summary>
''' Lists the working places so the user can pick one; the picked place's description is handed
''' back in frmMain.gsSearchReturnWorkingPlace ("" when nothing is picked).
''' </summary>
Public Class frmSearchWorkingPlaces

    Private Sub frmSearchWorkingPlaces_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' The default instance is shown again for every search, so the list is refreshed and the
        ' previous answer cleared each time it appears.
        If Me.Visible Then
            frmMain.gsSearchReturnWorkingPlace = ""
            Call PopulateForm_WorkingPlaces()
        End If
    End Sub

    Private Sub PopulateForm_WorkingPlaces()
        Dim ldtWorkingPlaces As New DataTable

        Using loConnection As New SqlConnection(frmMain.gsDataConnectionString)
            loConnection.Open()
            Using loCommand As New SqlCommand(" spGetWorkingPlaces NULL, NULL, NULL, NULL ", loConnection)
                Using loReader As SqlDataReader = loCommand.ExecuteReader()
                    ldtWorkingPlaces.Load(loReader)
                End Using
            End Using
        End Using

        grdWorkingPlaces.DataSource = ldtWorkingPlaces
        ' Key columns mean nothing to the user.
        For Each loColumn As DataColumn In ldtWorkingPlaces.Columns
            If loColumn.DataType Is GetType(Guid) Then grdWorkingPlaces.Columns(loColumn.ColumnName).Visible = False
        Next
    End Sub

    Private Sub PickWorkingPlace()
        If grdWorkingPlaces.CurrentRow Is Nothing Then
            MessageBox.Show("Please select a working place.", Me.Text)
            Exit Sub
        End If
        ' The description is the text cmbCollarWP lists, so the caller can find it there.
        frmMain.gsSearchReturnWorkingPlace = CType(grdWorkingPlaces.CurrentRow.DataBoundItem, DataRowView)("workingPlaceDesc").ToString
        Me.Close()
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Call PickWorkingPlace()
    End Sub

    Private Sub grdWorkingPlaces_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdWorkingPlaces.CellDoubleClick
        If e.RowIndex >= 0 Then Call PickWorkingPlace()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        frmMain.gsSearchReturnWorkingPlace = ""
        Me.Close()
    End Sub

End Class
