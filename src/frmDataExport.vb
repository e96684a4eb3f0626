''' <summary>
''' Shows a copy of a grid's visible data and saves it to a comma- or tab-separated text file the
''' user picks.
''' </summary>
Public Class frmDataExport

    Private gsTableName As String = ""
    ''' <summary>
    ''' 0 comma separated (.csv), 1 tab separated (.txt), as listed in frmDataExportOptions.
    ''' </summary>
    Private giFormat As Integer = 0

    ''' <summary>
    ''' Copies the visible columns and the rows of pgGrid at once, so the source grid may be closed
    ''' as soon as this returns.
    ''' </summary>
    Public Sub DataToExport(ByVal pgGrid As DataGridView, ByVal psTableName As String, ByVal piFormat As Integer)
        Dim lColumns As New List(Of Integer)
        Dim loValues() As Object

        gsTableName = psTableName
        giFormat = piFormat
        Me.Text = "Export " & psTableName

        grdExport.DataSource = Nothing
        grdExport.Rows.Clear()
        grdExport.Columns.Clear()
        For Each loColumn As DataGridViewColumn In pgGrid.Columns
            If loColumn.Visible Then
                grdExport.Columns.Add(loColumn.Name, loColumn.HeaderText)
                lColumns.Add(loColumn.Index)
            End If
        Next

        For lRow As Integer = 0 To pgGrid.RowCount - 1
            If lRow <> pgGrid.NewRowIndex Then
                ReDim loValues(lColumns.Count - 1)
                For lColumn As Integer = 0 To lColumns.Count - 1
                    loValues(lColumn) = pgGrid.Item(lColumns(lColumn), lRow).Value
                Next
                grdExport.Rows.Add(loValues)
            End If
        Next
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        Using loDialog As New SaveFileDialog
            If giFormat = 1 Then
                loDialog.Filter = "Tab separated text (*.txt)|*.txt|All files (*.*)|*.*"
                loDialog.FileName = gsTableName & ".txt"
            Else
                loDialog.Filter = "Comma separated text (*.csv)|*.csv|All files (*.*)|*.*"
                loDialog.FileName = gsTableName & ".csv"
            End If
            If loDialog.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then Exit Sub

            If giFormat = 1 Then
                Call ExportTabSeparated(loDialog.FileName)
            Else
                ' The editor's writer skips the grid's last row, which here is the new-row
                ' placeholder grdExport keeps for that reason.
                Call frmDataEditor.ExportDataInGridToTextFile(grdExport, loDialog.FileName)
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Writes the header line, then one line per row, values joined by tabs.
    ''' </summary>
    Private Sub ExportTabSeparated(ByVal psFileName As String)
        Dim lsValues(grdExport.ColumnCount - 1) As String

        Try
            Using loWriter As New System.IO.StreamWriter(psFileName)
                For lColumn As Integer = 0 To grdExport.ColumnCount - 1
                    lsValues(lColumn) = grdExport.Columns(lColumn).HeaderText
                Next
                loWriter.WriteLine(String.Join(vbTab, lsValues))
                For lRow As Integer = 0 To grdExport.RowCount - 1
                    If lRow <> grdExport.NewRowIndex Then
                        For lColumn As Integer = 0 To grdExport.ColumnCount - 1
                            lsValues(lColumn) = Convert.ToString(grdExport.Item(lColumn, lRow).Value)
                        Next
                        loWriter.WriteLine(String.Join(vbTab, lsValues))
                    End If
                Next
            End Using
        Catch ex As Exception
            MessageBox.Show("An error occurred while trying to create '" & psFileName & "'.  The error was: " & ex.Message, Me.Text)
        End Try
    End Sub

End Class
