' Lists the value ranges (from, to and colour) of one mineral in a grid and lets the user add,
' edit or delete them. The caller sets guMineralCde before the form is shown, and
' LoadExistingRecords fills the grid through a table adapter filtered by that code. It runs again
' after each change so the grid matches the database. New and Edit open frmSetupMineralsRangesEdit
' as a modal dialog, with gbNew choosing between adding and editing, while Delete calls a stored
' procedure directly.
Imports System.Data.SqlClient

Public Class frmSetupMineralsRanges
    Private gbSaved As Boolean = True

    ''' <summary>
    ''' Range code of the grid row picked for deletion.
    ''' </summary>
    Private guMineralRangeCde As Guid
    ''' <summary>
    ''' Set by the caller before showing the form; every grid load is filtered by it.
    ''' </summary>
    Public guMineralCde As Guid

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Close()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        If MessageBox.Show("Are you sure you want to delete the selected item?", Me.Text, MessageBoxButtons.YesNo) = System.Windows.Forms.DialogResult.Yes Then
            If grdMineralsRanges.CurrentRow IsNot Nothing Then
                guMineralRangeCde = grdMineralsRanges(0, grdMineralsRanges.CurrentRow.Index).Value
            End If
            Using conGarsavo As New SqlConnection(frmMain.gsDataConnectionString)
                conGarsavo.Open()
                Dim cmd As New SqlCommand
                cmd.Connection = conGarsavo
                ' The stored procedure is called by name, with the range code passed as a string
                ' parameter.
                cmd.CommandText = " spDeleteMineralsRanges @MineralRangeCde"
                cmd.Parameters.AddWithValue("@MineralRangeCde", guMineralRangeCde.ToString())
                cmd.ExecuteNonQuery()
                conGarsavo.Close()
            End Using
            LoadExistingRecords()
        End If
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click

        If grdMineralsRanges.RowCount > 0 Then
            With frmSetupMineralsRangesEdit
                .gbNew = False
                ' The grid's column order is relied on: column 0 holds the range code, 2 the from
                ' value, 3 the to value and 4 the colour.
                .guMineralRangeCde = grdMineralsRanges(0, grdMineralsRanges.CurrentRow.Index).Value
                .txtvFrom.Text = grdMineralsRanges(2, grdMineralsRanges.CurrentRow.Index).Value.ToString()
                .txtvTo.Text = grdMineralsRanges(3, grdMineralsRanges.CurrentRow.Index).Value.ToString()
                .txtColor.Text = grdMineralsRanges(4, grdMineralsRanges.CurrentRow.Index).Value.ToString()

                ' ShowDialog blocks, so the reload below runs only after the edit form closes.
                .ShowDialog()
            End With

            LoadExistingRecords()
        Else
            MessageBox.Show("There are no Mineral Ranges to edit.", Me.Text)
        End If
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click

        With frmSetupMineralsRangesEdit
            ' No fields are preset for a new range, only the mode flag.
            .gbNew = True
            .ShowDialog()
        End With

        LoadExistingRecords()
    End Sub

    Private Sub LoadExistingRecords()

        Dim taMineralsRangesTableAdapter As New GarsavoSoftwareDataSetTableAdapters.spGetMineralsRangesTableAdapter
        Dim tbMineralsRanges As New GarsavoSoftwareDataSet.spGetMineralsRangesDataTable

        ' Only the second filter argument is supplied, so the grid shows just the ranges of
        ' guMineralCde.
        taMineralsRangesTableAdapter.Fill(tbMineralsRanges, Nothing, guMineralCde, Nothing, Nothing)

        ' Each reload binds a freshly filled table in place of the old one.
        grdMineralsRanges.DataSource = tbMineralsRanges
        grdMineralsRanges.Refresh()

    End Sub

    Private Sub frmSetupMineralsRanges_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Me.Dispose()
        frmMain.Focus()
    End Sub

    Private Sub frmSetupMineralsRanges_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        ' The grid is first filled here, when guMineralCde is already set.
        LoadExistingRecords()
    End Sub

End Class
