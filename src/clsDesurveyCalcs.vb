''' <summary>
''' Computes start, centre and end X/Y/Z coordinates for each depth interval in a DataGridView by
''' stepping down each borehole from its collar coordinates using bearing, dip and interval length.
''' PrepareGrid first adds the nine output columns, and DesurveyData then finds every input and
''' output column by header text through GetColumnPosition. For each row, GetQuadrant and
''' CalculateAngle turn the bearing into an angle from the east-west axis plus the signs for the X
''' and Y offsets. Rows must be grouped by borehole and ordered by depth, because each interval
''' starts where the previous row of the same hole ended.
''' </summary>
Public Class clsDesurveyCalcs

#Region " Declarations "

#End Region

#Region " Methods "

    ''' <summary>
    ''' Compares header text, not column name, ignoring case, and scans every column without
    ''' stopping, so when several headers match the last one wins; returns -1 when none match.
    ''' </summary>
    Private Function GetColumnPosition(ByRef pgGrid As DataGridView, ByRef psColumnName As String) As Integer
        Dim iReturnValue As Integer = -1
        For iCount As Integer = 0 To pgGrid.ColumnCount - 1
            If pgGrid.Columns.Item(iCount).HeaderText.ToUpper = psColumnName.ToUpper Then
                iReturnValue = iCount
            End If
        Next
        Return iReturnValue
    End Function


    ''' <summary>
    ''' Always returns 0, so DesurveyData's Z step in practice splits on whether the dip is
    ''' negative.
    ''' </summary>
    Private Function GetDatumZ() As Double
        Return 0
    End Function

    Private Sub PrepareGrid(ByVal pgTableToDesurvey As DataGridView)
        ' Check the data in the spreadsheet has the correct columns otherwise add them
        Dim sColumnName As String = "xstart"
        If GetColumnPosition(pgTableToDesurvey, sColumnName) = -1 Then pgTableToDesurvey.Columns.Add("xStart", "X Start")
        sColumnName = "xcentre"
        If GetColumnPosition(pgTableToDesurvey, sColumnName) = -1 Then pgTableToDesurvey.Columns.Add("xCentre", "X Centre")
        sColumnName = "xend"
        If GetColumnPosition(pgTableToDesurvey, sColumnName) = -1 Then pgTableToDesurvey.Columns.Add("xEnd", "X End")
        sColumnName = "ystart"
        If GetColumnPosition(pgTableToDesurvey, sColumnName) = -1 Then pgTableToDesurvey.Columns.Add("yStart", "Y Start")
        sColumnName = "ycentre"
        If GetColumnPosition(pgTableToDesurvey, sColumnName) = -1 Then pgTableToDesurvey.Columns.Add("yCentre", "Y Centre")
        sColumnName = "yend"
        If GetColumnPosition(pgTableToDesurvey, sColumnName) = -1 Then pgTableToDesurvey.Columns.Add("yEnd", "Y End")
        sColumnName = "zstart"
        If GetColumnPosition(pgTableToDesurvey, sColumnName) = -1 Then pgTableToDesurvey.Columns.Add("zStart", "Z Start")
        sColumnName = "zcentre"
        If GetColumnPosition(pgTableToDesurvey, sColumnName) = -1 Then pgTableToDesurvey.Columns.Add("zCentre", "Z Centre")
        sColumnName = "zend"
        If GetColumnPosition(pgTableToDesurvey, sColumnName) = -1 Then pgTableToDesurvey.Columns.Add("zEnd", "Z End")
    End Sub

    ''' <summary>
    ''' Bearings from 0 to 90 inclusive give 1, above 90 to 180 give 2, above 180 to 270 give 3, and
    ''' anything else gives 4, including negatives and values above 360.
    ''' </summary>
    Public Function GetQuadrant(ByRef prAngle As Double) As Integer
        ' Get quadrant angle falls into, anti clock wise from NE quadrant
        If prAngle >= 0 And prAngle <= 90 Then
            GetQuadrant = 1
        ElseIf prAngle > 90 And prAngle <= 180 Then
            GetQuadrant = 2
        ElseIf prAngle > 180 And prAngle <= 270 Then
            GetQuadrant = 3
        Else
            GetQuadrant = 4
        End If
    End Function

    ''' <summary>
    ''' Returns the bearing's angle from the east-west axis, from 0 to 90 for bearings 0 to 360; for
    ''' example 135 gives 45 and 300 gives 30. Every quadrant GetQuadrant can return has a case.
    ''' </summary>
    Public Function CalculateAngle(ByRef prBearing As Double) As Double
        Dim iQuadrant As Integer = GetQuadrant(prBearing)
        Select Case iQuadrant
            Case 1
                Return 90 - prBearing
            Case 2
                Return prBearing - 90
            Case 3
                Return 270 - prBearing
            Case 4
                Return prBearing - 270
        End Select
    End Function

    Public Sub DesurveyData(ByVal pgTableToDesurvey As DataGridView, ByVal pbProgress As ProgressBar)

        ' Output columns are added before the lookups below so that their header positions can be
        ' found.
        PrepareGrid(pgTableToDesurvey)

        Dim iBHColumn As Integer = GetColumnPosition(pgTableToDesurvey, "Borehole ID")
        Dim iBearingColumn As Integer = GetColumnPosition(pgTableToDesurvey, "Bearing")
        Dim iDipColumn As Integer = GetColumnPosition(pgTableToDesurvey, "Dip")
        Dim iFromDepthColumn As Integer = GetColumnPosition(pgTableToDesurvey, "From")
        Dim iToDepthColumn As Integer = GetColumnPosition(pgTableToDesurvey, "To")
        Dim iXCollarColumn As Integer = GetColumnPosition(pgTableToDesurvey, "X Collar")
        Dim iYCollarColumn As Integer = GetColumnPosition(pgTableToDesurvey, "Y Collar")
        Dim iZCollarColumn As Integer = GetColumnPosition(pgTableToDesurvey, "Z Collar")

        Dim iXStartColumn As Integer = GetColumnPosition(pgTableToDesurvey, "X Start")
        Dim iXCentreColumn As Integer = GetColumnPosition(pgTableToDesurvey, "X Centre")
        Dim iXEndColumn As Integer = GetColumnPosition(pgTableToDesurvey, "X End")

        Dim iYStartColumn As Integer = GetColumnPosition(pgTableToDesurvey, "Y Start")
        Dim iYCentreColumn As Integer = GetColumnPosition(pgTableToDesurvey, "Y Centre")
        Dim iYEndColumn As Integer = GetColumnPosition(pgTableToDesurvey, "Y End")

        Dim iZStartColumn As Integer = GetColumnPosition(pgTableToDesurvey, "Z Start")
        Dim iZCentreColumn As Integer = GetColumnPosition(pgTableToDesurvey, "Z Centre")
        Dim iZEndColumn As Integer = GetColumnPosition(pgTableToDesurvey, "Z End")

        ' This value is used only as the dip threshold in the Z calculation.
        Dim rDatumElevation As Double = GetDatumZ()

        ' Holds the hole of the previous row so that a change of hole can be detected.
        Dim sCurrentBH As String = ""
        Dim iQuadrant As Integer
        Dim rHAngle As Double
        Dim rVAngle As Double
        Dim rXDelta As Double
        Dim rYDelta As Double
        Dim rZDelta As Double
        Dim rYOffset As Double
        Dim rXStart As Double
        Dim rYStart As Double
        Dim rZStart As Double
        Dim rXCentre As Double
        Dim rYCentre As Double
        Dim rZCente As Double
        Dim rXEnd As Double
        Dim rYEnd As Double
        Dim rZEnd As Double

        ' The maximum equals the number of rows the loop processes, because the loop stops before
        ' the last grid row.
        pbProgress.Value = 0
        pbProgress.Maximum = pgTableToDesurvey.RowCount - 1

        For iRowIndex As Integer = 0 To pgTableToDesurvey.RowCount - 2
            ' A row with no bearing is treated as vertical: bearing 0 and dip 90 are written back
            ' to the grid, and any existing dip is overwritten.
            If pgTableToDesurvey.Item(iBearingColumn, iRowIndex).Value Is Nothing Then
                pgTableToDesurvey.Item(iBearingColumn, iRowIndex).Value = 0
                pgTableToDesurvey.Item(iDipColumn, iRowIndex).Value = 90
            End If
            ' The first row, or a change of hole, restarts at the collar. Otherwise the interval
            ' continues from the previous row's end point.
            If sCurrentBH <> pgTableToDesurvey.Item(iBHColumn, iRowIndex).Value Or iRowIndex = 0 Then
                sCurrentBH = pgTableToDesurvey.Item(iBHColumn, iRowIndex).Value
                rXStart = pgTableToDesurvey.Item(iXCollarColumn, iRowIndex).Value
                rYStart = pgTableToDesurvey.Item(iYCollarColumn, iRowIndex).Value
                rZStart = pgTableToDesurvey.Item(iZCollarColumn, iRowIndex).Value
            Else
                rXStart = rXEnd
                rYStart = rYEnd
                rZStart = rZEnd
            End If
            rHAngle = pgTableToDesurvey.Item(iBearingColumn, iRowIndex).Value
            rVAngle = CalculateAngle(rHAngle)
            Dim rDip As Double = pgTableToDesurvey.Item(iDipColumn, iRowIndex).Value
            ' The absolute value makes the interval length the same whichever way From and To are
            ' entered.
            rZDelta = pgTableToDesurvey.Item(iToDepthColumn, iRowIndex).Value - pgTableToDesurvey.Item(iFromDepthColumn, iRowIndex).Value
            If rZDelta < 0 Then rZDelta = rZDelta * -1
            ' Angles are in degrees; Math.Cos and Math.Sin take radians. The horizontal length
            ' follows from the dip, and its east and north parts from the angle to the east-west axis.
            rYDelta = Math.Cos(Math.Abs(rDip) * Math.PI / 180) * rZDelta
            rXDelta = Math.Cos(Math.Abs(rVAngle) * Math.PI / 180) * rYDelta
            rYOffset = Math.Sin(Math.Abs(rVAngle) * Math.PI / 180) * rYDelta
            ' Worked example: bearing 135, dip 60, length 10 gives a horizontal length of 5 and an
            ' angle of 45, so X and Y each move about 3.54. Bearing 135 is in quadrant 2, so X
            ' increases and Y decreases.
            iQuadrant = GetQuadrant(rHAngle)
            ' XSTART/XEND
            If iQuadrant = 1 Or iQuadrant = 2 Then
                rXEnd = rXStart + rXDelta
                rXCentre = rXStart + rXDelta / 2
            Else
                rXEnd = rXStart - rXDelta
                rXCentre = rXStart - rXDelta / 2
            End If

            ' YSTART/YEND
            If iQuadrant = 1 Or iQuadrant = 4 Then
                rYEnd = rYStart + rYOffset
                rYCentre = rYStart + rYOffset / 2
            Else
                rYEnd = rYStart - rYOffset
                rYCentre = rYStart - rYOffset / 2
            End If

            ' ZSTART/ZEND/ZCENTRE
            If rDip >= rDatumElevation Then
                rZEnd = rZStart - Math.Sin(Math.Abs(rDip) * Math.PI / 180) * rZDelta
            Else
                rZEnd = rZStart + Math.Sin(Math.Abs(rDip) * Math.PI / 180) * rZDelta
            End If
            ' Centres are midpoints of the interval. X and Y use half their offsets, which gives
            ' the same result.
            rZCente = (rZStart + rZEnd) / 2

            pgTableToDesurvey.Item(iXStartColumn, iRowIndex).Value = rXStart
            pgTableToDesurvey.Item(iXCentreColumn, iRowIndex).Value = rXCentre
            pgTableToDesurvey.Item(iXEndColumn, iRowIndex).Value = rXEnd

            pgTableToDesurvey.Item(iYStartColumn, iRowIndex).Value = rYStart
            pgTableToDesurvey.Item(iYCentreColumn, iRowIndex).Value = rYCentre
            pgTableToDesurvey.Item(iYEndColumn, iRowIndex).Value = rYEnd

            pgTableToDesurvey.Item(iZStartColumn, iRowIndex).Value = rZStart
            pgTableToDesurvey.Item(iZCentreColumn, iRowIndex).Value = rZCente
            pgTableToDesurvey.Item(iZEndColumn, iRowIndex).Value = rZEnd

            pbProgress.Value += 1
            ' Lets the form repaint the progress bar and handle input during a long run.
            Application.DoEvents()
        Next

    End Sub


#End Region

End Class
