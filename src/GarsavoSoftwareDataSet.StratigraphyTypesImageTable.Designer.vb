Partial Public Class GarsavoSoftwareDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class spGetStratigraphyTypesDataTable
        Inherits Global.System.Data.TypedTableBase(Of spGetStratigraphyTypesRow)

        Public Event spGetStratigraphyTypesRowChanged As spGetStratigraphyTypesRowChangeEventHandler

        Public Event spGetStratigraphyTypesRowDeleting As spGetStratigraphyTypesRowChangeEventHandler

        Public Event spGetStratigraphyTypesRowDeleted As spGetStratigraphyTypesRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddspGetStratigraphyTypesRow(ByVal row As spGetStratigraphyTypesRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddspGetStratigraphyTypesRow(ByVal stratTypeCde As System.Guid, ByVal stratNo As String, ByVal stratDesc As String, ByVal userCde As System.Guid, ByVal userDtm As Date) As spGetStratigraphyTypesRow
            Dim rowspGetStratigraphyTypesRow As spGetStratigraphyTypesRow = CType(Me.NewRow, spGetStratigraphyTypesRow)
            Dim columnValuesArray() As Object = New Object() {stratTypeCde, stratNo, stratDesc, userCde, userDtm}
            rowspGetStratigraphyTypesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspGetStratigraphyTypesRow)
            Return rowspGetStratigraphyTypesRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindBystratTypeCde(ByVal stratTypeCde As System.Guid) As spGetStratigraphyTypesRow
            Return CType(Me.Rows.Find(New Object() {stratTypeCde}), spGetStratigraphyTypesRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As spGetStratigraphyTypesDataTable = CType(MyBase.Clone, spGetStratigraphyTypesDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New spGetStratigraphyTypesDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnstratTypeCde = MyBase.Columns("stratTypeCde")
            Me.columnstratNo = MyBase.Columns("stratNo")
            Me.columnstratDesc = MyBase.Columns("stratDesc")
            Me.columnuserCde = MyBase.Columns("userCde")
            Me.columnuserDtm = MyBase.Columns("userDtm")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnstratTypeCde = New Global.System.Data.DataColumn("stratTypeCde", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstratTypeCde)
            Me.columnstratNo = New Global.System.Data.DataColumn("stratNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstratNo)
            Me.columnstratDesc = New Global.System.Data.DataColumn("stratDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstratDesc)
            Me.columnuserCde = New Global.System.Data.DataColumn("userCde", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuserCde)
            Me.columnuserDtm = New Global.System.Data.DataColumn("userDtm", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuserDtm)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnstratTypeCde}, True))
            Me.columnstratTypeCde.AllowDBNull = False
            Me.columnstratTypeCde.Unique = True
            Me.columnstratNo.AllowDBNull = False
            Me.columnstratNo.MaxLength = 8
            Me.columnstratDesc.AllowDBNull = False
            Me.columnstratDesc.MaxLength = 32
            Me.columnuserCde.AllowDBNull = False
            Me.columnuserDtm.AllowDBNull = False
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewspGetStratigraphyTypesRow() As spGetStratigraphyTypesRow
            Return CType(Me.NewRow, spGetStratigraphyTypesRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New spGetStratigraphyTypesRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spGetStratigraphyTypesRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.spGetStratigraphyTypesRowChangedEvent) Is Nothing) Then
                RaiseEvent spGetStratigraphyTypesRowChanged(Me, New spGetStratigraphyTypesRowChangeEvent(CType(e.Row, spGetStratigraphyTypesRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spGetStratigraphyTypesRowChangingEvent) Is Nothing) Then
                RaiseEvent spGetStratigraphyTypesRowChanging(Me, New spGetStratigraphyTypesRowChangeEvent(CType(e.Row, spGetStratigraphyTypesRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spGetStratigraphyTypesRowDeletedEvent) Is Nothing) Then
                RaiseEvent spGetStratigraphyTypesRowDeleted(Me, New spGetStratigraphyTypesRowChangeEvent(CType(e.Row, spGetStratigraphyTypesRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spGetStratigraphyTypesRowDeletingEvent) Is Nothing) Then
                RaiseEvent spGetStratigraphyTypesRowDeleting(Me, New spGetStratigraphyTypesRowChangeEvent(CType(e.Row, spGetStratigraphyTypesRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemovespGetStratigraphyTypesRow(ByVal row As spGetStratigraphyTypesRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            attribute2.FixedValue = "spGetStratigraphyTypesDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    <Global.System.Serializable(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class spUpdateStratigraphyTypesImageDataTable
        Inherits Global.System.Data.TypedTableBase(Of spUpdateStratigraphyTypesImageRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "spUpdateStratigraphyTypesImage"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spUpdateStratigraphyTypesImageRow
            Get
                Return CType(Me.Rows(index), spUpdateStratigraphyTypesImageRow)
            End Get
        End Property

        Public Event spUpdateStratigraphyTypesImageRowChanging As spUpdateStratigraphyTypesImageRowChangeEventHandler

        Public Event spUpdateStratigraphyTypesImageRowChanged As spUpdateStratigraphyTypesImageRowChangeEventHandler

        Public Event spUpdateStratigraphyTypesImageRowDeleting As spUpdateStratigraphyTypesImageRowChangeEventHandler

        Public Event spUpdateStratigraphyTypesImageRowDeleted As spUpdateStratigraphyTypesImageRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddspUpdateStratigraphyTypesImageRow(ByVal row As spUpdateStratigraphyTypesImageRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddspUpdateStratigraphyTypesImageRow() As spUpdateStratigraphyTypesImageRow
            Dim rowspUpdateStratigraphyTypesImageRow As spUpdateStratigraphyTypesImageRow = CType(Me.NewRow, spUpdateStratigraphyTypesImageRow)
            Dim columnValuesArray() As Object = New Object() {}
            rowspUpdateStratigraphyTypesImageRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspUpdateStratigraphyTypesImageRow)
            Return rowspUpdateStratigraphyTypesImageRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As spUpdateStratigraphyTypesImageDataTable = CType(MyBase.Clone, spUpdateStratigraphyTypesImageDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New spUpdateStratigraphyTypesImageDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewspUpdateStratigraphyTypesImageRow() As spUpdateStratigraphyTypesImageRow
            Return CType(Me.NewRow, spUpdateStratigraphyTypesImageRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New spUpdateStratigraphyTypesImageRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(spUpdateStratigraphyTypesImageRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.spUpdateStratigraphyTypesImageRowChangedEvent) Is Nothing) Then
                RaiseEvent spUpdateStratigraphyTypesImageRowChanged(Me, New spUpdateStratigraphyTypesImageRowChangeEvent(CType(e.Row, spUpdateStratigraphyTypesImageRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spUpdateStratigraphyTypesImageRowChangingEvent) Is Nothing) Then
                RaiseEvent spUpdateStratigraphyTypesImageRowChanging(Me, New spUpdateStratigraphyTypesImageRowChangeEvent(CType(e.Row, spUpdateStratigraphyTypesImageRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spUpdateStratigraphyTypesImageRowDeletedEvent) Is Nothing) Then
                RaiseEvent spUpdateStratigraphyTypesImageRowDeleted(Me, New spUpdateStratigraphyTypesImageRowChangeEvent(CType(e.Row, spUpdateStratigraphyTypesImageRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spUpdateStratigraphyTypesImageRowDeletingEvent) Is Nothing) Then
                RaiseEvent spUpdateStratigraphyTypesImageRowDeleting(Me, New spUpdateStratigraphyTypesImageRowChangeEvent(CType(e.Row, spUpdateStratigraphyTypesImageRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemovespUpdateStratigraphyTypesImageRow(ByVal row As spUpdateStratigraphyTypesImageRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            attribute2.FixedValue = "spUpdateStratigraphyTypesImageDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class spGetCoreInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of spGetCoreInfoRow)

        Private columncoreCde As Global.System.Data.DataColumn

        Private columncollarCde As Global.System.Data.DataColumn

        Private columnboreholeID As Global.System.Data.DataColumn

        Private columndFrom As Global.System.Data.DataColumn

        Private columndTo As Global.System.Data.DataColumn

        Private columnuomCde As Global.System.Data.DataColumn

        Private columnuomDesc As Global.System.Data.DataColumn

        Private columncoreSize As Global.System.Data.DataColumn

        Private columncontractorCompanyCde As Global.System.Data.DataColumn

        Private columncompanyDesc As Global.System.Data.DataColumn

        Private columnrodTypeCde As Global.System.Data.DataColumn

        Private columnrodTypeDesc As Global.System.Data.DataColumn

        Private columnremarks As Global.System.Data.DataColumn

        Private columnuserCde As Global.System.Data.DataColumn

        Private columnuserDtm As Global.System.Data.DataColumn

        Private columnisDeleted As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "spGetCoreInfo"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property coreCdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncoreCde
            End Get
        End Property

    End Class

End Class
