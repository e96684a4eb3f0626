Option Strict Off
Option Explicit On

Partial Public Class GarsavoSoftwareDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spGetFarmsDataTable
        Inherits Global.System.Data.TypedTableBase(Of spGetFarmsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnfarmCde = New Global.System.Data.DataColumn("farmCde", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfarmCde)
            Me.columnfarmDesc = New Global.System.Data.DataColumn("farmDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfarmDesc)
            Me.columnfarmNo = New Global.System.Data.DataColumn("farmNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfarmNo)
            Me.columnfarmPortion = New Global.System.Data.DataColumn("farmPortion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfarmPortion)
            Me.columnfarmPortionNo = New Global.System.Data.DataColumn("farmPortionNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfarmPortionNo)
            Me.columnuserCde = New Global.System.Data.DataColumn("userCde", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuserCde)
            Me.columnuserDtm = New Global.System.Data.DataColumn("userDtm", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuserDtm)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnfarmCde}, true))
            Me.columnfarmCde.AllowDBNull = false
            Me.columnfarmCde.Unique = true
            Me.columnfarmDesc.AllowDBNull = false
            Me.columnfarmDesc.MaxLength = 32
            Me.columnfarmNo.MaxLength = 16
            Me.columnfarmPortion.MaxLength = 8
            Me.columnfarmPortionNo.MaxLength = 8
            Me.columnuserCde.AllowDBNull = false
            Me.columnuserDtm.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewspGetFarmsRow() As spGetFarmsRow
            Return CType(Me.NewRow,spGetFarmsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New spGetFarmsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spGetFarmsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.spGetFarmsRowChangedEvent) Is Nothing) Then
                RaiseEvent spGetFarmsRowChanged(Me, New spGetFarmsRowChangeEvent(CType(e.Row,spGetFarmsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spGetFarmsRowChangingEvent) Is Nothing) Then
                RaiseEvent spGetFarmsRowChanging(Me, New spGetFarmsRowChangeEvent(CType(e.Row,spGetFarmsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spGetFarmsRowDeletedEvent) Is Nothing) Then
                RaiseEvent spGetFarmsRowDeleted(Me, New spGetFarmsRowChangeEvent(CType(e.Row,spGetFarmsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spGetFarmsRowDeletingEvent) Is Nothing) Then
                RaiseEvent spGetFarmsRowDeleting(Me, New spGetFarmsRowChangeEvent(CType(e.Row,spGetFarmsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovespGetFarmsRow(ByVal row As spGetFarmsRow)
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
            attribute2.FixedValue = "spGetFarmsDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class spGetProjectsPhasesDataTable
        Inherits Global.System.Data.TypedTableBase(Of spGetProjectsPhasesRow)
        
        Private columnphaseCde As Global.System.Data.DataColumn
        
        Private columnprojectCde As Global.System.Data.DataColumn
        
        Private columnphaseDesc As Global.System.Data.DataColumn
        
        Private columnuserCde As Global.System.Data.DataColumn
        
        Private columnuserDtm As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "spGetProjectsPhases"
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
        Public ReadOnly Property phaseCdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnphaseCde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property projectCdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprojectCde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property phaseDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnphaseDesc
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As spGetProjectsPhasesRow
            Get
                Return CType(Me.Rows(index),spGetProjectsPhasesRow)
            End Get
        End Property
        
        Public Event spGetProjectsPhasesRowChanging As spGetProjectsPhasesRowChangeEventHandler
        
        Public Event spGetProjectsPhasesRowChanged As spGetProjectsPhasesRowChangeEventHandler
        
        Public Event spGetProjectsPhasesRowDeleting As spGetProjectsPhasesRowChangeEventHandler
        
        Public Event spGetProjectsPhasesRowDeleted As spGetProjectsPhasesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddspGetProjectsPhasesRow(ByVal row As spGetProjectsPhasesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddspGetProjectsPhasesRow(ByVal phaseCde As System.Guid, ByVal projectCde As System.Guid, ByVal phaseDesc As String, ByVal userCde As System.Guid, ByVal userDtm As Date) As spGetProjectsPhasesRow
            Dim rowspGetProjectsPhasesRow As spGetProjectsPhasesRow = CType(Me.NewRow,spGetProjectsPhasesRow)
            Dim columnValuesArray() As Object = New Object() {phaseCde, projectCde, phaseDesc, userCde, userDtm}
            rowspGetProjectsPhasesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspGetProjectsPhasesRow)
            Return rowspGetProjectsPhasesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByphaseCde(ByVal phaseCde As System.Guid) As spGetProjectsPhasesRow
            Return CType(Me.Rows.Find(New Object() {phaseCde}),spGetProjectsPhasesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As spGetProjectsPhasesDataTable = CType(MyBase.Clone,spGetProjectsPhasesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New spGetProjectsPhasesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnphaseCde = MyBase.Columns("phaseCde")
            Me.columnprojectCde = MyBase.Columns("projectCde")
            Me.columnphaseDesc = MyBase.Columns("phaseDesc")
            Me.columnuserCde = MyBase.Columns("userCde")
            Me.columnuserDtm = MyBase.Columns("userDtm")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnphaseCde = New Global.System.Data.DataColumn("phaseCde", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnphaseCde)
            Me.columnprojectCde = New Global.System.Data.DataColumn("projectCde", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprojectCde)
            Me.columnphaseDesc = New Global.System.Data.DataColumn("phaseDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnphaseDesc)
            Me.columnuserCde = New Global.System.Data.DataColumn("userCde", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuserCde)
            Me.columnuserDtm = New Global.System.Data.DataColumn("userDtm", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuserDtm)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnphaseCde}, true))
            Me.columnphaseCde.AllowDBNull = false
            Me.columnphaseCde.Unique = true
            Me.columnprojectCde.AllowDBNull = false
            Me.columnphaseDesc.AllowDBNull = false
            Me.columnphaseDesc.MaxLength = 8
            Me.columnuserCde.AllowDBNull = false
            Me.columnuserDtm.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewspGetProjectsPhasesRow() As spGetProjectsPhasesRow
            Return CType(Me.NewRow,spGetProjectsPhasesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New spGetProjectsPhasesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spGetProjectsPhasesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.spGetProjectsPhasesRowChangedEvent) Is Nothing) Then
                RaiseEvent spGetProjectsPhasesRowChanged(Me, New spGetProjectsPhasesRowChangeEvent(CType(e.Row,spGetProjectsPhasesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spGetProjectsPhasesRowChangingEvent) Is Nothing) Then
                RaiseEvent spGetProjectsPhasesRowChanging(Me, New spGetProjectsPhasesRowChangeEvent(CType(e.Row,spGetProjectsPhasesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spGetProjectsPhasesRowDeletedEvent) Is Nothing) Then
                RaiseEvent spGetProjectsPhasesRowDeleted(Me, New spGetProjectsPhasesRowChangeEvent(CType(e.Row,spGetProjectsPhasesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spGetProjectsPhasesRowDeletingEvent) Is Nothing) Then
                RaiseEvent spGetProjectsPhasesRowDeleting(Me, New spGetProjectsPhasesRowChangeEvent(CType(e.Row,spGetProjectsPhasesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovespGetProjectsPhasesRow(ByVal row As spGetProjectsPhasesRow)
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
            attribute2.FixedValue = "spGetProjectsPhasesDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class spGetWorkingPlacesDataTable
        Inherits Global.System.Data.TypedTableBase(Of spGetWorkingPlacesRow)
        
        Private columnworkingPlaceCde As Global.System.Data.DataColumn
        
        Private columnworkingPlaceDesc As Global.System.Data.DataColumn
        
        Private columnotherDesc As Global.System.Data.DataColumn
        
        Private columnshaftDesc As Global.System.Data.DataColumn
        
        Private columnlevelDesc As Global.System.Data.DataColumn
        
        Private columndirectionDesc As Global.System.Data.DataColumn
        
        Private columnlineDesc As Global.System.Data.DataColumn
        
        Private columnpanelDesc As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "spGetWorkingPlaces"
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
        Public ReadOnly Property workingPlaceCdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnworkingPlaceCde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property workingPlaceDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnworkingPlaceDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property otherDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnotherDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property shaftDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshaftDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property levelDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlevelDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property directionDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndirectionDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lineDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlineDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property panelDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpanelDesc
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As spGetWorkingPlacesRow
            Get
                Return CType(Me.Rows(index),spGetWorkingPlacesRow)
            End Get
        End Property
        
        Public Event spGetWorkingPlacesRowChanging As spGetWorkingPlacesRowChangeEventHandler
        
        Public Event spGetWorkingPlacesRowChanged As spGetWorkingPlacesRowChangeEventHandler
        
        Public Event spGetWorkingPlacesRowDeleting As spGetWorkingPlacesRowChangeEventHandler
        
        Public Event spGetWorkingPlacesRowDeleted As spGetWorkingPlacesRowChangeEventHandler
        
    End Class
    
End Class
