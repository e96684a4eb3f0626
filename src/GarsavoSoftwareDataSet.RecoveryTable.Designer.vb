Partial Public Class GarsavoSoftwareDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spGetGeologyDataTable
        Inherits Global.System.Data.TypedTableBase(Of spGetGeologyRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columngeologyCde = New Global.System.Data.DataColumn("geologyCde", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngeologyCde)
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
            Me.columncoreBearingAngle = New Global.System.Data.DataColumn("coreBearingAngle", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncoreBearingAngle)
            Me.columncoreBearingAngleTypeCde = New Global.System.Data.DataColumn("coreBearingAngleTypeCde", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncoreBearingAngleTypeCde)
            Me.columncoreBearingTypeDesc = New Global.System.Data.DataColumn("coreBearingTypeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncoreBearingTypeDesc)
            Me.columnreefCde = New Global.System.Data.DataColumn("reefCde", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreefCde)
            Me.columnreefDesc = New Global.System.Data.DataColumn("reefDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreefDesc)
            Me.columnreefName = New Global.System.Data.DataColumn("reefName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreefName)
            Me.columnlithologyCde = New Global.System.Data.DataColumn("lithologyCde", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlithologyCde)
            Me.columnlithologyDesc = New Global.System.Data.DataColumn("lithologyDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlithologyDesc)
            Me.columngeologyCde1 = New Global.System.Data.DataColumn("geologyCde1", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngeologyCde1)
            Me.columnsurname = New Global.System.Data.DataColumn("surname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsurname)
            Me.columnfirstName = New Global.System.Data.DataColumn("firstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfirstName)
            Me.columngeologistName = New Global.System.Data.DataColumn("geologistName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngeologistName)
            Me.columnspecificGravity = New Global.System.Data.DataColumn("specificGravity", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnspecificGravity)
            Me.columnremarks = New Global.System.Data.DataColumn("remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnremarks)
            Me.columnuserCde = New Global.System.Data.DataColumn("userCde", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuserCde)
            Me.columnuserCde1 = New Global.System.Data.DataColumn("userCde1", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuserCde1)
            Me.columnuserDtm = New Global.System.Data.DataColumn("userDtm", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuserDtm)
            Me.columncolouringDesc = New Global.System.Data.DataColumn("colouringDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolouringDesc)
            Me.columnweatheringDesc = New Global.System.Data.DataColumn("weatheringDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnweatheringDesc)
            Me.columnmaxPebbleSize = New Global.System.Data.DataColumn("maxPebbleSize", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmaxPebbleSize)
            Me.columnroundnessDesc = New Global.System.Data.DataColumn("roundnessDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnroundnessDesc)
            Me.columnsortingDesc = New Global.System.Data.DataColumn("sortingDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsortingDesc)
            Me.columnpackingDesc = New Global.System.Data.DataColumn("packingDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpackingDesc)
            Me.columnassemblageDesc = New Global.System.Data.DataColumn("assemblageDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnassemblageDesc)
            Me.columnamount = New Global.System.Data.DataColumn("amount", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamount)
            Me.columnmaturityDesc = New Global.System.Data.DataColumn("maturityDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmaturityDesc)
            Me.columnlargestPebbles = New Global.System.Data.DataColumn("largestPebbles", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlargestPebbles)
            Me.columnpositionDesc = New Global.System.Data.DataColumn("positionDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpositionDesc)
            Me.columnmineralTypeDesc = New Global.System.Data.DataColumn("mineralTypeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmineralTypeDesc)
            Me.columnmaxSize = New Global.System.Data.DataColumn("maxSize", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmaxSize)
            Me.columnoccurrenceDesc = New Global.System.Data.DataColumn("occurrenceDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoccurrenceDesc)
            Me.columngradingDesc = New Global.System.Data.DataColumn("gradingDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngradingDesc)
            Me.columncontactDesc = New Global.System.Data.DataColumn("contactDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontactDesc)
            Me.columnsandSiltFraction = New Global.System.Data.DataColumn("sandSiltFraction", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsandSiltFraction)
            Me.columnunitNo = New Global.System.Data.DataColumn("unitNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunitNo)
            Me.columnstratDesc = New Global.System.Data.DataColumn("stratDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstratDesc)
            Me.columngeologyCde.AllowDBNull = false
            Me.columncollarCde.AllowDBNull = false
            Me.columnboreholeID.AllowDBNull = false
            Me.columnboreholeID.MaxLength = 24
            Me.columndFrom.AllowDBNull = false
            Me.columndTo.AllowDBNull = false
            Me.columnuomCde.AllowDBNull = false
            Me.columnuomDesc.AllowDBNull = false
            Me.columnuomDesc.MaxLength = 16
            Me.columncoreBearingTypeDesc.MaxLength = 16
            Me.columnreefCde.AllowDBNull = false
            Me.columnreefDesc.AllowDBNull = false
            Me.columnreefDesc.MaxLength = 8
            Me.columnreefName.AllowDBNull = false
            Me.columnreefName.MaxLength = 24
            Me.columnlithologyDesc.MaxLength = 24
            Me.columngeologyCde1.AllowDBNull = false
            Me.columnsurname.AllowDBNull = false
            Me.columnsurname.MaxLength = 24
            Me.columnfirstName.AllowDBNull = false
            Me.columnfirstName.MaxLength = 24
            Me.columngeologistName.ReadOnly = true
            Me.columngeologistName.MaxLength = 50
            Me.columnremarks.MaxLength = 2147483647
            Me.columnuserCde.AllowDBNull = false
            Me.columnuserCde1.AllowDBNull = false
            Me.columnuserDtm.AllowDBNull = false
            Me.columncolouringDesc.MaxLength = 24
            Me.columnweatheringDesc.MaxLength = 24
            Me.columnroundnessDesc.MaxLength = 24
            Me.columnsortingDesc.MaxLength = 24
            Me.columnpackingDesc.MaxLength = 24
            Me.columnassemblageDesc.MaxLength = 24
            Me.columnmaturityDesc.MaxLength = 24
            Me.columnpositionDesc.MaxLength = 24
            Me.columnmineralTypeDesc.MaxLength = 24
            Me.columnoccurrenceDesc.MaxLength = 24
            Me.columngradingDesc.MaxLength = 24
            Me.columncontactDesc.MaxLength = 24
            Me.columnstratDesc.AllowDBNull = false
            Me.columnstratDesc.MaxLength = 32
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewspGetGeologyRow() As spGetGeologyRow
            Return CType(Me.NewRow,spGetGeologyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New spGetGeologyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spGetGeologyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent spGetGeologyRowChanged(Me, New spGetGeologyRowChangeEvent(CType(e.Row,spGetGeologyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent spGetGeologyRowChanging(Me, New spGetGeologyRowChangeEvent(CType(e.Row,spGetGeologyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent spGetGeologyRowDeleted(Me, New spGetGeologyRowChangeEvent(CType(e.Row,spGetGeologyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent spGetGeologyRowDeleting(Me, New spGetGeologyRowChangeEvent(CType(e.Row,spGetGeologyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovespGetGeologyRow(ByVal row As spGetGeologyRow)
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
            attribute2.FixedValue = "spGetGeologyDataTable"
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
    Partial Public Class spGetRecoveryDataTable
        Inherits Global.System.Data.TypedTableBase(Of spGetRecoveryRow)
        
        Private columnrecoveryCde As Global.System.Data.DataColumn
        
        Private columncollarCde As Global.System.Data.DataColumn
        
        Private columnboreholeID As Global.System.Data.DataColumn
        
        Private columndFrom As Global.System.Data.DataColumn
        
        Private columndTo As Global.System.Data.DataColumn
        
        Private columnuomCde As Global.System.Data.DataColumn
        
        Private columnuomDesc As Global.System.Data.DataColumn
        
        Private columncoreLength As Global.System.Data.DataColumn
        
        Private columnRQD As Global.System.Data.DataColumn
        
        Private columnremarks As Global.System.Data.DataColumn
        
        Private columnuserCde As Global.System.Data.DataColumn
        
        Private columnuserDtm As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "spGetRecovery"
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
        Public ReadOnly Property recoveryCdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrecoveryCde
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
        Public ReadOnly Property coreLengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncoreLength
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RQDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRQD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property remarksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnremarks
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As spGetRecoveryRow
            Get
                Return CType(Me.Rows(index),spGetRecoveryRow)
            End Get
        End Property
        
        Public Event spGetRecoveryRowChanging As spGetRecoveryRowChangeEventHandler
        
        Public Event spGetRecoveryRowChanged As spGetRecoveryRowChangeEventHandler
        
        Public Event spGetRecoveryRowDeleting As spGetRecoveryRowChangeEventHandler
        
        Public Event spGetRecoveryRowDeleted As spGetRecoveryRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddspGetRecoveryRow(ByVal row As spGetRecoveryRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddspGetRecoveryRow( _
                    ByVal recoveryCde As Global.System.Guid,  _
                    ByVal collarCde As Global.System.Guid,  _
                    ByVal boreholeID As String,  _
                    ByVal dFrom As Single,  _
                    ByVal dTo As Single,  _
                    ByVal uomCde As Global.System.Guid,  _
                    ByVal uomDesc As String,  _
                    ByVal coreLength As Single,  _
                    ByVal RQD As Single,  _
                    ByVal remarks As String,  _
                    ByVal userCde As Global.System.Guid,  _
                    ByVal userDtm As Date) As spGetRecoveryRow
            Dim rowspGetRecoveryRow As spGetRecoveryRow = CType(Me.NewRow,spGetRecoveryRow)
            Dim columnValuesArray() As Object = New Object() {recoveryCde, collarCde, boreholeID, dFrom, dTo, uomCde, uomDesc, coreLength, RQD, remarks, userCde, userDtm}
            rowspGetRecoveryRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspGetRecoveryRow)
            Return rowspGetRecoveryRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByrecoveryCde(ByVal recoveryCde As Global.System.Guid) As spGetRecoveryRow
            Return CType(Me.Rows.Find(New Object() {recoveryCde}),spGetRecoveryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As spGetRecoveryDataTable = CType(MyBase.Clone,spGetRecoveryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New spGetRecoveryDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnrecoveryCde = MyBase.Columns("recoveryCde")
            Me.columncollarCde = MyBase.Columns("collarCde")
            Me.columnboreholeID = MyBase.Columns("boreholeID")
            Me.columndFrom = MyBase.Columns("dFrom")
            Me.columndTo = MyBase.Columns("dTo")
            Me.columnuomCde = MyBase.Columns("uomCde")
            Me.columnuomDesc = MyBase.Columns("uomDesc")
            Me.columncoreLength = MyBase.Columns("coreLength")
            Me.columnRQD = MyBase.Columns("RQD")
            Me.columnremarks = MyBase.Columns("remarks")
            Me.columnuserCde = MyBase.Columns("userCde")
            Me.columnuserDtm = MyBase.Columns("userDtm")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnrecoveryCde = New Global.System.Data.DataColumn("recoveryCde", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrecoveryCde)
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
            Me.columncoreLength = New Global.System.Data.DataColumn("coreLength", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncoreLength)
            Me.columnRQD = New Global.System.Data.DataColumn("RQD", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRQD)
            Me.columnremarks = New Global.System.Data.DataColumn("remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnremarks)
            Me.columnuserCde = New Global.System.Data.DataColumn("userCde", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuserCde)
            Me.columnuserDtm = New Global.System.Data.DataColumn("userDtm", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuserDtm)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnrecoveryCde}, true))
            Me.columnrecoveryCde.AllowDBNull = false
            Me.columnrecoveryCde.Unique = true
            Me.columncollarCde.AllowDBNull = false
            Me.columnboreholeID.AllowDBNull = false
            Me.columnboreholeID.MaxLength = 24
            Me.columndFrom.AllowDBNull = false
            Me.columndTo.AllowDBNull = false
            Me.columnuomCde.AllowDBNull = false
            Me.columnuomDesc.AllowDBNull = false
            Me.columnuomDesc.MaxLength = 16
            Me.columncoreLength.AllowDBNull = false
            Me.columnremarks.MaxLength = 156
            Me.columnuserCde.AllowDBNull = false
            Me.columnuserDtm.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewspGetRecoveryRow() As spGetRecoveryRow
            Return CType(Me.NewRow,spGetRecoveryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New spGetRecoveryRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spGetRecoveryRow)
        End Function
        
    End Class
    
End Class
