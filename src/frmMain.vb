''' <summary>
''' Acts as the MDI parent window of the program: once it is first shown it opens frmUserLogin, and
''' each data or setup menu item opens that form's default instance as a child through ShowChild.
''' Its public fields are shared state that other forms reach through the default frmMain, for
''' example the connection string and user code that frmSetupMineralsRangesEdit sends with each save
''' and the working place that frmSearchWorkingPlaces hands back. Forms that read
''' gsDataConnectionString or guUserCde therefore depend on sign-in having filled them first.
''' </summary>
Public Class frmMain

    Public gsDataConnectionString As String = ""        ' Set at sign-in from Settings.ini
    Public gsUserName As String = ""                    ' Name of the signed-in user
    Public gsSearchReturnWorkingPlace As String = ""    ' Working place picked in frmSearchWorkingPlaces
    Public guUserCde As Guid                            ' Code of the signed-in user
    Public guAuthorisingUserCde As Guid                 ' Code of the user who authorised an action
    Public gbAuthorised As Boolean = False              ' Set by frmUserLogin in authorisation mode

    ''' <summary>
    ''' Shown is raised only the first time the form is displayed, so the sign-in form opens once
    ''' per run rather than each time this window is activated or restored.
    ''' </summary>
    Private Sub frmMain_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        'Sign in once the window is up: frmUserLogin hides it while it is up and shows it after a good sign-in
        frmUserLogin.Show()
    End Sub

    ''' <summary>
    ''' Every menu handler passes a default instance, so choosing an item whose form is still open
    ''' reuses that window instead of opening a second copy.
    ''' </summary>
    Private Sub ShowChild(ByVal poForm As Form)
        ' MdiParent has to be set before Show so the child opens inside this window rather than as
        ' a separate top-level window.
        poForm.MdiParent = Me
        poForm.Show()
        ' Focus makes the child the active one, which matters when it was already open under other
        ' children.
        poForm.Focus()
    End Sub

    Private Sub mnuDataEditor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDataEditor.Click
        ShowChild(frmDataEditor)
    End Sub

    Private Sub mnuImportDataFromLabs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuImportDataFromLabs.Click
        ShowChild(frmImportDataFromLabs)
    End Sub

    Private Sub mnuSetupLithology_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetupLithology.Click
        ShowChild(frmSetupLithology)
    End Sub

    Private Sub mnuSetupMinerals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetupMinerals.Click
        ShowChild(frmSetupMinerals)
    End Sub

    Private Sub mnuSetupPanels_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetupPanels.Click
        ShowChild(frmSetupPanels)
    End Sub

    Private Sub mnuSetupPersonTypes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetupPersonTypes.Click
        ShowChild(frmSetupPersonTypes)
    End Sub

    Private Sub mnuSetupPersons_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetupPersons.Click
        ShowChild(frmSetupPersons)
    End Sub

    Private Sub mnuSetupProjects_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetupProjects.Click
        ShowChild(frmSetupProjects)
    End Sub

    Private Sub mnuSetupProjectsPhases_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetupProjectsPhases.Click
        ShowChild(frmSetupProjectsPhases)
    End Sub

    Private Sub mnuSetupReefs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetupReefs.Click
        ShowChild(frmSetupReefs)
    End Sub

    Private Sub mnuSetupRodTypes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetupRodTypes.Click
        ShowChild(frmSetupRodTypes)
    End Sub

    Private Sub mnuSetupStratigraphyTypes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetupStratigraphyTypes.Click
        ShowChild(frmSetupStratigraphyTypes)
    End Sub

    Private Sub mnuSetupUnitsOfMeasures_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetupUnitsOfMeasures.Click
        ShowChild(frmSetupUnitsOfMeasures)
    End Sub

    Private Sub mnuSetupUnitsOfMeasuresTypes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetupUnitsOfMeasuresTypes.Click
        ShowChild(frmSetupUnitsOfMeasuresTypes)
    End Sub

    Private Sub mnuSetupUserDefinedFields_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetupUserDefinedFields.Click
        ShowChild(frmSetupUserDefinedFields)
    End Sub

    Private Sub mnuSetupUserDefinedGeologyFields_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetupUserDefinedGeologyFields.Click
        ShowChild(frmSetupUserDefinedGeologyFields)
    End Sub

    Private Sub mnuSetupValidations_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetupValidations.Click
        ShowChild(frmSetupValidations)
    End Sub

    Private Sub mnuSetupWorkingPlaces_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetupWorkingPlaces.Click
        ShowChild(frmSetupWorkingPlaces)
    End Sub

    ''' <summary>
    ''' Closing the MDI parent also closes every open child, and each child's closing events run
    ''' first.
    ''' </summary>
    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        Me.Close()
    End Sub
End Class
