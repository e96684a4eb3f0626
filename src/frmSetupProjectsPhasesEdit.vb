Imports System.Data.SqlClient
''' <summary>
''' This dialog adds a phase to the project chosen in frmSetupProjectsPhases, or edits the
''' phase in the current row of frmSetupProjectsPhases.grdProjectsPhases.
''' </summary>
Public Class frmSetupProjectsPhasesEdit
    ''' <summary>
    ''' True saves through the insert procedure. Set it to False before showing the form to edit
    ''' the grid's current row.
    ''' </summary>
    Public gbNew As Boolean = True

    Private guPhaseCde As Guid
    Private guProjectCde As Guid

    Private Sub frmSetupProjectsPhasesEdit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        guProjectCde = frmSetupProjectsPhases.guProjectCde
        ' With no current row there is nothing to edit, so the save becomes an insert.
        If gbNew = False AndAlso frmSetupProjectsPhases.grdProjectsPhases.CurrentRow Is Nothing Then
            gbNew = True
        End If
        If gbNew = False Then
            Dim lRow As Integer = frmSetupProjectsPhases.grdProjectsPhases.CurrentRow.Index
            ' Columns 0, 1 and 2 are phaseCde, projectCde and phaseDesc in the designer's order.
            guPhaseCde = New Guid(frmSetupProjectsPhases.grdProjectsPhases.Item(0, lRow).Value.ToString)
            guProjectCde = New Guid(frmSetupProjectsPhases.grdProjectsPhases.Item(1, lRow).Value.ToString)
            Me.txtPhase.Text = frmSetupProjectsPhases.grdProjectsPhases.Item(2, lRow).Value.ToString
            Me.Label1.Text = "Edit Project Phase:"
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub frmSetupProjectsPhasesEdit_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' A fresh default instance is created next time, so Load runs again.
        Me.Dispose()
        frmSetupProjectsPhases.Focus()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If txtPhase.Text.Trim = "" Then
            MessageBox.Show("Please enter a Phase Description.", Me.Text)
            txtPhase.Focus()
            Exit Sub
        End If

        Dim sqlConnection1 As SqlConnection = New SqlConnection(frmMain.gsDataConnectionString)
        Dim cmd As SqlCommand = New SqlCommand

        If gbNew Then
            cmd.CommandText = " spInsertProjectsPhases @ProjectCde, @PhaseDesc, @UserCde "
        Else
            cmd.CommandText = " spUpdateProjectsPhases @PhaseCde, @ProjectCde, @PhaseDesc, @UserCde, 0 "
            cmd.Parameters.AddWithValue("@PhaseCde", guPhaseCde)
        End If
        cmd.Parameters.AddWithValue("@ProjectCde", guProjectCde)
        cmd.Parameters.AddWithValue("@PhaseDesc", txtPhase.Text.Trim)
        cmd.Parameters.AddWithValue("@UserCde", frmMain.guUserCde)

        Try
            sqlConnection1.Open()
            cmd.Connection = sqlConnection1
            cmd.ExecuteNonQuery()
            sqlConnection1.Close()
            Me.Close()
        Catch ex As Exception
            sqlConnection1.Close()
            If MessageBox.Show("An error occurred while trying to save the Project Phase.  Would you like to view the error message?", Me.Text, MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                MessageBox.Show(ex.Message, Me.Text)
            End If
        End Try
    End Sub
End Class
