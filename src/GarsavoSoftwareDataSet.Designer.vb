Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("GarsavoSoftwareDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class GarsavoSoftwareDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablespGetDesurvey As spGetDesurveyDataTable
    
    Private tablespGetDesurveyFilters As spGetDesurveyFiltersDataTable
    
    Private tablespGetFarms As spGetFarmsDataTable
    
    Private tablespGetProjectsPhases As spGetProjectsPhasesDataTable
    
    Private tablespGetWorkingPlaces As spGetWorkingPlacesDataTable
    
    Private tablespGetAssaysGrades As spGetAssaysGradesDataTable
    
    Private tablespUpdateDesurveyUploadFile As spUpdateDesurveyUploadFileDataTable
    
    Private tablespGetCollars_Range As spGetCollars_RangeDataTable
    
    Private tablespGetSurveyDownhole As spGetSurveyDownholeDataTable
    
    Private tablespGetSamplingComposites As spGetSamplingCompositesDataTable
    
    Private tablespGetSurveyDownholeWithFrom As spGetSurveyDownholeWithFromDataTable
    
    Private tablespGetAssays As spGetAssaysDataTable
    
    Private tablespGetMineralsRanges As spGetMineralsRangesDataTable
    
    Private tablespGetStratigraphyTypes As spGetStratigraphyTypesDataTable
    
    Private tablespUpdateStratigraphyTypesImage As spUpdateStratigraphyTypesImageDataTable
    
    Private tablespGetCoreInfo As spGetCoreInfoDataTable
    
    Private tablespUpdateLithologyImage As spUpdateLithologyImageDataTable
    
    Private tablespGetStratigraphy As spGetStratigraphyDataTable
    
    Private tablespGetCollars As spGetCollarsDataTable
    
    Private tablespGetGeology As spGetGeologyDataTable
    
    Private tablespGetRecovery As spGetRecoveryDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("spGetDesurvey")) Is Nothing) Then
                MyBase.Tables.Add(New spGetDesurveyDataTable(ds.Tables("spGetDesurvey")))
            End If
            If (Not (ds.Tables("spGetDesurveyFilters")) Is Nothing) Then
                MyBase.Tables.Add(New spGetDesurveyFiltersDataTable(ds.Tables("spGetDesurveyFilters")))
            End If
            If (Not (ds.Tables("spGetFarms")) Is Nothing) Then
                MyBase.Tables.Add(New spGetFarmsDataTable(ds.Tables("spGetFarms")))
            End If
            If (Not (ds.Tables("spGetProjectsPhases")) Is Nothing) Then
                MyBase.Tables.Add(New spGetProjectsPhasesDataTable(ds.Tables("spGetProjectsPhases")))
            End If
            If (Not (ds.Tables("spGetWorkingPlaces")) Is Nothing) Then
                MyBase.Tables.Add(New spGetWorkingPlacesDataTable(ds.Tables("spGetWorkingPlaces")))
            End If
            If (Not (ds.Tables("spGetAssaysGrades")) Is Nothing) Then
                MyBase.Tables.Add(New spGetAssaysGradesDataTable(ds.Tables("spGetAssaysGrades")))
            End If
            If (Not (ds.Tables("spUpdateDesurveyUploadFile")) Is Nothing) Then
                MyBase.Tables.Add(New spUpdateDesurveyUploadFileDataTable(ds.Tables("spUpdateDesurveyUploadFile")))
            End If
            If (Not (ds.Tables("spGetCollars_Range")) Is Nothing) Then
                MyBase.Tables.Add(New spGetCollars_RangeDataTable(ds.Tables("spGetCollars_Range")))
            End If
            If (Not (ds.Tables("spGetSurveyDownhole")) Is Nothing) Then
                MyBase.Tables.Add(New spGetSurveyDownholeDataTable(ds.Tables("spGetSurveyDownhole")))
            End If
            If (Not (ds.Tables("spGetSamplingComposites")) Is Nothing) Then
                MyBase.Tables.Add(New spGetSamplingCompositesDataTable(ds.Tables("spGetSamplingComposites")))
            End If
            If (Not (ds.Tables("spGetSurveyDownholeWithFrom")) Is Nothing) Then
                MyBase.Tables.Add(New spGetSurveyDownholeWithFromDataTable(ds.Tables("spGetSurveyDownholeWithFrom")))
            End If
            If (Not (ds.Tables("spGetAssays")) Is Nothing) Then
                MyBase.Tables.Add(New spGetAssaysDataTable(ds.Tables("spGetAssays")))
            End If
            If (Not (ds.Tables("spGetMineralsRanges")) Is Nothing) Then
                MyBase.Tables.Add(New spGetMineralsRangesDataTable(ds.Tables("spGetMineralsRanges")))
            End If
            If (Not (ds.Tables("spGetStratigraphyTypes")) Is Nothing) Then
                MyBase.Tables.Add(New spGetStratigraphyTypesDataTable(ds.Tables("spGetStratigraphyTypes")))
            End If
            If (Not (ds.Tables("spUpdateStratigraphyTypesImage")) Is Nothing) Then
                MyBase.Tables.Add(New spUpdateStratigraphyTypesImageDataTable(ds.Tables("spUpdateStratigraphyTypesImage")))
            End If
            If (Not (ds.Tables("spGetCoreInfo")) Is Nothing) Then
                MyBase.Tables.Add(New spGetCoreInfoDataTable(ds.Tables("spGetCoreInfo")))
            End If
            If (Not (ds.Tables("spUpdateLithologyImage")) Is Nothing) Then
                MyBase.Tables.Add(New spUpdateLithologyImageDataTable(ds.Tables("spUpdateLithologyImage")))
            End If
            If (Not (ds.Tables("spGetStratigraphy")) Is Nothing) Then
                MyBase.Tables.Add(New spGetStratigraphyDataTable(ds.Tables("spGetStratigraphy")))
            End If
            If (Not (ds.Tables("spGetCollars")) Is Nothing) Then
                MyBase.Tables.Add(New spGetCollarsDataTable(ds.Tables("spGetCollars")))
            End If
            If (Not (ds.Tables("spGetGeology")) Is Nothing) Then
                MyBase.Tables.Add(New spGetGeologyDataTable(ds.Tables("spGetGeology")))
            End If
            If (Not (ds.Tables("spGetRecovery")) Is Nothing) Then
                MyBase.Tables.Add(New spGetRecoveryDataTable(ds.Tables("spGetRecovery")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spGetDesurvey() As spGetDesurveyDataTable
        Get
            Return Me.tablespGetDesurvey
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spGetDesurveyFilters() As spGetDesurveyFiltersDataTable
        Get
            Return Me.tablespGetDesurveyFilters
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spGetFarms() As spGetFarmsDataTable
        Get
            Return Me.tablespGetFarms
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spGetProjectsPhases() As spGetProjectsPhasesDataTable
        Get
            Return Me.tablespGetProjectsPhases
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spGetWorkingPlaces() As spGetWorkingPlacesDataTable
        Get
            Return Me.tablespGetWorkingPlaces
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spGetAssaysGrades() As spGetAssaysGradesDataTable
        Get
            Return Me.tablespGetAssaysGrades
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spUpdateDesurveyUploadFile() As spUpdateDesurveyUploadFileDataTable
        Get
            Return Me.tablespUpdateDesurveyUploadFile
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spGetCollars_Range() As spGetCollars_RangeDataTable
        Get
            Return Me.tablespGetCollars_Range
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spGetSurveyDownhole() As spGetSurveyDownholeDataTable
        Get
            Return Me.tablespGetSurveyDownhole
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spGetSamplingComposites() As spGetSamplingCompositesDataTable
        Get
            Return Me.tablespGetSamplingComposites
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spGetSurveyDownholeWithFrom() As spGetSurveyDownholeWithFromDataTable
        Get
            Return Me.tablespGetSurveyDownholeWithFrom
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spGetAssays() As spGetAssaysDataTable
        Get
            Return Me.tablespGetAssays
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spGetMineralsRanges() As spGetMineralsRangesDataTable
        Get
            Return Me.tablespGetMineralsRanges
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spGetStratigraphyTypes() As spGetStratigraphyTypesDataTable
        Get
            Return Me.tablespGetStratigraphyTypes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spUpdateStratigraphyTypesImage() As spUpdateStratigraphyTypesImageDataTable
        Get
            Return Me.tablespUpdateStratigraphyTypesImage
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spGetCoreInfo() As spGetCoreInfoDataTable
        Get
            Return Me.tablespGetCoreInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spUpdateLithologyImage() As spUpdateLithologyImageDataTable
        Get
            Return Me.tablespUpdateLithologyImage
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spGetStratigraphy() As spGetStratigraphyDataTable
        Get
            Return Me.tablespGetStratigraphy
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spGetCollars() As spGetCollarsDataTable
        Get
            Return Me.tablespGetCollars
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spGetGeology() As spGetGeologyDataTable
        Get
            Return Me.tablespGetGeology
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property spGetRecovery() As spGetRecoveryDataTable
        Get
            Return Me.tablespGetRecovery
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As GarsavoSoftwareDataSet = CType(MyBase.Clone,GarsavoSoftwareDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("spGetDesurvey")) Is Nothing) Then
                MyBase.Tables.Add(New spGetDesurveyDataTable(ds.Tables("spGetDesurvey")))
            End If
            If (Not (ds.Tables("spGetDesurveyFilters")) Is Nothing) Then
                MyBase.Tables.Add(New spGetDesurveyFiltersDataTable(ds.Tables("spGetDesurveyFilters")))
            End If
            If (Not (ds.Tables("spGetFarms")) Is Nothing) Then
                MyBase.Tables.Add(New spGetFarmsDataTable(ds.Tables("spGetFarms")))
            End If
            If (Not (ds.Tables("spGetProjectsPhases")) Is Nothing) Then
                MyBase.Tables.Add(New spGetProjectsPhasesDataTable(ds.Tables("spGetProjectsPhases")))
            End If
            If (Not (ds.Tables("spGetWorkingPlaces")) Is Nothing) Then
                MyBase.Tables.Add(New spGetWorkingPlacesDataTable(ds.Tables("spGetWorkingPlaces")))
            End If
            If (Not (ds.Tables("spGetAssaysGrades")) Is Nothing) Then
                MyBase.Tables.Add(New spGetAssaysGradesDataTable(ds.Tables("spGetAssaysGrades")))
            End If
            If (Not (ds.Tables("spUpdateDesurveyUploadFile")) Is Nothing) Then
                MyBase.Tables.Add(New spUpdateDesurveyUploadFileDataTable(ds.Tables("spUpdateDesurveyUploadFile")))
            End If
            If (Not (ds.Tables("spGetCollars_Range")) Is Nothing) Then
                MyBase.Tables.Add(New spGetCollars_RangeDataTable(ds.Tables("spGetCollars_Range")))
            End If
            If (Not (ds.Tables("spGetSurveyDownhole")) Is Nothing) Then
                MyBase.Tables.Add(New spGetSurveyDownholeDataTable(ds.Tables("spGetSurveyDownhole")))
            End If
            If (Not (ds.Tables("spGetSamplingComposites")) Is Nothing) Then
                MyBase.Tables.Add(New spGetSamplingCompositesDataTable(ds.Tables("spGetSamplingComposites")))
            End If
            If (Not (ds.Tables("spGetSurveyDownholeWithFrom")) Is Nothing) Then
                MyBase.Tables.Add(New spGetSurveyDownholeWithFromDataTable(ds.Tables("spGetSurveyDownholeWithFrom")))
            End If
            If (Not (ds.Tables("spGetAssays")) Is Nothing) Then
                MyBase.Tables.Add(New spGetAssaysDataTable(ds.Tables("spGetAssays")))
            End If
            If (Not (ds.Tables("spGetMineralsRanges")) Is Nothing) Then
                MyBase.Tables.Add(New spGetMineralsRangesDataTable(ds.Tables("spGetMineralsRanges")))
            End If
            If (Not (ds.Tables("spGetStratigraphyTypes")) Is Nothing) Then
                MyBase.Tables.Add(New spGetStratigraphyTypesDataTable(ds.Tables("spGetStratigraphyTypes")))
            End If
            If (Not (ds.Tables("spUpdateStratigraphyTypesImage")) Is Nothing) Then
                MyBase.Tables.Add(New spUpdateStratigraphyTypesImageDataTable(ds.Tables("spUpdateStratigraphyTypesImage")))
            End If
            If (Not (ds.Tables("spGetCoreInfo")) Is Nothing) Then
                MyBase.Tables.Add(New spGetCoreInfoDataTable(ds.Tables("spGetCoreInfo")))
            End If
            If (Not (ds.Tables("spUpdateLithologyImage")) Is Nothing) Then
                MyBase.Tables.Add(New spUpdateLithologyImageDataTable(ds.Tables("spUpdateLithologyImage")))
            End If
            If (Not (ds.Tables("spGetStratigraphy")) Is Nothing) Then
                MyBase.Tables.Add(New spGetStratigraphyDataTable(ds.Tables("spGetStratigraphy")))
            End If
            If (Not (ds.Tables("spGetCollars")) Is Nothing) Then
                MyBase.Tables.Add(New spGetCollarsDataTable(ds.Tables("spGetCollars")))
            End If
            If (Not (ds.Tables("spGetGeology")) Is Nothing) Then
                MyBase.Tables.Add(New spGetGeologyDataTable(ds.Tables("spGetGeology")))
            End If
            If (Not (ds.Tables("spGetRecovery")) Is Nothing) Then
                MyBase.Tables.Add(New spGetRecoveryDataTable(ds.Tables("spGetRecovery")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
