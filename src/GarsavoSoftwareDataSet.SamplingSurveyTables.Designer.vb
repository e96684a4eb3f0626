Partial Public Class GarsavoSoftwareDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spGetCollars_RangeDataTable
        Inherits Global.System.Data.TypedTableBase(Of spGetCollars_RangeRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As GarsavoSoftwareDataSet = New GarsavoSoftwareDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "spGetCollars_RangeDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class spGetSurveyDownholeDataTable
        Inherits Global.System.Data.TypedTableBase(Of spGetSurveyDownholeRow)
        
        Private columnsurveyDownholeCde As Global.System.Data.DataColumn
        
        Private columncollarCde As Global.System.Data.DataColumn
        
        Private columnboreholeID As Global.System.Data.DataColumn
        
        Private columndepth As Global.System.Data.DataColumn
        
        Private columndepthUOMCde As Global.System.Data.DataColumn
        
        Private columnuomDesc As Global.System.Data.DataColumn
        
        Private columnbearing As Global.System.Data.DataColumn
        
        Private columndip As Global.System.Data.DataColumn
        
        Private columnmagneticDecl As Global.System.Data.DataColumn
        
        Private columnisUp As Global.System.Data.DataColumn
        
        Private columncontractorCompanyCde As Global.System.Data.DataColumn
        
        Private columncompanyDesc As Global.System.Data.DataColumn
        
        Private columnuserCde As Global.System.Data.DataColumn
        
        Private columnuserDesc As Global.System.Data.DataColumn
        
        Private columnuserDtm As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "spGetSurveyDownhole"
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
        Public ReadOnly Property surveyDownholeCdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsurveyDownholeCde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property collarCdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncollarCde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property boreholeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnboreholeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property depthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndepth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property depthUOMCdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndepthUOMCde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property uomDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuomDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bearingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbearing
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property magneticDeclColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmagneticDecl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property isUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnisUp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property contractorCompanyCdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncontractorCompanyCde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property companyDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncompanyDesc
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As spGetSurveyDownholeRow
            Get
                Return CType(Me.Rows(index),spGetSurveyDownholeRow)
            End Get
        End Property
        
        Public Event spGetSurveyDownholeRowChanging As spGetSurveyDownholeRowChangeEventHandler
        
        Public Event spGetSurveyDownholeRowChanged As spGetSurveyDownholeRowChangeEventHandler
        
        Public Event spGetSurveyDownholeRowDeleting As spGetSurveyDownholeRowChangeEventHandler
        
        Public Event spGetSurveyDownholeRowDeleted As spGetSurveyDownholeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddspGetSurveyDownholeRow(ByVal row As spGetSurveyDownholeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddspGetSurveyDownholeRow(ByVal surveyDownholeCde As System.Guid, ByVal collarCde As System.Guid, ByVal boreholeID As String, ByVal depth As Single, ByVal depthUOMCde As System.Guid, ByVal uomDesc As String, ByVal bearing As Single, ByVal dip As Single, ByVal magneticDecl As Single, ByVal isUp As Boolean, ByVal contractorCompanyCde As System.Guid, ByVal companyDesc As String, ByVal userCde As System.Guid, ByVal userDesc As String, ByVal userDtm As Date) As spGetSurveyDownholeRow
            Dim rowspGetSurveyDownholeRow As spGetSurveyDownholeRow = CType(Me.NewRow,spGetSurveyDownholeRow)
            Dim columnValuesArray() As Object = New Object() {surveyDownholeCde, collarCde, boreholeID, depth, depthUOMCde, uomDesc, bearing, dip, magneticDecl, isUp, contractorCompanyCde, companyDesc, userCde, userDesc, userDtm}
            rowspGetSurveyDownholeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspGetSurveyDownholeRow)
            Return rowspGetSurveyDownholeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBysurveyDownholeCde(ByVal surveyDownholeCde As System.Guid) As spGetSurveyDownholeRow
            Return CType(Me.Rows.Find(New Object() {surveyDownholeCde}),spGetSurveyDownholeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As spGetSurveyDownholeDataTable = CType(MyBase.Clone,spGetSurveyDownholeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New spGetSurveyDownholeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnsurveyDownholeCde = MyBase.Columns("surveyDownholeCde")
            Me.columncollarCde = MyBase.Columns("collarCde")
            Me.columnboreholeID = MyBase.Columns("boreholeID")
            Me.columndepth = MyBase.Columns("depth")
            Me.columndepthUOMCde = MyBase.Columns("depthUOMCde")
            Me.columnuomDesc = MyBase.Columns("uomDesc")
            Me.columnbearing = MyBase.Columns("bearing")
            Me.columndip = MyBase.Columns("dip")
            Me.columnmagneticDecl = MyBase.Columns("magneticDecl")
            Me.columnisUp = MyBase.Columns("isUp")
            Me.columncontractorCompanyCde = MyBase.Columns("contractorCompanyCde")
            Me.columncompanyDesc = MyBase.Columns("companyDesc")
            Me.columnuserCde = MyBase.Columns("userCde")
            Me.columnuserDesc = MyBase.Columns("userDesc")
            Me.columnuserDtm = MyBase.Columns("userDtm")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnsurveyDownholeCde = New Global.System.Data.DataColumn("surveyDownholeCde", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsurveyDownholeCde)
            Me.columncollarCde = New Global.System.Data.DataColumn("collarCde", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncollarCde)
            Me.columnboreholeID = New Global.System.Data.DataColumn("boreholeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnboreholeID)
            Me.columndepth = New Global.System.Data.DataColumn("depth", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndepth)
            Me.columndepthUOMCde = New Global.System.Data.DataColumn("depthUOMCde", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndepthUOMCde)
            Me.columnuomDesc = New Global.System.Data.DataColumn("uomDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuomDesc)
            Me.columnbearing = New Global.System.Data.DataColumn("bearing", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbearing)
            Me.columndip = New Global.System.Data.DataColumn("dip", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndip)
            Me.columnmagneticDecl = New Global.System.Data.DataColumn("magneticDecl", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmagneticDecl)
            Me.columnisUp = New Global.System.Data.DataColumn("isUp", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnisUp)
            Me.columncontractorCompanyCde = New Global.System.Data.DataColumn("contractorCompanyCde", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontractorCompanyCde)
            Me.columncompanyDesc = New Global.System.Data.DataColumn("companyDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncompanyDesc)
            Me.columnuserCde = New Global.System.Data.DataColumn("userCde", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuserCde)
            Me.columnuserDesc = New Global.System.Data.DataColumn("userDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuserDesc)
            Me.columnuserDtm = New Global.System.Data.DataColumn("userDtm", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuserDtm)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnsurveyDownholeCde}, true))
            Me.columnsurveyDownholeCde.AllowDBNull = false
            Me.columnsurveyDownholeCde.Unique = true
            Me.columncollarCde.AllowDBNull = false
            Me.columnboreholeID.AllowDBNull = false
            Me.columnboreholeID.MaxLength = 24
            Me.columndepth.AllowDBNull = false
            Me.columndepthUOMCde.AllowDBNull = false
            Me.columnuomDesc.AllowDBNull = false
            Me.columnuomDesc.MaxLength = 16
            Me.columnbearing.AllowDBNull = false
            Me.columndip.AllowDBNull = false
            Me.columnmagneticDecl.AllowDBNull = false
            Me.columnisUp.AllowDBNull = false
            Me.columncompanyDesc.MaxLength = 32
            Me.columnuserCde.AllowDBNull = false
            Me.columnuserDesc.AllowDBNull = false
            Me.columnuserDesc.MaxLength = 48
            Me.columnuserDtm.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewspGetSurveyDownholeRow() As spGetSurveyDownholeRow
            Return CType(Me.NewRow,spGetSurveyDownholeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New spGetSurveyDownholeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spGetSurveyDownholeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.spGetSurveyDownholeRowChangedEvent) Is Nothing) Then
                RaiseEvent spGetSurveyDownholeRowChanged(Me, New spGetSurveyDownholeRowChangeEvent(CType(e.Row,spGetSurveyDownholeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spGetSurveyDownholeRowChangingEvent) Is Nothing) Then
                RaiseEvent spGetSurveyDownholeRowChanging(Me, New spGetSurveyDownholeRowChangeEvent(CType(e.Row,spGetSurveyDownholeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spGetSurveyDownholeRowDeletedEvent) Is Nothing) Then
                RaiseEvent spGetSurveyDownholeRowDeleted(Me, New spGetSurveyDownholeRowChangeEvent(CType(e.Row,spGetSurveyDownholeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spGetSurveyDownholeRowDeletingEvent) Is Nothing) Then
                RaiseEvent spGetSurveyDownholeRowDeleting(Me, New spGetSurveyDownholeRowChangeEvent(CType(e.Row,spGetSurveyDownholeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovespGetSurveyDownholeRow(ByVal row As spGetSurveyDownholeRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As GarsavoSoftwareDataSet = New GarsavoSoftwareDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "spGetSurveyDownholeDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class spGetSamplingCompositesDataTable
        Inherits Global.System.Data.TypedTableBase(Of spGetSamplingCompositesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "spGetSamplingComposites"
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spGetSamplingCompositesRow
            Get
                Return CType(Me.Rows(index),spGetSamplingCompositesRow)
            End Get
        End Property
        
        Public Event spGetSamplingCompositesRowChanging As spGetSamplingCompositesRowChangeEventHandler
        
        Public Event spGetSamplingCompositesRowChanged As spGetSamplingCompositesRowChangeEventHandler
        
    End Class
    
End Class
