''' <summary>
''' A dialog that lists the columns of one grid on frmDataEditor as checkable items and lets the
''' user choose which columns are visible. The public gsType field picks the grid: Assays, CoreInfo,
''' Geology, Recovery, Stratigraphy or Survey. On Shown, each column header is added in column-index
''' order and ticked if that column is visible. OK writes the ticks back as column visibility by the
''' same index, then closes the form. gsType must be set before the form is shown, and the grid's
''' columns must not change while it is open, because item i is assumed to be column i.
''' </summary>
Public Class frmDataEditorViewAndSort

    ''' <summary>
    ''' Compared in upper case, so "survey" and "SURVEY" pick the same grid. It must not be Nothing
    ''' when Shown or OK runs, because calling ToUpper on Nothing throws.
    ''' </summary>
    Public gsType As String

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub frmDesurveyCustomColumns_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The form is disposed whenever it closes, so a closed instance cannot be shown again and
        ' a new one has to be created each time.
        Me.Dispose()
    End Sub

    Private Sub frmDesurveyCustomColumns_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        ' If the value matches no case, the list stays empty, and OK then changes no grid.
        Select Case gsType.ToUpper
            Case Is = "ASSAYS"
                ' Columns are read by Columns(i), not by DisplayIndex. The list therefore follows
                ' creation order even if the user has reordered columns, and item i can be passed
                ' straight to SetItemCheckState(i).
                For i = 0 To frmDataEditor.grdAssays.ColumnCount - 1
                    Me.lstColumnsView.Items.Add(frmDataEditor.grdAssays.Columns(i).HeaderText.ToString)
                    If frmDataEditor.grdAssays.Columns(i).Visible = True Then
                        Me.lstColumnsView.SetItemCheckState(i, CheckState.Checked)
                    End If
                Next
            Case Is = "COREINFO"
                For i = 0 To frmDataEditor.grdCoreInfo.ColumnCount - 1
                    Me.lstColumnsView.Items.Add(frmDataEditor.grdCoreInfo.Columns(i).HeaderText.ToString)
                    If frmDataEditor.grdCoreInfo.Columns(i).Visible = True Then
                        Me.lstColumnsView.SetItemCheckState(i, CheckState.Checked)
                    End If
                Next
            Case Is = "GEOLOGY"
                For i = 0 To frmDataEditor.grdGeology.ColumnCount - 1
                    Me.lstColumnsView.Items.Add(frmDataEditor.grdGeology.Columns(i).HeaderText.ToString)
                    If frmDataEditor.grdGeology.Columns(i).Visible = True Then
                        Me.lstColumnsView.SetItemCheckState(i, CheckState.Checked)
                    End If
                Next
            Case Is = "RECOVERY"
                For i = 0 To frmDataEditor.grdRecovery.ColumnCount - 1
                    Me.lstColumnsView.Items.Add(frmDataEditor.grdRecovery.Columns(i).HeaderText.ToString)
                    If frmDataEditor.grdRecovery.Columns(i).Visible = True Then
                        Me.lstColumnsView.SetItemCheckState(i, CheckState.Checked)
                    End If
                Next
            Case Is = "STRATIGRAPHY"
                For i = 0 To frmDataEditor.grdStrat.ColumnCount - 1
                    Me.lstColumnsView.Items.Add(frmDataEditor.grdStrat.Columns(i).HeaderText.ToString)
                    If frmDataEditor.grdStrat.Columns(i).Visible = True Then
                        Me.lstColumnsView.SetItemCheckState(i, CheckState.Checked)
                    End If
                Next
            Case Is = "SURVEY"
                For i = 0 To frmDataEditor.grdSurvey.ColumnCount - 1
                    Me.lstColumnsView.Items.Add(frmDataEditor.grdSurvey.Columns(i).HeaderText.ToString)
                    If frmDataEditor.grdSurvey.Columns(i).Visible = True Then
                        Me.lstColumnsView.SetItemCheckState(i, CheckState.Checked)
                    End If
                Next

        End Select

    End Sub


    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' Only a Checked item makes its column visible, and any other state hides it. For example,
        ' with three items where only item 1 is unticked, column 1 is hidden and columns 0 and 2
        ' are shown.
        Select Case gsType.ToUpper
            Case Is = "ASSAYS"
                For i = 0 To Me.lstColumnsView.Items.Count - 1
                    frmDataEditor.grdAssays.Columns(i).Visible = Me.lstColumnsView.GetItemCheckState(i) = CheckState.Checked

                Next
            Case Is = "COREINFO"
                For i = 0 To Me.lstColumnsView.Items.Count - 1
                    frmDataEditor.grdCoreInfo.Columns(i).Visible = Me.lstColumnsView.GetItemCheckState(i) = CheckState.Checked
                Next
            Case Is = "GEOLOGY"
                For i = 0 To Me.lstColumnsView.Items.Count - 1
                    frmDataEditor.grdGeology.Columns(i).Visible = Me.lstColumnsView.GetItemCheckState(i) = CheckState.Checked
                Next
            Case Is = "RECOVERY"
                For i = 0 To Me.lstColumnsView.Items.Count - 1
                    frmDataEditor.grdRecovery.Columns(i).Visible = Me.lstColumnsView.GetItemCheckState(i) = CheckState.Checked
                Next
            Case Is = "STRATIGRAPHY"
                For i = 0 To Me.lstColumnsView.Items.Count - 1
                    frmDataEditor.grdStrat.Columns(i).Visible = Me.lstColumnsView.GetItemCheckState(i) = CheckState.Checked
                Next
            Case Is = "SURVEY"
                For i = 0 To Me.lstColumnsView.Items.Count - 1
                    frmDataEditor.grdSurvey.Columns(i).Visible = Me.lstColumnsView.GetItemCheckState(i) = CheckState.Checked
                Next
        End Select
        ' Closing raises FormClosed, which disposes this dialog.
        Me.Close()
    End Sub
End Class
