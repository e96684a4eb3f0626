Imports System.Data.SqlClient

Public Class frmUserLogin

    Private gbLogin As Boolean = False
    ''' <summary>
    ''' Set this before showing the form; Load and Shown read it to pick the mode.
    ''' </summary>
    Public gbAuthorisation As Boolean = False

    Private Function DoUserLogin() As Boolean
        'Check the user's credentials
        Try
            Using loConn As SqlConnection = New SqlConnection(frmMain.gsDataConnectionString)    'Use the current data connection string
                loConn.Open()   'Open the connection to the data

                Dim loCmd As SqlCommand = New SqlCommand
                loCmd.Connection = loConn

                Dim loGarsavoSoftware As New clsGarsavoSoftware
                Dim lsPassword As String

                ' Only the encrypted form is sent as @Password; the typed text is never passed to the
                ' database.
                lsPassword = loGarsavoSoftware.EncryptString(txtPassword.Text)

                loCmd.CommandText = " EXEC spUserLogin @UserName, @Password "
                loCmd.Parameters.AddWithValue("@UserName", cmbUsers.Text)
                loCmd.Parameters.AddWithValue("@Password", lsPassword)
                Using loReader As SqlDataReader = loCmd.ExecuteReader
                    ' FormClosing reads gbLogin, so it must be set here, before the Me.Close below runs.
                    gbLogin = loReader.HasRows()

                    If gbLogin = False Then
                        MessageBox.Show("Invalid username or password.  Please try again, or contact your system administrator for assistance.", Me.Text)
                        txtPassword.Text = ""
                    Else
                        loReader.Read()
                        If gbAuthorisation = False Then
                            ' Only the first returned row is used: column 0 is the user code and column 1 the
                            ' display name.
                            frmMain.stsUsername.Text = loReader(1).ToString & " logged in"
                            frmMain.stsServer.Text = cmbServer.Text
                            frmMain.guUserCde = loReader(0)
                            frmMain.gsUserName = loReader(1).ToString
                        Else
                            frmMain.guAuthorisingUserCde = loReader(0)
                        End If
                        ' Closing here raises FormClosing while gbLogin is still True, so the main window is
                        ' shown and gbAuthorised is set by mode before this function returns.
                        Me.Close()
                    End If
                End Using
            End Using
        Catch ex As Exception
            MessageBox.Show("An error occurred while trying to log in.  The error was: " & ex.Message, Me.Text)
        End Try
    End Function

    Private Sub PopulateUserNameLookup()
        Using loConn As SqlConnection = New SqlConnection(frmMain.gsDataConnectionString)
            loConn.Open()   'Open the connection to the data

            Dim loCmd As SqlCommand = New SqlCommand
            loCmd.Connection = loConn
            loCmd.CommandText = " spGetUsers NULL, NULL "
            Using loReader As SqlDataReader = loCmd.ExecuteReader
                ' Cleared first so choosing another server replaces the list instead of appending to it.
                cmbUsers.Items.Clear()
                While loReader.Read()
                    cmbUsers.Items.Add(loReader(1).ToString)
                End While
            End Using
        End Using
    End Sub

    Private Sub PopulateDatabaseAndServerLookup()
        'Purpose: to populate the server lookup with the available data connections
        Dim loGarsavoSoftware As New clsGarsavoSoftware
        loGarsavoSoftware.GetDataConnectionList(My.Application.Info.DirectoryPath, cmbServer)

        'Next, if there is just one item in the combobox, choose that item.
        If cmbServer.Items.Count = 1 Then
            cmbServer.SelectedIndex = 0
            ' Setting SelectedIndex does not raise DropDownClosed, so the handler is called
            ' directly; it ignores sender and e.
            cmbServer_DropDownClosed(Nothing, Nothing)
        End If
    End Sub

    Private Sub frmUserLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Authorisation keeps the current connection string, so the server is not offered again.
        If gbAuthorisation = False Then
            PopulateDatabaseAndServerLookup()
            cmbUsers.Select()
        End If

        cmbServer.Visible = Not gbAuthorisation
        lblServer.Visible = Not gbAuthorisation
    End Sub

    Private Sub cmbUsers_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbUsers.SelectedIndexChanged, cmbUsers.DropDownClosed
        txtPassword.Select()
    End Sub

    Private Sub txtPassword_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPassword.KeyDown
        If e.KeyCode = Keys.Enter Then
            btnOk_Click(sender, e)
        End If
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        'Purpose: to check the password, and load the menu
        gbLogin = DoUserLogin()
        If gbLogin = True Then
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' In authorisation mode Cancel only closes, and FormClosing then leaves gbAuthorised
        ' False.
        If gbAuthorisation = False Then
            gbLogin = False
            Me.Dispose()    'Release this form and its objects
            Application.Exit()
        Else
            Me.Close()
        End If
    End Sub

    Private Sub frmUserLogin_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' A normal sign-in closed without success ends the whole application.
        If gbLogin = False And gbAuthorisation = False Then
            Application.Exit()
        ElseIf gbLogin = False And gbAuthorisation = True Then
            'Don't stop the menu from showing
            frmMain.gbAuthorised = False
            frmMain.Visible = True
        Else
            'Set gbAuthorised to be true, if we were calling this screen for authorisation reasons
            'Set gbAuthorised to be false, if we were just opening this screen normally
            If gbAuthorisation = True Then
                frmMain.gbAuthorised = True
            Else
                frmMain.gbAuthorised = False
            End If
            frmMain.Visible = True
        End If
        ' Cleared on every close so the password is not kept in the form.
        txtPassword.Text = ""
    End Sub

    Private Sub frmUserLogin_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        'Actually this is to show/hide any stuff that changes from the authorisation option to the login option (e.g. the form title)
        lblAuthorisation.Visible = gbAuthorisation
        ' The main window stays hidden during normal sign-in and visible during authorisation.
        frmMain.Visible = gbAuthorisation
        If gbAuthorisation = True Then
            Me.Text = "Authorisation"
            cmbUsers.Select()
        Else
            cmbServer.Select()
        End If
    End Sub

    Private Sub cmbServer_DropDownClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbServer.DropDownClosed
        'Purpose: to establish the data connection and store the connection string for future forms to use
        If Not cmbServer.Text = "" Then
            Me.Cursor = Cursors.WaitCursor
            Dim loGarsavoSoftware As clsGarsavoSoftware
            Try
                loGarsavoSoftware = New clsGarsavoSoftware
                ' The index, not the text, is passed, so the combo order must match the entry
                ' order in the settings file.
                frmMain.gsDataConnectionString = loGarsavoSoftware.GetDataConnectionString(My.Application.Info.DirectoryPath & "\Settings.ini", cmbServer.SelectedIndex)
                My.Settings.UserMyConnectionString = frmMain.gsDataConnectionString
                PopulateUserNameLookup()

                'Select the username
                cmbUsers.Select()
                Me.Cursor = Cursors.Default

            Catch ex As Exception
                Me.Cursor = Cursors.Default
                MessageBox.Show("An error occurred while trying to establish a connection to " & cmbServer.Text & "." & "  The error was: " & ex.Message, Me.Text)
            End Try
        End If
    End Sub
End Class
