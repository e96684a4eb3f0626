Partial Class frmDataEditor
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.pnlDataSetInUse = New System.Windows.Forms.Panel
        Me.pnlDataSets = New System.Windows.Forms.Panel
        Me.Panel19 = New System.Windows.Forms.Panel
        Me.btnDataSetUse = New System.Windows.Forms.Button
        Me.btnDataSetEdit = New System.Windows.Forms.Button
        Me.btnDataSetDelete = New System.Windows.Forms.Button
        Me.btnDataSetNew = New System.Windows.Forms.Button
        Me.grdDataSets = New System.Windows.Forms.DataGridView
        Me.DesurveyCdeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DesurveyDescDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UserCdeDataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UserDescDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UserDtmDataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SpGetDesurveyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GarsavoSoftwareDataSet = New GarsavoSoftwareDataSet
        Me.btnDataSetEdit2 = New System.Windows.Forms.Button
        Me.btnDataSetStop = New System.Windows.Forms.Button
        Me.lblDataSetName = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Panel20 = New System.Windows.Forms.Panel
        Me.Panel18 = New System.Windows.Forms.Panel
        Me.btnCollarBack = New System.Windows.Forms.Button
        Me.btnCollarNext = New System.Windows.Forms.Button
        Me.txtCollarRange = New System.Windows.Forms.TextBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.txtCollarSearch = New System.Windows.Forms.TextBox
        Me.btnCollarsFilter = New System.Windows.Forms.Button
        Me.grdCollars = New System.Windows.Forms.DataGridView
        Me.CollarCdeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.boreholeID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BoreholeOriginalIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DeflectionIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.xCollar = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.yCollar = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.zCollar = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SpGetCollarsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.btnDesurvey = New System.Windows.Forms.Button
        Me.btnDisplay = New System.Windows.Forms.Button
        Me.btnSurvey = New System.Windows.Forms.Button
        Me.btnStrat = New System.Windows.Forms.Button
        Me.btnGeology = New System.Windows.Forms.Button
        Me.btnRecovery = New System.Windows.Forms.Button
        Me.btnCoreInfo = New System.Windows.Forms.Button
        Me.btnAssay = New System.Windows.Forms.Button
        Me.btnCollar = New System.Windows.Forms.Button
        Me.tabData = New System.Windows.Forms.TabControl
        Me.tabCollar = New System.Windows.Forms.TabPage
        Me.pnlCollar = New System.Windows.Forms.Panel
        Me.cmbCollarHoleDepthUOM = New System.Windows.Forms.ComboBox
        Me.txtCollarHoleDepth = New System.Windows.Forms.TextBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.cmbCollarCoordSys2 = New System.Windows.Forms.ComboBox
        Me.cmbCollarUOM2 = New System.Windows.Forms.ComboBox
        Me.txtCollarZCollar2 = New System.Windows.Forms.TextBox
        Me.txtCollarYCollar2 = New System.Windows.Forms.TextBox
        Me.txtCollarXCollar2 = New System.Windows.Forms.TextBox
        Me.cmbCollarCasingLengthUom = New System.Windows.Forms.ComboBox
        Me.cmbCollarCasingSizeUom = New System.Windows.Forms.ComboBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.btnCollarSearchWP = New System.Windows.Forms.Button
        Me.cmbCollarProject = New System.Windows.Forms.ComboBox
        Me.txtCollarRemarks = New System.Windows.Forms.TextBox
        Me.txtCollarCoreLocation = New System.Windows.Forms.TextBox
        Me.chkCollarGrouted = New System.Windows.Forms.CheckBox
        Me.chkCollarMarked = New System.Windows.Forms.CheckBox
        Me.chkCollarCapped = New System.Windows.Forms.CheckBox
        Me.txtCollarCasingLength = New System.Windows.Forms.TextBox
        Me.txtCollarCasingSize = New System.Windows.Forms.TextBox
        Me.cmbCollarSurveyMethod = New System.Windows.Forms.ComboBox
        Me.cmbCollarSurveyCompany = New System.Windows.Forms.ComboBox
        Me.cmbCollarWP = New System.Windows.Forms.ComboBox
        Me.cmbCollarFarm = New System.Windows.Forms.ComboBox
        Me.cmbCollarProjectPhase = New System.Windows.Forms.ComboBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.dtpCollarEnd = New System.Windows.Forms.DateTimePicker
        Me.dtpCollarStart = New System.Windows.Forms.DateTimePicker
        Me.txtCollarDatumZ = New System.Windows.Forms.TextBox
        Me.txtCollarDatumXY = New System.Windows.Forms.TextBox
        Me.cmbCollarCoordSys = New System.Windows.Forms.ComboBox
        Me.cmbCollarUOM = New System.Windows.Forms.ComboBox
        Me.txtCollarZCollar = New System.Windows.Forms.TextBox
        Me.txtCollarYCollar = New System.Windows.Forms.TextBox
        Me.txtCollarXCollar = New System.Windows.Forms.TextBox
        Me.chkCollarSurface = New System.Windows.Forms.CheckBox
        Me.cmbCollarBoreholeType = New System.Windows.Forms.ComboBox
        Me.txtCollarDeflectionID = New System.Windows.Forms.TextBox
        Me.txtCollarBoreholeID = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.btnCollarClose = New System.Windows.Forms.Button
        Me.btnCollarNew = New System.Windows.Forms.Button
        Me.btnCollarSave = New System.Windows.Forms.Button
        Me.btnCollarDelete = New System.Windows.Forms.Button
        Me.tabAssay = New System.Windows.Forms.TabPage
        Me.pnlAssayGrade = New System.Windows.Forms.Panel
        Me.cmbAssayGradeUom = New System.Windows.Forms.ComboBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.txtAssayGradeValue = New System.Windows.Forms.TextBox
        Me.cmbAssayCommodity = New System.Windows.Forms.ComboBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.grdAssaysGrades = New System.Windows.Forms.DataGridView
        Me.gradeCde = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AssayCdeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CollarCdeDataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BoreholeIDDataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DFromDataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DToDataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MineralCdeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MineralAbbrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MineralDescDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GradeValueDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SpGetAssaysGradesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.btnAssayGradeDelete = New System.Windows.Forms.Button
        Me.btnAssayGradeApply = New System.Windows.Forms.Button
        Me.btnAssayGradesNew = New System.Windows.Forms.Button
        Me.btnAssayExport = New System.Windows.Forms.Button
        Me.btnAssayViewAndSort = New System.Windows.Forms.Button
        Me.btnAssayFilter = New System.Windows.Forms.Button
        Me.btnAssayNew = New System.Windows.Forms.Button
        Me.btnAssayApply = New System.Windows.Forms.Button
        Me.btnAssayDelete = New System.Windows.Forms.Button
        Me.pnlAssay = New System.Windows.Forms.Panel
        Me.Label77 = New System.Windows.Forms.Label
        Me.cmbAssayReef = New System.Windows.Forms.ComboBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.cmbAssayUom = New System.Windows.Forms.ComboBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.txtAssayTo = New System.Windows.Forms.TextBox
        Me.txtAssayFrom = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.grdAssays = New System.Windows.Forms.DataGridView
        Me.AssayCdeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CollarCdeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BoreholeIDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DFromDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DToDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uomDesc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.reefDesc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SpGetAssaysBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tabCoreInfo = New System.Windows.Forms.TabPage
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.btnCoreInfoExport = New System.Windows.Forms.Button
        Me.btnCoreClose = New System.Windows.Forms.Button
        Me.btnCoreViewAndSort = New System.Windows.Forms.Button
        Me.btnCoreFilter = New System.Windows.Forms.Button
        Me.btnCoreNew = New System.Windows.Forms.Button
        Me.btnCoreApply = New System.Windows.Forms.Button
        Me.btnCoreDelete = New System.Windows.Forms.Button
        Me.pnlCoreInfo = New System.Windows.Forms.Panel
        Me.Label65 = New System.Windows.Forms.Label
        Me.txtCoreRemarks = New System.Windows.Forms.TextBox
        Me.cmbCoreRodType = New System.Windows.Forms.ComboBox
        Me.cmbCoreContractor = New System.Windows.Forms.ComboBox
        Me.txtCoreCoreSize = New System.Windows.Forms.TextBox
        Me.cmbCoreUOM = New System.Windows.Forms.ComboBox
        Me.txtCoreTo = New System.Windows.Forms.TextBox
        Me.txtCoreFrom = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.grdCoreInfo = New System.Windows.Forms.DataGridView
        Me.CoreCdeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CollarCdeDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BoreholeIDDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DFromDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DToDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UomCdeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UomDescDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CoreSizeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ContractorCompanyCdeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CompanyDescDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RodTypeCdeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RodTypeDescDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RemarksDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UserCdeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UserDtmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IsDeletedDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.SpGetCoreInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tabGeology = New System.Windows.Forms.TabPage
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.btnGeologyExport = New System.Windows.Forms.Button
        Me.btnGeologyClose = New System.Windows.Forms.Button
        Me.btnGeologyViewAndSort = New System.Windows.Forms.Button
        Me.btnGeologyFilter = New System.Windows.Forms.Button
        Me.btnGeologyNew = New System.Windows.Forms.Button
        Me.btnGeologyApply = New System.Windows.Forms.Button
        Me.btnGeologyDelete = New System.Windows.Forms.Button
        Me.pnlGeology = New System.Windows.Forms.Panel
        Me.txtGeologySandSilt = New System.Windows.Forms.TextBox
        Me.cmbGeologyContact = New System.Windows.Forms.ComboBox
        Me.cmbGeologyGrading = New System.Windows.Forms.ComboBox
        Me.cmbGeologyOccurrence = New System.Windows.Forms.ComboBox
        Me.txtGeologyMaxSize = New System.Windows.Forms.TextBox
        Me.cmbGeologyMineralType = New System.Windows.Forms.ComboBox
        Me.cmbGeologyPosition = New System.Windows.Forms.ComboBox
        Me.txtGeology10Largest = New System.Windows.Forms.TextBox
        Me.cmbGeologyMaturity = New System.Windows.Forms.ComboBox
        Me.txtGeologyAmount = New System.Windows.Forms.TextBox
        Me.cmbGeologyAssembly = New System.Windows.Forms.ComboBox
        Me.cmbGeologyPacking = New System.Windows.Forms.ComboBox
        Me.cmbGeologySorting = New System.Windows.Forms.ComboBox
        Me.cmbGeologyRoundness = New System.Windows.Forms.ComboBox
        Me.txtGeologyMaxPebbleSize = New System.Windows.Forms.TextBox
        Me.cmbGeologyWeathering = New System.Windows.Forms.ComboBox
        Me.cmbGeologyColour = New System.Windows.Forms.ComboBox
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.lblPebbleAssemblage = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.cmbGeologyLithology = New System.Windows.Forms.ComboBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.txtGeologySpecificGravity = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.cmbGeologyGeologist = New System.Windows.Forms.ComboBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.txtGeologyRemarks = New System.Windows.Forms.TextBox
        Me.cmbGeologyReef = New System.Windows.Forms.ComboBox
        Me.cmbGeologyCoreBearingAngleType = New System.Windows.Forms.ComboBox
        Me.txtGeologyCoreBearingAngle = New System.Windows.Forms.TextBox
        Me.cmbGeologyUOM = New System.Windows.Forms.ComboBox
        Me.txtGeologyTo = New System.Windows.Forms.TextBox
        Me.txtGeologyFrom = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.grdGeology = New System.Windows.Forms.DataGridView
        Me.GeologyCdeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CollarCdeDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BoreholeIDDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DFromDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DToDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UomCdeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UomDescDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CoreBearingAngleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CoreBearingAngleTypeCdeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CoreBearingTypeDescDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ReefCdeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lithologyCde = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lithologyDesc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ReefDescDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GeologyCde1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SurnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FirstNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GeologistNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SpecificGravityDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RemarksDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UserCdeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UserCde1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UserDtmDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colouringDesc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.weatheringDesc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.maxPebbleSize = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.roundnessDesc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.sortingDesc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.packingDesc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.assemblageDesc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.amount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.maturityDesc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.largestPebbles = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.positionDesc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.mineralTypeDesc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.maxSize = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.occurrenceDesc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.gradingDesc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.contactDesc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.sandSiltFraction = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SpGetGeologyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tabRecovery = New System.Windows.Forms.TabPage
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.btnRecoveryExport = New System.Windows.Forms.Button
        Me.btnRecoveryClose = New System.Windows.Forms.Button
        Me.btnRecoveryViewAndSort = New System.Windows.Forms.Button
        Me.btnRecoveryFilter = New System.Windows.Forms.Button
        Me.btnRecoveryNew = New System.Windows.Forms.Button
        Me.btnRecoveryApply = New System.Windows.Forms.Button
        Me.btnRecoveryDelete = New System.Windows.Forms.Button
        Me.pnlRecovery = New System.Windows.Forms.Panel
        Me.Label73 = New System.Windows.Forms.Label
        Me.cmbRecoveryUom = New System.Windows.Forms.ComboBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.txtRecoveryRemarks = New System.Windows.Forms.TextBox
        Me.txtRecoveryCoreLength = New System.Windows.Forms.TextBox
        Me.txtRecoveryTo = New System.Windows.Forms.TextBox
        Me.txtRecoveryFrom = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.grdRecovery = New System.Windows.Forms.DataGridView
        Me.SpGetRecoveryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tabStratigraphy = New System.Windows.Forms.TabPage
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.btnStratExport = New System.Windows.Forms.Button
        Me.btnStratClose = New System.Windows.Forms.Button
        Me.btnStratViewAndSort = New System.Windows.Forms.Button
        Me.btnStratFilter = New System.Windows.Forms.Button
        Me.btnStratNew = New System.Windows.Forms.Button
        Me.btnStratApply = New System.Windows.Forms.Button
        Me.btnStratDelete = New System.Windows.Forms.Button
        Me.pnlStrat = New System.Windows.Forms.Panel
        Me.cmbStratification = New System.Windows.Forms.ComboBox
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.cmbStratType = New System.Windows.Forms.ComboBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.cmbStratUOM = New System.Windows.Forms.ComboBox
        Me.txtStratTo = New System.Windows.Forms.TextBox
        Me.txtStratFrom = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.grdStrat = New System.Windows.Forms.DataGridView
        Me.StratCdeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CollarCdeDataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BoreholeIDDataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DFromDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DToDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UomCdeDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UomDescDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StratTypeCdeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StratDescDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UserCdeDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UserDtmDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.stratificationDesc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SpGetStratigraphyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tabSurvey = New System.Windows.Forms.TabPage
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.btnSurveyExport = New System.Windows.Forms.Button
        Me.btnSurveyClose = New System.Windows.Forms.Button
        Me.btnSurveyViewAndSort = New System.Windows.Forms.Button
        Me.btnSurveyFilter = New System.Windows.Forms.Button
        Me.btnSurveyNew = New System.Windows.Forms.Button
        Me.btnSurveyApply = New System.Windows.Forms.Button
        Me.btnSurveyDelete = New System.Windows.Forms.Button
        Me.pnlSurvey = New System.Windows.Forms.Panel
        Me.Label69 = New System.Windows.Forms.Label
        Me.cmbSurveyContractor = New System.Windows.Forms.ComboBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.chkSurveyDipUp = New System.Windows.Forms.CheckBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.txtSurveyMagneticDeclination = New System.Windows.Forms.TextBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.txtSurveyDip = New System.Windows.Forms.TextBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.txtSurveyBearing = New System.Windows.Forms.TextBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.cmbSurveyUOM = New System.Windows.Forms.ComboBox
        Me.txtSurveyDepth = New System.Windows.Forms.TextBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.grdSurvey = New System.Windows.Forms.DataGridView
        Me.SurveyDownholeCdeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CollarCdeDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BoreholeIDDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DepthDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DepthUOMCdeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UomDescDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BearingDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DipDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MagneticDeclDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IsUpDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ContractorCompanyCdeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CompanyDescDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UserCdeDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UserDescDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UserDtmDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SpGetSurveyDownholeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tabDesurvey = New System.Windows.Forms.TabPage
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.btnDesurveySave = New System.Windows.Forms.Button
        Me.btnDesurveyExport = New System.Windows.Forms.Button
        Me.btnDesurveyViewSort = New System.Windows.Forms.Button
        Me.btnDesurveyUpdate = New System.Windows.Forms.Button
        Me.pnlDesurveyProcess = New System.Windows.Forms.Panel
        Me.barDesurveyOverall = New System.Windows.Forms.ProgressBar
        Me.Label75 = New System.Windows.Forms.Label
        Me.barDesurveyCurrent = New System.Windows.Forms.ProgressBar
        Me.lblDesurveyProgress = New System.Windows.Forms.Label
        Me.grdDesurvey = New System.Windows.Forms.DataGridView
        Me.SpGetCollarsTableAdapter = New LanveDex.GarsavoSoftwareDataSetTableAdapters.spGetCollarsTableAdapter
        Me.CachedcrCoreInfo1 = New CachedcrCoreInfo
        Me.SpGetAssaysTableAdapter = New LanveDex.GarsavoSoftwareDataSetTableAdapters.spGetAssaysTableAdapter
        Me.SpGetCoreInfoTableAdapter = New LanveDex.GarsavoSoftwareDataSetTableAdapters.spGetCoreInfoTableAdapter
        Me.SpGetGeologyTableAdapter = New LanveDex.GarsavoSoftwareDataSetTableAdapters.spGetGeologyTableAdapter
        Me.SpGetRecoveryTableAdapter = New LanveDex.GarsavoSoftwareDataSetTableAdapters.spGetRecoveryTableAdapter
        Me.SpGetStratigraphyTableAdapter = New LanveDex.GarsavoSoftwareDataSetTableAdapters.spGetStratigraphyTableAdapter
        Me.SpGetDesurveyTableAdapter = New LanveDex.GarsavoSoftwareDataSetTableAdapters.spGetDesurveyTableAdapter
        Me.SpGetAssaysGradesTableAdapter = New LanveDex.GarsavoSoftwareDataSetTableAdapters.spGetAssaysGradesTableAdapter
        Me.cmbGeologyStratType = New System.Windows.Forms.ComboBox
        Me.Label85 = New System.Windows.Forms.Label
        Me.txtUnitNo = New System.Windows.Forms.TextBox
        Me.lblUnitNo = New System.Windows.Forms.Label
        Me.txtPlannedID = New System.Windows.Forms.TextBox
        Me.Label97 = New System.Windows.Forms.Label
        Me.txtRQD = New System.Windows.Forms.TextBox
        Me.Label98 = New System.Windows.Forms.Label
        Me.RecoveryCdeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CollarCdeDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BoreholeIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DFromDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DToDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UomCdeDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UomDescDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CoreLengthDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RQDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RemarksDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UserCdeDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UserDtmDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.pnlDataSetInUse.SuspendLayout()
        Me.pnlDataSets.SuspendLayout()
        Me.Panel19.SuspendLayout()
        CType(Me.grdDataSets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpGetDesurveyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GarsavoSoftwareDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel20.SuspendLayout()
        Me.Panel18.SuspendLayout()
        CType(Me.grdCollars, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpGetCollarsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.tabData.SuspendLayout()
        Me.tabCollar.SuspendLayout()
        Me.pnlCollar.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.tabAssay.SuspendLayout()
        Me.pnlAssayGrade.SuspendLayout()
        CType(Me.grdAssaysGrades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpGetAssaysGradesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel17.SuspendLayout()
        Me.pnlAssay.SuspendLayout()
        CType(Me.grdAssays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpGetAssaysBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabCoreInfo.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.pnlCoreInfo.SuspendLayout()
        CType(Me.grdCoreInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpGetCoreInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabGeology.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.pnlGeology.SuspendLayout()
        CType(Me.grdGeology, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpGetGeologyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabRecovery.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.pnlRecovery.SuspendLayout()
        CType(Me.grdRecovery, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpGetRecoveryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabStratigraphy.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.pnlStrat.SuspendLayout()
        CType(Me.grdStrat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpGetStratigraphyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabSurvey.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.pnlSurvey.SuspendLayout()
        CType(Me.grdSurvey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpGetSurveyDownholeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabDesurvey.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.pnlDesurveyProcess.SuspendLayout()
        CType(Me.grdDesurvey, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.Panel1)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.Panel2)
        Me.SplitContainer2.Size = New System.Drawing.Size(1016, 734)
        Me.SplitContainer2.SplitterDistance = 270
        Me.SplitContainer2.TabIndex = 11
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.SplitContainer1)
        Me.Panel1.Location = New System.Drawing.Point(3, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(263, 727)
        Me.Panel1.TabIndex = 0
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.pnlDataSetInUse)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel20)
        Me.SplitContainer1.Size = New System.Drawing.Size(261, 725)
        Me.SplitContainer1.SplitterDistance = 252
        Me.SplitContainer1.TabIndex = 12
        '
        'pnlDataSetInUse
        '
        Me.pnlDataSetInUse.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlDataSetInUse.BackColor = System.Drawing.Color.DarkOrange
        Me.pnlDataSetInUse.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlDataSetInUse.Controls.Add(Me.pnlDataSets)
        Me.pnlDataSetInUse.Controls.Add(Me.btnDataSetEdit2)
        Me.pnlDataSetInUse.Controls.Add(Me.btnDataSetStop)
        Me.pnlDataSetInUse.Controls.Add(Me.lblDataSetName)
        Me.pnlDataSetInUse.Controls.Add(Me.Label56)
        Me.pnlDataSetInUse.Location = New System.Drawing.Point(3, 4)
        Me.pnlDataSetInUse.Name = "pnlDataSetInUse"
        Me.pnlDataSetInUse.Size = New System.Drawing.Size(254, 246)
        Me.pnlDataSetInUse.TabIndex = 14
        '
        'pnlDataSets
        '
        Me.pnlDataSets.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlDataSets.BackColor = System.Drawing.Color.White
        Me.pnlDataSets.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlDataSets.Controls.Add(Me.Panel19)
        Me.pnlDataSets.Controls.Add(Me.grdDataSets)
        Me.pnlDataSets.Location = New System.Drawing.Point(-1, -1)
        Me.pnlDataSets.Name = "pnlDataSets"
        Me.pnlDataSets.Size = New System.Drawing.Size(254, 246)
        Me.pnlDataSets.TabIndex = 18
        '
        'Panel19
        '
        Me.Panel19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel19.BackColor = System.Drawing.Color.White
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.btnDataSetUse)
        Me.Panel19.Controls.Add(Me.btnDataSetEdit)
        Me.Panel19.Controls.Add(Me.btnDataSetDelete)
        Me.Panel19.Controls.Add(Me.btnDataSetNew)
        Me.Panel19.Location = New System.Drawing.Point(2, 214)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(248, 29)
        Me.Panel19.TabIndex = 12
        '
        'btnDataSetUse
        '
        Me.btnDataSetUse.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDataSetUse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDataSetUse.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnDataSetUse.Location = New System.Drawing.Point(184, 2)
        Me.btnDataSetUse.Name = "btnDataSetUse"
        Me.btnDataSetUse.Size = New System.Drawing.Size(61, 23)
        Me.btnDataSetUse.TabIndex = 9
        Me.btnDataSetUse.Text = "Use"
        Me.btnDataSetUse.UseVisualStyleBackColor = True
        '
        'btnDataSetEdit
        '
        Me.btnDataSetEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDataSetEdit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDataSetEdit.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnDataSetEdit.Location = New System.Drawing.Point(123, 2)
        Me.btnDataSetEdit.Name = "btnDataSetEdit"
        Me.btnDataSetEdit.Size = New System.Drawing.Size(61, 23)
        Me.btnDataSetEdit.TabIndex = 8
        Me.btnDataSetEdit.Text = "Edit"
        Me.btnDataSetEdit.UseVisualStyleBackColor = True
        '
        'btnDataSetDelete
        '
        Me.btnDataSetDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDataSetDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDataSetDelete.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnDataSetDelete.Location = New System.Drawing.Point(60, 2)
        Me.btnDataSetDelete.Name = "btnDataSetDelete"
        Me.btnDataSetDelete.Size = New System.Drawing.Size(63, 23)
        Me.btnDataSetDelete.TabIndex = 7
        Me.btnDataSetDelete.Text = "Delete"
        Me.btnDataSetDelete.UseVisualStyleBackColor = True
        '
        'btnDataSetNew
        '
        Me.btnDataSetNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDataSetNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDataSetNew.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnDataSetNew.Location = New System.Drawing.Point(1, 2)
        Me.btnDataSetNew.Name = "btnDataSetNew"
        Me.btnDataSetNew.Size = New System.Drawing.Size(59, 23)
        Me.btnDataSetNew.TabIndex = 6
        Me.btnDataSetNew.Text = "New"
        Me.btnDataSetNew.UseVisualStyleBackColor = True
        '
        'grdDataSets
        '
        Me.grdDataSets.AllowUserToResizeRows = False
        Me.grdDataSets.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdDataSets.AutoGenerateColumns = False
        Me.grdDataSets.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.grdDataSets.BackgroundColor = System.Drawing.Color.White
        Me.grdDataSets.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.grdDataSets.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.grdDataSets.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdDataSets.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DesurveyCdeDataGridViewTextBoxColumn, Me.DesurveyDescDataGridViewTextBoxColumn, Me.UserCdeDataGridViewTextBoxColumn5, Me.UserDescDataGridViewTextBoxColumn1, Me.UserDtmDataGridViewTextBoxColumn5})
        Me.grdDataSets.DataSource = Me.SpGetDesurveyBindingSource
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle42.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle42.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle42.SelectionBackColor = System.Drawing.Color.DarkOrange
        DataGridViewCellStyle42.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle42.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdDataSets.DefaultCellStyle = DataGridViewCellStyle42
        Me.grdDataSets.Location = New System.Drawing.Point(2, 2)
        Me.grdDataSets.MultiSelect = False
        Me.grdDataSets.Name = "grdDataSets"
        Me.grdDataSets.ReadOnly = True
        Me.grdDataSets.RowHeadersVisible = False
        Me.grdDataSets.Size = New System.Drawing.Size(248, 210)
        Me.grdDataSets.TabIndex = 11
        '
        'DesurveyCdeDataGridViewTextBoxColumn
        '
        Me.DesurveyCdeDataGridViewTextBoxColumn.DataPropertyName = "desurveyCde"
        Me.DesurveyCdeDataGridViewTextBoxColumn.HeaderText = "desurveyCde"
        Me.DesurveyCdeDataGridViewTextBoxColumn.Name = "DesurveyCdeDataGridViewTextBoxColumn"
        Me.DesurveyCdeDataGridViewTextBoxColumn.ReadOnly = True
        Me.DesurveyCdeDataGridViewTextBoxColumn.Visible = False
        '
        'DesurveyDescDataGridViewTextBoxColumn
        '
        Me.DesurveyDescDataGridViewTextBoxColumn.DataPropertyName = "desurveyDesc"
        Me.DesurveyDescDataGridViewTextBoxColumn.HeaderText = "Data Set Description"
        Me.DesurveyDescDataGridViewTextBoxColumn.Name = "DesurveyDescDataGridViewTextBoxColumn"
        Me.DesurveyDescDataGridViewTextBoxColumn.ReadOnly = True
        '
        'UserCdeDataGridViewTextBoxColumn5
        '
        Me.UserCdeDataGridViewTextBoxColumn5.DataPropertyName = "userCde"
        Me.UserCdeDataGridViewTextBoxColumn5.HeaderText = "userCde"
        Me.UserCdeDataGridViewTextBoxColumn5.Name = "UserCdeDataGridViewTextBoxColumn5"
        Me.UserCdeDataGridViewTextBoxColumn5.ReadOnly = True
        Me.UserCdeDataGridViewTextBoxColumn5.Visible = False
        '
        'UserDescDataGridViewTextBoxColumn1
        '
        Me.UserDescDataGridViewTextBoxColumn1.DataPropertyName = "userDesc"
        Me.UserDescDataGridViewTextBoxColumn1.HeaderText = "userDesc"
        Me.UserDescDataGridViewTextBoxColumn1.Name = "UserDescDataGridViewTextBoxColumn1"
        Me.UserDescDataGridViewTextBoxColumn1.ReadOnly = True
        Me.UserDescDataGridViewTextBoxColumn1.Visible = False
        '
        'UserDtmDataGridViewTextBoxColumn5
        '
        Me.UserDtmDataGridViewTextBoxColumn5.DataPropertyName = "userDtm"
        Me.UserDtmDataGridViewTextBoxColumn5.HeaderText = "userDtm"
        Me.UserDtmDataGridViewTextBoxColumn5.Name = "UserDtmDataGridViewTextBoxColumn5"
        Me.UserDtmDataGridViewTextBoxColumn5.ReadOnly = True
        Me.UserDtmDataGridViewTextBoxColumn5.Visible = False
        '
        'SpGetDesurveyBindingSource
        '
        Me.SpGetDesurveyBindingSource.DataMember = "spGetDesurvey"
        Me.SpGetDesurveyBindingSource.DataSource = Me.GarsavoSoftwareDataSet
        '
        'GarsavoSoftwareDataSet
        '
        Me.GarsavoSoftwareDataSet.DataSetName = "GarsavoSoftwareDataSet"
        Me.GarsavoSoftwareDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnDataSetEdit2
        '
        Me.btnDataSetEdit2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDataSetEdit2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDataSetEdit2.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnDataSetEdit2.Location = New System.Drawing.Point(125, 197)
        Me.btnDataSetEdit2.Name = "btnDataSetEdit2"
        Me.btnDataSetEdit2.Size = New System.Drawing.Size(75, 23)
        Me.btnDataSetEdit2.TabIndex = 17
        Me.btnDataSetEdit2.Text = "Edit"
        Me.btnDataSetEdit2.UseVisualStyleBackColor = True
        '
        'btnDataSetStop
        '
        Me.btnDataSetStop.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDataSetStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDataSetStop.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnDataSetStop.Location = New System.Drawing.Point(47, 197)
        Me.btnDataSetStop.Name = "btnDataSetStop"
        Me.btnDataSetStop.Size = New System.Drawing.Size(75, 23)
        Me.btnDataSetStop.TabIndex = 16
        Me.btnDataSetStop.Text = "Stop"
        Me.btnDataSetStop.UseVisualStyleBackColor = True
        '
        'lblDataSetName
        '
        Me.lblDataSetName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataSetName.ForeColor = System.Drawing.Color.White
        Me.lblDataSetName.Location = New System.Drawing.Point(9, 107)
        Me.lblDataSetName.Name = "lblDataSetName"
        Me.lblDataSetName.Size = New System.Drawing.Size(223, 23)
        Me.lblDataSetName.TabIndex = 15
        Me.lblDataSetName.Text = "lblDataSetName"
        Me.lblDataSetName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Location = New System.Drawing.Point(24, 59)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(203, 13)
        Me.Label56.TabIndex = 14
        Me.Label56.Text = "You are currently using a data set:"
        '
        'Panel20
        '
        Me.Panel20.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Controls.Add(Me.Panel18)
        Me.Panel20.Controls.Add(Me.grdCollars)
        Me.Panel20.Location = New System.Drawing.Point(3, 2)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(255, 464)
        Me.Panel20.TabIndex = 0
        '
        'Panel18
        '
        Me.Panel18.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Controls.Add(Me.btnCollarBack)
        Me.Panel18.Controls.Add(Me.btnCollarNext)
        Me.Panel18.Controls.Add(Me.txtCollarRange)
        Me.Panel18.Controls.Add(Me.Label76)
        Me.Panel18.Controls.Add(Me.Label74)
        Me.Panel18.Controls.Add(Me.txtCollarSearch)
        Me.Panel18.Controls.Add(Me.btnCollarsFilter)
        Me.Panel18.Location = New System.Drawing.Point(2, 378)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(249, 82)
        Me.Panel18.TabIndex = 15
        '
        'btnCollarBack
        '
        Me.btnCollarBack.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCollarBack.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnCollarBack.Location = New System.Drawing.Point(84, 54)
        Me.btnCollarBack.Name = "btnCollarBack"
        Me.btnCollarBack.Size = New System.Drawing.Size(80, 23)
        Me.btnCollarBack.TabIndex = 12
        Me.btnCollarBack.Text = "<<< Back"
        Me.btnCollarBack.UseVisualStyleBackColor = True
        '
        'btnCollarNext
        '
        Me.btnCollarNext.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCollarNext.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnCollarNext.Location = New System.Drawing.Point(164, 54)
        Me.btnCollarNext.Name = "btnCollarNext"
        Me.btnCollarNext.Size = New System.Drawing.Size(80, 23)
        Me.btnCollarNext.TabIndex = 13
        Me.btnCollarNext.Text = "Next >>>"
        Me.btnCollarNext.UseVisualStyleBackColor = True
        '
        'txtCollarRange
        '
        Me.txtCollarRange.BackColor = System.Drawing.Color.DarkOrange
        Me.txtCollarRange.Location = New System.Drawing.Point(84, 30)
        Me.txtCollarRange.Name = "txtCollarRange"
        Me.txtCollarRange.Size = New System.Drawing.Size(160, 20)
        Me.txtCollarRange.TabIndex = 11
        Me.txtCollarRange.Text = "100"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(0, 30)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(82, 13)
        Me.Label76.TabIndex = 10
        Me.Label76.Text = "Show Batch Of:"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(0, 4)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(75, 13)
        Me.Label74.TabIndex = 9
        Me.Label74.Text = "Quick Search:"
        '
        'txtCollarSearch
        '
        Me.txtCollarSearch.BackColor = System.Drawing.Color.DarkOrange
        Me.txtCollarSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.35!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCollarSearch.Location = New System.Drawing.Point(84, 4)
        Me.txtCollarSearch.Name = "txtCollarSearch"
        Me.txtCollarSearch.Size = New System.Drawing.Size(160, 20)
        Me.txtCollarSearch.TabIndex = 8
        '
        'btnCollarsFilter
        '
        Me.btnCollarsFilter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCollarsFilter.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnCollarsFilter.Location = New System.Drawing.Point(3, 54)
        Me.btnCollarsFilter.Name = "btnCollarsFilter"
        Me.btnCollarsFilter.Size = New System.Drawing.Size(80, 23)
        Me.btnCollarsFilter.TabIndex = 6
        Me.btnCollarsFilter.Text = "Advanced"
        Me.btnCollarsFilter.UseVisualStyleBackColor = True
        '
        'grdCollars
        '
        Me.grdCollars.AllowUserToResizeRows = False
        Me.grdCollars.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdCollars.AutoGenerateColumns = False
        Me.grdCollars.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.grdCollars.BackgroundColor = System.Drawing.Color.White
        Me.grdCollars.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.grdCollars.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.grdCollars.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdCollars.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CollarCdeDataGridViewTextBoxColumn, Me.boreholeID, Me.BoreholeOriginalIDDataGridViewTextBoxColumn, Me.DeflectionIDDataGridViewTextBoxColumn, Me.xCollar, Me.yCollar, Me.zCollar})
        Me.grdCollars.DataSource = Me.SpGetCollarsBindingSource
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle43.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle43.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle43.SelectionBackColor = System.Drawing.Color.DarkOrange
        DataGridViewCellStyle43.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle43.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdCollars.DefaultCellStyle = DataGridViewCellStyle43
        Me.grdCollars.GridColor = System.Drawing.Color.White
        Me.grdCollars.Location = New System.Drawing.Point(2, 2)
        Me.grdCollars.MultiSelect = False
        Me.grdCollars.Name = "grdCollars"
        Me.grdCollars.ReadOnly = True
        Me.grdCollars.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.grdCollars.RowHeadersVisible = False
        Me.grdCollars.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
End Class
