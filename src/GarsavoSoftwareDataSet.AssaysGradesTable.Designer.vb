Partial Public Class GarsavoSoftwareDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spGetWorkingPlacesDataTable
        Inherits Global.System.Data.TypedTableBase(Of spGetWorkingPlacesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddspGetWorkingPlacesRow(ByVal row As spGetWorkingPlacesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddspGetWorkingPlacesRow(ByVal workingPlaceCde As System.Guid, ByVal workingPlaceDesc As String, ByVal otherDesc As String, ByVal shaftDesc As String, ByVal levelDesc As String, ByVal directionDesc As String, ByVal lineDesc As String, ByVal panelDesc As String) As spGetWorkingPlacesRow
            Dim rowspGetWorkingPlacesRow As spGetWorkingPlacesRow = CType(Me.NewRow,spGetWorkingPlacesRow)
            Dim columnValuesArray() As Object = New Object() {workingPlaceCde, workingPlaceDesc, otherDesc, shaftDesc, levelDesc, directionDesc, lineDesc, panelDesc}
            rowspGetWorkingPlacesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspGetWorkingPlacesRow)
            Return rowspGetWorkingPlacesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByworkingPlaceCde(ByVal workingPlaceCde As System.Guid) As spGetWorkingPlacesRow
            Return CType(Me.Rows.Find(New Object() {workingPlaceCde}),spGetWorkingPlacesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As spGetWorkingPlacesDataTable = CType(MyBase.Clone,spGetWorkingPlacesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New spGetWorkingPlacesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnworkingPlaceCde = MyBase.Columns("workingPlaceCde")
            Me.columnworkingPlaceDesc = MyBase.Columns("workingPlaceDesc")
            Me.columnotherDesc = MyBase.Columns("otherDesc")
            Me.columnshaftDesc = MyBase.Columns("shaftDesc")
            Me.columnlevelDesc = MyBase.Columns("levelDesc")
            Me.columndirectionDesc = MyBase.Columns("directionDesc")
            Me.columnlineDesc = MyBase.Columns("lineDesc")
            Me.columnpanelDesc = MyBase.Columns("panelDesc")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnworkingPlaceCde = New Global.System.Data.DataColumn("workingPlaceCde", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnworkingPlaceCde)
            Me.columnworkingPlaceDesc = New Global.System.Data.DataColumn("workingPlaceDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnworkingPlaceDesc)
            Me.columnotherDesc = New Global.System.Data.DataColumn("otherDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnotherDesc)
            Me.columnshaftDesc = New Global.System.Data.DataColumn("shaftDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshaftDesc)
            Me.columnlevelDesc = New Global.System.Data.DataColumn("levelDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlevelDesc)
            Me.columndirectionDesc = New Global.System.Data.DataColumn("directionDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndirectionDesc)
            Me.columnlineDesc = New Global.System.Data.DataColumn("lineDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlineDesc)
            Me.columnpanelDesc = New Global.System.Data.DataColumn("panelDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpanelDesc)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnworkingPlaceCde}, true))
            Me.columnworkingPlaceCde.AllowDBNull = false
            Me.columnworkingPlaceCde.Unique = true
            Me.columnworkingPlaceDesc.AllowDBNull = false
            Me.columnworkingPlaceDesc.MaxLength = 64
            Me.columnotherDesc.MaxLength = 32
            Me.columnshaftDesc.MaxLength = 8
            Me.columnlevelDesc.MaxLength = 8
            Me.columndirectionDesc.MaxLength = 8
            Me.columnlineDesc.MaxLength = 8
            Me.columnpanelDesc.MaxLength = 8
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewspGetWorkingPlacesRow() As spGetWorkingPlacesRow
            Return CType(Me.NewRow,spGetWorkingPlacesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New spGetWorkingPlacesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spGetWorkingPlacesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.spGetWorkingPlacesRowChangedEvent) Is Nothing) Then
                RaiseEvent spGetWorkingPlacesRowChanged(Me, New spGetWorkingPlacesRowChangeEvent(CType(e.Row,spGetWorkingPlacesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spGetWorkingPlacesRowChangingEvent) Is Nothing) Then
                RaiseEvent spGetWorkingPlacesRowChanging(Me, New spGetWorkingPlacesRowChangeEvent(CType(e.Row,spGetWorkingPlacesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spGetWorkingPlacesRowDeletedEvent) Is Nothing) Then
                RaiseEvent spGetWorkingPlacesRowDeleted(Me, New spGetWorkingPlacesRowChangeEvent(CType(e.Row,spGetWorkingPlacesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spGetWorkingPlacesRowDeletingEvent) Is Nothing) Then
                RaiseEvent spGetWorkingPlacesRowDeleting(Me, New spGetWorkingPlacesRowChangeEvent(CType(e.Row,spGetWorkingPlacesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovespGetWorkingPlacesRow(ByVal row As spGetWorkingPlacesRow)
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
            attribute2.FixedValue = "spGetWorkingPlacesDataTable"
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
    Partial Public Class spGetAssaysGradesDataTable
        Inherits Global.System.Data.TypedTableBase(Of spGetAssaysGradesRow)
        
        Private columngradeCde As Global.System.Data.DataColumn
        
        Private columnassayCde As Global.System.Data.DataColumn
        
        Private columncollarCde As Global.System.Data.DataColumn
        
        Private columnboreholeID As Global.System.Data.DataColumn
        
        Private columndFrom As Global.System.Data.DataColumn
        
        Private columndTo As Global.System.Data.DataColumn
        
        Private columnmineralCde As Global.System.Data.DataColumn
        
        Private columnmineralAbbr As Global.System.Data.DataColumn
        
        Private columnmineralDesc As Global.System.Data.DataColumn
        
        Private columngradeValue As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "spGetAssaysGrades"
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
        Public ReadOnly Property gradeCdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngradeCde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property assayCdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnassayCde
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
        Public ReadOnly Property mineralCdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmineralCde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mineralAbbrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmineralAbbr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mineralDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmineralDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property gradeValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngradeValue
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As spGetAssaysGradesRow
            Get
                Return CType(Me.Rows(index),spGetAssaysGradesRow)
            End Get
        End Property
        
        Public Event spGetAssaysGradesRowChanging As spGetAssaysGradesRowChangeEventHandler
        
        Public Event spGetAssaysGradesRowChanged As spGetAssaysGradesRowChangeEventHandler
        
        Public Event spGetAssaysGradesRowDeleted As spGetAssaysGradesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddspGetAssaysGradesRow(ByVal row As spGetAssaysGradesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddspGetAssaysGradesRow(ByVal gradeCde As System.Guid, ByVal assayCde As System.Guid, ByVal collarCde As System.Guid, ByVal boreholeID As String, ByVal dFrom As Single, ByVal dTo As Single, ByVal mineralCde As System.Guid, ByVal mineralAbbr As String, ByVal mineralDesc As String, ByVal gradeValue As Single) As spGetAssaysGradesRow
            Dim rowspGetAssaysGradesRow As spGetAssaysGradesRow = CType(Me.NewRow,spGetAssaysGradesRow)
            Dim columnValuesArray() As Object = New Object() {gradeCde, assayCde, collarCde, boreholeID, dFrom, dTo, mineralCde, mineralAbbr, mineralDesc, gradeValue}
            rowspGetAssaysGradesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspGetAssaysGradesRow)
            Return rowspGetAssaysGradesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBygradeCde(ByVal gradeCde As System.Guid) As spGetAssaysGradesRow
            Return CType(Me.Rows.Find(New Object() {gradeCde}),spGetAssaysGradesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As spGetAssaysGradesDataTable = CType(MyBase.Clone,spGetAssaysGradesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New spGetAssaysGradesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columngradeCde = MyBase.Columns("gradeCde")
            Me.columnassayCde = MyBase.Columns("assayCde")
            Me.columncollarCde = MyBase.Columns("collarCde")
            Me.columnboreholeID = MyBase.Columns("boreholeID")
            Me.columndFrom = MyBase.Columns("dFrom")
            Me.columndTo = MyBase.Columns("dTo")
            Me.columnmineralCde = MyBase.Columns("mineralCde")
            Me.columnmineralAbbr = MyBase.Columns("mineralAbbr")
            Me.columnmineralDesc = MyBase.Columns("mineralDesc")
            Me.columngradeValue = MyBase.Columns("gradeValue")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columngradeCde = New Global.System.Data.DataColumn("gradeCde", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngradeCde)
            Me.columnassayCde = New Global.System.Data.DataColumn("assayCde", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnassayCde)
            Me.columncollarCde = New Global.System.Data.DataColumn("collarCde", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncollarCde)
            Me.columnboreholeID = New Global.System.Data.DataColumn("boreholeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnboreholeID)
            Me.columndFrom = New Global.System.Data.DataColumn("dFrom", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndFrom)
            Me.columndTo = New Global.System.Data.DataColumn("dTo", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndTo)
            Me.columnmineralCde = New Global.System.Data.DataColumn("mineralCde", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmineralCde)
            Me.columnmineralAbbr = New Global.System.Data.DataColumn("mineralAbbr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmineralAbbr)
            Me.columnmineralDesc = New Global.System.Data.DataColumn("mineralDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmineralDesc)
            Me.columngradeValue = New Global.System.Data.DataColumn("gradeValue", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngradeValue)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columngradeCde}, true))
            Me.columngradeCde.AllowDBNull = false
            Me.columngradeCde.Unique = true
            Me.columnassayCde.AllowDBNull = false
            Me.columncollarCde.AllowDBNull = false
            Me.columnboreholeID.AllowDBNull = false
            Me.columnboreholeID.MaxLength = 16
            Me.columndFrom.AllowDBNull = false
            Me.columndTo.AllowDBNull = false
            Me.columnmineralCde.AllowDBNull = false
            Me.columnmineralAbbr.AllowDBNull = false
            Me.columnmineralAbbr.MaxLength = 8
            Me.columnmineralDesc.AllowDBNull = false
            Me.columnmineralDesc.MaxLength = 16
            Me.columngradeValue.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewspGetAssaysGradesRow() As spGetAssaysGradesRow
            Return CType(Me.NewRow,spGetAssaysGradesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New spGetAssaysGradesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spGetAssaysGradesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.spGetAssaysGradesRowChangedEvent) Is Nothing) Then
                RaiseEvent spGetAssaysGradesRowChanged(Me, New spGetAssaysGradesRowChangeEvent(CType(e.Row,spGetAssaysGradesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spGetAssaysGradesRowChangingEvent) Is Nothing) Then
                RaiseEvent spGetAssaysGradesRowChanging(Me, New spGetAssaysGradesRowChangeEvent(CType(e.Row,spGetAssaysGradesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spGetAssaysGradesRowDeletedEvent) Is Nothing) Then
                RaiseEvent spGetAssaysGradesRowDeleted(Me, New spGetAssaysGradesRowChangeEvent(CType(e.Row,spGetAssaysGradesRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
