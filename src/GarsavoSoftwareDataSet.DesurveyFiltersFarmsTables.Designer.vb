Option Strict Off
Option Explicit On

Partial Public Class GarsavoSoftwareDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spGetDesurveyDataTable
        Inherits Global.System.Data.TypedTableBase(Of spGetDesurveyRow)
        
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
            attribute2.FixedValue = "spGetDesurveyDataTable"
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
    Public Class spGetDesurveyFiltersDataTable
        Inherits Global.System.Data.TypedTableBase(Of spGetDesurveyFiltersRow)
        
        Private columnfilterCde As Global.System.Data.DataColumn
        
        Private columndesurveyCde As Global.System.Data.DataColumn
        
        Private columnfilterTable As Global.System.Data.DataColumn
        
        Private columnattributeName As Global.System.Data.DataColumn
        
        Private columnoperatorType As Global.System.Data.DataColumn
        
        Private columnfilterValue As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "spGetDesurveyFilters"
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
        Public ReadOnly Property filterCdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfilterCde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property desurveyCdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesurveyCde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property filterTableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfilterTable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property attributeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnattributeName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property operatorTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoperatorType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property filterValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfilterValue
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As spGetDesurveyFiltersRow
            Get
                Return CType(Me.Rows(index),spGetDesurveyFiltersRow)
            End Get
        End Property
        
        Public Event spGetDesurveyFiltersRowChanging As spGetDesurveyFiltersRowChangeEventHandler
        
        Public Event spGetDesurveyFiltersRowChanged As spGetDesurveyFiltersRowChangeEventHandler
        
        Public Event spGetDesurveyFiltersRowDeleting As spGetDesurveyFiltersRowChangeEventHandler
        
        Public Event spGetDesurveyFiltersRowDeleted As spGetDesurveyFiltersRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddspGetDesurveyFiltersRow(ByVal row As spGetDesurveyFiltersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddspGetDesurveyFiltersRow(ByVal filterCde As System.Guid, ByVal desurveyCde As System.Guid, ByVal filterTable As String, ByVal attributeName As String, ByVal operatorType As String, ByVal filterValue As String) As spGetDesurveyFiltersRow
            Dim rowspGetDesurveyFiltersRow As spGetDesurveyFiltersRow = CType(Me.NewRow,spGetDesurveyFiltersRow)
            Dim columnValuesArray() As Object = New Object() {filterCde, desurveyCde, filterTable, attributeName, operatorType, filterValue}
            rowspGetDesurveyFiltersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspGetDesurveyFiltersRow)
            Return rowspGetDesurveyFiltersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByfilterCde(ByVal filterCde As System.Guid) As spGetDesurveyFiltersRow
            Return CType(Me.Rows.Find(New Object() {filterCde}),spGetDesurveyFiltersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As spGetDesurveyFiltersDataTable = CType(MyBase.Clone,spGetDesurveyFiltersDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New spGetDesurveyFiltersDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnfilterCde = MyBase.Columns("filterCde")
            Me.columndesurveyCde = MyBase.Columns("desurveyCde")
            Me.columnfilterTable = MyBase.Columns("filterTable")
            Me.columnattributeName = MyBase.Columns("attributeName")
            Me.columnoperatorType = MyBase.Columns("operatorType")
            Me.columnfilterValue = MyBase.Columns("filterValue")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnfilterCde = New Global.System.Data.DataColumn("filterCde", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfilterCde)
            Me.columndesurveyCde = New Global.System.Data.DataColumn("desurveyCde", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesurveyCde)
            Me.columnfilterTable = New Global.System.Data.DataColumn("filterTable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfilterTable)
            Me.columnattributeName = New Global.System.Data.DataColumn("attributeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnattributeName)
            Me.columnoperatorType = New Global.System.Data.DataColumn("operatorType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoperatorType)
            Me.columnfilterValue = New Global.System.Data.DataColumn("filterValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfilterValue)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnfilterCde}, true))
            Me.columnfilterCde.AllowDBNull = false
            Me.columnfilterCde.Unique = true
            Me.columndesurveyCde.AllowDBNull = false
            Me.columnfilterTable.AllowDBNull = false
            Me.columnfilterTable.MaxLength = 24
            Me.columnattributeName.AllowDBNull = false
            Me.columnattributeName.MaxLength = 32
            Me.columnoperatorType.AllowDBNull = false
            Me.columnoperatorType.MaxLength = 32
            Me.columnfilterValue.AllowDBNull = false
            Me.columnfilterValue.MaxLength = 24
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewspGetDesurveyFiltersRow() As spGetDesurveyFiltersRow
            Return CType(Me.NewRow,spGetDesurveyFiltersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New spGetDesurveyFiltersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spGetDesurveyFiltersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.spGetDesurveyFiltersRowChangedEvent) Is Nothing) Then
                RaiseEvent spGetDesurveyFiltersRowChanged(Me, New spGetDesurveyFiltersRowChangeEvent(CType(e.Row,spGetDesurveyFiltersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spGetDesurveyFiltersRowChangingEvent) Is Nothing) Then
                RaiseEvent spGetDesurveyFiltersRowChanging(Me, New spGetDesurveyFiltersRowChangeEvent(CType(e.Row,spGetDesurveyFiltersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spGetDesurveyFiltersRowDeletedEvent) Is Nothing) Then
                RaiseEvent spGetDesurveyFiltersRowDeleted(Me, New spGetDesurveyFiltersRowChangeEvent(CType(e.Row,spGetDesurveyFiltersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spGetDesurveyFiltersRowDeletingEvent) Is Nothing) Then
                RaiseEvent spGetDesurveyFiltersRowDeleting(Me, New spGetDesurveyFiltersRowChangeEvent(CType(e.Row,spGetDesurveyFiltersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovespGetDesurveyFiltersRow(ByVal row As spGetDesurveyFiltersRow)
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
            attribute2.FixedValue = "spGetDesurveyFiltersDataTable"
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
    Partial Public Class spGetFarmsDataTable
        Inherits Global.System.Data.TypedTableBase(Of spGetFarmsRow)
        
        Private columnfarmCde As Global.System.Data.DataColumn
        
        Private columnfarmDesc As Global.System.Data.DataColumn
        
        Private columnfarmNo As Global.System.Data.DataColumn
        
        Private columnfarmPortion As Global.System.Data.DataColumn
        
        Private columnfarmPortionNo As Global.System.Data.DataColumn
        
        Private columnuserCde As Global.System.Data.DataColumn
        
        Private columnuserDtm As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "spGetFarms"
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
        Public ReadOnly Property farmCdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfarmCde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property farmDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfarmDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property farmNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfarmNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property farmPortionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfarmPortion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property farmPortionNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfarmPortionNo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As spGetFarmsRow
            Get
                Return CType(Me.Rows(index),spGetFarmsRow)
            End Get
        End Property
        
        Public Event spGetFarmsRowChanging As spGetFarmsRowChangeEventHandler
        
        Public Event spGetFarmsRowChanged As spGetFarmsRowChangeEventHandler
        
        Public Event spGetFarmsRowDeleting As spGetFarmsRowChangeEventHandler
        
        Public Event spGetFarmsRowDeleted As spGetFarmsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddspGetFarmsRow(ByVal row As spGetFarmsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddspGetFarmsRow(ByVal farmCde As System.Guid, ByVal farmDesc As String, ByVal farmNo As String, ByVal farmPortion As String, ByVal farmPortionNo As String, ByVal userCde As System.Guid, ByVal userDtm As Date) As spGetFarmsRow
            Dim rowspGetFarmsRow As spGetFarmsRow = CType(Me.NewRow,spGetFarmsRow)
            Dim columnValuesArray() As Object = New Object() {farmCde, farmDesc, farmNo, farmPortion, farmPortionNo, userCde, userDtm}
            rowspGetFarmsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspGetFarmsRow)
            Return rowspGetFarmsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByfarmCde(ByVal farmCde As System.Guid) As spGetFarmsRow
            Return CType(Me.Rows.Find(New Object() {farmCde}),spGetFarmsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As spGetFarmsDataTable = CType(MyBase.Clone,spGetFarmsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New spGetFarmsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnfarmCde = MyBase.Columns("farmCde")
            Me.columnfarmDesc = MyBase.Columns("farmDesc")
            Me.columnfarmNo = MyBase.Columns("farmNo")
            Me.columnfarmPortion = MyBase.Columns("farmPortion")
            Me.columnfarmPortionNo = MyBase.Columns("farmPortionNo")
            Me.columnuserCde = MyBase.Columns("userCde")
            Me.columnuserDtm = MyBase.Columns("userDtm")
        End Sub
        
    End Class
    
End Class
