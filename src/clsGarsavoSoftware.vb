Imports System.Data.SqlClient

''' <summary>
''' The program's data helper: runs statements on a connection string, builds SQL literals,
''' looks up the codes of the items the screens show by their text, and reads the data
''' connections listed in Settings.ini.
''' </summary>
Public Class clsGarsavoSoftware

    Public Function GetData(ByVal psSql As String, ByVal psConnectionString As String, ByVal ParamArray poParams() As Object) As SqlDataReader
        'Purpose: run a statement, its values as parameters (name, value pairs, Nothing as NULL), and return its reader, already moved to the first row
        Dim loConn As New SqlConnection(psConnectionString)
        loConn.Open()
        Dim loCmd As New SqlCommand(psSql, loConn)
        For i As Integer = 0 To poParams.Length - 1 Step 2
            loCmd.Parameters.AddWithValue(poParams(i), If(poParams(i + 1), DBNull.Value))
        Next
        Dim loReader As SqlDataReader = loCmd.ExecuteReader(CommandBehavior.CloseConnection)
        loReader.Read()
        Return loReader
    End Function

    Public Sub DoDataCommand(ByVal psSql As String, ByVal psConnectionString As String)
        'Purpose: run a statement that returns no rows
        Using loConn As New SqlConnection(psConnectionString)
            loConn.Open()
            Dim loCmd As New SqlCommand(psSql, loConn)
            loCmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Function CheckNull(ByVal psValue As String, ByVal pbIsString As Boolean) As String
        'Purpose: the SQL literal of an optional value: NULL when it is empty (a look-up that found nothing gives the empty Guid)
        If psValue Is Nothing OrElse psValue.Trim = "" OrElse psValue = Guid.Empty.ToString Then
            Return "NULL"
        ElseIf pbIsString Then
            Return "'" & psValue.Replace("'", "''") & "'"
        Else
            Return psValue
        End If
    End Function

    Public Function EncryptString(ByVal psText As String) As String
        'Purpose: the form of a password that is stored and sent: SHA-256 of its UTF-8 bytes, as lowercase hex
        Using loSha As System.Security.Cryptography.SHA256 = System.Security.Cryptography.SHA256.Create()
            Dim lbHash() As Byte = loSha.ComputeHash(System.Text.Encoding.UTF8.GetBytes(psText))
            Return BitConverter.ToString(lbHash).Replace("-", "").ToLowerInvariant()
        End Using
    End Function

#Region "Data connections"
    Private Function ReadDataConnections(ByVal psIniPath As String) As List(Of String())
        'Each line "name=connection string" of Settings.ini is one data connection; ; starts a comment
        Dim loList As New List(Of String())
        For Each lsLine As String In System.IO.File.ReadAllLines(psIniPath)
            Dim liPos As Integer = lsLine.IndexOf("="c)
            If liPos > 0 AndAlso Not lsLine.TrimStart.StartsWith(";") Then
                loList.Add(New String() {lsLine.Substring(0, liPos).Trim, lsLine.Substring(liPos + 1).Trim})
            End If
        Next
        Return loList
    End Function

    Public Sub GetDataConnectionList(ByVal psFolder As String, ByVal pcmbList As ComboBox)
        'Purpose: fill the combo with the names of the data connections in psFolder\Settings.ini
        pcmbList.Items.Clear()
        For Each lsEntry As String() In ReadDataConnections(psFolder & "\Settings.ini")
            pcmbList.Items.Add(lsEntry(0))
        Next
    End Sub

    Public Function GetDataConnectionString(ByVal psIniPath As String, ByVal piIndex As Integer) As String
        'Purpose: the connection string of entry piIndex, in the order GetDataConnectionList lists them
        Return ReadDataConnections(psIniPath)(piIndex)(1)
    End Function
#End Region

#Region "Look-ups"
    Private Function LookupValue(ByVal psSql As String, ByVal piColumn As Integer, ByVal ParamArray poParams() As Object) As Object
        'Runs a spGetX call with its values as parameters (name, value pairs) and returns column
        'piColumn of the first row, or Nothing when there is none
        Using loReader As SqlDataReader = GetData(psSql, frmMain.gsDataConnectionString, poParams)
            If loReader.HasRows AndAlso Not IsDBNull(loReader(piColumn)) Then Return loReader(piColumn)
        End Using
        Return Nothing
    End Function

    Private Function LookupCde(ByVal psSql As String, ByVal ParamArray poParams() As Object) As Guid
        'The code (column 0) of the first matching row; the empty Guid when none matches
        Return CType(LookupValue(psSql, 0, poParams), Guid)
    End Function

    Public Function GetUomCde(ByVal psDesc As String) As Guid
        'Code of the unit of measure shown as psDesc
        Return LookupCde(" spGetUnitsOfMeasure NULL, @UomDesc, NULL ", "@UomDesc", psDesc)
    End Function

    Public Function GetUomTypeDesc(ByVal puUomTypeCde As Object) As String
        'Description of the unit-of-measure type with code puUomTypeCde
        Dim loValue As Object = LookupValue(" spGetUnitsOfMeasureTypes @uomTypeCde, NULL ", 1, "@uomTypeCde", puUomTypeCde)
        Return If(loValue Is Nothing, "", loValue.ToString)
    End Function

    Public Function GetProjectPhaseCde(ByVal puProjectCde As Guid, ByVal psPhaseDesc As String) As Guid
        'Code of the phase shown as psPhaseDesc of the project puProjectCde
        Return LookupCde(" spGetProjectsPhases NULL, @projectCde, @phaseDesc ", "@projectCde", puProjectCde, "@phaseDesc", psPhaseDesc)
    End Function

    Public Function GetFarmCde(ByVal psFarmDesc As String, ByVal psFarmNo As String, ByVal psFarmPortion As String, ByVal psFarmPortionNo As String) As Guid
        'Code of the farm shown as psFarmDesc; the other values narrow it where given
        Return LookupCde(" spGetFarms NULL, @farmDesc, @farmNo, @farmPortion, @farmPortionNo ", "@farmDesc", psFarmDesc, "@farmNo", psFarmNo, "@farmPortion", psFarmPortion, "@farmPortionNo", psFarmPortionNo)
    End Function

    Public Function GetPersonCde(ByVal psSurname As String, ByVal psFirstName As String) As Guid
        'Code of the person with this surname and first name
        Return LookupCde(" spGetPersons NULL, @surname, @firstName, NULL, NULL ", "@surname", psSurname, "@firstName", psFirstName)
    End Function

    Public Function GetPersonCdeByCombination(ByVal psCombination As String) As Guid
        'Code of the person shown as "surname, firstName"
        Dim liPos As Integer = psCombination.IndexOf(", ")
        If liPos < 0 Then Return Guid.Empty
        Return GetPersonCde(psCombination.Substring(0, liPos), psCombination.Substring(liPos + 2))
    End Function

    Public Function GetUomTypeCde(ByVal psDesc As String) As Guid
        'Code of the unit-of-measure type shown as psDesc
        Return LookupCde(" spGetUnitsOfMeasureTypes NULL, @desc ", "@desc", psDesc)
    End Function

    Public Function GetProjectCde(ByVal psDesc As String) As Guid
        'Code of the project shown as psDesc
        Return LookupCde(" spGetProjects NULL, @desc ", "@desc", psDesc)
    End Function

    Public Function GetWorkingPlaceCde(ByVal psDesc As String) As Guid
        'Code of the working place shown as psDesc
        Return LookupCde(" spGetWorkingPlaces NULL, @desc, NULL, NULL ", "@desc", psDesc)
    End Function

    Public Function GetCompaniesCde(ByVal psDesc As String) As Guid
        'Code of the company shown as psDesc
        Return LookupCde(" spGetCompanies NULL, @desc ", "@desc", psDesc)
    End Function

    Public Function GetSurveyMethodCde(ByVal psDesc As String) As Guid
        'Code of the survey method shown as psDesc
        Return LookupCde(" spGetSurveyMethods NULL, @desc ", "@desc", psDesc)
    End Function

    Public Function GetBoreholeTypeCde(ByVal psDesc As String) As Guid
        'Code of the borehole type shown as psDesc
        Return LookupCde(" spGetBoreholeTypes NULL, @desc ", "@desc", psDesc)
    End Function

    Public Function GetCoordinateSystemsCde(ByVal psDesc As String) As Guid
        'Code of the coordinate system shown as psDesc
        Return LookupCde(" spGetCoordinateSystems NULL, @desc ", "@desc", psDesc)
    End Function

    Public Function GetReefCde(ByVal psDesc As String) As Guid
        'Code of the reef, by its description shown as psDesc
        Return LookupCde(" spGetReefs NULL, @desc ", "@desc", psDesc)
    End Function

    Public Function GetReefCdeByReefName(ByVal psDesc As String) As Guid
        'Code of the reef, by its name shown as psDesc
        Return LookupCde(" spGetReefs NULL, NULL, @desc ", "@desc", psDesc)
    End Function

    Public Function GetLithologyCde(ByVal psDesc As String) As Guid
        'Code of the lithology shown as psDesc
        Return LookupCde(" spGetLithology NULL, @desc ", "@desc", psDesc)
    End Function

    Public Function GetStratigraphyTypeCde(ByVal psDesc As String) As Guid
        'Code of the stratigraphy type shown as psDesc
        Return LookupCde(" spGetStratigraphyTypes NULL, @desc, NULL ", "@desc", psDesc)
    End Function

    Public Function GetStratificationCde(ByVal psDesc As String) As Guid
        'Code of the stratification shown as psDesc
        Return LookupCde(" spGetStratification NULL, @desc ", "@desc", psDesc)
    End Function

    Public Function GetRodTypeCde(ByVal psDesc As String) As Guid
        'Code of the rod type shown as psDesc
        Return LookupCde(" spGetRodTypes NULL, @desc ", "@desc", psDesc)
    End Function

    Public Function GetPersonTypeCde(ByVal psDesc As String) As Guid
        'Code of the person type shown as psDesc
        Return LookupCde(" spGetPersonTypes NULL, @desc ", "@desc", psDesc)
    End Function

    Public Function GetUserCde(ByVal psDesc As String) As Guid
        'Code of the user shown as psDesc
        Return LookupCde(" spGetUsers NULL, @desc ", "@desc", psDesc)
    End Function

    Public Function GetMineralCde(ByVal psDesc As String) As Guid
        'Code of the mineral, by its description shown as psDesc
        Return LookupCde(" spGetMinerals NULL, NULL, @desc ", "@desc", psDesc)
    End Function

    Public Function GetMineralCdeByAbbr(ByVal psDesc As String) As Guid
        'Code of the mineral, by its abbreviation shown as psDesc
        Return LookupCde(" spGetMinerals NULL, @desc ", "@desc", psDesc)
    End Function

    Public Function GetMineralTypeCde(ByVal psDesc As String) As Guid
        'Code of the mineral type shown as psDesc
        Return LookupCde(" spGetMineralTypes NULL, @desc ", "@desc", psDesc)
    End Function

    Public Function GetCoreBearingAngleTypeCde(ByVal psDesc As String) As Guid
        'Code of the core-bearing-angle type shown as psDesc
        Return LookupCde(" spGetCoreBearingAngleTypes NULL, @desc ", "@desc", psDesc)
    End Function

    Public Function GetPanelCde(ByVal psDesc As String) As Guid
        'Code of the panel shown as psDesc
        Return LookupCde(" spGetPanels NULL, @desc ", "@desc", psDesc)
    End Function

    Public Function GetShaftCde(ByVal psDesc As String) As Guid
        'Code of the shaft shown as psDesc
        Return LookupCde(" spGetShafts NULL, @desc ", "@desc", psDesc)
    End Function

    Public Function GetLevelCde(ByVal psDesc As String) As Guid
        'Code of the level shown as psDesc
        Return LookupCde(" spGetLevels NULL, @desc ", "@desc", psDesc)
    End Function

    Public Function GetLineCde(ByVal psDesc As String) As Guid
        'Code of the line shown as psDesc
        Return LookupCde(" spGetLines NULL, @desc ", "@desc", psDesc)
    End Function

    Public Function GetDirectionCde(ByVal psDesc As String) As Guid
        'Code of the direction shown as psDesc
        Return LookupCde(" spGetDirections NULL, @desc ", "@desc", psDesc)
    End Function

    Public Function GetPebbleAssemblageCde(ByVal psDesc As String) As Guid
        'Code of the pebble assemblage shown as psDesc
        Return LookupCde(" spGetPebbleAssemblage NULL, @desc ", "@desc", psDesc)
    End Function

    Public Function GetPebbleColouringCde(ByVal psDesc As String) As Guid
        'Code of the pebble colouring shown as psDesc
        Return LookupCde(" spGetPebbleColouring NULL, @desc ", "@desc", psDesc)
    End Function

    Public Function GetPebbleContactCde(ByVal psDesc As String) As Guid
        'Code of the pebble contact shown as psDesc
        Return LookupCde(" spGetPebbleContact NULL, @desc ", "@desc", psDesc)
    End Function

    Public Function GetPebbleGradingCde(ByVal psDesc As String) As Guid
        'Code of the pebble grading shown as psDesc
        Return LookupCde(" spGetPebbleGrading NULL, @desc ", "@desc", psDesc)
    End Function

    Public Function GetPebbleMaturityCde(ByVal psDesc As String) As Guid
        'Code of the pebble maturity shown as psDesc
        Return LookupCde(" spGetPebbleMaturity NULL, @desc ", "@desc", psDesc)
    End Function

    Public Function GetPebbleOccurrenceCde(ByVal psDesc As String) As Guid
        'Code of the pebble occurrence shown as psDesc
        Return LookupCde(" spGetPebbleOccurrence NULL, @desc ", "@desc", psDesc)
    End Function

    Public Function GetPebblePackingCde(ByVal psDesc As String) As Guid
        'Code of the pebble packing shown as psDesc
        Return LookupCde(" spGetPebblePacking NULL, @desc ", "@desc", psDesc)
    End Function

    Public Function GetPebblePositionCde(ByVal psDesc As String) As Guid
        'Code of the pebble position shown as psDesc
        Return LookupCde(" spGetPebblePosition NULL, @desc ", "@desc", psDesc)
    End Function

    Public Function GetPebbleRoundnessCde(ByVal psDesc As String) As Guid
        'Code of the pebble roundness shown as psDesc
        Return LookupCde(" spGetPebbleRoundness NULL, @desc ", "@desc", psDesc)
    End Function

    Public Function GetPebbleSortingCde(ByVal psDesc As String) As Guid
        'Code of the pebble sorting shown as psDesc
        Return LookupCde(" spGetPebbleSorting NULL, @desc ", "@desc", psDesc)
    End Function

    Public Function GetPebbleWeatheringCde(ByVal psDesc As String) As Guid
        'Code of the pebble weathering shown as psDesc
        Return LookupCde(" spGetPebbleWeathering NULL, @desc ", "@desc", psDesc)
    End Function
#End Region
End Class
