Partial Public Class xfrmPolicyRunSetup
    Inherits DevExpress.XtraEditors.XtraForm


#Region "Windows Form Designer generated code"

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    ' The wizard: the run and its policy on top; the pages bulls, cows, blocked pairs, settings,
    ' summary, matings (bull and cow trees, matings grid, move grid) and graphs; the menus.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Series1 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series("Index 100", New DevExpress.XtraCharts.SideBySideBarSeriesView())
        Me.components = New System.ComponentModel.Container()
        Me.oleCon = New System.Data.OleDb.OleDbConnection()
        Me.daPolicyRuns = New System.Data.OleDb.OleDbDataAdapter()
        Me.daBulls = New System.Data.OleDb.OleDbDataAdapter()
        Me.daCows = New System.Data.OleDb.OleDbDataAdapter()
        Me.daBlocks = New System.Data.OleDb.OleDbDataAdapter()
        Me.daDetails = New System.Data.OleDb.OleDbDataAdapter()
        Me.daAnimalDetails = New System.Data.OleDb.OleDbDataAdapter()
        Me.daBPTraits = New System.Data.OleDb.OleDbDataAdapter()
        Me.daPolicyTraits = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand4 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand4 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand4 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand4 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand7 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand5 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand5 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand5 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand5 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand6 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand8 = New System.Data.OleDb.OleDbCommand()
        Me.dsPolicyList = New TorleVio.GenePro.dsBreedPolicies()
        Me.dsPolicyRuns = New TorleVio.GenePro.dsBreedPolicies()
        Me.dsPolicyRun = New TorleVio.GenePro.dsPolicyRuns()
        Me.dsBulls = New TorleVio.GenePro.dsPolicyRunBulls()
        Me.dsCows = New TorleVio.GenePro.dsPolicyRunCows()
        Me.dsBlocks = New TorleVio.GenePro.dsPolicyRunBlocks()
        Me.dsDetails = New TorleVio.GenePro.dsPolicyRunDetails()
        Me.dsBullList = New TorleVio.GenePro.dsQuickAnimals()
        Me.dsCowList = New TorleVio.GenePro.dsQuickAnimals()
        Me.dsQA = New TorleVio.GenePro.dsQuickAnimals()
        Me.dsPriorities = New TorleVio.GenePro.dsLists()
        Me.dsTraitList = New TorleVio.GenePro.dsLists()
        Me.dsGenomPerc = New TorleVio.GenePro.dsLists()
        Me.dsCalc = New TorleVio.GenePro.dsCalc()
        Me.dsBullMatings = New TorleVio.GenePro.dsMatingPairs()
        Me.dsCowMatings = New TorleVio.GenePro.dsMatingPairs()
        Me.dsMatingList = New TorleVio.GenePro.dsAnimalDetails()
        Me.dsMoveMating = New TorleVio.GenePro.dsAnimalDetails()
        Me.dsBPTraits = New TorleVio.GenePro.dsBreedPolicyTraits()
        Me.dsResultSummary = New TorleVio.GenePro.dsBreedPolicyTraits()
        Me.dsEBVs = New TorleVio.GenePro.dsChartData()
        Me.bsEBVs = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsGenomPerc = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsResultsSummary = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsTraitBlocks = New System.Windows.Forms.BindingSource(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.xrchkBullUse = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.xrchkError = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.xrchk = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.xrchk2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.xrluAnimal = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.xrluCow = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.xrluAnimal2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.xrluTrait = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.xrluTrait2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.xrluPriority = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.xrluWeight2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.xnumPriority = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.RepositoryItemSpinEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.xnumMin = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.xnumMax = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.xbmFile = New DevExpress.XtraBars.BarSubItem()
        Me.xbmCommands = New DevExpress.XtraBars.BarSubItem()
        Me.xbmSettings = New DevExpress.XtraBars.BarSubItem()
        Me.xbmPrint = New DevExpress.XtraBars.BarSubItem()
        Me.xbbiAddPolicy = New DevExpress.XtraBars.BarButtonItem()
        Me.xbbiDelPolicy = New DevExpress.XtraBars.BarButtonItem()
        Me.xbbiSave = New DevExpress.XtraBars.BarButtonItem()
        Me.xbbiSaveAs = New DevExpress.XtraBars.BarButtonItem()
        Me.xbbiExit = New DevExpress.XtraBars.BarButtonItem()
        Me.xbbiShowResults = New DevExpress.XtraBars.BarButtonItem()
        Me.xbbiPolicyRunTable = New DevExpress.XtraBars.BarButtonItem()
        Me.xbbiPostMatings = New DevExpress.XtraBars.BarButtonItem()
        Me.xbtnExportBullSelection = New DevExpress.XtraBars.BarButtonItem()
        Me.xbciApproach1 = New DevExpress.XtraBars.BarCheckItem()
        Me.xbciApproach2 = New DevExpress.XtraBars.BarCheckItem()
        Me.xbciApproach3 = New DevExpress.XtraBars.BarCheckItem()
        Me.xbbiPriorityWeights = New DevExpress.XtraBars.BarButtonItem()
        Me.xbbiLoadDefault = New DevExpress.XtraBars.BarButtonItem()
        Me.xbbiSaveDefault = New DevExpress.XtraBars.BarButtonItem()
        Me.xbbiPrintMatingList = New DevExpress.XtraBars.BarButtonItem()
        Me.xbbiPrintMatingListLandscape = New DevExpress.XtraBars.BarButtonItem()
        Me.xbbiPrintList2 = New DevExpress.XtraBars.BarButtonItem()
        Me.xbbiPrintUnpaired = New DevExpress.XtraBars.BarButtonItem()
        Me.xbbiPrintSummary = New DevExpress.XtraBars.BarButtonItem()
        Me.xbbiUnpairAni = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.xpmMatings = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.xluPolicyRun = New DevExpress.XtraEditors.LookUpEdit()
        Me.xbtnAddPolicyRun = New DevExpress.XtraEditors.SimpleButton()
        Me.xbtnDelPolicyRun = New DevExpress.XtraEditors.SimpleButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.xtxtName = New DevExpress.XtraEditors.TextEdit()
        Me.lblModified = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.xluPolicy = New DevExpress.XtraEditors.LookUpEdit()
        Me.xbtnEditBreedingPolicies = New DevExpress.XtraEditors.SimpleButton()
        Me.xbtnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.panAbout = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.xbtnPrev = New DevExpress.XtraEditors.SimpleButton()
        Me.xbtnNext = New DevExpress.XtraEditors.SimpleButton()
        Me.lblProgressMessage = New System.Windows.Forms.Label()
        Me.xPG = New DevExpress.XtraEditors.ProgressBarControl()
        Me.lblTime = New System.Windows.Forms.Label()
        Me.xbtnExit = New DevExpress.XtraEditors.SimpleButton()
        Me.xbtnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.xtabMain = New DevExpress.XtraTab.XtraTabControl()
        Me.xtabBulls = New DevExpress.XtraTab.XtraTabPage()
        Me.xtabFemales = New DevExpress.XtraTab.XtraTabPage()
        Me.xtabBlocks = New DevExpress.XtraTab.XtraTabPage()
        Me.xtabCalc = New DevExpress.XtraTab.XtraTabPage()
        Me.xtabResults = New DevExpress.XtraTab.XtraTabPage()
        Me.xtabMatings = New DevExpress.XtraTab.XtraTabPage()
        Me.xtabGraphs = New DevExpress.XtraTab.XtraTabPage()
        Me.panMalesLeft = New DevExpress.XtraEditors.PanelControl()
        Me.panMalesRight = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblMales = New System.Windows.Forms.Label()
        Me.xGCBulls = New DevExpress.XtraGrid.GridControl()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPolicyRunID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAnimal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMaxMatings = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMaxFemaleAge = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUseOnCow = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUseOnHeifer = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInsemCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colError = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colErrorStr = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.xGVBulls = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.panMaleControls = New DevExpress.XtraEditors.PanelControl()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.xluAvailBull = New DevExpress.XtraEditors.LookUpEdit()
        Me.xbtnAddBulls = New DevExpress.XtraEditors.SimpleButton()
        Me.xbtnRemoveBulls = New DevExpress.XtraEditors.SimpleButton()
        Me.xbtnAddGroupMales = New DevExpress.XtraEditors.SimpleButton()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.xnumMaxAll = New DevExpress.XtraEditors.SpinEdit()
        Me.xbtnSetMaxAll = New DevExpress.XtraEditors.SimpleButton()
        Me.xbtnSelAllMale = New DevExpress.XtraEditors.SimpleButton()
        Me.xbtnSelNoMale = New DevExpress.XtraEditors.SimpleButton()
        Me.xbtnSelAllMales2 = New DevExpress.XtraEditors.SimpleButton()
        Me.xbtnSelNoMales2 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.xlstBulls = New DevExpress.XtraEditors.ListBoxControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.panFemalesLeft = New DevExpress.XtraEditors.PanelControl()
        Me.panFemalesRight = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblFemales = New System.Windows.Forms.Label()
        Me.xGCCows = New DevExpress.XtraGrid.GridControl()
        Me.colID5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCow1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPregnant = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colError1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colErrorStr1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.xGVCows = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.panFemaleControls = New DevExpress.XtraEditors.PanelControl()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.xluAvailCow = New DevExpress.XtraEditors.LookUpEdit()
        Me.xbtnAddCows = New DevExpress.XtraEditors.SimpleButton()
        Me.xbtnRemoveCows = New DevExpress.XtraEditors.SimpleButton()
        Me.xbtnAddGroupCows = New DevExpress.XtraEditors.SimpleButton()
        Me.xbtnRemoveGroupCow = New DevExpress.XtraEditors.SimpleButton()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.xbtnSelAllFemale = New DevExpress.XtraEditors.SimpleButton()
        Me.xbtnSelNoFemale = New DevExpress.XtraEditors.SimpleButton()
        Me.xbtnSelAllFemale2 = New DevExpress.XtraEditors.SimpleButton()
        Me.xbtnSelNoFemale2 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.xlstCows = New DevExpress.XtraEditors.ListBoxControl()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.xlstBlockBulls = New DevExpress.XtraEditors.ListBoxControl()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.xlstBlockCows = New DevExpress.XtraEditors.ListBoxControl()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.xlstBlock = New DevExpress.XtraEditors.ListBoxControl()
        Me.xluBlockBull = New DevExpress.XtraEditors.LookUpEdit()
        Me.xluBlockCow = New DevExpress.XtraEditors.LookUpEdit()
        Me.xbtnAddBlocks = New DevExpress.XtraEditors.SimpleButton()
        Me.xbtnRemoveBlocks = New DevExpress.XtraEditors.SimpleButton()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.xnumP1 = New DevExpress.XtraEditors.SpinEdit()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.xnumP2 = New DevExpress.XtraEditors.SpinEdit()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.xnumP3 = New DevExpress.XtraEditors.SpinEdit()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.xnumP4 = New DevExpress.XtraEditors.SpinEdit()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.xnumP5 = New DevExpress.XtraEditors.SpinEdit()
        Me.xgrGenBlocks = New DevExpress.XtraEditors.GroupControl()
        Me.xchkInbreed = New DevExpress.XtraEditors.CheckEdit()
        Me.xnumInbreeding = New DevExpress.XtraEditors.SpinEdit()
        Me.xchkMinTraitProp = New DevExpress.XtraEditors.CheckEdit()
        Me.xnumMinTraitProp = New DevExpress.XtraEditors.SpinEdit()
        Me.xchkMinTotalPropability = New DevExpress.XtraEditors.CheckEdit()
        Me.xnumMinTotalPropability = New DevExpress.XtraEditors.SpinEdit()
        Me.xchkBlockMaxChoice = New DevExpress.XtraEditors.CheckEdit()
        Me.xnumMaxChoice = New DevExpress.XtraEditors.SpinEdit()
        Me.xchkMaxBulls = New DevExpress.XtraEditors.CheckEdit()
        Me.xnumMaxBulls = New DevExpress.XtraEditors.SpinEdit()
        Me.xchkMaxCost = New DevExpress.XtraEditors.CheckEdit()
        Me.xnumMaxCost = New DevExpress.XtraEditors.SpinEdit()
        Me.xchkMinBreedValue = New DevExpress.XtraEditors.CheckEdit()
        Me.xchkMaxBreedValue = New DevExpress.XtraEditors.CheckEdit()
        Me.xchkBlockPregnant = New DevExpress.XtraEditors.CheckEdit()
        Me.xchkBlockSection = New DevExpress.XtraEditors.CheckEdit()
        Me.xchkMateAll = New DevExpress.XtraEditors.CheckEdit()
        Me.xchkMyostatinPerc = New DevExpress.XtraEditors.CheckEdit()
        Me.xluMyostatinPerc = New DevExpress.XtraEditors.LookUpEdit()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.xchkMyostatinHeifer = New DevExpress.XtraEditors.CheckEdit()
        Me.xbtnMyostatinHelp = New DevExpress.XtraEditors.SimpleButton()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.xchkApproach1 = New DevExpress.XtraEditors.CheckEdit()
        Me.xchkApproach2 = New DevExpress.XtraEditors.CheckEdit()
        Me.xchkVAR = New DevExpress.XtraEditors.CheckEdit()
        Me.xchkGenetic = New DevExpress.XtraEditors.CheckEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.xbtnCalc = New DevExpress.XtraEditors.SimpleButton()
        Me.panStep3Bottom = New System.Windows.Forms.Panel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.xchkShowAll = New DevExpress.XtraEditors.CheckEdit()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.xGCBlockHighLow = New DevExpress.XtraGrid.GridControl()
        Me.colTraitNum2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTraitNum1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colUsed2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPriority2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMinVal2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colOptimal2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMaxVal2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colHerdAVG1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBreedAVG1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBlockLow = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBlockHigh = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCanInclude1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.xgbTraits2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.xgbObjective2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.xGBARC1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.xgbBlockProg1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.xgbBlockProg2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.xabgvBlockHighLow = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.xtbnPrintSummary = New DevExpress.XtraEditors.SimpleButton()
        Me.xbtnShowRawData = New DevExpress.XtraEditors.SimpleButton()
        Me.xbtnReload = New DevExpress.XtraEditors.SimpleButton()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.lblTotalCost = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lblAvgProp = New System.Windows.Forms.Label()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.lblMaleUsed = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.lblMaleNotUsed = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.lblFemaleUsed = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.lblFemaleNotUsed = New System.Windows.Forms.Label()
        Me.xGCMain = New DevExpress.XtraGrid.GridControl()
        Me.colTraitNum = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colUsed = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPriority = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCanInclude = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMinVal = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colOptimal = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMaxVal = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colHerdAVG = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBreedAVG = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colProgrenyAvg = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colProgenyVar = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumBelow = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumInRange = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumAbove = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAvgProp = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.xgbTraits = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.xgbObjective = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.xGBARCAverages = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.xgbResults = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.xabgvResultSummary = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.panMatingsLeft = New System.Windows.Forms.Panel()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.panMatingsMain = New System.Windows.Forms.Panel()
        Me.xtlBulls = New DevExpress.XtraTreeList.TreeList()
        Me.spitMatingHor = New DevExpress.XtraEditors.SplitterControl()
        Me.xtlCows = New DevExpress.XtraTreeList.TreeList()
        Me.colIDnr1 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colID1 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colParent = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colIDnr2 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colID4 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.panGraphGoalDeviation = New System.Windows.Forms.Panel()
        Me.xbtnExpandAll = New DevExpress.XtraEditors.SimpleButton()
        Me.xtbnCollapseAll = New DevExpress.XtraEditors.SimpleButton()
        Me.xchkShowBPTraits = New DevExpress.XtraEditors.CheckEdit()
        Me.panExactMatings = New System.Windows.Forms.Panel()
        Me.splitMatingVert = New System.Windows.Forms.Splitter()
        Me.xGVMatings = New DevExpress.XtraGrid.GridControl()
        Me.colSireID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSireIDText = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colsortPos = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMale = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAnimal1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRelation = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMyostatinCarrierPerc = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt13 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt14 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt15 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt16 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt17 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt18 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt19 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt20 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt21 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt22 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt23 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt24 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt25 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt26 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt27 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt28 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt29 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt30 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt31 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt32 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt33 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt34 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt35 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt36 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt37 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt38 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt39 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt40 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt41 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt42 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt43 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt44 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt45 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.xgbMatingList = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.xabgvMatings = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.pangraphLeft = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.xbtnHideMove = New DevExpress.XtraEditors.SimpleButton()
        Me.xGCMove = New DevExpress.XtraGrid.GridControl()
        Me.colID3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSireID3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAnimal3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRelation1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colInbreed3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMyostatinCarrierPerc_3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt1_3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt2_3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt3_3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt4_3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt5_3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt6_3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt7_3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt8_3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt9_3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt10_3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt11_3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt12_3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt13_3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt14_3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt15_3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt16_3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt17_3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt18_3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt19_3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt20_3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt21_3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt22_3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt23_3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt24_3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt25_3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt26_3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt27_3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt28_3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt29_3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt30_3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt31_3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt32_3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt33_3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt34_3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt35_3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt36_3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt37_3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt38_3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt39_3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt40_3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt41_3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt42_3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt43_3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt44_3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt45_3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.xgbMove = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBand6 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.xabgvMove = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.panGraphTop = New System.Windows.Forms.Panel()
        Me.Splitter2 = New System.Windows.Forms.Splitter()
        Me.panGraphBottum = New System.Windows.Forms.Panel()
        Me.xchrResultEBVs = New DevExpress.XtraCharts.ChartControl()
        Me.xchrResultIndexes = New DevExpress.XtraCharts.ChartControl()
        CType(Me.dsPolicyList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsPolicyRuns, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsPolicyRun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsBulls, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsCows, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsBlocks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsBullList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsCowList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsQA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsPriorities, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsTraitList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsGenomPerc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsCalc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsBullMatings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsCowMatings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsMatingList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsMoveMating, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsBPTraits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsResultSummary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsEBVs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEBVs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGenomPerc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsResultsSummary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTraitBlocks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xrchkBullUse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xrchkError, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xrchk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xrchk2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xrluAnimal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xrluCow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xrluAnimal2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xrluTrait, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xrluTrait2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xrluPriority, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xrluWeight2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xnumPriority, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xnumMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xnumMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.xluPolicyRun.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xtxtName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xluPolicy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panAbout.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.xPG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtabMain.SuspendLayout()
        CType(Me.xtabMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtabBulls.SuspendLayout()
        Me.xtabFemales.SuspendLayout()
        Me.xtabBlocks.SuspendLayout()
        Me.xtabCalc.SuspendLayout()
        Me.xtabResults.SuspendLayout()
        Me.xtabMatings.SuspendLayout()
        Me.xtabGraphs.SuspendLayout()
        Me.panMalesLeft.SuspendLayout()
        CType(Me.panMalesLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panMalesRight.SuspendLayout()
        CType(Me.panMalesRight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xGCBulls, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xGVBulls, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panMaleControls.SuspendLayout()
        CType(Me.panMaleControls, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xluAvailBull.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xnumMaxAll.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panFemalesLeft.SuspendLayout()
        CType(Me.panFemalesLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panFemalesRight.SuspendLayout()
        CType(Me.panFemalesRight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xGCCows, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xGVCows, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panFemaleControls.SuspendLayout()
        CType(Me.panFemaleControls, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xluAvailCow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.PanelControl6.SuspendLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xluBlockBull.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xluBlockCow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xnumP1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xnumP2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xnumP3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xnumP4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xnumP5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xgrGenBlocks.SuspendLayout()
        CType(Me.xgrGenBlocks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xchkInbreed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xnumInbreeding.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xchkMinTraitProp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xnumMinTraitProp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xchkMinTotalPropability.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xnumMinTotalPropability.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xchkBlockMaxChoice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xnumMaxChoice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xchkMaxBulls.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xnumMaxBulls.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xchkMaxCost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xnumMaxCost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xchkMinBreedValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xchkMaxBreedValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xchkBlockPregnant.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xchkBlockSection.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xchkMateAll.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xchkMyostatinPerc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xluMyostatinPerc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xchkMyostatinHeifer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xchkApproach1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xchkApproach2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xchkVAR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xchkGenetic.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panStep3Bottom.SuspendLayout()
        CType(Me.xchkShowAll.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xGCBlockHighLow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xabgvBlockHighLow, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xGCMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xabgvResultSummary, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panMatingsLeft.SuspendLayout()
        Me.panMatingsMain.SuspendLayout()
        CType(Me.xtlBulls, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xtlCows, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panGraphGoalDeviation.SuspendLayout()
        CType(Me.xchkShowBPTraits.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panExactMatings.SuspendLayout()
        CType(Me.xGVMatings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xabgvMatings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pangraphLeft.SuspendLayout()
        CType(Me.xGCMove, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xabgvMove, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panGraphTop.SuspendLayout()
        Me.panGraphBottum.SuspendLayout()
        CType(Me.xchrResultEBVs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xchrResultIndexes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.dsPolicyList.DataSetName = "dsBreedPolicies"
        Me.dsPolicyRuns.DataSetName = "dsBreedPolicies"
        Me.dsPolicyRun.DataSetName = "dsPolicyRuns"
        Me.dsBulls.DataSetName = "dsPolicyRunBulls"
        Me.dsCows.DataSetName = "dsPolicyRunCows"
        Me.dsBlocks.DataSetName = "dsPolicyRunBlocks"
        Me.dsDetails.DataSetName = "dsPolicyRunDetails"
        Me.dsBullList.DataSetName = "dsQuickAnimals"
        Me.dsCowList.DataSetName = "dsQuickAnimals"
        Me.dsQA.DataSetName = "dsQuickAnimals"
        Me.dsPriorities.DataSetName = "dsLists"
        Me.dsTraitList.DataSetName = "dsLists"
        Me.dsGenomPerc.DataSetName = "dsLists"
        Me.dsCalc.DataSetName = "dsCalc"
        Me.dsBullMatings.DataSetName = "dsMatingPairs"
        Me.dsCowMatings.DataSetName = "dsMatingPairs"
        Me.dsMatingList.DataSetName = "dsAnimalDetails"
        Me.dsMoveMating.DataSetName = "dsAnimalDetails"
        Me.dsBPTraits.DataSetName = "dsBreedPolicyTraits"
        Me.dsResultSummary.DataSetName = "dsBreedPolicyTraits"
        Me.dsEBVs.DataSetName = "dsChartData"
        Me.bsEBVs.DataMember = "XYChart"
        Me.bsEBVs.DataSource = Me.dsEBVs
        Me.bsGenomPerc.DataMember = "Lists"
        Me.bsGenomPerc.DataSource = Me.dsGenomPerc
        Me.bsResultsSummary.DataMember = "BreedPolicyTraits"
        Me.bsResultsSummary.DataSource = Me.dsResultSummary
        Me.bsTraitBlocks.DataMember = "BreedPolicyTraits"
        Me.bsTraitBlocks.DataSource = Me.dsBPTraits
        Me.Timer1.Interval = 100
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth24Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.daPolicyRuns.SelectCommand = Me.OleDbSelectCommand1
        Me.daPolicyRuns.DeleteCommand = Me.OleDbDeleteCommand1
        Me.daPolicyRuns.InsertCommand = Me.OleDbInsertCommand1
        Me.daPolicyRuns.UpdateCommand = Me.OleDbUpdateCommand1
        Me.daPolicyRuns.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "PolicyRuns")})
        Me.OleDbSelectCommand1.CommandText = "SELECT ID, PolicyID, Name, CalcDate, HerdID, Algorihm, BlockPolicyMin, BlockMinFactor, BlockPolicyMax, BlockMaxFactor, BlockPropability, BlockPropabilityVal, BlockTotalPropability, BlockTotalPropabilityVal, BlockPregnant, BlockMaxChoice, MaxChoice, BlockInbreed, BlockMaxBulls, MaxBulls, BlockSection, BlockSectionMin, HighLowBlocks, Function1, Function2, MateAll, W1, W2, W3, W4, W5, CalcTicks, BlockCost, MaxCost, BlockPoll, BlockPollPerc, BlockRed, BlockRedPerc, BlockBlack, BlockBlackPerc, BlockMyostatin, BlockMyostatinPerc, BlockMyostatinHeifer FROM PolicyRuns WHERE (ID = ?)"
        Me.OleDbSelectCommand1.Connection = Me.oleCon
        Me.OleDbSelectCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("ID", System.Data.OleDb.OleDbType.[Integer], 0, "ID")})
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO PolicyRuns (PolicyID, Name, CalcDate, HerdID, Algorihm, BlockPolicyMin, BlockMinFactor, BlockPolicyMax, BlockMaxFactor, BlockPropability, BlockPropabilityVal, BlockTotalPropability, BlockTotalPropabilityVal, BlockPregnant, BlockMaxChoice, MaxChoice, BlockInbreed, BlockMaxBulls, MaxBulls, BlockSection, BlockSectionMin, HighLowBlocks, Function1, Function2, MateAll, W1, W2, W3, W4, W5, CalcTicks, BlockCost, MaxCost, BlockPoll, BlockPollPerc, BlockRed, BlockRedPerc, BlockBlack, BlockBlackPerc, BlockMyostatin, BlockMyostatinPerc, BlockMyostatinHeifer) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.oleCon
        Me.OleDbInsertCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("PolicyID", System.Data.OleDb.OleDbType.[Integer], 0, "PolicyID"), New System.Data.OleDb.OleDbParameter("Name", System.Data.OleDb.OleDbType.VarWChar, 255, "Name"), New System.Data.OleDb.OleDbParameter("CalcDate", System.Data.OleDb.OleDbType.[Date], 0, "CalcDate"), New System.Data.OleDb.OleDbParameter("HerdID", System.Data.OleDb.OleDbType.[Integer], 0, "HerdID"), New System.Data.OleDb.OleDbParameter("Algorihm", System.Data.OleDb.OleDbType.[Integer], 0, "Algorihm"), New System.Data.OleDb.OleDbParameter("BlockPolicyMin", System.Data.OleDb.OleDbType.[Boolean], 2, "BlockPolicyMin"), New System.Data.OleDb.OleDbParameter("BlockMinFactor", System.Data.OleDb.OleDbType.[Double], 0, "BlockMinFactor"), New System.Data.OleDb.OleDbParameter("BlockPolicyMax", System.Data.OleDb.OleDbType.[Boolean], 2, "BlockPolicyMax"), New System.Data.OleDb.OleDbParameter("BlockMaxFactor", System.Data.OleDb.OleDbType.[Double], 0, "BlockMaxFactor"), New System.Data.OleDb.OleDbParameter("BlockPropability", System.Data.OleDb.OleDbType.[Boolean], 2, "BlockPropability"), New System.Data.OleDb.OleDbParameter("BlockPropabilityVal", System.Data.OleDb.OleDbType.[Double], 0, "BlockPropabilityVal"), New System.Data.OleDb.OleDbParameter("BlockTotalPropability", System.Data.OleDb.OleDbType.[Boolean], 2, "BlockTotalPropability"), New System.Data.OleDb.OleDbParameter("BlockTotalPropabilityVal", System.Data.OleDb.OleDbType.[Double], 0, "BlockTotalPropabilityVal"), New System.Data.OleDb.OleDbParameter("BlockPregnant", System.Data.OleDb.OleDbType.[Boolean], 2, "BlockPregnant"), New System.Data.OleDb.OleDbParameter("BlockMaxChoice", System.Data.OleDb.OleDbType.[Boolean], 2, "BlockMaxChoice"), New System.Data.OleDb.OleDbParameter("MaxChoice", System.Data.OleDb.OleDbType.[Integer], 0, "MaxChoice"), New System.Data.OleDb.OleDbParameter("BlockInbreed", System.Data.OleDb.OleDbType.[Boolean], 2, "BlockInbreed"), New System.Data.OleDb.OleDbParameter("BlockMaxBulls", System.Data.OleDb.OleDbType.[Boolean], 2, "BlockMaxBulls"), New System.Data.OleDb.OleDbParameter("MaxBulls", System.Data.OleDb.OleDbType.[Integer], 0, "MaxBulls"), New System.Data.OleDb.OleDbParameter("BlockSection", System.Data.OleDb.OleDbType.[Boolean], 2, "BlockSection"), New System.Data.OleDb.OleDbParameter("BlockSectionMin", System.Data.OleDb.OleDbType.VarWChar, 8, "BlockSectionMin"), New System.Data.OleDb.OleDbParameter("HighLowBlocks", System.Data.OleDb.OleDbType.VarWChar, 0, "HighLowBlocks"), New System.Data.OleDb.OleDbParameter("Function1", System.Data.OleDb.OleDbType.[Boolean], 2, "Function1"), New System.Data.OleDb.OleDbParameter("Function2", System.Data.OleDb.OleDbType.[Boolean], 2, "Function2"), New System.Data.OleDb.OleDbParameter("MateAll", System.Data.OleDb.OleDbType.[Boolean], 2, "MateAll"), New System.Data.OleDb.OleDbParameter("W1", System.Data.OleDb.OleDbType.[Double], 0, "W1"), New System.Data.OleDb.OleDbParameter("W2", System.Data.OleDb.OleDbType.[Double], 0, "W2"), New System.Data.OleDb.OleDbParameter("W3", System.Data.OleDb.OleDbType.[Double], 0, "W3"), New System.Data.OleDb.OleDbParameter("W4", System.Data.OleDb.OleDbType.[Double], 0, "W4"), New System.Data.OleDb.OleDbParameter("W5", System.Data.OleDb.OleDbType.[Double], 0, "W5"), New System.Data.OleDb.OleDbParameter("CalcTicks", System.Data.OleDb.OleDbType.[Double], 0, "CalcTicks"), New System.Data.OleDb.OleDbParameter("BlockCost", System.Data.OleDb.OleDbType.[Boolean], 2, "BlockCost"), New System.Data.OleDb.OleDbParameter("MaxCost", System.Data.OleDb.OleDbType.[Double], 0, "MaxCost"), New System.Data.OleDb.OleDbParameter("BlockPoll", System.Data.OleDb.OleDbType.[Boolean], 2, "BlockPoll"), New System.Data.OleDb.OleDbParameter("BlockPollPerc", System.Data.OleDb.OleDbType.[Integer], 0, "BlockPollPerc"), New System.Data.OleDb.OleDbParameter("BlockRed", System.Data.OleDb.OleDbType.[Boolean], 2, "BlockRed"), New System.Data.OleDb.OleDbParameter("BlockRedPerc", System.Data.OleDb.OleDbType.[Integer], 0, "BlockRedPerc"), New System.Data.OleDb.OleDbParameter("BlockBlack", System.Data.OleDb.OleDbType.[Boolean], 2, "BlockBlack"), New System.Data.OleDb.OleDbParameter("BlockBlackPerc", System.Data.OleDb.OleDbType.[Integer], 0, "BlockBlackPerc"), New System.Data.OleDb.OleDbParameter("BlockMyostatin", System.Data.OleDb.OleDbType.[Boolean], 2, "BlockMyostatin"), New System.Data.OleDb.OleDbParameter("BlockMyostatinPerc", System.Data.OleDb.OleDbType.[Integer], 0, "BlockMyostatinPerc"), New System.Data.OleDb.OleDbParameter("BlockMyostatinHeifer", System.Data.OleDb.OleDbType.[Boolean], 2, "BlockMyostatinHeifer")})
        Me.OleDbUpdateCommand1.CommandText = "UPDATE PolicyRuns SET PolicyID = ?, Name = ?, CalcDate = ?, HerdID = ?, Algorihm = ?, BlockPolicyMin = ?, BlockMinFactor = ?, BlockPolicyMax = ?, BlockMaxFactor = ?, BlockPropability = ?, BlockPropabilityVal = ?, BlockTotalPropability = ?, BlockTotalPropabilityVal = ?, BlockPregnant = ?, BlockMaxChoice = ?, MaxChoice = ?, BlockInbreed = ?, BlockMaxBulls = ?, MaxBulls = ?, BlockSection = ?, BlockSectionMin = ?, HighLowBlocks = ?, Function1 = ?, Function2 = ?, MateAll = ?, W1 = ?, W2 = ?, W3 = ?, W4 = ?, W5 = ?, CalcTicks = ?, BlockCost = ?, MaxCost = ?, BlockPoll = ?, BlockPollPerc = ?, BlockRed = ?, BlockRedPerc = ?, BlockBlack = ?, BlockBlackPerc = ?, BlockMyostatin = ?, BlockMyostatinPerc = ?, BlockMyostatinHeifer = ? WHERE (ID = ?)"
        Me.OleDbUpdateCommand1.Connection = Me.oleCon
        Me.OleDbUpdateCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("PolicyID", System.Data.OleDb.OleDbType.[Integer], 0, "PolicyID"), New System.Data.OleDb.OleDbParameter("Name", System.Data.OleDb.OleDbType.VarWChar, 255, "Name"), New System.Data.OleDb.OleDbParameter("CalcDate", System.Data.OleDb.OleDbType.[Date], 0, "CalcDate"), New System.Data.OleDb.OleDbParameter("HerdID", System.Data.OleDb.OleDbType.[Integer], 0, "HerdID"), New System.Data.OleDb.OleDbParameter("Algorihm", System.Data.OleDb.OleDbType.[Integer], 0, "Algorihm"), New System.Data.OleDb.OleDbParameter("BlockPolicyMin", System.Data.OleDb.OleDbType.[Boolean], 2, "BlockPolicyMin"), New System.Data.OleDb.OleDbParameter("BlockMinFactor", System.Data.OleDb.OleDbType.[Double], 0, "BlockMinFactor"), New System.Data.OleDb.OleDbParameter("BlockPolicyMax", System.Data.OleDb.OleDbType.[Boolean], 2, "BlockPolicyMax"), New System.Data.OleDb.OleDbParameter("BlockMaxFactor", System.Data.OleDb.OleDbType.[Double], 0, "BlockMaxFactor"), New System.Data.OleDb.OleDbParameter("BlockPropability", System.Data.OleDb.OleDbType.[Boolean], 2, "BlockPropability"), New System.Data.OleDb.OleDbParameter("BlockPropabilityVal", System.Data.OleDb.OleDbType.[Double], 0, "BlockPropabilityVal"), New System.Data.OleDb.OleDbParameter("BlockTotalPropability", System.Data.OleDb.OleDbType.[Boolean], 2, "BlockTotalPropability"), New System.Data.OleDb.OleDbParameter("BlockTotalPropabilityVal", System.Data.OleDb.OleDbType.[Double], 0, "BlockTotalPropabilityVal"), New System.Data.OleDb.OleDbParameter("BlockPregnant", System.Data.OleDb.OleDbType.[Boolean], 2, "BlockPregnant"), New System.Data.OleDb.OleDbParameter("BlockMaxChoice", System.Data.OleDb.OleDbType.[Boolean], 2, "BlockMaxChoice"), New System.Data.OleDb.OleDbParameter("MaxChoice", System.Data.OleDb.OleDbType.[Integer], 0, "MaxChoice"), New System.Data.OleDb.OleDbParameter("BlockInbreed", System.Data.OleDb.OleDbType.[Boolean], 2, "BlockInbreed"), New System.Data.OleDb.OleDbParameter("BlockMaxBulls", System.Data.OleDb.OleDbType.[Boolean], 2, "BlockMaxBulls"), New System.Data.OleDb.OleDbParameter("MaxBulls", System.Data.OleDb.OleDbType.[Integer], 0, "MaxBulls"), New System.Data.OleDb.OleDbParameter("BlockSection", System.Data.OleDb.OleDbType.[Boolean], 2, "BlockSection"), New System.Data.OleDb.OleDbParameter("BlockSectionMin", System.Data.OleDb.OleDbType.VarWChar, 8, "BlockSectionMin"), New System.Data.OleDb.OleDbParameter("HighLowBlocks", System.Data.OleDb.OleDbType.VarWChar, 0, "HighLowBlocks"), New System.Data.OleDb.OleDbParameter("Function1", System.Data.OleDb.OleDbType.[Boolean], 2, "Function1"), New System.Data.OleDb.OleDbParameter("Function2", System.Data.OleDb.OleDbType.[Boolean], 2, "Function2"), New System.Data.OleDb.OleDbParameter("MateAll", System.Data.OleDb.OleDbType.[Boolean], 2, "MateAll"), New System.Data.OleDb.OleDbParameter("W1", System.Data.OleDb.OleDbType.[Double], 0, "W1"), New System.Data.OleDb.OleDbParameter("W2", System.Data.OleDb.OleDbType.[Double], 0, "W2"), New System.Data.OleDb.OleDbParameter("W3", System.Data.OleDb.OleDbType.[Double], 0, "W3"), New System.Data.OleDb.OleDbParameter("W4", System.Data.OleDb.OleDbType.[Double], 0, "W4"), New System.Data.OleDb.OleDbParameter("W5", System.Data.OleDb.OleDbType.[Double], 0, "W5"), New System.Data.OleDb.OleDbParameter("CalcTicks", System.Data.OleDb.OleDbType.[Double], 0, "CalcTicks"), New System.Data.OleDb.OleDbParameter("BlockCost", System.Data.OleDb.OleDbType.[Boolean], 2, "BlockCost"), New System.Data.OleDb.OleDbParameter("MaxCost", System.Data.OleDb.OleDbType.[Double], 0, "MaxCost"), New System.Data.OleDb.OleDbParameter("BlockPoll", System.Data.OleDb.OleDbType.[Boolean], 2, "BlockPoll"), New System.Data.OleDb.OleDbParameter("BlockPollPerc", System.Data.OleDb.OleDbType.[Integer], 0, "BlockPollPerc"), New System.Data.OleDb.OleDbParameter("BlockRed", System.Data.OleDb.OleDbType.[Boolean], 2, "BlockRed"), New System.Data.OleDb.OleDbParameter("BlockRedPerc", System.Data.OleDb.OleDbType.[Integer], 0, "BlockRedPerc"), New System.Data.OleDb.OleDbParameter("BlockBlack", System.Data.OleDb.OleDbType.[Boolean], 2, "BlockBlack"), New System.Data.OleDb.OleDbParameter("BlockBlackPerc", System.Data.OleDb.OleDbType.[Integer], 0, "BlockBlackPerc"), New System.Data.OleDb.OleDbParameter("BlockMyostatin", System.Data.OleDb.OleDbType.[Boolean], 2, "BlockMyostatin"), New System.Data.OleDb.OleDbParameter("BlockMyostatinPerc", System.Data.OleDb.OleDbType.[Integer], 0, "BlockMyostatinPerc"), New System.Data.OleDb.OleDbParameter("BlockMyostatinHeifer", System.Data.OleDb.OleDbType.[Boolean], 2, "BlockMyostatinHeifer"), New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing)})
        Me.OleDbDeleteCommand1.CommandText = "DELETE FROM PolicyRuns WHERE (ID = ?)"
        Me.OleDbDeleteCommand1.Connection = Me.oleCon
        Me.OleDbDeleteCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing)})
        Me.daBulls.SelectCommand = Me.OleDbSelectCommand2
        Me.daBulls.DeleteCommand = Me.OleDbDeleteCommand2
        Me.daBulls.InsertCommand = Me.OleDbInsertCommand2
        Me.daBulls.UpdateCommand = Me.OleDbUpdateCommand2
        Me.daBulls.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "PolicyRunBulls")})
        Me.OleDbSelectCommand2.CommandText = "SELECT B.ID, B.PolicyRunID, B.Animal, B.MaxFemaleAge, B.MaxMatings, B.UseOnCow, B.UseOnHeifer, B.InsemCost, A.IDnr FROM PolicyRunBulls B, Animals A WHERE (B.Animal = A.ID) AND (B.PolicyRunID = ?) ORDER BY A.IDnr"
        Me.OleDbSelectCommand2.Connection = Me.oleCon
        Me.OleDbSelectCommand2.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("PolicyRunID", System.Data.OleDb.OleDbType.[Integer], 0, "PolicyRunID")})
        Me.OleDbInsertCommand2.CommandText = "INSERT INTO PolicyRunBulls (PolicyRunID, Animal, MaxFemaleAge, MaxMatings, UseOnCow, UseOnHeifer, InsemCost) VALUES (?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand2.Connection = Me.oleCon
        Me.OleDbInsertCommand2.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("PolicyRunID", System.Data.OleDb.OleDbType.[Integer], 0, "PolicyRunID"), New System.Data.OleDb.OleDbParameter("Animal", System.Data.OleDb.OleDbType.[Integer], 0, "Animal"), New System.Data.OleDb.OleDbParameter("MaxFemaleAge", System.Data.OleDb.OleDbType.[Integer], 0, "MaxFemaleAge"), New System.Data.OleDb.OleDbParameter("MaxMatings", System.Data.OleDb.OleDbType.[Integer], 0, "MaxMatings"), New System.Data.OleDb.OleDbParameter("UseOnCow", System.Data.OleDb.OleDbType.[Boolean], 2, "UseOnCow"), New System.Data.OleDb.OleDbParameter("UseOnHeifer", System.Data.OleDb.OleDbType.[Boolean], 2, "UseOnHeifer"), New System.Data.OleDb.OleDbParameter("InsemCost", System.Data.OleDb.OleDbType.[Double], 0, "InsemCost")})
        Me.OleDbUpdateCommand2.CommandText = "UPDATE PolicyRunBulls SET PolicyRunID = ?, Animal = ?, MaxFemaleAge = ?, MaxMatings = ?, UseOnCow = ?, UseOnHeifer = ?, InsemCost = ? WHERE (ID = ?)"
        Me.OleDbUpdateCommand2.Connection = Me.oleCon
        Me.OleDbUpdateCommand2.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("PolicyRunID", System.Data.OleDb.OleDbType.[Integer], 0, "PolicyRunID"), New System.Data.OleDb.OleDbParameter("Animal", System.Data.OleDb.OleDbType.[Integer], 0, "Animal"), New System.Data.OleDb.OleDbParameter("MaxFemaleAge", System.Data.OleDb.OleDbType.[Integer], 0, "MaxFemaleAge"), New System.Data.OleDb.OleDbParameter("MaxMatings", System.Data.OleDb.OleDbType.[Integer], 0, "MaxMatings"), New System.Data.OleDb.OleDbParameter("UseOnCow", System.Data.OleDb.OleDbType.[Boolean], 2, "UseOnCow"), New System.Data.OleDb.OleDbParameter("UseOnHeifer", System.Data.OleDb.OleDbType.[Boolean], 2, "UseOnHeifer"), New System.Data.OleDb.OleDbParameter("InsemCost", System.Data.OleDb.OleDbType.[Double], 0, "InsemCost"), New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing)})
        Me.OleDbDeleteCommand2.CommandText = "DELETE FROM PolicyRunBulls WHERE (ID = ?)"
        Me.OleDbDeleteCommand2.Connection = Me.oleCon
        Me.OleDbDeleteCommand2.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing)})
        Me.daCows.SelectCommand = Me.OleDbSelectCommand3
        Me.daCows.DeleteCommand = Me.OleDbDeleteCommand3
        Me.daCows.InsertCommand = Me.OleDbInsertCommand3
        Me.daCows.UpdateCommand = Me.OleDbUpdateCommand3
        Me.daCows.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "PolicyRunCows")})
        Me.OleDbSelectCommand3.CommandText = "SELECT C.ID, C.PolicyRunID, C.Animal, C.BullUsed, A.IDnr, D.Pregnant, (D.NumCalves > 0) AS Cow FROM PolicyRunCows C, Animals A, AnimalDetails D WHERE (C.Animal = A.ID) AND (D.Animal = A.ID) AND (C.PolicyRunID = ?) ORDER BY A.IDnr"
        Me.OleDbSelectCommand3.Connection = Me.oleCon
        Me.OleDbSelectCommand3.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("PolicyRunID", System.Data.OleDb.OleDbType.[Integer], 0, "PolicyRunID")})
        Me.OleDbInsertCommand3.CommandText = "INSERT INTO PolicyRunCows (PolicyRunID, Animal, BullUsed) VALUES (?, ?, ?)"
        Me.OleDbInsertCommand3.Connection = Me.oleCon
        Me.OleDbInsertCommand3.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("PolicyRunID", System.Data.OleDb.OleDbType.[Integer], 0, "PolicyRunID"), New System.Data.OleDb.OleDbParameter("Animal", System.Data.OleDb.OleDbType.[Integer], 0, "Animal"), New System.Data.OleDb.OleDbParameter("BullUsed", System.Data.OleDb.OleDbType.[Integer], 0, "BullUsed")})
        Me.OleDbUpdateCommand3.CommandText = "UPDATE PolicyRunCows SET PolicyRunID = ?, Animal = ?, BullUsed = ? WHERE (ID = ?)"
        Me.OleDbUpdateCommand3.Connection = Me.oleCon
        Me.OleDbUpdateCommand3.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("PolicyRunID", System.Data.OleDb.OleDbType.[Integer], 0, "PolicyRunID"), New System.Data.OleDb.OleDbParameter("Animal", System.Data.OleDb.OleDbType.[Integer], 0, "Animal"), New System.Data.OleDb.OleDbParameter("BullUsed", System.Data.OleDb.OleDbType.[Integer], 0, "BullUsed"), New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing)})
        Me.OleDbDeleteCommand3.CommandText = "DELETE FROM PolicyRunCows WHERE (ID = ?)"
        Me.OleDbDeleteCommand3.Connection = Me.oleCon
        Me.OleDbDeleteCommand3.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing)})
        Me.daBlocks.SelectCommand = Me.OleDbSelectCommand4
        Me.daBlocks.DeleteCommand = Me.OleDbDeleteCommand4
        Me.daBlocks.InsertCommand = Me.OleDbInsertCommand4
        Me.daBlocks.UpdateCommand = Me.OleDbUpdateCommand4
        Me.daBlocks.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "PolicyRunBlocks")})
        Me.OleDbSelectCommand4.CommandText = "SELECT ID, PolicyRunID, Bull, Cow FROM PolicyRunBlocks WHERE (PolicyRunID = ?)"
        Me.OleDbSelectCommand4.Connection = Me.oleCon
        Me.OleDbSelectCommand4.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("PolicyRunID", System.Data.OleDb.OleDbType.[Integer], 0, "PolicyRunID")})
        Me.OleDbInsertCommand4.CommandText = "INSERT INTO PolicyRunBlocks (PolicyRunID, Bull, Cow) VALUES (?, ?, ?)"
        Me.OleDbInsertCommand4.Connection = Me.oleCon
        Me.OleDbInsertCommand4.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("PolicyRunID", System.Data.OleDb.OleDbType.[Integer], 0, "PolicyRunID"), New System.Data.OleDb.OleDbParameter("Bull", System.Data.OleDb.OleDbType.[Integer], 0, "Bull"), New System.Data.OleDb.OleDbParameter("Cow", System.Data.OleDb.OleDbType.[Integer], 0, "Cow")})
        Me.OleDbUpdateCommand4.CommandText = "UPDATE PolicyRunBlocks SET PolicyRunID = ?, Bull = ?, Cow = ? WHERE (ID = ?)"
        Me.OleDbUpdateCommand4.Connection = Me.oleCon
        Me.OleDbUpdateCommand4.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("PolicyRunID", System.Data.OleDb.OleDbType.[Integer], 0, "PolicyRunID"), New System.Data.OleDb.OleDbParameter("Bull", System.Data.OleDb.OleDbType.[Integer], 0, "Bull"), New System.Data.OleDb.OleDbParameter("Cow", System.Data.OleDb.OleDbType.[Integer], 0, "Cow"), New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing)})
        Me.OleDbDeleteCommand4.CommandText = "DELETE FROM PolicyRunBlocks WHERE (ID = ?)"
        Me.OleDbDeleteCommand4.Connection = Me.oleCon
        Me.OleDbDeleteCommand4.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing)})
        Me.daDetails.SelectCommand = Me.OleDbSelectCommand7
        Me.daDetails.DeleteCommand = Me.OleDbDeleteCommand5
        Me.daDetails.InsertCommand = Me.OleDbInsertCommand5
        Me.daDetails.UpdateCommand = Me.OleDbUpdateCommand5
        Me.daDetails.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "PolicyRunDetails")})
        Me.OleDbSelectCommand7.CommandText = "SELECT ID, PolicyRunID, Cow, Bull FROM PolicyRunDetails WHERE (PolicyRunID = ?)"
        Me.OleDbSelectCommand7.Connection = Me.oleCon
        Me.OleDbSelectCommand7.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("PolicyRunID", System.Data.OleDb.OleDbType.[Integer], 0, "PolicyRunID")})
        Me.OleDbInsertCommand5.CommandText = "INSERT INTO PolicyRunDetails (PolicyRunID, Cow, Bull) VALUES (?, ?, ?)"
        Me.OleDbInsertCommand5.Connection = Me.oleCon
        Me.OleDbInsertCommand5.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("PolicyRunID", System.Data.OleDb.OleDbType.[Integer], 0, "PolicyRunID"), New System.Data.OleDb.OleDbParameter("Cow", System.Data.OleDb.OleDbType.[Integer], 0, "Cow"), New System.Data.OleDb.OleDbParameter("Bull", System.Data.OleDb.OleDbType.[Integer], 0, "Bull")})
        Me.OleDbUpdateCommand5.CommandText = "UPDATE PolicyRunDetails SET PolicyRunID = ?, Cow = ?, Bull = ? WHERE (ID = ?)"
        Me.OleDbUpdateCommand5.Connection = Me.oleCon
        Me.OleDbUpdateCommand5.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("PolicyRunID", System.Data.OleDb.OleDbType.[Integer], 0, "PolicyRunID"), New System.Data.OleDb.OleDbParameter("Cow", System.Data.OleDb.OleDbType.[Integer], 0, "Cow"), New System.Data.OleDb.OleDbParameter("Bull", System.Data.OleDb.OleDbType.[Integer], 0, "Bull"), New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing)})
        Me.OleDbDeleteCommand5.CommandText = "DELETE FROM PolicyRunDetails WHERE (ID = ?)"
        Me.OleDbDeleteCommand5.Connection = Me.oleCon
        Me.OleDbDeleteCommand5.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing)})
        Me.daAnimalDetails.SelectCommand = Me.OleDbSelectCommand5
        Me.daAnimalDetails.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "AnimalDetails")})
        Me.OleDbSelectCommand5.CommandText = "SELECT * FROM AnimalDetails WHERE (Animal = ?)"
        Me.OleDbSelectCommand5.Connection = Me.oleCon
        Me.OleDbSelectCommand5.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Animal", System.Data.OleDb.OleDbType.[Integer], 0, "Animal")})
        Me.daBPTraits.SelectCommand = Me.OleDbSelectCommand6
        Me.daBPTraits.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "BreedPolicyTraits")})
        Me.OleDbSelectCommand6.CommandText = "SELECT ID, PolicyID, TraitNum, Used, Optimal, MinVal, MaxVal, Priority, MinPropability FROM BreedPolicyTraits WHERE (PolicyID = ?) ORDER BY TraitNum"
        Me.OleDbSelectCommand6.Connection = Me.oleCon
        Me.OleDbSelectCommand6.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("PolicyID", System.Data.OleDb.OleDbType.[Integer], 0, "PolicyID")})
        Me.daPolicyTraits.SelectCommand = Me.OleDbSelectCommand8
        Me.daPolicyTraits.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "BreedPolicyTraits")})
        Me.OleDbSelectCommand8.CommandText = "SELECT ID, PolicyID, TraitNum, Used, Optimal, MinVal, MaxVal, Priority, MinPropability FROM BreedPolicyTraits WHERE (PolicyID = ?) ORDER BY TraitNum"
        Me.OleDbSelectCommand8.Connection = Me.oleCon
        Me.OleDbSelectCommand8.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("PolicyID", System.Data.OleDb.OleDbType.[Integer], 0, "PolicyID")})
        Me.xrchkBullUse.AutoHeight = False
        Me.xrchkBullUse.Name = "xrchkBullUse"
        Me.xrchkError.AutoHeight = False
        Me.xrchkError.ReadOnly = True
        Me.xrchkError.Name = "xrchkError"
        Me.xrchk.AutoHeight = False
        Me.xrchk.ReadOnly = True
        Me.xrchk.Name = "xrchk"
        Me.xrchk2.AutoHeight = False
        Me.xrchk2.Name = "xrchk2"
        Me.xrluAnimal.AutoHeight = False
        Me.xrluAnimal.DataSource = Me.dsQA.QuickAnimals
        Me.xrluAnimal.DisplayMember = "IDnr"
        Me.xrluAnimal.NullText = ""
        Me.xrluAnimal.ReadOnly = True
        Me.xrluAnimal.ValueMember = "ID"
        Me.xrluAnimal.Name = "xrluAnimal"
        Me.xrluCow.AutoHeight = False
        Me.xrluCow.DataSource = Me.dsQA.QuickAnimals
        Me.xrluCow.DisplayMember = "IDnr"
        Me.xrluCow.NullText = ""
        Me.xrluCow.ReadOnly = True
        Me.xrluCow.ValueMember = "ID"
        Me.xrluCow.Name = "xrluCow"
        Me.xrluAnimal2.AutoHeight = False
        Me.xrluAnimal2.DataSource = Me.dsQA.QuickAnimals
        Me.xrluAnimal2.DisplayMember = "IDnr"
        Me.xrluAnimal2.NullText = ""
        Me.xrluAnimal2.ReadOnly = True
        Me.xrluAnimal2.ValueMember = "ID"
        Me.xrluAnimal2.Name = "xrluAnimal2"
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.DataSource = Me.dsQA.QuickAnimals
        Me.RepositoryItemLookUpEdit1.DisplayMember = "IDnr"
        Me.RepositoryItemLookUpEdit1.NullText = ""
        Me.RepositoryItemLookUpEdit1.ReadOnly = True
        Me.RepositoryItemLookUpEdit1.ValueMember = "ID"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.xrluTrait.AutoHeight = False
        Me.xrluTrait.DataSource = Me.dsTraitList.Lists
        Me.xrluTrait.DisplayMember = "Description"
        Me.xrluTrait.NullText = ""
        Me.xrluTrait.ReadOnly = True
        Me.xrluTrait.ValueMember = "ID"
        Me.xrluTrait.Name = "xrluTrait"
        Me.xrluTrait2.AutoHeight = False
        Me.xrluTrait2.DataSource = Me.dsTraitList.Lists
        Me.xrluTrait2.DisplayMember = "Description"
        Me.xrluTrait2.NullText = ""
        Me.xrluTrait2.ReadOnly = True
        Me.xrluTrait2.ValueMember = "ID"
        Me.xrluTrait2.Name = "xrluTrait2"
        Me.xrluPriority.AutoHeight = False
        Me.xrluPriority.DataSource = Me.dsPriorities.Lists
        Me.xrluPriority.DisplayMember = "Name"
        Me.xrluPriority.NullText = ""
        Me.xrluPriority.ReadOnly = True
        Me.xrluPriority.ValueMember = "ID"
        Me.xrluPriority.Name = "xrluPriority"
        Me.xrluWeight2.AutoHeight = False
        Me.xrluWeight2.DataSource = Me.dsPriorities.Lists
        Me.xrluWeight2.DisplayMember = "Name"
        Me.xrluWeight2.NullText = ""
        Me.xrluWeight2.ReadOnly = True
        Me.xrluWeight2.ValueMember = "ID"
        Me.xrluWeight2.Name = "xrluWeight2"
        Me.xnumPriority.AutoHeight = False
        Me.xnumPriority.MaxValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.xnumPriority.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.xnumPriority.Name = "xnumPriority"
        Me.RepositoryItemSpinEdit1.AutoHeight = False
        Me.RepositoryItemSpinEdit1.MaxValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.RepositoryItemSpinEdit1.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.RepositoryItemSpinEdit1.Name = "RepositoryItemSpinEdit1"
        Me.xnumMin.AutoHeight = False
        Me.xnumMin.ReadOnly = True
        Me.xnumMin.Name = "xnumMin"
        Me.xnumMax.AutoHeight = False
        Me.xnumMax.ReadOnly = True
        Me.xnumMax.Name = "xnumMax"
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.ReadOnly = True
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.ReadOnly = True
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.xbmFile, Me.xbmCommands, Me.xbmSettings, Me.xbmPrint, Me.xbbiAddPolicy, Me.xbbiDelPolicy, Me.xbbiSave, Me.xbbiSaveAs, Me.xbbiExit, Me.xbbiShowResults, Me.xbbiPolicyRunTable, Me.xbbiPostMatings, Me.xbtnExportBullSelection, Me.xbciApproach1, Me.xbciApproach2, Me.xbciApproach3, Me.xbbiPriorityWeights, Me.xbbiLoadDefault, Me.xbbiSaveDefault, Me.xbbiPrintMatingList, Me.xbbiPrintMatingListLandscape, Me.xbbiPrintList2, Me.xbbiPrintUnpaired, Me.xbbiPrintSummary, Me.xbbiUnpairAni, Me.BarButtonItem1, Me.BarButtonItem2})
        Me.BarManager1.MainMenu = Me.Bar1
        Me.Bar1.BarName = "Main menu"
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.xbmFile), New DevExpress.XtraBars.LinkPersistInfo(Me.xbmCommands), New DevExpress.XtraBars.LinkPersistInfo(Me.xbmSettings), New DevExpress.XtraBars.LinkPersistInfo(Me.xbmPrint)})
        Me.Bar1.Text = "Main menu"
        Me.xbmFile.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.xbbiAddPolicy), New DevExpress.XtraBars.LinkPersistInfo(Me.xbbiDelPolicy), New DevExpress.XtraBars.LinkPersistInfo(Me.xbbiSave, True), New DevExpress.XtraBars.LinkPersistInfo(Me.xbbiSaveAs), New DevExpress.XtraBars.LinkPersistInfo(Me.xbbiExit, True)})
        Me.xbmCommands.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.xbbiShowResults), New DevExpress.XtraBars.LinkPersistInfo(Me.xbbiPolicyRunTable), New DevExpress.XtraBars.LinkPersistInfo(Me.xbbiPostMatings, True), New DevExpress.XtraBars.LinkPersistInfo(Me.xbtnExportBullSelection)})
        Me.xbmSettings.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.xbciApproach1), New DevExpress.XtraBars.LinkPersistInfo(Me.xbciApproach2), New DevExpress.XtraBars.LinkPersistInfo(Me.xbciApproach3), New DevExpress.XtraBars.LinkPersistInfo(Me.xbbiPriorityWeights, True), New DevExpress.XtraBars.LinkPersistInfo(Me.xbbiLoadDefault, True), New DevExpress.XtraBars.LinkPersistInfo(Me.xbbiSaveDefault)})
        Me.xbmPrint.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.xbbiPrintMatingList), New DevExpress.XtraBars.LinkPersistInfo(Me.xbbiPrintMatingListLandscape), New DevExpress.XtraBars.LinkPersistInfo(Me.xbbiPrintList2, True), New DevExpress.XtraBars.LinkPersistInfo(Me.xbbiPrintUnpaired), New DevExpress.XtraBars.LinkPersistInfo(Me.xbbiPrintSummary, True)})
        Me.xbmFile.Caption = "&File"
        Me.xbmFile.Name = "xbmFile"
        Me.xbmCommands.Caption = "&Commands"
        Me.xbmCommands.Name = "xbmCommands"
        Me.xbmSettings.Caption = "&Settings"
        Me.xbmSettings.Name = "xbmSettings"
        Me.xbmPrint.Caption = "&Print"
        Me.xbmPrint.Name = "xbmPrint"
        Me.xbbiAddPolicy.Caption = "New Mating Calculation..."
        Me.xbbiAddPolicy.Name = "xbbiAddPolicy"
        Me.xbbiDelPolicy.Caption = "Delete Mating Calculation"
        Me.xbbiDelPolicy.Name = "xbbiDelPolicy"
        Me.xbbiSave.Caption = "&Save"
        Me.xbbiSave.Name = "xbbiSave"
        Me.xbbiSaveAs.Caption = "Save &As..."
        Me.xbbiSaveAs.Name = "xbbiSaveAs"
        Me.xbbiExit.Caption = "E&xit"
        Me.xbbiExit.Name = "xbbiExit"
        Me.xbbiShowResults.Caption = "Show Results"
        Me.xbbiShowResults.Name = "xbbiShowResults"
        Me.xbbiPolicyRunTable.Caption = "Cow x Bull Calculation Table..."
        Me.xbbiPolicyRunTable.Name = "xbbiPolicyRunTable"
        Me.xbbiPostMatings.Caption = "Post Matings to the Herd Program..."
        Me.xbbiPostMatings.Name = "xbbiPostMatings"
        Me.xbtnExportBullSelection.Caption = "Export Bull Choices..."
        Me.xbtnExportBullSelection.Name = "xbtnExportBullSelection"
        Me.xbciApproach1.Caption = "Approach 1"
        Me.xbciApproach1.Name = "xbciApproach1"
        Me.xbciApproach2.Caption = "Approach 2"
        Me.xbciApproach2.Name = "xbciApproach2"
        Me.xbciApproach3.Caption = "Approach 3"
        Me.xbciApproach3.Name = "xbciApproach3"
        Me.xbbiPriorityWeights.Caption = "Priority Weights"
        Me.xbbiPriorityWeights.Name = "xbbiPriorityWeights"
        Me.xbbiPriorityWeights.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.xbbiLoadDefault.Caption = "Load Default Settings"
        Me.xbbiLoadDefault.Name = "xbbiLoadDefault"
        Me.xbbiSaveDefault.Caption = "Save Settings as Default"
        Me.xbbiSaveDefault.Name = "xbbiSaveDefault"
        Me.xbbiPrintMatingList.Caption = "Mating List"
        Me.xbbiPrintMatingList.Name = "xbbiPrintMatingList"
        Me.xbbiPrintMatingListLandscape.Caption = "Mating List (Landscape)"
        Me.xbbiPrintMatingListLandscape.Name = "xbbiPrintMatingListLandscape"
        Me.xbbiPrintList2.Caption = "Camp Card (Best Bulls per Cow)"
        Me.xbbiPrintList2.Name = "xbbiPrintList2"
        Me.xbbiPrintUnpaired.Caption = "Camp Card (Unpaired Cows)"
        Me.xbbiPrintUnpaired.Name = "xbbiPrintUnpaired"
        Me.xbbiPrintSummary.Caption = "Result Summary"
        Me.xbbiPrintSummary.Name = "xbbiPrintSummary"
        Me.xbbiUnpairAni.Caption = "Unpair"
        Me.xbbiUnpairAni.Name = "xbbiUnpairAni"
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem1.Name = "BarButtonItem1"
        Me.BarButtonItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem2.Name = "BarButtonItem2"
        Me.BarButtonItem2.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.xbbiShowResults.Enabled = False
        Me.xbbiPolicyRunTable.Enabled = False
        Me.xbbiPostMatings.Enabled = False
        Me.xbtnExportBullSelection.Enabled = False
        Me.xbbiPrintMatingList.Enabled = False
        Me.xbbiPrintMatingListLandscape.Enabled = False
        Me.xbbiPrintList2.Enabled = False
        Me.xbbiPrintUnpaired.Enabled = False
        Me.xbbiPrintSummary.Enabled = False
        Me.xpmMatings.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.xbbiUnpairAni)})
        Me.xpmMatings.Manager = Me.BarManager1
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Name = "barDockControlTop"
        Me.barDockControlTop.Size = New System.Drawing.Size(1000, 24)
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Name = "barDockControlBottom"
        Me.barDockControlBottom.Size = New System.Drawing.Size(1000, 0)
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Name = "barDockControlLeft"
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 676)
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Name = "barDockControlRight"
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 676)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1000, 64)
        Me.Panel1.TabIndex = 0
        Me.Label1.Location = New System.Drawing.Point(8, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 16)
        Me.Label1.Text = "Mating calculation:"
        Me.Label1.Tag = "skip"
        Me.xluPolicyRun.Location = New System.Drawing.Point(130, 7)
        Me.xluPolicyRun.Name = "xluPolicyRun"
        Me.xluPolicyRun.Size = New System.Drawing.Size(220, 20)
        Me.xluPolicyRun.TabIndex = 0
        Me.xluPolicyRun.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.xluPolicyRun.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name", "Name"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Modified", "Calculated")})
        Me.xluPolicyRun.Properties.DataSource = Me.dsPolicyRuns.BreedPolicies
        Me.xluPolicyRun.Properties.DisplayMember = "Name"
        Me.xluPolicyRun.Properties.NullText = ""
        Me.xluPolicyRun.Properties.ValueMember = "ID"
        Me.xbtnAddPolicyRun.Location = New System.Drawing.Point(356, 5)
        Me.xbtnAddPolicyRun.Name = "xbtnAddPolicyRun"
        Me.xbtnAddPolicyRun.Size = New System.Drawing.Size(70, 24)
        Me.xbtnAddPolicyRun.TabIndex = 1
        Me.xbtnAddPolicyRun.Text = "New..."
        Me.xbtnAddPolicyRun.Tag = "skip"
        Me.xbtnDelPolicyRun.Location = New System.Drawing.Point(430, 5)
        Me.xbtnDelPolicyRun.Name = "xbtnDelPolicyRun"
        Me.xbtnDelPolicyRun.Size = New System.Drawing.Size(70, 24)
        Me.xbtnDelPolicyRun.TabIndex = 2
        Me.xbtnDelPolicyRun.Text = "Delete"
        Me.xbtnDelPolicyRun.Tag = "skip"
        Me.Label2.Location = New System.Drawing.Point(512, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 16)
        Me.Label2.Text = "Name:"
        Me.Label2.Tag = "skip"
        Me.xtxtName.Location = New System.Drawing.Point(558, 7)
        Me.xtxtName.Name = "xtxtName"
        Me.xtxtName.Size = New System.Drawing.Size(220, 20)
        Me.xtxtName.TabIndex = 3
        Me.xtxtName.Properties.MaxLength = 255
        Me.lblModified.Location = New System.Drawing.Point(784, 10)
        Me.lblModified.Name = "lblModified"
        Me.lblModified.Size = New System.Drawing.Size(90, 16)
        Me.lblModified.Text = "(modified)"
        Me.lblModified.Tag = "skip"
        Me.lblModified.ForeColor = System.Drawing.Color.Red
        Me.lblModified.Visible = False
        Me.Label5.Location = New System.Drawing.Point(8, 38)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 16)
        Me.Label5.Text = "Breeding policy:"
        Me.Label5.Tag = "skip"
        Me.xluPolicy.Location = New System.Drawing.Point(130, 35)
        Me.xluPolicy.Name = "xluPolicy"
        Me.xluPolicy.Size = New System.Drawing.Size(220, 20)
        Me.xluPolicy.TabIndex = 4
        Me.xluPolicy.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.xluPolicy.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name", "Name")})
        Me.xluPolicy.Properties.DataSource = Me.dsPolicyList.BreedPolicies
        Me.xluPolicy.Properties.DisplayMember = "Name"
        Me.xluPolicy.Properties.NullText = ""
        Me.xluPolicy.Properties.ValueMember = "ID"
        Me.xbtnEditBreedingPolicies.Location = New System.Drawing.Point(356, 33)
        Me.xbtnEditBreedingPolicies.Name = "xbtnEditBreedingPolicies"
        Me.xbtnEditBreedingPolicies.Size = New System.Drawing.Size(144, 24)
        Me.xbtnEditBreedingPolicies.TabIndex = 5
        Me.xbtnEditBreedingPolicies.Text = "Breeding Policies..."
        Me.xbtnEditBreedingPolicies.Tag = "skip"
        Me.xbtnPrint.Location = New System.Drawing.Point(506, 33)
        Me.xbtnPrint.Name = "xbtnPrint"
        Me.xbtnPrint.Size = New System.Drawing.Size(90, 24)
        Me.xbtnPrint.TabIndex = 6
        Me.xbtnPrint.Text = "Print Policy"
        Me.xbtnPrint.Tag = "skip"
        Me.panAbout.Dock = System.Windows.Forms.DockStyle.Right
        Me.panAbout.Name = "panAbout"
        Me.panAbout.Size = New System.Drawing.Size(220, 64)
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Choose a mating calculation, then go through its pages: bulls, cows, blocked pairs and settings, and calculate."
        Me.Label6.Tag = "skip"
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1000, 36)
        Me.Panel2.TabIndex = 2
        Me.xbtnPrev.Location = New System.Drawing.Point(8, 6)
        Me.xbtnPrev.Name = "xbtnPrev"
        Me.xbtnPrev.Size = New System.Drawing.Size(80, 24)
        Me.xbtnPrev.TabIndex = 0
        Me.xbtnPrev.Text = "< Back"
        Me.xbtnPrev.Tag = "skip"
        Me.xbtnNext.Location = New System.Drawing.Point(92, 6)
        Me.xbtnNext.Name = "xbtnNext"
        Me.xbtnNext.Size = New System.Drawing.Size(80, 24)
        Me.xbtnNext.TabIndex = 1
        Me.xbtnNext.Text = "Next >"
        Me.xbtnNext.Tag = "skip"
        Me.lblProgressMessage.Location = New System.Drawing.Point(184, 10)
        Me.lblProgressMessage.Name = "lblProgressMessage"
        Me.lblProgressMessage.Size = New System.Drawing.Size(240, 16)
        Me.lblProgressMessage.Text = ""
        Me.lblProgressMessage.Tag = "skip"
        Me.xPG.Location = New System.Drawing.Point(430, 9)
        Me.xPG.Name = "xPG"
        Me.xPG.Size = New System.Drawing.Size(200, 18)
        Me.xPG.Properties.Maximum = 17
        Me.lblTime.Location = New System.Drawing.Point(640, 10)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(80, 16)
        Me.lblTime.Text = ""
        Me.lblTime.Tag = "skip"
        Me.xbtnExit.Dock = System.Windows.Forms.DockStyle.Right
        Me.xbtnExit.Name = "xbtnExit"
        Me.xbtnExit.Size = New System.Drawing.Size(90, 36)
        Me.xbtnExit.TabIndex = 3
        Me.xbtnExit.Text = "Exit"
        Me.xbtnExit.Tag = "skip"
        Me.xbtnSave.Dock = System.Windows.Forms.DockStyle.Right
        Me.xbtnSave.Name = "xbtnSave"
        Me.xbtnSave.Size = New System.Drawing.Size(90, 36)
        Me.xbtnSave.TabIndex = 2
        Me.xbtnSave.Text = "Save"
        Me.xbtnSave.Tag = "skip"
        Me.xtabMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xtabMain.Name = "xtabMain"
        Me.xtabMain.Size = New System.Drawing.Size(1000, 600)
        Me.xtabMain.TabIndex = 1
        Me.xtabBulls.Name = "xtabBulls"
        Me.xtabBulls.Text = "Bulls"
        Me.xtabFemales.Name = "xtabFemales"
        Me.xtabFemales.Text = "Cows"
        Me.xtabBlocks.Name = "xtabBlocks"
        Me.xtabBlocks.Text = "Blocked Pairs"
        Me.xtabCalc.Name = "xtabCalc"
        Me.xtabCalc.Text = "Settings"
        Me.xtabResults.Name = "xtabResults"
        Me.xtabResults.Text = "Summary"
        Me.xtabMatings.Name = "xtabMatings"
        Me.xtabMatings.Text = "Matings"
        Me.xtabGraphs.Name = "xtabGraphs"
        Me.xtabGraphs.Text = "Graphs"
        Me.xtabMain.TabPages.AddRange(New System.Windows.Forms.TabPage() {Me.xtabBulls, Me.xtabFemales, Me.xtabBlocks, Me.xtabCalc, Me.xtabResults, Me.xtabMatings, Me.xtabGraphs})
        Me.xtabMain.SelectedTabPage = Me.xtabBulls
        Me.panMalesLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.panMalesLeft.Name = "panMalesLeft"
        Me.panMalesLeft.Size = New System.Drawing.Size(500, 574)
        Me.panMalesRight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panMalesRight.Name = "panMalesRight"
        Me.panMalesRight.Size = New System.Drawing.Size(494, 574)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(500, 26)
        Me.Label3.Location = New System.Drawing.Point(6, 5)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(180, 16)
        Me.Label3.Text = "Bulls in the calculation:"
        Me.Label3.Tag = "skip"
        Me.lblMales.Location = New System.Drawing.Point(190, 5)
        Me.lblMales.Name = "lblMales"
        Me.lblMales.Size = New System.Drawing.Size(60, 16)
        Me.lblMales.Text = ""
        Me.lblMales.Tag = "skip"
        Me.xGCBulls.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xGCBulls.Name = "xGCBulls"
        Me.xGCBulls.TabIndex = 0
        Me.xGCBulls.DataSource = Me.dsBulls.PolicyRunBulls
        Me.xGCBulls.MainView = Me.xGVBulls
        Me.xGCBulls.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.xrchkBullUse, Me.xrluAnimal, Me.xrchkError})
        Me.xGCBulls.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.xGVBulls})
        Me.colID.Caption = "ID"
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        Me.colID.Visible = False
        Me.colPolicyRunID.Caption = "Mating calculation"
        Me.colPolicyRunID.FieldName = "PolicyRunID"
        Me.colPolicyRunID.Name = "colPolicyRunID"
        Me.colPolicyRunID.Visible = False
        Me.colAnimal.Caption = "Bull"
        Me.colAnimal.ColumnEdit = Me.xrluAnimal
        Me.colAnimal.FieldName = "Animal"
        Me.colAnimal.Name = "colAnimal"
        Me.colAnimal.Visible = True
        Me.colMaxMatings.Caption = "Max. cows"
        Me.colMaxMatings.FieldName = "MaxMatings"
        Me.colMaxMatings.Name = "colMaxMatings"
        Me.colMaxMatings.Visible = True
        Me.colMaxFemaleAge.Caption = "Max. cow age"
        Me.colMaxFemaleAge.FieldName = "MaxFemaleAge"
        Me.colMaxFemaleAge.Name = "colMaxFemaleAge"
        Me.colMaxFemaleAge.Visible = True
        Me.colUseOnCow.Caption = "On cows"
        Me.colUseOnCow.ColumnEdit = Me.xrchkBullUse
        Me.colUseOnCow.FieldName = "UseOnCow"
        Me.colUseOnCow.Name = "colUseOnCow"
        Me.colUseOnCow.Visible = True
        Me.colUseOnHeifer.Caption = "On heifers"
        Me.colUseOnHeifer.ColumnEdit = Me.xrchkBullUse
        Me.colUseOnHeifer.FieldName = "UseOnHeifer"
        Me.colUseOnHeifer.Name = "colUseOnHeifer"
        Me.colUseOnHeifer.Visible = True
        Me.colInsemCost.Caption = "Cost"
        Me.colInsemCost.FieldName = "InsemCost"
        Me.colInsemCost.Name = "colInsemCost"
        Me.colInsemCost.Visible = True
        Me.colError.Caption = "Error"
        Me.colError.ColumnEdit = Me.xrchkError
        Me.colError.FieldName = "Error"
        Me.colError.Name = "colError"
        Me.colError.Visible = True
        Me.colErrorStr.Caption = "Error description"
        Me.colErrorStr.FieldName = "ErrorStr"
        Me.colErrorStr.Name = "colErrorStr"
        Me.colErrorStr.Visible = True
        Me.colAnimal.VisibleIndex = 0
        Me.colMaxMatings.VisibleIndex = 1
        Me.colMaxFemaleAge.VisibleIndex = 2
        Me.colUseOnCow.VisibleIndex = 3
        Me.colUseOnHeifer.VisibleIndex = 4
        Me.colInsemCost.VisibleIndex = 5
        Me.colError.VisibleIndex = 6
        Me.colErrorStr.VisibleIndex = 7
        Me.colAnimal.OptionsColumn.AllowEdit = False
        Me.colErrorStr.OptionsColumn.AllowEdit = False
        Me.xGVBulls.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colPolicyRunID, Me.colAnimal, Me.colMaxMatings, Me.colMaxFemaleAge, Me.colUseOnCow, Me.colUseOnHeifer, Me.colInsemCost, Me.colError, Me.colErrorStr})
        Me.xGVBulls.GridControl = Me.xGCBulls
        Me.xGVBulls.Name = "xGVBulls"
        Me.xGVBulls.OptionsView.ShowGroupPanel = False
        Me.panMaleControls.Dock = System.Windows.Forms.DockStyle.Top
        Me.panMaleControls.Name = "panMaleControls"
        Me.panMaleControls.Size = New System.Drawing.Size(480, 150)
        Me.Label13.Location = New System.Drawing.Point(8, 10)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(90, 16)
        Me.Label13.Text = "Bull:"
        Me.Label13.Tag = "skip"
        Me.xluAvailBull.Location = New System.Drawing.Point(100, 7)
        Me.xluAvailBull.Name = "xluAvailBull"
        Me.xluAvailBull.Size = New System.Drawing.Size(180, 20)
        Me.xluAvailBull.TabIndex = 0
        Me.xluAvailBull.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.xluAvailBull.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDnr", "IDnr")})
        Me.xluAvailBull.Properties.DataSource = Me.dsBullList.QuickAnimals
        Me.xluAvailBull.Properties.DisplayMember = "IDnr"
        Me.xluAvailBull.Properties.NullText = ""
        Me.xluAvailBull.Properties.ValueMember = "ID"
        Me.xbtnAddBulls.Location = New System.Drawing.Point(286, 5)
        Me.xbtnAddBulls.Name = "xbtnAddBulls"
        Me.xbtnAddBulls.Size = New System.Drawing.Size(80, 24)
        Me.xbtnAddBulls.TabIndex = 1
        Me.xbtnAddBulls.Text = "Add"
        Me.xbtnAddBulls.Tag = "skip"
        Me.xbtnAddBulls.Enabled = False
        Me.xbtnRemoveBulls.Location = New System.Drawing.Point(370, 5)
        Me.xbtnRemoveBulls.Name = "xbtnRemoveBulls"
        Me.xbtnRemoveBulls.Size = New System.Drawing.Size(80, 24)
        Me.xbtnRemoveBulls.TabIndex = 2
        Me.xbtnRemoveBulls.Text = "Remove"
        Me.xbtnRemoveBulls.Tag = "skip"
        Me.xbtnAddGroupMales.Location = New System.Drawing.Point(100, 35)
        Me.xbtnAddGroupMales.Name = "xbtnAddGroupMales"
        Me.xbtnAddGroupMales.Size = New System.Drawing.Size(180, 24)
        Me.xbtnAddGroupMales.TabIndex = 3
        Me.xbtnAddGroupMales.Text = "Add a Group of Bulls..."
        Me.xbtnAddGroupMales.Tag = "skip"
        Me.Label21.Location = New System.Drawing.Point(8, 70)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(90, 16)
        Me.Label21.Text = "Max. cows:"
        Me.Label21.Tag = "skip"
        Me.xnumMaxAll.Location = New System.Drawing.Point(100, 67)
        Me.xnumMaxAll.Name = "xnumMaxAll"
        Me.xnumMaxAll.Size = New System.Drawing.Size(80, 20)
        Me.xnumMaxAll.TabIndex = 4
        Me.xnumMaxAll.Properties.Mask.EditMask = "n0"
        Me.xnumMaxAll.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.xnumMaxAll.Properties.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.xbtnSetMaxAll.Location = New System.Drawing.Point(186, 65)
        Me.xbtnSetMaxAll.Name = "xbtnSetMaxAll"
        Me.xbtnSetMaxAll.Size = New System.Drawing.Size(94, 24)
        Me.xbtnSetMaxAll.TabIndex = 5
        Me.xbtnSetMaxAll.Text = "Set for All"
        Me.xbtnSetMaxAll.Tag = "skip"
        Me.xbtnSelAllMale.Location = New System.Drawing.Point(8, 100)
        Me.xbtnSelAllMale.Name = "xbtnSelAllMale"
        Me.xbtnSelAllMale.Size = New System.Drawing.Size(130, 22)
        Me.xbtnSelAllMale.TabIndex = 6
        Me.xbtnSelAllMale.Text = "All on cows"
        Me.xbtnSelAllMale.Tag = "skip"
        Me.xbtnSelNoMale.Location = New System.Drawing.Point(142, 100)
        Me.xbtnSelNoMale.Name = "xbtnSelNoMale"
        Me.xbtnSelNoMale.Size = New System.Drawing.Size(130, 22)
        Me.xbtnSelNoMale.TabIndex = 7
        Me.xbtnSelNoMale.Text = "None on cows"
        Me.xbtnSelNoMale.Tag = "skip"
        Me.xbtnSelAllMales2.Location = New System.Drawing.Point(8, 124)
        Me.xbtnSelAllMales2.Name = "xbtnSelAllMales2"
        Me.xbtnSelAllMales2.Size = New System.Drawing.Size(130, 22)
        Me.xbtnSelAllMales2.TabIndex = 8
        Me.xbtnSelAllMales2.Text = "All on heifers"
        Me.xbtnSelAllMales2.Tag = "skip"
        Me.xbtnSelNoMales2.Location = New System.Drawing.Point(142, 124)
        Me.xbtnSelNoMales2.Name = "xbtnSelNoMales2"
        Me.xbtnSelNoMales2.Size = New System.Drawing.Size(130, 22)
        Me.xbtnSelNoMales2.TabIndex = 9
        Me.xbtnSelNoMales2.Text = "None on heifers"
        Me.xbtnSelNoMales2.Tag = "skip"
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(480, 26)
        Me.Label14.Location = New System.Drawing.Point(6, 5)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(200, 16)
        Me.Label14.Text = "Bulls of the herd:"
        Me.Label14.Tag = "skip"
        Me.xlstBulls.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xlstBulls.Name = "xlstBulls"
        Me.xlstBulls.Size = New System.Drawing.Size(492, 390)
        Me.xlstBulls.DataSource = Me.dsBullList.QuickAnimals
        Me.xlstBulls.DisplayMember = "IDnr"
        Me.xlstBulls.ValueMember = "ID"
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(480, 4)
        Me.panFemalesLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.panFemalesLeft.Name = "panFemalesLeft"
        Me.panFemalesLeft.Size = New System.Drawing.Size(500, 574)
        Me.panFemalesRight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panFemalesRight.Name = "panFemalesRight"
        Me.panFemalesRight.Size = New System.Drawing.Size(494, 574)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(500, 26)
        Me.Label11.Location = New System.Drawing.Point(6, 5)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(180, 16)
        Me.Label11.Text = "Cows in the calculation:"
        Me.Label11.Tag = "skip"
        Me.lblFemales.Location = New System.Drawing.Point(190, 5)
        Me.lblFemales.Name = "lblFemales"
        Me.lblFemales.Size = New System.Drawing.Size(60, 16)
        Me.lblFemales.Text = ""
        Me.lblFemales.Tag = "skip"
        Me.xGCCows.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xGCCows.Name = "xGCCows"
        Me.xGCCows.TabIndex = 0
        Me.xGCCows.DataSource = Me.dsCows.PolicyRunCows
        Me.xGCCows.MainView = Me.xGVCows
        Me.xGCCows.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.xrluCow, Me.xrchkError})
        Me.xGCCows.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.xGVCows})
        Me.colID5.Caption = "Cow"
        Me.colID5.ColumnEdit = Me.xrluCow
        Me.colID5.FieldName = "Animal"
        Me.colID5.Name = "colID5"
        Me.colID5.Visible = True
        Me.colCow1.Caption = "Has calved"
        Me.colCow1.ColumnEdit = Me.xrchkError
        Me.colCow1.FieldName = "Cow"
        Me.colCow1.Name = "colCow1"
        Me.colCow1.Visible = True
        Me.colPregnant.Caption = "Pregnant"
        Me.colPregnant.ColumnEdit = Me.xrchkError
        Me.colPregnant.FieldName = "Pregnant"
        Me.colPregnant.Name = "colPregnant"
        Me.colPregnant.Visible = True
        Me.colError1.Caption = "Error"
        Me.colError1.ColumnEdit = Me.xrchkError
        Me.colError1.FieldName = "Error"
        Me.colError1.Name = "colError1"
        Me.colError1.Visible = True
        Me.colErrorStr1.Caption = "Error description"
        Me.colErrorStr1.FieldName = "ErrorStr"
        Me.colErrorStr1.Name = "colErrorStr1"
        Me.colErrorStr1.Visible = True
        Me.colID5.OptionsColumn.AllowEdit = False
        Me.colID5.VisibleIndex = 0
        Me.colCow1.OptionsColumn.AllowEdit = False
        Me.colCow1.VisibleIndex = 1
        Me.colPregnant.OptionsColumn.AllowEdit = False
        Me.colPregnant.VisibleIndex = 2
        Me.colError1.OptionsColumn.AllowEdit = False
        Me.colError1.VisibleIndex = 3
        Me.colErrorStr1.OptionsColumn.AllowEdit = False
        Me.colErrorStr1.VisibleIndex = 4
        Me.xGVCows.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID5, Me.colCow1, Me.colPregnant, Me.colError1, Me.colErrorStr1})
        Me.xGVCows.GridControl = Me.xGCCows
        Me.xGVCows.Name = "xGVCows"
        Me.xGVCows.OptionsView.ShowGroupPanel = False
        Me.panFemaleControls.Dock = System.Windows.Forms.DockStyle.Top
        Me.panFemaleControls.Name = "panFemaleControls"
        Me.panFemaleControls.Size = New System.Drawing.Size(480, 130)
        Me.Label12.Location = New System.Drawing.Point(8, 10)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(90, 16)
        Me.Label12.Text = "Cow:"
        Me.Label12.Tag = "skip"
        Me.xluAvailCow.Location = New System.Drawing.Point(100, 7)
        Me.xluAvailCow.Name = "xluAvailCow"
        Me.xluAvailCow.Size = New System.Drawing.Size(180, 20)
        Me.xluAvailCow.TabIndex = 0
        Me.xluAvailCow.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.xluAvailCow.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDnr", "IDnr")})
        Me.xluAvailCow.Properties.DataSource = Me.dsCowList.QuickAnimals
        Me.xluAvailCow.Properties.DisplayMember = "IDnr"
        Me.xluAvailCow.Properties.NullText = ""
        Me.xluAvailCow.Properties.ValueMember = "ID"
        Me.xbtnAddCows.Location = New System.Drawing.Point(286, 5)
        Me.xbtnAddCows.Name = "xbtnAddCows"
        Me.xbtnAddCows.Size = New System.Drawing.Size(80, 24)
        Me.xbtnAddCows.TabIndex = 1
        Me.xbtnAddCows.Text = "Add"
        Me.xbtnAddCows.Tag = "skip"
        Me.xbtnAddCows.Enabled = False
        Me.xbtnRemoveCows.Location = New System.Drawing.Point(370, 5)
        Me.xbtnRemoveCows.Name = "xbtnRemoveCows"
        Me.xbtnRemoveCows.Size = New System.Drawing.Size(80, 24)
        Me.xbtnRemoveCows.TabIndex = 2
        Me.xbtnRemoveCows.Text = "Remove"
        Me.xbtnRemoveCows.Tag = "skip"
        Me.xbtnAddGroupCows.Location = New System.Drawing.Point(100, 35)
        Me.xbtnAddGroupCows.Name = "xbtnAddGroupCows"
        Me.xbtnAddGroupCows.Size = New System.Drawing.Size(180, 24)
        Me.xbtnAddGroupCows.TabIndex = 3
        Me.xbtnAddGroupCows.Text = "Add a Group of Cows..."
        Me.xbtnAddGroupCows.Tag = "skip"
        Me.xbtnRemoveGroupCow.Location = New System.Drawing.Point(286, 35)
        Me.xbtnRemoveGroupCow.Name = "xbtnRemoveGroupCow"
        Me.xbtnRemoveGroupCow.Size = New System.Drawing.Size(164, 24)
        Me.xbtnRemoveGroupCow.TabIndex = 4
        Me.xbtnRemoveGroupCow.Text = "Remove a Group..."
        Me.xbtnRemoveGroupCow.Tag = "skip"
        Me.Panel4.Location = New System.Drawing.Point(8, 70)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(270, 52)
        Me.xbtnSelAllFemale.Location = New System.Drawing.Point(0, 2)
        Me.xbtnSelAllFemale.Name = "xbtnSelAllFemale"
        Me.xbtnSelAllFemale.Size = New System.Drawing.Size(130, 22)
        Me.xbtnSelAllFemale.TabIndex = 0
        Me.xbtnSelAllFemale.Text = "All cows"
        Me.xbtnSelAllFemale.Tag = "skip"
        Me.xbtnSelNoFemale.Location = New System.Drawing.Point(134, 2)
        Me.xbtnSelNoFemale.Name = "xbtnSelNoFemale"
        Me.xbtnSelNoFemale.Size = New System.Drawing.Size(130, 22)
        Me.xbtnSelNoFemale.TabIndex = 1
        Me.xbtnSelNoFemale.Text = "No cows"
        Me.xbtnSelNoFemale.Tag = "skip"
        Me.xbtnSelAllFemale2.Location = New System.Drawing.Point(0, 26)
        Me.xbtnSelAllFemale2.Name = "xbtnSelAllFemale2"
        Me.xbtnSelAllFemale2.Size = New System.Drawing.Size(130, 22)
        Me.xbtnSelAllFemale2.TabIndex = 2
        Me.xbtnSelAllFemale2.Text = "All pregnant"
        Me.xbtnSelAllFemale2.Tag = "skip"
        Me.xbtnSelNoFemale2.Location = New System.Drawing.Point(134, 26)
        Me.xbtnSelNoFemale2.Name = "xbtnSelNoFemale2"
        Me.xbtnSelNoFemale2.Size = New System.Drawing.Size(130, 22)
        Me.xbtnSelNoFemale2.TabIndex = 3
        Me.xbtnSelNoFemale2.Text = "None pregnant"
        Me.xbtnSelNoFemale2.Tag = "skip"
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(480, 26)
        Me.Label10.Location = New System.Drawing.Point(6, 5)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(200, 16)
        Me.Label10.Text = "Cows of the herd:"
        Me.Label10.Tag = "skip"
        Me.xlstCows.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xlstCows.Name = "xlstCows"
        Me.xlstCows.Size = New System.Drawing.Size(492, 410)
        Me.xlstCows.DataSource = Me.dsCowList.QuickAnimals
        Me.xlstCows.DisplayMember = "IDnr"
        Me.xlstCows.ValueMember = "ID"
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(480, 4)
        Me.Label7.Location = New System.Drawing.Point(8, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(200, 16)
        Me.Label7.Text = "Bulls:"
        Me.Label7.Tag = "skip"
        Me.xlstBlockBulls.Location = New System.Drawing.Point(8, 28)
        Me.xlstBlockBulls.Name = "xlstBlockBulls"
        Me.xlstBlockBulls.Size = New System.Drawing.Size(200, 300)
        Me.xlstBlockBulls.DataSource = Me.dsBulls.PolicyRunBulls
        Me.xlstBlockBulls.DisplayMember = "IDnr"
        Me.xlstBlockBulls.ValueMember = "Animal"
        Me.Label8.Location = New System.Drawing.Point(216, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(200, 16)
        Me.Label8.Text = "Cows:"
        Me.Label8.Tag = "skip"
        Me.xlstBlockCows.Location = New System.Drawing.Point(216, 28)
        Me.xlstBlockCows.Name = "xlstBlockCows"
        Me.xlstBlockCows.Size = New System.Drawing.Size(200, 300)
        Me.xlstBlockCows.DataSource = Me.dsCows.PolicyRunCows
        Me.xlstBlockCows.DisplayMember = "IDnr"
        Me.xlstBlockCows.ValueMember = "Animal"
        Me.Label9.Location = New System.Drawing.Point(424, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(260, 16)
        Me.Label9.Text = "Blocked pairs (bull x cow):"
        Me.Label9.Tag = "skip"
        Me.xlstBlock.Location = New System.Drawing.Point(424, 28)
        Me.xlstBlock.Name = "xlstBlock"
        Me.xlstBlock.Size = New System.Drawing.Size(260, 300)
        Me.xlstBlock.DataSource = Me.dsBlocks.PolicyRunBlocks
        Me.xlstBlock.DisplayMember = "Description"
        Me.xlstBlock.ValueMember = "ID"
        Me.xluBlockBull.Location = New System.Drawing.Point(8, 338)
        Me.xluBlockBull.Name = "xluBlockBull"
        Me.xluBlockBull.Size = New System.Drawing.Size(200, 20)
        Me.xluBlockBull.TabIndex = 0
        Me.xluBlockBull.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.xluBlockBull.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDnr", "IDnr")})
        Me.xluBlockBull.Properties.DataSource = Me.dsBulls.PolicyRunBulls
        Me.xluBlockBull.Properties.DisplayMember = "IDnr"
        Me.xluBlockBull.Properties.NullText = ""
        Me.xluBlockBull.Properties.ValueMember = "Animal"
        Me.xluBlockCow.Location = New System.Drawing.Point(216, 338)
        Me.xluBlockCow.Name = "xluBlockCow"
        Me.xluBlockCow.Size = New System.Drawing.Size(200, 20)
        Me.xluBlockCow.TabIndex = 1
        Me.xluBlockCow.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.xluBlockCow.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDnr", "IDnr")})
        Me.xluBlockCow.Properties.DataSource = Me.dsCows.PolicyRunCows
        Me.xluBlockCow.Properties.DisplayMember = "IDnr"
        Me.xluBlockCow.Properties.NullText = ""
        Me.xluBlockCow.Properties.ValueMember = "Animal"
        Me.xbtnAddBlocks.Location = New System.Drawing.Point(424, 336)
        Me.xbtnAddBlocks.Name = "xbtnAddBlocks"
        Me.xbtnAddBlocks.Size = New System.Drawing.Size(126, 24)
        Me.xbtnAddBlocks.TabIndex = 2
        Me.xbtnAddBlocks.Text = "Block Pair"
        Me.xbtnAddBlocks.Tag = "skip"
        Me.xbtnAddBlocks.Enabled = False
        Me.xbtnRemoveBlocks.Location = New System.Drawing.Point(558, 336)
        Me.xbtnRemoveBlocks.Name = "xbtnRemoveBlocks"
        Me.xbtnRemoveBlocks.Size = New System.Drawing.Size(126, 24)
        Me.xbtnRemoveBlocks.TabIndex = 3
        Me.xbtnRemoveBlocks.Text = "Remove Block"
        Me.xbtnRemoveBlocks.Tag = "skip"
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(990, 290)
        Me.GroupControl3.Location = New System.Drawing.Point(4, 4)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(200, 170)
        Me.GroupControl3.Text = "Priority weights"
        Me.GroupControl3.Tag = "skip"
        Me.Label16.Location = New System.Drawing.Point(8, 30)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(80, 16)
        Me.Label16.Text = "Very high:"
        Me.Label16.Tag = "skip"
        Me.xnumP1.Location = New System.Drawing.Point(96, 27)
        Me.xnumP1.Name = "xnumP1"
        Me.xnumP1.Size = New System.Drawing.Size(90, 20)
        Me.xnumP1.TabIndex = 0
        Me.xnumP1.Properties.IsFloatValue = True
        Me.xnumP1.Properties.Mask.EditMask = "n1"
        Me.xnumP1.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.xnumP1.Properties.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Label17.Location = New System.Drawing.Point(8, 56)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(80, 16)
        Me.Label17.Text = "High:"
        Me.Label17.Tag = "skip"
        Me.xnumP2.Location = New System.Drawing.Point(96, 53)
        Me.xnumP2.Name = "xnumP2"
        Me.xnumP2.Size = New System.Drawing.Size(90, 20)
        Me.xnumP2.TabIndex = 1
        Me.xnumP2.Properties.IsFloatValue = True
        Me.xnumP2.Properties.Mask.EditMask = "n1"
        Me.xnumP2.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.xnumP2.Properties.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Label18.Location = New System.Drawing.Point(8, 82)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(80, 16)
        Me.Label18.Text = "Medium:"
        Me.Label18.Tag = "skip"
        Me.xnumP3.Location = New System.Drawing.Point(96, 79)
        Me.xnumP3.Name = "xnumP3"
        Me.xnumP3.Size = New System.Drawing.Size(90, 20)
        Me.xnumP3.TabIndex = 2
        Me.xnumP3.Properties.IsFloatValue = True
        Me.xnumP3.Properties.Mask.EditMask = "n1"
        Me.xnumP3.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.xnumP3.Properties.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Label19.Location = New System.Drawing.Point(8, 108)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(80, 16)
        Me.Label19.Text = "Low:"
        Me.Label19.Tag = "skip"
        Me.xnumP4.Location = New System.Drawing.Point(96, 105)
        Me.xnumP4.Name = "xnumP4"
        Me.xnumP4.Size = New System.Drawing.Size(90, 20)
        Me.xnumP4.TabIndex = 3
        Me.xnumP4.Properties.IsFloatValue = True
        Me.xnumP4.Properties.Mask.EditMask = "n1"
        Me.xnumP4.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.xnumP4.Properties.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Label20.Location = New System.Drawing.Point(8, 134)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(80, 16)
        Me.Label20.Text = "Very low:"
        Me.Label20.Tag = "skip"
        Me.xnumP5.Location = New System.Drawing.Point(96, 131)
        Me.xnumP5.Name = "xnumP5"
        Me.xnumP5.Size = New System.Drawing.Size(90, 20)
        Me.xnumP5.TabIndex = 4
        Me.xnumP5.Properties.IsFloatValue = True
        Me.xnumP5.Properties.Mask.EditMask = "n1"
        Me.xnumP5.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.xnumP5.Properties.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.xgrGenBlocks.Location = New System.Drawing.Point(210, 4)
        Me.xgrGenBlocks.Name = "xgrGenBlocks"
        Me.xgrGenBlocks.Size = New System.Drawing.Size(470, 280)
        Me.xgrGenBlocks.Text = "Blocks"
        Me.xgrGenBlocks.Tag = "skip"
        Me.xchkInbreed.Location = New System.Drawing.Point(8, 26)
        Me.xchkInbreed.Name = "xchkInbreed"
        Me.xchkInbreed.Size = New System.Drawing.Size(230, 19)
        Me.xchkInbreed.TabIndex = 0
        Me.xchkInbreed.Properties.Caption = "Relation above (%):"
        Me.xchkInbreed.Tag = "skip"
        Me.xnumInbreeding.Location = New System.Drawing.Point(242, 26)
        Me.xnumInbreeding.Name = "xnumInbreeding"
        Me.xnumInbreeding.Size = New System.Drawing.Size(80, 20)
        Me.xnumInbreeding.TabIndex = 1
        Me.xnumInbreeding.Properties.IsFloatValue = True
        Me.xnumInbreeding.Properties.Mask.EditMask = "n1"
        Me.xnumInbreeding.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.xnumInbreeding.Properties.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.xchkMinTraitProp.Location = New System.Drawing.Point(8, 50)
        Me.xchkMinTraitProp.Name = "xchkMinTraitProp"
        Me.xchkMinTraitProp.Size = New System.Drawing.Size(230, 19)
        Me.xchkMinTraitProp.TabIndex = 2
        Me.xchkMinTraitProp.Properties.Caption = "Trait probability below (%):"
        Me.xchkMinTraitProp.Tag = "skip"
        Me.xnumMinTraitProp.Location = New System.Drawing.Point(242, 50)
        Me.xnumMinTraitProp.Name = "xnumMinTraitProp"
        Me.xnumMinTraitProp.Size = New System.Drawing.Size(80, 20)
        Me.xnumMinTraitProp.TabIndex = 3
        Me.xnumMinTraitProp.Properties.IsFloatValue = True
        Me.xnumMinTraitProp.Properties.Mask.EditMask = "n1"
        Me.xnumMinTraitProp.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.xnumMinTraitProp.Properties.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.xchkMinTotalPropability.Location = New System.Drawing.Point(8, 74)
        Me.xchkMinTotalPropability.Name = "xchkMinTotalPropability"
        Me.xchkMinTotalPropability.Size = New System.Drawing.Size(230, 19)
        Me.xchkMinTotalPropability.TabIndex = 4
        Me.xchkMinTotalPropability.Properties.Caption = "Total probability below (%):"
        Me.xchkMinTotalPropability.Tag = "skip"
        Me.xnumMinTotalPropability.Location = New System.Drawing.Point(242, 74)
        Me.xnumMinTotalPropability.Name = "xnumMinTotalPropability"
        Me.xnumMinTotalPropability.Size = New System.Drawing.Size(80, 20)
        Me.xnumMinTotalPropability.TabIndex = 5
        Me.xnumMinTotalPropability.Properties.IsFloatValue = True
        Me.xnumMinTotalPropability.Properties.Mask.EditMask = "n1"
        Me.xnumMinTotalPropability.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.xnumMinTotalPropability.Properties.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.xchkBlockMaxChoice.Location = New System.Drawing.Point(8, 98)
        Me.xchkBlockMaxChoice.Name = "xchkBlockMaxChoice"
        Me.xchkBlockMaxChoice.Size = New System.Drawing.Size(230, 19)
        Me.xchkBlockMaxChoice.TabIndex = 6
        Me.xchkBlockMaxChoice.Properties.Caption = "Bull not among the first choices:"
        Me.xchkBlockMaxChoice.Tag = "skip"
        Me.xnumMaxChoice.Location = New System.Drawing.Point(242, 98)
        Me.xnumMaxChoice.Name = "xnumMaxChoice"
        Me.xnumMaxChoice.Size = New System.Drawing.Size(80, 20)
        Me.xnumMaxChoice.TabIndex = 7
        Me.xnumMaxChoice.Properties.Mask.EditMask = "n0"
        Me.xnumMaxChoice.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.xnumMaxChoice.Properties.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.xchkMaxBulls.Location = New System.Drawing.Point(8, 122)
        Me.xchkMaxBulls.Name = "xchkMaxBulls"
        Me.xchkMaxBulls.Size = New System.Drawing.Size(230, 19)
        Me.xchkMaxBulls.TabIndex = 8
        Me.xchkMaxBulls.Properties.Caption = "Use at most this many bulls:"
        Me.xchkMaxBulls.Tag = "skip"
        Me.xnumMaxBulls.Location = New System.Drawing.Point(242, 122)
        Me.xnumMaxBulls.Name = "xnumMaxBulls"
        Me.xnumMaxBulls.Size = New System.Drawing.Size(80, 20)
        Me.xnumMaxBulls.TabIndex = 9
        Me.xnumMaxBulls.Properties.Mask.EditMask = "n0"
        Me.xnumMaxBulls.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.xnumMaxBulls.Properties.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.xchkMaxCost.Location = New System.Drawing.Point(8, 146)
        Me.xchkMaxCost.Name = "xchkMaxCost"
        Me.xchkMaxCost.Size = New System.Drawing.Size(230, 19)
        Me.xchkMaxCost.TabIndex = 10
        Me.xchkMaxCost.Properties.Caption = "Total cost above:"
        Me.xchkMaxCost.Tag = "skip"
        Me.xnumMaxCost.Location = New System.Drawing.Point(242, 146)
        Me.xnumMaxCost.Name = "xnumMaxCost"
        Me.xnumMaxCost.Size = New System.Drawing.Size(80, 20)
        Me.xnumMaxCost.TabIndex = 11
        Me.xnumMaxCost.Properties.Mask.EditMask = "n0"
        Me.xnumMaxCost.Properties.MaxValue = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.xnumMaxCost.Properties.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.xchkMinBreedValue.Location = New System.Drawing.Point(8, 170)
        Me.xchkMinBreedValue.Name = "xchkMinBreedValue"
        Me.xchkMinBreedValue.Size = New System.Drawing.Size(225, 19)
        Me.xchkMinBreedValue.TabIndex = 20
        Me.xchkMinBreedValue.Properties.Caption = "Progeny below the policy minimum"
        Me.xchkMinBreedValue.Tag = "skip"
        Me.xchkMaxBreedValue.Location = New System.Drawing.Point(8, 170)
        Me.xchkMaxBreedValue.Name = "xchkMaxBreedValue"
        Me.xchkMaxBreedValue.Size = New System.Drawing.Size(225, 19)
        Me.xchkMaxBreedValue.TabIndex = 21
        Me.xchkMaxBreedValue.Properties.Caption = "Progeny above the policy maximum"
        Me.xchkMaxBreedValue.Tag = "skip"
        Me.xchkBlockPregnant.Location = New System.Drawing.Point(8, 194)
        Me.xchkBlockPregnant.Name = "xchkBlockPregnant"
        Me.xchkBlockPregnant.Size = New System.Drawing.Size(225, 19)
        Me.xchkBlockPregnant.TabIndex = 22
        Me.xchkBlockPregnant.Properties.Caption = "Pregnant cows"
        Me.xchkBlockPregnant.Tag = "skip"
        Me.xchkBlockSection.Location = New System.Drawing.Point(8, 194)
        Me.xchkBlockSection.Name = "xchkBlockSection"
        Me.xchkBlockSection.Size = New System.Drawing.Size(225, 19)
        Me.xchkBlockSection.TabIndex = 23
        Me.xchkBlockSection.Properties.Caption = "Bull section below the cow section"
        Me.xchkBlockSection.Tag = "skip"
        Me.xchkMateAll.Location = New System.Drawing.Point(8, 218)
        Me.xchkMateAll.Name = "xchkMateAll"
        Me.xchkMateAll.Size = New System.Drawing.Size(225, 19)
        Me.xchkMateAll.TabIndex = 24
        Me.xchkMateAll.Properties.Caption = "Mate every cow"
        Me.xchkMateAll.Tag = "skip"
        Me.xchkMaxBreedValue.Location = New System.Drawing.Point(240, 170)
        Me.xchkBlockSection.Location = New System.Drawing.Point(240, 194)
        Me.xchkMyostatinPerc.Location = New System.Drawing.Point(8, 242)
        Me.xchkMyostatinPerc.Name = "xchkMyostatinPerc"
        Me.xchkMyostatinPerc.Size = New System.Drawing.Size(150, 19)
        Me.xchkMyostatinPerc.TabIndex = 30
        Me.xchkMyostatinPerc.Properties.Caption = "Myostatin carriers:"
        Me.xchkMyostatinPerc.Tag = "skip"
        Me.xluMyostatinPerc.Location = New System.Drawing.Point(160, 242)
        Me.xluMyostatinPerc.Name = "xluMyostatinPerc"
        Me.xluMyostatinPerc.Size = New System.Drawing.Size(70, 20)
        Me.xluMyostatinPerc.TabIndex = 31
        Me.xluMyostatinPerc.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.xluMyostatinPerc.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name", "Name")})
        Me.xluMyostatinPerc.Properties.DataSource = Me.bsGenomPerc
        Me.xluMyostatinPerc.Properties.DisplayMember = "Name"
        Me.xluMyostatinPerc.Properties.NullText = ""
        Me.xluMyostatinPerc.Properties.ValueMember = "ID"
        Me.Label27.Location = New System.Drawing.Point(234, 245)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(20, 16)
        Me.Label27.Text = "%"
        Me.Label27.Tag = "skip"
        Me.xchkMyostatinHeifer.Location = New System.Drawing.Point(256, 242)
        Me.xchkMyostatinHeifer.Name = "xchkMyostatinHeifer"
        Me.xchkMyostatinHeifer.Size = New System.Drawing.Size(150, 19)
        Me.xchkMyostatinHeifer.TabIndex = 32
        Me.xchkMyostatinHeifer.Properties.Caption = "Carrier bulls on heifers"
        Me.xchkMyostatinHeifer.Tag = "skip"
        Me.xbtnMyostatinHelp.Location = New System.Drawing.Point(410, 240)
        Me.xbtnMyostatinHelp.Name = "xbtnMyostatinHelp"
        Me.xbtnMyostatinHelp.Size = New System.Drawing.Size(24, 22)
        Me.xbtnMyostatinHelp.TabIndex = 33
        Me.xbtnMyostatinHelp.Text = "?"
        Me.xbtnMyostatinHelp.Tag = "skip"
        Me.Label15.Location = New System.Drawing.Point(330, 29)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(130, 16)
        Me.Label15.Text = "(max. relation)"
        Me.Label15.Tag = "skip"
        Me.Label26.Location = New System.Drawing.Point(330, 149)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(130, 16)
        Me.Label26.Text = "(insemination cost)"
        Me.Label26.Tag = "skip"
        Me.GroupControl4.Location = New System.Drawing.Point(686, 4)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(300, 170)
        Me.GroupControl4.Text = "Approach"
        Me.GroupControl4.Tag = "skip"
        Me.xchkApproach1.Location = New System.Drawing.Point(8, 26)
        Me.xchkApproach1.Name = "xchkApproach1"
        Me.xchkApproach1.Size = New System.Drawing.Size(280, 19)
        Me.xchkApproach1.TabIndex = 0
        Me.xchkApproach1.Properties.Caption = "Closest to the policy optimum"
        Me.xchkApproach1.Tag = "skip"
        Me.xchkApproach2.Location = New System.Drawing.Point(8, 50)
        Me.xchkApproach2.Name = "xchkApproach2"
        Me.xchkApproach2.Size = New System.Drawing.Size(280, 19)
        Me.xchkApproach2.TabIndex = 1
        Me.xchkApproach2.Properties.Caption = "Highest probability within the policy"
        Me.xchkApproach2.Tag = "skip"
        Me.xchkVAR.Location = New System.Drawing.Point(8, 74)
        Me.xchkVAR.Name = "xchkVAR"
        Me.xchkVAR.Size = New System.Drawing.Size(280, 19)
        Me.xchkVAR.TabIndex = 2
        Me.xchkVAR.Properties.Caption = "Use the variance of the breeding values"
        Me.xchkVAR.Tag = "skip"
        Me.xchkGenetic.Location = New System.Drawing.Point(8, 98)
        Me.xchkGenetic.Name = "xchkGenetic"
        Me.xchkGenetic.Size = New System.Drawing.Size(180, 19)
        Me.xchkGenetic.TabIndex = 3
        Me.xchkGenetic.Properties.Caption = "Genetic traits"
        Me.xchkGenetic.Tag = "skip"
        Me.SimpleButton1.Location = New System.Drawing.Point(8, 130)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(86, 24)
        Me.SimpleButton1.TabIndex = 4
        Me.SimpleButton1.Text = "SimpleButton1"
        Me.SimpleButton1.Tag = "skip"
        Me.SimpleButton1.Visible = False
        Me.SimpleButton2.Location = New System.Drawing.Point(98, 130)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(86, 24)
        Me.SimpleButton2.TabIndex = 5
        Me.SimpleButton2.Text = "SimpleButton2"
        Me.SimpleButton2.Tag = "skip"
        Me.SimpleButton2.Visible = False
        Me.SimpleButton3.Location = New System.Drawing.Point(188, 130)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(86, 24)
        Me.SimpleButton3.TabIndex = 6
        Me.SimpleButton3.Text = "SimpleButton3"
        Me.SimpleButton3.Tag = "skip"
        Me.SimpleButton3.Visible = False
        Me.xbtnCalc.Location = New System.Drawing.Point(686, 190)
        Me.xbtnCalc.Name = "xbtnCalc"
        Me.xbtnCalc.Size = New System.Drawing.Size(300, 40)
        Me.xbtnCalc.TabIndex = 9
        Me.xbtnCalc.Text = "Calculate Matings"
        Me.xbtnCalc.Tag = "skip"
        Me.panStep3Bottom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panStep3Bottom.Name = "panStep3Bottom"
        Me.panStep3Bottom.Size = New System.Drawing.Size(994, 284)
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(990, 20)
        Me.Label23.Text = "Block progeny of a trait below its minimum (low) or above its maximum (high):"
        Me.Label23.Tag = "skip"
        Me.xchkShowAll.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.xchkShowAll.Name = "xchkShowAll"
        Me.xchkShowAll.Size = New System.Drawing.Size(990, 19)
        Me.xchkShowAll.TabIndex = 1
        Me.xchkShowAll.Properties.Caption = "Show all traits"
        Me.xchkShowAll.Tag = "skip"
        Me.Label24.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(990, 18)
        Me.Label24.Text = ""
        Me.Label24.Tag = "skip"
        Me.xGCBlockHighLow.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xGCBlockHighLow.Name = "xGCBlockHighLow"
        Me.xGCBlockHighLow.TabIndex = 0
        Me.xGCBlockHighLow.DataSource = Me.bsTraitBlocks
        Me.xGCBlockHighLow.MainView = Me.xabgvBlockHighLow
        Me.xGCBlockHighLow.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.xrluTrait2, Me.xrchk2, Me.xrluWeight2, Me.RepositoryItemTextEdit1, Me.RepositoryItemTextEdit2, Me.RepositoryItemSpinEdit1})
        Me.xGCBlockHighLow.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.xabgvBlockHighLow})
        Me.colTraitNum2.Caption = "Trait"
        Me.colTraitNum2.ColumnEdit = Me.xrluTrait2
        Me.colTraitNum2.FieldName = "TraitNum"
        Me.colTraitNum2.Name = "colTraitNum2"
        Me.colTraitNum2.Visible = True
        Me.colTraitNum2.Width = 160
        Me.colTraitNum2.OptionsColumn.AllowEdit = False
        Me.colTraitNum1.Caption = "Trait number"
        Me.colTraitNum1.FieldName = "TraitNum"
        Me.colTraitNum1.Name = "colTraitNum1"
        Me.colTraitNum1.Visible = False
        Me.colUsed2.Caption = "Used"
        Me.colUsed2.ColumnEdit = Me.xrchk2
        Me.colUsed2.FieldName = "Used"
        Me.colUsed2.Name = "colUsed2"
        Me.colUsed2.Visible = True
        Me.colUsed2.Width = 50
        Me.colUsed2.OptionsColumn.AllowEdit = False
        Me.colPriority2.Caption = "Priority"
        Me.colPriority2.ColumnEdit = Me.xrluWeight2
        Me.colPriority2.FieldName = "Priority"
        Me.colPriority2.Name = "colPriority2"
        Me.colPriority2.Visible = True
        Me.colPriority2.OptionsColumn.AllowEdit = False
        Me.colMinVal2.Caption = "Minimum"
        Me.colMinVal2.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.colMinVal2.FieldName = "MinVal"
        Me.colMinVal2.Name = "colMinVal2"
        Me.colMinVal2.Visible = True
        Me.colOptimal2.Caption = "Optimal"
        Me.colOptimal2.FieldName = "Optimal"
        Me.colOptimal2.Name = "colOptimal2"
        Me.colOptimal2.Visible = True
        Me.colOptimal2.OptionsColumn.AllowEdit = False
        Me.colMaxVal2.Caption = "Maximum"
        Me.colMaxVal2.ColumnEdit = Me.RepositoryItemTextEdit2
        Me.colMaxVal2.FieldName = "MaxVal"
        Me.colMaxVal2.Name = "colMaxVal2"
        Me.colMaxVal2.Visible = True
        Me.colHerdAVG1.Caption = "Herd"
        Me.colHerdAVG1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colHerdAVG1.DisplayFormat.FormatString = "n2"
        Me.colHerdAVG1.FieldName = "HerdAVG"
        Me.colHerdAVG1.Name = "colHerdAVG1"
        Me.colHerdAVG1.Visible = True
        Me.colHerdAVG1.OptionsColumn.AllowEdit = False
        Me.colBreedAVG1.Caption = "Breed"
        Me.colBreedAVG1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBreedAVG1.DisplayFormat.FormatString = "n2"
        Me.colBreedAVG1.FieldName = "BreedAVG"
        Me.colBreedAVG1.Name = "colBreedAVG1"
        Me.colBreedAVG1.Visible = True
        Me.colBreedAVG1.OptionsColumn.AllowEdit = False
        Me.colBlockLow.Caption = "Low"
        Me.colBlockLow.ColumnEdit = Me.xrchk2
        Me.colBlockLow.FieldName = "BlockLow"
        Me.colBlockLow.Name = "colBlockLow"
        Me.colBlockLow.Visible = True
        Me.colBlockLow.Width = 70
        Me.colBlockHigh.Caption = "High"
        Me.colBlockHigh.ColumnEdit = Me.xrchk2
        Me.colBlockHigh.FieldName = "BlockHigh"
        Me.colBlockHigh.Name = "colBlockHigh"
        Me.colBlockHigh.Visible = True
        Me.colBlockHigh.Width = 70
        Me.colCanInclude1.Caption = "Can include"
        Me.colCanInclude1.FieldName = "CanInclude"
        Me.colCanInclude1.Name = "colCanInclude1"
        Me.colCanInclude1.Visible = False
        Me.xgbTraits2.Caption = "Trait"
        Me.xgbTraits2.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colTraitNum2, Me.colTraitNum1, Me.colUsed2, Me.colPriority2, Me.colCanInclude1})
        Me.xgbTraits2.Name = "xgbTraits2"
        Me.xgbObjective2.Caption = "Policy"
        Me.xgbObjective2.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colMinVal2, Me.colOptimal2, Me.colMaxVal2})
        Me.xgbObjective2.Name = "xgbObjective2"
        Me.xGBARC1.Caption = "Averages"
        Me.xGBARC1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colHerdAVG1, Me.colBreedAVG1})
        Me.xGBARC1.Name = "xGBARC1"
        Me.xgbBlockProg1.Caption = "Block low"
        Me.xgbBlockProg1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colBlockLow})
        Me.xgbBlockProg1.Name = "xgbBlockProg1"
        Me.xgbBlockProg2.Caption = "Block high"
        Me.xgbBlockProg2.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colBlockHigh})
        Me.xgbBlockProg2.Name = "xgbBlockProg2"
        Me.xabgvBlockHighLow.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.xgbTraits2, Me.xgbObjective2, Me.xGBARC1, Me.xgbBlockProg1, Me.xgbBlockProg2})
        Me.xabgvBlockHighLow.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colTraitNum2, Me.colTraitNum1, Me.colUsed2, Me.colPriority2, Me.colCanInclude1, Me.colMinVal2, Me.colOptimal2, Me.colMaxVal2, Me.colHerdAVG1, Me.colBreedAVG1, Me.colBlockLow, Me.colBlockHigh})
        Me.xabgvBlockHighLow.GridControl = Me.xGCBlockHighLow
        Me.xabgvBlockHighLow.Name = "xabgvBlockHighLow"
        Me.xabgvBlockHighLow.OptionsView.ShowGroupPanel = False
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(990, 34)
        Me.xtbnPrintSummary.Location = New System.Drawing.Point(4, 5)
        Me.xtbnPrintSummary.Name = "xtbnPrintSummary"
        Me.xtbnPrintSummary.Size = New System.Drawing.Size(110, 24)
        Me.xtbnPrintSummary.TabIndex = 0
        Me.xtbnPrintSummary.Text = "Print Summary"
        Me.xtbnPrintSummary.Tag = "skip"
        Me.xbtnShowRawData.Location = New System.Drawing.Point(118, 5)
        Me.xbtnShowRawData.Name = "xbtnShowRawData"
        Me.xbtnShowRawData.Size = New System.Drawing.Size(150, 24)
        Me.xbtnShowRawData.TabIndex = 1
        Me.xbtnShowRawData.Text = "Calculation Table..."
        Me.xbtnShowRawData.Tag = "skip"
        Me.xbtnReload.Location = New System.Drawing.Point(272, 5)
        Me.xbtnReload.Name = "xbtnReload"
        Me.xbtnReload.Size = New System.Drawing.Size(150, 24)
        Me.xbtnReload.TabIndex = 2
        Me.xbtnReload.Text = "Reload Saved Matings"
        Me.xbtnReload.Tag = "skip"
        Me.Label25.Location = New System.Drawing.Point(440, 10)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(80, 16)
        Me.Label25.Text = "Total cost:"
        Me.Label25.Tag = "skip"
        Me.lblTotalCost.Location = New System.Drawing.Point(522, 10)
        Me.lblTotalCost.Name = "lblTotalCost"
        Me.lblTotalCost.Size = New System.Drawing.Size(80, 16)
        Me.lblTotalCost.Text = "0"
        Me.lblTotalCost.Tag = "skip"
        Me.Label22.Location = New System.Drawing.Point(610, 10)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(110, 16)
        Me.Label22.Text = "Avg. probability:"
        Me.Label22.Tag = "skip"
        Me.lblAvgProp.Location = New System.Drawing.Point(722, 10)
        Me.lblAvgProp.Name = "lblAvgProp"
        Me.lblAvgProp.Size = New System.Drawing.Size(80, 16)
        Me.lblAvgProp.Text = ""
        Me.lblAvgProp.Tag = "skip"
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(220, 300)
        Me.GroupControl2.Text = "Animals"
        Me.GroupControl2.Tag = "skip"
        Me.Label41.Location = New System.Drawing.Point(8, 30)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(110, 16)
        Me.Label41.Text = "Bulls used:"
        Me.Label41.Tag = "skip"
        Me.lblMaleUsed.Location = New System.Drawing.Point(124, 30)
        Me.lblMaleUsed.Name = "lblMaleUsed"
        Me.lblMaleUsed.Size = New System.Drawing.Size(80, 16)
        Me.lblMaleUsed.Text = "0"
        Me.lblMaleUsed.Tag = "skip"
        Me.Label42.Location = New System.Drawing.Point(8, 54)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(110, 16)
        Me.Label42.Text = "Bulls not used:"
        Me.Label42.Tag = "skip"
        Me.lblMaleNotUsed.Location = New System.Drawing.Point(124, 54)
        Me.lblMaleNotUsed.Name = "lblMaleNotUsed"
        Me.lblMaleNotUsed.Size = New System.Drawing.Size(80, 16)
        Me.lblMaleNotUsed.Text = "0"
        Me.lblMaleNotUsed.Tag = "skip"
        Me.Label43.Location = New System.Drawing.Point(8, 78)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(110, 16)
        Me.Label43.Text = "Cows mated:"
        Me.Label43.Tag = "skip"
        Me.lblFemaleUsed.Location = New System.Drawing.Point(124, 78)
        Me.lblFemaleUsed.Name = "lblFemaleUsed"
        Me.lblFemaleUsed.Size = New System.Drawing.Size(80, 16)
        Me.lblFemaleUsed.Text = "0"
        Me.lblFemaleUsed.Tag = "skip"
        Me.Label44.Location = New System.Drawing.Point(8, 102)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(110, 16)
        Me.Label44.Text = "Cows not mated:"
        Me.Label44.Tag = "skip"
        Me.lblFemaleNotUsed.Location = New System.Drawing.Point(124, 102)
        Me.lblFemaleNotUsed.Name = "lblFemaleNotUsed"
        Me.lblFemaleNotUsed.Size = New System.Drawing.Size(80, 16)
        Me.lblFemaleNotUsed.Text = "0"
        Me.lblFemaleNotUsed.Tag = "skip"
        Me.xGCMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xGCMain.Name = "xGCMain"
        Me.xGCMain.TabIndex = 0
        Me.xGCMain.DataSource = Me.bsResultsSummary
        Me.xGCMain.MainView = Me.xabgvResultSummary
        Me.xGCMain.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.xrluTrait, Me.xrchk, Me.xnumPriority, Me.xrluPriority, Me.xnumMin, Me.xnumMax})
        Me.xGCMain.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.xabgvResultSummary})
        Me.colTraitNum.Caption = "Trait"
        Me.colTraitNum.ColumnEdit = Me.xrluTrait
        Me.colTraitNum.FieldName = "TraitNum"
        Me.colTraitNum.Name = "colTraitNum"
        Me.colTraitNum.Visible = True
        Me.colTraitNum.Width = 160
        Me.colUsed.Caption = "Used"
        Me.colUsed.ColumnEdit = Me.xrchk
        Me.colUsed.FieldName = "Used"
        Me.colUsed.Name = "colUsed"
        Me.colUsed.Visible = True
        Me.colUsed.Width = 50
        Me.colPriority.Caption = "Priority"
        Me.colPriority.ColumnEdit = Me.xrluPriority
        Me.colPriority.FieldName = "Priority"
        Me.colPriority.Name = "colPriority"
        Me.colPriority.Visible = True
        Me.colCanInclude.Caption = "Can include"
        Me.colCanInclude.FieldName = "CanInclude"
        Me.colCanInclude.Name = "colCanInclude"
        Me.colCanInclude.Visible = False
        Me.colMinVal.Caption = "Minimum"
        Me.colMinVal.ColumnEdit = Me.xnumMin
        Me.colMinVal.FieldName = "MinVal"
        Me.colMinVal.Name = "colMinVal"
        Me.colMinVal.Visible = True
        Me.colOptimal.Caption = "Optimal"
        Me.colOptimal.FieldName = "Optimal"
        Me.colOptimal.Name = "colOptimal"
        Me.colOptimal.Visible = True
        Me.colMaxVal.Caption = "Maximum"
        Me.colMaxVal.ColumnEdit = Me.xnumMax
        Me.colMaxVal.FieldName = "MaxVal"
        Me.colMaxVal.Name = "colMaxVal"
        Me.colMaxVal.Visible = True
        Me.colHerdAVG.Caption = "Herd"
        Me.colHerdAVG.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colHerdAVG.DisplayFormat.FormatString = "n2"
        Me.colHerdAVG.FieldName = "HerdAVG"
        Me.colHerdAVG.Name = "colHerdAVG"
        Me.colHerdAVG.Visible = True
        Me.colBreedAVG.Caption = "Breed"
        Me.colBreedAVG.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBreedAVG.DisplayFormat.FormatString = "n2"
        Me.colBreedAVG.FieldName = "BreedAVG"
        Me.colBreedAVG.Name = "colBreedAVG"
        Me.colBreedAVG.Visible = True
        Me.colProgrenyAvg.Caption = "Average"
        Me.colProgrenyAvg.FieldName = "ProgenyAvg"
        Me.colProgrenyAvg.Name = "colProgrenyAvg"
        Me.colProgrenyAvg.Visible = True
        Me.colProgenyVar.Caption = "Std. dev."
        Me.colProgenyVar.FieldName = "ProgenyVar"
        Me.colProgenyVar.Name = "colProgenyVar"
        Me.colProgenyVar.Visible = True
        Me.colNumBelow.Caption = "Below"
        Me.colNumBelow.FieldName = "NumBelow"
        Me.colNumBelow.Name = "colNumBelow"
        Me.colNumBelow.Visible = True
        Me.colNumInRange.Caption = "In range"
        Me.colNumInRange.FieldName = "NumInRange"
        Me.colNumInRange.Name = "colNumInRange"
        Me.colNumInRange.Visible = True
        Me.colNumAbove.Caption = "Above"
        Me.colNumAbove.FieldName = "NumAbove"
        Me.colNumAbove.Name = "colNumAbove"
        Me.colNumAbove.Visible = True
        Me.colAvgProp.Caption = "Probability %"
        Me.colAvgProp.FieldName = "AvgProp"
        Me.colAvgProp.Name = "colAvgProp"
        Me.colAvgProp.Visible = True
        Me.xgbTraits.Caption = "Trait"
        Me.xgbTraits.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colTraitNum, Me.colUsed, Me.colPriority, Me.colCanInclude})
        Me.xgbTraits.Name = "xgbTraits"
        Me.xgbObjective.Caption = "Policy"
        Me.xgbObjective.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colMinVal, Me.colOptimal, Me.colMaxVal})
        Me.xgbObjective.Name = "xgbObjective"
        Me.xGBARCAverages.Caption = "Averages"
        Me.xGBARCAverages.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colHerdAVG, Me.colBreedAVG})
        Me.xGBARCAverages.Name = "xGBARCAverages"
        Me.xgbResults.Caption = "Progeny"
        Me.xgbResults.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colProgrenyAvg, Me.colProgenyVar, Me.colNumBelow, Me.colNumInRange, Me.colNumAbove, Me.colAvgProp})
        Me.xgbResults.Name = "xgbResults"
        Me.xabgvResultSummary.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.xgbTraits, Me.xgbObjective, Me.xGBARCAverages, Me.xgbResults})
        Me.xabgvResultSummary.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colTraitNum, Me.colUsed, Me.colPriority, Me.colCanInclude, Me.colMinVal, Me.colOptimal, Me.colMaxVal, Me.colHerdAVG, Me.colBreedAVG, Me.colProgrenyAvg, Me.colProgenyVar, Me.colNumBelow, Me.colNumInRange, Me.colNumAbove, Me.colAvgProp})
        Me.xabgvResultSummary.GridControl = Me.xGCMain
        Me.xabgvResultSummary.Name = "xabgvResultSummary"
        Me.xabgvResultSummary.OptionsView.ShowGroupPanel = False
        Me.panMatingsLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.panMatingsLeft.Name = "panMatingsLeft"
        Me.panMatingsLeft.Size = New System.Drawing.Size(220, 400)
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(4, 400)
        Me.Splitter1.TabIndex = 1
        Me.panMatingsMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panMatingsMain.Name = "panMatingsMain"
        Me.panMatingsMain.Size = New System.Drawing.Size(770, 574)
        Me.xtlBulls.Dock = System.Windows.Forms.DockStyle.Top
        Me.xtlBulls.Name = "xtlBulls"
        Me.xtlBulls.Size = New System.Drawing.Size(220, 240)
        Me.xtlBulls.TabIndex = 0
        Me.spitMatingHor.Dock = System.Windows.Forms.DockStyle.Top
        Me.spitMatingHor.Name = "spitMatingHor"
        Me.spitMatingHor.Size = New System.Drawing.Size(220, 5)
        Me.xtlCows.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xtlCows.Name = "xtlCows"
        Me.xtlCows.TabIndex = 1
        Me.colIDnr1.Caption = "Bulls"
        Me.colIDnr1.FieldName = "IDnr"
        Me.colIDnr1.Name = "colIDnr1"
        Me.colIDnr1.Visible = True
        Me.colID1.Caption = "ID"
        Me.colID1.FieldName = "ID"
        Me.colID1.Name = "colID1"
        Me.colID1.Visible = False
        Me.colParent.Caption = "Parent"
        Me.colParent.FieldName = "Parent"
        Me.colParent.Name = "colParent"
        Me.colParent.Visible = False
        Me.colIDnr2.Caption = "Cows"
        Me.colIDnr2.FieldName = "IDnr"
        Me.colIDnr2.Name = "colIDnr2"
        Me.colIDnr2.Visible = True
        Me.colID4.Caption = "ID"
        Me.colID4.FieldName = "ID"
        Me.colID4.Name = "colID4"
        Me.colID4.Visible = False
        Me.xtlBulls.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.colIDnr1, Me.colID1, Me.colParent})
        Me.xtlBulls.DataSource = Me.dsBullMatings.MatingPairs
        Me.xtlBulls.KeyFieldName = "ID"
        Me.xtlBulls.ParentFieldName = "Parent"
        Me.xtlCows.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.colIDnr2, Me.colID4})
        Me.xtlCows.DataSource = Me.dsCowMatings.MatingPairs
        Me.xtlCows.KeyFieldName = "ID"
        Me.xtlCows.ParentFieldName = "Parent"
        Me.panGraphGoalDeviation.Dock = System.Windows.Forms.DockStyle.Top
        Me.panGraphGoalDeviation.Name = "panGraphGoalDeviation"
        Me.panGraphGoalDeviation.Size = New System.Drawing.Size(760, 30)
        Me.xbtnExpandAll.Location = New System.Drawing.Point(4, 3)
        Me.xbtnExpandAll.Name = "xbtnExpandAll"
        Me.xbtnExpandAll.Size = New System.Drawing.Size(100, 24)
        Me.xbtnExpandAll.TabIndex = 0
        Me.xbtnExpandAll.Text = "Expand All"
        Me.xbtnExpandAll.Tag = "skip"
        Me.xtbnCollapseAll.Location = New System.Drawing.Point(108, 3)
        Me.xtbnCollapseAll.Name = "xtbnCollapseAll"
        Me.xtbnCollapseAll.Size = New System.Drawing.Size(100, 24)
        Me.xtbnCollapseAll.TabIndex = 1
        Me.xtbnCollapseAll.Text = "Collapse All"
        Me.xtbnCollapseAll.Tag = "skip"
        Me.xchkShowBPTraits.Location = New System.Drawing.Point(220, 5)
        Me.xchkShowBPTraits.Name = "xchkShowBPTraits"
        Me.xchkShowBPTraits.Size = New System.Drawing.Size(220, 19)
        Me.xchkShowBPTraits.TabIndex = 2
        Me.xchkShowBPTraits.Properties.Caption = "Show only the policy traits"
        Me.xchkShowBPTraits.Tag = "skip"
        Me.panExactMatings.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.panExactMatings.Name = "panExactMatings"
        Me.panExactMatings.Size = New System.Drawing.Size(760, 200)
        Me.panExactMatings.Visible = False
        Me.splitMatingVert.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.splitMatingVert.Name = "splitMatingVert"
        Me.splitMatingVert.Size = New System.Drawing.Size(760, 4)
        Me.splitMatingVert.Visible = False
        Me.xGVMatings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xGVMatings.Name = "xGVMatings"
        Me.xGVMatings.TabIndex = 0
        Me.xGVMatings.DataSource = Me.dsMatingList.AnimalDetails
        Me.xGVMatings.MainView = Me.xabgvMatings
        Me.xGVMatings.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.xrluAnimal2})
        Me.xGVMatings.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.xabgvMatings})
        Me.colSireID.Caption = "Sire number"
        Me.colSireID.FieldName = "SireID"
        Me.colSireID.Name = "colSireID"
        Me.colSireID.Visible = False
        Me.colSireIDText.Caption = "Sire"
        Me.colSireIDText.ColumnEdit = Me.xrluAnimal2
        Me.colSireIDText.FieldName = "SireID"
        Me.colSireIDText.Name = "colSireIDText"
        Me.colSireIDText.Visible = False
        Me.colSireIDText.GroupIndex = 0
        Me.colsortPos.Caption = "Sort"
        Me.colsortPos.FieldName = "sortPos"
        Me.colsortPos.Name = "colsortPos"
        Me.colsortPos.Visible = False
        Me.colMale.Caption = "Male"
        Me.colMale.FieldName = "Male"
        Me.colMale.Name = "colMale"
        Me.colMale.Visible = False
        Me.colAnimal1.Caption = "Animal"
        Me.colAnimal1.ColumnEdit = Me.xrluAnimal2
        Me.colAnimal1.FieldName = "Animal"
        Me.colAnimal1.Name = "colAnimal1"
        Me.colAnimal1.Visible = True
        Me.colAnimal1.Width = 110
        Me.colAnimal1.OptionsColumn.AllowEdit = False
        Me.colRelation.Caption = "Relation %"
        Me.colRelation.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRelation.DisplayFormat.FormatString = "n1"
        Me.colRelation.FieldName = "Relation"
        Me.colRelation.Name = "colRelation"
        Me.colRelation.Visible = True
        Me.colRelation.Width = 60
        Me.colRelation.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn1.Caption = "Inbreeding %"
        Me.BandedGridColumn1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.BandedGridColumn1.DisplayFormat.FormatString = "n1"
        Me.BandedGridColumn1.FieldName = "Inbreed"
        Me.BandedGridColumn1.Name = "BandedGridColumn1"
        Me.BandedGridColumn1.Visible = True
        Me.BandedGridColumn1.Width = 60
        Me.BandedGridColumn1.OptionsColumn.AllowEdit = False
        Me.colMyostatinCarrierPerc.Caption = "Myostatin %"
        Me.colMyostatinCarrierPerc.FieldName = "MyostatinCarrierPerc"
        Me.colMyostatinCarrierPerc.Name = "colMyostatinCarrierPerc"
        Me.colMyostatinCarrierPerc.Visible = True
        Me.colMyostatinCarrierPerc.Width = 60
        Me.colMyostatinCarrierPerc.OptionsColumn.AllowEdit = False
        Me.colt1.Caption = "t1"
        Me.colt1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt1.DisplayFormat.FormatString = "n2"
        Me.colt1.FieldName = "t1"
        Me.colt1.Name = "colt1"
        Me.colt1.Visible = True
        Me.colt1.Width = 50
        Me.colt1.OptionsColumn.AllowEdit = False
        Me.colt2.Caption = "t2"
        Me.colt2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt2.DisplayFormat.FormatString = "n2"
        Me.colt2.FieldName = "t2"
        Me.colt2.Name = "colt2"
        Me.colt2.Visible = True
        Me.colt2.Width = 50
        Me.colt2.OptionsColumn.AllowEdit = False
        Me.colt3.Caption = "t3"
        Me.colt3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt3.DisplayFormat.FormatString = "n2"
        Me.colt3.FieldName = "t3"
        Me.colt3.Name = "colt3"
        Me.colt3.Visible = True
        Me.colt3.Width = 50
        Me.colt3.OptionsColumn.AllowEdit = False
        Me.colt4.Caption = "t4"
        Me.colt4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt4.DisplayFormat.FormatString = "n2"
        Me.colt4.FieldName = "t4"
        Me.colt4.Name = "colt4"
        Me.colt4.Visible = True
        Me.colt4.Width = 50
        Me.colt4.OptionsColumn.AllowEdit = False
        Me.colt5.Caption = "t5"
        Me.colt5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt5.DisplayFormat.FormatString = "n2"
        Me.colt5.FieldName = "t5"
        Me.colt5.Name = "colt5"
        Me.colt5.Visible = True
        Me.colt5.Width = 50
        Me.colt5.OptionsColumn.AllowEdit = False
        Me.colt6.Caption = "t6"
        Me.colt6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt6.DisplayFormat.FormatString = "n2"
        Me.colt6.FieldName = "t6"
        Me.colt6.Name = "colt6"
        Me.colt6.Visible = True
        Me.colt6.Width = 50
        Me.colt6.OptionsColumn.AllowEdit = False
        Me.colt7.Caption = "t7"
        Me.colt7.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt7.DisplayFormat.FormatString = "n2"
        Me.colt7.FieldName = "t7"
        Me.colt7.Name = "colt7"
        Me.colt7.Visible = True
        Me.colt7.Width = 50
        Me.colt7.OptionsColumn.AllowEdit = False
        Me.colt8.Caption = "t8"
        Me.colt8.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt8.DisplayFormat.FormatString = "n2"
        Me.colt8.FieldName = "t8"
        Me.colt8.Name = "colt8"
        Me.colt8.Visible = True
        Me.colt8.Width = 50
        Me.colt8.OptionsColumn.AllowEdit = False
        Me.colt9.Caption = "t9"
        Me.colt9.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt9.DisplayFormat.FormatString = "n2"
        Me.colt9.FieldName = "t9"
        Me.colt9.Name = "colt9"
        Me.colt9.Visible = True
        Me.colt9.Width = 50
        Me.colt9.OptionsColumn.AllowEdit = False
        Me.colt10.Caption = "t10"
        Me.colt10.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt10.DisplayFormat.FormatString = "n2"
        Me.colt10.FieldName = "t10"
        Me.colt10.Name = "colt10"
        Me.colt10.Visible = True
        Me.colt10.Width = 50
        Me.colt10.OptionsColumn.AllowEdit = False
        Me.colt11.Caption = "t11"
        Me.colt11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt11.DisplayFormat.FormatString = "n2"
        Me.colt11.FieldName = "t11"
        Me.colt11.Name = "colt11"
        Me.colt11.Visible = True
        Me.colt11.Width = 50
        Me.colt11.OptionsColumn.AllowEdit = False
        Me.colt12.Caption = "t12"
        Me.colt12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt12.DisplayFormat.FormatString = "n2"
        Me.colt12.FieldName = "t12"
        Me.colt12.Name = "colt12"
        Me.colt12.Visible = True
        Me.colt12.Width = 50
        Me.colt12.OptionsColumn.AllowEdit = False
        Me.colt13.Caption = "t13"
        Me.colt13.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt13.DisplayFormat.FormatString = "n2"
        Me.colt13.FieldName = "t13"
        Me.colt13.Name = "colt13"
        Me.colt13.Visible = True
        Me.colt13.Width = 50
        Me.colt13.OptionsColumn.AllowEdit = False
        Me.colt14.Caption = "t14"
        Me.colt14.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt14.DisplayFormat.FormatString = "n2"
        Me.colt14.FieldName = "t14"
        Me.colt14.Name = "colt14"
        Me.colt14.Visible = True
        Me.colt14.Width = 50
        Me.colt14.OptionsColumn.AllowEdit = False
        Me.colt15.Caption = "t15"
        Me.colt15.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt15.DisplayFormat.FormatString = "n2"
        Me.colt15.FieldName = "t15"
        Me.colt15.Name = "colt15"
        Me.colt15.Visible = True
        Me.colt15.Width = 50
        Me.colt15.OptionsColumn.AllowEdit = False
        Me.colt16.Caption = "t16"
        Me.colt16.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt16.DisplayFormat.FormatString = "n2"
        Me.colt16.FieldName = "t16"
        Me.colt16.Name = "colt16"
        Me.colt16.Visible = True
        Me.colt16.Width = 50
        Me.colt16.OptionsColumn.AllowEdit = False
        Me.colt17.Caption = "t17"
        Me.colt17.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt17.DisplayFormat.FormatString = "n2"
        Me.colt17.FieldName = "t17"
        Me.colt17.Name = "colt17"
        Me.colt17.Visible = True
        Me.colt17.Width = 50
        Me.colt17.OptionsColumn.AllowEdit = False
        Me.colt18.Caption = "t18"
        Me.colt18.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt18.DisplayFormat.FormatString = "n2"
        Me.colt18.FieldName = "t18"
        Me.colt18.Name = "colt18"
        Me.colt18.Visible = True
        Me.colt18.Width = 50
        Me.colt18.OptionsColumn.AllowEdit = False
        Me.colt19.Caption = "t19"
        Me.colt19.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt19.DisplayFormat.FormatString = "n2"
        Me.colt19.FieldName = "t19"
        Me.colt19.Name = "colt19"
        Me.colt19.Visible = True
        Me.colt19.Width = 50
        Me.colt19.OptionsColumn.AllowEdit = False
        Me.colt20.Caption = "t20"
        Me.colt20.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt20.DisplayFormat.FormatString = "n2"
        Me.colt20.FieldName = "t20"
        Me.colt20.Name = "colt20"
        Me.colt20.Visible = True
        Me.colt20.Width = 50
        Me.colt20.OptionsColumn.AllowEdit = False
        Me.colt21.Caption = "t21"
        Me.colt21.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt21.DisplayFormat.FormatString = "n2"
        Me.colt21.FieldName = "t21"
        Me.colt21.Name = "colt21"
        Me.colt21.Visible = True
        Me.colt21.Width = 50
        Me.colt21.OptionsColumn.AllowEdit = False
        Me.colt22.Caption = "t22"
        Me.colt22.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt22.DisplayFormat.FormatString = "n2"
        Me.colt22.FieldName = "t22"
        Me.colt22.Name = "colt22"
        Me.colt22.Visible = True
        Me.colt22.Width = 50
        Me.colt22.OptionsColumn.AllowEdit = False
        Me.colt23.Caption = "t23"
        Me.colt23.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt23.DisplayFormat.FormatString = "n2"
        Me.colt23.FieldName = "t23"
        Me.colt23.Name = "colt23"
        Me.colt23.Visible = True
        Me.colt23.Width = 50
        Me.colt23.OptionsColumn.AllowEdit = False
        Me.colt24.Caption = "t24"
        Me.colt24.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt24.DisplayFormat.FormatString = "n2"
        Me.colt24.FieldName = "t24"
        Me.colt24.Name = "colt24"
        Me.colt24.Visible = True
        Me.colt24.Width = 50
        Me.colt24.OptionsColumn.AllowEdit = False
        Me.colt25.Caption = "t25"
        Me.colt25.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt25.DisplayFormat.FormatString = "n2"
        Me.colt25.FieldName = "t25"
        Me.colt25.Name = "colt25"
        Me.colt25.Visible = True
        Me.colt25.Width = 50
        Me.colt25.OptionsColumn.AllowEdit = False
        Me.colt26.Caption = "t26"
        Me.colt26.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt26.DisplayFormat.FormatString = "n2"
        Me.colt26.FieldName = "t26"
        Me.colt26.Name = "colt26"
        Me.colt26.Visible = True
        Me.colt26.Width = 50
        Me.colt26.OptionsColumn.AllowEdit = False
        Me.colt27.Caption = "t27"
        Me.colt27.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt27.DisplayFormat.FormatString = "n2"
        Me.colt27.FieldName = "t27"
        Me.colt27.Name = "colt27"
        Me.colt27.Visible = True
        Me.colt27.Width = 50
        Me.colt27.OptionsColumn.AllowEdit = False
        Me.colt28.Caption = "t28"
        Me.colt28.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt28.DisplayFormat.FormatString = "n2"
        Me.colt28.FieldName = "t28"
        Me.colt28.Name = "colt28"
        Me.colt28.Visible = True
        Me.colt28.Width = 50
        Me.colt28.OptionsColumn.AllowEdit = False
        Me.colt29.Caption = "t29"
        Me.colt29.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt29.DisplayFormat.FormatString = "n2"
        Me.colt29.FieldName = "t29"
        Me.colt29.Name = "colt29"
        Me.colt29.Visible = True
        Me.colt29.Width = 50
        Me.colt29.OptionsColumn.AllowEdit = False
        Me.colt30.Caption = "t30"
        Me.colt30.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt30.DisplayFormat.FormatString = "n2"
        Me.colt30.FieldName = "t30"
        Me.colt30.Name = "colt30"
        Me.colt30.Visible = True
        Me.colt30.Width = 50
        Me.colt30.OptionsColumn.AllowEdit = False
        Me.colt31.Caption = "t31"
        Me.colt31.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt31.DisplayFormat.FormatString = "n2"
        Me.colt31.FieldName = "t31"
        Me.colt31.Name = "colt31"
        Me.colt31.Visible = True
        Me.colt31.Width = 50
        Me.colt31.OptionsColumn.AllowEdit = False
        Me.colt32.Caption = "t32"
        Me.colt32.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt32.DisplayFormat.FormatString = "n2"
        Me.colt32.FieldName = "t32"
        Me.colt32.Name = "colt32"
        Me.colt32.Visible = True
        Me.colt32.Width = 50
        Me.colt32.OptionsColumn.AllowEdit = False
        Me.colt33.Caption = "t33"
        Me.colt33.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt33.DisplayFormat.FormatString = "n2"
        Me.colt33.FieldName = "t33"
        Me.colt33.Name = "colt33"
        Me.colt33.Visible = True
        Me.colt33.Width = 50
        Me.colt33.OptionsColumn.AllowEdit = False
        Me.colt34.Caption = "t34"
        Me.colt34.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt34.DisplayFormat.FormatString = "n2"
        Me.colt34.FieldName = "t34"
        Me.colt34.Name = "colt34"
        Me.colt34.Visible = True
        Me.colt34.Width = 50
        Me.colt34.OptionsColumn.AllowEdit = False
        Me.colt35.Caption = "t35"
        Me.colt35.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt35.DisplayFormat.FormatString = "n2"
        Me.colt35.FieldName = "t35"
        Me.colt35.Name = "colt35"
        Me.colt35.Visible = True
        Me.colt35.Width = 50
        Me.colt35.OptionsColumn.AllowEdit = False
        Me.colt36.Caption = "t36"
        Me.colt36.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt36.DisplayFormat.FormatString = "n2"
        Me.colt36.FieldName = "t36"
        Me.colt36.Name = "colt36"
        Me.colt36.Visible = True
        Me.colt36.Width = 50
        Me.colt36.OptionsColumn.AllowEdit = False
        Me.colt37.Caption = "t37"
        Me.colt37.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt37.DisplayFormat.FormatString = "n2"
        Me.colt37.FieldName = "t37"
        Me.colt37.Name = "colt37"
        Me.colt37.Visible = True
        Me.colt37.Width = 50
        Me.colt37.OptionsColumn.AllowEdit = False
        Me.colt38.Caption = "t38"
        Me.colt38.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt38.DisplayFormat.FormatString = "n2"
        Me.colt38.FieldName = "t38"
        Me.colt38.Name = "colt38"
        Me.colt38.Visible = True
        Me.colt38.Width = 50
        Me.colt38.OptionsColumn.AllowEdit = False
        Me.colt39.Caption = "t39"
        Me.colt39.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt39.DisplayFormat.FormatString = "n2"
        Me.colt39.FieldName = "t39"
        Me.colt39.Name = "colt39"
        Me.colt39.Visible = True
        Me.colt39.Width = 50
        Me.colt39.OptionsColumn.AllowEdit = False
        Me.colt40.Caption = "t40"
        Me.colt40.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt40.DisplayFormat.FormatString = "n2"
        Me.colt40.FieldName = "t40"
        Me.colt40.Name = "colt40"
        Me.colt40.Visible = True
        Me.colt40.Width = 50
        Me.colt40.OptionsColumn.AllowEdit = False
        Me.colt41.Caption = "t41"
        Me.colt41.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt41.DisplayFormat.FormatString = "n2"
        Me.colt41.FieldName = "t41"
        Me.colt41.Name = "colt41"
        Me.colt41.Visible = True
        Me.colt41.Width = 50
        Me.colt41.OptionsColumn.AllowEdit = False
        Me.colt42.Caption = "t42"
        Me.colt42.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt42.DisplayFormat.FormatString = "n2"
        Me.colt42.FieldName = "t42"
        Me.colt42.Name = "colt42"
        Me.colt42.Visible = True
        Me.colt42.Width = 50
        Me.colt42.OptionsColumn.AllowEdit = False
        Me.colt43.Caption = "t43"
        Me.colt43.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt43.DisplayFormat.FormatString = "n2"
        Me.colt43.FieldName = "t43"
        Me.colt43.Name = "colt43"
        Me.colt43.Visible = True
        Me.colt43.Width = 50
        Me.colt43.OptionsColumn.AllowEdit = False
        Me.colt44.Caption = "t44"
        Me.colt44.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt44.DisplayFormat.FormatString = "n2"
        Me.colt44.FieldName = "t44"
        Me.colt44.Name = "colt44"
        Me.colt44.Visible = True
        Me.colt44.Width = 50
        Me.colt44.OptionsColumn.AllowEdit = False
        Me.colt45.Caption = "t45"
        Me.colt45.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt45.DisplayFormat.FormatString = "n2"
        Me.colt45.FieldName = "t45"
        Me.colt45.Name = "colt45"
        Me.colt45.Visible = True
        Me.colt45.Width = 50
        Me.colt45.OptionsColumn.AllowEdit = False
        Me.xgbMatingList.Caption = "Matings"
        Me.xgbMatingList.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colSireIDText, Me.colSireID, Me.colsortPos, Me.colMale, Me.colAnimal1, Me.colRelation, Me.BandedGridColumn1, Me.colMyostatinCarrierPerc})
        Me.xgbMatingList.Name = "xgbMatingList"
        Me.GridBand3.Caption = "Breeding values"
        Me.GridBand3.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colt1, Me.colt2, Me.colt3, Me.colt4, Me.colt5, Me.colt6, Me.colt7, Me.colt8, Me.colt9, Me.colt10, Me.colt11, Me.colt12, Me.colt13, Me.colt14, Me.colt15, Me.colt16, Me.colt17, Me.colt18, Me.colt19, Me.colt20, Me.colt21, Me.colt22, Me.colt23, Me.colt24, Me.colt25, Me.colt26, Me.colt27, Me.colt28, Me.colt29, Me.colt30, Me.colt31, Me.colt32, Me.colt33, Me.colt34, Me.colt35, Me.colt36, Me.colt37, Me.colt38, Me.colt39, Me.colt40, Me.colt41, Me.colt42, Me.colt43, Me.colt44, Me.colt45})
        Me.GridBand3.Name = "GridBand3"
        Me.xabgvMatings.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.xgbMatingList, Me.GridBand3})
        Me.xabgvMatings.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colSireIDText, Me.colSireID, Me.colsortPos, Me.colMale, Me.colAnimal1, Me.colRelation, Me.BandedGridColumn1, Me.colMyostatinCarrierPerc, Me.colt1, Me.colt2, Me.colt3, Me.colt4, Me.colt5, Me.colt6, Me.colt7, Me.colt8, Me.colt9, Me.colt10, Me.colt11, Me.colt12, Me.colt13, Me.colt14, Me.colt15, Me.colt16, Me.colt17, Me.colt18, Me.colt19, Me.colt20, Me.colt21, Me.colt22, Me.colt23, Me.colt24, Me.colt25, Me.colt26, Me.colt27, Me.colt28, Me.colt29, Me.colt30, Me.colt31, Me.colt32, Me.colt33, Me.colt34, Me.colt35, Me.colt36, Me.colt37, Me.colt38, Me.colt39, Me.colt40, Me.colt41, Me.colt42, Me.colt43, Me.colt44, Me.colt45})
        Me.xabgvMatings.GridControl = Me.xGVMatings
        Me.xabgvMatings.Name = "xabgvMatings"
        Me.xabgvMatings.OptionsView.ShowGroupPanel = False
        Me.xabgvMatings.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "t1", Me.colt1, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "t2", Me.colt2, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "t3", Me.colt3, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "t4", Me.colt4, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "t5", Me.colt5, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "t6", Me.colt6, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "t7", Me.colt7, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "t8", Me.colt8, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "t9", Me.colt9, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "t10", Me.colt10, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "t11", Me.colt11, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "t12", Me.colt12, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "t13", Me.colt13, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "t14", Me.colt14, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "t15", Me.colt15, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "t16", Me.colt16, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "t17", Me.colt17, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "t18", Me.colt18, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "t19", Me.colt19, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "t20", Me.colt20, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "t21", Me.colt21, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "t22", Me.colt22, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "t23", Me.colt23, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "t24", Me.colt24, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "t25", Me.colt25, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "t26", Me.colt26, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "t27", Me.colt27, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "t28", Me.colt28, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "t29", Me.colt29, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "t30", Me.colt30, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "t31", Me.colt31, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "t32", Me.colt32, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "t33", Me.colt33, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "t34", Me.colt34, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "t35", Me.colt35, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "t36", Me.colt36, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "t37", Me.colt37, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "t38", Me.colt38, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "t39", Me.colt39, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "t40", Me.colt40, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "t41", Me.colt41, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "t42", Me.colt42, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "t43", Me.colt43, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "t44", Me.colt44, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Custom, "t45", Me.colt45, "{0:n2}")})
        Me.xabgvMatings.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colSireIDText, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colsortPos, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.pangraphLeft.Dock = System.Windows.Forms.DockStyle.Top
        Me.pangraphLeft.Name = "pangraphLeft"
        Me.pangraphLeft.Size = New System.Drawing.Size(760, 28)
        Me.Label4.Location = New System.Drawing.Point(6, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(400, 16)
        Me.Label4.Text = "Projected calf of the cow with each bull:"
        Me.Label4.Tag = "skip"
        Me.xbtnHideMove.Dock = System.Windows.Forms.DockStyle.Right
        Me.xbtnHideMove.Name = "xbtnHideMove"
        Me.xbtnHideMove.Size = New System.Drawing.Size(90, 28)
        Me.xbtnHideMove.TabIndex = 0
        Me.xbtnHideMove.Text = "Hide"
        Me.xbtnHideMove.Tag = "skip"
        Me.xGCMove.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xGCMove.Name = "xGCMove"
        Me.xGCMove.TabIndex = 0
        Me.xGCMove.DataSource = Me.dsMoveMating.AnimalDetails
        Me.xGCMove.MainView = Me.xabgvMove
        Me.xGCMove.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1})
        Me.xGCMove.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.xabgvMove})
        Me.colID3.Caption = "ID"
        Me.colID3.FieldName = "ID"
        Me.colID3.Name = "colID3"
        Me.colID3.Visible = False
        Me.colSireID3.Caption = "Bull"
        Me.colSireID3.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.colSireID3.FieldName = "SireID"
        Me.colSireID3.Name = "colSireID3"
        Me.colSireID3.Visible = True
        Me.colSireID3.Width = 110
        Me.colAnimal3.Caption = "Cow"
        Me.colAnimal3.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.colAnimal3.FieldName = "Animal"
        Me.colAnimal3.Name = "colAnimal3"
        Me.colAnimal3.Visible = True
        Me.colAnimal3.Width = 110
        Me.colRelation1.Caption = "Relation %"
        Me.colRelation1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRelation1.DisplayFormat.FormatString = "n1"
        Me.colRelation1.FieldName = "Relation"
        Me.colRelation1.Name = "colRelation1"
        Me.colRelation1.Visible = True
        Me.colRelation1.Width = 60
        Me.colInbreed3.Caption = "Inbreeding %"
        Me.colInbreed3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colInbreed3.DisplayFormat.FormatString = "n1"
        Me.colInbreed3.FieldName = "Inbreed"
        Me.colInbreed3.Name = "colInbreed3"
        Me.colInbreed3.Visible = True
        Me.colInbreed3.Width = 60
        Me.colMyostatinCarrierPerc_3.Caption = "Myostatin %"
        Me.colMyostatinCarrierPerc_3.FieldName = "MyostatinCarrierPerc"
        Me.colMyostatinCarrierPerc_3.Name = "colMyostatinCarrierPerc_3"
        Me.colMyostatinCarrierPerc_3.Visible = True
        Me.colMyostatinCarrierPerc_3.Width = 60
        Me.colt1_3.Caption = "t1"
        Me.colt1_3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt1_3.DisplayFormat.FormatString = "n2"
        Me.colt1_3.FieldName = "t1"
        Me.colt1_3.Name = "colt1_3"
        Me.colt1_3.Visible = True
        Me.colt1_3.Width = 50
        Me.colt2_3.Caption = "t2"
        Me.colt2_3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt2_3.DisplayFormat.FormatString = "n2"
        Me.colt2_3.FieldName = "t2"
        Me.colt2_3.Name = "colt2_3"
        Me.colt2_3.Visible = True
        Me.colt2_3.Width = 50
        Me.colt3_3.Caption = "t3"
        Me.colt3_3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt3_3.DisplayFormat.FormatString = "n2"
        Me.colt3_3.FieldName = "t3"
        Me.colt3_3.Name = "colt3_3"
        Me.colt3_3.Visible = True
        Me.colt3_3.Width = 50
        Me.colt4_3.Caption = "t4"
        Me.colt4_3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt4_3.DisplayFormat.FormatString = "n2"
        Me.colt4_3.FieldName = "t4"
        Me.colt4_3.Name = "colt4_3"
        Me.colt4_3.Visible = True
        Me.colt4_3.Width = 50
        Me.colt5_3.Caption = "t5"
        Me.colt5_3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt5_3.DisplayFormat.FormatString = "n2"
        Me.colt5_3.FieldName = "t5"
        Me.colt5_3.Name = "colt5_3"
        Me.colt5_3.Visible = True
        Me.colt5_3.Width = 50
        Me.colt6_3.Caption = "t6"
        Me.colt6_3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt6_3.DisplayFormat.FormatString = "n2"
        Me.colt6_3.FieldName = "t6"
        Me.colt6_3.Name = "colt6_3"
        Me.colt6_3.Visible = True
        Me.colt6_3.Width = 50
        Me.colt7_3.Caption = "t7"
        Me.colt7_3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt7_3.DisplayFormat.FormatString = "n2"
        Me.colt7_3.FieldName = "t7"
        Me.colt7_3.Name = "colt7_3"
        Me.colt7_3.Visible = True
        Me.colt7_3.Width = 50
        Me.colt8_3.Caption = "t8"
        Me.colt8_3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt8_3.DisplayFormat.FormatString = "n2"
        Me.colt8_3.FieldName = "t8"
        Me.colt8_3.Name = "colt8_3"
        Me.colt8_3.Visible = True
        Me.colt8_3.Width = 50
        Me.colt9_3.Caption = "t9"
        Me.colt9_3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt9_3.DisplayFormat.FormatString = "n2"
        Me.colt9_3.FieldName = "t9"
        Me.colt9_3.Name = "colt9_3"
        Me.colt9_3.Visible = True
        Me.colt9_3.Width = 50
        Me.colt10_3.Caption = "t10"
        Me.colt10_3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt10_3.DisplayFormat.FormatString = "n2"
        Me.colt10_3.FieldName = "t10"
        Me.colt10_3.Name = "colt10_3"
        Me.colt10_3.Visible = True
        Me.colt10_3.Width = 50
        Me.colt11_3.Caption = "t11"
        Me.colt11_3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt11_3.DisplayFormat.FormatString = "n2"
        Me.colt11_3.FieldName = "t11"
        Me.colt11_3.Name = "colt11_3"
        Me.colt11_3.Visible = True
        Me.colt11_3.Width = 50
        Me.colt12_3.Caption = "t12"
        Me.colt12_3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt12_3.DisplayFormat.FormatString = "n2"
        Me.colt12_3.FieldName = "t12"
        Me.colt12_3.Name = "colt12_3"
        Me.colt12_3.Visible = True
        Me.colt12_3.Width = 50
        Me.colt13_3.Caption = "t13"
        Me.colt13_3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt13_3.DisplayFormat.FormatString = "n2"
        Me.colt13_3.FieldName = "t13"
        Me.colt13_3.Name = "colt13_3"
        Me.colt13_3.Visible = True
        Me.colt13_3.Width = 50
        Me.colt14_3.Caption = "t14"
        Me.colt14_3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt14_3.DisplayFormat.FormatString = "n2"
        Me.colt14_3.FieldName = "t14"
        Me.colt14_3.Name = "colt14_3"
        Me.colt14_3.Visible = True
        Me.colt14_3.Width = 50
        Me.colt15_3.Caption = "t15"
        Me.colt15_3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt15_3.DisplayFormat.FormatString = "n2"
        Me.colt15_3.FieldName = "t15"
        Me.colt15_3.Name = "colt15_3"
        Me.colt15_3.Visible = True
        Me.colt15_3.Width = 50
        Me.colt16_3.Caption = "t16"
        Me.colt16_3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt16_3.DisplayFormat.FormatString = "n2"
        Me.colt16_3.FieldName = "t16"
        Me.colt16_3.Name = "colt16_3"
        Me.colt16_3.Visible = True
        Me.colt16_3.Width = 50
        Me.colt17_3.Caption = "t17"
        Me.colt17_3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt17_3.DisplayFormat.FormatString = "n2"
        Me.colt17_3.FieldName = "t17"
        Me.colt17_3.Name = "colt17_3"
        Me.colt17_3.Visible = True
        Me.colt17_3.Width = 50
        Me.colt18_3.Caption = "t18"
        Me.colt18_3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt18_3.DisplayFormat.FormatString = "n2"
        Me.colt18_3.FieldName = "t18"
        Me.colt18_3.Name = "colt18_3"
        Me.colt18_3.Visible = True
        Me.colt18_3.Width = 50
        Me.colt19_3.Caption = "t19"
        Me.colt19_3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt19_3.DisplayFormat.FormatString = "n2"
        Me.colt19_3.FieldName = "t19"
        Me.colt19_3.Name = "colt19_3"
        Me.colt19_3.Visible = True
        Me.colt19_3.Width = 50
        Me.colt20_3.Caption = "t20"
        Me.colt20_3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt20_3.DisplayFormat.FormatString = "n2"
        Me.colt20_3.FieldName = "t20"
        Me.colt20_3.Name = "colt20_3"
        Me.colt20_3.Visible = True
        Me.colt20_3.Width = 50
        Me.colt21_3.Caption = "t21"
        Me.colt21_3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt21_3.DisplayFormat.FormatString = "n2"
        Me.colt21_3.FieldName = "t21"
        Me.colt21_3.Name = "colt21_3"
        Me.colt21_3.Visible = True
        Me.colt21_3.Width = 50
        Me.colt22_3.Caption = "t22"
        Me.colt22_3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt22_3.DisplayFormat.FormatString = "n2"
        Me.colt22_3.FieldName = "t22"
        Me.colt22_3.Name = "colt22_3"
        Me.colt22_3.Visible = True
        Me.colt22_3.Width = 50
        Me.colt23_3.Caption = "t23"
        Me.colt23_3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt23_3.DisplayFormat.FormatString = "n2"
        Me.colt23_3.FieldName = "t23"
        Me.colt23_3.Name = "colt23_3"
        Me.colt23_3.Visible = True
        Me.colt23_3.Width = 50
        Me.colt24_3.Caption = "t24"
        Me.colt24_3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt24_3.DisplayFormat.FormatString = "n2"
        Me.colt24_3.FieldName = "t24"
        Me.colt24_3.Name = "colt24_3"
        Me.colt24_3.Visible = True
        Me.colt24_3.Width = 50
        Me.colt25_3.Caption = "t25"
        Me.colt25_3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt25_3.DisplayFormat.FormatString = "n2"
        Me.colt25_3.FieldName = "t25"
        Me.colt25_3.Name = "colt25_3"
        Me.colt25_3.Visible = True
        Me.colt25_3.Width = 50
        Me.colt26_3.Caption = "t26"
        Me.colt26_3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt26_3.DisplayFormat.FormatString = "n2"
        Me.colt26_3.FieldName = "t26"
        Me.colt26_3.Name = "colt26_3"
        Me.colt26_3.Visible = True
        Me.colt26_3.Width = 50
        Me.colt27_3.Caption = "t27"
        Me.colt27_3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt27_3.DisplayFormat.FormatString = "n2"
        Me.colt27_3.FieldName = "t27"
        Me.colt27_3.Name = "colt27_3"
        Me.colt27_3.Visible = True
        Me.colt27_3.Width = 50
        Me.colt28_3.Caption = "t28"
        Me.colt28_3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt28_3.DisplayFormat.FormatString = "n2"
        Me.colt28_3.FieldName = "t28"
        Me.colt28_3.Name = "colt28_3"
        Me.colt28_3.Visible = True
        Me.colt28_3.Width = 50
        Me.colt29_3.Caption = "t29"
        Me.colt29_3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt29_3.DisplayFormat.FormatString = "n2"
        Me.colt29_3.FieldName = "t29"
        Me.colt29_3.Name = "colt29_3"
        Me.colt29_3.Visible = True
        Me.colt29_3.Width = 50
        Me.colt30_3.Caption = "t30"
        Me.colt30_3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt30_3.DisplayFormat.FormatString = "n2"
        Me.colt30_3.FieldName = "t30"
        Me.colt30_3.Name = "colt30_3"
        Me.colt30_3.Visible = True
        Me.colt30_3.Width = 50
        Me.colt31_3.Caption = "t31"
        Me.colt31_3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt31_3.DisplayFormat.FormatString = "n2"
        Me.colt31_3.FieldName = "t31"
        Me.colt31_3.Name = "colt31_3"
        Me.colt31_3.Visible = True
        Me.colt31_3.Width = 50
        Me.colt32_3.Caption = "t32"
        Me.colt32_3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt32_3.DisplayFormat.FormatString = "n2"
        Me.colt32_3.FieldName = "t32"
        Me.colt32_3.Name = "colt32_3"
        Me.colt32_3.Visible = True
        Me.colt32_3.Width = 50
        Me.colt33_3.Caption = "t33"
        Me.colt33_3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt33_3.DisplayFormat.FormatString = "n2"
        Me.colt33_3.FieldName = "t33"
        Me.colt33_3.Name = "colt33_3"
        Me.colt33_3.Visible = True
        Me.colt33_3.Width = 50
        Me.colt34_3.Caption = "t34"
        Me.colt34_3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt34_3.DisplayFormat.FormatString = "n2"
        Me.colt34_3.FieldName = "t34"
        Me.colt34_3.Name = "colt34_3"
        Me.colt34_3.Visible = True
        Me.colt34_3.Width = 50
        Me.colt35_3.Caption = "t35"
        Me.colt35_3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt35_3.DisplayFormat.FormatString = "n2"
        Me.colt35_3.FieldName = "t35"
        Me.colt35_3.Name = "colt35_3"
        Me.colt35_3.Visible = True
        Me.colt35_3.Width = 50
        Me.colt36_3.Caption = "t36"
        Me.colt36_3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt36_3.DisplayFormat.FormatString = "n2"
        Me.colt36_3.FieldName = "t36"
        Me.colt36_3.Name = "colt36_3"
        Me.colt36_3.Visible = True
        Me.colt36_3.Width = 50
        Me.colt37_3.Caption = "t37"
        Me.colt37_3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt37_3.DisplayFormat.FormatString = "n2"
        Me.colt37_3.FieldName = "t37"
        Me.colt37_3.Name = "colt37_3"
        Me.colt37_3.Visible = True
        Me.colt37_3.Width = 50
        Me.colt38_3.Caption = "t38"
        Me.colt38_3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt38_3.DisplayFormat.FormatString = "n2"
        Me.colt38_3.FieldName = "t38"
        Me.colt38_3.Name = "colt38_3"
        Me.colt38_3.Visible = True
        Me.colt38_3.Width = 50
        Me.colt39_3.Caption = "t39"
        Me.colt39_3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt39_3.DisplayFormat.FormatString = "n2"
        Me.colt39_3.FieldName = "t39"
        Me.colt39_3.Name = "colt39_3"
        Me.colt39_3.Visible = True
        Me.colt39_3.Width = 50
        Me.colt40_3.Caption = "t40"
        Me.colt40_3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt40_3.DisplayFormat.FormatString = "n2"
        Me.colt40_3.FieldName = "t40"
        Me.colt40_3.Name = "colt40_3"
        Me.colt40_3.Visible = True
        Me.colt40_3.Width = 50
        Me.colt41_3.Caption = "t41"
        Me.colt41_3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt41_3.DisplayFormat.FormatString = "n2"
        Me.colt41_3.FieldName = "t41"
        Me.colt41_3.Name = "colt41_3"
        Me.colt41_3.Visible = True
        Me.colt41_3.Width = 50
        Me.colt42_3.Caption = "t42"
        Me.colt42_3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt42_3.DisplayFormat.FormatString = "n2"
        Me.colt42_3.FieldName = "t42"
        Me.colt42_3.Name = "colt42_3"
        Me.colt42_3.Visible = True
        Me.colt42_3.Width = 50
        Me.colt43_3.Caption = "t43"
        Me.colt43_3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt43_3.DisplayFormat.FormatString = "n2"
        Me.colt43_3.FieldName = "t43"
        Me.colt43_3.Name = "colt43_3"
        Me.colt43_3.Visible = True
        Me.colt43_3.Width = 50
        Me.colt44_3.Caption = "t44"
        Me.colt44_3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt44_3.DisplayFormat.FormatString = "n2"
        Me.colt44_3.FieldName = "t44"
        Me.colt44_3.Name = "colt44_3"
        Me.colt44_3.Visible = True
        Me.colt44_3.Width = 50
        Me.colt45_3.Caption = "t45"
        Me.colt45_3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt45_3.DisplayFormat.FormatString = "n2"
        Me.colt45_3.FieldName = "t45"
        Me.colt45_3.Name = "colt45_3"
        Me.colt45_3.Visible = True
        Me.colt45_3.Width = 50
        Me.xgbMove.Caption = "Mating"
        Me.xgbMove.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colID3, Me.colSireID3, Me.colAnimal3, Me.colRelation1, Me.colInbreed3, Me.colMyostatinCarrierPerc_3})
        Me.xgbMove.Name = "xgbMove"
        Me.GridBand6.Caption = "Breeding values"
        Me.GridBand6.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colt1_3, Me.colt2_3, Me.colt3_3, Me.colt4_3, Me.colt5_3, Me.colt6_3, Me.colt7_3, Me.colt8_3, Me.colt9_3, Me.colt10_3, Me.colt11_3, Me.colt12_3, Me.colt13_3, Me.colt14_3, Me.colt15_3, Me.colt16_3, Me.colt17_3, Me.colt18_3, Me.colt19_3, Me.colt20_3, Me.colt21_3, Me.colt22_3, Me.colt23_3, Me.colt24_3, Me.colt25_3, Me.colt26_3, Me.colt27_3, Me.colt28_3, Me.colt29_3, Me.colt30_3, Me.colt31_3, Me.colt32_3, Me.colt33_3, Me.colt34_3, Me.colt35_3, Me.colt36_3, Me.colt37_3, Me.colt38_3, Me.colt39_3, Me.colt40_3, Me.colt41_3, Me.colt42_3, Me.colt43_3, Me.colt44_3, Me.colt45_3})
        Me.GridBand6.Name = "GridBand6"
        Me.xabgvMove.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.xgbMove, Me.GridBand6})
        Me.xabgvMove.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colID3, Me.colSireID3, Me.colAnimal3, Me.colRelation1, Me.colInbreed3, Me.colMyostatinCarrierPerc_3, Me.colt1_3, Me.colt2_3, Me.colt3_3, Me.colt4_3, Me.colt5_3, Me.colt6_3, Me.colt7_3, Me.colt8_3, Me.colt9_3, Me.colt10_3, Me.colt11_3, Me.colt12_3, Me.colt13_3, Me.colt14_3, Me.colt15_3, Me.colt16_3, Me.colt17_3, Me.colt18_3, Me.colt19_3, Me.colt20_3, Me.colt21_3, Me.colt22_3, Me.colt23_3, Me.colt24_3, Me.colt25_3, Me.colt26_3, Me.colt27_3, Me.colt28_3, Me.colt29_3, Me.colt30_3, Me.colt31_3, Me.colt32_3, Me.colt33_3, Me.colt34_3, Me.colt35_3, Me.colt36_3, Me.colt37_3, Me.colt38_3, Me.colt39_3, Me.colt40_3, Me.colt41_3, Me.colt42_3, Me.colt43_3, Me.colt44_3, Me.colt45_3})
        Me.xabgvMove.GridControl = Me.xGCMove
        Me.xabgvMove.Name = "xabgvMove"
        Me.xabgvMove.OptionsView.ShowGroupPanel = False
        Me.panGraphTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.panGraphTop.Name = "panGraphTop"
        Me.panGraphTop.Size = New System.Drawing.Size(990, 250)
        Me.Splitter2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Splitter2.Name = "Splitter2"
        Me.Splitter2.Size = New System.Drawing.Size(990, 4)
        Me.panGraphBottum.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panGraphBottum.Name = "panGraphBottum"
        Me.panGraphBottum.Size = New System.Drawing.Size(994, 320)
        Me.xchrResultEBVs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xchrResultEBVs.Name = "xchrResultEBVs"
        Me.xchrResultEBVs.TabIndex = 0
        Me.xchrResultEBVs.DataSource = Me.bsEBVs
        Me.xchrResultEBVs.SeriesDataMember = "SeriesName"
        Me.xchrResultEBVs.SeriesTemplate.ArgumentDataMember = "XStr"
        Me.xchrResultEBVs.SeriesTemplate.ValueDataMembers.AddRange(New String() {"Y"})
        Me.xchrResultEBVs.SeriesTemplate.View = New DevExpress.XtraCharts.SideBySideBarSeriesView()
        Me.xchrResultIndexes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xchrResultIndexes.Name = "xchrResultIndexes"
        Me.xchrResultIndexes.TabIndex = 0
        Me.xchrResultIndexes.DataSource = Me.bsEBVs
        Me.xchrResultIndexes.SeriesDataMember = "SeriesName"
        Me.xchrResultIndexes.SeriesTemplate.ArgumentDataMember = "XStr"
        Me.xchrResultIndexes.SeriesTemplate.ValueDataMembers.AddRange(New String() {"Y"})
        Me.xchrResultIndexes.SeriesTemplate.View = New DevExpress.XtraCharts.SideBySideBarSeriesView()
        Series1.ArgumentDataMember = "XStr"
        Series1.ValueDataMembers.AddRange(New String() {"Y2"})
        Me.xchrResultIndexes.Series.AddRange(New DevExpress.XtraCharts.Series() {Series1})
        Me.Controls.Add(Me.xtabMain)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Panel1.Controls.Add(Me.panAbout)
        Me.Panel1.Controls.Add(Me.xbtnPrint)
        Me.Panel1.Controls.Add(Me.xbtnEditBreedingPolicies)
        Me.Panel1.Controls.Add(Me.xluPolicy)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.lblModified)
        Me.Panel1.Controls.Add(Me.xtxtName)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.xbtnDelPolicyRun)
        Me.Panel1.Controls.Add(Me.xbtnAddPolicyRun)
        Me.Panel1.Controls.Add(Me.xluPolicyRun)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.panAbout.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.xbtnSave)
        Me.Panel2.Controls.Add(Me.xbtnExit)
        Me.Panel2.Controls.Add(Me.lblTime)
        Me.Panel2.Controls.Add(Me.xPG)
        Me.Panel2.Controls.Add(Me.lblProgressMessage)
        Me.Panel2.Controls.Add(Me.xbtnNext)
        Me.Panel2.Controls.Add(Me.xbtnPrev)
        Me.xtabBulls.Controls.Add(Me.panMalesRight)
        Me.xtabBulls.Controls.Add(Me.panMalesLeft)
        Me.panMalesLeft.Controls.Add(Me.xGCBulls)
        Me.panMalesLeft.Controls.Add(Me.PanelControl1)
        Me.PanelControl1.Controls.Add(Me.lblMales)
        Me.PanelControl1.Controls.Add(Me.Label3)
        Me.panMalesRight.Controls.Add(Me.PanelControl3)
        Me.panMalesRight.Controls.Add(Me.xlstBulls)
        Me.panMalesRight.Controls.Add(Me.PanelControl2)
        Me.panMalesRight.Controls.Add(Me.panMaleControls)
        Me.panMaleControls.Controls.Add(Me.xbtnSelNoMales2)
        Me.panMaleControls.Controls.Add(Me.xbtnSelAllMales2)
        Me.panMaleControls.Controls.Add(Me.xbtnSelNoMale)
        Me.panMaleControls.Controls.Add(Me.xbtnSelAllMale)
        Me.panMaleControls.Controls.Add(Me.xbtnSetMaxAll)
        Me.panMaleControls.Controls.Add(Me.xnumMaxAll)
        Me.panMaleControls.Controls.Add(Me.Label21)
        Me.panMaleControls.Controls.Add(Me.xbtnAddGroupMales)
        Me.panMaleControls.Controls.Add(Me.xbtnRemoveBulls)
        Me.panMaleControls.Controls.Add(Me.xbtnAddBulls)
        Me.panMaleControls.Controls.Add(Me.xluAvailBull)
        Me.panMaleControls.Controls.Add(Me.Label13)
        Me.PanelControl2.Controls.Add(Me.Label14)
        Me.xtabFemales.Controls.Add(Me.panFemalesRight)
        Me.xtabFemales.Controls.Add(Me.panFemalesLeft)
        Me.panFemalesLeft.Controls.Add(Me.xGCCows)
        Me.panFemalesLeft.Controls.Add(Me.PanelControl5)
        Me.PanelControl5.Controls.Add(Me.lblFemales)
        Me.PanelControl5.Controls.Add(Me.Label11)
        Me.panFemalesRight.Controls.Add(Me.PanelControl7)
        Me.panFemalesRight.Controls.Add(Me.xlstCows)
        Me.panFemalesRight.Controls.Add(Me.PanelControl6)
        Me.panFemalesRight.Controls.Add(Me.panFemaleControls)
        Me.panFemaleControls.Controls.Add(Me.Panel4)
        Me.panFemaleControls.Controls.Add(Me.xbtnRemoveGroupCow)
        Me.panFemaleControls.Controls.Add(Me.xbtnAddGroupCows)
        Me.panFemaleControls.Controls.Add(Me.xbtnRemoveCows)
        Me.panFemaleControls.Controls.Add(Me.xbtnAddCows)
        Me.panFemaleControls.Controls.Add(Me.xluAvailCow)
        Me.panFemaleControls.Controls.Add(Me.Label12)
        Me.Panel4.Controls.Add(Me.xbtnSelNoFemale2)
        Me.Panel4.Controls.Add(Me.xbtnSelAllFemale2)
        Me.Panel4.Controls.Add(Me.xbtnSelNoFemale)
        Me.Panel4.Controls.Add(Me.xbtnSelAllFemale)
        Me.PanelControl6.Controls.Add(Me.Label10)
        Me.xtabBlocks.Controls.Add(Me.xbtnRemoveBlocks)
        Me.xtabBlocks.Controls.Add(Me.xbtnAddBlocks)
        Me.xtabBlocks.Controls.Add(Me.xluBlockCow)
        Me.xtabBlocks.Controls.Add(Me.xluBlockBull)
        Me.xtabBlocks.Controls.Add(Me.xlstBlock)
        Me.xtabBlocks.Controls.Add(Me.Label9)
        Me.xtabBlocks.Controls.Add(Me.xlstBlockCows)
        Me.xtabBlocks.Controls.Add(Me.Label8)
        Me.xtabBlocks.Controls.Add(Me.xlstBlockBulls)
        Me.xtabBlocks.Controls.Add(Me.Label7)
        Me.xtabCalc.Controls.Add(Me.panStep3Bottom)
        Me.xtabCalc.Controls.Add(Me.Panel3)
        Me.Panel3.Controls.Add(Me.xbtnCalc)
        Me.Panel3.Controls.Add(Me.GroupControl4)
        Me.Panel3.Controls.Add(Me.xgrGenBlocks)
        Me.Panel3.Controls.Add(Me.GroupControl3)
        Me.GroupControl3.Controls.Add(Me.xnumP5)
        Me.GroupControl3.Controls.Add(Me.Label20)
        Me.GroupControl3.Controls.Add(Me.xnumP4)
        Me.GroupControl3.Controls.Add(Me.Label19)
        Me.GroupControl3.Controls.Add(Me.xnumP3)
        Me.GroupControl3.Controls.Add(Me.Label18)
        Me.GroupControl3.Controls.Add(Me.xnumP2)
        Me.GroupControl3.Controls.Add(Me.Label17)
        Me.GroupControl3.Controls.Add(Me.xnumP1)
        Me.GroupControl3.Controls.Add(Me.Label16)
        Me.xgrGenBlocks.Controls.Add(Me.Label26)
        Me.xgrGenBlocks.Controls.Add(Me.Label15)
        Me.xgrGenBlocks.Controls.Add(Me.xbtnMyostatinHelp)
        Me.xgrGenBlocks.Controls.Add(Me.xchkMyostatinHeifer)
        Me.xgrGenBlocks.Controls.Add(Me.Label27)
        Me.xgrGenBlocks.Controls.Add(Me.xluMyostatinPerc)
        Me.xgrGenBlocks.Controls.Add(Me.xchkMyostatinPerc)
        Me.xgrGenBlocks.Controls.Add(Me.xchkMateAll)
        Me.xgrGenBlocks.Controls.Add(Me.xchkBlockSection)
        Me.xgrGenBlocks.Controls.Add(Me.xchkBlockPregnant)
        Me.xgrGenBlocks.Controls.Add(Me.xchkMaxBreedValue)
        Me.xgrGenBlocks.Controls.Add(Me.xchkMinBreedValue)
        Me.xgrGenBlocks.Controls.Add(Me.xnumMaxCost)
        Me.xgrGenBlocks.Controls.Add(Me.xchkMaxCost)
        Me.xgrGenBlocks.Controls.Add(Me.xnumMaxBulls)
        Me.xgrGenBlocks.Controls.Add(Me.xchkMaxBulls)
        Me.xgrGenBlocks.Controls.Add(Me.xnumMaxChoice)
        Me.xgrGenBlocks.Controls.Add(Me.xchkBlockMaxChoice)
        Me.xgrGenBlocks.Controls.Add(Me.xnumMinTotalPropability)
        Me.xgrGenBlocks.Controls.Add(Me.xchkMinTotalPropability)
        Me.xgrGenBlocks.Controls.Add(Me.xnumMinTraitProp)
        Me.xgrGenBlocks.Controls.Add(Me.xchkMinTraitProp)
        Me.xgrGenBlocks.Controls.Add(Me.xnumInbreeding)
        Me.xgrGenBlocks.Controls.Add(Me.xchkInbreed)
        Me.GroupControl4.Controls.Add(Me.SimpleButton3)
        Me.GroupControl4.Controls.Add(Me.SimpleButton2)
        Me.GroupControl4.Controls.Add(Me.SimpleButton1)
        Me.GroupControl4.Controls.Add(Me.xchkGenetic)
        Me.GroupControl4.Controls.Add(Me.xchkVAR)
        Me.GroupControl4.Controls.Add(Me.xchkApproach2)
        Me.GroupControl4.Controls.Add(Me.xchkApproach1)
        Me.panStep3Bottom.Controls.Add(Me.xGCBlockHighLow)
        Me.panStep3Bottom.Controls.Add(Me.Label24)
        Me.panStep3Bottom.Controls.Add(Me.xchkShowAll)
        Me.panStep3Bottom.Controls.Add(Me.Label23)
        Me.xtabResults.Controls.Add(Me.xGCMain)
        Me.xtabResults.Controls.Add(Me.GroupControl2)
        Me.xtabResults.Controls.Add(Me.Panel5)
        Me.Panel5.Controls.Add(Me.lblAvgProp)
        Me.Panel5.Controls.Add(Me.Label22)
        Me.Panel5.Controls.Add(Me.lblTotalCost)
        Me.Panel5.Controls.Add(Me.Label25)
        Me.Panel5.Controls.Add(Me.xbtnReload)
        Me.Panel5.Controls.Add(Me.xbtnShowRawData)
        Me.Panel5.Controls.Add(Me.xtbnPrintSummary)
        Me.GroupControl2.Controls.Add(Me.lblFemaleNotUsed)
        Me.GroupControl2.Controls.Add(Me.Label44)
        Me.GroupControl2.Controls.Add(Me.lblFemaleUsed)
        Me.GroupControl2.Controls.Add(Me.Label43)
        Me.GroupControl2.Controls.Add(Me.lblMaleNotUsed)
        Me.GroupControl2.Controls.Add(Me.Label42)
        Me.GroupControl2.Controls.Add(Me.lblMaleUsed)
        Me.GroupControl2.Controls.Add(Me.Label41)
        Me.xtabMatings.Controls.Add(Me.panMatingsMain)
        Me.xtabMatings.Controls.Add(Me.Splitter1)
        Me.xtabMatings.Controls.Add(Me.panMatingsLeft)
        Me.panMatingsLeft.Controls.Add(Me.xtlCows)
        Me.panMatingsLeft.Controls.Add(Me.spitMatingHor)
        Me.panMatingsLeft.Controls.Add(Me.xtlBulls)
        Me.panMatingsMain.Controls.Add(Me.xGVMatings)
        Me.panMatingsMain.Controls.Add(Me.splitMatingVert)
        Me.panMatingsMain.Controls.Add(Me.panExactMatings)
        Me.panMatingsMain.Controls.Add(Me.panGraphGoalDeviation)
        Me.panGraphGoalDeviation.Controls.Add(Me.xchkShowBPTraits)
        Me.panGraphGoalDeviation.Controls.Add(Me.xtbnCollapseAll)
        Me.panGraphGoalDeviation.Controls.Add(Me.xbtnExpandAll)
        Me.panExactMatings.Controls.Add(Me.xGCMove)
        Me.panExactMatings.Controls.Add(Me.pangraphLeft)
        Me.pangraphLeft.Controls.Add(Me.xbtnHideMove)
        Me.pangraphLeft.Controls.Add(Me.Label4)
        Me.xtabGraphs.Controls.Add(Me.panGraphBottum)
        Me.xtabGraphs.Controls.Add(Me.Splitter2)
        Me.xtabGraphs.Controls.Add(Me.panGraphTop)
        Me.panGraphTop.Controls.Add(Me.xchrResultEBVs)
        Me.panGraphBottum.Controls.Add(Me.xchrResultIndexes)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Name = "xfrmPolicyRunSetup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mating Calculation"
        Me.Tag = "451"
        CType(Me.dsPolicyList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsPolicyRuns, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsPolicyRun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsBulls, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsCows, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsBlocks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsBullList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsCowList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsQA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsPriorities, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsTraitList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsGenomPerc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsCalc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsBullMatings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsCowMatings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsMatingList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsMoveMating, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsBPTraits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsResultSummary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsEBVs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEBVs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGenomPerc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsResultsSummary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTraitBlocks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xrchkBullUse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xrchkError, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xrchk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xrchk2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xrluAnimal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xrluCow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xrluAnimal2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xrluTrait, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xrluTrait2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xrluPriority, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xrluWeight2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xnumPriority, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xnumMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xnumMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xluPolicyRun.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xtxtName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xluPolicy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xPG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xtabMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panMalesLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panMalesRight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xGCBulls, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xGVBulls, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panMaleControls, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xluAvailBull.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xnumMaxAll.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panFemalesLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panFemalesRight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xGCCows, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xGVCows, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panFemaleControls, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xluAvailCow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xluBlockBull.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xluBlockCow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xnumP1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xnumP2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xnumP3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xnumP4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xnumP5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xgrGenBlocks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xchkInbreed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xnumInbreeding.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xchkMinTraitProp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xnumMinTraitProp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xchkMinTotalPropability.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xnumMinTotalPropability.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xchkBlockMaxChoice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xnumMaxChoice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xchkMaxBulls.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xnumMaxBulls.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xchkMaxCost.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xnumMaxCost.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xchkMinBreedValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xchkMaxBreedValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xchkBlockPregnant.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xchkBlockSection.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xchkMateAll.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xchkMyostatinPerc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xluMyostatinPerc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xchkMyostatinHeifer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xchkApproach1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xchkApproach2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xchkVAR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xchkGenetic.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xchkShowAll.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xGCBlockHighLow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xabgvBlockHighLow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xGCMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xabgvResultSummary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xtlBulls, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xtlCows, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xchkShowBPTraits.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xGVMatings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xabgvMatings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xGCMove, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xabgvMove, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xchrResultEBVs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xchrResultIndexes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.panAbout.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.xtabMain.ResumeLayout(False)
        Me.xtabBulls.ResumeLayout(False)
        Me.xtabFemales.ResumeLayout(False)
        Me.xtabBlocks.ResumeLayout(False)
        Me.xtabCalc.ResumeLayout(False)
        Me.xtabResults.ResumeLayout(False)
        Me.xtabMatings.ResumeLayout(False)
        Me.xtabGraphs.ResumeLayout(False)
        Me.panMalesLeft.ResumeLayout(False)
        Me.panMalesRight.ResumeLayout(False)
        Me.PanelControl1.ResumeLayout(False)
        Me.panMaleControls.ResumeLayout(False)
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl3.ResumeLayout(False)
        Me.panFemalesLeft.ResumeLayout(False)
        Me.panFemalesRight.ResumeLayout(False)
        Me.PanelControl5.ResumeLayout(False)
        Me.panFemaleControls.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.PanelControl6.ResumeLayout(False)
        Me.PanelControl7.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.GroupControl3.ResumeLayout(False)
        Me.xgrGenBlocks.ResumeLayout(False)
        Me.GroupControl4.ResumeLayout(False)
        Me.panStep3Bottom.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.GroupControl2.ResumeLayout(False)
        Me.panMatingsLeft.ResumeLayout(False)
        Me.panMatingsMain.ResumeLayout(False)
        Me.panGraphGoalDeviation.ResumeLayout(False)
        Me.panExactMatings.ResumeLayout(False)
        Me.pangraphLeft.ResumeLayout(False)
        Me.panGraphTop.ResumeLayout(False)
        Me.panGraphBottum.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

#End Region

End Class
