' Jobs 1 and 2: start, sign in through frmUserLogin, and the main window's menu.
Public Class MainTests

    ''' <summary>
    ''' Shows the main window before the login form and pumps once so the login form can load its
    ''' lists before the user name and password go in; the second Pump lets the click's effects
    ''' settle before the caller asserts.
    ''' </summary>
    Private Sub SignInAs(ByVal psPassword As String)
        Forms.frmMain.Show()
        Forms.frmUserLogin.Show()
        Pump()
        Forms.frmUserLogin.cmbUsers.Text = "admin"
        Forms.frmUserLogin.txtPassword.Text = psPassword
        Forms.frmUserLogin.btnOk.PerformClick()
        Pump()
    End Sub

    <Fact>
    Public Sub SignInListsSettingsIniConnectionAndShowsUserAndServer()
        Forms.frmMain.Show()
        Forms.frmUserLogin.Show()
        Pump()
        ' The server list is checked before any sign-in, so it must already be filled when the
        ' login form loads.
        Assert.Equal("LanveDex on this machine", Forms.frmUserLogin.cmbServer.Items(0))
        Assert.Contains("Initial Catalog=lanvedex", Forms.frmMain.gsDataConnectionString)
        Assert.Contains("admin", Forms.frmUserLogin.cmbUsers.Items.Cast(Of String))
        ' Clearing the status text first means the later assertion can only pass if signing in
        ' wrote it again.
        Forms.frmMain.stsUsername.Text = ""
        SignInAs("admin")
        Assert.True(Forms.frmMain.Visible)
        Assert.Equal("admin logged in", Forms.frmMain.stsUsername.Text)
        Assert.Equal("LanveDex on this machine", Forms.frmMain.stsServer.Text)
        Assert.NotEqual(Guid.Empty, Forms.frmMain.guUserCde)
    End Sub

    <Fact>
    Public Sub WrongPasswordSaysSoAndKeepsMainWindowHidden()
        ' The OK answer is queued before the sign-in so the failure message is dismissed instead
        ' of blocking the test.
        Answer("OK")
        SignInAs("not the password")
        Assert.False(Forms.frmMain.Visible)
        Assert.Equal("", Forms.frmUserLogin.txtPassword.Text)
        Assert.StartsWith("Invalid username or password", Messages.Last)
        ' A second attempt on the same login form, now with the right password, must still get
        ' through.
        SignInAs("admin")
        Assert.True(Forms.frmMain.Visible)
    End Sub

    <Fact>
    Public Sub MenuOpensScreenAsMdiChild()
        SignIn()
        Forms.frmMain.mnuSetupValidations.PerformClick()
        Pump()
        Assert.Same(Forms.frmMain, Forms.frmSetupValidations.MdiParent)
        Assert.True(Forms.frmSetupValidations.Visible)
        Forms.frmSetupValidations.Close()
    End Sub

    <Fact>
    Public Sub CheckNullGivesSqlLiterals()
        SignIn()
        Dim loSoftware As New clsGarsavoSoftware
        ' Empty input gives NULL whether or not quoting is asked for; quoted text has its
        ' apostrophe doubled, as in O'Brien becoming 'O''Brien'; unquoted text such as 12.5 passes
        ' through as it is.
        Assert.Equal("NULL", loSoftware.CheckNull("", True))
        Assert.Equal("NULL", loSoftware.CheckNull("", False))
        Assert.Equal("'O''Brien'", loSoftware.CheckNull("O'Brien", True))
        Assert.Equal("12.5", loSoftware.CheckNull("12.5", False))
        ' An optional combo left empty looks up nothing, and that is NULL too
        Assert.Equal("NULL", loSoftware.CheckNull(loSoftware.GetUomCde("").ToString, True))
    End Sub
End Class
