' Shows the phases of one project in a grid and lets the user add, edit or delete them. On show,
' the project combo box is filled from spGetProjects and the grid is loaded. Choosing a project
' turns its displayed text into guProjectCde, which PopulateGrid passes to the table adapter. New
' and Edit open the edit form modally and then reload the grid, and Delete runs
' spUpdateProjectsPhases on the current row.
Imports System.Data.SqlClient

Public Class frmSetupProjectsPhases

    ''' <summary>
    ''' Set by the combo box handler and read by PopulateGrid as the project filter.
    ''' </summary>
    Public guProjectCde As System.Guid

    Private Sub PopulateLookups()
        Dim cnn As New SqlConnection(frmMain.gsDataConnectionString)
        cnn.Open()

        Dim cmd As New SqlCommand
        cmd.Connection = cnn
        cmd.CommandText = " spGetProjects "
        Dim reader As SqlDataReader = cmd.ExecuteReader
        cmbProject.Items.Clear()

        Do While (reader.Read())
            ' Only column 1 of each project row is listed, and the project code is later looked up
            ' again from this text.
            cmbProject.Items.Add(reader(1).ToString)
        Loop
        reader.Close()
        cnn.Close()
    End Sub

    Private Sub PopulateGrid()
        Dim ta As New GarsavoSoftwareDataSetTableAdapters.spGetProjectsPhasesTableAdapter
        Dim dt As New GarsavoSoftwareDataSet.spGetProjectsPhasesDataTable
        ' guID is never given a value, so Fill receives an empty nullable for its first filter.
        Dim guID As System.Nullable(Of System.Guid)
        ' With no project chosen, the grid is bound to an empty table and no old rows stay on
        ' screen.
        If cmbProject.SelectedIndex <> -1 Then
            ta.Fill(dt, guID, guProjectCde, Nothing)
        End If
        grdProjectsPhases.DataSource = dt
        grdProjectsPhases.Refresh()
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frmSetupProjectsPhases_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        PopulateLookups()
        PopulateGrid()
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        ' gbNew is set before ShowDialog so the edit form sees it when it opens, and the grid
        ' reloads after the dialog closes.
        frmSetupProjectsPhasesEdit.gbNew = True
        frmSetupProjectsPhasesEdit.ShowDialog()
        PopulateGrid()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        frmSetupProjectsPhasesEdit.gbNew = False
        frmSetupProjectsPhasesEdit.ShowDialog()
        PopulateGrid()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' Checking RowCount first means CurrentRow is only read when there is at least one row.
        If grdProjectsPhases.RowCount > 0 Then
            If MessageBox.Show("Are you sure you want to delete the selected item?", Me.Text, MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                Dim cnn As New SqlConnection(frmMain.gsDataConnectionString)
                cnn.Open()
                Dim cmd As New SqlCommand
                cmd.Connection = cnn
                ' The first three cells of the current row fill @p0 to @p2 as strings, @p3 is the
                ' user code, and a literal 1 is passed as the fifth argument.
                cmd.CommandText = " EXEC spUpdateProjectsPhases @p0, @p1, @p2, @p3, 1 "
                cmd.Parameters.AddWithValue("@p0", grdProjectsPhases(0, grdProjectsPhases.CurrentRow.Index).Value.ToString)
                cmd.Parameters.AddWithValue("@p1", grdProjectsPhases(1, grdProjectsPhases.CurrentRow.Index).Value.ToString)
                cmd.Parameters.AddWithValue("@p2", grdProjectsPhases(2, grdProjectsPhases.CurrentRow.Index).Value.ToString)
                cmd.Parameters.AddWithValue("@p3", frmMain.guUserCde.ToString)
                cmd.ExecuteNonQuery()
                cnn.Close()
                PopulateGrid()
            End If
        Else
            MessageBox.Show("There are no items to deleted.", Me.Text)
        End If
    End Sub

    ''' <summary>
    ''' This one handler serves both DropDownClosed and SelectedIndexChanged, so a single pick can
    ''' reload the grid twice.
    ''' </summary>
    Private Sub cmbProject_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbProject.DropDownClosed, cmbProject.SelectedIndexChanged
        Dim clsGarsavo As New clsGarsavoSoftware
        If cmbProject.SelectedIndex > -1 Then
            guProjectCde = clsGarsavo.GetProjectCde(cmbProject.Text)
        End If
        PopulateGrid()
    End Sub
End Class
