Option Strict Off
Option Explicit On

Namespace GarsavoSoftwareDataSetTableAdapters

    '''<summary>
    '''Runs a stored procedure on the signed-in connection and fills a typed table with its rows.
    '''Parameters are sent in the order given; an argument without a value is sent as NULL.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend NotInheritable Class StoredProcedureAdapter

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub New()
            MyBase.New
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Shared Function Parameter(ByVal name As String, ByVal dbType As Global.System.Data.SqlDbType, ByVal value As Object) As Global.System.Data.SqlClient.SqlParameter
            Dim param As Global.System.Data.SqlClient.SqlParameter = New Global.System.Data.SqlClient.SqlParameter(name, dbType)
            If (dbType = Global.System.Data.SqlDbType.VarBinary) Then
                param.Size = -1
            End If
            If (value Is Nothing) Then
                param.Value = Global.System.DBNull.Value
            Else
                param.Value = value
            End If
            Return param
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Shared Function Fill(ByVal dataTable As Global.System.Data.DataTable, ByVal clearBeforeFill As Boolean, ByVal procedureName As String, ByVal ParamArray parameters() As Global.System.Data.SqlClient.SqlParameter) As Integer
            Using connection As Global.System.Data.SqlClient.SqlConnection = New Global.System.Data.SqlClient.SqlConnection(Global.LanveDex.My.Settings.UserMyConnectionString)
                Using command As Global.System.Data.SqlClient.SqlCommand = New Global.System.Data.SqlClient.SqlCommand(procedureName, connection)
                    command.CommandType = Global.System.Data.CommandType.StoredProcedure
                    command.Parameters.AddRange(parameters)
                    Using adapter As Global.System.Data.SqlClient.SqlDataAdapter = New Global.System.Data.SqlClient.SqlDataAdapter(command)
                        If (clearBeforeFill = true) Then
                            dataTable.Clear
                        End If
                        Return adapter.Fill(dataTable)
                    End Using
                End Using
            End Using
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class spGetCollars_RangeTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As GarsavoSoftwareDataSet.spGetCollars_RangeDataTable, ByVal rowStart As Global.System.Nullable(Of Integer), ByVal rowEnd As Global.System.Nullable(Of Integer)) As Integer
            Return StoredProcedureAdapter.Fill(dataTable, Me.ClearBeforeFill, "spGetCollars_Range",  _
                        StoredProcedureAdapter.Parameter("@rowStart", Global.System.Data.SqlDbType.Int, rowStart),  _
                        StoredProcedureAdapter.Parameter("@rowEnd", Global.System.Data.SqlDbType.Int, rowEnd))
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class spGetAssaysTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As GarsavoSoftwareDataSet.spGetAssaysDataTable, ByVal assayCde As Global.System.Nullable(Of Global.System.Guid), ByVal collarCde As Global.System.Nullable(Of Global.System.Guid)) As Integer
            Return StoredProcedureAdapter.Fill(dataTable, Me.ClearBeforeFill, "spGetAssays",  _
                        StoredProcedureAdapter.Parameter("@assayCde", Global.System.Data.SqlDbType.UniqueIdentifier, assayCde),  _
                        StoredProcedureAdapter.Parameter("@collarCde", Global.System.Data.SqlDbType.UniqueIdentifier, collarCde))
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class spGetAssaysGradesTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As GarsavoSoftwareDataSet.spGetAssaysGradesDataTable, ByVal gradeCde As Global.System.Nullable(Of Global.System.Guid), ByVal assayCde As Global.System.Nullable(Of Global.System.Guid)) As Integer
            Return StoredProcedureAdapter.Fill(dataTable, Me.ClearBeforeFill, "spGetAssaysGrades",  _
                        StoredProcedureAdapter.Parameter("@gradeCde", Global.System.Data.SqlDbType.UniqueIdentifier, gradeCde),  _
                        StoredProcedureAdapter.Parameter("@assayCde", Global.System.Data.SqlDbType.UniqueIdentifier, assayCde))
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class spGetCoreInfoTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As GarsavoSoftwareDataSet.spGetCoreInfoDataTable, ByVal coreCde As Global.System.Nullable(Of Global.System.Guid), ByVal collarCde As Global.System.Nullable(Of Global.System.Guid), ByVal boreholeID As String, ByVal dFrom As Global.System.Nullable(Of Single)) As Integer
            Return StoredProcedureAdapter.Fill(dataTable, Me.ClearBeforeFill, "spGetCoreInfo",  _
                        StoredProcedureAdapter.Parameter("@coreCde", Global.System.Data.SqlDbType.UniqueIdentifier, coreCde),  _
                        StoredProcedureAdapter.Parameter("@collarCde", Global.System.Data.SqlDbType.UniqueIdentifier, collarCde),  _
                        StoredProcedureAdapter.Parameter("@boreholeID", Global.System.Data.SqlDbType.NVarChar, boreholeID),  _
                        StoredProcedureAdapter.Parameter("@dFrom", Global.System.Data.SqlDbType.Real, dFrom))
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class spGetGeologyTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As GarsavoSoftwareDataSet.spGetGeologyDataTable, ByVal geologyCde As Global.System.Nullable(Of Global.System.Guid), ByVal collarCde As Global.System.Nullable(Of Global.System.Guid)) As Integer
            Return StoredProcedureAdapter.Fill(dataTable, Me.ClearBeforeFill, "spGetGeology",  _
                        StoredProcedureAdapter.Parameter("@geologyCde", Global.System.Data.SqlDbType.UniqueIdentifier, geologyCde),  _
                        StoredProcedureAdapter.Parameter("@collarCde", Global.System.Data.SqlDbType.UniqueIdentifier, collarCde))
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class spGetRecoveryTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As GarsavoSoftwareDataSet.spGetRecoveryDataTable, ByVal recoveryCde As Global.System.Nullable(Of Global.System.Guid), ByVal collarCde As Global.System.Nullable(Of Global.System.Guid), ByVal boreholeID As String, ByVal dFrom As Global.System.Nullable(Of Single)) As Integer
            Return StoredProcedureAdapter.Fill(dataTable, Me.ClearBeforeFill, "spGetRecovery",  _
                        StoredProcedureAdapter.Parameter("@recoveryCde", Global.System.Data.SqlDbType.UniqueIdentifier, recoveryCde),  _
                        StoredProcedureAdapter.Parameter("@collarCde", Global.System.Data.SqlDbType.UniqueIdentifier, collarCde),  _
                        StoredProcedureAdapter.Parameter("@boreholeID", Global.System.Data.SqlDbType.NVarChar, boreholeID),  _
                        StoredProcedureAdapter.Parameter("@dFrom", Global.System.Data.SqlDbType.Real, dFrom))
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class spGetStratigraphyTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As GarsavoSoftwareDataSet.spGetStratigraphyDataTable, ByVal stratCde As Global.System.Nullable(Of Global.System.Guid), ByVal collarCde As Global.System.Nullable(Of Global.System.Guid), ByVal boreholeID As String, ByVal dFrom As Global.System.Nullable(Of Single)) As Integer
            Return StoredProcedureAdapter.Fill(dataTable, Me.ClearBeforeFill, "spGetStratigraphy",  _
                        StoredProcedureAdapter.Parameter("@stratCde", Global.System.Data.SqlDbType.UniqueIdentifier, stratCde),  _
                        StoredProcedureAdapter.Parameter("@collarCde", Global.System.Data.SqlDbType.UniqueIdentifier, collarCde),  _
                        StoredProcedureAdapter.Parameter("@boreholeID", Global.System.Data.SqlDbType.NVarChar, boreholeID),  _
                        StoredProcedureAdapter.Parameter("@dFrom", Global.System.Data.SqlDbType.Real, dFrom))
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class spGetSurveyDownholeTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As GarsavoSoftwareDataSet.spGetSurveyDownholeDataTable, ByVal surveyDownholeCde As Global.System.Nullable(Of Global.System.Guid), ByVal collarCde As Global.System.Nullable(Of Global.System.Guid), ByVal boreholeID As String) As Integer
            Return StoredProcedureAdapter.Fill(dataTable, Me.ClearBeforeFill, "spGetSurveyDownhole",  _
                        StoredProcedureAdapter.Parameter("@surveyDownholeCde", Global.System.Data.SqlDbType.UniqueIdentifier, surveyDownholeCde),  _
                        StoredProcedureAdapter.Parameter("@collarCde", Global.System.Data.SqlDbType.UniqueIdentifier, collarCde),  _
                        StoredProcedureAdapter.Parameter("@boreholeID", Global.System.Data.SqlDbType.NVarChar, boreholeID))
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class spGetSurveyDownholeWithFromTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As GarsavoSoftwareDataSet.spGetSurveyDownholeWithFromDataTable) As Integer
            Return StoredProcedureAdapter.Fill(dataTable, Me.ClearBeforeFill, "spGetSurveyDownholeWithFrom")
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class spGetCollarsTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As GarsavoSoftwareDataSet.spGetCollarsDataTable, ByVal collarCde As Global.System.Nullable(Of Global.System.Guid), ByVal boreholeID As String, ByVal boreholeOriginalID As String, ByVal deflectionID As String) As Integer
            Return StoredProcedureAdapter.Fill(dataTable, Me.ClearBeforeFill, "spGetCollars",  _
                        StoredProcedureAdapter.Parameter("@collarCde", Global.System.Data.SqlDbType.UniqueIdentifier, collarCde),  _
                        StoredProcedureAdapter.Parameter("@boreholeID", Global.System.Data.SqlDbType.NVarChar, boreholeID),  _
                        StoredProcedureAdapter.Parameter("@boreholeOriginalID", Global.System.Data.SqlDbType.NVarChar, boreholeOriginalID),  _
                        StoredProcedureAdapter.Parameter("@deflectionID", Global.System.Data.SqlDbType.NVarChar, deflectionID))
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class spGetDesurveyTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As GarsavoSoftwareDataSet.spGetDesurveyDataTable, ByVal desurveyCde As Global.System.Nullable(Of Global.System.Guid), ByVal desurveyDesc As String, ByVal userCde As Global.System.Nullable(Of Global.System.Guid), ByVal userDesc As String, ByVal userDtm As Global.System.Nullable(Of Date)) As Integer
            Return StoredProcedureAdapter.Fill(dataTable, Me.ClearBeforeFill, "spGetDesurvey",  _
                        StoredProcedureAdapter.Parameter("@desurveyCde", Global.System.Data.SqlDbType.UniqueIdentifier, desurveyCde),  _
                        StoredProcedureAdapter.Parameter("@desurveyDesc", Global.System.Data.SqlDbType.NVarChar, desurveyDesc),  _
                        StoredProcedureAdapter.Parameter("@userCde", Global.System.Data.SqlDbType.UniqueIdentifier, userCde),  _
                        StoredProcedureAdapter.Parameter("@userDesc", Global.System.Data.SqlDbType.NVarChar, userDesc),  _
                        StoredProcedureAdapter.Parameter("@userDtm", Global.System.Data.SqlDbType.DateTime, userDtm))
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class spGetDesurveyFiltersTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As GarsavoSoftwareDataSet.spGetDesurveyFiltersDataTable, ByVal filterCde As Global.System.Nullable(Of Global.System.Guid), ByVal desurveyCde As Global.System.Nullable(Of Global.System.Guid), ByVal tableName As String) As Integer
            Return StoredProcedureAdapter.Fill(dataTable, Me.ClearBeforeFill, "spGetDesurveyFilters",  _
                        StoredProcedureAdapter.Parameter("@filterCde", Global.System.Data.SqlDbType.UniqueIdentifier, filterCde),  _
                        StoredProcedureAdapter.Parameter("@desurveyCde", Global.System.Data.SqlDbType.UniqueIdentifier, desurveyCde),  _
                        StoredProcedureAdapter.Parameter("@tableName", Global.System.Data.SqlDbType.NVarChar, tableName))
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class spGetMineralsRangesTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As GarsavoSoftwareDataSet.spGetMineralsRangesDataTable, ByVal mineralRangeCde As Global.System.Nullable(Of Global.System.Guid), ByVal mineralCde As Global.System.Nullable(Of Global.System.Guid), ByVal vFrom As Global.System.Nullable(Of Single), ByVal vTo As Global.System.Nullable(Of Single)) As Integer
            Return StoredProcedureAdapter.Fill(dataTable, Me.ClearBeforeFill, "spGetMineralsRanges",  _
                        StoredProcedureAdapter.Parameter("@mineralRangeCde", Global.System.Data.SqlDbType.UniqueIdentifier, mineralRangeCde),  _
                        StoredProcedureAdapter.Parameter("@mineralCde", Global.System.Data.SqlDbType.UniqueIdentifier, mineralCde),  _
                        StoredProcedureAdapter.Parameter("@vFrom", Global.System.Data.SqlDbType.Real, vFrom),  _
                        StoredProcedureAdapter.Parameter("@vTo", Global.System.Data.SqlDbType.Real, vTo))
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class spGetProjectsPhasesTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As GarsavoSoftwareDataSet.spGetProjectsPhasesDataTable, ByVal phaseCde As Global.System.Nullable(Of Global.System.Guid), ByVal projectCde As Global.System.Nullable(Of Global.System.Guid), ByVal phaseDesc As String) As Integer
            Return StoredProcedureAdapter.Fill(dataTable, Me.ClearBeforeFill, "spGetProjectsPhases",  _
                        StoredProcedureAdapter.Parameter("@phaseCde", Global.System.Data.SqlDbType.UniqueIdentifier, phaseCde),  _
                        StoredProcedureAdapter.Parameter("@projectCde", Global.System.Data.SqlDbType.UniqueIdentifier, projectCde),  _
                        StoredProcedureAdapter.Parameter("@phaseDesc", Global.System.Data.SqlDbType.NVarChar, phaseDesc))
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class spGetStratigraphyTypesTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As GarsavoSoftwareDataSet.spGetStratigraphyTypesDataTable, ByVal stratTypeCde As Global.System.Nullable(Of Global.System.Guid), ByVal stratNo As String, ByVal stratDesc As String) As Integer
            Return StoredProcedureAdapter.Fill(dataTable, Me.ClearBeforeFill, "spGetStratigraphyTypes",  _
                        StoredProcedureAdapter.Parameter("@stratTypeCde", Global.System.Data.SqlDbType.UniqueIdentifier, stratTypeCde),  _
                        StoredProcedureAdapter.Parameter("@stratNo", Global.System.Data.SqlDbType.NVarChar, stratNo),  _
                        StoredProcedureAdapter.Parameter("@stratDesc", Global.System.Data.SqlDbType.NVarChar, stratDesc))
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class spUpdateDesurveyUploadFileTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As GarsavoSoftwareDataSet.spUpdateDesurveyUploadFileDataTable, ByVal desurveyCde As Global.System.Nullable(Of Global.System.Guid), ByVal uploadFile() As Byte, ByVal userCde As Global.System.Nullable(Of Global.System.Guid)) As Integer
            Return StoredProcedureAdapter.Fill(dataTable, Me.ClearBeforeFill, "spUpdateDesurveyUploadFile",  _
                        StoredProcedureAdapter.Parameter("@desurveyCde", Global.System.Data.SqlDbType.UniqueIdentifier, desurveyCde),  _
                        StoredProcedureAdapter.Parameter("@uploadFile", Global.System.Data.SqlDbType.VarBinary, uploadFile),  _
                        StoredProcedureAdapter.Parameter("@userCde", Global.System.Data.SqlDbType.UniqueIdentifier, userCde))
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class spUpdateLithologyImageTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As GarsavoSoftwareDataSet.spUpdateLithologyImageDataTable, ByVal lithologyCde As Global.System.Nullable(Of Global.System.Guid), ByVal image() As Byte) As Integer
            Return StoredProcedureAdapter.Fill(dataTable, Me.ClearBeforeFill, "spUpdateLithologyImage",  _
                        StoredProcedureAdapter.Parameter("@lithologyCde", Global.System.Data.SqlDbType.UniqueIdentifier, lithologyCde),  _
                        StoredProcedureAdapter.Parameter("@image", Global.System.Data.SqlDbType.VarBinary, image))
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overridable Overloads Function GetData(ByVal lithologyCde As Global.System.Nullable(Of Global.System.Guid), ByVal image() As Byte) As GarsavoSoftwareDataSet.spUpdateLithologyImageDataTable
            Dim dataTable As GarsavoSoftwareDataSet.spUpdateLithologyImageDataTable = New GarsavoSoftwareDataSet.spUpdateLithologyImageDataTable()
            Me.Fill(dataTable, lithologyCde, image)
            Return dataTable
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class spUpdateStratigraphyTypesImageTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As GarsavoSoftwareDataSet.spUpdateStratigraphyTypesImageDataTable, ByVal stratTypeCde As Global.System.Nullable(Of Global.System.Guid), ByVal image() As Byte) As Integer
            Return StoredProcedureAdapter.Fill(dataTable, Me.ClearBeforeFill, "spUpdateStratigraphyTypesImage",  _
                        StoredProcedureAdapter.Parameter("@stratTypeCde", Global.System.Data.SqlDbType.UniqueIdentifier, stratTypeCde),  _
                        StoredProcedureAdapter.Parameter("@image", Global.System.Data.SqlDbType.VarBinary, image))
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overridable Overloads Function GetData(ByVal stratTypeCde As Global.System.Nullable(Of Global.System.Guid), ByVal image() As Byte) As GarsavoSoftwareDataSet.spUpdateStratigraphyTypesImageDataTable
            Dim dataTable As GarsavoSoftwareDataSet.spUpdateStratigraphyTypesImageDataTable = New GarsavoSoftwareDataSet.spUpdateStratigraphyTypesImageDataTable()
            Me.Fill(dataTable, stratTypeCde, image)
            Return dataTable
        End Function
    End Class

End Namespace
