Partial Class xfrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Series1 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series("Minimum", New DevExpress.XtraCharts.LineSeriesView())
        Dim Series2 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series("Average", New DevExpress.XtraCharts.LineSeriesView())
        Dim Series3 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series("Maximum", New DevExpress.XtraCharts.LineSeriesView())
        Dim Series4 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series("Inbred %", New DevExpress.XtraCharts.SideBySideBarSeriesView())
        Dim Series5 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series("Average inbreeding %", New DevExpress.XtraCharts.SideBySideBarSeriesView())
        Dim Series6 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series("Animals", New DevExpress.XtraCharts.SideBySideBarSeriesView())
        Dim Series7 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series("Bull-cow pairs", New DevExpress.XtraCharts.SideBySideBarSeriesView())
        Me.components = New System.ComponentModel.Container()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.xbmFile = New DevExpress.XtraBars.BarSubItem()
        Me.xbmActions = New DevExpress.XtraBars.BarSubItem()
        Me.xbmOptions = New DevExpress.XtraBars.BarSubItem()
        Me.xbmAbout = New DevExpress.XtraBars.BarSubItem()
        Me.xbbiChangeHerd = New DevExpress.XtraBars.BarButtonItem()
        Me.xbbiCompact = New DevExpress.XtraBars.BarButtonItem()
        Me.xbbiBackup = New DevExpress.XtraBars.BarButtonItem()
        Me.xbbiEmptyHerd = New DevExpress.XtraBars.BarButtonItem()
        Me.xbbiEmptyDatabase = New DevExpress.XtraBars.BarButtonItem()
        Me.xbbiFExit = New DevExpress.XtraBars.BarButtonItem()
        Me.xbbiBreedingPolicies = New DevExpress.XtraBars.BarButtonItem()
        Me.xbbiCalcMatings = New DevExpress.XtraBars.BarButtonItem()
        Me.xbbiEditAnimals = New DevExpress.XtraBars.BarButtonItem()
        Me.xbbiCalcInbreeding = New DevExpress.XtraBars.BarButtonItem()
        Me.xbbiCalcRelationsships = New DevExpress.XtraBars.BarButtonItem()
        Me.xbbiRecalcRelations = New DevExpress.XtraBars.BarButtonItem()
        Me.xbciFilterEBVs = New DevExpress.XtraBars.BarButtonItem()
        Me.xbbiManual = New DevExpress.XtraBars.BarButtonItem()
        Me.xbbiRegistration = New DevExpress.XtraBars.BarButtonItem()
        Me.xbbiAbout = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.xbciFilterEBVType = New DevExpress.XtraBars.BarCheckItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.panTraits = New System.Windows.Forms.Panel()
        Me.panSelectSingleTrait = New System.Windows.Forms.Panel()
        Me.panSelectTraits = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.panInbreed1 = New System.Windows.Forms.Panel()
        Me.panIBParams = New System.Windows.Forms.Panel()
        Me.panInbreedGrid = New System.Windows.Forms.Panel()
        Me.panInbreed2 = New System.Windows.Forms.Panel()
        Me.panIB = New System.Windows.Forms.Panel()
        Me.panCIB = New System.Windows.Forms.Panel()
        Me.panCAvgIB = New System.Windows.Forms.Panel()
        Me.panCIBDist = New System.Windows.Forms.Panel()
        Me.panCRel = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.Splitter2 = New System.Windows.Forms.Splitter()
        Me.Splitter3 = New System.Windows.Forms.Splitter()
        Me.Splitter4 = New System.Windows.Forms.Splitter()
        Me.Splitter5 = New System.Windows.Forms.Splitter()
        Me.Splitter6 = New System.Windows.Forms.Splitter()
        Me.Splitter7 = New System.Windows.Forms.Splitter()
        Me.Splitter8 = New System.Windows.Forms.Splitter()
        Me.xluPolicies = New DevExpress.XtraEditors.LookUpEdit()
        Me.xluPolicyRun = New DevExpress.XtraEditors.LookUpEdit()
        Me.xluSingleTrait = New DevExpress.XtraEditors.LookUpEdit()
        Me.xbtnEditBreedingPolicies = New DevExpress.XtraEditors.SimpleButton()
        Me.xbtnBreedPolicyRuns = New DevExpress.XtraEditors.SimpleButton()
        Me.xbtnExit = New DevExpress.XtraEditors.SimpleButton()
        Me.xbtnChangeFilter = New DevExpress.XtraEditors.SimpleButton()
        Me.xbtnSelectAllTraits = New DevExpress.XtraEditors.SimpleButton()
        Me.xchkMales = New DevExpress.XtraEditors.CheckEdit()
        Me.xchkFemales = New DevExpress.XtraEditors.CheckEdit()
        Me.xchkBreedingBulls = New DevExpress.XtraEditors.CheckEdit()
        Me.xchkPolicyRunFilter = New DevExpress.XtraEditors.CheckEdit()
        Me.xchkGShowGeneral = New DevExpress.XtraEditors.CheckEdit()
        Me.xchkAhowBLUPAcc = New DevExpress.XtraEditors.CheckEdit()
        Me.xchkFilter = New DevExpress.XtraEditors.CheckEdit()
        Me.xchkPolicyTraits = New DevExpress.XtraEditors.CheckEdit()
        Me.xchkActive = New DevExpress.XtraEditors.CheckEdit()
        Me.xchkShowPolicyQuidelines = New DevExpress.XtraEditors.CheckEdit()
        Me.xchkActiveIB = New DevExpress.XtraEditors.CheckEdit()
        Me.xclTraits = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.xnumStartYear = New DevExpress.XtraEditors.SpinEdit()
        Me.xnumEndYear = New DevExpress.XtraEditors.SpinEdit()
        Me.xnumStartYearIB = New DevExpress.XtraEditors.SpinEdit()
        Me.xnumEndYearIB = New DevExpress.XtraEditors.SpinEdit()
        Me.xtabMain = New DevExpress.XtraTab.XtraTabControl()
        Me.xtabAnimals = New DevExpress.XtraTab.XtraTabPage()
        Me.xtabTraitsByYear = New DevExpress.XtraTab.XtraTabPage()
        Me.xtabInbreeding = New DevExpress.XtraTab.XtraTabPage()
        Me.xtabGraph = New DevExpress.XtraTab.XtraTabControl()
        Me.xtabAllGraph = New DevExpress.XtraTab.XtraTabPage()
        Me.xtabGraphSingle = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.xGCAvgs = New DevExpress.XtraGrid.GridControl()
        Me.xGCTraitByYear = New DevExpress.XtraGrid.GridControl()
        Me.xGCTraitByYearSingle = New DevExpress.XtraGrid.GridControl()
        Me.xGCInbreedYear = New DevExpress.XtraGrid.GridControl()
        Me.xabgvMain = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.xGVAvgs = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.xabgvInbreeding = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.xGVTraitsByYear = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.xGVTraitByYearSingle = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.xGBGeneral = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.xGBExtra = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.xgbBLUP = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.xgbInbreeeding = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colActive = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAnimal = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colStatus = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMale = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBreedingBull = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTypedBLUP = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBirthdate = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCalvingSeason = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDamID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSireID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colInbreed = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRegNumber = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPriSection = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSubSection = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumCalves = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPregnant = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colGroupCode = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cols1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cols2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cols3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cols4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cols5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cols6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cols7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cols8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cols9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cols10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cols11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cols12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt13 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola13 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cols13 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt14 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola14 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cols14 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt15 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola15 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cols15 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt16 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola16 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cols16 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt17 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola17 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cols17 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt18 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola18 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cols18 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt19 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola19 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cols19 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt20 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola20 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cols20 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt21 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola21 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cols21 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt22 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola22 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cols22 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt23 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola23 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cols23 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt24 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola24 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cols24 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt25 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola25 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cols25 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt26 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola26 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cols26 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt27 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola27 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cols27 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt28 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola28 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cols28 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt29 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola29 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cols29 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt30 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola30 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cols30 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt31 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola31 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cols31 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt32 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola32 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cols32 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt33 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola33 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cols33 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt34 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola34 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cols34 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt35 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola35 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cols35 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt36 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola36 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cols36 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt37 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola37 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cols37 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt38 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola38 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cols38 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt39 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola39 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cols39 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt40 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola40 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cols40 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt41 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola41 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cols41 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt42 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola42 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cols42 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt43 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola43 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cols43 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt44 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola44 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cols44 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt45 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola45 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cols45 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colYear = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNuminYear = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumInbred = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPercInbred = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAVGInbreed = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAverages = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSeries = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLegend = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colX = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNumAnimals = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colYMin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colYMid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colYMax = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStdDev = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLegend2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colX2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNumAnimals2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colYMin2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colYMid2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colYMax2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStdDev2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.xrchk = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.xrtxtBLUPValues = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.xrtxtBLUPAcc = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.xluAnimal = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.chrtTraits = New TorleVio.GenePro.ucChart()
        Me.xcSingleTrait = New DevExpress.XtraCharts.ChartControl()
        Me.xcIB = New DevExpress.XtraCharts.ChartControl()
        Me.xcAvgIB = New DevExpress.XtraCharts.ChartControl()
        Me.xcIBDist = New DevExpress.XtraCharts.ChartControl()
        Me.xcRel = New DevExpress.XtraCharts.ChartControl()
        Me.bsTraits = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsSingleTrait = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsIB = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsAvgIB = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsIBDist = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsRel = New System.Windows.Forms.BindingSource(Me.components)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.dsAnimals = New TorleVio.GenePro.dsAnimalDetails()
        Me.dsAverages = New TorleVio.GenePro.dsAnimalDetails()
        Me.dsBPTraits = New TorleVio.GenePro.dsBreedPolicyTraits()
        Me.dsTraitList = New TorleVio.GenePro.dsLists()
        Me.dsPolicyList = New TorleVio.GenePro.dsBreedPolicies()
        Me.dsPolicyRuns = New TorleVio.GenePro.dsBreedPolicies()
        Me.dsQA = New TorleVio.GenePro.dsQuickAnimals()
        Me.dsInbreed = New TorleVio.GenePro.dsInbreed()
        Me.dsChartTraits = New TorleVio.GenePro.dsChartData()
        Me.dsSingleTrait = New TorleVio.GenePro.dsChartData()
        Me.dsIB = New TorleVio.GenePro.dsChartData()
        Me.dsAvgIB = New TorleVio.GenePro.dsChartData()
        Me.dsIBDist = New TorleVio.GenePro.dsChartData()
        Me.dsRel = New TorleVio.GenePro.dsChartData()
        Me.oleCon = New System.Data.OleDb.OleDbConnection()
        Me.daAnimals = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.daBPTraits = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsAnimals, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsAverages, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsBPTraits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsTraitList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsPolicyList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsPolicyRuns, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsQA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInbreed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsChartTraits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsSingleTrait, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsIB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsAvgIB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsIBDist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsRel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xtabMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xtabGraph, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xabgvMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xrchk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xrtxtBLUPValues, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xrtxtBLUPAcc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xluAnimal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xGCAvgs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xGVAvgs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xGCTraitByYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xGVTraitsByYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xGCTraitByYearSingle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xGVTraitByYearSingle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xGCInbreedYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xabgvInbreeding, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xclTraits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xluPolicies.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xluPolicyRun.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xluSingleTrait.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xchkMales.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xchkFemales.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xchkBreedingBulls.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xchkPolicyRunFilter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xchkGShowGeneral.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xchkAhowBLUPAcc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xchkFilter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xchkPolicyTraits.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xchkActive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xchkShowPolicyQuidelines.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xchkActiveIB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xnumStartYear.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xnumEndYear.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xnumStartYearIB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xnumEndYearIB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xcSingleTrait, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xcIB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xcAvgIB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xcIBDist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xcRel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTraits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsSingleTrait, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsIB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsAvgIB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsIBDist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsRel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.panTraits.SuspendLayout()
        Me.panSelectSingleTrait.SuspendLayout()
        Me.panSelectTraits.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.panInbreed1.SuspendLayout()
        Me.panIBParams.SuspendLayout()
        Me.panInbreedGrid.SuspendLayout()
        Me.panInbreed2.SuspendLayout()
        Me.panIB.SuspendLayout()
        Me.panCIB.SuspendLayout()
        Me.panCAvgIB.SuspendLayout()
        Me.panCIBDist.SuspendLayout()
        Me.panCRel.SuspendLayout()
        Me.xtabAnimals.SuspendLayout()
        Me.xtabTraitsByYear.SuspendLayout()
        Me.xtabInbreeding.SuspendLayout()
        Me.xtabAllGraph.SuspendLayout()
        Me.xtabGraphSingle.SuspendLayout()
        Me.SuspendLayout()
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.xbmFile, Me.xbmActions, Me.xbmOptions, Me.xbmAbout, Me.xbbiChangeHerd, Me.xbbiCompact, Me.xbbiBackup, Me.xbbiEmptyHerd, Me.xbbiEmptyDatabase, Me.xbbiFExit, Me.xbbiBreedingPolicies, Me.xbbiCalcMatings, Me.xbbiEditAnimals, Me.xbbiCalcInbreeding, Me.xbbiCalcRelationsships, Me.xbbiRecalcRelations, Me.xbciFilterEBVType, Me.xbciFilterEBVs, Me.xbbiManual, Me.xbbiRegistration, Me.xbbiAbout, Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4})
        Me.BarManager1.MainMenu = Me.Bar1
        Me.Bar1.BarName = "Main menu"
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.xbmFile), New DevExpress.XtraBars.LinkPersistInfo(Me.xbmActions), New DevExpress.XtraBars.LinkPersistInfo(Me.xbmOptions), New DevExpress.XtraBars.LinkPersistInfo(Me.xbmAbout)})
        Me.Bar1.Text = "Main menu"
        Me.xbmFile.Caption = "&File"
        Me.xbmFile.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.xbbiChangeHerd), New DevExpress.XtraBars.LinkPersistInfo(Me.xbbiCompact, True), New DevExpress.XtraBars.LinkPersistInfo(Me.xbbiBackup), New DevExpress.XtraBars.LinkPersistInfo(Me.xbbiEmptyHerd, True), New DevExpress.XtraBars.LinkPersistInfo(Me.xbbiEmptyDatabase), New DevExpress.XtraBars.LinkPersistInfo(Me.xbbiFExit, True)})
        Me.xbmFile.Name = "xbmFile"
        Me.xbmFile.Tag = "429"
        Me.xbmActions.Caption = "&Actions"
        Me.xbmActions.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.xbbiBreedingPolicies), New DevExpress.XtraBars.LinkPersistInfo(Me.xbbiCalcMatings), New DevExpress.XtraBars.LinkPersistInfo(Me.xbbiEditAnimals, True), New DevExpress.XtraBars.LinkPersistInfo(Me.xbbiCalcInbreeding, True), New DevExpress.XtraBars.LinkPersistInfo(Me.xbbiCalcRelationsships), New DevExpress.XtraBars.LinkPersistInfo(Me.xbbiRecalcRelations)})
        Me.xbmActions.Name = "xbmActions"
        Me.xbmActions.Tag = "430"
        Me.xbmOptions.Caption = "&Options"
        Me.xbmOptions.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.xbciFilterEBVType), New DevExpress.XtraBars.LinkPersistInfo(Me.xbciFilterEBVs)})
        Me.xbmOptions.Name = "xbmOptions"
        Me.xbmOptions.Tag = "431"
        Me.xbmAbout.Caption = "A&bout"
        Me.xbmAbout.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.xbbiManual), New DevExpress.XtraBars.LinkPersistInfo(Me.xbbiRegistration, True), New DevExpress.XtraBars.LinkPersistInfo(Me.xbbiAbout)})
        Me.xbmAbout.Name = "xbmAbout"
        Me.xbmAbout.Tag = "432"
        Me.xbbiChangeHerd.Caption = "Change Active Herd..."
        Me.xbbiChangeHerd.Name = "xbbiChangeHerd"
        Me.xbbiChangeHerd.Tag = "433"
        Me.xbbiCompact.Caption = "Compact && Repair Database"
        Me.xbbiCompact.Name = "xbbiCompact"
        Me.xbbiCompact.Tag = "434"
        Me.xbbiBackup.Caption = "Backup Database"
        Me.xbbiBackup.Name = "xbbiBackup"
        Me.xbbiBackup.Tag = "435"
        Me.xbbiEmptyHerd.Caption = "Empty Current Herd..."
        Me.xbbiEmptyHerd.Name = "xbbiEmptyHerd"
        Me.xbbiEmptyHerd.Tag = "436"
        Me.xbbiEmptyDatabase.Caption = "Empty Database..."
        Me.xbbiEmptyDatabase.Name = "xbbiEmptyDatabase"
        Me.xbbiEmptyDatabase.Tag = "437"
        Me.xbbiFExit.Caption = "E&xit"
        Me.xbbiFExit.Name = "xbbiFExit"
        Me.xbbiFExit.Tag = "438"
        Me.xbbiBreedingPolicies.Caption = "Breeding Policies..."
        Me.xbbiBreedingPolicies.Name = "xbbiBreedingPolicies"
        Me.xbbiBreedingPolicies.Tag = "439"
        Me.xbbiCalcMatings.Caption = "Mating Calculations..."
        Me.xbbiCalcMatings.Name = "xbbiCalcMatings"
        Me.xbbiCalcMatings.Tag = "440"
        Me.xbbiEditAnimals.Caption = "Add, Edit && Delete Animals not in Herd..."
        Me.xbbiEditAnimals.Name = "xbbiEditAnimals"
        Me.xbbiEditAnimals.Tag = "441"
        Me.xbbiCalcInbreeding.Caption = "Calculate Inbreeding"
        Me.xbbiCalcInbreeding.Name = "xbbiCalcInbreeding"
        Me.xbbiCalcInbreeding.Tag = "442"
        Me.xbbiCalcRelationsships.Caption = "Calculate Relationships"
        Me.xbbiCalcRelationsships.Name = "xbbiCalcRelationsships"
        Me.xbbiCalcRelationsships.Tag = "443"
        Me.xbbiRecalcRelations.Caption = "Recalculate All Relationships"
        Me.xbbiRecalcRelations.Name = "xbbiRecalcRelations"
        Me.xbbiRecalcRelations.Tag = "444"
        Me.xbciFilterEBVType.Caption = "List Only Policies of the Herd's EBV Type"
        Me.xbciFilterEBVType.Name = "xbciFilterEBVType"
        Me.xbciFilterEBVType.Tag = "445"
        Me.xbciFilterEBVs.Caption = "Breeding Value Display Options..."
        Me.xbciFilterEBVs.Name = "xbciFilterEBVs"
        Me.xbciFilterEBVs.Tag = "446"
        Me.xbbiManual.Caption = "Manual"
        Me.xbbiManual.Name = "xbbiManual"
        Me.xbbiManual.Tag = "427"
        Me.xbbiRegistration.Caption = "Registration..."
        Me.xbbiRegistration.Name = "xbbiRegistration"
        Me.xbbiRegistration.Tag = "447"
        Me.xbbiAbout.Caption = "About GenePro..."
        Me.xbbiAbout.Name = "xbbiAbout"
        Me.xbbiAbout.Tag = "448"
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem1.Name = "BarButtonItem1"
        Me.BarButtonItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem2.Name = "BarButtonItem2"
        Me.BarButtonItem2.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.BarButtonItem3.Name = "BarButtonItem3"
        Me.BarButtonItem3.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.BarButtonItem4.Caption = "Set Test Values"
        Me.BarButtonItem4.Name = "BarButtonItem4"
        Me.BarButtonItem4.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Name = "barDockControlTop"
        Me.barDockControlTop.Size = New System.Drawing.Size(1016, 24)
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Name = "barDockControlBottom"
        Me.barDockControlBottom.Size = New System.Drawing.Size(1016, 0)
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Name = "barDockControlLeft"
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 682)
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Name = "barDockControlRight"
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 682)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.xluPolicies)
        Me.Panel2.Controls.Add(Me.xbtnEditBreedingPolicies)
        Me.Panel2.Controls.Add(Me.xbtnBreedPolicyRuns)
        Me.Panel2.Controls.Add(Me.xbtnExit)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1016, 34)
        Me.Panel2.TabIndex = 0
        Me.Label1.Location = New System.Drawing.Point(6, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 16)
        Me.Label1.Tag = "449"
        Me.Label1.Text = "Breeding policy:"
        Me.xluPolicies.Location = New System.Drawing.Point(102, 6)
        Me.xluPolicies.Name = "xluPolicies"
        Me.xluPolicies.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.xluPolicies.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name", "Name")})
        Me.xluPolicies.Properties.DataSource = Me.dsPolicyList.BreedPolicies
        Me.xluPolicies.Properties.DisplayMember = "Name"
        Me.xluPolicies.Properties.NullText = ""
        Me.xluPolicies.Properties.ValueMember = "ID"
        Me.xluPolicies.Size = New System.Drawing.Size(260, 20)
        Me.xluPolicies.TabIndex = 1
        Me.xbtnEditBreedingPolicies.Location = New System.Drawing.Point(368, 3)
        Me.xbtnEditBreedingPolicies.Name = "xbtnEditBreedingPolicies"
        Me.xbtnEditBreedingPolicies.Size = New System.Drawing.Size(130, 27)
        Me.xbtnEditBreedingPolicies.TabIndex = 2
        Me.xbtnEditBreedingPolicies.Tag = "450"
        Me.xbtnEditBreedingPolicies.Text = "Breeding Policies"
        Me.xbtnBreedPolicyRuns.Location = New System.Drawing.Point(504, 3)
        Me.xbtnBreedPolicyRuns.Name = "xbtnBreedPolicyRuns"
        Me.xbtnBreedPolicyRuns.Size = New System.Drawing.Size(150, 27)
        Me.xbtnBreedPolicyRuns.TabIndex = 3
        Me.xbtnBreedPolicyRuns.Tag = "451"
        Me.xbtnBreedPolicyRuns.Text = "Mating Calculations"
        Me.xbtnExit.Dock = System.Windows.Forms.DockStyle.Right
        Me.xbtnExit.Name = "xbtnExit"
        Me.xbtnExit.Size = New System.Drawing.Size(100, 34)
        Me.xbtnExit.TabIndex = 4
        Me.xbtnExit.Tag = "44"
        Me.xbtnExit.Text = "Exit"
        Me.Panel3.Controls.Add(Me.xchkMales)
        Me.Panel3.Controls.Add(Me.xchkFemales)
        Me.Panel3.Controls.Add(Me.xchkBreedingBulls)
        Me.Panel3.Controls.Add(Me.xchkPolicyRunFilter)
        Me.Panel3.Controls.Add(Me.xluPolicyRun)
        Me.Panel3.Controls.Add(Me.xchkGShowGeneral)
        Me.Panel3.Controls.Add(Me.xchkAhowBLUPAcc)
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1016, 30)
        Me.Panel3.TabIndex = 1
        Me.xchkMales.Location = New System.Drawing.Point(6, 5)
        Me.xchkMales.Name = "xchkMales"
        Me.xchkMales.Properties.Caption = "Males"
        Me.xchkMales.Size = New System.Drawing.Size(70, 19)
        Me.xchkMales.TabIndex = 0
        Me.xchkMales.Tag = "452"
        Me.xchkFemales.Location = New System.Drawing.Point(80, 5)
        Me.xchkFemales.Name = "xchkFemales"
        Me.xchkFemales.Properties.Caption = "Females"
        Me.xchkFemales.Size = New System.Drawing.Size(80, 19)
        Me.xchkFemales.TabIndex = 1
        Me.xchkFemales.Tag = "453"
        Me.xchkBreedingBulls.Location = New System.Drawing.Point(164, 5)
        Me.xchkBreedingBulls.Name = "xchkBreedingBulls"
        Me.xchkBreedingBulls.Properties.Caption = "Breeding bulls"
        Me.xchkBreedingBulls.Size = New System.Drawing.Size(110, 19)
        Me.xchkBreedingBulls.TabIndex = 2
        Me.xchkBreedingBulls.Tag = "454"
        Me.xchkPolicyRunFilter.Location = New System.Drawing.Point(284, 5)
        Me.xchkPolicyRunFilter.Name = "xchkPolicyRunFilter"
        Me.xchkPolicyRunFilter.Properties.Caption = "Animals of mating calculation:"
        Me.xchkPolicyRunFilter.Size = New System.Drawing.Size(180, 19)
        Me.xchkPolicyRunFilter.TabIndex = 3
        Me.xchkPolicyRunFilter.Tag = "455"
        Me.xluPolicyRun.Enabled = False
        Me.xluPolicyRun.Location = New System.Drawing.Point(466, 4)
        Me.xluPolicyRun.Name = "xluPolicyRun"
        Me.xluPolicyRun.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.xluPolicyRun.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name", "Name")})
        Me.xluPolicyRun.Properties.DataSource = Me.dsPolicyRuns.BreedPolicies
        Me.xluPolicyRun.Properties.DisplayMember = "Name"
        Me.xluPolicyRun.Properties.NullText = ""
        Me.xluPolicyRun.Properties.ValueMember = "ID"
        Me.xluPolicyRun.Size = New System.Drawing.Size(200, 20)
        Me.xluPolicyRun.TabIndex = 4
        Me.xchkGShowGeneral.Location = New System.Drawing.Point(676, 5)
        Me.xchkGShowGeneral.Name = "xchkGShowGeneral"
        Me.xchkGShowGeneral.Properties.Caption = "Show general information"
        Me.xchkGShowGeneral.Size = New System.Drawing.Size(170, 19)
        Me.xchkGShowGeneral.TabIndex = 5
        Me.xchkGShowGeneral.Checked = True
        Me.xchkGShowGeneral.Tag = "456"
        Me.xchkAhowBLUPAcc.Location = New System.Drawing.Point(850, 5)
        Me.xchkAhowBLUPAcc.Name = "xchkAhowBLUPAcc"
        Me.xchkAhowBLUPAcc.Properties.Caption = "Show accuracies"
        Me.xchkAhowBLUPAcc.Size = New System.Drawing.Size(130, 19)
        Me.xchkAhowBLUPAcc.TabIndex = 6
        Me.xchkAhowBLUPAcc.Tag = "457"
        Me.Panel4.Controls.Add(Me.xchkFilter)
        Me.Panel4.Controls.Add(Me.xbtnChangeFilter)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(210, 30)
        Me.Panel4.TabIndex = 7
        Me.xchkFilter.Location = New System.Drawing.Point(4, 5)
        Me.xchkFilter.Name = "xchkFilter"
        Me.xchkFilter.Properties.Caption = "Filter"
        Me.xchkFilter.Size = New System.Drawing.Size(80, 19)
        Me.xchkFilter.TabIndex = 0
        Me.xchkFilter.Tag = "458"
        Me.xbtnChangeFilter.Location = New System.Drawing.Point(88, 2)
        Me.xbtnChangeFilter.Name = "xbtnChangeFilter"
        Me.xbtnChangeFilter.Size = New System.Drawing.Size(116, 25)
        Me.xbtnChangeFilter.TabIndex = 1
        Me.xbtnChangeFilter.Tag = "459"
        Me.xbtnChangeFilter.Text = "Change Filter..."
        Me.panTraits.Controls.Add(Me.panSelectTraits)
        Me.panTraits.Controls.Add(Me.panSelectSingleTrait)
        Me.panTraits.Dock = System.Windows.Forms.DockStyle.Left
        Me.panTraits.Name = "panTraits"
        Me.panTraits.Size = New System.Drawing.Size(220, 594)
        Me.panTraits.TabIndex = 2
        Me.panSelectSingleTrait.Controls.Add(Me.xluSingleTrait)
        Me.panSelectSingleTrait.Controls.Add(Me.Label11)
        Me.panSelectSingleTrait.Dock = System.Windows.Forms.DockStyle.Top
        Me.panSelectSingleTrait.Name = "panSelectSingleTrait"
        Me.panSelectSingleTrait.Size = New System.Drawing.Size(220, 44)
        Me.panSelectSingleTrait.TabIndex = 0
        Me.panSelectSingleTrait.Visible = False
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(220, 20)
        Me.Label11.Tag = "460"
        Me.Label11.Text = "Trait:"
        Me.xluSingleTrait.Dock = System.Windows.Forms.DockStyle.Top
        Me.xluSingleTrait.Name = "xluSingleTrait"
        Me.xluSingleTrait.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.xluSingleTrait.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Description", "Trait")})
        Me.xluSingleTrait.Properties.DataSource = Me.dsTraitList.Lists
        Me.xluSingleTrait.Properties.DisplayMember = "Description"
        Me.xluSingleTrait.Properties.NullText = ""
        Me.xluSingleTrait.Properties.ValueMember = "ID"
        Me.xluSingleTrait.Size = New System.Drawing.Size(220, 20)
        Me.xluSingleTrait.TabIndex = 1
        Me.panSelectTraits.Controls.Add(Me.xclTraits)
        Me.panSelectTraits.Controls.Add(Me.xchkPolicyTraits)
        Me.panSelectTraits.Controls.Add(Me.Label2)
        Me.panSelectTraits.Controls.Add(Me.xbtnSelectAllTraits)
        Me.panSelectTraits.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panSelectTraits.Name = "panSelectTraits"
        Me.panSelectTraits.Size = New System.Drawing.Size(220, 550)
        Me.panSelectTraits.TabIndex = 1
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(220, 20)
        Me.Label2.Tag = "461"
        Me.Label2.Text = "Traits:"
        Me.xchkPolicyTraits.Dock = System.Windows.Forms.DockStyle.Top
        Me.xchkPolicyTraits.Name = "xchkPolicyTraits"
        Me.xchkPolicyTraits.Properties.Caption = "Traits of the breeding policy"
        Me.xchkPolicyTraits.Size = New System.Drawing.Size(220, 19)
        Me.xchkPolicyTraits.TabIndex = 0
        Me.xchkPolicyTraits.Tag = "462"
        Me.xclTraits.DataSource = Me.bsTraits
        Me.xclTraits.DisplayMember = "Description"
        Me.xclTraits.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xclTraits.Name = "xclTraits"
        Me.xclTraits.Size = New System.Drawing.Size(220, 484)
        Me.xclTraits.TabIndex = 1
        Me.xclTraits.ValueMember = "ID"
        Me.xbtnSelectAllTraits.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.xbtnSelectAllTraits.Name = "xbtnSelectAllTraits"
        Me.xbtnSelectAllTraits.Size = New System.Drawing.Size(220, 27)
        Me.xbtnSelectAllTraits.TabIndex = 2
        Me.xbtnSelectAllTraits.Tag = "463"
        Me.xbtnSelectAllTraits.Text = "Select All Traits"
        Me.bsTraits.DataMember = "Lists"
        Me.bsTraits.DataSource = Me.dsTraitList
        Me.Splitter1.Location = New System.Drawing.Point(220, 88)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(4, 594)
        Me.Splitter1.TabStop = False
        Me.xtabMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xtabMain.Name = "xtabMain"
        Me.xtabMain.Size = New System.Drawing.Size(792, 594)
        Me.xtabMain.TabIndex = 3
        Me.xtabMain.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xtabAnimals, Me.xtabTraitsByYear, Me.xtabInbreeding})
        Me.xtabMain.SelectedTabPage = Me.xtabAnimals
        Me.xtabAnimals.Controls.Add(Me.GridControl1)
        Me.xtabAnimals.Controls.Add(Me.Splitter2)
        Me.xtabAnimals.Controls.Add(Me.xGCAvgs)
        Me.xtabAnimals.Name = "xtabAnimals"
        Me.xtabAnimals.Tag = "464"
        Me.xtabAnimals.Text = "Animals"
        Me.GridControl1.DataSource = Me.dsAnimals.AnimalDetails
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.xabgvMain
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.xrchk, Me.xrtxtBLUPValues, Me.xrtxtBLUPAcc, Me.xluAnimal})
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.xabgvMain})
        Me.xabgvMain.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.xGBGeneral, Me.xGBExtra, Me.xgbBLUP})
        Me.xabgvMain.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colActive, Me.colAnimal, Me.colStatus, Me.colMale, Me.colBreedingBull, Me.colID, Me.colTypedBLUP, Me.colBirthdate, Me.colCalvingSeason, Me.colDamID, Me.colSireID, Me.colInbreed, Me.colRegNumber, Me.colPriSection, Me.colSubSection, Me.colNumCalves, Me.colPregnant, Me.colGroupCode, Me.colt1, Me.cola1, Me.cols1, Me.colt2, Me.cola2, Me.cols2, Me.colt3, Me.cola3, Me.cols3, Me.colt4, Me.cola4, Me.cols4, Me.colt5, Me.cola5, Me.cols5, Me.colt6, Me.cola6, Me.cols6, Me.colt7, Me.cola7, Me.cols7, Me.colt8, Me.cola8, Me.cols8, Me.colt9, Me.cola9, Me.cols9, Me.colt10, Me.cola10, Me.cols10, Me.colt11, Me.cola11, Me.cols11, Me.colt12, Me.cola12, Me.cols12, Me.colt13, Me.cola13, Me.cols13, Me.colt14, Me.cola14, Me.cols14, Me.colt15, Me.cola15, Me.cols15, Me.colt16, Me.cola16, Me.cols16, Me.colt17, Me.cola17, Me.cols17, Me.colt18, Me.cola18, Me.cols18, Me.colt19, Me.cola19, Me.cols19, Me.colt20, Me.cola20, Me.cols20, Me.colt21, Me.cola21, Me.cols21, Me.colt22, Me.cola22, Me.cols22, Me.colt23, Me.cola23, Me.cols23, Me.colt24, Me.cola24, Me.cols24, Me.colt25, Me.cola25, Me.cols25, Me.colt26, Me.cola26, Me.cols26, Me.colt27, Me.cola27, Me.cols27, Me.colt28, Me.cola28, Me.cols28, Me.colt29, Me.cola29, Me.cols29, Me.colt30, Me.cola30, Me.cols30, Me.colt31, Me.cola31, Me.cols31, Me.colt32, Me.cola32, Me.cols32, Me.colt33, Me.cola33, Me.cols33, Me.colt34, Me.cola34, Me.cols34, Me.colt35, Me.cola35, Me.cols35, Me.colt36, Me.cola36, Me.cols36, Me.colt37, Me.cola37, Me.cols37, Me.colt38, Me.cola38, Me.cols38, Me.colt39, Me.cola39, Me.cols39, Me.colt40, Me.cola40, Me.cols40, Me.colt41, Me.cola41, Me.cols41, Me.colt42, Me.cola42, Me.cols42, Me.colt43, Me.cola43, Me.cols43, Me.colt44, Me.cola44, Me.cols44, Me.colt45, Me.cola45, Me.cols45})
        Me.xGBGeneral.Columns.Add(Me.colActive)
        Me.xGBGeneral.Columns.Add(Me.colAnimal)
        Me.xGBGeneral.Columns.Add(Me.colStatus)
        Me.xGBGeneral.Columns.Add(Me.colMale)
        Me.xGBGeneral.Columns.Add(Me.colBreedingBull)
        Me.xGBGeneral.Columns.Add(Me.colID)
        Me.xGBGeneral.Columns.Add(Me.colTypedBLUP)
        Me.xGBExtra.Columns.Add(Me.colBirthdate)
        Me.xGBExtra.Columns.Add(Me.colCalvingSeason)
        Me.xGBExtra.Columns.Add(Me.colDamID)
        Me.xGBExtra.Columns.Add(Me.colSireID)
        Me.xGBExtra.Columns.Add(Me.colInbreed)
        Me.xGBExtra.Columns.Add(Me.colRegNumber)
        Me.xGBExtra.Columns.Add(Me.colPriSection)
        Me.xGBExtra.Columns.Add(Me.colSubSection)
        Me.xGBExtra.Columns.Add(Me.colNumCalves)
        Me.xGBExtra.Columns.Add(Me.colPregnant)
        Me.xGBExtra.Columns.Add(Me.colGroupCode)
        Me.xgbBLUP.Columns.Add(Me.colt1)
        Me.xgbBLUP.Columns.Add(Me.cola1)
        Me.xgbBLUP.Columns.Add(Me.cols1)
        Me.xgbBLUP.Columns.Add(Me.colt2)
        Me.xgbBLUP.Columns.Add(Me.cola2)
        Me.xgbBLUP.Columns.Add(Me.cols2)
        Me.xgbBLUP.Columns.Add(Me.colt3)
        Me.xgbBLUP.Columns.Add(Me.cola3)
        Me.xgbBLUP.Columns.Add(Me.cols3)
        Me.xgbBLUP.Columns.Add(Me.colt4)
        Me.xgbBLUP.Columns.Add(Me.cola4)
        Me.xgbBLUP.Columns.Add(Me.cols4)
        Me.xgbBLUP.Columns.Add(Me.colt5)
        Me.xgbBLUP.Columns.Add(Me.cola5)
        Me.xgbBLUP.Columns.Add(Me.cols5)
        Me.xgbBLUP.Columns.Add(Me.colt6)
        Me.xgbBLUP.Columns.Add(Me.cola6)
        Me.xgbBLUP.Columns.Add(Me.cols6)
        Me.xgbBLUP.Columns.Add(Me.colt7)
        Me.xgbBLUP.Columns.Add(Me.cola7)
        Me.xgbBLUP.Columns.Add(Me.cols7)
        Me.xgbBLUP.Columns.Add(Me.colt8)
        Me.xgbBLUP.Columns.Add(Me.cola8)
        Me.xgbBLUP.Columns.Add(Me.cols8)
        Me.xgbBLUP.Columns.Add(Me.colt9)
        Me.xgbBLUP.Columns.Add(Me.cola9)
        Me.xgbBLUP.Columns.Add(Me.cols9)
        Me.xgbBLUP.Columns.Add(Me.colt10)
        Me.xgbBLUP.Columns.Add(Me.cola10)
        Me.xgbBLUP.Columns.Add(Me.cols10)
        Me.xgbBLUP.Columns.Add(Me.colt11)
        Me.xgbBLUP.Columns.Add(Me.cola11)
        Me.xgbBLUP.Columns.Add(Me.cols11)
        Me.xgbBLUP.Columns.Add(Me.colt12)
        Me.xgbBLUP.Columns.Add(Me.cola12)
        Me.xgbBLUP.Columns.Add(Me.cols12)
        Me.xgbBLUP.Columns.Add(Me.colt13)
        Me.xgbBLUP.Columns.Add(Me.cola13)
        Me.xgbBLUP.Columns.Add(Me.cols13)
        Me.xgbBLUP.Columns.Add(Me.colt14)
        Me.xgbBLUP.Columns.Add(Me.cola14)
        Me.xgbBLUP.Columns.Add(Me.cols14)
        Me.xgbBLUP.Columns.Add(Me.colt15)
        Me.xgbBLUP.Columns.Add(Me.cola15)
        Me.xgbBLUP.Columns.Add(Me.cols15)
        Me.xgbBLUP.Columns.Add(Me.colt16)
        Me.xgbBLUP.Columns.Add(Me.cola16)
        Me.xgbBLUP.Columns.Add(Me.cols16)
        Me.xgbBLUP.Columns.Add(Me.colt17)
        Me.xgbBLUP.Columns.Add(Me.cola17)
        Me.xgbBLUP.Columns.Add(Me.cols17)
        Me.xgbBLUP.Columns.Add(Me.colt18)
        Me.xgbBLUP.Columns.Add(Me.cola18)
        Me.xgbBLUP.Columns.Add(Me.cols18)
        Me.xgbBLUP.Columns.Add(Me.colt19)
        Me.xgbBLUP.Columns.Add(Me.cola19)
        Me.xgbBLUP.Columns.Add(Me.cols19)
        Me.xgbBLUP.Columns.Add(Me.colt20)
        Me.xgbBLUP.Columns.Add(Me.cola20)
        Me.xgbBLUP.Columns.Add(Me.cols20)
        Me.xgbBLUP.Columns.Add(Me.colt21)
        Me.xgbBLUP.Columns.Add(Me.cola21)
        Me.xgbBLUP.Columns.Add(Me.cols21)
        Me.xgbBLUP.Columns.Add(Me.colt22)
        Me.xgbBLUP.Columns.Add(Me.cola22)
        Me.xgbBLUP.Columns.Add(Me.cols22)
        Me.xgbBLUP.Columns.Add(Me.colt23)
        Me.xgbBLUP.Columns.Add(Me.cola23)
        Me.xgbBLUP.Columns.Add(Me.cols23)
        Me.xgbBLUP.Columns.Add(Me.colt24)
        Me.xgbBLUP.Columns.Add(Me.cola24)
        Me.xgbBLUP.Columns.Add(Me.cols24)
        Me.xgbBLUP.Columns.Add(Me.colt25)
        Me.xgbBLUP.Columns.Add(Me.cola25)
        Me.xgbBLUP.Columns.Add(Me.cols25)
        Me.xgbBLUP.Columns.Add(Me.colt26)
        Me.xgbBLUP.Columns.Add(Me.cola26)
        Me.xgbBLUP.Columns.Add(Me.cols26)
        Me.xgbBLUP.Columns.Add(Me.colt27)
        Me.xgbBLUP.Columns.Add(Me.cola27)
        Me.xgbBLUP.Columns.Add(Me.cols27)
        Me.xgbBLUP.Columns.Add(Me.colt28)
        Me.xgbBLUP.Columns.Add(Me.cola28)
        Me.xgbBLUP.Columns.Add(Me.cols28)
        Me.xgbBLUP.Columns.Add(Me.colt29)
        Me.xgbBLUP.Columns.Add(Me.cola29)
        Me.xgbBLUP.Columns.Add(Me.cols29)
        Me.xgbBLUP.Columns.Add(Me.colt30)
        Me.xgbBLUP.Columns.Add(Me.cola30)
        Me.xgbBLUP.Columns.Add(Me.cols30)
        Me.xgbBLUP.Columns.Add(Me.colt31)
        Me.xgbBLUP.Columns.Add(Me.cola31)
        Me.xgbBLUP.Columns.Add(Me.cols31)
        Me.xgbBLUP.Columns.Add(Me.colt32)
        Me.xgbBLUP.Columns.Add(Me.cola32)
        Me.xgbBLUP.Columns.Add(Me.cols32)
        Me.xgbBLUP.Columns.Add(Me.colt33)
        Me.xgbBLUP.Columns.Add(Me.cola33)
        Me.xgbBLUP.Columns.Add(Me.cols33)
        Me.xgbBLUP.Columns.Add(Me.colt34)
        Me.xgbBLUP.Columns.Add(Me.cola34)
        Me.xgbBLUP.Columns.Add(Me.cols34)
        Me.xgbBLUP.Columns.Add(Me.colt35)
        Me.xgbBLUP.Columns.Add(Me.cola35)
        Me.xgbBLUP.Columns.Add(Me.cols35)
        Me.xgbBLUP.Columns.Add(Me.colt36)
        Me.xgbBLUP.Columns.Add(Me.cola36)
        Me.xgbBLUP.Columns.Add(Me.cols36)
        Me.xgbBLUP.Columns.Add(Me.colt37)
        Me.xgbBLUP.Columns.Add(Me.cola37)
        Me.xgbBLUP.Columns.Add(Me.cols37)
        Me.xgbBLUP.Columns.Add(Me.colt38)
        Me.xgbBLUP.Columns.Add(Me.cola38)
        Me.xgbBLUP.Columns.Add(Me.cols38)
        Me.xgbBLUP.Columns.Add(Me.colt39)
        Me.xgbBLUP.Columns.Add(Me.cola39)
        Me.xgbBLUP.Columns.Add(Me.cols39)
        Me.xgbBLUP.Columns.Add(Me.colt40)
        Me.xgbBLUP.Columns.Add(Me.cola40)
        Me.xgbBLUP.Columns.Add(Me.cols40)
        Me.xgbBLUP.Columns.Add(Me.colt41)
        Me.xgbBLUP.Columns.Add(Me.cola41)
        Me.xgbBLUP.Columns.Add(Me.cols41)
        Me.xgbBLUP.Columns.Add(Me.colt42)
        Me.xgbBLUP.Columns.Add(Me.cola42)
        Me.xgbBLUP.Columns.Add(Me.cols42)
        Me.xgbBLUP.Columns.Add(Me.colt43)
        Me.xgbBLUP.Columns.Add(Me.cola43)
        Me.xgbBLUP.Columns.Add(Me.cols43)
        Me.xgbBLUP.Columns.Add(Me.colt44)
        Me.xgbBLUP.Columns.Add(Me.cola44)
        Me.xgbBLUP.Columns.Add(Me.cols44)
        Me.xgbBLUP.Columns.Add(Me.colt45)
        Me.xgbBLUP.Columns.Add(Me.cola45)
        Me.xgbBLUP.Columns.Add(Me.cols45)
        Me.xabgvMain.GridControl = Me.GridControl1
        Me.xabgvMain.Name = "xabgvMain"
        Me.xabgvMain.OptionsCustomization.AllowGroup = False
        Me.xabgvMain.OptionsView.ShowGroupPanel = False
        Me.xabgvMain.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colAnimal, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.xGBGeneral.Caption = "General {=55"
        Me.xGBGeneral.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.xGBGeneral.Name = "xGBGeneral"
        Me.xGBGeneral.Width = 184
        Me.xGBExtra.Caption = "Extra Animal Information {=56"
        Me.xGBExtra.Name = "xGBExtra"
        Me.xGBExtra.Width = 468
        Me.xgbBLUP.Caption = "Breeding Values {=57"
        Me.xgbBLUP.Name = "xgbBLUP"
        Me.xgbBLUP.Width = 6000
        Me.colActive.Caption = "Active"
        Me.colActive.FieldName = "Active"
        Me.colActive.Name = "colActive"
        Me.colAnimal.Caption = "Animal"
        Me.colAnimal.FieldName = "FarmCode"
        Me.colAnimal.Name = "colAnimal"
        Me.colAnimal.Tag = "58"
        Me.colAnimal.Visible = True
        Me.colAnimal.Width = 119
        Me.colStatus.Caption = "Status"
        Me.colStatus.FieldName = "Status"
        Me.colStatus.Name = "colStatus"
        Me.colMale.Caption = "Male"
        Me.colMale.FieldName = "Male"
        Me.colMale.Name = "colMale"
        Me.colMale.ColumnEdit = Me.xrchk
        Me.colMale.Tag = "60"
        Me.colMale.Visible = True
        Me.colMale.Width = 65
        Me.colBreedingBull.Caption = "BreedingBull"
        Me.colBreedingBull.FieldName = "BreedingBull"
        Me.colBreedingBull.Name = "colBreedingBull"
        Me.colBreedingBull.ColumnEdit = Me.xrchk
        Me.colID.Caption = "ID"
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        Me.colTypedBLUP.Caption = "TypedBLUP"
        Me.colTypedBLUP.FieldName = "TypedBLUP"
        Me.colTypedBLUP.Name = "colTypedBLUP"
        Me.colTypedBLUP.ColumnEdit = Me.xrchk
        Me.colBirthdate.Caption = "Birthdate"
        Me.colBirthdate.FieldName = "Birthdate"
        Me.colBirthdate.Name = "colBirthdate"
        Me.colBirthdate.DisplayFormat.FormatString = "dd MMM yyyy"
        Me.colBirthdate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colBirthdate.Tag = "62"
        Me.colBirthdate.Visible = True
        Me.colBirthdate.Width = 93
        Me.colCalvingSeason.Caption = "CalvingSeason"
        Me.colCalvingSeason.FieldName = "CalvingSeason"
        Me.colCalvingSeason.Name = "colCalvingSeason"
        Me.colDamID.Caption = "DamID"
        Me.colDamID.FieldName = "DamID"
        Me.colDamID.Name = "colDamID"
        Me.colDamID.ColumnEdit = Me.xluAnimal
        Me.colDamID.Tag = "64"
        Me.colDamID.Visible = True
        Me.colSireID.Caption = "SireID"
        Me.colSireID.FieldName = "SireID"
        Me.colSireID.Name = "colSireID"
        Me.colSireID.ColumnEdit = Me.xluAnimal
        Me.colSireID.Tag = "65"
        Me.colSireID.Visible = True
        Me.colInbreed.Caption = "Inbreed"
        Me.colInbreed.FieldName = "Inbreed"
        Me.colInbreed.Name = "colInbreed"
        Me.colInbreed.Tag = "66"
        Me.colInbreed.Visible = True
        Me.colRegNumber.Caption = "CompNr"
        Me.colRegNumber.FieldName = "RegNumber"
        Me.colRegNumber.Name = "colRegNumber"
        Me.colRegNumber.Tag = "67"
        Me.colRegNumber.Visible = True
        Me.colPriSection.Caption = "Section"
        Me.colPriSection.FieldName = "PriSection"
        Me.colPriSection.Name = "colPriSection"
        Me.colPriSection.Tag = "68"
        Me.colPriSection.Visible = True
        Me.colSubSection.Caption = "Sub Section"
        Me.colSubSection.FieldName = "SubSection"
        Me.colSubSection.Name = "colSubSection"
        Me.colNumCalves.Caption = "NumCalves"
        Me.colNumCalves.FieldName = "NumCalves"
        Me.colNumCalves.Name = "colNumCalves"
        Me.colPregnant.Caption = "Pregnant"
        Me.colPregnant.FieldName = "Pregnant"
        Me.colPregnant.Name = "colPregnant"
        Me.colPregnant.ColumnEdit = Me.xrchk
        Me.colGroupCode.Caption = "GroupCode"
        Me.colGroupCode.FieldName = "GroupCode"
        Me.colGroupCode.Name = "colGroupCode"
        Me.colt1.Caption = "t1"
        Me.colt1.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt1.FieldName = "t1"
        Me.colt1.Name = "colt1"
        Me.colt1.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colt1.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colt1.Visible = True
        Me.cola1.Caption = "a1"
        Me.cola1.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola1.FieldName = "a1"
        Me.cola1.Name = "cola1"
        Me.cola1.Visible = True
        Me.cols1.Caption = "s1"
        Me.cols1.ColumnEdit = Me.xrtxtBLUPValues
        Me.cols1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cols1.FieldName = "s1"
        Me.cols1.Name = "cols1"
        Me.colt2.Caption = "t2"
        Me.colt2.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt2.FieldName = "t2"
        Me.colt2.Name = "colt2"
        Me.colt2.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colt2.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colt2.Visible = True
        Me.cola2.Caption = "a2"
        Me.cola2.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola2.FieldName = "a2"
        Me.cola2.Name = "cola2"
        Me.cola2.Visible = True
        Me.cols2.Caption = "s2"
        Me.cols2.ColumnEdit = Me.xrtxtBLUPValues
        Me.cols2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cols2.FieldName = "s2"
        Me.cols2.Name = "cols2"
        Me.colt3.Caption = "t3"
        Me.colt3.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt3.FieldName = "t3"
        Me.colt3.Name = "colt3"
        Me.colt3.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colt3.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colt3.Visible = True
        Me.cola3.Caption = "a3"
        Me.cola3.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola3.FieldName = "a3"
        Me.cola3.Name = "cola3"
        Me.cola3.Visible = True
        Me.cols3.Caption = "s3"
        Me.cols3.ColumnEdit = Me.xrtxtBLUPValues
        Me.cols3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cols3.FieldName = "s3"
        Me.cols3.Name = "cols3"
        Me.colt4.Caption = "t4"
        Me.colt4.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt4.FieldName = "t4"
        Me.colt4.Name = "colt4"
        Me.colt4.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colt4.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colt4.Visible = True
        Me.cola4.Caption = "a4"
        Me.cola4.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola4.FieldName = "a4"
        Me.cola4.Name = "cola4"
        Me.cola4.Visible = True
        Me.cols4.Caption = "s4"
        Me.cols4.ColumnEdit = Me.xrtxtBLUPValues
        Me.cols4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cols4.FieldName = "s4"
        Me.cols4.Name = "cols4"
        Me.colt5.Caption = "t5"
        Me.colt5.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt5.FieldName = "t5"
        Me.colt5.Name = "colt5"
        Me.colt5.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colt5.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colt5.Visible = True
        Me.cola5.Caption = "a5"
        Me.cola5.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola5.FieldName = "a5"
        Me.cola5.Name = "cola5"
        Me.cola5.Visible = True
        Me.cols5.Caption = "s5"
        Me.cols5.ColumnEdit = Me.xrtxtBLUPValues
        Me.cols5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cols5.FieldName = "s5"
        Me.cols5.Name = "cols5"
        Me.colt6.Caption = "t6"
        Me.colt6.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt6.FieldName = "t6"
        Me.colt6.Name = "colt6"
        Me.colt6.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colt6.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colt6.Visible = True
        Me.cola6.Caption = "a6"
        Me.cola6.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola6.FieldName = "a6"
        Me.cola6.Name = "cola6"
        Me.cola6.Visible = True
        Me.cols6.Caption = "s6"
        Me.cols6.ColumnEdit = Me.xrtxtBLUPValues
        Me.cols6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cols6.FieldName = "s6"
        Me.cols6.Name = "cols6"
        Me.colt7.Caption = "t7"
        Me.colt7.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt7.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt7.FieldName = "t7"
        Me.colt7.Name = "colt7"
        Me.colt7.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colt7.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colt7.Visible = True
        Me.cola7.Caption = "a7"
        Me.cola7.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola7.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola7.FieldName = "a7"
        Me.cola7.Name = "cola7"
        Me.cola7.Visible = True
        Me.cols7.Caption = "s7"
        Me.cols7.ColumnEdit = Me.xrtxtBLUPValues
        Me.cols7.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cols7.FieldName = "s7"
        Me.cols7.Name = "cols7"
        Me.colt8.Caption = "t8"
        Me.colt8.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt8.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt8.FieldName = "t8"
        Me.colt8.Name = "colt8"
        Me.colt8.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colt8.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colt8.Visible = True
        Me.cola8.Caption = "a8"
        Me.cola8.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola8.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola8.FieldName = "a8"
        Me.cola8.Name = "cola8"
        Me.cola8.Visible = True
        Me.cols8.Caption = "s8"
        Me.cols8.ColumnEdit = Me.xrtxtBLUPValues
        Me.cols8.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cols8.FieldName = "s8"
        Me.cols8.Name = "cols8"
        Me.colt9.Caption = "t9"
        Me.colt9.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt9.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt9.FieldName = "t9"
        Me.colt9.Name = "colt9"
        Me.colt9.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colt9.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colt9.Visible = True
        Me.cola9.Caption = "a9"
        Me.cola9.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola9.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola9.FieldName = "a9"
        Me.cola9.Name = "cola9"
        Me.cola9.Visible = True
        Me.cols9.Caption = "s9"
        Me.cols9.ColumnEdit = Me.xrtxtBLUPValues
        Me.cols9.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cols9.FieldName = "s9"
        Me.cols9.Name = "cols9"
        Me.colt10.Caption = "t10"
        Me.colt10.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt10.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt10.FieldName = "t10"
        Me.colt10.Name = "colt10"
        Me.colt10.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colt10.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colt10.Visible = True
        Me.cola10.Caption = "a10"
        Me.cola10.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola10.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola10.FieldName = "a10"
        Me.cola10.Name = "cola10"
        Me.cola10.Visible = True
        Me.cols10.Caption = "s10"
        Me.cols10.ColumnEdit = Me.xrtxtBLUPValues
        Me.cols10.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cols10.FieldName = "s10"
        Me.cols10.Name = "cols10"
        Me.colt11.Caption = "t11"
        Me.colt11.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt11.FieldName = "t11"
        Me.colt11.Name = "colt11"
        Me.colt11.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colt11.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colt11.Visible = True
        Me.cola11.Caption = "a11"
        Me.cola11.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola11.FieldName = "a11"
        Me.cola11.Name = "cola11"
        Me.cola11.Visible = True
        Me.cols11.Caption = "s11"
        Me.cols11.ColumnEdit = Me.xrtxtBLUPValues
        Me.cols11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cols11.FieldName = "s11"
        Me.cols11.Name = "cols11"
        Me.colt12.Caption = "t12"
        Me.colt12.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt12.FieldName = "t12"
        Me.colt12.Name = "colt12"
        Me.colt12.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colt12.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colt12.Visible = True
        Me.cola12.Caption = "a12"
        Me.cola12.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola12.FieldName = "a12"
        Me.cola12.Name = "cola12"
        Me.cola12.Visible = True
        Me.cols12.Caption = "s12"
        Me.cols12.ColumnEdit = Me.xrtxtBLUPValues
        Me.cols12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cols12.FieldName = "s12"
        Me.cols12.Name = "cols12"
        Me.colt13.Caption = "t13"
        Me.colt13.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt13.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt13.FieldName = "t13"
        Me.colt13.Name = "colt13"
        Me.colt13.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colt13.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colt13.Visible = True
        Me.cola13.Caption = "a13"
        Me.cola13.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola13.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola13.FieldName = "a13"
        Me.cola13.Name = "cola13"
        Me.cola13.Visible = True
        Me.cols13.Caption = "s13"
        Me.cols13.ColumnEdit = Me.xrtxtBLUPValues
        Me.cols13.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cols13.FieldName = "s13"
        Me.cols13.Name = "cols13"
        Me.colt14.Caption = "t14"
        Me.colt14.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt14.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt14.FieldName = "t14"
        Me.colt14.Name = "colt14"
        Me.colt14.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colt14.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colt14.Visible = True
        Me.cola14.Caption = "a14"
        Me.cola14.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola14.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola14.FieldName = "a14"
        Me.cola14.Name = "cola14"
        Me.cola14.Visible = True
        Me.cols14.Caption = "s14"
        Me.cols14.ColumnEdit = Me.xrtxtBLUPValues
        Me.cols14.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cols14.FieldName = "s14"
        Me.cols14.Name = "cols14"
        Me.colt15.Caption = "t15"
        Me.colt15.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt15.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt15.FieldName = "t15"
        Me.colt15.Name = "colt15"
        Me.colt15.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colt15.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colt15.Visible = True
        Me.cola15.Caption = "a15"
        Me.cola15.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola15.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola15.FieldName = "a15"
        Me.cola15.Name = "cola15"
        Me.cola15.Visible = True
        Me.cols15.Caption = "s15"
        Me.cols15.ColumnEdit = Me.xrtxtBLUPValues
        Me.cols15.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cols15.FieldName = "s15"
        Me.cols15.Name = "cols15"
        Me.colt16.Caption = "t16"
        Me.colt16.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt16.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt16.FieldName = "t16"
        Me.colt16.Name = "colt16"
        Me.colt16.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colt16.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colt16.Visible = True
        Me.cola16.Caption = "a16"
        Me.cola16.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola16.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola16.FieldName = "a16"
        Me.cola16.Name = "cola16"
        Me.cola16.Visible = True
        Me.cols16.Caption = "s16"
        Me.cols16.ColumnEdit = Me.xrtxtBLUPValues
        Me.cols16.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cols16.FieldName = "s16"
        Me.cols16.Name = "cols16"
        Me.colt17.Caption = "t17"
        Me.colt17.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt17.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt17.FieldName = "t17"
        Me.colt17.Name = "colt17"
        Me.colt17.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colt17.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colt17.Visible = True
        Me.cola17.Caption = "a17"
        Me.cola17.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola17.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola17.FieldName = "a17"
        Me.cola17.Name = "cola17"
        Me.cola17.Visible = True
        Me.cols17.Caption = "s17"
        Me.cols17.ColumnEdit = Me.xrtxtBLUPValues
        Me.cols17.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cols17.FieldName = "s17"
        Me.cols17.Name = "cols17"
        Me.colt18.Caption = "t18"
        Me.colt18.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt18.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt18.FieldName = "t18"
        Me.colt18.Name = "colt18"
        Me.colt18.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colt18.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colt18.Visible = True
        Me.cola18.Caption = "a18"
        Me.cola18.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola18.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola18.FieldName = "a18"
        Me.cola18.Name = "cola18"
        Me.cola18.Visible = True
        Me.cols18.Caption = "s18"
        Me.cols18.ColumnEdit = Me.xrtxtBLUPValues
        Me.cols18.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cols18.FieldName = "s18"
        Me.cols18.Name = "cols18"
        Me.colt19.Caption = "t19"
        Me.colt19.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt19.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt19.FieldName = "t19"
        Me.colt19.Name = "colt19"
        Me.colt19.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colt19.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colt19.Visible = True
        Me.cola19.Caption = "a19"
        Me.cola19.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola19.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola19.FieldName = "a19"
        Me.cola19.Name = "cola19"
        Me.cola19.Visible = True
        Me.cols19.Caption = "s19"
        Me.cols19.ColumnEdit = Me.xrtxtBLUPValues
        Me.cols19.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cols19.FieldName = "s19"
        Me.cols19.Name = "cols19"
        Me.colt20.Caption = "t20"
        Me.colt20.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt20.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt20.FieldName = "t20"
        Me.colt20.Name = "colt20"
        Me.colt20.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colt20.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colt20.Visible = True
        Me.cola20.Caption = "a20"
        Me.cola20.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola20.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola20.FieldName = "a20"
        Me.cola20.Name = "cola20"
        Me.cola20.Visible = True
        Me.cols20.Caption = "s20"
        Me.cols20.ColumnEdit = Me.xrtxtBLUPValues
        Me.cols20.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cols20.FieldName = "s20"
        Me.cols20.Name = "cols20"
        Me.colt21.Caption = "t21"
        Me.colt21.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt21.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt21.FieldName = "t21"
        Me.colt21.Name = "colt21"
        Me.colt21.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colt21.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colt21.Visible = True
        Me.cola21.Caption = "a21"
        Me.cola21.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola21.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola21.FieldName = "a21"
        Me.cola21.Name = "cola21"
        Me.cola21.Visible = True
        Me.cols21.Caption = "s21"
        Me.cols21.ColumnEdit = Me.xrtxtBLUPValues
        Me.cols21.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cols21.FieldName = "s21"
        Me.cols21.Name = "cols21"
        Me.colt22.Caption = "t22"
        Me.colt22.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt22.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt22.FieldName = "t22"
        Me.colt22.Name = "colt22"
        Me.colt22.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colt22.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colt22.Visible = True
        Me.cola22.Caption = "a22"
        Me.cola22.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola22.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola22.FieldName = "a22"
        Me.cola22.Name = "cola22"
        Me.cola22.Visible = True
        Me.cols22.Caption = "s22"
        Me.cols22.ColumnEdit = Me.xrtxtBLUPValues
        Me.cols22.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cols22.FieldName = "s22"
        Me.cols22.Name = "cols22"
        Me.colt23.Caption = "t23"
        Me.colt23.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt23.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt23.FieldName = "t23"
        Me.colt23.Name = "colt23"
        Me.colt23.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colt23.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colt23.Visible = True
        Me.cola23.Caption = "a23"
        Me.cola23.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola23.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola23.FieldName = "a23"
        Me.cola23.Name = "cola23"
        Me.cola23.Visible = True
        Me.cols23.Caption = "s23"
        Me.cols23.ColumnEdit = Me.xrtxtBLUPValues
        Me.cols23.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cols23.FieldName = "s23"
        Me.cols23.Name = "cols23"
        Me.colt24.Caption = "t24"
        Me.colt24.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt24.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt24.FieldName = "t24"
        Me.colt24.Name = "colt24"
        Me.colt24.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colt24.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colt24.Visible = True
        Me.cola24.Caption = "a24"
        Me.cola24.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola24.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola24.FieldName = "a24"
        Me.cola24.Name = "cola24"
        Me.cola24.Visible = True
        Me.cols24.Caption = "s24"
        Me.cols24.ColumnEdit = Me.xrtxtBLUPValues
        Me.cols24.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cols24.FieldName = "s24"
        Me.cols24.Name = "cols24"
        Me.colt25.Caption = "t25"
        Me.colt25.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt25.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt25.FieldName = "t25"
        Me.colt25.Name = "colt25"
        Me.colt25.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colt25.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colt25.Visible = True
        Me.cola25.Caption = "a25"
        Me.cola25.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola25.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola25.FieldName = "a25"
        Me.cola25.Name = "cola25"
        Me.cola25.Visible = True
        Me.cols25.Caption = "s25"
        Me.cols25.ColumnEdit = Me.xrtxtBLUPValues
        Me.cols25.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cols25.FieldName = "s25"
        Me.cols25.Name = "cols25"
        Me.colt26.Caption = "t26"
        Me.colt26.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt26.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt26.FieldName = "t26"
        Me.colt26.Name = "colt26"
        Me.colt26.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colt26.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colt26.Visible = True
        Me.cola26.Caption = "a26"
        Me.cola26.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola26.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola26.FieldName = "a26"
        Me.cola26.Name = "cola26"
        Me.cola26.Visible = True
        Me.cols26.Caption = "s26"
        Me.cols26.ColumnEdit = Me.xrtxtBLUPValues
        Me.cols26.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cols26.FieldName = "s26"
        Me.cols26.Name = "cols26"
        Me.colt27.Caption = "t27"
        Me.colt27.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt27.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt27.FieldName = "t27"
        Me.colt27.Name = "colt27"
        Me.colt27.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colt27.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colt27.Visible = True
        Me.cola27.Caption = "a27"
        Me.cola27.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola27.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola27.FieldName = "a27"
        Me.cola27.Name = "cola27"
        Me.cola27.Visible = True
        Me.cols27.Caption = "s27"
        Me.cols27.ColumnEdit = Me.xrtxtBLUPValues
        Me.cols27.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cols27.FieldName = "s27"
        Me.cols27.Name = "cols27"
        Me.colt28.Caption = "t28"
        Me.colt28.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt28.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt28.FieldName = "t28"
        Me.colt28.Name = "colt28"
        Me.colt28.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colt28.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colt28.Visible = True
        Me.cola28.Caption = "a28"
        Me.cola28.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola28.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola28.FieldName = "a28"
        Me.cola28.Name = "cola28"
        Me.cola28.Visible = True
        Me.cols28.Caption = "s28"
        Me.cols28.ColumnEdit = Me.xrtxtBLUPValues
        Me.cols28.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cols28.FieldName = "s28"
        Me.cols28.Name = "cols28"
        Me.colt29.Caption = "t29"
        Me.colt29.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt29.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt29.FieldName = "t29"
        Me.colt29.Name = "colt29"
        Me.colt29.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colt29.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colt29.Visible = True
        Me.cola29.Caption = "a29"
        Me.cola29.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola29.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola29.FieldName = "a29"
        Me.cola29.Name = "cola29"
        Me.cola29.Visible = True
        Me.cols29.Caption = "s29"
        Me.cols29.ColumnEdit = Me.xrtxtBLUPValues
        Me.cols29.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cols29.FieldName = "s29"
        Me.cols29.Name = "cols29"
        Me.colt30.Caption = "t30"
        Me.colt30.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt30.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt30.FieldName = "t30"
        Me.colt30.Name = "colt30"
        Me.colt30.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colt30.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colt30.Visible = True
        Me.cola30.Caption = "a30"
        Me.cola30.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola30.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola30.FieldName = "a30"
        Me.cola30.Name = "cola30"
        Me.cola30.Visible = True
        Me.cols30.Caption = "s30"
        Me.cols30.ColumnEdit = Me.xrtxtBLUPValues
        Me.cols30.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cols30.FieldName = "s30"
        Me.cols30.Name = "cols30"
        Me.colt31.Caption = "t31"
        Me.colt31.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt31.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt31.FieldName = "t31"
        Me.colt31.Name = "colt31"
        Me.colt31.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colt31.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colt31.Visible = True
        Me.cola31.Caption = "a31"
        Me.cola31.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola31.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola31.FieldName = "a31"
        Me.cola31.Name = "cola31"
        Me.cola31.Visible = True
        Me.cols31.Caption = "s31"
        Me.cols31.ColumnEdit = Me.xrtxtBLUPValues
        Me.cols31.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cols31.FieldName = "s31"
        Me.cols31.Name = "cols31"
        Me.colt32.Caption = "t32"
        Me.colt32.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt32.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt32.FieldName = "t32"
        Me.colt32.Name = "colt32"
        Me.colt32.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colt32.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colt32.Visible = True
        Me.cola32.Caption = "a32"
        Me.cola32.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola32.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola32.FieldName = "a32"
        Me.cola32.Name = "cola32"
        Me.cola32.Visible = True
        Me.cols32.Caption = "s32"
        Me.cols32.ColumnEdit = Me.xrtxtBLUPValues
        Me.cols32.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cols32.FieldName = "s32"
        Me.cols32.Name = "cols32"
        Me.colt33.Caption = "t33"
        Me.colt33.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt33.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt33.FieldName = "t33"
        Me.colt33.Name = "colt33"
        Me.colt33.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colt33.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colt33.Visible = True
        Me.cola33.Caption = "a33"
        Me.cola33.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola33.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola33.FieldName = "a33"
        Me.cola33.Name = "cola33"
        Me.cola33.Visible = True
        Me.cols33.Caption = "s33"
        Me.cols33.ColumnEdit = Me.xrtxtBLUPValues
        Me.cols33.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cols33.FieldName = "s33"
        Me.cols33.Name = "cols33"
        Me.colt34.Caption = "t34"
        Me.colt34.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt34.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt34.FieldName = "t34"
        Me.colt34.Name = "colt34"
        Me.colt34.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colt34.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colt34.Visible = True
        Me.cola34.Caption = "a34"
        Me.cola34.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola34.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola34.FieldName = "a34"
        Me.cola34.Name = "cola34"
        Me.cola34.Visible = True
        Me.cols34.Caption = "s34"
        Me.cols34.ColumnEdit = Me.xrtxtBLUPValues
        Me.cols34.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cols34.FieldName = "s34"
        Me.cols34.Name = "cols34"
        Me.colt35.Caption = "t35"
        Me.colt35.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt35.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt35.FieldName = "t35"
        Me.colt35.Name = "colt35"
        Me.colt35.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colt35.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colt35.Visible = True
        Me.cola35.Caption = "a35"
        Me.cola35.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola35.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola35.FieldName = "a35"
        Me.cola35.Name = "cola35"
        Me.cola35.Visible = True
        Me.cols35.Caption = "s35"
        Me.cols35.ColumnEdit = Me.xrtxtBLUPValues
        Me.cols35.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cols35.FieldName = "s35"
        Me.cols35.Name = "cols35"
        Me.colt36.Caption = "t36"
        Me.colt36.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt36.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt36.FieldName = "t36"
        Me.colt36.Name = "colt36"
        Me.colt36.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colt36.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colt36.Visible = True
        Me.cola36.Caption = "a36"
        Me.cola36.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola36.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola36.FieldName = "a36"
        Me.cola36.Name = "cola36"
        Me.cola36.Visible = True
        Me.cols36.Caption = "s36"
        Me.cols36.ColumnEdit = Me.xrtxtBLUPValues
        Me.cols36.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cols36.FieldName = "s36"
        Me.cols36.Name = "cols36"
        Me.colt37.Caption = "t37"
        Me.colt37.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt37.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt37.FieldName = "t37"
        Me.colt37.Name = "colt37"
        Me.colt37.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colt37.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colt37.Visible = True
        Me.cola37.Caption = "a37"
        Me.cola37.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola37.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola37.FieldName = "a37"
        Me.cola37.Name = "cola37"
        Me.cola37.Visible = True
        Me.cols37.Caption = "s37"
        Me.cols37.ColumnEdit = Me.xrtxtBLUPValues
        Me.cols37.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cols37.FieldName = "s37"
        Me.cols37.Name = "cols37"
        Me.colt38.Caption = "t38"
        Me.colt38.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt38.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt38.FieldName = "t38"
        Me.colt38.Name = "colt38"
        Me.colt38.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colt38.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colt38.Visible = True
        Me.cola38.Caption = "a38"
        Me.cola38.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola38.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola38.FieldName = "a38"
        Me.cola38.Name = "cola38"
        Me.cola38.Visible = True
        Me.cols38.Caption = "s38"
        Me.cols38.ColumnEdit = Me.xrtxtBLUPValues
        Me.cols38.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cols38.FieldName = "s38"
        Me.cols38.Name = "cols38"
        Me.colt39.Caption = "t39"
        Me.colt39.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt39.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt39.FieldName = "t39"
        Me.colt39.Name = "colt39"
        Me.colt39.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colt39.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colt39.Visible = True
        Me.cola39.Caption = "a39"
        Me.cola39.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola39.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola39.FieldName = "a39"
        Me.cola39.Name = "cola39"
        Me.cola39.Visible = True
        Me.cols39.Caption = "s39"
        Me.cols39.ColumnEdit = Me.xrtxtBLUPValues
        Me.cols39.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cols39.FieldName = "s39"
        Me.cols39.Name = "cols39"
        Me.colt40.Caption = "t40"
        Me.colt40.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt40.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt40.FieldName = "t40"
        Me.colt40.Name = "colt40"
        Me.colt40.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colt40.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colt40.Visible = True
        Me.cola40.Caption = "a40"
        Me.cola40.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola40.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola40.FieldName = "a40"
        Me.cola40.Name = "cola40"
        Me.cola40.Visible = True
        Me.cols40.Caption = "s40"
        Me.cols40.ColumnEdit = Me.xrtxtBLUPValues
        Me.cols40.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cols40.FieldName = "s40"
        Me.cols40.Name = "cols40"
        Me.colt41.Caption = "t41"
        Me.colt41.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt41.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt41.FieldName = "t41"
        Me.colt41.Name = "colt41"
        Me.colt41.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colt41.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colt41.Visible = True
        Me.cola41.Caption = "a41"
        Me.cola41.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola41.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola41.FieldName = "a41"
        Me.cola41.Name = "cola41"
        Me.cola41.Visible = True
        Me.cols41.Caption = "s41"
        Me.cols41.ColumnEdit = Me.xrtxtBLUPValues
        Me.cols41.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cols41.FieldName = "s41"
        Me.cols41.Name = "cols41"
        Me.colt42.Caption = "t42"
        Me.colt42.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt42.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt42.FieldName = "t42"
        Me.colt42.Name = "colt42"
        Me.colt42.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colt42.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colt42.Visible = True
        Me.cola42.Caption = "a42"
        Me.cola42.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola42.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola42.FieldName = "a42"
        Me.cola42.Name = "cola42"
        Me.cola42.Visible = True
        Me.cols42.Caption = "s42"
        Me.cols42.ColumnEdit = Me.xrtxtBLUPValues
        Me.cols42.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cols42.FieldName = "s42"
        Me.cols42.Name = "cols42"
        Me.colt43.Caption = "t43"
        Me.colt43.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt43.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt43.FieldName = "t43"
        Me.colt43.Name = "colt43"
        Me.colt43.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colt43.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colt43.Visible = True
        Me.cola43.Caption = "a43"
        Me.cola43.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola43.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola43.FieldName = "a43"
        Me.cola43.Name = "cola43"
        Me.cola43.Visible = True
        Me.cols43.Caption = "s43"
        Me.cols43.ColumnEdit = Me.xrtxtBLUPValues
        Me.cols43.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cols43.FieldName = "s43"
        Me.cols43.Name = "cols43"
        Me.colt44.Caption = "t44"
        Me.colt44.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt44.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt44.FieldName = "t44"
        Me.colt44.Name = "colt44"
        Me.colt44.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colt44.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colt44.Visible = True
        Me.cola44.Caption = "a44"
        Me.cola44.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola44.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola44.FieldName = "a44"
        Me.cola44.Name = "cola44"
        Me.cola44.Visible = True
        Me.cols44.Caption = "s44"
        Me.cols44.ColumnEdit = Me.xrtxtBLUPValues
        Me.cols44.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cols44.FieldName = "s44"
        Me.cols44.Name = "cols44"
        Me.colt45.Caption = "t45"
        Me.colt45.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt45.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt45.FieldName = "t45"
        Me.colt45.Name = "colt45"
        Me.colt45.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colt45.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colt45.Visible = True
        Me.cola45.Caption = "a45"
        Me.cola45.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola45.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola45.FieldName = "a45"
        Me.cola45.Name = "cola45"
        Me.cola45.Visible = True
        Me.cols45.Caption = "s45"
        Me.cols45.ColumnEdit = Me.xrtxtBLUPValues
        Me.cols45.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cols45.FieldName = "s45"
        Me.cols45.Name = "cols45"
        Me.xrchk.AutoHeight = False
        Me.xrchk.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.xrchk.Name = "xrchk"
        Me.xrtxtBLUPValues.AutoHeight = False
        Me.xrtxtBLUPValues.DisplayFormat.FormatString = "n2"
        Me.xrtxtBLUPValues.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.xrtxtBLUPValues.Name = "xrtxtBLUPValues"
        Me.xrtxtBLUPAcc.AutoHeight = False
        Me.xrtxtBLUPAcc.DisplayFormat.FormatString = "n0"
        Me.xrtxtBLUPAcc.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.xrtxtBLUPAcc.Name = "xrtxtBLUPAcc"
        Me.xluAnimal.AutoHeight = False
        Me.xluAnimal.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.xluAnimal.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDnr", "", 30, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.xluAnimal.DataSource = Me.dsQA.QuickAnimals
        Me.xluAnimal.DisplayMember = "IDnr"
        Me.xluAnimal.Name = "xluAnimal"
        Me.xluAnimal.PopupWidth = 250
        Me.xluAnimal.ValueMember = "ID"
        Me.Splitter2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Splitter2.Name = "Splitter2"
        Me.Splitter2.Size = New System.Drawing.Size(786, 4)
        Me.Splitter2.TabStop = False
        Me.xGCAvgs.DataSource = Me.dsAverages.AnimalDetails
        Me.xGCAvgs.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.xGCAvgs.MainView = Me.xGVAvgs
        Me.xGCAvgs.Name = "xGCAvgs"
        Me.xGCAvgs.Size = New System.Drawing.Size(786, 90)
        Me.xGCAvgs.TabIndex = 1
        Me.xGCAvgs.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.xGVAvgs})
        Me.xGVAvgs.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand2})
        Me.xGVAvgs.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colAverages})
        Me.xGVAvgs.GridControl = Me.xGCAvgs
        Me.xGVAvgs.Name = "xGVAvgs"
        Me.xGVAvgs.OptionsCustomization.AllowColumnMoving = False
        Me.xGVAvgs.OptionsCustomization.AllowGroup = False
        Me.xGVAvgs.OptionsView.ShowGroupPanel = False
        Me.GridBand2.Caption = "Averages {=cr1_12"
        Me.GridBand2.Columns.Add(Me.colAverages)
        Me.GridBand2.Name = "GridBand2"
        Me.colAverages.Caption = "Averages"
        Me.colAverages.FieldName = "FarmCode"
        Me.colAverages.Name = "colAverages"
        Me.colAverages.Tag = "cr1_12"
        Me.colAverages.Visible = True
        Me.colAverages.Width = 184
        Me.xtabTraitsByYear.Controls.Add(Me.xtabGraph)
        Me.xtabTraitsByYear.Controls.Add(Me.Panel1)
        Me.xtabTraitsByYear.Name = "xtabTraitsByYear"
        Me.xtabTraitsByYear.Tag = "465"
        Me.xtabTraitsByYear.Text = "Traits by Year"
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.xnumStartYear)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.xnumEndYear)
        Me.Panel1.Controls.Add(Me.xchkActive)
        Me.Panel1.Controls.Add(Me.xchkShowPolicyQuidelines)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(786, 34)
        Me.Panel1.TabIndex = 0
        Me.Label3.Location = New System.Drawing.Point(6, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 16)
        Me.Label3.Tag = "466"
        Me.Label3.Text = "From year:"
        Me.xnumEndYear.EditValue = New Decimal(New Integer() {2025, 0, 0, 0})
        Me.xnumEndYear.Location = New System.Drawing.Point(216, 6)
        Me.xnumEndYear.Name = "xnumEndYear"
        Me.xnumEndYear.Properties.IsFloatValue = False
        Me.xnumEndYear.Properties.MaxValue = New Decimal(New Integer() {2100, 0, 0, 0})
        Me.xnumEndYear.Properties.MinValue = New Decimal(New Integer() {1900, 0, 0, 0})
        Me.xnumEndYear.Size = New System.Drawing.Size(70, 20)
        Me.xnumEndYear.TabIndex = 3
        Me.xnumStartYear.EditValue = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.xnumStartYear.Location = New System.Drawing.Point(72, 6)
        Me.xnumStartYear.Name = "xnumStartYear"
        Me.xnumStartYear.Properties.IsFloatValue = False
        Me.xnumStartYear.Properties.MaxValue = New Decimal(New Integer() {2100, 0, 0, 0})
        Me.xnumStartYear.Properties.MinValue = New Decimal(New Integer() {1900, 0, 0, 0})
        Me.xnumStartYear.Size = New System.Drawing.Size(70, 20)
        Me.xnumStartYear.TabIndex = 1
        Me.Label4.Location = New System.Drawing.Point(154, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 16)
        Me.Label4.Tag = "467"
        Me.Label4.Text = "To year:"
        Me.xchkActive.Location = New System.Drawing.Point(300, 7)
        Me.xchkActive.Name = "xchkActive"
        Me.xchkActive.Properties.Caption = "Active animals only"
        Me.xchkActive.Size = New System.Drawing.Size(150, 19)
        Me.xchkActive.TabIndex = 4
        Me.xchkActive.Tag = "468"
        Me.xchkShowPolicyQuidelines.Location = New System.Drawing.Point(456, 7)
        Me.xchkShowPolicyQuidelines.Name = "xchkShowPolicyQuidelines"
        Me.xchkShowPolicyQuidelines.Properties.Caption = "Show policy guidelines"
        Me.xchkShowPolicyQuidelines.Size = New System.Drawing.Size(170, 19)
        Me.xchkShowPolicyQuidelines.TabIndex = 5
        Me.xchkShowPolicyQuidelines.Tag = "469"
        Me.xtabGraph.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xtabGraph.Name = "xtabGraph"
        Me.xtabGraph.TabIndex = 1
        Me.xtabGraph.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xtabAllGraph, Me.xtabGraphSingle})
        Me.xtabGraph.SelectedTabPage = Me.xtabAllGraph
        Me.xtabAllGraph.Controls.Add(Me.chrtTraits)
        Me.xtabAllGraph.Controls.Add(Me.Splitter3)
        Me.xtabAllGraph.Controls.Add(Me.xGCTraitByYear)
        Me.xtabAllGraph.Name = "xtabAllGraph"
        Me.xtabAllGraph.Tag = "470"
        Me.xtabAllGraph.Text = "All Traits"
        Me.chrtTraits.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chrtTraits.Name = "chrtTraits"
        Me.chrtTraits.XScaleRounding = 1
        Me.chrtTraits.YScaleRounding = 1
        Me.chrtTraits.Series1Col = System.Drawing.Color.Blue
        Me.chrtTraits.Series2Col = System.Drawing.Color.Red
        Me.chrtTraits.Series3Col = System.Drawing.Color.Green
        Me.chrtTraits.Series4Col = System.Drawing.Color.DarkOrange
        Me.chrtTraits.Series5Col = System.Drawing.Color.Purple
        Me.chrtTraits.Series6Col = System.Drawing.Color.Brown
        Me.chrtTraits.Series7Col = System.Drawing.Color.Teal
        Me.chrtTraits.Series8Col = System.Drawing.Color.Magenta
        Me.chrtTraits.Series9Col = System.Drawing.Color.Olive
        Me.chrtTraits.Series10Col = System.Drawing.Color.Navy
        Me.chrtTraits.Series11Col = System.Drawing.Color.Maroon
        Me.chrtTraits.Series12Col = System.Drawing.Color.DarkCyan
        Me.chrtTraits.Series13Col = System.Drawing.Color.Crimson
        Me.chrtTraits.Series14Col = System.Drawing.Color.DarkGreen
        Me.chrtTraits.Series15Col = System.Drawing.Color.SteelBlue
        Me.chrtTraits.Series16Col = System.Drawing.Color.Chocolate
        Me.chrtTraits.Series17Col = System.Drawing.Color.DarkViolet
        Me.chrtTraits.Series18Col = System.Drawing.Color.SeaGreen
        Me.chrtTraits.Series19Col = System.Drawing.Color.Goldenrod
        Me.chrtTraits.Series20Col = System.Drawing.Color.DeepPink
        Me.chrtTraits.Series21Col = System.Drawing.Color.Blue
        Me.chrtTraits.Series22Col = System.Drawing.Color.Red
        Me.chrtTraits.Series23Col = System.Drawing.Color.Green
        Me.chrtTraits.Series24Col = System.Drawing.Color.DarkOrange
        Me.chrtTraits.Series25Col = System.Drawing.Color.Purple
        Me.chrtTraits.Series26Col = System.Drawing.Color.Brown
        Me.chrtTraits.Series27Col = System.Drawing.Color.Teal
        Me.chrtTraits.Series28Col = System.Drawing.Color.Magenta
        Me.chrtTraits.Series29Col = System.Drawing.Color.Olive
        Me.chrtTraits.Series30Col = System.Drawing.Color.Navy
        Me.chrtTraits.Series31Col = System.Drawing.Color.Maroon
        Me.chrtTraits.Series32Col = System.Drawing.Color.DarkCyan
        Me.chrtTraits.Series33Col = System.Drawing.Color.Crimson
        Me.chrtTraits.Series34Col = System.Drawing.Color.DarkGreen
        Me.chrtTraits.Series35Col = System.Drawing.Color.SteelBlue
        Me.chrtTraits.Series36Col = System.Drawing.Color.Chocolate
        Me.chrtTraits.Series37Col = System.Drawing.Color.DarkViolet
        Me.chrtTraits.Series38Col = System.Drawing.Color.SeaGreen
        Me.chrtTraits.Series39Col = System.Drawing.Color.Goldenrod
        Me.chrtTraits.Series40Col = System.Drawing.Color.DeepPink
        Me.chrtTraits.TabIndex = 0
        Me.Splitter3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Splitter3.Name = "Splitter3"
        Me.Splitter3.Size = New System.Drawing.Size(780, 4)
        Me.Splitter3.TabStop = False
        Me.xGCTraitByYear.DataSource = Me.dsChartTraits.ChartData
        Me.xGCTraitByYear.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.xGCTraitByYear.MainView = Me.xGVTraitsByYear
        Me.xGCTraitByYear.Name = "xGCTraitByYear"
        Me.xGCTraitByYear.Size = New System.Drawing.Size(780, 180)
        Me.xGCTraitByYear.TabIndex = 1
        Me.xGCTraitByYear.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.xGVTraitsByYear})
        Me.xGVTraitsByYear.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSeries, Me.colLegend, Me.colX, Me.colNumAnimals, Me.colYMin, Me.colYMid, Me.colYMax, Me.colStdDev})
        Me.xGVTraitsByYear.GridControl = Me.xGCTraitByYear
        Me.xGVTraitsByYear.Name = "xGVTraitsByYear"
        Me.xGVTraitsByYear.OptionsView.ShowGroupPanel = False
        Me.colSeries.Caption = "Series"
        Me.colSeries.FieldName = "Series"
        Me.colSeries.Name = "colSeries"
        Me.colLegend.Caption = "Trait"
        Me.colLegend.FieldName = "Legend"
        Me.colLegend.Name = "colLegend"
        Me.colLegend.Tag = "cr1_3"
        Me.colLegend.Visible = True
        Me.colLegend.VisibleIndex = 0
        Me.colX.Caption = "Year"
        Me.colX.FieldName = "X"
        Me.colX.Name = "colX"
        Me.colX.Tag = "471"
        Me.colX.Visible = True
        Me.colX.VisibleIndex = 1
        Me.colNumAnimals.Caption = "Animals"
        Me.colNumAnimals.FieldName = "NumAnimals"
        Me.colNumAnimals.Name = "colNumAnimals"
        Me.colNumAnimals.Tag = "464"
        Me.colNumAnimals.Visible = True
        Me.colNumAnimals.VisibleIndex = 2
        Me.colYMin.Caption = "Minimum"
        Me.colYMin.DisplayFormat.FormatString = "n2"
        Me.colYMin.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colYMin.FieldName = "YMin"
        Me.colYMin.Name = "colYMin"
        Me.colYMin.Tag = "cr1_9"
        Me.colYMin.Visible = True
        Me.colYMin.VisibleIndex = 3
        Me.colYMid.Caption = "Average"
        Me.colYMid.DisplayFormat.FormatString = "n2"
        Me.colYMid.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colYMid.FieldName = "YMid"
        Me.colYMid.Name = "colYMid"
        Me.colYMid.Tag = "cr1_5"
        Me.colYMid.Visible = True
        Me.colYMid.VisibleIndex = 4
        Me.colYMax.Caption = "Maximum"
        Me.colYMax.DisplayFormat.FormatString = "n2"
        Me.colYMax.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colYMax.FieldName = "YMax"
        Me.colYMax.Name = "colYMax"
        Me.colYMax.Tag = "cr1_11"
        Me.colYMax.Visible = True
        Me.colYMax.VisibleIndex = 5
        Me.colStdDev.Caption = "Std Dev"
        Me.colStdDev.DisplayFormat.FormatString = "n2"
        Me.colStdDev.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colStdDev.FieldName = "StdDev"
        Me.colStdDev.Name = "colStdDev"
        Me.colStdDev.Tag = "cr1_6"
        Me.colStdDev.Visible = True
        Me.colStdDev.VisibleIndex = 6
        Me.xtabGraphSingle.Controls.Add(Me.xcSingleTrait)
        Me.xtabGraphSingle.Controls.Add(Me.Splitter8)
        Me.xtabGraphSingle.Controls.Add(Me.xGCTraitByYearSingle)
        Me.xtabGraphSingle.Name = "xtabGraphSingle"
        Me.xtabGraphSingle.Tag = "472"
        Me.xtabGraphSingle.Text = "Single Trait"
        Series1.ArgumentDataMember = "X"
        Series1.ValueDataMembers.AddRange(New String() {"YMin"})
        Series2.ArgumentDataMember = "X"
        Series2.ValueDataMembers.AddRange(New String() {"YMid"})
        Series3.ArgumentDataMember = "X"
        Series3.ValueDataMembers.AddRange(New String() {"YMax"})
        Me.xcSingleTrait.DataSource = Me.bsSingleTrait
        Me.xcSingleTrait.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xcSingleTrait.Name = "xcSingleTrait"
        Me.xcSingleTrait.Series.AddRange(New DevExpress.XtraCharts.Series() {Series1, Series2, Series3})
        Me.xcSingleTrait.TabIndex = 0
        Me.bsSingleTrait.DataMember = "ChartData"
        Me.bsSingleTrait.DataSource = Me.dsSingleTrait
        Me.Splitter8.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Splitter8.Name = "Splitter8"
        Me.Splitter8.Size = New System.Drawing.Size(780, 4)
        Me.Splitter8.TabStop = False
        Me.xGCTraitByYearSingle.DataSource = Me.dsSingleTrait.ChartData
        Me.xGCTraitByYearSingle.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.xGCTraitByYearSingle.MainView = Me.xGVTraitByYearSingle
        Me.xGCTraitByYearSingle.Name = "xGCTraitByYearSingle"
        Me.xGCTraitByYearSingle.Size = New System.Drawing.Size(780, 180)
        Me.xGCTraitByYearSingle.TabIndex = 1
        Me.xGCTraitByYearSingle.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.xGVTraitByYearSingle})
        Me.xGVTraitByYearSingle.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.colLegend2, Me.colX2, Me.colNumAnimals2, Me.colYMin2, Me.colYMid2, Me.colYMax2, Me.colStdDev2})
        Me.xGVTraitByYearSingle.GridControl = Me.xGCTraitByYearSingle
        Me.xGVTraitByYearSingle.Name = "xGVTraitByYearSingle"
        Me.xGVTraitByYearSingle.OptionsView.ShowGroupPanel = False
        Me.GridColumn1.Caption = "Series"
        Me.GridColumn1.FieldName = "Series"
        Me.GridColumn1.Name = "GridColumn1"
        Me.colLegend2.Caption = "Trait"
        Me.colLegend2.FieldName = "Legend"
        Me.colLegend2.Name = "colLegend2"
        Me.colLegend2.Tag = "cr1_3"
        Me.colLegend2.Visible = True
        Me.colLegend2.VisibleIndex = 0
        Me.colX2.Caption = "Year"
        Me.colX2.FieldName = "X"
        Me.colX2.Name = "colX2"
        Me.colX2.Tag = "471"
        Me.colX2.Visible = True
        Me.colX2.VisibleIndex = 1
        Me.colNumAnimals2.Caption = "Animals"
        Me.colNumAnimals2.FieldName = "NumAnimals"
        Me.colNumAnimals2.Name = "colNumAnimals2"
        Me.colNumAnimals2.Tag = "464"
        Me.colNumAnimals2.Visible = True
        Me.colNumAnimals2.VisibleIndex = 2
        Me.colYMin2.Caption = "Minimum"
        Me.colYMin2.DisplayFormat.FormatString = "n2"
        Me.colYMin2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colYMin2.FieldName = "YMin"
        Me.colYMin2.Name = "colYMin2"
        Me.colYMin2.Tag = "cr1_9"
        Me.colYMin2.Visible = True
        Me.colYMin2.VisibleIndex = 3
        Me.colYMid2.Caption = "Average"
        Me.colYMid2.DisplayFormat.FormatString = "n2"
        Me.colYMid2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colYMid2.FieldName = "YMid"
        Me.colYMid2.Name = "colYMid2"
        Me.colYMid2.Tag = "cr1_5"
        Me.colYMid2.Visible = True
        Me.colYMid2.VisibleIndex = 4
        Me.colYMax2.Caption = "Maximum"
        Me.colYMax2.DisplayFormat.FormatString = "n2"
        Me.colYMax2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colYMax2.FieldName = "YMax"
        Me.colYMax2.Name = "colYMax2"
        Me.colYMax2.Tag = "cr1_11"
        Me.colYMax2.Visible = True
        Me.colYMax2.VisibleIndex = 5
        Me.colStdDev2.Caption = "Std Dev"
        Me.colStdDev2.DisplayFormat.FormatString = "n2"
        Me.colStdDev2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colStdDev2.FieldName = "StdDev"
        Me.colStdDev2.Name = "colStdDev2"
        Me.colStdDev2.Tag = "cr1_6"
        Me.colStdDev2.Visible = True
        Me.colStdDev2.VisibleIndex = 6
        Me.xtabInbreeding.Controls.Add(Me.panInbreed2)
        Me.xtabInbreeding.Controls.Add(Me.Splitter4)
        Me.xtabInbreeding.Controls.Add(Me.panInbreed1)
        Me.xtabInbreeding.Name = "xtabInbreeding"
        Me.xtabInbreeding.Tag = "cr3_13"
        Me.xtabInbreeding.Text = "Inbreeding"
        Me.panInbreed1.Controls.Add(Me.panInbreedGrid)
        Me.panInbreed1.Controls.Add(Me.panIBParams)
        Me.panInbreed1.Dock = System.Windows.Forms.DockStyle.Left
        Me.panInbreed1.Name = "panInbreed1"
        Me.panInbreed1.Size = New System.Drawing.Size(340, 568)
        Me.panInbreed1.TabIndex = 0
        Me.panIBParams.Controls.Add(Me.Label5)
        Me.panIBParams.Controls.Add(Me.xnumStartYearIB)
        Me.panIBParams.Controls.Add(Me.Label6)
        Me.panIBParams.Controls.Add(Me.xnumEndYearIB)
        Me.panIBParams.Controls.Add(Me.xchkActiveIB)
        Me.panIBParams.Dock = System.Windows.Forms.DockStyle.Top
        Me.panIBParams.Name = "panIBParams"
        Me.panIBParams.Size = New System.Drawing.Size(340, 58)
        Me.panIBParams.TabIndex = 0
        Me.Label5.Location = New System.Drawing.Point(6, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 16)
        Me.Label5.Tag = "466"
        Me.Label5.Text = "From year:"
        Me.xnumEndYearIB.EditValue = New Decimal(New Integer() {2025, 0, 0, 0})
        Me.xnumEndYearIB.Location = New System.Drawing.Point(216, 6)
        Me.xnumEndYearIB.Name = "xnumEndYearIB"
        Me.xnumEndYearIB.Properties.IsFloatValue = False
        Me.xnumEndYearIB.Properties.MaxValue = New Decimal(New Integer() {2100, 0, 0, 0})
        Me.xnumEndYearIB.Properties.MinValue = New Decimal(New Integer() {1900, 0, 0, 0})
        Me.xnumEndYearIB.Size = New System.Drawing.Size(70, 20)
        Me.xnumEndYearIB.TabIndex = 3
        Me.xnumStartYearIB.EditValue = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.xnumStartYearIB.Location = New System.Drawing.Point(72, 6)
        Me.xnumStartYearIB.Name = "xnumStartYearIB"
        Me.xnumStartYearIB.Properties.IsFloatValue = False
        Me.xnumStartYearIB.Properties.MaxValue = New Decimal(New Integer() {2100, 0, 0, 0})
        Me.xnumStartYearIB.Properties.MinValue = New Decimal(New Integer() {1900, 0, 0, 0})
        Me.xnumStartYearIB.Size = New System.Drawing.Size(70, 20)
        Me.xnumStartYearIB.TabIndex = 1
        Me.Label6.Location = New System.Drawing.Point(154, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 16)
        Me.Label6.Tag = "467"
        Me.Label6.Text = "To year:"
        Me.xchkActiveIB.Location = New System.Drawing.Point(6, 33)
        Me.xchkActiveIB.Name = "xchkActiveIB"
        Me.xchkActiveIB.Properties.Caption = "Active animals only"
        Me.xchkActiveIB.Size = New System.Drawing.Size(200, 19)
        Me.xchkActiveIB.TabIndex = 4
        Me.xchkActiveIB.Tag = "468"
        Me.panInbreedGrid.Controls.Add(Me.xGCInbreedYear)
        Me.panInbreedGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panInbreedGrid.Name = "panInbreedGrid"
        Me.panInbreedGrid.TabIndex = 1
        Me.xGCInbreedYear.DataSource = Me.dsInbreed.Inbreed
        Me.xGCInbreedYear.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xGCInbreedYear.MainView = Me.xabgvInbreeding
        Me.xGCInbreedYear.Name = "xGCInbreedYear"
        Me.xGCInbreedYear.TabIndex = 0
        Me.xGCInbreedYear.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.xabgvInbreeding})
        Me.xabgvInbreeding.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.xgbInbreeeding})
        Me.xabgvInbreeding.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colYear, Me.colNuminYear, Me.colNumInbred, Me.colPercInbred, Me.colAVGInbreed})
        Me.xabgvInbreeding.GridControl = Me.xGCInbreedYear
        Me.xabgvInbreeding.Name = "xabgvInbreeding"
        Me.xabgvInbreeding.OptionsCustomization.AllowGroup = False
        Me.xabgvInbreeding.OptionsView.ShowGroupPanel = False
        Me.xgbInbreeeding.Caption = "Inbreeding by Year {=473"
        Me.xgbInbreeeding.Columns.Add(Me.colYear)
        Me.xgbInbreeeding.Columns.Add(Me.colNuminYear)
        Me.xgbInbreeeding.Columns.Add(Me.colNumInbred)
        Me.xgbInbreeeding.Columns.Add(Me.colPercInbred)
        Me.xgbInbreeeding.Columns.Add(Me.colAVGInbreed)
        Me.xgbInbreeeding.Name = "xgbInbreeeding"
        Me.colYear.Caption = "Year"
        Me.colYear.FieldName = "Year"
        Me.colYear.Name = "colYear"
        Me.colYear.Tag = "471"
        Me.colYear.Visible = True
        Me.colNuminYear.Caption = "Animals"
        Me.colNuminYear.FieldName = "NuminYear"
        Me.colNuminYear.Name = "colNuminYear"
        Me.colNuminYear.Tag = "464"
        Me.colNuminYear.Visible = True
        Me.colNumInbred.Caption = "Inbred"
        Me.colNumInbred.FieldName = "NumInbred"
        Me.colNumInbred.Name = "colNumInbred"
        Me.colNumInbred.Tag = "474"
        Me.colNumInbred.Visible = True
        Me.colPercInbred.Caption = "% Inbred"
        Me.colPercInbred.DisplayFormat.FormatString = "n1"
        Me.colPercInbred.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPercInbred.FieldName = "PercInbred"
        Me.colPercInbred.Name = "colPercInbred"
        Me.colPercInbred.Tag = "475"
        Me.colPercInbred.Visible = True
        Me.colAVGInbreed.Caption = "Average Inbreeding %"
        Me.colAVGInbreed.DisplayFormat.FormatString = "n1"
        Me.colAVGInbreed.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAVGInbreed.FieldName = "AVGInbreed"
        Me.colAVGInbreed.Name = "colAVGInbreed"
        Me.colAVGInbreed.Tag = "476"
        Me.colAVGInbreed.Visible = True
        Me.Splitter4.Location = New System.Drawing.Point(340, 0)
        Me.Splitter4.Name = "Splitter4"
        Me.Splitter4.Size = New System.Drawing.Size(4, 568)
        Me.Splitter4.TabStop = False
        Me.panInbreed2.Controls.Add(Me.panCRel)
        Me.panInbreed2.Controls.Add(Me.Splitter7)
        Me.panInbreed2.Controls.Add(Me.panCIBDist)
        Me.panInbreed2.Controls.Add(Me.Splitter5)
        Me.panInbreed2.Controls.Add(Me.panIB)
        Me.panInbreed2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panInbreed2.Name = "panInbreed2"
        Me.panInbreed2.TabIndex = 2
        Me.panIB.Controls.Add(Me.panCAvgIB)
        Me.panIB.Controls.Add(Me.Splitter6)
        Me.panIB.Controls.Add(Me.panCIB)
        Me.panIB.Dock = System.Windows.Forms.DockStyle.Top
        Me.panIB.Name = "panIB"
        Me.panIB.Size = New System.Drawing.Size(666, 300)
        Me.panIB.TabIndex = 0
        Me.panCIB.Controls.Add(Me.xcIB)
        Me.panCIB.Controls.Add(Me.Label9)
        Me.panCIB.Dock = System.Windows.Forms.DockStyle.Left
        Me.panCIB.Name = "panCIB"
        Me.panCIB.Size = New System.Drawing.Size(420, 300)
        Me.panCIB.TabIndex = 0
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(420, 20)
        Me.Label9.Tag = "477"
        Me.Label9.Text = "Inbred animals per year (%)"
        Series4.ArgumentDataMember = "X"
        Series4.ValueDataMembers.AddRange(New String() {"Y"})
        Me.xcIB.DataSource = Me.bsIB
        Me.xcIB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xcIB.Name = "xcIB"
        Me.xcIB.Series.AddRange(New DevExpress.XtraCharts.Series() {Series4})
        Me.xcIB.TabIndex = 1
        Me.bsIB.DataMember = "XYChart"
        Me.bsIB.DataSource = Me.dsIB
        Me.Splitter6.Location = New System.Drawing.Point(420, 0)
        Me.Splitter6.Name = "Splitter6"
        Me.Splitter6.Size = New System.Drawing.Size(4, 300)
        Me.Splitter6.TabStop = False
        Me.panCAvgIB.Controls.Add(Me.xcAvgIB)
        Me.panCAvgIB.Controls.Add(Me.Label8)
        Me.panCAvgIB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panCAvgIB.Name = "panCAvgIB"
        Me.panCAvgIB.TabIndex = 2
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(218, 20)
        Me.Label8.Tag = "478"
        Me.Label8.Text = "Average inbreeding per year (%)"
        Series5.ArgumentDataMember = "X"
        Series5.ValueDataMembers.AddRange(New String() {"Y"})
        Me.xcAvgIB.DataSource = Me.bsAvgIB
        Me.xcAvgIB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xcAvgIB.Name = "xcAvgIB"
        Me.xcAvgIB.Series.AddRange(New DevExpress.XtraCharts.Series() {Series5})
        Me.xcAvgIB.TabIndex = 1
        Me.bsAvgIB.DataMember = "XYChart"
        Me.bsAvgIB.DataSource = Me.dsAvgIB
        Me.Splitter5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Splitter5.Name = "Splitter5"
        Me.Splitter5.Size = New System.Drawing.Size(666, 4)
        Me.Splitter5.TabStop = False
        Me.panCIBDist.Controls.Add(Me.xcIBDist)
        Me.panCIBDist.Controls.Add(Me.Label10)
        Me.panCIBDist.Dock = System.Windows.Forms.DockStyle.Left
        Me.panCIBDist.Name = "panCIBDist"
        Me.panCIBDist.Size = New System.Drawing.Size(420, 264)
        Me.panCIBDist.TabIndex = 1
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(420, 20)
        Me.Label10.Tag = "479"
        Me.Label10.Text = "Animals per inbreeding % (rounded up)"
        Series6.ArgumentDataMember = "X"
        Series6.ValueDataMembers.AddRange(New String() {"Y"})
        Me.xcIBDist.DataSource = Me.bsIBDist
        Me.xcIBDist.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xcIBDist.Name = "xcIBDist"
        Me.xcIBDist.Series.AddRange(New DevExpress.XtraCharts.Series() {Series6})
        Me.xcIBDist.TabIndex = 1
        Me.bsIBDist.DataMember = "XYChart"
        Me.bsIBDist.DataSource = Me.dsIBDist
        Me.Splitter7.Location = New System.Drawing.Point(420, 304)
        Me.Splitter7.Name = "Splitter7"
        Me.Splitter7.Size = New System.Drawing.Size(4, 264)
        Me.Splitter7.TabStop = False
        Me.panCRel.Controls.Add(Me.xcRel)
        Me.panCRel.Controls.Add(Me.Label7)
        Me.panCRel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panCRel.Name = "panCRel"
        Me.panCRel.TabIndex = 3
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(218, 20)
        Me.Label7.Tag = "480"
        Me.Label7.Text = "Bull-cow pairs per relationship % (rounded up)"
        Series7.ArgumentDataMember = "X"
        Series7.ValueDataMembers.AddRange(New String() {"Y"})
        Me.xcRel.DataSource = Me.bsRel
        Me.xcRel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xcRel.Name = "xcRel"
        Me.xcRel.Series.AddRange(New DevExpress.XtraCharts.Series() {Series7})
        Me.xcRel.TabIndex = 1
        Me.bsRel.DataMember = "XYChart"
        Me.bsRel.DataSource = Me.dsRel
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.dsAnimals.DataSetName = "dsAnimalDetails"
        Me.dsAnimals.Locale = New System.Globalization.CultureInfo("en-ZA")
        Me.dsAnimals.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.dsAverages.DataSetName = "dsAnimalDetails"
        Me.dsAverages.Locale = New System.Globalization.CultureInfo("en-ZA")
        Me.dsAverages.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.dsBPTraits.DataSetName = "dsBreedPolicyTraits"
        Me.dsBPTraits.Locale = New System.Globalization.CultureInfo("en-ZA")
        Me.dsBPTraits.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.dsTraitList.DataSetName = "dsLists"
        Me.dsTraitList.Locale = New System.Globalization.CultureInfo("en-ZA")
        Me.dsTraitList.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.dsPolicyList.DataSetName = "dsBreedPolicies"
        Me.dsPolicyList.Locale = New System.Globalization.CultureInfo("en-ZA")
        Me.dsPolicyList.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.dsPolicyRuns.DataSetName = "dsBreedPolicies"
        Me.dsPolicyRuns.Locale = New System.Globalization.CultureInfo("en-ZA")
        Me.dsPolicyRuns.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.dsQA.DataSetName = "dsQuickAnimals"
        Me.dsQA.Locale = New System.Globalization.CultureInfo("en-US")
        Me.dsQA.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.dsInbreed.DataSetName = "dsInbreed"
        Me.dsInbreed.Locale = New System.Globalization.CultureInfo("en-ZA")
        Me.dsInbreed.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.dsChartTraits.DataSetName = "dsChartData"
        Me.dsChartTraits.Locale = New System.Globalization.CultureInfo("en-ZA")
        Me.dsChartTraits.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.dsSingleTrait.DataSetName = "dsChartData"
        Me.dsSingleTrait.Locale = New System.Globalization.CultureInfo("en-ZA")
        Me.dsSingleTrait.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.dsIB.DataSetName = "dsChartData"
        Me.dsIB.Locale = New System.Globalization.CultureInfo("en-ZA")
        Me.dsIB.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.dsAvgIB.DataSetName = "dsChartData"
        Me.dsAvgIB.Locale = New System.Globalization.CultureInfo("en-ZA")
        Me.dsAvgIB.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.dsIBDist.DataSetName = "dsChartData"
        Me.dsIBDist.Locale = New System.Globalization.CultureInfo("en-ZA")
        Me.dsIBDist.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.dsRel.DataSetName = "dsChartData"
        Me.dsRel.Locale = New System.Globalization.CultureInfo("en-ZA")
        Me.dsRel.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.daAnimals.SelectCommand = Me.OleDbSelectCommand1
        Me.daAnimals.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "AnimalDetails")})
        Me.OleDbSelectCommand1.CommandText = "SELECT D.*, A.IDnr AS FarmCode, A.DamID, A.SireID FROM Animals A, AnimalDetails D WHERE A.ID = D.Animal AND A.HerdID = ? ORDER BY A.IDnr"
        Me.OleDbSelectCommand1.Connection = Me.oleCon
        Me.OleDbSelectCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("HerdID", System.Data.OleDb.OleDbType.[Integer], 0, "")})
        Me.daBPTraits.DeleteCommand = Me.OleDbDeleteCommand2
        Me.daBPTraits.InsertCommand = Me.OleDbInsertCommand2
        Me.daBPTraits.SelectCommand = Me.OleDbSelectCommand2
        Me.daBPTraits.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "BreedPolicyTraits")})
        Me.daBPTraits.UpdateCommand = Me.OleDbUpdateCommand2
        Me.OleDbSelectCommand2.CommandText = "SELECT ID, PolicyID, TraitNum, Used, Optimal, MinVal, MaxVal, Priority, MinPropability, Warn FROM BreedPolicyTraits WHERE (PolicyID = ?)"
        Me.OleDbSelectCommand2.Connection = Me.oleCon
        Me.OleDbSelectCommand2.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("PolicyID", System.Data.OleDb.OleDbType.[Integer], 0, "PolicyID")})
        Me.OleDbInsertCommand2.CommandText = "INSERT INTO BreedPolicyTraits (PolicyID, TraitNum, Used, Optimal, MinVal, MaxVal, Priority, MinPropability, Warn) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand2.Connection = Me.oleCon
        Me.OleDbInsertCommand2.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("PolicyID", System.Data.OleDb.OleDbType.[Integer], 0, "PolicyID"), New System.Data.OleDb.OleDbParameter("TraitNum", System.Data.OleDb.OleDbType.[Integer], 0, "TraitNum"), New System.Data.OleDb.OleDbParameter("Used", System.Data.OleDb.OleDbType.[Boolean], 2, "Used"), New System.Data.OleDb.OleDbParameter("Optimal", System.Data.OleDb.OleDbType.[Double], 0, "Optimal"), New System.Data.OleDb.OleDbParameter("MinVal", System.Data.OleDb.OleDbType.[Double], 0, "MinVal"), New System.Data.OleDb.OleDbParameter("MaxVal", System.Data.OleDb.OleDbType.[Double], 0, "MaxVal"), New System.Data.OleDb.OleDbParameter("Priority", System.Data.OleDb.OleDbType.[Double], 0, "Priority"), New System.Data.OleDb.OleDbParameter("MinPropability", System.Data.OleDb.OleDbType.[Double], 0, "MinPropability"), New System.Data.OleDb.OleDbParameter("Warn", System.Data.OleDb.OleDbType.[Boolean], 2, "Warn")})
        Me.OleDbUpdateCommand2.CommandText = "UPDATE BreedPolicyTraits SET PolicyID = ?, TraitNum = ?, Used = ?, Optimal = ?, MinVal = ?, MaxVal = ?, Priority = ?, MinPropability = ?, Warn = ? WHERE (ID = ?)"
        Me.OleDbUpdateCommand2.Connection = Me.oleCon
        Me.OleDbUpdateCommand2.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("PolicyID", System.Data.OleDb.OleDbType.[Integer], 0, "PolicyID"), New System.Data.OleDb.OleDbParameter("TraitNum", System.Data.OleDb.OleDbType.[Integer], 0, "TraitNum"), New System.Data.OleDb.OleDbParameter("Used", System.Data.OleDb.OleDbType.[Boolean], 2, "Used"), New System.Data.OleDb.OleDbParameter("Optimal", System.Data.OleDb.OleDbType.[Double], 0, "Optimal"), New System.Data.OleDb.OleDbParameter("MinVal", System.Data.OleDb.OleDbType.[Double], 0, "MinVal"), New System.Data.OleDb.OleDbParameter("MaxVal", System.Data.OleDb.OleDbType.[Double], 0, "MaxVal"), New System.Data.OleDb.OleDbParameter("Priority", System.Data.OleDb.OleDbType.[Double], 0, "Priority"), New System.Data.OleDb.OleDbParameter("MinPropability", System.Data.OleDb.OleDbType.[Double], 0, "MinPropability"), New System.Data.OleDb.OleDbParameter("Warn", System.Data.OleDb.OleDbType.[Boolean], 2, "Warn"), New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing)})
        Me.OleDbDeleteCommand2.CommandText = "DELETE FROM BreedPolicyTraits WHERE (ID = ?)"
        Me.OleDbDeleteCommand2.Connection = Me.oleCon
        Me.OleDbDeleteCommand2.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing)})
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.ClientSize = New System.Drawing.Size(1016, 706)
        Me.Controls.Add(Me.xtabMain)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.panTraits)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "xfrmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GenePro"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsAnimals, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsAverages, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsBPTraits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsTraitList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsPolicyList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsPolicyRuns, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsQA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInbreed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsChartTraits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsSingleTrait, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsIB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsAvgIB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsIBDist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsRel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xtabMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xtabGraph, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xabgvMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xrchk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xrtxtBLUPValues, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xrtxtBLUPAcc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xluAnimal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xGCAvgs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xGVAvgs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xGCTraitByYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xGVTraitsByYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xGCTraitByYearSingle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xGVTraitByYearSingle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xGCInbreedYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xabgvInbreeding, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xclTraits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xluPolicies.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xluPolicyRun.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xluSingleTrait.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xchkMales.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xchkFemales.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xchkBreedingBulls.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xchkPolicyRunFilter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xchkGShowGeneral.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xchkAhowBLUPAcc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xchkFilter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xchkPolicyTraits.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xchkActive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xchkShowPolicyQuidelines.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xchkActiveIB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xnumStartYear.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xnumEndYear.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xnumStartYearIB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xnumEndYearIB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xcSingleTrait, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xcIB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xcAvgIB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xcIBDist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xcRel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTraits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsSingleTrait, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsIB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsAvgIB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsIBDist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsRel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.panTraits.ResumeLayout(False)
        Me.panSelectSingleTrait.ResumeLayout(False)
        Me.panSelectTraits.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.panInbreed1.ResumeLayout(False)
        Me.panIBParams.ResumeLayout(False)
        Me.panInbreedGrid.ResumeLayout(False)
        Me.panInbreed2.ResumeLayout(False)
        Me.panIB.ResumeLayout(False)
        Me.panCIB.ResumeLayout(False)
        Me.panCAvgIB.ResumeLayout(False)
        Me.panCIBDist.ResumeLayout(False)
        Me.panCRel.ResumeLayout(False)
        Me.xtabAnimals.ResumeLayout(False)
        Me.xtabTraitsByYear.ResumeLayout(False)
        Me.xtabInbreeding.ResumeLayout(False)
        Me.xtabAllGraph.ResumeLayout(False)
        Me.xtabGraphSingle.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

End Class
