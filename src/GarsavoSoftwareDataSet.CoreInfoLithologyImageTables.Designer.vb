Option Strict Off
Option Explicit On

Partial Public Class GarsavoSoftwareDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spGetCoreInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of spGetCoreInfoRow)
        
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
        Public ReadOnly Property coreSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncoreSize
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
        Public ReadOnly Property rodTypeCdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrodTypeCde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rodTypeDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrodTypeDesc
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property isDeletedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnisDeleted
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As spGetCoreInfoRow
            Get
                Return CType(Me.Rows(index),spGetCoreInfoRow)
            End Get
        End Property
        
        Public Event spGetCoreInfoRowChanging As spGetCoreInfoRowChangeEventHandler
        
        Public Event spGetCoreInfoRowChanged As spGetCoreInfoRowChangeEventHandler
        
        Public Event spGetCoreInfoRowDeleting As spGetCoreInfoRowChangeEventHandler
        
        Public Event spGetCoreInfoRowDeleted As spGetCoreInfoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddspGetCoreInfoRow(ByVal row As spGetCoreInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddspGetCoreInfoRow(ByVal coreCde As System.Guid, ByVal collarCde As System.Guid, ByVal boreholeID As String, ByVal dFrom As Single, ByVal dTo As Single, ByVal uomCde As System.Guid, ByVal uomDesc As String, ByVal coreSize As String, ByVal contractorCompanyCde As System.Guid, ByVal companyDesc As String, ByVal rodTypeCde As System.Guid, ByVal rodTypeDesc As String, ByVal remarks As String, ByVal userCde As System.Guid, ByVal userDtm As Date, ByVal isDeleted As Boolean) As spGetCoreInfoRow
            Dim rowspGetCoreInfoRow As spGetCoreInfoRow = CType(Me.NewRow,spGetCoreInfoRow)
            Dim columnValuesArray() As Object = New Object() {coreCde, collarCde, boreholeID, dFrom, dTo, uomCde, uomDesc, coreSize, contractorCompanyCde, companyDesc, rodTypeCde, rodTypeDesc, remarks, userCde, userDtm, isDeleted}
            rowspGetCoreInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspGetCoreInfoRow)
            Return rowspGetCoreInfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBycoreCde(ByVal coreCde As System.Guid) As spGetCoreInfoRow
            Return CType(Me.Rows.Find(New Object() {coreCde}),spGetCoreInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As spGetCoreInfoDataTable = CType(MyBase.Clone,spGetCoreInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New spGetCoreInfoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncoreCde = MyBase.Columns("coreCde")
            Me.columncollarCde = MyBase.Columns("collarCde")
            Me.columnboreholeID = MyBase.Columns("boreholeID")
            Me.columndFrom = MyBase.Columns("dFrom")
            Me.columndTo = MyBase.Columns("dTo")
            Me.columnuomCde = MyBase.Columns("uomCde")
            Me.columnuomDesc = MyBase.Columns("uomDesc")
            Me.columncoreSize = MyBase.Columns("coreSize")
            Me.columncontractorCompanyCde = MyBase.Columns("contractorCompanyCde")
            Me.columncompanyDesc = MyBase.Columns("companyDesc")
            Me.columnrodTypeCde = MyBase.Columns("rodTypeCde")
            Me.columnrodTypeDesc = MyBase.Columns("rodTypeDesc")
            Me.columnremarks = MyBase.Columns("remarks")
            Me.columnuserCde = MyBase.Columns("userCde")
            Me.columnuserDtm = MyBase.Columns("userDtm")
            Me.columnisDeleted = MyBase.Columns("isDeleted")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncoreCde = New Global.System.Data.DataColumn("coreCde", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncoreCde)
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
            Me.columncoreSize = New Global.System.Data.DataColumn("coreSize", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncoreSize)
            Me.columncontractorCompanyCde = New Global.System.Data.DataColumn("contractorCompanyCde", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontractorCompanyCde)
            Me.columncompanyDesc = New Global.System.Data.DataColumn("companyDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncompanyDesc)
            Me.columnrodTypeCde = New Global.System.Data.DataColumn("rodTypeCde", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrodTypeCde)
            Me.columnrodTypeDesc = New Global.System.Data.DataColumn("rodTypeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrodTypeDesc)
            Me.columnremarks = New Global.System.Data.DataColumn("remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnremarks)
            Me.columnuserCde = New Global.System.Data.DataColumn("userCde", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuserCde)
            Me.columnuserDtm = New Global.System.Data.DataColumn("userDtm", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuserDtm)
            Me.columnisDeleted = New Global.System.Data.DataColumn("isDeleted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnisDeleted)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncoreCde}, true))
            Me.columncoreCde.AllowDBNull = false
            Me.columncoreCde.Unique = true
            Me.columncollarCde.AllowDBNull = false
            Me.columnboreholeID.AllowDBNull = false
            Me.columnboreholeID.MaxLength = 24
            Me.columndFrom.AllowDBNull = false
            Me.columndTo.AllowDBNull = false
            Me.columnuomCde.AllowDBNull = false
            Me.columnuomDesc.AllowDBNull = false
            Me.columnuomDesc.MaxLength = 16
            Me.columncoreSize.AllowDBNull = false
            Me.columncoreSize.MaxLength = 16
            Me.columncompanyDesc.MaxLength = 32
            Me.columnrodTypeDesc.MaxLength = 8
            Me.columnremarks.MaxLength = 156
            Me.columnuserCde.AllowDBNull = false
            Me.columnuserDtm.AllowDBNull = false
            Me.columnisDeleted.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewspGetCoreInfoRow() As spGetCoreInfoRow
            Return CType(Me.NewRow,spGetCoreInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New spGetCoreInfoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spGetCoreInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.spGetCoreInfoRowChangedEvent) Is Nothing) Then
                RaiseEvent spGetCoreInfoRowChanged(Me, New spGetCoreInfoRowChangeEvent(CType(e.Row,spGetCoreInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spGetCoreInfoRowChangingEvent) Is Nothing) Then
                RaiseEvent spGetCoreInfoRowChanging(Me, New spGetCoreInfoRowChangeEvent(CType(e.Row,spGetCoreInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spGetCoreInfoRowDeletedEvent) Is Nothing) Then
                RaiseEvent spGetCoreInfoRowDeleted(Me, New spGetCoreInfoRowChangeEvent(CType(e.Row,spGetCoreInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spGetCoreInfoRowDeletingEvent) Is Nothing) Then
                RaiseEvent spGetCoreInfoRowDeleting(Me, New spGetCoreInfoRowChangeEvent(CType(e.Row,spGetCoreInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovespGetCoreInfoRow(ByVal row As spGetCoreInfoRow)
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
            attribute2.FixedValue = "spGetCoreInfoDataTable"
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
    Partial Public Class spUpdateLithologyImageDataTable
        Inherits Global.System.Data.TypedTableBase(Of spUpdateLithologyImageRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "spUpdateLithologyImage"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As spUpdateLithologyImageRow
            Get
                Return CType(Me.Rows(index),spUpdateLithologyImageRow)
            End Get
        End Property
        
        Public Event spUpdateLithologyImageRowChanging As spUpdateLithologyImageRowChangeEventHandler
        
        Public Event spUpdateLithologyImageRowChanged As spUpdateLithologyImageRowChangeEventHandler
        
        Public Event spUpdateLithologyImageRowDeleting As spUpdateLithologyImageRowChangeEventHandler
        
        Public Event spUpdateLithologyImageRowDeleted As spUpdateLithologyImageRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddspUpdateLithologyImageRow(ByVal row As spUpdateLithologyImageRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddspUpdateLithologyImageRow() As spUpdateLithologyImageRow
            Dim rowspUpdateLithologyImageRow As spUpdateLithologyImageRow = CType(Me.NewRow,spUpdateLithologyImageRow)
            Dim columnValuesArray() As Object = New Object() {}
            rowspUpdateLithologyImageRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspUpdateLithologyImageRow)
            Return rowspUpdateLithologyImageRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As spUpdateLithologyImageDataTable = CType(MyBase.Clone,spUpdateLithologyImageDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New spUpdateLithologyImageDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewspUpdateLithologyImageRow() As spUpdateLithologyImageRow
            Return CType(Me.NewRow,spUpdateLithologyImageRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New spUpdateLithologyImageRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spUpdateLithologyImageRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.spUpdateLithologyImageRowChangedEvent) Is Nothing) Then
                RaiseEvent spUpdateLithologyImageRowChanged(Me, New spUpdateLithologyImageRowChangeEvent(CType(e.Row,spUpdateLithologyImageRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spUpdateLithologyImageRowChangingEvent) Is Nothing) Then
                RaiseEvent spUpdateLithologyImageRowChanging(Me, New spUpdateLithologyImageRowChangeEvent(CType(e.Row,spUpdateLithologyImageRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spUpdateLithologyImageRowDeletedEvent) Is Nothing) Then
                RaiseEvent spUpdateLithologyImageRowDeleted(Me, New spUpdateLithologyImageRowChangeEvent(CType(e.Row,spUpdateLithologyImageRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spUpdateLithologyImageRowDeletingEvent) Is Nothing) Then
                RaiseEvent spUpdateLithologyImageRowDeleting(Me, New spUpdateLithologyImageRowChangeEvent(CType(e.Row,spUpdateLithologyImageRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovespUpdateLithologyImageRow(ByVal row As spUpdateLithologyImageRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
