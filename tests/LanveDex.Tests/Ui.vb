' Drives the program's own forms from the tests: pumps window messages, signs in through
' frmUserLogin and answers the message boxes and modal forms the program shows.
Friend Module Ui

    Public ReadOnly Property Forms As LanveDex.My.MyProject.MyForms
        Get
            Return LanveDex.My.MyProject.Forms
        End Get
    End Property

    Public Sub Pump()
        For i As Integer = 1 To 5
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Next
    End Sub

    Public Sub SignIn()
        If Forms.frmMain.guUserCde <> Guid.Empty Then Return
        Forms.frmMain.Show()
        Pump()
        Forms.frmUserLogin.cmbUsers.Text = "admin"
        Forms.frmUserLogin.txtPassword.Text = "admin"
        Forms.frmUserLogin.btnOk.PerformClick()
        Pump()
    End Sub

    ' What the message boxes said, in order
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly goAnswers As New Queue(Of Action(Of Form))
    Private WithEvents goTimer As New Timer With {.Interval = 20}

    ' The next modal window gets this action: a message box's button text, or any action on a form
    Public Sub Answer(ByVal psButton As String)
        Answer(Sub(f) Click(f, psButton))
    End Sub

    Public Sub Answer(ByVal poAction As Action(Of Form))
        goAnswers.Enqueue(poAction)
        goTimer.Start()
    End Sub

    Public Sub Click(ByVal poForm As Control, ByVal psText As String)
        For Each loControl As Control In poForm.Controls
            If TypeOf loControl Is Button AndAlso loControl.Text.Replace("&", "") = psText Then
                CType(loControl, Button).PerformClick()
                Return
            End If
            Click(loControl, psText)
        Next
    End Sub

    ' Types psText into the box as keys pressed, so the box's own limits apply as they do to a user
    Public Sub TypeKeys(ByVal poBox As TextBox, ByVal psText As String)
        Dim loWndProc = GetType(TextBox).GetMethod("WndProc", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        For Each lcKey As Char In psText
            loWndProc.Invoke(poBox, {Message.Create(poBox.Handle, &H102, New IntPtr(AscW(lcKey)), IntPtr.Zero)})
        Next
    End Sub

    Private Sub goTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles goTimer.Tick
        Dim loModal As Form = Nothing
        For Each loForm As Form In Application.OpenForms
            If loForm.Modal AndAlso loForm.Visible Then loModal = loForm
        Next
        If loModal Is Nothing OrElse goAnswers.Count = 0 Then Return
        If goAnswers.Count = 1 Then goTimer.Stop()
        Dim loText = loModal.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        If loText IsNot Nothing Then Messages.Add(CStr(loText.GetValue(loModal)))
        goAnswers.Dequeue()(loModal)
    End Sub

    ' Runs a statement on the program's database with the values as @p0, @p1, … and returns the
    ' first column of the first row
    Public Function Scalar(ByVal psSql As String, ByVal ParamArray poValues() As Object) As Object
        Using loConn As New SqlClient.SqlConnection(Forms.frmMain.gsDataConnectionString)
            loConn.Open()
            Dim loCmd As New SqlClient.SqlCommand(psSql, loConn)
            For i As Integer = 0 To poValues.Length - 1
                loCmd.Parameters.AddWithValue("@p" & i, poValues(i))
            Next
            Return loCmd.ExecuteScalar()
        End Using
    End Function

    ' Whether the row of psTable whose psColumn holds poValue is marked deleted (soft delete)
    Public Function IsDeleted(ByVal psTable As String, ByVal psColumn As String, ByVal poValue As Object) As Boolean
        Return CBool(Scalar("SELECT deleted FROM " & psTable & " WHERE " & psColumn & " = @p0", poValue))
    End Function
End Module
