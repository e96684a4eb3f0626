Partial Public Class GarsavoSoftwareDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spUpdateLithologyImageDataTable
        Inherits Global.System.Data.TypedTableBase(Of spUpdateLithologyImageRow)
        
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
            attribute2.FixedValue = "spUpdateLithologyImageDataTable"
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
    Public Class spGetStratigraphyDataTable
        Inherits Global.System.Data.TypedTableBase(Of spGetStratigraphyRow)
        
        Private columnstratCde As Global.System.Data.DataColumn
        
        Private columncollarCde As Global.System.Data.DataColumn
        
        Private columnboreholeID As Global.System.Data.DataColumn
        
        Private columndFrom As Global.System.Data.DataColumn
        
        Private columndTo As Global.System.Data.DataColumn
        
        Private columnuomCde As Global.System.Data.DataColumn
        
        Private columnuomDesc As Global.System.Data.DataColumn
        
        Private columnstratTypeCde As Global.System.Data.DataColumn
        
        Private columnstratDesc As Global.System.Data.DataColumn
        
        Private columnstratificationDesc As Global.System.Data.DataColumn
        
        Private columnuserCde As Global.System.Data.DataColumn
        
        Private columnuserDtm As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "spGetStratigraphy"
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
        Public ReadOnly Property stratCdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstratCde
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
        Public ReadOnly Property dFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property uomCdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuomCde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property uomDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuomDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stratTypeCdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstratTypeCde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stratDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstratDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stratificationDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstratificationDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property userCdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuserCde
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As spGetStratigraphyRow
            Get
                Return CType(Me.Rows(index),spGetStratigraphyRow)
            End Get
        End Property
        
        Public Event spGetStratigraphyRowChanging As spGetStratigraphyRowChangeEventHandler
        
        Public Event spGetStratigraphyRowChanged As spGetStratigraphyRowChangeEventHandler
        
        Public Event spGetStratigraphyRowDeleting As spGetStratigraphyRowChangeEventHandler
        
        Public Event spGetStratigraphyRowDeleted As spGetStratigraphyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddspGetStratigraphyRow(ByVal row As spGetStratigraphyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddspGetStratigraphyRow( _
                    ByVal stratCde As System.Guid,  _
                    ByVal collarCde As System.Guid,  _
                    ByVal boreholeID As String,  _
                    ByVal dFrom As Single,  _
                    ByVal dTo As Single,  _
                    ByVal uomCde As System.Guid,  _
                    ByVal uomDesc As String,  _
                    ByVal stratTypeCde As System.Guid,  _
                    ByVal stratDesc As String,  _
                    ByVal stratificationDesc As String,  _
                    ByVal userCde As System.Guid,  _
                    ByVal userDtm As Date) As spGetStratigraphyRow
            Dim rowspGetStratigraphyRow As spGetStratigraphyRow = CType(Me.NewRow,spGetStratigraphyRow)
            Dim columnValuesArray() As Object = New Object() {stratCde, collarCde, boreholeID, dFrom, dTo, uomCde, uomDesc, stratTypeCde, stratDesc, stratificationDesc, userCde, userDtm}
            rowspGetStratigraphyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspGetStratigraphyRow)
            Return rowspGetStratigraphyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBystratCde(ByVal stratCde As System.Guid) As spGetStratigraphyRow
            Return CType(Me.Rows.Find(New Object() {stratCde}),spGetStratigraphyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As spGetStratigraphyDataTable = CType(MyBase.Clone,spGetStratigraphyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New spGetStratigraphyDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnstratCde = MyBase.Columns("stratCde")
            Me.columncollarCde = MyBase.Columns("collarCde")
            Me.columnboreholeID = MyBase.Columns("boreholeID")
            Me.columndFrom = MyBase.Columns("dFrom")
            Me.columndTo = MyBase.Columns("dTo")
            Me.columnuomCde = MyBase.Columns("uomCde")
            Me.columnuomDesc = MyBase.Columns("uomDesc")
            Me.columnstratTypeCde = MyBase.Columns("stratTypeCde")
            Me.columnstratDesc = MyBase.Columns("stratDesc")
            Me.columnstratificationDesc = MyBase.Columns("stratificationDesc")
            Me.columnuserCde = MyBase.Columns("userCde")
            Me.columnuserDtm = MyBase.Columns("userDtm")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnstratCde = New Global.System.Data.DataColumn("stratCde", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstratCde)
            Me.columncollarCde = New Global.System.Data.DataColumn("collarCde", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncollarCde)
            Me.columnboreholeID = New Global.System.Data.DataColumn("boreholeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnboreholeID)
            Me.columndFrom = New Global.System.Data.DataColumn("dFrom", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndFrom)
            Me.columndTo = New Global.System.Data.DataColumn("dTo", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndTo)
            Me.columnuomCde = New Global.System.Data.DataColumn("uomCde", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuomCde)
            Me.columnuomDesc = New Global.System.Data.DataColumn("uomDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuomDesc)
            Me.columnstratTypeCde = New Global.System.Data.DataColumn("stratTypeCde", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstratTypeCde)
            Me.columnstratDesc = New Global.System.Data.DataColumn("stratDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstratDesc)
            Me.columnstratificationDesc = New Global.System.Data.DataColumn("stratificationDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstratificationDesc)
            Me.columnuserCde = New Global.System.Data.DataColumn("userCde", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuserCde)
            Me.columnuserDtm = New Global.System.Data.DataColumn("userDtm", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuserDtm)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnstratCde}, true))
            Me.columnstratCde.AllowDBNull = false
            Me.columnstratCde.Unique = true
            Me.columncollarCde.AllowDBNull = false
            Me.columnboreholeID.AllowDBNull = false
            Me.columnboreholeID.MaxLength = 24
            Me.columndFrom.AllowDBNull = false
            Me.columndTo.AllowDBNull = false
            Me.columnuomCde.AllowDBNull = false
            Me.columnuomDesc.AllowDBNull = false
            Me.columnuomDesc.MaxLength = 16
            Me.columnstratTypeCde.AllowDBNull = false
            Me.columnstratDesc.AllowDBNull = false
            Me.columnstratDesc.MaxLength = 32
            Me.columnstratificationDesc.MaxLength = 24
            Me.columnuserCde.AllowDBNull = false
            Me.columnuserDtm.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewspGetStratigraphyRow() As spGetStratigraphyRow
            Return CType(Me.NewRow,spGetStratigraphyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New spGetStratigraphyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spGetStratigraphyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.spGetStratigraphyRowChangedEvent) Is Nothing) Then
                RaiseEvent spGetStratigraphyRowChanged(Me, New spGetStratigraphyRowChangeEvent(CType(e.Row,spGetStratigraphyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spGetStratigraphyRowChangingEvent) Is Nothing) Then
                RaiseEvent spGetStratigraphyRowChanging(Me, New spGetStratigraphyRowChangeEvent(CType(e.Row,spGetStratigraphyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spGetStratigraphyRowDeletedEvent) Is Nothing) Then
                RaiseEvent spGetStratigraphyRowDeleted(Me, New spGetStratigraphyRowChangeEvent(CType(e.Row,spGetStratigraphyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spGetStratigraphyRowDeletingEvent) Is Nothing) Then
                RaiseEvent spGetStratigraphyRowDeleting(Me, New spGetStratigraphyRowChangeEvent(CType(e.Row,spGetStratigraphyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovespGetStratigraphyRow(ByVal row As spGetStratigraphyRow)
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
            attribute2.FixedValue = "spGetStratigraphyDataTable"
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
    Partial Public Class spGetCollarsDataTable
        Inherits Global.System.Data.TypedTableBase(Of spGetCollarsRow)
        
        Private columncollarCde As Global.System.Data.DataColumn
        
        Private columnboreholeID As Global.System.Data.DataColumn
        
        Private columnboreholeOriginalID As Global.System.Data.DataColumn
        
        Private columndeflectionID As Global.System.Data.DataColumn
        
        Private columnboreholeTypeCde As Global.System.Data.DataColumn
        
        Private columnboreholeTypeDesc As Global.System.Data.DataColumn
        
        Private columnsurfaceBorehole As Global.System.Data.DataColumn
        
        Private columnxCollar As Global.System.Data.DataColumn
        
        Private columnyCollar As Global.System.Data.DataColumn
        
        Private columnzCollar As Global.System.Data.DataColumn
        
        Private columnuomCde As Global.System.Data.DataColumn
        
        Private columnuomDesc As Global.System.Data.DataColumn
        
        Private columncoordSysCde As Global.System.Data.DataColumn
        
        Private columncoordSysDesc As Global.System.Data.DataColumn
        
        Private columnxCollar2 As Global.System.Data.DataColumn
        
        Private columnyCollar2 As Global.System.Data.DataColumn
        
        Private columnzCollar2 As Global.System.Data.DataColumn
        
        Private columnuomCde2 As Global.System.Data.DataColumn
        
        Private columnuomDesc2 As Global.System.Data.DataColumn
        
        Private columncoordSysCde2 As Global.System.Data.DataColumn
        
        Private columncoordSysDesc2 As Global.System.Data.DataColumn
        
        Private columndatumXY As Global.System.Data.DataColumn
        
        Private columndatumZ As Global.System.Data.DataColumn
        
        Private columnstartDtm As Global.System.Data.DataColumn
        
        Private columnendDtm As Global.System.Data.DataColumn
        
        Private columnphaseCde As Global.System.Data.DataColumn
        
        Private columnphaseDesc As Global.System.Data.DataColumn
        
        Private columnfarmCde As Global.System.Data.DataColumn
        
        Private columnfarmDesc As Global.System.Data.DataColumn
        
        Private columnworkingPlaceCde As Global.System.Data.DataColumn
        
        Private columnworkingPlaceDesc As Global.System.Data.DataColumn
        
        Private columnotherDesc As Global.System.Data.DataColumn
        
        Private columnsurveyCompanyCde As Global.System.Data.DataColumn
        
        Private columncompanyDesc As Global.System.Data.DataColumn
        
        Private columnsurveyMethodCde As Global.System.Data.DataColumn
        
        Private columnsurveyMethodDesc As Global.System.Data.DataColumn
        
        Private columncasingSize As Global.System.Data.DataColumn
        
        Private columncasingSizeUomDesc As Global.System.Data.DataColumn
        
        Private columncasingLength As Global.System.Data.DataColumn
        
        Private columncasingLengthUomDesc As Global.System.Data.DataColumn
        
        Private columnholeDepth As Global.System.Data.DataColumn
        
        Private columnholeDepthUomCde As Global.System.Data.DataColumn
        
        Private columnholeDepthUomDesc As Global.System.Data.DataColumn
        
        Private columnisCapped As Global.System.Data.DataColumn
        
        Private columnisMarked As Global.System.Data.DataColumn
        
        Private columnisGrouted As Global.System.Data.DataColumn
        
        Private columnplannedID As Global.System.Data.DataColumn
        
        Private columncoreLocation As Global.System.Data.DataColumn
        
        Private columnremarks As Global.System.Data.DataColumn
        
        Private columnvalidationCde As Global.System.Data.DataColumn
        
        Private columnvalidationDesc As Global.System.Data.DataColumn
        
        Private columnuserCde As Global.System.Data.DataColumn
        
        Private columnuserDesc As Global.System.Data.DataColumn
        
        Private columnuserDtm As Global.System.Data.DataColumn
        
        Private columnisDeleted As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "spGetCollars"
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
        Public ReadOnly Property boreholeOriginalIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnboreholeOriginalID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property deflectionIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndeflectionID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property boreholeTypeCdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnboreholeTypeCde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property boreholeTypeDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnboreholeTypeDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property surfaceBoreholeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsurfaceBorehole
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property xCollarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnxCollar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property yCollarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnyCollar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property zCollarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnzCollar
            End Get
        End Property
        
        Public Event spGetCollarsRowChanging As spGetCollarsRowChangeEventHandler
        
        Public Event spGetCollarsRowChanged As spGetCollarsRowChangeEventHandler
        
        Public Event spGetCollarsRowDeleting As spGetCollarsRowChangeEventHandler
        
        Public Event spGetCollarsRowDeleted As spGetCollarsRowChangeEventHandler
        
    End Class
    
End Class
