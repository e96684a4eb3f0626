Partial Public Class GarsavoSoftwareDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spGetCollarsDataTable
        Inherits Global.System.Data.TypedTableBase(Of spGetCollarsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewspGetCollarsRow() As spGetCollarsRow
            Return CType(Me.NewRow,spGetCollarsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New spGetCollarsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spGetCollarsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.spGetCollarsRowChangedEvent) Is Nothing) Then
                RaiseEvent spGetCollarsRowChanged(Me, New spGetCollarsRowChangeEvent(CType(e.Row,spGetCollarsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spGetCollarsRowChangingEvent) Is Nothing) Then
                RaiseEvent spGetCollarsRowChanging(Me, New spGetCollarsRowChangeEvent(CType(e.Row,spGetCollarsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spGetCollarsRowDeletedEvent) Is Nothing) Then
                RaiseEvent spGetCollarsRowDeleted(Me, New spGetCollarsRowChangeEvent(CType(e.Row,spGetCollarsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spGetCollarsRowDeletingEvent) Is Nothing) Then
                RaiseEvent spGetCollarsRowDeleting(Me, New spGetCollarsRowChangeEvent(CType(e.Row,spGetCollarsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemovespGetCollarsRow(ByVal row As spGetCollarsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As GarsavoSoftwareDataSet = New GarsavoSoftwareDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "spGetCollarsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class spGetGeologyDataTable
        Inherits Global.System.Data.TypedTableBase(Of spGetGeologyRow)
        
        Private columngeologyCde As Global.System.Data.DataColumn
        
        Private columncollarCde As Global.System.Data.DataColumn
        
        Private columnboreholeID As Global.System.Data.DataColumn
        
        Private columndFrom As Global.System.Data.DataColumn
        
        Private columndTo As Global.System.Data.DataColumn
        
        Private columnuomCde As Global.System.Data.DataColumn
        
        Private columnuomDesc As Global.System.Data.DataColumn
        
        Private columncoreBearingAngle As Global.System.Data.DataColumn
        
        Private columncoreBearingAngleTypeCde As Global.System.Data.DataColumn
        
        Private columncoreBearingTypeDesc As Global.System.Data.DataColumn
        
        Private columnreefCde As Global.System.Data.DataColumn
        
        Private columnreefDesc As Global.System.Data.DataColumn
        
        Private columnreefName As Global.System.Data.DataColumn
        
        Private columnlithologyCde As Global.System.Data.DataColumn
        
        Private columnlithologyDesc As Global.System.Data.DataColumn
        
        Private columngeologyCde1 As Global.System.Data.DataColumn
        
        Private columnsurname As Global.System.Data.DataColumn
        
        Private columnfirstName As Global.System.Data.DataColumn
        
        Private columngeologistName As Global.System.Data.DataColumn
        
        Private columnspecificGravity As Global.System.Data.DataColumn
        
        Private columnremarks As Global.System.Data.DataColumn
        
        Private columnuserCde As Global.System.Data.DataColumn
        
        Private columnuserCde1 As Global.System.Data.DataColumn
        
        Private columnuserDtm As Global.System.Data.DataColumn
        
        Private columncolouringDesc As Global.System.Data.DataColumn
        
        Private columnweatheringDesc As Global.System.Data.DataColumn
        
        Private columnmaxPebbleSize As Global.System.Data.DataColumn
        
        Private columnroundnessDesc As Global.System.Data.DataColumn
        
        Private columnsortingDesc As Global.System.Data.DataColumn
        
        Private columnpackingDesc As Global.System.Data.DataColumn
        
        Private columnassemblageDesc As Global.System.Data.DataColumn
        
        Private columnamount As Global.System.Data.DataColumn
        
        Private columnmaturityDesc As Global.System.Data.DataColumn
        
        Private columnlargestPebbles As Global.System.Data.DataColumn
        
        Private columnpositionDesc As Global.System.Data.DataColumn
        
        Private columnmineralTypeDesc As Global.System.Data.DataColumn
        
        Private columnmaxSize As Global.System.Data.DataColumn
        
        Private columnoccurrenceDesc As Global.System.Data.DataColumn
        
        Private columngradingDesc As Global.System.Data.DataColumn
        
        Private columncontactDesc As Global.System.Data.DataColumn
        
        Private columnsandSiltFraction As Global.System.Data.DataColumn
        
        Private columnunitNo As Global.System.Data.DataColumn
        
        Private columnstratDesc As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New
            Me.TableName = "spGetGeology"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property geologyCdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngeologyCde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property collarCdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncollarCde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property boreholeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnboreholeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property dFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property dToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property uomCdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuomCde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property uomDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuomDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property coreBearingAngleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncoreBearingAngle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property coreBearingAngleTypeCdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncoreBearingAngleTypeCde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property coreBearingTypeDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncoreBearingTypeDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property reefCdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreefCde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property reefDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreefDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property reefNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreefName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property lithologyCdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlithologyCde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property lithologyDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlithologyDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property geologyCde1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngeologyCde1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property surnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsurname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property firstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfirstName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property geologistNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngeologistName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property specificGravityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnspecificGravity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property remarksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnremarks
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property userCdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuserCde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property userCde1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnuserCde1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property userDtmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuserDtm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property colouringDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncolouringDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property weatheringDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnweatheringDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property maxPebbleSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmaxPebbleSize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property roundnessDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnroundnessDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property sortingDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsortingDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property packingDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpackingDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property assemblageDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnassemblageDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property amountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnamount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property maturityDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmaturityDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property largestPebblesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlargestPebbles
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property positionDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpositionDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property mineralTypeDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmineralTypeDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property maxSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmaxSize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property occurrenceDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoccurrenceDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property gradingDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngradingDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property contactDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncontactDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property sandSiltFractionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsandSiltFraction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property unitNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunitNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property stratDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstratDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spGetGeologyRow
            Get
                Return CType(Me.Rows(index),spGetGeologyRow)
            End Get
        End Property
        
        Public Event spGetGeologyRowChanging As spGetGeologyRowChangeEventHandler
        
        Public Event spGetGeologyRowChanged As spGetGeologyRowChangeEventHandler
        
        Public Event spGetGeologyRowDeleting As spGetGeologyRowChangeEventHandler
        
        Public Event spGetGeologyRowDeleted As spGetGeologyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddspGetGeologyRow(ByVal row As spGetGeologyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddspGetGeologyRow(ByVal geologyCde As System.Guid, ByVal collarCde As System.Guid, ByVal boreholeID As String, ByVal dFrom As Single, ByVal dTo As Single, ByVal uomCde As System.Guid, ByVal uomDesc As String, ByVal coreBearingAngle As Single, ByVal coreBearingAngleTypeCde As System.Guid, ByVal coreBearingTypeDesc As String, ByVal reefCde As System.Guid, ByVal reefDesc As String, ByVal reefName As String, ByVal lithologyCde As System.Guid, ByVal lithologyDesc As String, ByVal geologyCde1 As System.Guid, ByVal surname As String, ByVal firstName As String, ByVal geologistName As String, ByVal specificGravity As Single, ByVal remarks As String, ByVal userCde As System.Guid, ByVal userCde1 As System.Guid, ByVal userDtm As Date, ByVal colouringDesc As String, ByVal weatheringDesc As String, ByVal maxPebbleSize As Single, ByVal roundnessDesc As String, ByVal sortingDesc As String, ByVal packingDesc As String, ByVal assemblageDesc As String, ByVal amount As Single, ByVal maturityDesc As String, ByVal largestPebbles As Single, ByVal positionDesc As String, ByVal mineralTypeDesc As String, ByVal maxSize As Single, ByVal occurrenceDesc As String, ByVal gradingDesc As String, ByVal contactDesc As String, ByVal sandSiltFraction As Single, ByVal unitNo As Short, ByVal stratDesc As String) As spGetGeologyRow
            Dim rowspGetGeologyRow As spGetGeologyRow = CType(Me.NewRow,spGetGeologyRow)
            Dim columnValuesArray() As Object = New Object() {geologyCde, collarCde, boreholeID, dFrom, dTo, uomCde, uomDesc, coreBearingAngle, coreBearingAngleTypeCde, coreBearingTypeDesc, reefCde, reefDesc, reefName, lithologyCde, lithologyDesc, geologyCde1, surname, firstName, geologistName, specificGravity, remarks, userCde, userCde1, userDtm, colouringDesc, weatheringDesc, maxPebbleSize, roundnessDesc, sortingDesc, packingDesc, assemblageDesc, amount, maturityDesc, largestPebbles, positionDesc, mineralTypeDesc, maxSize, occurrenceDesc, gradingDesc, contactDesc, sandSiltFraction, unitNo, stratDesc}
            rowspGetGeologyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspGetGeologyRow)
            Return rowspGetGeologyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As spGetGeologyDataTable = CType(MyBase.Clone,spGetGeologyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New spGetGeologyDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columngeologyCde = MyBase.Columns("geologyCde")
            Me.columncollarCde = MyBase.Columns("collarCde")
            Me.columnboreholeID = MyBase.Columns("boreholeID")
            Me.columndFrom = MyBase.Columns("dFrom")
            Me.columndTo = MyBase.Columns("dTo")
            Me.columnuomCde = MyBase.Columns("uomCde")
            Me.columnuomDesc = MyBase.Columns("uomDesc")
            Me.columncoreBearingAngle = MyBase.Columns("coreBearingAngle")
            Me.columncoreBearingAngleTypeCde = MyBase.Columns("coreBearingAngleTypeCde")
            Me.columncoreBearingTypeDesc = MyBase.Columns("coreBearingTypeDesc")
            Me.columnreefCde = MyBase.Columns("reefCde")
            Me.columnreefDesc = MyBase.Columns("reefDesc")
            Me.columnreefName = MyBase.Columns("reefName")
            Me.columnlithologyCde = MyBase.Columns("lithologyCde")
            Me.columnlithologyDesc = MyBase.Columns("lithologyDesc")
            Me.columngeologyCde1 = MyBase.Columns("geologyCde1")
            Me.columnsurname = MyBase.Columns("surname")
            Me.columnfirstName = MyBase.Columns("firstName")
            Me.columngeologistName = MyBase.Columns("geologistName")
            Me.columnspecificGravity = MyBase.Columns("specificGravity")
            Me.columnremarks = MyBase.Columns("remarks")
            Me.columnuserCde = MyBase.Columns("userCde")
            Me.columnuserCde1 = MyBase.Columns("userCde1")
            Me.columnuserDtm = MyBase.Columns("userDtm")
            Me.columncolouringDesc = MyBase.Columns("colouringDesc")
            Me.columnweatheringDesc = MyBase.Columns("weatheringDesc")
            Me.columnmaxPebbleSize = MyBase.Columns("maxPebbleSize")
            Me.columnroundnessDesc = MyBase.Columns("roundnessDesc")
            Me.columnsortingDesc = MyBase.Columns("sortingDesc")
            Me.columnpackingDesc = MyBase.Columns("packingDesc")
            Me.columnassemblageDesc = MyBase.Columns("assemblageDesc")
            Me.columnamount = MyBase.Columns("amount")
            Me.columnmaturityDesc = MyBase.Columns("maturityDesc")
            Me.columnlargestPebbles = MyBase.Columns("largestPebbles")
            Me.columnpositionDesc = MyBase.Columns("positionDesc")
            Me.columnmineralTypeDesc = MyBase.Columns("mineralTypeDesc")
            Me.columnmaxSize = MyBase.Columns("maxSize")
            Me.columnoccurrenceDesc = MyBase.Columns("occurrenceDesc")
            Me.columngradingDesc = MyBase.Columns("gradingDesc")
            Me.columncontactDesc = MyBase.Columns("contactDesc")
            Me.columnsandSiltFraction = MyBase.Columns("sandSiltFraction")
            Me.columnunitNo = MyBase.Columns("unitNo")
            Me.columnstratDesc = MyBase.Columns("stratDesc")
        End Sub
        
    End Class
    
End Class
