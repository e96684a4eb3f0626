''' <summary>
''' Draws a scatter chart of borehole collar positions onto the bitmap held by a PictureBox.
''' PlotCollars finds its columns by name in a DataGridView and scans the rows for the X and Y
''' extents. It then calls PrepareAxis to paint the axes, ticks and titles, and draws a small red
''' circle per row with optional text labels. The public flag and title fields are read by both
''' methods, so they must be set before either is called. The PictureBox must already hold an Image,
''' because drawing goes through Graphics.FromImage on top of whatever it shows.
''' </summary>
Public Class clsGraphics
    ''' <summary>
    ''' The collar flags below are read only by PlotCollars, once for each plotted row, to choose
    ''' which labels appear next to each circle.
    ''' </summary>
    Public gbShowBoreholeID As Boolean
    Public gbShowXCollar As Boolean
    Public gbShowYCollar As Boolean
    Public gbShowZCollar As Boolean
    ''' <summary>
    ''' The grid and axis-point flags are read only by PrepareAxis.
    ''' </summary>
    Public gbShowGridLinesRightTop As Boolean
    Public gbShowGridLines As Boolean
    Public gbShowXAxisPoints As Boolean
    Public gbShowYAxisPoints As Boolean
    ''' <summary>
    ''' The titles must be assigned before PrepareAxis runs, because gsTitle is uppercased there.
    ''' </summary>
    Public gsTitle As String
    Public gsXAxisTitle As String
    Public gsYAxisTitle As String

    ''ppDrawOn:- Represents the picture box in which these axis has to be drawn
    ''prXMin:- Represents the Minimum of collar
    ''prXMax:- Represents the maximum of collar
    ''prYMin:- Represents the Minimum of collar
    ''prYMax:- Represents the maximum of collar
    ''piOffset:- Represents the offset
    ''piScaleFactor:- Represents the scale factor 
    Public Sub PrepareAxis(ByVal ppDrawOn As PictureBox, ByVal prXMin As Double, _
                                ByVal prXMax As Double, _
                                ByVal prYMin As Double, _
                                ByVal prYMax As Double, _
                                ByVal piOffset As Integer, _
                                ByVal piScaleFactor As Integer)
        '''declaring local variables
        Dim lrValues As Decimal
        Dim lpPen As Pen
        Dim lpGraphics As Graphics
        Dim lrXAxis As Decimal
        Dim lrYAxis As Decimal
        Dim lrXAxisEnd As Decimal
        Dim lrYAxisEnd As Decimal
        Dim lrScaledUnitsXAxis As Decimal
        Dim lrScaledUnitsYAxis As Decimal
        Dim lpFont As Font
        Dim lpSF As StringFormat
        ' Each ratio compares the maximum to the minimum, so the tick step below works out to min
        ' × piScaleFactor. For example, with prXMin 2, prXMax 10 and scale 10, the ratio is 5,
        ' lrXAxis is 20 and lrXAxisEnd is 100 + 40 = 140. A zero minimum makes the ratio infinite,
        ' which Decimal cannot hold.
        lrScaledUnitsXAxis = prXMax / prXMin
        lrScaledUnitsYAxis = prYMax / prYMin
        lrXAxis = (prXMax / lrScaledUnitsXAxis) * piScaleFactor
        lrYAxis = (prYMax / lrScaledUnitsYAxis) * piScaleFactor
        lrXAxisEnd = (lrXAxis * lrScaledUnitsXAxis) + (lrXAxis * 2)
        lrYAxisEnd = (lrYAxis * lrScaledUnitsYAxis) + (lrYAxis)
        lpPen = New Pen(Color.Silver, 2)
        lpGraphics = Graphics.FromImage(ppDrawOn.Image)
        ' The X axis runs along the bottom, piOffset pixels up from the image's lower edge. It
        ' ends at the absolute x coordinate lrXAxisEnd, which is not shifted by the offset.
        lpGraphics.DrawLine(lpPen, CSng(piOffset), _
                           ppDrawOn.Height - piOffset, CSng(lrXAxisEnd), _
                           ppDrawOn.Height - piOffset)
        ' The Y axis rises from the same corner for lrYAxisEnd pixels. That length is max × scale
        ' + min × scale, one step shorter in proportion than the X margin.
        lpGraphics.DrawLine(lpPen, CSng(piOffset), _
                           ppDrawOn.Height - piOffset, _
                            piOffset, CSng(ppDrawOn.Height - piOffset - lrYAxisEnd))
        ' These two lines close the frame along the right and top edges.
        If gbShowGridLinesRightTop = True Then
            lpGraphics.DrawLine(lpPen, CSng(lrXAxisEnd), _
                               ppDrawOn.Height - piOffset, CSng(lrXAxisEnd), _
                                CSng(ppDrawOn.Height - piOffset - lrYAxisEnd))
            lpGraphics.DrawLine(lpPen, CSng(piOffset), CSng(ppDrawOn.Height - piOffset - lrYAxisEnd), _
                                CSng(lrXAxisEnd), _
                                 CSng(ppDrawOn.Height - piOffset - lrYAxisEnd))
        End If
        lpFont = New Font("Arial", 2)
        lpSF = New StringFormat
        lpSF.FormatFlags = StringFormatFlags.DirectionVertical
        '''draw the sub lines to X- axis
        For lrValues = lrXAxis To lrXAxisEnd - (lrXAxis * 2) Step lrXAxis
            ' Ticks run from one step up to lrXAxisEnd − 2 × lrXAxis, which is prXMax × scale. In
            ' the example that gives 20, 40 … 100, so the labels are multiples of prXMin. Grid
            ' mode draws full-height lines; otherwise each tick runs from 5 pixels below the axis
            ' to 10 above it.
            If gbShowGridLines = True Then
                lpGraphics.DrawLine(Pens.Silver, CSng(piOffset + _
                                        lrValues), ppDrawOn.Height - piOffset, _
                                         CSng(piOffset + lrValues), _
                                         ppDrawOn.Height - piOffset - lrYAxisEnd)
            Else
                lpGraphics.DrawLine(Pens.Silver, CSng(piOffset + _
                                        lrValues), ppDrawOn.Height - piOffset + 5, _
                                         CSng(piOffset + lrValues), _
                                         ppDrawOn.Height - piOffset - 10)
            End If

            If gbShowXAxisPoints = True Then
                ' Dividing by the scale turns the pixel distance back into data units, so the
                ' label for 60 at scale 10 reads 6.
                lpGraphics.DrawString((lrValues / piScaleFactor).ToString, _
                                      lpFont, _
                                      Brushes.Silver, _
                                       CSng(lrValues + piOffset - 5), ppDrawOn.Height - piOffset)
            End If
        Next
        '''Next we draw sub lines to Y -axis
        For lrValues = lrYAxis To lrYAxisEnd - lrYAxis Step lrYAxis
            ' Y ticks step by lrYAxis up to lrYAxisEnd − lrYAxis, which is prYMax × scale. For
            ' example, min 3, max 12 and scale 10 give ticks at 30, 60, 90 and 120, labelled 3, 6,
            ' 9 and 12.
            If gbShowGridLines = True Then
                lpGraphics.DrawLine(Pens.Silver, (piOffset - 0), _
                                     CSng(ppDrawOn.Height - piOffset - lrValues), _
                                     CSng(lrXAxisEnd), _
                                     CSng(ppDrawOn.Height - piOffset - lrValues))
            Else
                lpGraphics.DrawLine(Pens.Silver, (piOffset), _
                                    CSng(ppDrawOn.Height - piOffset - lrValues), _
                                    (piOffset + 10), _
                                    CSng(ppDrawOn.Height - piOffset - lrValues))
            End If


            If gbShowYAxisPoints = True Then

                ' The vertical StringFormat stacks the label's characters downward, 15 pixels left
                ' of the axis.
                lpGraphics.DrawString((lrValues / piScaleFactor).ToString, _
                                      lpFont, _
                                      Brushes.Silver, _
                                       (piOffset - 15), CSng(ppDrawOn.Height - piOffset - lrValues - 5), lpSF)
            End If
            

        Next
        ' Titles use a larger bold font. The small tick font is disposed before its variable is
        ' reused.
        lpFont.Dispose()
        lpFont = New Font("Arial", 4, FontStyle.Bold)
        ' The X title begins halfway between the offset and the axis end, a third of the offset
        ' above the bottom edge.
        lpGraphics.DrawString(Me.gsXAxisTitle, lpFont, Brushes.White, _
                                CSng((piOffset + lrXAxisEnd) / 2), _
                                CSng((ppDrawOn.Height - (piOffset / 3))))


        ' The Y title is written vertically near the left edge, halfway up the axis.
        lpGraphics.DrawString(Me.gsYAxisTitle, lpFont, Brushes.White, CSng(piOffset / 3), CSng((ppDrawOn.Height - piOffset) - (lrYAxisEnd / 2)), lpSF)
        lpGraphics.DrawString(Me.gsTitle.ToUpper, lpFont, Brushes.White, CSng(piOffset / 2), CSng(piOffset / 2))
        lpFont.Dispose()
        lpPen.Dispose()
        lpGraphics.Dispose()
        ' Refresh repaints the control so the lines drawn into its Image become visible.
        ppDrawOn.Refresh()

    End Sub
    ''piOffset:- Represents the offset
    ''piScaleFactor:- Represents the scale factor 
    Public Sub PlotCollars(ByVal ppDrawOn As PictureBox, _
                           ByVal pgGridWithData As DataGridView, _
                           ByVal piOffset As Double, _
                            ByVal piScaleFactor As Integer)
        Dim lpRect As Rectangle
        Dim lpGraphics As Graphics
        Dim liColX, liColY, liColZ, liColJO As Integer
        Dim lrXMax, lrXMin, lrYMax, lrYMin As Double
        Dim liCount1, liCount As Integer
        ' Indexes default to 0, so a column whose name is not found falls back to the first
        ' column. If a name appears twice, the later column wins.
        liColX = 0
        liColY = 0
        liColZ = 0
        liColJO = 0
        For liCount = 0 To pgGridWithData.ColumnCount - 1
            Select Case pgGridWithData.Columns(liCount).Name
                Case "xCollar"
                    liColX = liCount
                Case "yCollar"
                    liColY = liCount
                Case "zCollar"
                    liColZ = liCount
                Case "boreholeID"
                    liColJO = liCount
            End Select
        Next
        ' The extents are seeded from row 0, so the grid needs at least one row.
        lrXMin = pgGridWithData.Item(liColX, 0).Value
        lrXMax = pgGridWithData.Item(liColX, 0).Value
        lrYMin = pgGridWithData.Item(liColY, 0).Value
        lrYMax = pgGridWithData.Item(liColY, 0).Value

        ' The loop stops at RowCount − 2, which leaves out the grid's last row, such as the blank
        ' new-entry row of an editable grid. Cell values are compared as they are stored,
        ' late-bound.
        For liCount1 = 0 To pgGridWithData.RowCount - 2
            If lrXMax < pgGridWithData.Item(liColX, liCount1).Value Then
                lrXMax = pgGridWithData.Item(liColX, liCount1).Value
            End If
            If lrXMin > pgGridWithData.Item(liColX, liCount1).Value Then
                lrXMin = pgGridWithData.Item(liColX, liCount1).Value
            End If
            If lrYMax < pgGridWithData.Item(liColY, liCount1).Value Then
                lrYMax = pgGridWithData.Item(liColY, liCount1).Value
            End If
            If lrYMin > pgGridWithData.Item(liColY, liCount1).Value Then
                lrYMin = pgGridWithData.Item(liColY, liCount1).Value
            End If
        Next


        ' The Double offset is converted to PrepareAxis's Integer parameter, rounding to the
        ' nearest whole number.
        PrepareAxis(ppDrawOn, lrXMin, lrXMax, lrYMin, lrYMax, piOffset, piScaleFactor)
        lpGraphics = Graphics.FromImage(ppDrawOn.Image)
        ' Each collar is drawn as a 5 × 5 pixel circle whose top-left corner sits on the mapped
        ' point.
        lpRect.Height = 5
        lpRect.Width = 5
        Dim lpFont As Font
        lpFont = New Font("Arial", 2)

        For liCount1 = 0 To pgGridWithData.RowCount - 2
            ' This mapping matches the axes. For example, x 4 at scale 10 with offset 30 lands at
            ' pixel 70, the same spot as PrepareAxis's tick for 4. Y is measured upward from the
            ' bottom axis.
            lpRect.X = (pgGridWithData.Item(liColX, liCount1).Value * piScaleFactor) + piOffset
            lpRect.Y = (ppDrawOn.Height - piOffset) - (pgGridWithData.Item(liColY, liCount1).Value * piScaleFactor)
            lpGraphics.DrawEllipse(Pens.Red, lpRect)
            ' The ID, X and Y labels stack 10, 20 and 30 pixels below the circle, while the Z
            ' label starts level with the circle's top.
            If gbShowBoreholeID = True Then
                lpGraphics.DrawString(pgGridWithData(liColJO, liCount1).Value.ToString, lpFont, Brushes.White, lpRect.X, lpRect.Y + 10)
            End If
            If gbShowXCollar = True Then
                lpGraphics.DrawString(pgGridWithData(liColX, liCount1).Value.ToString, lpFont, Brushes.White, lpRect.X, (lpRect.Y + 20))
            End If
            If gbShowYCollar = True Then
                lpGraphics.DrawString(pgGridWithData(liColY, liCount1).Value.ToString, lpFont, Brushes.White, lpRect.X, (lpRect.Y + 30))
            End If
            If gbShowZCollar = True Then
                lpGraphics.DrawString(pgGridWithData(liColZ, liCount1).Value.ToString, lpFont, Brushes.White, lpRect.X, lpRect.Y)
            End If

        Next

        ' Refresh shows the circles drawn over the axes on the same image.
        lpFont.Dispose()
        lpGraphics.Dispose()
        ppDrawOn.Refresh()
    End Sub


End Class
