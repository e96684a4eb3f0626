Option Strict Off
Option Explicit On

Partial Public Class GarsavoSoftwareDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spGetCollarsDataTable
        Inherits Global.System.Data.TypedTableBase(Of spGetCollarsRow)
        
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
        Public ReadOnly Property coordSysCdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncoordSysCde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property coordSysDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncoordSysDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property xCollar2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnxCollar2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property yCollar2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnyCollar2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property zCollar2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnzCollar2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property uomCde2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnuomCde2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property uomDesc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnuomDesc2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property coordSysCde2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncoordSysCde2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property coordSysDesc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncoordSysDesc2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property datumXYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndatumXY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property datumZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndatumZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property startDtmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstartDtm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property endDtmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnendDtm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property phaseCdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnphaseCde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property phaseDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnphaseDesc
            End Get
        End Property
        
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
        Public ReadOnly Property surveyCompanyCdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsurveyCompanyCde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property companyDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncompanyDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property surveyMethodCdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsurveyMethodCde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property surveyMethodDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsurveyMethodDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property casingSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncasingSize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property casingSizeUomDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncasingSizeUomDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property casingLengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncasingLength
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property casingLengthUomDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncasingLengthUomDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property holeDepthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnholeDepth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property holeDepthUomCdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnholeDepthUomCde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property holeDepthUomDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnholeDepthUomDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property isCappedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnisCapped
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property isMarkedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnisMarked
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property isGroutedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnisGrouted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property plannedIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplannedID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property coreLocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncoreLocation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property remarksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnremarks
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property validationCdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalidationCde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property validationDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalidationDesc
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As spGetCollarsRow
            Get
                Return CType(Me.Rows(index),spGetCollarsRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddspGetCollarsRow(ByVal row As spGetCollarsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddspGetCollarsRow( _
                    ByVal collarCde As System.Guid,  _
                    ByVal boreholeID As String,  _
                    ByVal boreholeOriginalID As String,  _
                    ByVal deflectionID As String,  _
                    ByVal boreholeTypeCde As System.Guid,  _
                    ByVal boreholeTypeDesc As String,  _
                    ByVal surfaceBorehole As Boolean,  _
                    ByVal xCollar As Double,  _
                    ByVal yCollar As Double,  _
                    ByVal zCollar As Double,  _
                    ByVal uomCde As System.Guid,  _
                    ByVal uomDesc As String,  _
                    ByVal coordSysCde As System.Guid,  _
                    ByVal coordSysDesc As String,  _
                    ByVal xCollar2 As Double,  _
                    ByVal yCollar2 As Double,  _
                    ByVal zCollar2 As Double,  _
                    ByVal uomCde2 As System.Guid,  _
                    ByVal uomDesc2 As String,  _
                    ByVal coordSysCde2 As System.Guid,  _
                    ByVal coordSysDesc2 As String,  _
                    ByVal datumXY As Single,  _
                    ByVal datumZ As Single,  _
                    ByVal startDtm As Date,  _
                    ByVal endDtm As Date,  _
                    ByVal phaseCde As System.Guid,  _
                    ByVal phaseDesc As String,  _
                    ByVal farmCde As System.Guid,  _
                    ByVal farmDesc As String,  _
                    ByVal workingPlaceCde As System.Guid,  _
                    ByVal workingPlaceDesc As String,  _
                    ByVal otherDesc As String,  _
                    ByVal surveyCompanyCde As System.Guid,  _
                    ByVal companyDesc As String,  _
                    ByVal surveyMethodCde As System.Guid,  _
                    ByVal surveyMethodDesc As String,  _
                    ByVal casingSize As Single,  _
                    ByVal casingSizeUomDesc As String,  _
                    ByVal casingLength As Single,  _
                    ByVal casingLengthUomDesc As String,  _
                    ByVal holeDepth As Single,  _
                    ByVal holeDepthUomCde As System.Guid,  _
                    ByVal holeDepthUomDesc As String,  _
                    ByVal isCapped As Boolean,  _
                    ByVal isMarked As Boolean,  _
                    ByVal isGrouted As Boolean,  _
                    ByVal plannedID As String,  _
                    ByVal coreLocation As String,  _
                    ByVal remarks As String,  _
                    ByVal validationCde As System.Guid,  _
                    ByVal validationDesc As String,  _
                    ByVal userCde As System.Guid,  _
                    ByVal userDesc As String,  _
                    ByVal userDtm As Date,  _
                    ByVal isDeleted As Boolean) As spGetCollarsRow
            Dim rowspGetCollarsRow As spGetCollarsRow = CType(Me.NewRow,spGetCollarsRow)
            Dim columnValuesArray() As Object = New Object() {collarCde, boreholeID, boreholeOriginalID, deflectionID, boreholeTypeCde, boreholeTypeDesc, surfaceBorehole, xCollar, yCollar, zCollar, uomCde, uomDesc, coordSysCde, coordSysDesc, xCollar2, yCollar2, zCollar2, uomCde2, uomDesc2, coordSysCde2, coordSysDesc2, datumXY, datumZ, startDtm, endDtm, phaseCde, phaseDesc, farmCde, farmDesc, workingPlaceCde, workingPlaceDesc, otherDesc, surveyCompanyCde, companyDesc, surveyMethodCde, surveyMethodDesc, casingSize, casingSizeUomDesc, casingLength, casingLengthUomDesc, holeDepth, holeDepthUomCde, holeDepthUomDesc, isCapped, isMarked, isGrouted, plannedID, coreLocation, remarks, validationCde, validationDesc, userCde, userDesc, userDtm, isDeleted}
            rowspGetCollarsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowspGetCollarsRow)
            Return rowspGetCollarsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBycollarCde(ByVal collarCde As System.Guid) As spGetCollarsRow
            Return CType(Me.Rows.Find(New Object() {collarCde}),spGetCollarsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As spGetCollarsDataTable = CType(MyBase.Clone,spGetCollarsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New spGetCollarsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncollarCde = MyBase.Columns("collarCde")
            Me.columnboreholeID = MyBase.Columns("boreholeID")
            Me.columnboreholeOriginalID = MyBase.Columns("boreholeOriginalID")
            Me.columndeflectionID = MyBase.Columns("deflectionID")
            Me.columnboreholeTypeCde = MyBase.Columns("boreholeTypeCde")
            Me.columnboreholeTypeDesc = MyBase.Columns("boreholeTypeDesc")
            Me.columnsurfaceBorehole = MyBase.Columns("surfaceBorehole")
            Me.columnxCollar = MyBase.Columns("xCollar")
            Me.columnyCollar = MyBase.Columns("yCollar")
            Me.columnzCollar = MyBase.Columns("zCollar")
            Me.columnuomCde = MyBase.Columns("uomCde")
            Me.columnuomDesc = MyBase.Columns("uomDesc")
            Me.columncoordSysCde = MyBase.Columns("coordSysCde")
            Me.columncoordSysDesc = MyBase.Columns("coordSysDesc")
            Me.columnxCollar2 = MyBase.Columns("xCollar2")
            Me.columnyCollar2 = MyBase.Columns("yCollar2")
            Me.columnzCollar2 = MyBase.Columns("zCollar2")
            Me.columnuomCde2 = MyBase.Columns("uomCde2")
            Me.columnuomDesc2 = MyBase.Columns("uomDesc2")
            Me.columncoordSysCde2 = MyBase.Columns("coordSysCde2")
            Me.columncoordSysDesc2 = MyBase.Columns("coordSysDesc2")
            Me.columndatumXY = MyBase.Columns("datumXY")
            Me.columndatumZ = MyBase.Columns("datumZ")
            Me.columnstartDtm = MyBase.Columns("startDtm")
            Me.columnendDtm = MyBase.Columns("endDtm")
            Me.columnphaseCde = MyBase.Columns("phaseCde")
            Me.columnphaseDesc = MyBase.Columns("phaseDesc")
            Me.columnfarmCde = MyBase.Columns("farmCde")
            Me.columnfarmDesc = MyBase.Columns("farmDesc")
            Me.columnworkingPlaceCde = MyBase.Columns("workingPlaceCde")
            Me.columnworkingPlaceDesc = MyBase.Columns("workingPlaceDesc")
            Me.columnotherDesc = MyBase.Columns("otherDesc")
            Me.columnsurveyCompanyCde = MyBase.Columns("surveyCompanyCde")
            Me.columncompanyDesc = MyBase.Columns("companyDesc")
            Me.columnsurveyMethodCde = MyBase.Columns("surveyMethodCde")
            Me.columnsurveyMethodDesc = MyBase.Columns("surveyMethodDesc")
            Me.columncasingSize = MyBase.Columns("casingSize")
            Me.columncasingSizeUomDesc = MyBase.Columns("casingSizeUomDesc")
            Me.columncasingLength = MyBase.Columns("casingLength")
            Me.columncasingLengthUomDesc = MyBase.Columns("casingLengthUomDesc")
            Me.columnholeDepth = MyBase.Columns("holeDepth")
            Me.columnholeDepthUomCde = MyBase.Columns("holeDepthUomCde")
            Me.columnholeDepthUomDesc = MyBase.Columns("holeDepthUomDesc")
            Me.columnisCapped = MyBase.Columns("isCapped")
            Me.columnisMarked = MyBase.Columns("isMarked")
            Me.columnisGrouted = MyBase.Columns("isGrouted")
            Me.columnplannedID = MyBase.Columns("plannedID")
            Me.columncoreLocation = MyBase.Columns("coreLocation")
            Me.columnremarks = MyBase.Columns("remarks")
            Me.columnvalidationCde = MyBase.Columns("validationCde")
            Me.columnvalidationDesc = MyBase.Columns("validationDesc")
            Me.columnuserCde = MyBase.Columns("userCde")
            Me.columnuserDesc = MyBase.Columns("userDesc")
            Me.columnuserDtm = MyBase.Columns("userDtm")
            Me.columnisDeleted = MyBase.Columns("isDeleted")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncollarCde = New Global.System.Data.DataColumn("collarCde", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncollarCde)
            Me.columnboreholeID = New Global.System.Data.DataColumn("boreholeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnboreholeID)
            Me.columnboreholeOriginalID = New Global.System.Data.DataColumn("boreholeOriginalID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnboreholeOriginalID)
            Me.columndeflectionID = New Global.System.Data.DataColumn("deflectionID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeflectionID)
            Me.columnboreholeTypeCde = New Global.System.Data.DataColumn("boreholeTypeCde", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnboreholeTypeCde)
            Me.columnboreholeTypeDesc = New Global.System.Data.DataColumn("boreholeTypeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnboreholeTypeDesc)
            Me.columnsurfaceBorehole = New Global.System.Data.DataColumn("surfaceBorehole", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsurfaceBorehole)
            Me.columnxCollar = New Global.System.Data.DataColumn("xCollar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxCollar)
            Me.columnyCollar = New Global.System.Data.DataColumn("yCollar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyCollar)
            Me.columnzCollar = New Global.System.Data.DataColumn("zCollar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnzCollar)
            Me.columnuomCde = New Global.System.Data.DataColumn("uomCde", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuomCde)
            Me.columnuomDesc = New Global.System.Data.DataColumn("uomDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuomDesc)
            Me.columncoordSysCde = New Global.System.Data.DataColumn("coordSysCde", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncoordSysCde)
            Me.columncoordSysDesc = New Global.System.Data.DataColumn("coordSysDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncoordSysDesc)
            Me.columnxCollar2 = New Global.System.Data.DataColumn("xCollar2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxCollar2)
            Me.columnyCollar2 = New Global.System.Data.DataColumn("yCollar2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyCollar2)
            Me.columnzCollar2 = New Global.System.Data.DataColumn("zCollar2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnzCollar2)
            Me.columnuomCde2 = New Global.System.Data.DataColumn("uomCde2", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuomCde2)
            Me.columnuomDesc2 = New Global.System.Data.DataColumn("uomDesc2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuomDesc2)
            Me.columncoordSysCde2 = New Global.System.Data.DataColumn("coordSysCde2", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncoordSysCde2)
            Me.columncoordSysDesc2 = New Global.System.Data.DataColumn("coordSysDesc2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncoordSysDesc2)
            Me.columndatumXY = New Global.System.Data.DataColumn("datumXY", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndatumXY)
            Me.columndatumZ = New Global.System.Data.DataColumn("datumZ", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndatumZ)
            Me.columnstartDtm = New Global.System.Data.DataColumn("startDtm", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstartDtm)
            Me.columnendDtm = New Global.System.Data.DataColumn("endDtm", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnendDtm)
            Me.columnphaseCde = New Global.System.Data.DataColumn("phaseCde", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnphaseCde)
            Me.columnphaseDesc = New Global.System.Data.DataColumn("phaseDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnphaseDesc)
            Me.columnfarmCde = New Global.System.Data.DataColumn("farmCde", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfarmCde)
            Me.columnfarmDesc = New Global.System.Data.DataColumn("farmDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfarmDesc)
            Me.columnworkingPlaceCde = New Global.System.Data.DataColumn("workingPlaceCde", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnworkingPlaceCde)
            Me.columnworkingPlaceDesc = New Global.System.Data.DataColumn("workingPlaceDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnworkingPlaceDesc)
            Me.columnotherDesc = New Global.System.Data.DataColumn("otherDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnotherDesc)
            Me.columnsurveyCompanyCde = New Global.System.Data.DataColumn("surveyCompanyCde", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsurveyCompanyCde)
            Me.columncompanyDesc = New Global.System.Data.DataColumn("companyDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncompanyDesc)
            Me.columnsurveyMethodCde = New Global.System.Data.DataColumn("surveyMethodCde", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsurveyMethodCde)
            Me.columnsurveyMethodDesc = New Global.System.Data.DataColumn("surveyMethodDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsurveyMethodDesc)
            Me.columncasingSize = New Global.System.Data.DataColumn("casingSize", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncasingSize)
            Me.columncasingSizeUomDesc = New Global.System.Data.DataColumn("casingSizeUomDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncasingSizeUomDesc)
            Me.columncasingLength = New Global.System.Data.DataColumn("casingLength", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncasingLength)
            Me.columncasingLengthUomDesc = New Global.System.Data.DataColumn("casingLengthUomDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncasingLengthUomDesc)
            Me.columnholeDepth = New Global.System.Data.DataColumn("holeDepth", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnholeDepth)
            Me.columnholeDepthUomCde = New Global.System.Data.DataColumn("holeDepthUomCde", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnholeDepthUomCde)
            Me.columnholeDepthUomDesc = New Global.System.Data.DataColumn("holeDepthUomDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnholeDepthUomDesc)
            Me.columnisCapped = New Global.System.Data.DataColumn("isCapped", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnisCapped)
            Me.columnisMarked = New Global.System.Data.DataColumn("isMarked", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnisMarked)
            Me.columnisGrouted = New Global.System.Data.DataColumn("isGrouted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnisGrouted)
            Me.columnplannedID = New Global.System.Data.DataColumn("plannedID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplannedID)
            Me.columncoreLocation = New Global.System.Data.DataColumn("coreLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncoreLocation)
            Me.columnremarks = New Global.System.Data.DataColumn("remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnremarks)
            Me.columnvalidationCde = New Global.System.Data.DataColumn("validationCde", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalidationCde)
            Me.columnvalidationDesc = New Global.System.Data.DataColumn("validationDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalidationDesc)
            Me.columnuserCde = New Global.System.Data.DataColumn("userCde", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuserCde)
            Me.columnuserDesc = New Global.System.Data.DataColumn("userDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuserDesc)
            Me.columnuserDtm = New Global.System.Data.DataColumn("userDtm", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuserDtm)
            Me.columnisDeleted = New Global.System.Data.DataColumn("isDeleted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnisDeleted)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncollarCde}, true))
            Me.columncollarCde.AllowDBNull = false
            Me.columncollarCde.Unique = true
            Me.columnboreholeID.AllowDBNull = false
            Me.columnboreholeID.MaxLength = 24
            Me.columnboreholeOriginalID.AllowDBNull = false
            Me.columnboreholeOriginalID.MaxLength = 16
            Me.columndeflectionID.MaxLength = 8
            Me.columnboreholeTypeCde.AllowDBNull = false
            Me.columnboreholeTypeDesc.MaxLength = 24
            Me.columnsurfaceBorehole.AllowDBNull = false
            Me.columnxCollar.AllowDBNull = false
            Me.columnyCollar.AllowDBNull = false
            Me.columnzCollar.AllowDBNull = false
            Me.columnuomCde.AllowDBNull = false
            Me.columnuomDesc.MaxLength = 16
            Me.columncoordSysCde.AllowDBNull = false
            Me.columncoordSysDesc.MaxLength = 16
            Me.columnuomDesc2.MaxLength = 16
            Me.columncoordSysDesc2.MaxLength = 16
            Me.columnstartDtm.AllowDBNull = false
            Me.columnendDtm.AllowDBNull = false
            Me.columnphaseDesc.MaxLength = 8
            Me.columnfarmDesc.MaxLength = 32
            Me.columnworkingPlaceDesc.MaxLength = 64
            Me.columnotherDesc.MaxLength = 32
            Me.columncompanyDesc.MaxLength = 32
            Me.columnsurveyMethodDesc.MaxLength = 24
            Me.columncasingSizeUomDesc.MaxLength = 16
            Me.columncasingLengthUomDesc.MaxLength = 16
            Me.columnholeDepthUomDesc.MaxLength = 16
            Me.columnplannedID.MaxLength = 16
            Me.columncoreLocation.MaxLength = 32
            Me.columnremarks.MaxLength = 156
            Me.columnvalidationDesc.MaxLength = 32
            Me.columnuserCde.AllowDBNull = false
            Me.columnuserDesc.MaxLength = 48
            Me.columnuserDtm.AllowDBNull = false
            Me.columnisDeleted.AllowDBNull = false
        End Sub
        
    End Class
    
End Class
