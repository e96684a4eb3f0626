' Lets the user pick a CSV file, shows it in grdData, then looks up each row's first cell in the
' database. Loading the form opens the file dialog at once, and a chosen file enables the import
' button. Import calls GetCollarCode once per grid row, opening a new connection each time, and
' colours a row red when no collar code comes back.
Imports System.IO
Imports System.Data
Imports System.Data.SqlClient

Public Class frmImportDataFromLabs

    Structure ImportedData
        Dim HoleID As String
        Dim ProjectCode As String
        Dim SampFrom As String
        Dim SampTo As String
        Dim SampleType As String
        Dim Au_FA_ppm As String
        Dim Au_FA_ppm_dsc As String
    End Structure

    Private gsFilename As String
    Private gRecords() As ImportedData

    Private Sub frmImportDataFromLabs_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Running the browse handler here fills the grid before the user first sees the form.
        cmdBrowse_Click(sender, e)
    End Sub

    Private Sub DisplayFile(ByVal fname As String, ByRef myGrid As System.Windows.Forms.DataGridView)
        Dim dt As New DataTable
        Dim iCol As Integer
        Dim sLine() As String

        Try
            Using fs As New StreamReader(gsFilename)
                ' The first line is taken as headers, one grid column per comma-separated name.
                sLine = fs.ReadLine().Split(",")
                For iCol = 0 To UBound(sLine)
                    dt.Columns.Add(sLine(iCol))
                    ' gRecords grows to one element per header, so seven headers give indices 0 to
                    ' 6; no row data is stored in it.
                    ReDim Preserve gRecords(iCol)
                Next iCol

                Do Until fs.EndOfStream
                    sLine = fs.ReadLine().Split(",")
                    ' A line with more fields than headers makes Rows.Add throw; the error is
                    ' shown and the rows added so far are kept.
                    dt.Rows.Add(sLine)
                Loop
            End Using
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error")
        Finally
            ' Running in Finally binds the table even after an error, so a partial file still
            ' displays.
            myGrid.DataSource = dt.DefaultView
        End Try
    End Sub

    Private Sub cmdBrowse_Click(sender As Object, e As EventArgs) Handles cmdBrowse.Click
        With OpenFileDialog
            .Filter = "CSV Files|*.csv"
            .ShowDialog()
            gsFilename = .FileName
        End With

        ' A cancelled dialog leaves FileName empty, which disables import.
        If gsFilename.Length > 0 Then
            DisplayFile(gsFilename, grdData)
            cmdImport.Enabled = True
        Else
            cmdImport.Enabled = False
        End If
    End Sub

    Private Sub cmdCancel_Click(sender As Object, e As EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub cmdImport_Click(sender As Object, e As EventArgs) Handles cmdImport.Click
        Dim iDataRow As Integer
        Dim sCollarCode As String

        For iDataRow = 1 To grdData.RowCount
            sCollarCode = GetCollarCode(grdData.Item(0, iDataRow - 1).Value).ToString
            If sCollarCode = String.Empty Then
                grdData.Rows(iDataRow - 1).DefaultCellStyle.BackColor = Color.Red
            End If
        Next iDataRow

        MsgBox("Import Completed!", MsgBoxStyle.Information, Title:="Import")
    End Sub

    Private Function GetCollarCode(ByVal boreholeID As String) As String
        Dim myConnect As New SqlConnection(frmMain.gsDataConnectionString)
        Dim rsTemp As SqlDataReader
        Dim cmdTemp As SqlCommand

        Try
            myConnect.Open()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error")
            Me.Close()
            Return String.Empty
        End Try

        cmdTemp = myConnect.CreateCommand
        cmdTemp.CommandText = "spGetCollars NULL, @boreholeID, NULL, NULL"
        ' A missing ID is sent as an empty string rather than NULL.
        cmdTemp.Parameters.AddWithValue("@boreholeID", If(boreholeID, String.Empty))
        ' CloseConnection makes disposing the reader also close the connection.
        rsTemp = cmdTemp.ExecuteReader(CommandBehavior.CloseConnection)
        Using rsTemp
            If rsTemp.HasRows Then
                rsTemp.Read()
                ' Only the first column of the first returned row is used.
                Return rsTemp.Item(0).ToString
            Else
                Return String.Empty
            End If
        End Using
    End Function
End Class
