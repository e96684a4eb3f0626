Imports System.Drawing.Printing
Imports System.ComponentModel

Imports Microsoft.VisualBasic


Partial Public Class frmDataEditor
    Inherits System.Windows.Forms.Form

#Region "Plugin Functions"

    ''' <summary>
    ''' Only the direct child controls of the form are checked, so fields inside panels, group boxes
    ''' or tabs are not seen. A control counts as required only by its background colour, DarkOrange
    ''' or Orange.
    ''' </summary>
    Public Function CheckMandatoryFields_OnForm(ByRef pfFormToCheck As System.Windows.Forms.Form) As Boolean
        'call this function to check and optionally display an error message if all the required fields have not been completed... required fields will be denoted by their background colour
        'which will be DarkOrange if they are a critical reference field, that must be completed else all relationships will not work,
        'and Orange if the field should be completed, compulsory from a SACMA compliance perspective... or one in which may affect a future calculation (RQD is a calculation for example)
        'PARAMETER TYPE    | DESCRIPTION             | COMMENTS
        'ByRef   Form      | pfFormToCheck           |
        'RETURN  Boolean   |                         | True indicates that the minimum mandatory information has been completed
        '                  |                         | False indicates that the minimum mandatory information has not been completed

        Dim iControlCount As Integer
        Dim bDataOK As Boolean

        ' The first empty required field ends the check: bDataOK stays False and the remaining
        ' controls are skipped, so the message shows once.
        bDataOK = True
        For iControlCount = 0 To pfFormToCheck.Controls.Count - 1
            ' TypeName gives the runtime class name, so a class derived from TextBox or ComboBox
            ' under another name is not checked.
            If bDataOK AndAlso (TypeName(pfFormToCheck.Controls.Item(iControlCount)).ToString.ToUpper = "TEXTBOX" Or TypeName(pfFormToCheck.Controls.Item(iControlCount)).ToString.ToUpper = "COMBOBOX") Then
                If (pfFormToCheck.Controls.Item(iControlCount).BackColor = Color.DarkOrange) Or (pfFormToCheck.Controls.Item(iControlCount).BackColor = Color.Orange) Then
                    ' Text made only of spaces is not empty, so it passes as completed.
                    If pfFormToCheck.Controls.Item(iControlCount).Text = "" Then
                        bDataOK = False
                    End If
                End If
            End If
        Next
        If Not bDataOK Then
            MessageBox.Show("You have not completed all the required information, please do so before attempting to save", Me.Text)
        End If
        Return bDataOK
    End Function

    Public Function UserHasSelectedAGridRow(ByRef pgGridToCheck As System.Windows.Forms.DataGridView) As Boolean
        'returns true if the current grid row has a valid entry (ie in the first cell there is a valid Guid id
        'otherwise returns false
        'get here the ids for sub-forms... then lock out of the form first, and second tab until assay, survey and data set code is entered

        UserHasSelectedAGridRow = True
        ' The grids here are handled as if their last row were the blank new row, so a RowCount of
        ' 1 counts as no selection.
        If pgGridToCheck.RowCount > 1 Then
            If Convert.ToString(pgGridToCheck.Item(0, pgGridToCheck.CurrentRow.Index).Value) = "" Then
                UserHasSelectedAGridRow = False
            End If

            If UserHasSelectedAGridRow Then
                ' A key is stored only while it is still Guid.Empty, so the first row picked in a
                ' grid is kept and later picks do not replace it. Column 0 must hold a Guid.
                Select Case pgGridToCheck.Name.ToUpper
                    Case ("grdDataSets".ToUpper)
                        If guDesurveyCde = Nothing Then
                            guDesurveyCde = pgGridToCheck.Item(0, pgGridToCheck.CurrentRow.Index).Value
                        End If
                    Case ("grdAssays".ToUpper)
                        If guAssayCde = Nothing Then
                            guAssayCde = pgGridToCheck.Item(0, pgGridToCheck.CurrentRow.Index).Value
                        End If
                    Case ("grdCollars".ToUpper)
                        If guCollarCde = Nothing Then
                            guCollarCde = pgGridToCheck.Item(0, pgGridToCheck.CurrentRow.Index).Value
                        End If
                    Case ("grdCoreInfo".ToUpper)
                        If guCoreInfoCde = Nothing Then
                            guCoreInfoCde = pgGridToCheck.Item(0, pgGridToCheck.CurrentRow.Index).Value
                        End If
                    Case ("grdGeology".ToUpper)
                        If guGeologyCde = Nothing Then
                            guGeologyCde = pgGridToCheck.Item(0, pgGridToCheck.CurrentRow.Index).Value
                        End If
                    Case ("grdRecovery".ToUpper)
                        If guRecoveryCde = Nothing Then
                            guRecoveryCde = pgGridToCheck.Item(0, pgGridToCheck.CurrentRow.Index).Value
                        End If
                    Case ("grdStrat".ToUpper)
                        If guStratCde = Nothing Then
                            guStratCde = pgGridToCheck.Item(0, pgGridToCheck.CurrentRow.Index).Value
                        End If
                    Case ("grdSurvey".ToUpper)
                        If guSurveyCde = Nothing Then
                            guSurveyCde = pgGridToCheck.Item(0, pgGridToCheck.CurrentRow.Index).Value
                        End If
                End Select
            End If
        Else
            UserHasSelectedAGridRow = False
        End If

    End Function

#End Region


#Region "Merge And Desurvey Data Functions"

    Private Sub PopulateForm_DesurveyGrid()
        'this procedure is exactly the same as the procedure in the frmDataEditorDesurvey form...
        'Called to populate the datagridview with the desurveyed data which is stored in the CSV file
        Dim sgData As System.Data.SqlClient.SqlDataReader
        Dim csf As clsGarsavoSoftware
        Dim abSaved() As Byte
        Dim lDataLength As Long
        Dim sgFileStream As System.IO.FileStream
        Dim sStreamReader As System.IO.StreamReader
        Dim sBuffer As String
        Dim i As Integer

        ' Rows are removed from the end so indexes stay valid, and the loop stops one short of
        ' RowCount so the blank new row, which cannot be removed, is left.
        For i = Me.grdDesurvey.RowCount - 2 To 0 Step -1
            Me.grdDesurvey.Rows.RemoveAt(i)
        Next

        For i = Me.grdDesurvey.ColumnCount - 1 To 0 Step -1
            Me.grdDesurvey.Columns.RemoveAt(i)
        Next

        csf = New clsGarsavoSoftware
        sgData = csf.GetData("spGetDesurveyDataFile '" & Me.guDesurveyCde.ToString & "'", frmMain.gsDataConnectionString)
        If sgData.HasRows Then
            If Not My.Computer.FileSystem.DirectoryExists(My.Application.Info.DirectoryPath & "\Temp") Then
                My.Computer.FileSystem.CreateDirectory(My.Application.Info.DirectoryPath & "\Temp")
            End If
            abSaved = CType(sgData.Item("desurveyData"), Byte())
            ' OpenOrCreate with Write does not truncate, so the old file is deleted first;
            ' otherwise bytes from a longer earlier export would stay at the end.
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\Temp\Desurvey.csv") Then
                My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\Temp\Desurvey.csv")
            End If

            lDataLength = UBound(abSaved)
            sgFileStream = New System.IO.FileStream(My.Application.Info.DirectoryPath & "\Temp\Desurvey.csv", IO.FileMode.OpenOrCreate, IO.FileAccess.Write)
            sgFileStream.Write(abSaved, 0, lDataLength)
            sgFileStream.Close()

            sStreamReader = New System.IO.StreamReader(My.Application.Info.DirectoryPath & "\Temp\Desurvey.csv")
            sBuffer = " "
            ' The first line is the header; the columns must exist before Rows.Add is given a
            ' string array.
            sBuffer = sStreamReader.ReadLine
            DoColumnHeadersFromCSV(Me.grdDesurvey, sBuffer)
            sBuffer = sStreamReader.ReadLine
            ' ReadLine returns Nothing at end of file, and in VB Nothing = "" is True, so the loop
            ' stops at a blank line or at the end of the file.
            Do Until sBuffer = ""
                Dim saLine() As String
                saLine = Split(sBuffer, ",")
                Me.grdDesurvey.Rows.Add(saLine)
                sBuffer = sStreamReader.ReadLine
            Loop
            sStreamReader.Close()
        Else
            ' When no desurveyed data is stored, the grid is left with no rows and no columns
            ' unless the user chooses to merge now.
            If MessageBox.Show("This data set has not been merged and desurveyed.  Would you like to merge and desurvey the data now?", Me.Text, MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                MergeAndDesurveyData()
            End If
        End If
        sgData.Close()
    End Sub

    ''' <summary>
    ''' Setting ColumnCount creates plain text columns, one per comma-separated header. There is no
    ''' quote handling, so "BHID,X,Y" gives three columns.
    ''' </summary>
    Private Sub DoColumnHeadersFromCSV(ByVal pgGrid As System.Windows.Forms.DataGridView, ByRef psCSVColumnHeaders As String)
        Dim i As Integer
        Dim saColumnHeaders() As String
        Dim sColumnHeader As String
        saColumnHeaders = Split(psCSVColumnHeaders, ",")
        pgGrid.ColumnCount = saColumnHeaders.GetLength(0)
        For i = 0 To saColumnHeaders.GetLength(0) - 1
            sColumnHeader = saColumnHeaders(i)
            pgGrid.Columns(i).HeaderText = sColumnHeader
        Next
    End Sub

    ''' <summary>
    ''' Only visible columns are written, in column index order, not display order. The last grid
    ''' row is skipped as the new-row placeholder.
    ''' </summary>
    Friend Sub ExportDataInGridToTextFile(ByRef pgGridToExport As DataGridView, ByRef psFileName As String)
        'exports the data in a datagridview to a text file, for importing into third party software
        Dim sExportText As System.IO.StreamWriter
        Dim sLine As String
        Dim lFieldCount As System.Int32
        Dim lRowCount As System.Int32
        Dim lColumnCount As System.Int32
        Dim sCellValue As String
        Dim ex As System.Exception
        Dim sFormattedString As String
        Dim lCharCount As System.Int32

        Try

            sExportText = New System.IO.StreamWriter(psFileName)
            'construct the header line
            sLine = ""
            lFieldCount = 0
            For lColumnCount = 0 To pgGridToExport.ColumnCount - 1
                If pgGridToExport.Columns(lColumnCount).Visible Then
                    If lFieldCount > 0 Then sLine = sLine & ","
                    sLine = sLine & pgGridToExport.Columns(lColumnCount).HeaderText
                    lFieldCount = lFieldCount + 1
                End If
            Next lColumnCount
            sExportText.WriteLine(sLine)

            'loop thru all the rows

            For lRowCount = 0 To pgGridToExport.RowCount - 2
                sLine = ""
                lFieldCount = 0

                For lColumnCount = 0 To pgGridToExport.ColumnCount - 1
                    If pgGridToExport.Columns(lColumnCount).Visible Then
                        sCellValue = ""
                        If lFieldCount > 0 Then sLine = sLine & ","

                        'get value of the cell
                        Try
                            ' A DBNull, or any value that will not convert to String, is caught
                            ' and written as an empty field.
                            sCellValue = CType(pgGridToExport.Item(lColumnCount, lRowCount).Value, String)
                        Catch ex
                            'must be a type date... or somesuch, so set as nothing
                            sCellValue = ""
                        End Try
                        'For the reef desc, containing a comma within the Reef Desc, screws up loading the data because it assumes
                        'that the comma indicates a new column
                        If Not sCellValue = Nothing And Not sCellValue = "" Then
                            If Not sCellValue.IndexOf(",") > 0 Then
                                'do nothing
                            Else
                                'need to scroll thru the cellvalue and for every comma that is found
                                'then we need to remove it
                                Dim iCommaQty As Integer
                                Dim sFormattedCellValue As String
                                sFormattedCellValue = ""
                                ' Commas are removed rather than quoted, so the file keeps one
                                ' field per column; "Main, Upper" is exported as "Main Upper".
                                For iCommaQty = 0 To sCellValue.Length - 1
                                    If Not sCellValue.Substring(iCommaQty, 1) = "," Then
                                        sFormattedCellValue = sFormattedCellValue & sCellValue.Substring(iCommaQty, 1)
                                    End If
                                Next
                                sCellValue = sFormattedCellValue
                            End If
                        End If
                        sLine = sLine & sCellValue
                        lFieldCount = lFieldCount + 1
                    End If
                Next lColumnCount
                sExportText.WriteLine(sLine)
            Next lRowCount

            sExportText.Close()

        Catch ex
            MessageBox.Show("An error occurred while trying to create '" & psFileName & "'.  The error was: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' The grid is bound twice: first to gdtCollars, then to the filtered copy. DoGridColumns is
    ''' run after each bind because each binding can generate a new set of columns.
    ''' </summary>
    Private Sub MergeAndDesurveyData_LoadCollarData(ByRef psFilter As String)
        'this proc is exactly the same as the one in frmDataEditorDesurvey
        'loads the collar and data into the grid at the top of the screen... with the anonymous functions in it it cannot be made to inherit the formtocheck variable... hence the slight change in code

        frmDataEditorDesurvey.grdCollar.DataSource = Me.gdtCollars
        frmDataEditorDesurvey.grdCollar.Refresh()

        DoGridColumns(frmDataEditorDesurvey.grdCollar, frmDataEditorFilterCollars.grdCollarsAdvanced)

        'set the filter to DLONG.. and datasource of the collars to DLONG 
        Dim tabadptCollars As New GarsavoSoftwareDataSetTableAdapters.spGetCollarsTableAdapter
        Dim dtCollars As New GarsavoSoftwareDataSet.spGetCollarsDataTable
        tabadptCollars.Fill(dtCollars, Nothing, Nothing, Nothing, Nothing)

        Dim dvCollarsFiltered As DataView
        dvCollarsFiltered = New DataView(dtCollars)
        ' RowFilter uses DataView expression syntax, not SQL. The collarCde = '...' OR ... form
        ' built by GetCollarCdes is valid in both.
        dvCollarsFiltered.RowFilter = psFilter

        ' ToTable copies the filtered rows into a new table, so the grid shows a snapshot rather
        ' than dtCollars.
        frmDataEditorDesurvey.grdCollar.DataSource = dvCollarsFiltered.ToTable.DefaultView
        DoGridColumns(frmDataEditorDesurvey.grdCollar, frmDataEditorFilterCollars.grdCollarsAdvanced)

    End Sub

    ''' <summary>
    ''' Pivots assay grades into one grid row per assay. There are four fixed columns, then one
    ''' column per mineral abbreviation in upper case.
    ''' </summary>
    Private Sub MergeAndDesurveyData_LoadAssayData(ByRef psWhere As String, ByRef psWhereAlias As String)
        'this proc is exactly the same as the one in frmDataEditorDesurvey
        Dim sgData As System.Data.SqlClient.SqlDataReader
        Dim csf As clsGarsavoSoftware
        Dim sAssayTable As String
        Dim lColumn As Integer
        Dim lRowCount As Integer
        Dim sCommand As System.Data.SqlClient.SqlCommand
        Dim scGarsavoSoftware As System.Data.SqlClient.SqlConnection

        'delete the existing rows and columns of data from the grid
        For lRowCount = frmDataEditorDesurvey.grdAssay.RowCount - 2 To 0 Step -1
            frmDataEditorDesurvey.grdAssay.Rows.RemoveAt(lRowCount)
        Next

        For lColumn = frmDataEditorDesurvey.grdAssay.ColumnCount - 1 To 0 Step -1
            frmDataEditorDesurvey.grdAssay.Columns.RemoveAt(lColumn)
        Next

        'add the mineral headers to the datagridview columns... must be in the first 4 columns as they are the common fields (bhid, dFrom, dTo, reefDesc)
        csf = New clsGarsavoSoftware
        sgData = csf.GetData("spGetMinerals NULL, NULL", frmMain.gsDataConnectionString)
        With frmDataEditorDesurvey.grdAssay
            .Columns.Add("boreholeID", "Borehole ID")
            .Columns.Add("dFrom", "From")
            .Columns.Add("dTo", "To")
            .Columns.Add("reefDesc", "Reef Type")
            Do
                .Columns.Add(sgData.Item("mineralAbbr").ToString.ToUpper, sgData.Item("mineralAbbr").ToString.ToUpper)
            Loop While sgData.Read
        End With
        sgData.Close()

        ' Takes the character at index 1 of the alias clause. GetCollarCdes starts each term with
        ' a space, so " B.collarCde = '...'" gives "B". This only works with a one-letter alias.
        sAssayTable = psWhereAlias.Substring(1, 1)
        sgData = csf.GetData("SELECT COUNT(*) AS recordCount FROM Assays " & sAssayTable & " LEFT OUTER JOIN AssaysGrades Z ON Z.assayCde = " & sAssayTable & ".assayCde WHERE " & psWhereAlias, frmMain.gsDataConnectionString)
        ' The count is of joined assay/grade rows, so it is at least the number of pivoted rows;
        ' the rows left unfilled are dropped after the pivot.
        frmDataEditorDesurvey.grdAssay.RowCount = CInt(sgData.Item("recordCount") + 1)
        sgData.Close()

        scGarsavoSoftware = New SqlClient.SqlConnection
        scGarsavoSoftware.ConnectionString = frmMain.gsDataConnectionString
        scGarsavoSoftware.Open()

        'now get all the data from the db
        sCommand = New SqlClient.SqlCommand
        sCommand.Connection = scGarsavoSoftware
        ' The pivot below merges only consecutive rows with the same assayCde, so it depends on
        ' this ordering keeping each assay's grades together.
        sCommand.CommandText = " SELECT  A.gradeCde, A.assayCde, B.collarCde, C.boreholeID, B.dFrom, B.dTo, F.reefDesc, A.mineralCde, D.mineralAbbr, D.mineralDesc, A.gradeValue, A.uomCde, E.uomDesc " & _
                                " FROM  Assays B " & _
                                " LEFT OUTER JOIN  AssaysGrades A ON A.assayCde = B.assayCde " & _
                                " LEFT OUTER JOIN Minerals D ON D.mineralCde = A.mineralCde" & _
                                " LEFT OUTER JOIN  UnitsOfMeasure E ON E.uomCde = A.uomCde " & _
                                " LEFT OUTER JOIN  Reefs F ON F.reefCde = B.reefCde " & _
                                " INNER JOIN  Collars C ON C.collarCde = B.collarCde " & _
                                " WHERE  " & psWhereAlias & " " & _
                                " ORDER BY  C.boreholeID, B.dFrom, D.mineralAbbr "
        sgData = sCommand.ExecuteReader
        With sgData
            Dim gCurrentCde As Guid
            Dim iRowPosition As Integer = -1
            ' New Guid is Guid.Empty, so the first row read starts grid row 0.
            gCurrentCde = New Guid
            While .Read
                If gCurrentCde.ToString = .Item("assayCde").ToString Then
                    frmDataEditorDesurvey.grdAssay.Item(GetColumnPosition(frmDataEditorDesurvey.grdAssay, .Item("mineralAbbr")), iRowPosition).Value = .Item("gradeValue")
                Else
                    iRowPosition = iRowPosition + 1
                    frmDataEditorDesurvey.grdAssay.Item(0, iRowPosition).Value = .Item("boreholeID").ToString
                    frmDataEditorDesurvey.grdAssay.Item(1, iRowPosition).Value = .Item("dFrom").ToString
                    frmDataEditorDesurvey.grdAssay.Item(2, iRowPosition).Value = .Item("dTo").ToString
                    frmDataEditorDesurvey.grdAssay.Item(3, iRowPosition).Value = .Item("reefDesc").ToString
                    If Not .Item("mineralAbbr").ToString = "" Then
                        ' On the first grade row of an assay, a missing grade or one that reads
                        ' exactly "0" is written as -1.
                        If Not .Item("gradeValue").ToString = "" And Not .Item("gradeValue").ToString = "0" Then
                            frmDataEditorDesurvey.grdAssay.Item(GetColumnPosition(frmDataEditorDesurvey.grdAssay, .Item("mineralAbbr")), iRowPosition).Value = .Item("gradeValue")
                        Else
                            frmDataEditorDesurvey.grdAssay.Item(GetColumnPosition(frmDataEditorDesurvey.grdAssay, .Item("mineralAbbr")), iRowPosition).Value = "-1"
                        End If
                        ' gCurrentCde changes only when a mineral is present. An assay with no
                        ' grades still takes a grid row, and the next record then always opens a
                        ' new row.
                        gCurrentCde = .Item("assayCde")
                    Else
                        'do nothing as there is no mineralization data
                    End If
                End If
            End While
            ' one row per assay, besides the new-row placeholder
            frmDataEditorDesurvey.grdAssay.RowCount = iRowPosition + 2
        End With
        sgData.Close()
        scGarsavoSoftware.Close()

    End Sub

    ''' <summary>
    ''' Columns are matched by DataPropertyName. For example, with 12 destination columns and 8
    ''' source columns, all 12 are hidden first, then the matches take the source's visibility and
    ''' header. If the destination has no more columns than the source, unmatched columns keep their
    ''' current visibility.
    ''' </summary>
    Private Sub DoGridColumns(ByVal pgDestination As DataGridView, ByRef pgSource As DataGridView)
        'this procedure is used to make the columns in pgDestination invisible if there are more columns in pgSource than pgDestination
        'then sets the columns in pgDestination to visible if it has a column in pgSource
        'finally, for all visible columns in pgDestination that exist in pgSource (ie the dataPropertyNames are equal) then sets the
        'text of the column header in pgDestination column to the text of the header in pgSource... done for checking changes in the advanced
        'filter form (frmDataEditorAdvanced and frmDataEditorDesurveyAdvanced only)

        Dim iOuterLoop As Integer
        Dim iLenOuterLoop As Integer
        Dim iInnerLoop As Integer
        Dim iLenInnerLoop As Integer

        If pgDestination.ColumnCount > pgSource.ColumnCount Then
            'there are more columns in the destination grid, so make all of its columns invisible
            For iOuterLoop = 0 To pgDestination.ColumnCount - 1
                pgDestination.Columns(iOuterLoop).Visible = False
            Next
        End If

        For iInnerLoop = 0 To pgSource.ColumnCount - 1
            'now set the visible flag of the destination grid column with the dataPropertyName that exists in the source grid to the same as that in the source grid..
            'also set the header text to that of the source grid
            For iOuterLoop = 0 To pgDestination.ColumnCount - 1
                If pgDestination.Columns(iOuterLoop).DataPropertyName = pgSource.Columns(iInnerLoop).DataPropertyName Then
                    pgDestination.Columns(iOuterLoop).Visible = pgSource.Columns(iInnerLoop).Visible
                    pgDestination.Columns(iOuterLoop).HeaderText = pgSource.Columns(iInnerLoop).HeaderText
                End If
            Next
        Next

    End Sub

    Private Sub MergeAndDesurveyData_LoadGeologyData(ByRef psFilter As String)
        'this proc is exactly the same as the one in frmDataEditorDesurvey

        Dim tabadptGeology As New GarsavoSoftwareDataSetTableAdapters.spGetGeologyTableAdapter
        Dim dtGeology As New GarsavoSoftwareDataSet.spGetGeologyDataTable
        ' The whole result is fetched and then filtered in memory, so psFilter must name columns
        ' that exist in this table.
        tabadptGeology.Fill(dtGeology, Nothing, Nothing)

        Dim dvGeologyFiltered As DataView
        dvGeologyFiltered = New DataView(dtGeology)
        dvGeologyFiltered.RowFilter = psFilter

        frmDataEditorDesurvey.grdGeology.DataSource = dvGeologyFiltered.ToTable.DefaultView
        DoGridColumns(frmDataEditorDesurvey.grdGeology, Me.grdGeology)
    End Sub

    Private Sub MergeAndDesurveyData_LoadCoreInfoData(ByRef psFilter As String)
        'this proc is exactly the same as the one in frmDataEditorDesurvey

        Dim tabadptCoreInfo As New GarsavoSoftwareDataSetTableAdapters.spGetCoreInfoTableAdapter
        Dim dtCoreInfo As New GarsavoSoftwareDataSet.spGetCoreInfoDataTable
        tabadptCoreInfo.Fill(dtCoreInfo, Nothing, Nothing, Nothing, Nothing)

        Dim dvCoreInfoFiltered As DataView
        dvCoreInfoFiltered = New DataView(dtCoreInfo)
        dvCoreInfoFiltered.RowFilter = psFilter

        frmDataEditorDesurvey.grdCoreInfo.DataSource = dvCoreInfoFiltered.ToTable.DefaultView
        DoGridColumns(frmDataEditorDesurvey.grdCoreInfo, Me.grdCoreInfo)
    End Sub

    Private Sub MergeAndDesurveyData_LoadStratigraphyData(ByRef psFilter As String)
        'this proc is exactly the same as the one in frmDataEditorDesurvey

        Dim tabadptStratigraphy As New GarsavoSoftwareDataSetTableAdapters.spGetStratigraphyTableAdapter
        Dim dtStratigraphy As New GarsavoSoftwareDataSet.spGetStratigraphyDataTable
        tabadptStratigraphy.Fill(dtStratigraphy, Nothing, Nothing, Nothing, Nothing)

        Dim dvStratigraphyFiltered As DataView
        dvStratigraphyFiltered = New DataView(dtStratigraphy)
        dvStratigraphyFiltered.RowFilter = psFilter

        frmDataEditorDesurvey.grdStratigraphy.DataSource = dvStratigraphyFiltered.ToTable.DefaultView
        DoGridColumns(frmDataEditorDesurvey.grdStratigraphy, Me.grdStrat)
    End Sub

    Private Sub MergeAndDesurveyData_LoadRecoveryData(ByRef psFilter As String)
        'this proc is exactly the same as the one in frmDataEditorDesurvey

        Dim tabadptRecovery As New GarsavoSoftwareDataSetTableAdapters.spGetRecoveryTableAdapter
        Dim dtRecovery As New GarsavoSoftwareDataSet.spGetRecoveryDataTable
        tabadptRecovery.Fill(dtRecovery, Nothing, Nothing, Nothing, Nothing)

        Dim dvRecoveryFiltered As DataView
        dvRecoveryFiltered = New DataView(dtRecovery)
        dvRecoveryFiltered.RowFilter = psFilter

        frmDataEditorDesurvey.grdRecovery.DataSource = dvRecoveryFiltered.ToTable.DefaultView
        DoGridColumns(frmDataEditorDesurvey.grdRecovery, Me.grdRecovery)
    End Sub

    Private Sub MergeAndDesurveyData_LoadSurveyData(ByRef psFilter As String, ByVal pgResultGrid As DataGridView)
        'this proc is somewhat different from the one in frmDataEditorDesurvey.. as there is also loading of the survey data sets in this one
        'but nothing to check at the moment
        Dim tabadptSurvey As New GarsavoSoftwareDataSetTableAdapters.spGetSurveyDownholeWithFromTableAdapter
        Dim dtSurvey As New GarsavoSoftwareDataSet.spGetSurveyDownholeWithFromDataTable

        tabadptSurvey.Fill(dtSurvey)

        Dim dvSurveyFiltered As DataView
        dvSurveyFiltered = New DataView(dtSurvey)
        dvSurveyFiltered.RowFilter = psFilter

        frmDataEditorDesurvey.grdSurvey.DataSource = dvSurveyFiltered.ToTable.DefaultView
        DoGridColumns(frmDataEditorDesurvey.grdSurvey, Me.grdSurvey)

    End Sub

    ''' <summary>
    ''' Builds an OR chain over every collar row in the grid, not only the selected one; the last
    ''' row is skipped as the new row. Keys g1 and g2 with alias "B" give " B.collarCde = 'g1'  OR
    ''' B.collarCde = 'g2' ". An empty grid gives empty strings.
    ''' </summary>
    Private Sub GetCollarCdes(ByRef psAlias As String)
        'in here, we get the biggest Whereclause in use IE: getting all the Where's if amulti-core
        'This function sets the global variables for the where clause... based upon the selected collars in the grid

        Dim sgWhereClause As String
        Dim sgWhereAlias As String
        Dim i As Integer

        sgWhereClause = ""
        sgWhereAlias = ""
        For i = 0 To Me.grdCollars.RowCount - 2
            If i > 0 Then
                sgWhereClause = sgWhereClause & " OR "
                sgWhereAlias = sgWhereAlias & " OR "
            End If
            ' Single quotes are doubled so each key stays inside its quoted literal.
            sgWhereClause = sgWhereClause & " collarCde = '" & Me.grdCollars.Item(0, i).Value.ToString.Replace("'", "''") & "' "
            sgWhereAlias = sgWhereAlias & " " & psAlias & ".collarCde = '" & Me.grdCollars.Item(0, i).Value.ToString.Replace("'", "''") & "' "
        Next

        Me.gsWhere = sgWhereClause
        Me.gsWhereAlias = sgWhereAlias

    End Sub

    Private Sub UpdateOverallProgressBar(ByRef psActionOrStatus As String)
        'this procedure updates the progress control which is a percentage complete of the merging and desurvey process
        Me.barDesurveyOverall.Value = Me.barDesurveyOverall.Value + 1
        Me.lblDesurveyProgress.Text = psActionOrStatus & "..."
        ' DoEvents lets the label repaint during long work, but it also lets other queued UI
        ' events run partway through the process.
        Application.DoEvents()
        Me.Refresh()
    End Sub

#End Region
End Class
