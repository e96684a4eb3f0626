' Lists stratigraphy types in a grid and lets the user add, edit or delete them. The grid is
' filled from the spGetStratigraphyTypes table adapter when the form is shown, and it is refilled
' after each new, edit or delete that goes ahead. New and edit open the edit form's default
' instance modally, setting its gbNew flag first to pick the mode. Delete runs a stored procedure
' on a connection built from the main form's connection string.
Imports System.Data.SqlClient

Public Class frmSetupStratigraphyTypes

    Private Sub LoadExistingRecords()
        Dim da As New LanveDex.GarsavoSoftwareDataSetTableAdapters.spGetStratigraphyTypesTableAdapter
        Dim dt As New GarsavoSoftwareDataSet.spGetStratigraphyTypesDataTable
        da.Fill(dt, Nothing, Nothing, Nothing)
        ' A fresh table is bound on each load, replacing the previous data source rather than
        ' merging into it.
        grdStratTypes.DataSource = dt
        grdStratTypes.Refresh()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frmSetupStratigraphyTypes_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        LoadExistingRecords()
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        frmSetupStratigraphyTypesEdit.gbNew = True
        ' ShowDialog blocks until the edit form closes, so the reload below sees whatever it
        ' saved.
        frmSetupStratigraphyTypesEdit.ShowDialog()
        LoadExistingRecords()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If grdStratTypes.RowCount > 0 Then
            frmSetupStratigraphyTypesEdit.gbNew = False
            frmSetupStratigraphyTypesEdit.ShowDialog()
            LoadExistingRecords()
        Else
            MessageBox.Show("There are no Stratigraphy Types to edit.", Me.Text)
        End If
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If MessageBox.Show("Are you sure you want to delete the selected item?", Me.Text, MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            ' This check comes after the confirmation, so the user is asked even when the grid is
            ' empty.
            If grdStratTypes.CurrentRow Is Nothing Then
                MessageBox.Show("There are no Stratigraphy Types to delete.", Me.Text)
                Return
            End If
            Dim myConnection As New SqlClient.SqlConnection(frmMain.gsDataConnectionString)
            Try
                myConnection.Open()
                Dim myCommand As New SqlClient.SqlCommand
                myCommand.Connection = myConnection
                ' The first three grid columns feed the procedure's parameters in order, so the
                ' grid's column order must match them.
                myCommand.CommandText = "EXEC spUpdateStratigraphyTypes @stratTypeCde, @stratNo, @stratDesc, NULL, @userCde, 1"
                myCommand.Parameters.AddWithValue("@stratTypeCde", grdStratTypes(0, grdStratTypes.CurrentRow.Index).Value.ToString)
                myCommand.Parameters.AddWithValue("@stratNo", grdStratTypes(1, grdStratTypes.CurrentRow.Index).Value.ToString)
                myCommand.Parameters.AddWithValue("@stratDesc", grdStratTypes(2, grdStratTypes.CurrentRow.Index).Value.ToString)
                myCommand.Parameters.AddWithValue("@userCde", frmMain.guUserCde.ToString)
                myCommand.ExecuteNonQuery()
            Catch ex As SqlException
                MessageBox.Show(ex.Message, Me.Text)
            Finally
                myConnection.Close()
            End Try
            ' The grid reloads even when the delete failed.
            LoadExistingRecords()
        End If
    End Sub
End Class
