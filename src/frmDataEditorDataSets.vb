' Creates or edits a desurvey data set, which is a name plus six flags that pick which tables it
' draws on. guDesurveyCde is set before the form is shown and decides the mode. With an empty
' Guid, OK runs spInsertDesurvey. Otherwise Shown loads the record through spGetDesurvey and OK
' runs spUpdateDesurvey. Both commands are built as SQL text with frmMain's connection string and
' user code.
Imports System.Data.SqlClient
Public Class frmDataEditorDataSets
    ''' <summary>
    ''' An empty Guid (what Nothing compares equal to) means a new data set, and any other value is
    ''' the code of the data set being edited.
    ''' </summary>
    Public guDesurveyCde As Guid

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim oData As New clsGarsavoSoftware
        Dim sUseAssayTable As String
        Dim sUseCoreInfoTable As String
        Dim sUseGeologyTable As String
        Dim sUseRecoveryTable As String
        Dim sUseStratigraphyTable As String
        Dim sUseSurveyTable As String

        ' Each checkbox becomes a literal 1 or 0 written straight into the command text.
        If chkUseAssayTable.Checked = True Then
            sUseAssayTable = "1"
        Else
            sUseAssayTable = "0"
        End If
        If chkUseCoreInfoTable.Checked = True Then
            sUseCoreInfoTable = "1"
        Else
            sUseCoreInfoTable = "0"
        End If
        If chkUseGeologyTable.Checked = True Then
            sUseGeologyTable = "1"
        Else
            sUseGeologyTable = "0"
        End If
        If chkUseRecoveryTable.Checked = True Then
            sUseRecoveryTable = "1"
        Else
            sUseRecoveryTable = "0"
        End If
        If chkUseStratigraphyTable.Checked = True Then
            sUseStratigraphyTable = "1"
        Else
            sUseStratigraphyTable = "0"
        End If
        If chkUseSurveyTable.Checked = True Then
            sUseSurveyTable = "1"
        Else
            sUseSurveyTable = "0"
        End If

        If guDesurveyCde = Nothing Then
            ' Single quotes in the name are doubled so the quoted literal stays intact. For
            ' example, Pit's A becomes 'Pit''s A'. The flags follow in a fixed order: assay, core
            ' info, geology, recovery, stratigraphy, survey, then the user code.
            oData.DoDataCommand("spInsertDesurvey '" & txtDataSetName.Text.Replace("'", "''") & "', " & sUseAssayTable & ", " &
                                sUseCoreInfoTable & ", " & sUseGeologyTable & ", " & sUseRecoveryTable & ", " &
                                sUseStratigraphyTable & ", " & sUseSurveyTable & ", '" &
                                frmMain.guUserCde.ToString & "'", frmMain.gsDataConnectionString)
        Else
            ' An update sends the same arguments as an insert, with the data set's Guid added in
            ' front.
            oData.DoDataCommand("spUpdateDesurvey '" & guDesurveyCde.ToString & "', '" & txtDataSetName.Text.Replace("'", "''") & "', " & sUseAssayTable & ", " &
                                sUseCoreInfoTable & ", " & sUseGeologyTable & ", " & sUseRecoveryTable & ", " &
                                sUseStratigraphyTable & ", " & sUseSurveyTable & ", '" &
                                frmMain.guUserCde.ToString & "'", frmMain.gsDataConnectionString)
        End If
        ' The form closes after either command, and the FormClosed handler then disposes it.
        Me.Close()
    End Sub

    Private Sub frmDataEditorDataSets_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        If guDesurveyCde <> Nothing Then
            Dim oDataReader As SqlDataReader
            Dim oData As New clsGarsavoSoftware
            ' The data set is looked up by its Guid, and the four trailing NULLs fill the
            ' procedure's remaining arguments.
            oDataReader = oData.GetData("spGetDesurvey '" & guDesurveyCde.ToString & "', NULL, NULL, NULL, NULL", frmMain.gsDataConnectionString)
            txtDataSetName.Text = oDataReader.Item("desurveyDesc")
            ' Column values are assigned to Checked as Object, which relies on implicit conversion
            ' to Boolean.
            chkUseAssayTable.Checked = oDataReader.Item("useAssayTable")
            chkUseCoreInfoTable.Checked = oDataReader.Item("useCoreInfoTable")
            chkUseGeologyTable.Checked = oDataReader.Item("useGeologyTable")
            chkUseRecoveryTable.Checked = oDataReader.Item("useRecoveryTable")
            chkUseStratigraphyTable.Checked = oDataReader.Item("useStratigraphyTable")
            chkUseSurveyTable.Checked = oDataReader.Item("useSurveyTable")
            oDataReader.Close()
        End If
    End Sub

    Private Sub frmDataEditorDataSets_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The form is disposed as soon as it closes, so a closed instance cannot be shown again.
        Me.Dispose()
    End Sub
End Class
