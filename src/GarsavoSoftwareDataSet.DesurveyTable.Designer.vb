Option Strict Off
Option Explicit On

Partial Public Class GarsavoSoftwareDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablespGetDesurvey = CType(MyBase.Tables("spGetDesurvey"),spGetDesurveyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespGetDesurvey) Is Nothing) Then
                Me.tablespGetDesurvey.InitVars
            End If
        End If
        Me.tablespGetDesurveyFilters = CType(MyBase.Tables("spGetDesurveyFilters"),spGetDesurveyFiltersDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespGetDesurveyFilters) Is Nothing) Then
                Me.tablespGetDesurveyFilters.InitVars
            End If
        End If
        Me.tablespGetFarms = CType(MyBase.Tables("spGetFarms"),spGetFarmsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespGetFarms) Is Nothing) Then
                Me.tablespGetFarms.InitVars
            End If
        End If
        Me.tablespGetProjectsPhases = CType(MyBase.Tables("spGetProjectsPhases"),spGetProjectsPhasesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespGetProjectsPhases) Is Nothing) Then
                Me.tablespGetProjectsPhases.InitVars
            End If
        End If
        Me.tablespGetWorkingPlaces = CType(MyBase.Tables("spGetWorkingPlaces"),spGetWorkingPlacesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespGetWorkingPlaces) Is Nothing) Then
                Me.tablespGetWorkingPlaces.InitVars
            End If
        End If
        Me.tablespGetAssaysGrades = CType(MyBase.Tables("spGetAssaysGrades"),spGetAssaysGradesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespGetAssaysGrades) Is Nothing) Then
                Me.tablespGetAssaysGrades.InitVars
            End If
        End If
        Me.tablespUpdateDesurveyUploadFile = CType(MyBase.Tables("spUpdateDesurveyUploadFile"),spUpdateDesurveyUploadFileDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespUpdateDesurveyUploadFile) Is Nothing) Then
                Me.tablespUpdateDesurveyUploadFile.InitVars
            End If
        End If
        Me.tablespGetCollars_Range = CType(MyBase.Tables("spGetCollars_Range"),spGetCollars_RangeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespGetCollars_Range) Is Nothing) Then
                Me.tablespGetCollars_Range.InitVars
            End If
        End If
        Me.tablespGetSurveyDownhole = CType(MyBase.Tables("spGetSurveyDownhole"),spGetSurveyDownholeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespGetSurveyDownhole) Is Nothing) Then
                Me.tablespGetSurveyDownhole.InitVars
            End If
        End If
        Me.tablespGetSamplingComposites = CType(MyBase.Tables("spGetSamplingComposites"),spGetSamplingCompositesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespGetSamplingComposites) Is Nothing) Then
                Me.tablespGetSamplingComposites.InitVars
            End If
        End If
        Me.tablespGetSurveyDownholeWithFrom = CType(MyBase.Tables("spGetSurveyDownholeWithFrom"),spGetSurveyDownholeWithFromDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespGetSurveyDownholeWithFrom) Is Nothing) Then
                Me.tablespGetSurveyDownholeWithFrom.InitVars
            End If
        End If
        Me.tablespGetAssays = CType(MyBase.Tables("spGetAssays"),spGetAssaysDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespGetAssays) Is Nothing) Then
                Me.tablespGetAssays.InitVars
            End If
        End If
        Me.tablespGetMineralsRanges = CType(MyBase.Tables("spGetMineralsRanges"),spGetMineralsRangesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespGetMineralsRanges) Is Nothing) Then
                Me.tablespGetMineralsRanges.InitVars
            End If
        End If
        Me.tablespGetStratigraphyTypes = CType(MyBase.Tables("spGetStratigraphyTypes"),spGetStratigraphyTypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespGetStratigraphyTypes) Is Nothing) Then
                Me.tablespGetStratigraphyTypes.InitVars
            End If
        End If
        Me.tablespUpdateStratigraphyTypesImage = CType(MyBase.Tables("spUpdateStratigraphyTypesImage"),spUpdateStratigraphyTypesImageDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespUpdateStratigraphyTypesImage) Is Nothing) Then
                Me.tablespUpdateStratigraphyTypesImage.InitVars
            End If
        End If
        Me.tablespGetCoreInfo = CType(MyBase.Tables("spGetCoreInfo"),spGetCoreInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespGetCoreInfo) Is Nothing) Then
                Me.tablespGetCoreInfo.InitVars
            End If
        End If
        Me.tablespUpdateLithologyImage = CType(MyBase.Tables("spUpdateLithologyImage"),spUpdateLithologyImageDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespUpdateLithologyImage) Is Nothing) Then
                Me.tablespUpdateLithologyImage.InitVars
            End If
        End If
        Me.tablespGetStratigraphy = CType(MyBase.Tables("spGetStratigraphy"),spGetStratigraphyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespGetStratigraphy) Is Nothing) Then
                Me.tablespGetStratigraphy.InitVars
            End If
        End If
        Me.tablespGetCollars = CType(MyBase.Tables("spGetCollars"),spGetCollarsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespGetCollars) Is Nothing) Then
                Me.tablespGetCollars.InitVars
            End If
        End If
        Me.tablespGetGeology = CType(MyBase.Tables("spGetGeology"),spGetGeologyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespGetGeology) Is Nothing) Then
                Me.tablespGetGeology.InitVars
            End If
        End If
        Me.tablespGetRecovery = CType(MyBase.Tables("spGetRecovery"),spGetRecoveryDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespGetRecovery) Is Nothing) Then
                Me.tablespGetRecovery.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "GarsavoSoftwareDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/GarsavoSoftwareDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablespGetDesurvey = New spGetDesurveyDataTable()
        MyBase.Tables.Add(Me.tablespGetDesurvey)
        Me.tablespGetDesurveyFilters = New spGetDesurveyFiltersDataTable()
        MyBase.Tables.Add(Me.tablespGetDesurveyFilters)
        Me.tablespGetFarms = New spGetFarmsDataTable()
        MyBase.Tables.Add(Me.tablespGetFarms)
        Me.tablespGetProjectsPhases = New spGetProjectsPhasesDataTable()
        MyBase.Tables.Add(Me.tablespGetProjectsPhases)
        Me.tablespGetWorkingPlaces = New spGetWorkingPlacesDataTable()
        MyBase.Tables.Add(Me.tablespGetWorkingPlaces)
        Me.tablespGetAssaysGrades = New spGetAssaysGradesDataTable()
        MyBase.Tables.Add(Me.tablespGetAssaysGrades)
        Me.tablespUpdateDesurveyUploadFile = New spUpdateDesurveyUploadFileDataTable()
        MyBase.Tables.Add(Me.tablespUpdateDesurveyUploadFile)
        Me.tablespGetCollars_Range = New spGetCollars_RangeDataTable()
        MyBase.Tables.Add(Me.tablespGetCollars_Range)
        Me.tablespGetSurveyDownhole = New spGetSurveyDownholeDataTable()
        MyBase.Tables.Add(Me.tablespGetSurveyDownhole)
        Me.tablespGetSamplingComposites = New spGetSamplingCompositesDataTable()
        MyBase.Tables.Add(Me.tablespGetSamplingComposites)
        Me.tablespGetSurveyDownholeWithFrom = New spGetSurveyDownholeWithFromDataTable()
        MyBase.Tables.Add(Me.tablespGetSurveyDownholeWithFrom)
        Me.tablespGetAssays = New spGetAssaysDataTable()
        MyBase.Tables.Add(Me.tablespGetAssays)
        Me.tablespGetMineralsRanges = New spGetMineralsRangesDataTable()
        MyBase.Tables.Add(Me.tablespGetMineralsRanges)
        Me.tablespGetStratigraphyTypes = New spGetStratigraphyTypesDataTable()
        MyBase.Tables.Add(Me.tablespGetStratigraphyTypes)
        Me.tablespUpdateStratigraphyTypesImage = New spUpdateStratigraphyTypesImageDataTable()
        MyBase.Tables.Add(Me.tablespUpdateStratigraphyTypesImage)
        Me.tablespGetCoreInfo = New spGetCoreInfoDataTable()
        MyBase.Tables.Add(Me.tablespGetCoreInfo)
        Me.tablespUpdateLithologyImage = New spUpdateLithologyImageDataTable()
        MyBase.Tables.Add(Me.tablespUpdateLithologyImage)
        Me.tablespGetStratigraphy = New spGetStratigraphyDataTable()
        MyBase.Tables.Add(Me.tablespGetStratigraphy)
        Me.tablespGetCollars = New spGetCollarsDataTable()
        MyBase.Tables.Add(Me.tablespGetCollars)
        Me.tablespGetGeology = New spGetGeologyDataTable()
        MyBase.Tables.Add(Me.tablespGetGeology)
        Me.tablespGetRecovery = New spGetRecoveryDataTable()
        MyBase.Tables.Add(Me.tablespGetRecovery)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializespGetDesurvey() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializespGetDesurveyFilters() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializespGetFarms() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializespGetProjectsPhases() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializespGetWorkingPlaces() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializespGetAssaysGrades() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializespUpdateDesurveyUploadFile() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializespGetCollars_Range() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializespGetSurveyDownhole() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializespGetSamplingComposites() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializespGetSurveyDownholeWithFrom() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializespGetAssays() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializespGetMineralsRanges() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializespGetStratigraphyTypes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializespUpdateStratigraphyTypesImage() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializespGetCoreInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializespUpdateLithologyImage() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializespGetStratigraphy() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializespGetCollars() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializespGetGeology() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializespGetRecovery() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As GarsavoSoftwareDataSet = New GarsavoSoftwareDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class spGetDesurveyDataTable
        Inherits Global.System.Data.TypedTableBase(Of spGetDesurveyRow)
        
        Private columndesurveyCde As Global.System.Data.DataColumn
        
        Private columndesurveyDesc As Global.System.Data.DataColumn
        
        Private columnuserCde As Global.System.Data.DataColumn
        
        Private columnuserDesc As Global.System.Data.DataColumn
        
        Private columnuserDtm As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "spGetDesurvey"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property desurveyCdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesurveyCde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property desurveyDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesurveyDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property userCdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuserCde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property userDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuserDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property userDtmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuserDtm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spGetDesurveyRow
            Get
                Return CType(Me.Rows(index),spGetDesurveyRow)
            End Get
        End Property
        
        Public Event spGetDesurveyRowChanging As spGetDesurveyRowChangeEventHandler
        
        Public Event spGetDesurveyRowChanged As spGetDesurveyRowChangeEventHandler
        
        Public Event spGetDesurveyRowDeleting As spGetDesurveyRowChangeEventHandler
        
        Public Event spGetDesurveyRowDeleted As spGetDesurveyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddspGetDesurveyRow(ByVal row As spGetDesurveyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddspGetDesurveyRow(ByVal desurveyCde As System.Guid, ByVal desurveyDesc As String, ByVal userCde As System.Guid, ByVal userDesc As String, ByVal userDtm As Date) As spGetDesurveyRow
            Dim rowspGetDesurveyRow As spGetDesurveyRow = CType(Me.NewRow,spGetDesurveyRow)
            Dim columnValuesArray() As Object = New Object() {desurveyCde, desurveyDesc, userCde, userDesc, userDtm}
            rowspGetDesurveyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspGetDesurveyRow)
            Return rowspGetDesurveyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBydesurveyCde(ByVal desurveyCde As System.Guid) As spGetDesurveyRow
            Return CType(Me.Rows.Find(New Object() {desurveyCde}),spGetDesurveyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As spGetDesurveyDataTable = CType(MyBase.Clone,spGetDesurveyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New spGetDesurveyDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columndesurveyCde = MyBase.Columns("desurveyCde")
            Me.columndesurveyDesc = MyBase.Columns("desurveyDesc")
            Me.columnuserCde = MyBase.Columns("userCde")
            Me.columnuserDesc = MyBase.Columns("userDesc")
            Me.columnuserDtm = MyBase.Columns("userDtm")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columndesurveyCde = New Global.System.Data.DataColumn("desurveyCde", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesurveyCde)
            Me.columndesurveyDesc = New Global.System.Data.DataColumn("desurveyDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesurveyDesc)
            Me.columnuserCde = New Global.System.Data.DataColumn("userCde", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuserCde)
            Me.columnuserDesc = New Global.System.Data.DataColumn("userDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuserDesc)
            Me.columnuserDtm = New Global.System.Data.DataColumn("userDtm", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuserDtm)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columndesurveyCde}, true))
            Me.columndesurveyCde.AllowDBNull = false
            Me.columndesurveyCde.Unique = true
            Me.columndesurveyDesc.AllowDBNull = false
            Me.columndesurveyDesc.MaxLength = 24
            Me.columnuserCde.AllowDBNull = false
            Me.columnuserDesc.AllowDBNull = false
            Me.columnuserDesc.MaxLength = 48
            Me.columnuserDtm.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewspGetDesurveyRow() As spGetDesurveyRow
            Return CType(Me.NewRow,spGetDesurveyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New spGetDesurveyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spGetDesurveyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.spGetDesurveyRowChangedEvent) Is Nothing) Then
                RaiseEvent spGetDesurveyRowChanged(Me, New spGetDesurveyRowChangeEvent(CType(e.Row,spGetDesurveyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spGetDesurveyRowChangingEvent) Is Nothing) Then
                RaiseEvent spGetDesurveyRowChanging(Me, New spGetDesurveyRowChangeEvent(CType(e.Row,spGetDesurveyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spGetDesurveyRowDeletedEvent) Is Nothing) Then
                RaiseEvent spGetDesurveyRowDeleted(Me, New spGetDesurveyRowChangeEvent(CType(e.Row,spGetDesurveyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spGetDesurveyRowDeletingEvent) Is Nothing) Then
                RaiseEvent spGetDesurveyRowDeleting(Me, New spGetDesurveyRowChangeEvent(CType(e.Row,spGetDesurveyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovespGetDesurveyRow(ByVal row As spGetDesurveyRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
