''' <summary>
''' Merges the interval grids of the desurvey process one stage at a time: rows are matched by
''' borehole and by the interval holding each row's midpoint depth, and collars by borehole.
''' </summary>
Public Class clsFileMerge

    ''' <summary>
    ''' One result row per row of pgFirst: its columns, then pgSecond's columns other than
    ''' "Borehole ID", "From" and "To", taken from the first pgSecond row of the same borehole with
    ''' From &lt;= (From + To) / 2 &lt; To, and left empty when there is none.
    ''' </summary>
    Public Sub MergeFiles(ByVal pgFirst As DataGridView, ByVal pgSecond As DataGridView, ByVal pgResult As DataGridView, ByVal pbProgress As ProgressBar)
        Dim lBHColumn As Integer = GetColumnPosition(pgFirst, "Borehole ID")
        Dim lFromColumn As Integer = GetColumnPosition(pgFirst, "From")
        Dim lToColumn As Integer = GetColumnPosition(pgFirst, "To")
        Dim lSecondFrom As Integer = GetColumnPosition(pgSecond, "From")
        Dim lSecondTo As Integer = GetColumnPosition(pgSecond, "To")
        Dim lFrom, lTo, lSecondFromDepth, lSecondToDepth As Double
        Dim lMatch As Integer

        Call ClearGrid(pgResult)
        Dim lFirstColumns As List(Of Integer) = AddColumns(pgFirst, pgResult, New String() {})
        Dim lSecondColumns As List(Of Integer) = AddColumns(pgSecond, pgResult, New String() {"Borehole ID", "From", "To"})
        Dim lSecondRows As Dictionary(Of String, List(Of Integer)) = GetRowsByBorehole(pgSecond)

        Call StartProgress(pbProgress, DataRowCount(pgFirst))
        For lRow As Integer = 0 To DataRowCount(pgFirst) - 1
            lMatch = -1
            Dim lsBorehole As String = Convert.ToString(CellValue(pgFirst, lBHColumn, lRow))
            If lSecondRows.ContainsKey(lsBorehole) AndAlso GetDepth(pgFirst, lFromColumn, lRow, lFrom) AndAlso GetDepth(pgFirst, lToColumn, lRow, lTo) Then
                For Each lSecondRow As Integer In lSecondRows(lsBorehole)
                    If GetDepth(pgSecond, lSecondFrom, lSecondRow, lSecondFromDepth) AndAlso GetDepth(pgSecond, lSecondTo, lSecondRow, lSecondToDepth) _
                       AndAlso lSecondFromDepth <= (lFrom + lTo) / 2 AndAlso (lFrom + lTo) / 2 < lSecondToDepth Then
                        lMatch = lSecondRow
                        Exit For
                    End If
                Next
            End If
            Call AddResultRow(pgResult, pgFirst, lRow, lFirstColumns, pgSecond, lMatch, lSecondColumns)
            Call StepProgress(pbProgress, lRow)
        Next
    End Sub

    ''' <summary>
    ''' Used when a table is left out: pgResult becomes a copy of pgSource's columns and rows, so
    ''' the next stage finds its input in pgResult as usual.
    ''' </summary>
    Public Sub CopyGrid(ByVal pgSource As DataGridView, ByVal pgResult As DataGridView, ByVal pbProgress As ProgressBar)
        Call ClearGrid(pgResult)
        Dim lColumns As List(Of Integer) = AddColumns(pgSource, pgResult, New String() {})

        Call StartProgress(pbProgress, DataRowCount(pgSource))
        For lRow As Integer = 0 To DataRowCount(pgSource) - 1
            Call AddResultRow(pgResult, pgSource, lRow, lColumns, Nothing, -1, Nothing)
            Call StepProgress(pbProgress, lRow)
        Next
    End Sub

    ''' <summary>
    ''' One result row per row of pgData, followed by the columns ("X Collar", "Y Collar",
    ''' "Z Collar" and the rest) of the collar with the same "Borehole ID". Collar columns whose
    ''' header pgData already has are not added again.
    ''' </summary>
    Public Sub MergeFilesAddCollars(ByVal pgCollars As DataGridView, ByVal pgData As DataGridView, ByVal pgResult As DataGridView, ByVal pbProgress As ProgressBar)
        Dim lBHColumn As Integer = GetColumnPosition(pgData, "Borehole ID")
        Dim lsDataHeaders As New List(Of String)
        Dim lMatch As Integer

        Call ClearGrid(pgResult)
        Dim lDataColumns As List(Of Integer) = AddColumns(pgData, pgResult, New String() {})
        For Each loColumn As DataGridViewColumn In pgData.Columns
            lsDataHeaders.Add(loColumn.HeaderText)
        Next
        Dim lCollarColumns As List(Of Integer) = AddColumns(pgCollars, pgResult, lsDataHeaders.ToArray)
        Dim lCollarRows As Dictionary(Of String, List(Of Integer)) = GetRowsByBorehole(pgCollars)

        Call StartProgress(pbProgress, DataRowCount(pgData))
        For lRow As Integer = 0 To DataRowCount(pgData) - 1
            Dim lsBorehole As String = Convert.ToString(CellValue(pgData, lBHColumn, lRow))
            lMatch = -1
            If lCollarRows.ContainsKey(lsBorehole) Then lMatch = lCollarRows(lsBorehole)(0)
            Call AddResultRow(pgResult, pgData, lRow, lDataColumns, pgCollars, lMatch, lCollarColumns)
            Call StepProgress(pbProgress, lRow)
        Next
    End Sub

    ''' <summary>
    ''' Adds one result row: the listed cells of plFirstRow in pgFirst, then those of plSecondRow in
    ''' pgSecond, which stay empty when plSecondRow is -1.
    ''' </summary>
    Private Sub AddResultRow(ByVal pgResult As DataGridView, ByVal pgFirst As DataGridView, ByVal plFirstRow As Integer, ByVal plFirstColumns As List(Of Integer), ByVal pgSecond As DataGridView, ByVal plSecondRow As Integer, ByVal plSecondColumns As List(Of Integer))
        Dim loValues(pgResult.ColumnCount - 1) As Object
        Dim lIndex As Integer = 0

        For Each lColumn As Integer In plFirstColumns
            loValues(lIndex) = CellValue(pgFirst, lColumn, plFirstRow)
            lIndex += 1
        Next
        If plSecondRow >= 0 Then
            For Each lColumn As Integer In plSecondColumns
                loValues(lIndex) = CellValue(pgSecond, lColumn, plSecondRow)
                lIndex += 1
            Next
        End If
        pgResult.Rows.Add(loValues)
    End Sub

    ''' <summary>
    ''' Adds to pgResult a column (same name, header and visibility) for each column of pgSource
    ''' whose header is not in psSkipHeaders, ignoring case. Returns the source indexes added.
    ''' </summary>
    Private Function AddColumns(ByVal pgSource As DataGridView, ByVal pgResult As DataGridView, ByVal psSkipHeaders() As String) As List(Of Integer)
        Dim lColumns As New List(Of Integer)

        For Each loColumn As DataGridViewColumn In pgSource.Columns
            If Not Array.Exists(psSkipHeaders, Function(lsHeader) String.Compare(lsHeader, loColumn.HeaderText, True) = 0) Then
                pgResult.Columns.Add(loColumn.Name, loColumn.HeaderText)
                pgResult.Columns(pgResult.ColumnCount - 1).Visible = loColumn.Visible
                lColumns.Add(loColumn.Index)
            End If
        Next
        Return lColumns
    End Function

    ''' <summary>
    ''' Row indexes of pgGrid grouped by their "Borehole ID" text, in grid order.
    ''' </summary>
    Private Function GetRowsByBorehole(ByVal pgGrid As DataGridView) As Dictionary(Of String, List(Of Integer))
        Dim lRows As New Dictionary(Of String, List(Of Integer))
        Dim lBHColumn As Integer = GetColumnPosition(pgGrid, "Borehole ID")

        For lRow As Integer = 0 To DataRowCount(pgGrid) - 1
            Dim lsBorehole As String = Convert.ToString(CellValue(pgGrid, lBHColumn, lRow))
            If Not lRows.ContainsKey(lsBorehole) Then lRows.Add(lsBorehole, New List(Of Integer))
            lRows(lsBorehole).Add(lRow)
        Next
        Return lRows
    End Function

    ''' <summary>
    ''' Index of the first column whose header is psHeader, ignoring case, or -1.
    ''' </summary>
    Private Function GetColumnPosition(ByVal pgGrid As DataGridView, ByVal psHeader As String) As Integer
        For Each loColumn As DataGridViewColumn In pgGrid.Columns
            If String.Compare(loColumn.HeaderText, psHeader, True) = 0 Then Return loColumn.Index
        Next
        Return -1
    End Function

    ''' <summary>
    ''' The cell's value; DBNull, and any cell of a missing column (-1), read as Nothing.
    ''' </summary>
    Private Function CellValue(ByVal pgGrid As DataGridView, ByVal plColumn As Integer, ByVal plRow As Integer) As Object
        If plColumn < 0 Then Return Nothing
        Dim loValue As Object = pgGrid.Item(plColumn, plRow).Value
        If IsDBNull(loValue) Then Return Nothing
        Return loValue
    End Function

    ''' <summary>
    ''' Reads a depth into prDepth; False when the cell is empty or not a number.
    ''' </summary>
    Private Function GetDepth(ByVal pgGrid As DataGridView, ByVal plColumn As Integer, ByVal plRow As Integer, ByRef prDepth As Double) As Boolean
        Dim loValue As Object = CellValue(pgGrid, plColumn, plRow)
        If loValue Is Nothing OrElse Not IsNumeric(loValue) Then Return False
        prDepth = CDbl(loValue)
        Return True
    End Function

    ''' <summary>
    ''' Rows holding data, leaving out the new-row placeholder at the end.
    ''' </summary>
    Private Function DataRowCount(ByVal pgGrid As DataGridView) As Integer
        If pgGrid.NewRowIndex >= 0 Then Return pgGrid.RowCount - 1
        Return pgGrid.RowCount
    End Function

    Friend Sub ClearGrid(ByVal pgResult As DataGridView)
        pgResult.DataSource = Nothing
        pgResult.Rows.Clear()
        pgResult.Columns.Clear()
    End Sub

    Private Sub StartProgress(ByVal pbProgress As ProgressBar, ByVal plRows As Integer)
        pbProgress.Value = 0
        pbProgress.Maximum = Math.Max(plRows, 1)
    End Sub

    Private Sub StepProgress(ByVal pbProgress As ProgressBar, ByVal plRow As Integer)
        If pbProgress.Value < pbProgress.Maximum Then pbProgress.Value += 1
        ' Repaints now and then without slowing large merges down.
        If plRow Mod 100 = 0 Then Application.DoEvents()
    End Sub

End Class
