Partial Class xfrmExternalAnimals
	Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(xfrmExternalAnimals))
        Me.colt1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.xrtxtBLUPValues = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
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
        Me.panHelp = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.panBottum = New System.Windows.Forms.Panel()
        Me.xbtnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.xbtnExit = New DevExpress.XtraEditors.SimpleButton()
        Me.xdnMain = New DevExpress.XtraEditors.DataNavigator()
        Me.dsAnimals = New dsAnimalDetails()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.xabgvMain = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.xGBGeneral = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colActive = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAnimal = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.xtxtIDnr = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colStatus = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMale = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.xrchk = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colBreedingBull = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTypedBLUP = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.xGBExtra = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colBirthdate = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCalvingSeason = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDamID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.xluAnimal = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.dsQA = New dsQuickAnimals()
        Me.colSireID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colInbreed = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRegNumber = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPriSection = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSubSection = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumCalves = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPregnant = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colGroupCode = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.xGBBLUP = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.cola1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.xrtxtBLUPAcc = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.cola2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola13 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola14 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola15 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola16 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola17 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola18 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola19 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola20 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola21 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola22 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola23 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola24 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola25 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola26 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola27 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola28 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola29 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola30 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt31 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola31 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt32 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola32 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt33 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola33 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt34 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola34 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt35 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola35 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt36 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola36 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt37 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola37 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt38 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola38 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt39 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola39 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt40 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cola40 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.dsTraitList = New dsLists()
        Me.oleCon = New System.Data.OleDb.OleDbConnection()
        Me.daAnimals = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        CType(Me.xrtxtBLUPValues, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panHelp.SuspendLayout()
        Me.panBottum.SuspendLayout()
        CType(Me.dsAnimals, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xabgvMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xtxtIDnr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xrchk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xluAnimal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsQA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xrtxtBLUPAcc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsTraitList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.colt1.AppearanceCell.BackColor = System.Drawing.Color.Khaki
        Me.colt1.AppearanceCell.Options.UseBackColor = True
        Me.colt1.Caption = "t1"
        Me.colt1.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt1.FieldName = "t1"
        Me.colt1.Name = "colt1"
        Me.colt1.OptionsFilter.AllowAutoFilter = False
        Me.colt1.OptionsFilter.AllowFilter = False
        Me.colt1.Visible = True
        Me.xrtxtBLUPValues.AutoHeight = False
        Me.xrtxtBLUPValues.DisplayFormat.FormatString = "n2"
        Me.xrtxtBLUPValues.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.xrtxtBLUPValues.EditFormat.FormatString = "n2"
        Me.xrtxtBLUPValues.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.xrtxtBLUPValues.Name = "xrtxtBLUPValues"
        Me.colt2.AppearanceCell.BackColor = System.Drawing.Color.Khaki
        Me.colt2.AppearanceCell.Options.UseBackColor = True
        Me.colt2.Caption = "t2"
        Me.colt2.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt2.FieldName = "t2"
        Me.colt2.Name = "colt2"
        Me.colt2.OptionsFilter.AllowAutoFilter = False
        Me.colt2.OptionsFilter.AllowFilter = False
        Me.colt2.Visible = True
        Me.colt3.AppearanceCell.BackColor = System.Drawing.Color.Khaki
        Me.colt3.AppearanceCell.Options.UseBackColor = True
        Me.colt3.Caption = "t3"
        Me.colt3.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt3.FieldName = "t3"
        Me.colt3.Name = "colt3"
        Me.colt3.OptionsFilter.AllowAutoFilter = False
        Me.colt3.OptionsFilter.AllowFilter = False
        Me.colt3.Visible = True
        Me.colt4.AppearanceCell.BackColor = System.Drawing.Color.Khaki
        Me.colt4.AppearanceCell.Options.UseBackColor = True
        Me.colt4.Caption = "t4"
        Me.colt4.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt4.FieldName = "t4"
        Me.colt4.Name = "colt4"
        Me.colt4.OptionsFilter.AllowAutoFilter = False
        Me.colt4.OptionsFilter.AllowFilter = False
        Me.colt4.Visible = True
        Me.colt5.AppearanceCell.BackColor = System.Drawing.Color.Khaki
        Me.colt5.AppearanceCell.Options.UseBackColor = True
        Me.colt5.Caption = "t5"
        Me.colt5.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt5.FieldName = "t5"
        Me.colt5.Name = "colt5"
        Me.colt5.OptionsFilter.AllowAutoFilter = False
        Me.colt5.OptionsFilter.AllowFilter = False
        Me.colt5.Visible = True
        Me.colt6.AppearanceCell.BackColor = System.Drawing.Color.Khaki
        Me.colt6.AppearanceCell.Options.UseBackColor = True
        Me.colt6.Caption = "t6"
        Me.colt6.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt6.FieldName = "t6"
        Me.colt6.Name = "colt6"
        Me.colt6.OptionsFilter.AllowAutoFilter = False
        Me.colt6.OptionsFilter.AllowFilter = False
        Me.colt6.Visible = True
        Me.colt7.AppearanceCell.BackColor = System.Drawing.Color.Khaki
        Me.colt7.AppearanceCell.Options.UseBackColor = True
        Me.colt7.Caption = "t7"
        Me.colt7.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt7.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt7.FieldName = "t7"
        Me.colt7.Name = "colt7"
        Me.colt7.OptionsFilter.AllowAutoFilter = False
        Me.colt7.OptionsFilter.AllowFilter = False
        Me.colt7.Visible = True
        Me.colt8.AppearanceCell.BackColor = System.Drawing.Color.Khaki
        Me.colt8.AppearanceCell.Options.UseBackColor = True
        Me.colt8.Caption = "t8"
        Me.colt8.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt8.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt8.FieldName = "t8"
        Me.colt8.Name = "colt8"
        Me.colt8.OptionsFilter.AllowAutoFilter = False
        Me.colt8.OptionsFilter.AllowFilter = False
        Me.colt8.Visible = True
        Me.colt9.AppearanceCell.BackColor = System.Drawing.Color.Khaki
        Me.colt9.AppearanceCell.Options.UseBackColor = True
        Me.colt9.Caption = "t9"
        Me.colt9.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt9.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt9.FieldName = "t9"
        Me.colt9.Name = "colt9"
        Me.colt9.OptionsFilter.AllowAutoFilter = False
        Me.colt9.OptionsFilter.AllowFilter = False
        Me.colt9.Visible = True
        Me.colt10.AppearanceCell.BackColor = System.Drawing.Color.Khaki
        Me.colt10.AppearanceCell.Options.UseBackColor = True
        Me.colt10.Caption = "t10"
        Me.colt10.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt10.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt10.FieldName = "t10"
        Me.colt10.Name = "colt10"
        Me.colt10.OptionsFilter.AllowAutoFilter = False
        Me.colt10.OptionsFilter.AllowFilter = False
        Me.colt10.Visible = True
        Me.colt11.AppearanceCell.BackColor = System.Drawing.Color.Khaki
        Me.colt11.AppearanceCell.Options.UseBackColor = True
        Me.colt11.Caption = "t11"
        Me.colt11.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt11.FieldName = "t11"
        Me.colt11.Name = "colt11"
        Me.colt11.OptionsFilter.AllowAutoFilter = False
        Me.colt11.OptionsFilter.AllowFilter = False
        Me.colt11.Visible = True
        Me.colt12.AppearanceCell.BackColor = System.Drawing.Color.Khaki
        Me.colt12.AppearanceCell.Options.UseBackColor = True
        Me.colt12.Caption = "t12"
        Me.colt12.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt12.FieldName = "t12"
        Me.colt12.Name = "colt12"
        Me.colt12.OptionsFilter.AllowAutoFilter = False
        Me.colt12.OptionsFilter.AllowFilter = False
        Me.colt12.Visible = True
        Me.colt13.AppearanceCell.BackColor = System.Drawing.Color.Khaki
        Me.colt13.AppearanceCell.Options.UseBackColor = True
        Me.colt13.Caption = "t13"
        Me.colt13.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt13.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt13.FieldName = "t13"
        Me.colt13.Name = "colt13"
        Me.colt13.OptionsFilter.AllowAutoFilter = False
        Me.colt13.OptionsFilter.AllowFilter = False
        Me.colt13.Visible = True
        Me.colt14.AppearanceCell.BackColor = System.Drawing.Color.Khaki
        Me.colt14.AppearanceCell.Options.UseBackColor = True
        Me.colt14.Caption = "t14"
        Me.colt14.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt14.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt14.FieldName = "t14"
        Me.colt14.Name = "colt14"
        Me.colt14.OptionsFilter.AllowAutoFilter = False
        Me.colt14.OptionsFilter.AllowFilter = False
        Me.colt14.Visible = True
        Me.colt15.AppearanceCell.BackColor = System.Drawing.Color.Khaki
        Me.colt15.AppearanceCell.Options.UseBackColor = True
        Me.colt15.Caption = "t15"
        Me.colt15.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt15.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt15.FieldName = "t15"
        Me.colt15.Name = "colt15"
        Me.colt15.OptionsFilter.AllowAutoFilter = False
        Me.colt15.OptionsFilter.AllowFilter = False
        Me.colt15.Visible = True
        Me.colt16.AppearanceCell.BackColor = System.Drawing.Color.Khaki
        Me.colt16.AppearanceCell.Options.UseBackColor = True
        Me.colt16.Caption = "t16"
        Me.colt16.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt16.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt16.FieldName = "t16"
        Me.colt16.Name = "colt16"
        Me.colt16.OptionsFilter.AllowAutoFilter = False
        Me.colt16.OptionsFilter.AllowFilter = False
        Me.colt16.Visible = True
        Me.colt17.AppearanceCell.BackColor = System.Drawing.Color.Khaki
        Me.colt17.AppearanceCell.Options.UseBackColor = True
        Me.colt17.Caption = "t17"
        Me.colt17.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt17.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt17.FieldName = "t17"
        Me.colt17.Name = "colt17"
        Me.colt17.OptionsFilter.AllowAutoFilter = False
        Me.colt17.OptionsFilter.AllowFilter = False
        Me.colt17.Visible = True
        Me.colt18.AppearanceCell.BackColor = System.Drawing.Color.Khaki
        Me.colt18.AppearanceCell.Options.UseBackColor = True
        Me.colt18.Caption = "t18"
        Me.colt18.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt18.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt18.FieldName = "t18"
        Me.colt18.Name = "colt18"
        Me.colt18.OptionsFilter.AllowAutoFilter = False
        Me.colt18.OptionsFilter.AllowFilter = False
        Me.colt18.Visible = True
        Me.colt19.AppearanceCell.BackColor = System.Drawing.Color.Khaki
        Me.colt19.AppearanceCell.Options.UseBackColor = True
        Me.colt19.Caption = "t19"
        Me.colt19.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt19.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt19.FieldName = "t19"
        Me.colt19.Name = "colt19"
        Me.colt19.OptionsFilter.AllowAutoFilter = False
        Me.colt19.OptionsFilter.AllowFilter = False
        Me.colt19.Visible = True
        Me.colt20.AppearanceCell.BackColor = System.Drawing.Color.Khaki
        Me.colt20.AppearanceCell.Options.UseBackColor = True
        Me.colt20.Caption = "t20"
        Me.colt20.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt20.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt20.FieldName = "t20"
        Me.colt20.Name = "colt20"
        Me.colt20.OptionsFilter.AllowAutoFilter = False
        Me.colt20.OptionsFilter.AllowFilter = False
        Me.colt20.Visible = True
        Me.colt21.AppearanceCell.BackColor = System.Drawing.Color.Khaki
        Me.colt21.AppearanceCell.Options.UseBackColor = True
        Me.colt21.Caption = "t21"
        Me.colt21.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt21.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt21.FieldName = "t21"
        Me.colt21.Name = "colt21"
        Me.colt21.OptionsFilter.AllowAutoFilter = False
        Me.colt21.OptionsFilter.AllowFilter = False
        Me.colt21.Visible = True
        Me.colt22.AppearanceCell.BackColor = System.Drawing.Color.Khaki
        Me.colt22.AppearanceCell.Options.UseBackColor = True
        Me.colt22.Caption = "t22"
        Me.colt22.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt22.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt22.FieldName = "t22"
        Me.colt22.Name = "colt22"
        Me.colt22.OptionsFilter.AllowAutoFilter = False
        Me.colt22.OptionsFilter.AllowFilter = False
        Me.colt22.Visible = True
        Me.colt23.AppearanceCell.BackColor = System.Drawing.Color.Khaki
        Me.colt23.AppearanceCell.Options.UseBackColor = True
        Me.colt23.Caption = "t23"
        Me.colt23.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt23.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt23.FieldName = "t23"
        Me.colt23.Name = "colt23"
        Me.colt23.OptionsFilter.AllowAutoFilter = False
        Me.colt23.OptionsFilter.AllowFilter = False
        Me.colt23.Visible = True
        Me.colt24.AppearanceCell.BackColor = System.Drawing.Color.Khaki
        Me.colt24.AppearanceCell.Options.UseBackColor = True
        Me.colt24.Caption = "t24"
        Me.colt24.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt24.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt24.FieldName = "t24"
        Me.colt24.Name = "colt24"
        Me.colt24.OptionsFilter.AllowAutoFilter = False
        Me.colt24.OptionsFilter.AllowFilter = False
        Me.colt24.Visible = True
        Me.colt25.AppearanceCell.BackColor = System.Drawing.Color.Khaki
        Me.colt25.AppearanceCell.Options.UseBackColor = True
        Me.colt25.Caption = "t25"
        Me.colt25.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt25.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt25.FieldName = "t25"
        Me.colt25.Name = "colt25"
        Me.colt25.OptionsFilter.AllowAutoFilter = False
        Me.colt25.OptionsFilter.AllowFilter = False
        Me.colt25.Visible = True
        Me.colt26.AppearanceCell.BackColor = System.Drawing.Color.Khaki
        Me.colt26.AppearanceCell.Options.UseBackColor = True
        Me.colt26.Caption = "t26"
        Me.colt26.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt26.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt26.FieldName = "t26"
        Me.colt26.Name = "colt26"
        Me.colt26.OptionsFilter.AllowAutoFilter = False
        Me.colt26.OptionsFilter.AllowFilter = False
        Me.colt26.Visible = True
        Me.colt27.AppearanceCell.BackColor = System.Drawing.Color.Khaki
        Me.colt27.AppearanceCell.Options.UseBackColor = True
        Me.colt27.Caption = "t27"
        Me.colt27.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt27.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt27.FieldName = "t27"
        Me.colt27.Name = "colt27"
        Me.colt27.OptionsFilter.AllowAutoFilter = False
        Me.colt27.OptionsFilter.AllowFilter = False
        Me.colt27.Visible = True
        Me.colt28.AppearanceCell.BackColor = System.Drawing.Color.Khaki
        Me.colt28.AppearanceCell.Options.UseBackColor = True
        Me.colt28.Caption = "t28"
        Me.colt28.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt28.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt28.FieldName = "t28"
        Me.colt28.Name = "colt28"
        Me.colt28.OptionsFilter.AllowAutoFilter = False
        Me.colt28.OptionsFilter.AllowFilter = False
        Me.colt28.Visible = True
        Me.colt29.AppearanceCell.BackColor = System.Drawing.Color.Khaki
        Me.colt29.AppearanceCell.Options.UseBackColor = True
        Me.colt29.Caption = "t29"
        Me.colt29.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt29.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt29.FieldName = "t29"
        Me.colt29.Name = "colt29"
        Me.colt29.OptionsFilter.AllowAutoFilter = False
        Me.colt29.OptionsFilter.AllowFilter = False
        Me.colt29.Visible = True
        Me.colt30.AppearanceCell.BackColor = System.Drawing.Color.Khaki
        Me.colt30.AppearanceCell.Options.UseBackColor = True
        Me.colt30.Caption = "t30"
        Me.colt30.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt30.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt30.FieldName = "t30"
        Me.colt30.Name = "colt30"
        Me.colt30.OptionsFilter.AllowAutoFilter = False
        Me.colt30.OptionsFilter.AllowFilter = False
        Me.colt30.Visible = True
        Me.panHelp.BackColor = System.Drawing.Color.DarkGreen
        Me.panHelp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panHelp.Controls.Add(Me.Label1)
        Me.panHelp.Dock = System.Windows.Forms.DockStyle.Top
        Me.panHelp.Location = New System.Drawing.Point(0, 0)
        Me.panHelp.Name = "panHelp"
        Me.panHelp.Size = New System.Drawing.Size(1016, 35)
        Me.panHelp.TabIndex = 0
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1014, 33)
        Me.Label1.TabIndex = 0
        Me.Label1.Tag = "362"
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.panBottum.BackColor = System.Drawing.Color.Maroon
        Me.panBottum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panBottum.Controls.Add(Me.xbtnSave)
        Me.panBottum.Controls.Add(Me.xbtnExit)
        Me.panBottum.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.panBottum.Location = New System.Drawing.Point(0, 678)
        Me.panBottum.Name = "panBottum"
        Me.panBottum.Size = New System.Drawing.Size(1016, 28)
        Me.panBottum.TabIndex = 1
        Me.xbtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xbtnSave.Image = CType(resources.GetObject("xbtnSave.Image"), System.Drawing.Image)
        Me.xbtnSave.Location = New System.Drawing.Point(794, -2)
        Me.xbtnSave.Name = "xbtnSave"
        Me.xbtnSave.Size = New System.Drawing.Size(107, 30)
        Me.xbtnSave.TabIndex = 15
        Me.xbtnSave.Tag = "127"
        Me.xbtnSave.Text = "Save"
        Me.xbtnExit.Dock = System.Windows.Forms.DockStyle.Right
        Me.xbtnExit.Image = CType(resources.GetObject("xbtnExit.Image"), System.Drawing.Image)
        Me.xbtnExit.Location = New System.Drawing.Point(907, 0)
        Me.xbtnExit.Name = "xbtnExit"
        Me.xbtnExit.Size = New System.Drawing.Size(107, 26)
        Me.xbtnExit.TabIndex = 16
        Me.xbtnExit.Tag = "40"
        Me.xbtnExit.Text = "Exit"
        Me.xdnMain.Buttons.CancelEdit.Visible = False
        Me.xdnMain.Buttons.EndEdit.Visible = False
        Me.xdnMain.DataSource = Me.dsAnimals.AnimalDetails
        Me.xdnMain.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.xdnMain.Location = New System.Drawing.Point(0, 657)
        Me.xdnMain.Name = "xdnMain"
        Me.xdnMain.Size = New System.Drawing.Size(1016, 21)
        Me.xdnMain.TabIndex = 2
        Me.xdnMain.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.[End]
        Me.dsAnimals.DataSetName = "dsAnimalDetails"
        Me.dsAnimals.Locale = New System.Globalization.CultureInfo("en-ZA")
        Me.dsAnimals.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.GridControl1.DataSource = Me.dsAnimals.AnimalDetails
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 35)
        Me.GridControl1.MainView = Me.xabgvMain
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.xrchk, Me.xrtxtBLUPValues, Me.xrtxtBLUPAcc, Me.xluAnimal, Me.xtxtIDnr})
        Me.GridControl1.Size = New System.Drawing.Size(1016, 622)
        Me.GridControl1.TabIndex = 3
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.xabgvMain})
        Me.xabgvMain.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.xGBGeneral, Me.xGBExtra, Me.xGBBLUP})
        Me.xabgvMain.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.cola1, Me.cola10, Me.cola11, Me.cola12, Me.cola13, Me.cola14, Me.cola15, Me.cola16, Me.cola17, Me.cola18, Me.cola19, Me.cola2, Me.cola20, Me.cola21, Me.cola22, Me.cola23, Me.cola24, Me.cola25, Me.cola26, Me.cola27, Me.cola28, Me.cola29, Me.cola3, Me.cola30, Me.cola31, Me.cola32, Me.cola33, Me.cola34, Me.cola35, Me.cola36, Me.cola37, Me.cola38, Me.cola39, Me.cola40, Me.cola4, Me.cola5, Me.cola6, Me.cola7, Me.cola8, Me.cola9, Me.colActive, Me.colAnimal, Me.colBirthdate, Me.colBreedingBull, Me.colCalvingSeason, Me.colGroupCode, Me.colID, Me.colInbreed, Me.colMale, Me.colNumCalves, Me.colPregnant, Me.colPriSection, Me.colRegNumber, Me.colStatus, Me.colSubSection, Me.colt1, Me.colt10, Me.colt11, Me.colt12, Me.colt13, Me.colt14, Me.colt15, Me.colt16, Me.colt17, Me.colt18, Me.colt19, Me.colt2, Me.colt20, Me.colt21, Me.colt22, Me.colt23, Me.colt24, Me.colt25, Me.colt26, Me.colt27, Me.colt28, Me.colt29, Me.colt3, Me.colt30, Me.colt31, Me.colt32, Me.colt33, Me.colt34, Me.colt35, Me.colt36, Me.colt37, Me.colt38, Me.colt39, Me.colt40, Me.colt4, Me.colt5, Me.colt6, Me.colt7, Me.colt8, Me.colt9, Me.colTypedBLUP, Me.colDamID, Me.colSireID})
        Me.xabgvMain.GridControl = Me.GridControl1
        Me.xabgvMain.Name = "xabgvMain"
        Me.xabgvMain.OptionsCustomization.AllowColumnMoving = False
        Me.xabgvMain.OptionsCustomization.AllowGroup = False
        Me.xabgvMain.OptionsCustomization.ShowBandsInCustomizationForm = False
        Me.xabgvMain.OptionsNavigation.AutoFocusNewRow = True
        Me.xabgvMain.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.xabgvMain.OptionsView.ShowGroupPanel = False
        Me.xabgvMain.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colAnimal, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.xGBGeneral.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.xGBGeneral.AppearanceHeader.Options.UseFont = True
        Me.xGBGeneral.Caption = "General {=55"
        Me.xGBGeneral.Columns.Add(Me.colActive)
        Me.xGBGeneral.Columns.Add(Me.colAnimal)
        Me.xGBGeneral.Columns.Add(Me.colStatus)
        Me.xGBGeneral.Columns.Add(Me.colMale)
        Me.xGBGeneral.Columns.Add(Me.colBreedingBull)
        Me.xGBGeneral.Columns.Add(Me.colID)
        Me.xGBGeneral.Columns.Add(Me.colTypedBLUP)
        Me.xGBGeneral.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.xGBGeneral.Name = "xGBGeneral"
        Me.xGBGeneral.Width = 184
        Me.colActive.Caption = "Active"
        Me.colActive.FieldName = "Active"
        Me.colActive.Name = "colActive"
        Me.colActive.OptionsFilter.AllowAutoFilter = False
        Me.colActive.OptionsFilter.AllowFilter = False
        Me.colAnimal.AppearanceCell.BackColor = System.Drawing.Color.Gold
        Me.colAnimal.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.colAnimal.AppearanceCell.Options.UseBackColor = True
        Me.colAnimal.AppearanceCell.Options.UseFont = True
        Me.colAnimal.Caption = "Animal"
        Me.colAnimal.ColumnEdit = Me.xtxtIDnr
        Me.colAnimal.FieldName = "FarmCode"
        Me.colAnimal.Name = "colAnimal"
        Me.colAnimal.OptionsFilter.AllowAutoFilter = False
        Me.colAnimal.OptionsFilter.AllowFilter = False
        Me.colAnimal.Tag = "58"
        Me.colAnimal.Visible = True
        Me.colAnimal.Width = 119
        Me.xtxtIDnr.AutoHeight = False
        Me.xtxtIDnr.Name = "xtxtIDnr"
        Me.colStatus.Caption = "Status"
        Me.colStatus.FieldName = "Status"
        Me.colStatus.Name = "colStatus"
        Me.colStatus.OptionsFilter.AllowAutoFilter = False
        Me.colStatus.OptionsFilter.AllowFilter = False
        Me.colStatus.Width = 65
        Me.colMale.Caption = "Male"
        Me.colMale.ColumnEdit = Me.xrchk
        Me.colMale.FieldName = "Male"
        Me.colMale.Name = "colMale"
        Me.colMale.OptionsFilter.AllowAutoFilter = False
        Me.colMale.OptionsFilter.AllowFilter = False
        Me.colMale.Tag = "60"
        Me.colMale.Visible = True
        Me.colMale.Width = 65
        Me.xrchk.AutoHeight = False
        Me.xrchk.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.xrchk.Name = "xrchk"
        Me.colBreedingBull.Caption = "BreedingBull"
        Me.colBreedingBull.ColumnEdit = Me.xrchk
        Me.colBreedingBull.FieldName = "BreedingBull"
        Me.colBreedingBull.Name = "colBreedingBull"
        Me.colBreedingBull.OptionsFilter.AllowAutoFilter = False
        Me.colBreedingBull.OptionsFilter.AllowFilter = False
        Me.colBreedingBull.Width = 68
        Me.colID.Caption = "ID"
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        Me.colID.OptionsFilter.AllowAutoFilter = False
        Me.colID.OptionsFilter.AllowFilter = False
        Me.colTypedBLUP.Caption = "TypedBLUP"
        Me.colTypedBLUP.FieldName = "TypedBLUP"
        Me.colTypedBLUP.Name = "colTypedBLUP"
        Me.colTypedBLUP.OptionsFilter.AllowAutoFilter = False
        Me.colTypedBLUP.OptionsFilter.AllowFilter = False
        Me.xGBExtra.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.xGBExtra.AppearanceHeader.Options.UseFont = True
        Me.xGBExtra.Caption = "Extra Animal Information {=56"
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
        Me.xGBExtra.Name = "xGBExtra"
        Me.xGBExtra.Width = 468
        Me.colBirthdate.Caption = "Birthdate"
        Me.colBirthdate.DisplayFormat.FormatString = "dd MMM yyyy"
        Me.colBirthdate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colBirthdate.FieldName = "Birthdate"
        Me.colBirthdate.Name = "colBirthdate"
        Me.colBirthdate.OptionsFilter.AllowAutoFilter = False
        Me.colBirthdate.OptionsFilter.AllowFilter = False
        Me.colBirthdate.Tag = "62"
        Me.colBirthdate.Visible = True
        Me.colBirthdate.Width = 93
        Me.colCalvingSeason.Caption = "CalvingSeason"
        Me.colCalvingSeason.FieldName = "CalvingSeason"
        Me.colCalvingSeason.Name = "colCalvingSeason"
        Me.colCalvingSeason.OptionsFilter.AllowAutoFilter = False
        Me.colCalvingSeason.OptionsFilter.AllowFilter = False
        Me.colDamID.Caption = "DamID"
        Me.colDamID.ColumnEdit = Me.xluAnimal
        Me.colDamID.FieldName = "DamID"
        Me.colDamID.Name = "colDamID"
        Me.colDamID.OptionsFilter.AllowAutoFilter = False
        Me.colDamID.OptionsFilter.AllowFilter = False
        Me.colDamID.Tag = "64"
        Me.colDamID.Visible = True
        Me.xluAnimal.AutoHeight = False
        Me.xluAnimal.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.xluAnimal.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDnr", "", 30, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.xluAnimal.DataSource = Me.dsQA.QuickAnimals
        Me.xluAnimal.DisplayMember = "IDnr"
        Me.xluAnimal.Name = "xluAnimal"
        Me.xluAnimal.PopupWidth = 250
        Me.xluAnimal.ValueMember = "ID"
        Me.dsQA.DataSetName = "dsQuickAnimals"
        Me.dsQA.Locale = New System.Globalization.CultureInfo("en-US")
        Me.dsQA.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.colSireID.Caption = "SireID"
        Me.colSireID.ColumnEdit = Me.xluAnimal
        Me.colSireID.FieldName = "SireID"
        Me.colSireID.Name = "colSireID"
        Me.colSireID.OptionsFilter.AllowAutoFilter = False
        Me.colSireID.OptionsFilter.AllowFilter = False
        Me.colSireID.Tag = "65"
        Me.colSireID.Visible = True
        Me.colInbreed.Caption = "Inbreed"
        Me.colInbreed.FieldName = "Inbreed"
        Me.colInbreed.Name = "colInbreed"
        Me.colInbreed.OptionsFilter.AllowAutoFilter = False
        Me.colInbreed.OptionsFilter.AllowFilter = False
        Me.colInbreed.Tag = "66"
        Me.colInbreed.Visible = True
        Me.colRegNumber.Caption = "CompNr"
        Me.colRegNumber.FieldName = "RegNumber"
        Me.colRegNumber.Name = "colRegNumber"
        Me.colRegNumber.OptionsFilter.AllowAutoFilter = False
        Me.colRegNumber.OptionsFilter.AllowFilter = False
        Me.colRegNumber.Tag = "67"
        Me.colRegNumber.Visible = True
        Me.colPriSection.Caption = "Section"
        Me.colPriSection.FieldName = "PriSection"
        Me.colPriSection.Name = "colPriSection"
        Me.colPriSection.OptionsFilter.AllowAutoFilter = False
        Me.colPriSection.OptionsFilter.AllowFilter = False
        Me.colPriSection.Tag = "68"
        Me.colPriSection.Visible = True
        Me.colSubSection.Caption = "Sub Section"
        Me.colSubSection.FieldName = "SubSection"
        Me.colSubSection.Name = "colSubSection"
        Me.colSubSection.OptionsFilter.AllowAutoFilter = False
        Me.colSubSection.OptionsFilter.AllowFilter = False
        Me.colNumCalves.Caption = "NumCalves"
        Me.colNumCalves.FieldName = "NumCalves"
        Me.colNumCalves.Name = "colNumCalves"
        Me.colNumCalves.OptionsFilter.AllowAutoFilter = False
        Me.colNumCalves.OptionsFilter.AllowFilter = False
        Me.colPregnant.Caption = "Pregnant"
        Me.colPregnant.ColumnEdit = Me.xrchk
        Me.colPregnant.FieldName = "Pregnant"
        Me.colPregnant.Name = "colPregnant"
        Me.colPregnant.OptionsFilter.AllowAutoFilter = False
        Me.colPregnant.OptionsFilter.AllowFilter = False
        Me.colGroupCode.Caption = "GroupCode"
        Me.colGroupCode.FieldName = "GroupCode"
        Me.colGroupCode.Name = "colGroupCode"
        Me.colGroupCode.OptionsFilter.AllowAutoFilter = False
        Me.colGroupCode.OptionsFilter.AllowFilter = False
        Me.xGBBLUP.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.xGBBLUP.AppearanceHeader.Options.UseFont = True
        Me.xGBBLUP.Caption = "Breeding Values {=57"
        Me.xGBBLUP.Columns.Add(Me.colt1)
        Me.xGBBLUP.Columns.Add(Me.cola1)
        Me.xGBBLUP.Columns.Add(Me.colt2)
        Me.xGBBLUP.Columns.Add(Me.cola2)
        Me.xGBBLUP.Columns.Add(Me.colt3)
        Me.xGBBLUP.Columns.Add(Me.cola3)
        Me.xGBBLUP.Columns.Add(Me.colt4)
        Me.xGBBLUP.Columns.Add(Me.cola4)
        Me.xGBBLUP.Columns.Add(Me.colt5)
        Me.xGBBLUP.Columns.Add(Me.cola5)
        Me.xGBBLUP.Columns.Add(Me.colt6)
        Me.xGBBLUP.Columns.Add(Me.cola6)
        Me.xGBBLUP.Columns.Add(Me.colt7)
        Me.xGBBLUP.Columns.Add(Me.cola7)
        Me.xGBBLUP.Columns.Add(Me.colt8)
        Me.xGBBLUP.Columns.Add(Me.cola8)
        Me.xGBBLUP.Columns.Add(Me.colt9)
        Me.xGBBLUP.Columns.Add(Me.cola9)
        Me.xGBBLUP.Columns.Add(Me.colt10)
        Me.xGBBLUP.Columns.Add(Me.cola10)
        Me.xGBBLUP.Columns.Add(Me.colt11)
        Me.xGBBLUP.Columns.Add(Me.cola11)
        Me.xGBBLUP.Columns.Add(Me.colt12)
        Me.xGBBLUP.Columns.Add(Me.cola12)
        Me.xGBBLUP.Columns.Add(Me.colt13)
        Me.xGBBLUP.Columns.Add(Me.cola13)
        Me.xGBBLUP.Columns.Add(Me.colt14)
        Me.xGBBLUP.Columns.Add(Me.cola14)
        Me.xGBBLUP.Columns.Add(Me.colt15)
        Me.xGBBLUP.Columns.Add(Me.cola15)
        Me.xGBBLUP.Columns.Add(Me.colt16)
        Me.xGBBLUP.Columns.Add(Me.cola16)
        Me.xGBBLUP.Columns.Add(Me.colt17)
        Me.xGBBLUP.Columns.Add(Me.cola17)
        Me.xGBBLUP.Columns.Add(Me.colt18)
        Me.xGBBLUP.Columns.Add(Me.cola18)
        Me.xGBBLUP.Columns.Add(Me.colt19)
        Me.xGBBLUP.Columns.Add(Me.cola19)
        Me.xGBBLUP.Columns.Add(Me.colt20)
        Me.xGBBLUP.Columns.Add(Me.cola20)
        Me.xGBBLUP.Columns.Add(Me.colt21)
        Me.xGBBLUP.Columns.Add(Me.cola21)
        Me.xGBBLUP.Columns.Add(Me.colt22)
        Me.xGBBLUP.Columns.Add(Me.cola22)
        Me.xGBBLUP.Columns.Add(Me.colt23)
        Me.xGBBLUP.Columns.Add(Me.cola23)
        Me.xGBBLUP.Columns.Add(Me.colt24)
        Me.xGBBLUP.Columns.Add(Me.cola24)
        Me.xGBBLUP.Columns.Add(Me.colt25)
        Me.xGBBLUP.Columns.Add(Me.cola25)
        Me.xGBBLUP.Columns.Add(Me.colt26)
        Me.xGBBLUP.Columns.Add(Me.cola26)
        Me.xGBBLUP.Columns.Add(Me.colt27)
        Me.xGBBLUP.Columns.Add(Me.cola27)
        Me.xGBBLUP.Columns.Add(Me.colt28)
        Me.xGBBLUP.Columns.Add(Me.cola28)
        Me.xGBBLUP.Columns.Add(Me.colt29)
        Me.xGBBLUP.Columns.Add(Me.cola29)
        Me.xGBBLUP.Columns.Add(Me.colt30)
        Me.xGBBLUP.Columns.Add(Me.cola30)
        Me.xGBBLUP.Columns.Add(Me.colt31)
        Me.xGBBLUP.Columns.Add(Me.cola31)
        Me.xGBBLUP.Columns.Add(Me.colt32)
        Me.xGBBLUP.Columns.Add(Me.cola32)
        Me.xGBBLUP.Columns.Add(Me.colt33)
        Me.xGBBLUP.Columns.Add(Me.cola33)
        Me.xGBBLUP.Columns.Add(Me.colt34)
        Me.xGBBLUP.Columns.Add(Me.cola34)
        Me.xGBBLUP.Columns.Add(Me.colt35)
        Me.xGBBLUP.Columns.Add(Me.cola35)
        Me.xGBBLUP.Columns.Add(Me.colt36)
        Me.xGBBLUP.Columns.Add(Me.cola36)
        Me.xGBBLUP.Columns.Add(Me.colt37)
        Me.xGBBLUP.Columns.Add(Me.cola37)
        Me.xGBBLUP.Columns.Add(Me.colt38)
        Me.xGBBLUP.Columns.Add(Me.cola38)
        Me.xGBBLUP.Columns.Add(Me.colt39)
        Me.xGBBLUP.Columns.Add(Me.cola39)
        Me.xGBBLUP.Columns.Add(Me.colt40)
        Me.xGBBLUP.Columns.Add(Me.cola40)
        Me.xGBBLUP.Name = "xGBBLUP"
        Me.xGBBLUP.Width = 6000
        Me.cola1.AppearanceCell.BackColor = System.Drawing.Color.Beige
        Me.cola1.AppearanceCell.Options.UseBackColor = True
        Me.cola1.Caption = "a1"
        Me.cola1.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola1.FieldName = "a1"
        Me.cola1.Name = "cola1"
        Me.cola1.OptionsFilter.AllowAutoFilter = False
        Me.cola1.OptionsFilter.AllowFilter = False
        Me.cola1.Visible = True
        Me.xrtxtBLUPAcc.AutoHeight = False
        Me.xrtxtBLUPAcc.DisplayFormat.FormatString = "n0"
        Me.xrtxtBLUPAcc.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.xrtxtBLUPAcc.EditFormat.FormatString = "n0"
        Me.xrtxtBLUPAcc.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.xrtxtBLUPAcc.Name = "xrtxtBLUPAcc"
        Me.cola2.AppearanceCell.BackColor = System.Drawing.Color.Beige
        Me.cola2.AppearanceCell.Options.UseBackColor = True
        Me.cola2.Caption = "a2"
        Me.cola2.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola2.FieldName = "a2"
        Me.cola2.Name = "cola2"
        Me.cola2.OptionsFilter.AllowAutoFilter = False
        Me.cola2.OptionsFilter.AllowFilter = False
        Me.cola2.Visible = True
        Me.cola3.AppearanceCell.BackColor = System.Drawing.Color.Beige
        Me.cola3.AppearanceCell.Options.UseBackColor = True
        Me.cola3.Caption = "a3"
        Me.cola3.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola3.FieldName = "a3"
        Me.cola3.Name = "cola3"
        Me.cola3.OptionsFilter.AllowAutoFilter = False
        Me.cola3.OptionsFilter.AllowFilter = False
        Me.cola3.Visible = True
        Me.cola4.AppearanceCell.BackColor = System.Drawing.Color.Beige
        Me.cola4.AppearanceCell.Options.UseBackColor = True
        Me.cola4.Caption = "a4"
        Me.cola4.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola4.FieldName = "a4"
        Me.cola4.Name = "cola4"
        Me.cola4.OptionsFilter.AllowAutoFilter = False
        Me.cola4.OptionsFilter.AllowFilter = False
        Me.cola4.Visible = True
        Me.cola5.AppearanceCell.BackColor = System.Drawing.Color.Beige
        Me.cola5.AppearanceCell.Options.UseBackColor = True
        Me.cola5.Caption = "a5"
        Me.cola5.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola5.FieldName = "a5"
        Me.cola5.Name = "cola5"
        Me.cola5.OptionsFilter.AllowAutoFilter = False
        Me.cola5.OptionsFilter.AllowFilter = False
        Me.cola5.Visible = True
        Me.cola6.AppearanceCell.BackColor = System.Drawing.Color.Beige
        Me.cola6.AppearanceCell.Options.UseBackColor = True
        Me.cola6.Caption = "a6"
        Me.cola6.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola6.FieldName = "a6"
        Me.cola6.Name = "cola6"
        Me.cola6.OptionsFilter.AllowAutoFilter = False
        Me.cola6.OptionsFilter.AllowFilter = False
        Me.cola6.Visible = True
        Me.cola7.AppearanceCell.BackColor = System.Drawing.Color.Beige
        Me.cola7.AppearanceCell.Options.UseBackColor = True
        Me.cola7.Caption = "a7"
        Me.cola7.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola7.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola7.FieldName = "a7"
        Me.cola7.Name = "cola7"
        Me.cola7.OptionsFilter.AllowAutoFilter = False
        Me.cola7.OptionsFilter.AllowFilter = False
        Me.cola7.Visible = True
        Me.cola8.AppearanceCell.BackColor = System.Drawing.Color.Beige
        Me.cola8.AppearanceCell.Options.UseBackColor = True
        Me.cola8.Caption = "a8"
        Me.cola8.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola8.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola8.FieldName = "a8"
        Me.cola8.Name = "cola8"
        Me.cola8.OptionsFilter.AllowAutoFilter = False
        Me.cola8.OptionsFilter.AllowFilter = False
        Me.cola8.Visible = True
        Me.cola9.AppearanceCell.BackColor = System.Drawing.Color.Beige
        Me.cola9.AppearanceCell.Options.UseBackColor = True
        Me.cola9.Caption = "a9"
        Me.cola9.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola9.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola9.FieldName = "a9"
        Me.cola9.Name = "cola9"
        Me.cola9.OptionsFilter.AllowAutoFilter = False
        Me.cola9.OptionsFilter.AllowFilter = False
        Me.cola9.Visible = True
        Me.cola10.AppearanceCell.BackColor = System.Drawing.Color.Beige
        Me.cola10.AppearanceCell.Options.UseBackColor = True
        Me.cola10.Caption = "a10"
        Me.cola10.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola10.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola10.FieldName = "a10"
        Me.cola10.Name = "cola10"
        Me.cola10.OptionsFilter.AllowAutoFilter = False
        Me.cola10.OptionsFilter.AllowFilter = False
        Me.cola10.Visible = True
        Me.cola11.AppearanceCell.BackColor = System.Drawing.Color.Beige
        Me.cola11.AppearanceCell.Options.UseBackColor = True
        Me.cola11.Caption = "a11"
        Me.cola11.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola11.FieldName = "a11"
        Me.cola11.Name = "cola11"
        Me.cola11.OptionsFilter.AllowAutoFilter = False
        Me.cola11.OptionsFilter.AllowFilter = False
        Me.cola11.Visible = True
        Me.cola12.AppearanceCell.BackColor = System.Drawing.Color.Beige
        Me.cola12.AppearanceCell.Options.UseBackColor = True
        Me.cola12.Caption = "a12"
        Me.cola12.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola12.FieldName = "a12"
        Me.cola12.Name = "cola12"
        Me.cola12.OptionsFilter.AllowAutoFilter = False
        Me.cola12.OptionsFilter.AllowFilter = False
        Me.cola12.Visible = True
        Me.cola13.AppearanceCell.BackColor = System.Drawing.Color.Beige
        Me.cola13.AppearanceCell.Options.UseBackColor = True
        Me.cola13.Caption = "a13"
        Me.cola13.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola13.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola13.FieldName = "a13"
        Me.cola13.Name = "cola13"
        Me.cola13.OptionsFilter.AllowAutoFilter = False
        Me.cola13.OptionsFilter.AllowFilter = False
        Me.cola13.Visible = True
        Me.cola14.AppearanceCell.BackColor = System.Drawing.Color.Beige
        Me.cola14.AppearanceCell.Options.UseBackColor = True
        Me.cola14.Caption = "a14"
        Me.cola14.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola14.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola14.FieldName = "a14"
        Me.cola14.Name = "cola14"
        Me.cola14.OptionsFilter.AllowAutoFilter = False
        Me.cola14.OptionsFilter.AllowFilter = False
        Me.cola14.Visible = True
        Me.cola15.AppearanceCell.BackColor = System.Drawing.Color.Beige
        Me.cola15.AppearanceCell.Options.UseBackColor = True
        Me.cola15.Caption = "a15"
        Me.cola15.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola15.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola15.FieldName = "a15"
        Me.cola15.Name = "cola15"
        Me.cola15.OptionsFilter.AllowAutoFilter = False
        Me.cola15.OptionsFilter.AllowFilter = False
        Me.cola15.Visible = True
        Me.cola16.AppearanceCell.BackColor = System.Drawing.Color.Beige
        Me.cola16.AppearanceCell.Options.UseBackColor = True
        Me.cola16.Caption = "a16"
        Me.cola16.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola16.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola16.FieldName = "a16"
        Me.cola16.Name = "cola16"
        Me.cola16.OptionsFilter.AllowAutoFilter = False
        Me.cola16.OptionsFilter.AllowFilter = False
        Me.cola16.Visible = True
        Me.cola17.AppearanceCell.BackColor = System.Drawing.Color.Beige
        Me.cola17.AppearanceCell.Options.UseBackColor = True
        Me.cola17.Caption = "a17"
        Me.cola17.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola17.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola17.FieldName = "a17"
        Me.cola17.Name = "cola17"
        Me.cola17.OptionsFilter.AllowAutoFilter = False
        Me.cola17.OptionsFilter.AllowFilter = False
        Me.cola17.Visible = True
        Me.cola18.AppearanceCell.BackColor = System.Drawing.Color.Beige
        Me.cola18.AppearanceCell.Options.UseBackColor = True
        Me.cola18.Caption = "a18"
        Me.cola18.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola18.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola18.FieldName = "a18"
        Me.cola18.Name = "cola18"
        Me.cola18.OptionsFilter.AllowAutoFilter = False
        Me.cola18.OptionsFilter.AllowFilter = False
        Me.cola18.Visible = True
        Me.cola19.AppearanceCell.BackColor = System.Drawing.Color.Beige
        Me.cola19.AppearanceCell.Options.UseBackColor = True
        Me.cola19.Caption = "a19"
        Me.cola19.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola19.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola19.FieldName = "a19"
        Me.cola19.Name = "cola19"
        Me.cola19.OptionsFilter.AllowAutoFilter = False
        Me.cola19.OptionsFilter.AllowFilter = False
        Me.cola19.Visible = True
        Me.cola20.AppearanceCell.BackColor = System.Drawing.Color.Beige
        Me.cola20.AppearanceCell.Options.UseBackColor = True
        Me.cola20.Caption = "a20"
        Me.cola20.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola20.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola20.FieldName = "a20"
        Me.cola20.Name = "cola20"
        Me.cola20.OptionsFilter.AllowAutoFilter = False
        Me.cola20.OptionsFilter.AllowFilter = False
        Me.cola20.Visible = True
        Me.cola21.AppearanceCell.BackColor = System.Drawing.Color.Beige
        Me.cola21.AppearanceCell.Options.UseBackColor = True
        Me.cola21.Caption = "a21"
        Me.cola21.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola21.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola21.FieldName = "a21"
        Me.cola21.Name = "cola21"
        Me.cola21.OptionsFilter.AllowAutoFilter = False
        Me.cola21.OptionsFilter.AllowFilter = False
        Me.cola21.Visible = True
        Me.cola22.AppearanceCell.BackColor = System.Drawing.Color.Beige
        Me.cola22.AppearanceCell.Options.UseBackColor = True
        Me.cola22.Caption = "a22"
        Me.cola22.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola22.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola22.FieldName = "a22"
        Me.cola22.Name = "cola22"
        Me.cola22.OptionsFilter.AllowAutoFilter = False
        Me.cola22.OptionsFilter.AllowFilter = False
        Me.cola22.Visible = True
        Me.cola23.AppearanceCell.BackColor = System.Drawing.Color.Beige
        Me.cola23.AppearanceCell.Options.UseBackColor = True
        Me.cola23.Caption = "a23"
        Me.cola23.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola23.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola23.FieldName = "a23"
        Me.cola23.Name = "cola23"
        Me.cola23.OptionsFilter.AllowAutoFilter = False
        Me.cola23.OptionsFilter.AllowFilter = False
        Me.cola23.Visible = True
        Me.cola24.AppearanceCell.BackColor = System.Drawing.Color.Beige
        Me.cola24.AppearanceCell.Options.UseBackColor = True
        Me.cola24.Caption = "a24"
        Me.cola24.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola24.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola24.FieldName = "a24"
        Me.cola24.Name = "cola24"
        Me.cola24.OptionsFilter.AllowAutoFilter = False
        Me.cola24.OptionsFilter.AllowFilter = False
        Me.cola24.Visible = True
        Me.cola25.AppearanceCell.BackColor = System.Drawing.Color.Beige
        Me.cola25.AppearanceCell.Options.UseBackColor = True
        Me.cola25.Caption = "a25"
        Me.cola25.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola25.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola25.FieldName = "a25"
        Me.cola25.Name = "cola25"
        Me.cola25.OptionsFilter.AllowAutoFilter = False
        Me.cola25.OptionsFilter.AllowFilter = False
        Me.cola25.Visible = True
        Me.cola26.AppearanceCell.BackColor = System.Drawing.Color.Beige
        Me.cola26.AppearanceCell.Options.UseBackColor = True
        Me.cola26.Caption = "a26"
        Me.cola26.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola26.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola26.FieldName = "a26"
        Me.cola26.Name = "cola26"
        Me.cola26.OptionsFilter.AllowAutoFilter = False
        Me.cola26.OptionsFilter.AllowFilter = False
        Me.cola26.Visible = True
        Me.cola27.AppearanceCell.BackColor = System.Drawing.Color.Beige
        Me.cola27.AppearanceCell.Options.UseBackColor = True
        Me.cola27.Caption = "a27"
        Me.cola27.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola27.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola27.FieldName = "a27"
        Me.cola27.Name = "cola27"
        Me.cola27.OptionsFilter.AllowAutoFilter = False
        Me.cola27.OptionsFilter.AllowFilter = False
        Me.cola27.Visible = True
        Me.cola28.AppearanceCell.BackColor = System.Drawing.Color.Beige
        Me.cola28.AppearanceCell.Options.UseBackColor = True
        Me.cola28.Caption = "a28"
        Me.cola28.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola28.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola28.FieldName = "a28"
        Me.cola28.Name = "cola28"
        Me.cola28.OptionsFilter.AllowAutoFilter = False
        Me.cola28.OptionsFilter.AllowFilter = False
        Me.cola28.Visible = True
        Me.cola29.AppearanceCell.BackColor = System.Drawing.Color.Beige
        Me.cola29.AppearanceCell.Options.UseBackColor = True
        Me.cola29.Caption = "a29"
        Me.cola29.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola29.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola29.FieldName = "a29"
        Me.cola29.Name = "cola29"
        Me.cola29.OptionsFilter.AllowAutoFilter = False
        Me.cola29.OptionsFilter.AllowFilter = False
        Me.cola29.Visible = True
        Me.cola30.AppearanceCell.BackColor = System.Drawing.Color.Beige
        Me.cola30.AppearanceCell.Options.UseBackColor = True
        Me.cola30.Caption = "a30"
        Me.cola30.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola30.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola30.FieldName = "a30"
        Me.cola30.Name = "cola30"
        Me.cola30.OptionsFilter.AllowAutoFilter = False
        Me.cola30.OptionsFilter.AllowFilter = False
        Me.cola30.Visible = True
        Me.colt31.AppearanceCell.BackColor = System.Drawing.Color.Khaki
        Me.colt31.AppearanceCell.Options.UseBackColor = True
        Me.colt31.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt31.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt31.FieldName = "t31"
        Me.colt31.Name = "colt31"
        Me.colt31.OptionsFilter.AllowAutoFilter = False
        Me.colt31.OptionsFilter.AllowFilter = False
        Me.colt31.Visible = True
        Me.cola31.AppearanceCell.BackColor = System.Drawing.Color.Beige
        Me.cola31.AppearanceCell.Options.UseBackColor = True
        Me.cola31.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola31.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola31.FieldName = "a31"
        Me.cola31.Name = "cola31"
        Me.cola31.OptionsFilter.AllowAutoFilter = False
        Me.cola31.OptionsFilter.AllowFilter = False
        Me.cola31.Visible = True
        Me.colt32.AppearanceCell.BackColor = System.Drawing.Color.Khaki
        Me.colt32.AppearanceCell.Options.UseBackColor = True
        Me.colt32.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt32.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt32.FieldName = "t32"
        Me.colt32.Name = "colt32"
        Me.colt32.OptionsFilter.AllowAutoFilter = False
        Me.colt32.OptionsFilter.AllowFilter = False
        Me.colt32.Visible = True
        Me.cola32.AppearanceCell.BackColor = System.Drawing.Color.Beige
        Me.cola32.AppearanceCell.Options.UseBackColor = True
        Me.cola32.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola32.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola32.FieldName = "a32"
        Me.cola32.Name = "cola32"
        Me.cola32.OptionsFilter.AllowAutoFilter = False
        Me.cola32.OptionsFilter.AllowFilter = False
        Me.cola32.Visible = True
        Me.colt33.AppearanceCell.BackColor = System.Drawing.Color.Khaki
        Me.colt33.AppearanceCell.Options.UseBackColor = True
        Me.colt33.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt33.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt33.FieldName = "t33"
        Me.colt33.Name = "colt33"
        Me.colt33.OptionsFilter.AllowAutoFilter = False
        Me.colt33.OptionsFilter.AllowFilter = False
        Me.colt33.Visible = True
        Me.cola33.AppearanceCell.BackColor = System.Drawing.Color.Beige
        Me.cola33.AppearanceCell.Options.UseBackColor = True
        Me.cola33.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola33.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola33.FieldName = "a33"
        Me.cola33.Name = "cola33"
        Me.cola33.OptionsFilter.AllowAutoFilter = False
        Me.cola33.OptionsFilter.AllowFilter = False
        Me.cola33.Visible = True
        Me.colt34.AppearanceCell.BackColor = System.Drawing.Color.Khaki
        Me.colt34.AppearanceCell.Options.UseBackColor = True
        Me.colt34.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt34.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt34.FieldName = "t34"
        Me.colt34.Name = "colt34"
        Me.colt34.OptionsFilter.AllowAutoFilter = False
        Me.colt34.OptionsFilter.AllowFilter = False
        Me.colt34.Visible = True
        Me.cola34.AppearanceCell.BackColor = System.Drawing.Color.Beige
        Me.cola34.AppearanceCell.Options.UseBackColor = True
        Me.cola34.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola34.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola34.FieldName = "a34"
        Me.cola34.Name = "cola34"
        Me.cola34.OptionsFilter.AllowAutoFilter = False
        Me.cola34.OptionsFilter.AllowFilter = False
        Me.cola34.Visible = True
        Me.colt35.AppearanceCell.BackColor = System.Drawing.Color.Khaki
        Me.colt35.AppearanceCell.Options.UseBackColor = True
        Me.colt35.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt35.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt35.FieldName = "t35"
        Me.colt35.Name = "colt35"
        Me.colt35.OptionsFilter.AllowAutoFilter = False
        Me.colt35.OptionsFilter.AllowFilter = False
        Me.colt35.Visible = True
        Me.cola35.AppearanceCell.BackColor = System.Drawing.Color.Beige
        Me.cola35.AppearanceCell.Options.UseBackColor = True
        Me.cola35.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola35.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola35.FieldName = "a35"
        Me.cola35.Name = "cola35"
        Me.cola35.OptionsFilter.AllowAutoFilter = False
        Me.cola35.OptionsFilter.AllowFilter = False
        Me.cola35.Visible = True
        Me.colt36.AppearanceCell.BackColor = System.Drawing.Color.Khaki
        Me.colt36.AppearanceCell.Options.UseBackColor = True
        Me.colt36.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt36.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt36.FieldName = "t36"
        Me.colt36.Name = "colt36"
        Me.colt36.OptionsFilter.AllowAutoFilter = False
        Me.colt36.OptionsFilter.AllowFilter = False
        Me.colt36.Visible = True
        Me.cola36.AppearanceCell.BackColor = System.Drawing.Color.Beige
        Me.cola36.AppearanceCell.Options.UseBackColor = True
        Me.cola36.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola36.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola36.FieldName = "a36"
        Me.cola36.Name = "cola36"
        Me.cola36.OptionsFilter.AllowAutoFilter = False
        Me.cola36.OptionsFilter.AllowFilter = False
        Me.cola36.Visible = True
        Me.colt37.AppearanceCell.BackColor = System.Drawing.Color.Khaki
        Me.colt37.AppearanceCell.Options.UseBackColor = True
        Me.colt37.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt37.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt37.FieldName = "t37"
        Me.colt37.Name = "colt37"
        Me.colt37.OptionsFilter.AllowAutoFilter = False
        Me.colt37.OptionsFilter.AllowFilter = False
        Me.colt37.Visible = True
        Me.cola37.AppearanceCell.BackColor = System.Drawing.Color.Beige
        Me.cola37.AppearanceCell.Options.UseBackColor = True
        Me.cola37.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola37.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola37.FieldName = "a37"
        Me.cola37.Name = "cola37"
        Me.cola37.OptionsFilter.AllowAutoFilter = False
        Me.cola37.OptionsFilter.AllowFilter = False
        Me.cola37.Visible = True
        Me.colt38.AppearanceCell.BackColor = System.Drawing.Color.Khaki
        Me.colt38.AppearanceCell.Options.UseBackColor = True
        Me.colt38.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt38.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt38.FieldName = "t38"
        Me.colt38.Name = "colt38"
        Me.colt38.OptionsFilter.AllowAutoFilter = False
        Me.colt38.OptionsFilter.AllowFilter = False
        Me.colt38.Visible = True
        Me.cola38.AppearanceCell.BackColor = System.Drawing.Color.Beige
        Me.cola38.AppearanceCell.Options.UseBackColor = True
        Me.cola38.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola38.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola38.FieldName = "a38"
        Me.cola38.Name = "cola38"
        Me.cola38.OptionsFilter.AllowAutoFilter = False
        Me.cola38.OptionsFilter.AllowFilter = False
        Me.cola38.Visible = True
        Me.colt39.AppearanceCell.BackColor = System.Drawing.Color.Khaki
        Me.colt39.AppearanceCell.Options.UseBackColor = True
        Me.colt39.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt39.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt39.FieldName = "t39"
        Me.colt39.Name = "colt39"
        Me.colt39.OptionsFilter.AllowAutoFilter = False
        Me.colt39.OptionsFilter.AllowFilter = False
        Me.colt39.Visible = True
        Me.cola39.AppearanceCell.BackColor = System.Drawing.Color.Beige
        Me.cola39.AppearanceCell.Options.UseBackColor = True
        Me.cola39.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola39.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola39.FieldName = "a39"
        Me.cola39.Name = "cola39"
        Me.cola39.OptionsFilter.AllowAutoFilter = False
        Me.cola39.OptionsFilter.AllowFilter = False
        Me.cola39.Visible = True
        Me.colt40.AppearanceCell.BackColor = System.Drawing.Color.Khaki
        Me.colt40.AppearanceCell.Options.UseBackColor = True
        Me.colt40.ColumnEdit = Me.xrtxtBLUPValues
        Me.colt40.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colt40.FieldName = "t40"
        Me.colt40.Name = "colt40"
        Me.colt40.OptionsFilter.AllowAutoFilter = False
        Me.colt40.OptionsFilter.AllowFilter = False
        Me.colt40.Visible = True
        Me.cola40.AppearanceCell.BackColor = System.Drawing.Color.Beige
        Me.cola40.AppearanceCell.Options.UseBackColor = True
        Me.cola40.ColumnEdit = Me.xrtxtBLUPAcc
        Me.cola40.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cola40.FieldName = "a40"
        Me.cola40.Name = "cola40"
        Me.cola40.OptionsFilter.AllowAutoFilter = False
        Me.cola40.OptionsFilter.AllowFilter = False
        Me.cola40.Visible = True
        Me.dsTraitList.DataSetName = "dsLists"
        Me.dsTraitList.Locale = New System.Globalization.CultureInfo("en-ZA")
        Me.dsTraitList.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.oleCon.ConnectionString = resources.GetString("oleCon.ConnectionString")
        Me.daAnimals.DeleteCommand = Me.OleDbDeleteCommand1
        Me.daAnimals.InsertCommand = Me.OleDbInsertCommand1
        Me.daAnimals.SelectCommand = Me.OleDbSelectCommand1
        Me.daAnimals.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "AnimalDetails", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("a1", "a1"), New System.Data.Common.DataColumnMapping("a10", "a10"), New System.Data.Common.DataColumnMapping("a11", "a11"), New System.Data.Common.DataColumnMapping("a12", "a12"), New System.Data.Common.DataColumnMapping("a13", "a13"), New System.Data.Common.DataColumnMapping("a14", "a14"), New System.Data.Common.DataColumnMapping("a15", "a15"), New System.Data.Common.DataColumnMapping("a16", "a16"), New System.Data.Common.DataColumnMapping("a17", "a17"), New System.Data.Common.DataColumnMapping("a18", "a18"), New System.Data.Common.DataColumnMapping("a19", "a19"), New System.Data.Common.DataColumnMapping("a2", "a2"), New System.Data.Common.DataColumnMapping("a20", "a20"), New System.Data.Common.DataColumnMapping("a21", "a21"), New System.Data.Common.DataColumnMapping("a22", "a22"), New System.Data.Common.DataColumnMapping("a23", "a23"), New System.Data.Common.DataColumnMapping("a24", "a24"), New System.Data.Common.DataColumnMapping("a25", "a25"), New System.Data.Common.DataColumnMapping("a26", "a26"), New System.Data.Common.DataColumnMapping("a27", "a27"), New System.Data.Common.DataColumnMapping("a28", "a28"), New System.Data.Common.DataColumnMapping("a29", "a29"), New System.Data.Common.DataColumnMapping("a3", "a3"), New System.Data.Common.DataColumnMapping("a30", "a30"), New System.Data.Common.DataColumnMapping("a4", "a4"), New System.Data.Common.DataColumnMapping("a5", "a5"), New System.Data.Common.DataColumnMapping("a6", "a6"), New System.Data.Common.DataColumnMapping("a7", "a7"), New System.Data.Common.DataColumnMapping("a8", "a8"), New System.Data.Common.DataColumnMapping("a9", "a9"), New System.Data.Common.DataColumnMapping("Active", "Active"), New System.Data.Common.DataColumnMapping("Animal", "Animal"), New System.Data.Common.DataColumnMapping("Birthdate", "Birthdate"), New System.Data.Common.DataColumnMapping("BLUBInbreed", "BLUBInbreed"), New System.Data.Common.DataColumnMapping("BreedingBull", "BreedingBull"), New System.Data.Common.DataColumnMapping("CalvingSeason", "CalvingSeason"), New System.Data.Common.DataColumnMapping("GroupCode", "GroupCode"), New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("Inbreed", "Inbreed"), New System.Data.Common.DataColumnMapping("Male", "Male"), New System.Data.Common.DataColumnMapping("NumCalves", "NumCalves"), New System.Data.Common.DataColumnMapping("OwnerAnimal", "OwnerAnimal"), New System.Data.Common.DataColumnMapping("Pregnant", "Pregnant"), New System.Data.Common.DataColumnMapping("PriSection", "PriSection"), New System.Data.Common.DataColumnMapping("RegNumber", "RegNumber"), New System.Data.Common.DataColumnMapping("Status", "Status"), New System.Data.Common.DataColumnMapping("SubSection", "SubSection"), New System.Data.Common.DataColumnMapping("t1", "t1"), New System.Data.Common.DataColumnMapping("t10", "t10"), New System.Data.Common.DataColumnMapping("t11", "t11"), New System.Data.Common.DataColumnMapping("t12", "t12"), New System.Data.Common.DataColumnMapping("t13", "t13"), New System.Data.Common.DataColumnMapping("t14", "t14"), New System.Data.Common.DataColumnMapping("t15", "t15"), New System.Data.Common.DataColumnMapping("t16", "t16"), New System.Data.Common.DataColumnMapping("t17", "t17"), New System.Data.Common.DataColumnMapping("t18", "t18"), New System.Data.Common.DataColumnMapping("t19", "t19"), New System.Data.Common.DataColumnMapping("t2", "t2"), New System.Data.Common.DataColumnMapping("t20", "t20"), New System.Data.Common.DataColumnMapping("t21", "t21"), New System.Data.Common.DataColumnMapping("t22", "t22"), New System.Data.Common.DataColumnMapping("t23", "t23"), New System.Data.Common.DataColumnMapping("t24", "t24"), New System.Data.Common.DataColumnMapping("t25", "t25"), New System.Data.Common.DataColumnMapping("t26", "t26"), New System.Data.Common.DataColumnMapping("t27", "t27"), New System.Data.Common.DataColumnMapping("t28", "t28"), New System.Data.Common.DataColumnMapping("t29", "t29"), New System.Data.Common.DataColumnMapping("t3", "t3"), New System.Data.Common.DataColumnMapping("t30", "t30"), New System.Data.Common.DataColumnMapping("t4", "t4"), New System.Data.Common.DataColumnMapping("t5", "t5"), New System.Data.Common.DataColumnMapping("t6", "t6"), New System.Data.Common.DataColumnMapping("t7", "t7"), New System.Data.Common.DataColumnMapping("t8", "t8"), New System.Data.Common.DataColumnMapping("t9", "t9"), New System.Data.Common.DataColumnMapping("TypedBLUP", "TypedBLUP")})})
        Me.daAnimals.UpdateCommand = Me.OleDbUpdateCommand1
        Me.OleDbDeleteCommand1.CommandText = "DELETE FROM AnimalDetails WHERE (ID = ?)"
        Me.OleDbDeleteCommand1.Connection = Me.oleCon
        Me.OleDbDeleteCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Delete2_Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing)})
        Me.OleDbInsertCommand1.CommandText = resources.GetString("OleDbInsertCommand1.CommandText")
        Me.OleDbInsertCommand1.Connection = Me.oleCon
        Me.OleDbInsertCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Insert2_a1", System.Data.OleDb.OleDbType.[Integer], 0, "a1"), New System.Data.OleDb.OleDbParameter("Insert2_a10", System.Data.OleDb.OleDbType.[Integer], 0, "a10"), New System.Data.OleDb.OleDbParameter("Insert2_a11", System.Data.OleDb.OleDbType.[Integer], 0, "a11"), New System.Data.OleDb.OleDbParameter("Insert2_a12", System.Data.OleDb.OleDbType.[Integer], 0, "a12"), New System.Data.OleDb.OleDbParameter("Insert2_a13", System.Data.OleDb.OleDbType.[Integer], 0, "a13"), New System.Data.OleDb.OleDbParameter("Insert2_a14", System.Data.OleDb.OleDbType.[Integer], 0, "a14"), New System.Data.OleDb.OleDbParameter("Insert2_a15", System.Data.OleDb.OleDbType.[Integer], 0, "a15"), New System.Data.OleDb.OleDbParameter("Insert2_a16", System.Data.OleDb.OleDbType.[Integer], 0, "a16"), New System.Data.OleDb.OleDbParameter("Insert2_a17", System.Data.OleDb.OleDbType.[Integer], 0, "a17"), New System.Data.OleDb.OleDbParameter("Insert2_a18", System.Data.OleDb.OleDbType.[Integer], 0, "a18"), New System.Data.OleDb.OleDbParameter("Insert2_a19", System.Data.OleDb.OleDbType.[Integer], 0, "a19"), New System.Data.OleDb.OleDbParameter("Insert2_a2", System.Data.OleDb.OleDbType.[Integer], 0, "a2"), New System.Data.OleDb.OleDbParameter("Insert2_a20", System.Data.OleDb.OleDbType.[Integer], 0, "a20"), New System.Data.OleDb.OleDbParameter("Insert2_a21", System.Data.OleDb.OleDbType.[Integer], 0, "a21"), New System.Data.OleDb.OleDbParameter("Insert2_a22", System.Data.OleDb.OleDbType.[Integer], 0, "a22"), New System.Data.OleDb.OleDbParameter("Insert2_a23", System.Data.OleDb.OleDbType.[Integer], 0, "a23"), New System.Data.OleDb.OleDbParameter("Insert2_a24", System.Data.OleDb.OleDbType.[Integer], 0, "a24"), New System.Data.OleDb.OleDbParameter("Insert2_a25", System.Data.OleDb.OleDbType.[Integer], 0, "a25"), New System.Data.OleDb.OleDbParameter("Insert2_a26", System.Data.OleDb.OleDbType.[Integer], 0, "a26"), New System.Data.OleDb.OleDbParameter("Insert2_a27", System.Data.OleDb.OleDbType.[Integer], 0, "a27"), New System.Data.OleDb.OleDbParameter("Insert2_a28", System.Data.OleDb.OleDbType.[Integer], 0, "a28"), New System.Data.OleDb.OleDbParameter("Insert2_a29", System.Data.OleDb.OleDbType.[Integer], 0, "a29"), New System.Data.OleDb.OleDbParameter("Insert2_a3", System.Data.OleDb.OleDbType.[Integer], 0, "a3"), New System.Data.OleDb.OleDbParameter("Insert2_a30", System.Data.OleDb.OleDbType.[Integer], 0, "a30"), New System.Data.OleDb.OleDbParameter("Insert2_a31", System.Data.OleDb.OleDbType.[Integer], 0, "a31"), New System.Data.OleDb.OleDbParameter("Insert2_a32", System.Data.OleDb.OleDbType.[Integer], 0, "a32"), New System.Data.OleDb.OleDbParameter("Insert2_a33", System.Data.OleDb.OleDbType.[Integer], 0, "a33"), New System.Data.OleDb.OleDbParameter("Insert2_a34", System.Data.OleDb.OleDbType.[Integer], 0, "a34"), New System.Data.OleDb.OleDbParameter("Insert2_a35", System.Data.OleDb.OleDbType.[Integer], 0, "a35"), New System.Data.OleDb.OleDbParameter("Insert2_a36", System.Data.OleDb.OleDbType.[Integer], 0, "a36"), New System.Data.OleDb.OleDbParameter("Insert2_a37", System.Data.OleDb.OleDbType.[Integer], 0, "a37"), New System.Data.OleDb.OleDbParameter("Insert2_a38", System.Data.OleDb.OleDbType.[Integer], 0, "a38"), New System.Data.OleDb.OleDbParameter("Insert2_a39", System.Data.OleDb.OleDbType.[Integer], 0, "a39"), New System.Data.OleDb.OleDbParameter("Insert2_a4", System.Data.OleDb.OleDbType.[Integer], 0, "a4"), New System.Data.OleDb.OleDbParameter("Insert2_a40", System.Data.OleDb.OleDbType.[Integer], 0, "a40"), New System.Data.OleDb.OleDbParameter("Insert2_a41", System.Data.OleDb.OleDbType.[Integer], 0, "a41"), New System.Data.OleDb.OleDbParameter("Insert2_a42", System.Data.OleDb.OleDbType.[Integer], 0, "a42"), New System.Data.OleDb.OleDbParameter("Insert2_a43", System.Data.OleDb.OleDbType.[Integer], 0, "a43"), New System.Data.OleDb.OleDbParameter("Insert2_a44", System.Data.OleDb.OleDbType.[Integer], 0, "a44"), New System.Data.OleDb.OleDbParameter("Insert2_a45", System.Data.OleDb.OleDbType.[Integer], 0, "a45"), New System.Data.OleDb.OleDbParameter("Insert2_a5", System.Data.OleDb.OleDbType.[Integer], 0, "a5"), New System.Data.OleDb.OleDbParameter("Insert2_a6", System.Data.OleDb.OleDbType.[Integer], 0, "a6"), New System.Data.OleDb.OleDbParameter("Insert2_a7", System.Data.OleDb.OleDbType.[Integer], 0, "a7"), New System.Data.OleDb.OleDbParameter("Insert2_a8", System.Data.OleDb.OleDbType.[Integer], 0, "a8"), New System.Data.OleDb.OleDbParameter("Insert2_a9", System.Data.OleDb.OleDbType.[Integer], 0, "a9"), New System.Data.OleDb.OleDbParameter("Insert2_Active", System.Data.OleDb.OleDbType.[Boolean], 2, "Active"), New System.Data.OleDb.OleDbParameter("Insert2_Animal", System.Data.OleDb.OleDbType.[Integer], 0, "Animal"), New System.Data.OleDb.OleDbParameter("Insert2_Birthdate", System.Data.OleDb.OleDbType.DBDate, 0, "Birthdate"), New System.Data.OleDb.OleDbParameter("Insert2_BLUBInbreed", System.Data.OleDb.OleDbType.[Double], 0, "BLUBInbreed"), New System.Data.OleDb.OleDbParameter("Insert2_BreedingBull", System.Data.OleDb.OleDbType.[Boolean], 2, "BreedingBull"), New System.Data.OleDb.OleDbParameter("Insert2_CalvingSeason", System.Data.OleDb.OleDbType.VarWChar, 32, "CalvingSeason"), New System.Data.OleDb.OleDbParameter("Insert2_GroupCode", System.Data.OleDb.OleDbType.VarWChar, 32, "GroupCode"), New System.Data.OleDb.OleDbParameter("Insert2_Inbreed", System.Data.OleDb.OleDbType.[Double], 0, "Inbreed"), New System.Data.OleDb.OleDbParameter("Insert2_Male", System.Data.OleDb.OleDbType.[Boolean], 2, "Male"), New System.Data.OleDb.OleDbParameter("Insert2_NumCalves", System.Data.OleDb.OleDbType.[Integer], 0, "NumCalves"), New System.Data.OleDb.OleDbParameter("Insert2_OwnerAnimal", System.Data.OleDb.OleDbType.[Boolean], 2, "OwnerAnimal"), New System.Data.OleDb.OleDbParameter("Insert2_Pregnant", System.Data.OleDb.OleDbType.[Boolean], 2, "Pregnant"), New System.Data.OleDb.OleDbParameter("Insert2_PriSection", System.Data.OleDb.OleDbType.VarWChar, 8, "PriSection"), New System.Data.OleDb.OleDbParameter("Insert2_RegNumber", System.Data.OleDb.OleDbType.VarWChar, 16, "RegNumber"), New System.Data.OleDb.OleDbParameter("Insert2_Status", System.Data.OleDb.OleDbType.VarWChar, 8, "Status"), New System.Data.OleDb.OleDbParameter("Insert2_SubSection", System.Data.OleDb.OleDbType.VarWChar, 8, "SubSection"), New System.Data.OleDb.OleDbParameter("Insert2_t1", System.Data.OleDb.OleDbType.[Single], 0, "t1"), New System.Data.OleDb.OleDbParameter("Insert2_t10", System.Data.OleDb.OleDbType.[Single], 0, "t10"), New System.Data.OleDb.OleDbParameter("Insert2_t11", System.Data.OleDb.OleDbType.[Single], 0, "t11"), New System.Data.OleDb.OleDbParameter("Insert2_t12", System.Data.OleDb.OleDbType.[Single], 0, "t12"), New System.Data.OleDb.OleDbParameter("Insert2_t13", System.Data.OleDb.OleDbType.[Single], 0, "t13"), New System.Data.OleDb.OleDbParameter("Insert2_t14", System.Data.OleDb.OleDbType.[Single], 0, "t14"), New System.Data.OleDb.OleDbParameter("Insert2_t15", System.Data.OleDb.OleDbType.[Single], 0, "t15"), New System.Data.OleDb.OleDbParameter("Insert2_t16", System.Data.OleDb.OleDbType.[Single], 0, "t16"), New System.Data.OleDb.OleDbParameter("Insert2_t17", System.Data.OleDb.OleDbType.[Single], 0, "t17"), New System.Data.OleDb.OleDbParameter("Insert2_t18", System.Data.OleDb.OleDbType.[Single], 0, "t18"), New System.Data.OleDb.OleDbParameter("Insert2_t19", System.Data.OleDb.OleDbType.[Single], 0, "t19"), New System.Data.OleDb.OleDbParameter("Insert2_t2", System.Data.OleDb.OleDbType.[Single], 0, "t2"), New System.Data.OleDb.OleDbParameter("Insert2_t20", System.Data.OleDb.OleDbType.[Single], 0, "t20"), New System.Data.OleDb.OleDbParameter("Insert2_t21", System.Data.OleDb.OleDbType.[Single], 0, "t21"), New System.Data.OleDb.OleDbParameter("Insert2_t22", System.Data.OleDb.OleDbType.[Single], 0, "t22"), New System.Data.OleDb.OleDbParameter("Insert2_t23", System.Data.OleDb.OleDbType.[Single], 0, "t23"), New System.Data.OleDb.OleDbParameter("Insert2_t24", System.Data.OleDb.OleDbType.[Single], 0, "t24"), New System.Data.OleDb.OleDbParameter("Insert2_t25", System.Data.OleDb.OleDbType.[Single], 0, "t25"), New System.Data.OleDb.OleDbParameter("Insert2_t26", System.Data.OleDb.OleDbType.[Single], 0, "t26"), New System.Data.OleDb.OleDbParameter("Insert2_t27", System.Data.OleDb.OleDbType.[Single], 0, "t27"), New System.Data.OleDb.OleDbParameter("Insert2_t28", System.Data.OleDb.OleDbType.[Single], 0, "t28"), New System.Data.OleDb.OleDbParameter("Insert2_t29", System.Data.OleDb.OleDbType.[Single], 0, "t29"), New System.Data.OleDb.OleDbParameter("Insert2_t3", System.Data.OleDb.OleDbType.[Single], 0, "t3"), New System.Data.OleDb.OleDbParameter("Insert2_t30", System.Data.OleDb.OleDbType.[Single], 0, "t30"), New System.Data.OleDb.OleDbParameter("Insert2_t31", System.Data.OleDb.OleDbType.[Single], 0, "t31"), New System.Data.OleDb.OleDbParameter("Insert2_t32", System.Data.OleDb.OleDbType.[Single], 0, "t32"), New System.Data.OleDb.OleDbParameter("Insert2_t33", System.Data.OleDb.OleDbType.[Single], 0, "t33"), New System.Data.OleDb.OleDbParameter("Insert2_t34", System.Data.OleDb.OleDbType.[Single], 0, "t34"), New System.Data.OleDb.OleDbParameter("Insert2_t35", System.Data.OleDb.OleDbType.[Single], 0, "t35"), New System.Data.OleDb.OleDbParameter("Insert2_t36", System.Data.OleDb.OleDbType.[Single], 0, "t36"), New System.Data.OleDb.OleDbParameter("Insert2_t37", System.Data.OleDb.OleDbType.[Single], 0, "t37"), New System.Data.OleDb.OleDbParameter("Insert2_t38", System.Data.OleDb.OleDbType.[Single], 0, "t38"), New System.Data.OleDb.OleDbParameter("Insert2_t39", System.Data.OleDb.OleDbType.[Single], 0, "t39"), New System.Data.OleDb.OleDbParameter("Insert2_t4", System.Data.OleDb.OleDbType.[Single], 0, "t4"), New System.Data.OleDb.OleDbParameter("Insert2_t40", System.Data.OleDb.OleDbType.[Single], 0, "t40"), New System.Data.OleDb.OleDbParameter("Insert2_t41", System.Data.OleDb.OleDbType.[Single], 0, "t41"), New System.Data.OleDb.OleDbParameter("Insert2_t42", System.Data.OleDb.OleDbType.[Single], 0, "t42"), New System.Data.OleDb.OleDbParameter("Insert2_t43", System.Data.OleDb.OleDbType.[Single], 0, "t43"), New System.Data.OleDb.OleDbParameter("Insert2_t44", System.Data.OleDb.OleDbType.[Single], 0, "t44"), New System.Data.OleDb.OleDbParameter("Insert2_t45", System.Data.OleDb.OleDbType.[Single], 0, "t45"), New System.Data.OleDb.OleDbParameter("Insert2_t5", System.Data.OleDb.OleDbType.[Single], 0, "t5"), New System.Data.OleDb.OleDbParameter("Insert2_t6", System.Data.OleDb.OleDbType.[Single], 0, "t6"), New System.Data.OleDb.OleDbParameter("Insert2_t7", System.Data.OleDb.OleDbType.[Single], 0, "t7"), New System.Data.OleDb.OleDbParameter("Insert2_t8", System.Data.OleDb.OleDbType.[Single], 0, "t8"), New System.Data.OleDb.OleDbParameter("Insert2_t9", System.Data.OleDb.OleDbType.[Single], 0, "t9"), New System.Data.OleDb.OleDbParameter("Insert2_TypedBLUP", System.Data.OleDb.OleDbType.[Boolean], 2, "TypedBLUP")})
        Me.OleDbSelectCommand1.CommandText = resources.GetString("OleDbSelectCommand1.CommandText")
        Me.OleDbSelectCommand1.Connection = Me.oleCon
        Me.OleDbUpdateCommand1.CommandText = resources.GetString("OleDbUpdateCommand1.CommandText")
        Me.OleDbUpdateCommand1.Connection = Me.oleCon
        Me.OleDbUpdateCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Update2_a1", System.Data.OleDb.OleDbType.[Integer], 0, "a1"), New System.Data.OleDb.OleDbParameter("Update2_a10", System.Data.OleDb.OleDbType.[Integer], 0, "a10"), New System.Data.OleDb.OleDbParameter("Update2_a11", System.Data.OleDb.OleDbType.[Integer], 0, "a11"), New System.Data.OleDb.OleDbParameter("Update2_a12", System.Data.OleDb.OleDbType.[Integer], 0, "a12"), New System.Data.OleDb.OleDbParameter("Update2_a13", System.Data.OleDb.OleDbType.[Integer], 0, "a13"), New System.Data.OleDb.OleDbParameter("Update2_a14", System.Data.OleDb.OleDbType.[Integer], 0, "a14"), New System.Data.OleDb.OleDbParameter("Update2_a15", System.Data.OleDb.OleDbType.[Integer], 0, "a15"), New System.Data.OleDb.OleDbParameter("Update2_a16", System.Data.OleDb.OleDbType.[Integer], 0, "a16"), New System.Data.OleDb.OleDbParameter("Update2_a17", System.Data.OleDb.OleDbType.[Integer], 0, "a17"), New System.Data.OleDb.OleDbParameter("Update2_a18", System.Data.OleDb.OleDbType.[Integer], 0, "a18"), New System.Data.OleDb.OleDbParameter("Update2_a19", System.Data.OleDb.OleDbType.[Integer], 0, "a19"), New System.Data.OleDb.OleDbParameter("Update2_a2", System.Data.OleDb.OleDbType.[Integer], 0, "a2"), New System.Data.OleDb.OleDbParameter("Update2_a20", System.Data.OleDb.OleDbType.[Integer], 0, "a20"), New System.Data.OleDb.OleDbParameter("Update2_a21", System.Data.OleDb.OleDbType.[Integer], 0, "a21"), New System.Data.OleDb.OleDbParameter("Update2_a22", System.Data.OleDb.OleDbType.[Integer], 0, "a22"), New System.Data.OleDb.OleDbParameter("Update2_a23", System.Data.OleDb.OleDbType.[Integer], 0, "a23"), New System.Data.OleDb.OleDbParameter("Update2_a24", System.Data.OleDb.OleDbType.[Integer], 0, "a24"), New System.Data.OleDb.OleDbParameter("Update2_a25", System.Data.OleDb.OleDbType.[Integer], 0, "a25"), New System.Data.OleDb.OleDbParameter("Update2_a26", System.Data.OleDb.OleDbType.[Integer], 0, "a26"), New System.Data.OleDb.OleDbParameter("Update2_a27", System.Data.OleDb.OleDbType.[Integer], 0, "a27"), New System.Data.OleDb.OleDbParameter("Update2_a28", System.Data.OleDb.OleDbType.[Integer], 0, "a28"), New System.Data.OleDb.OleDbParameter("Update2_a29", System.Data.OleDb.OleDbType.[Integer], 0, "a29"), New System.Data.OleDb.OleDbParameter("Update2_a3", System.Data.OleDb.OleDbType.[Integer], 0, "a3"), New System.Data.OleDb.OleDbParameter("Update2_a30", System.Data.OleDb.OleDbType.[Integer], 0, "a30"), New System.Data.OleDb.OleDbParameter("Update2_a31", System.Data.OleDb.OleDbType.[Integer], 0, "a31"), New System.Data.OleDb.OleDbParameter("Update2_a32", System.Data.OleDb.OleDbType.[Integer], 0, "a32"), New System.Data.OleDb.OleDbParameter("Update2_a33", System.Data.OleDb.OleDbType.[Integer], 0, "a33"), New System.Data.OleDb.OleDbParameter("Update2_a34", System.Data.OleDb.OleDbType.[Integer], 0, "a34"), New System.Data.OleDb.OleDbParameter("Update2_a35", System.Data.OleDb.OleDbType.[Integer], 0, "a35"), New System.Data.OleDb.OleDbParameter("Update2_a36", System.Data.OleDb.OleDbType.[Integer], 0, "a36"), New System.Data.OleDb.OleDbParameter("Update2_a37", System.Data.OleDb.OleDbType.[Integer], 0, "a37"), New System.Data.OleDb.OleDbParameter("Update2_a38", System.Data.OleDb.OleDbType.[Integer], 0, "a38"), New System.Data.OleDb.OleDbParameter("Update2_a39", System.Data.OleDb.OleDbType.[Integer], 0, "a39"), New System.Data.OleDb.OleDbParameter("Update2_a4", System.Data.OleDb.OleDbType.[Integer], 0, "a4"), New System.Data.OleDb.OleDbParameter("Update2_a40", System.Data.OleDb.OleDbType.[Integer], 0, "a40"), New System.Data.OleDb.OleDbParameter("Update2_a41", System.Data.OleDb.OleDbType.[Integer], 0, "a41"), New System.Data.OleDb.OleDbParameter("Update2_a42", System.Data.OleDb.OleDbType.[Integer], 0, "a42"), New System.Data.OleDb.OleDbParameter("Update2_a43", System.Data.OleDb.OleDbType.[Integer], 0, "a43"), New System.Data.OleDb.OleDbParameter("Update2_a44", System.Data.OleDb.OleDbType.[Integer], 0, "a44"), New System.Data.OleDb.OleDbParameter("Update2_a45", System.Data.OleDb.OleDbType.[Integer], 0, "a45"), New System.Data.OleDb.OleDbParameter("Update2_a5", System.Data.OleDb.OleDbType.[Integer], 0, "a5"), New System.Data.OleDb.OleDbParameter("Update2_a6", System.Data.OleDb.OleDbType.[Integer], 0, "a6"), New System.Data.OleDb.OleDbParameter("Update2_a7", System.Data.OleDb.OleDbType.[Integer], 0, "a7"), New System.Data.OleDb.OleDbParameter("Update2_a8", System.Data.OleDb.OleDbType.[Integer], 0, "a8"), New System.Data.OleDb.OleDbParameter("Update2_a9", System.Data.OleDb.OleDbType.[Integer], 0, "a9"), New System.Data.OleDb.OleDbParameter("Update2_Active", System.Data.OleDb.OleDbType.[Boolean], 2, "Active"), New System.Data.OleDb.OleDbParameter("Update2_Animal", System.Data.OleDb.OleDbType.[Integer], 0, "Animal"), New System.Data.OleDb.OleDbParameter("Update2_Birthdate", System.Data.OleDb.OleDbType.DBDate, 0, "Birthdate"), New System.Data.OleDb.OleDbParameter("Update2_BLUBInbreed", System.Data.OleDb.OleDbType.[Double], 0, "BLUBInbreed"), New System.Data.OleDb.OleDbParameter("Update2_BreedingBull", System.Data.OleDb.OleDbType.[Boolean], 2, "BreedingBull"), New System.Data.OleDb.OleDbParameter("Update2_CalvingSeason", System.Data.OleDb.OleDbType.VarWChar, 32, "CalvingSeason"), New System.Data.OleDb.OleDbParameter("Update2_GroupCode", System.Data.OleDb.OleDbType.VarWChar, 32, "GroupCode"), New System.Data.OleDb.OleDbParameter("Update2_Inbreed", System.Data.OleDb.OleDbType.[Double], 0, "Inbreed"), New System.Data.OleDb.OleDbParameter("Update2_Male", System.Data.OleDb.OleDbType.[Boolean], 2, "Male"), New System.Data.OleDb.OleDbParameter("Update2_NumCalves", System.Data.OleDb.OleDbType.[Integer], 0, "NumCalves"), New System.Data.OleDb.OleDbParameter("Update2_OwnerAnimal", System.Data.OleDb.OleDbType.[Boolean], 2, "OwnerAnimal"), New System.Data.OleDb.OleDbParameter("Update2_Pregnant", System.Data.OleDb.OleDbType.[Boolean], 2, "Pregnant"), New System.Data.OleDb.OleDbParameter("Update2_PriSection", System.Data.OleDb.OleDbType.VarWChar, 8, "PriSection"), New System.Data.OleDb.OleDbParameter("Update2_RegNumber", System.Data.OleDb.OleDbType.VarWChar, 16, "RegNumber"), New System.Data.OleDb.OleDbParameter("Update2_Status", System.Data.OleDb.OleDbType.VarWChar, 8, "Status"), New System.Data.OleDb.OleDbParameter("Update2_SubSection", System.Data.OleDb.OleDbType.VarWChar, 8, "SubSection"), New System.Data.OleDb.OleDbParameter("Update2_t1", System.Data.OleDb.OleDbType.[Single], 0, "t1"), New System.Data.OleDb.OleDbParameter("Update2_t10", System.Data.OleDb.OleDbType.[Single], 0, "t10"), New System.Data.OleDb.OleDbParameter("Update2_t11", System.Data.OleDb.OleDbType.[Single], 0, "t11"), New System.Data.OleDb.OleDbParameter("Update2_t12", System.Data.OleDb.OleDbType.[Single], 0, "t12"), New System.Data.OleDb.OleDbParameter("Update2_t13", System.Data.OleDb.OleDbType.[Single], 0, "t13"), New System.Data.OleDb.OleDbParameter("Update2_t14", System.Data.OleDb.OleDbType.[Single], 0, "t14"), New System.Data.OleDb.OleDbParameter("Update2_t15", System.Data.OleDb.OleDbType.[Single], 0, "t15"), New System.Data.OleDb.OleDbParameter("Update2_t16", System.Data.OleDb.OleDbType.[Single], 0, "t16"), New System.Data.OleDb.OleDbParameter("Update2_t17", System.Data.OleDb.OleDbType.[Single], 0, "t17"), New System.Data.OleDb.OleDbParameter("Update2_t18", System.Data.OleDb.OleDbType.[Single], 0, "t18"), New System.Data.OleDb.OleDbParameter("Update2_t19", System.Data.OleDb.OleDbType.[Single], 0, "t19"), New System.Data.OleDb.OleDbParameter("Update2_t2", System.Data.OleDb.OleDbType.[Single], 0, "t2"), New System.Data.OleDb.OleDbParameter("Update2_t20", System.Data.OleDb.OleDbType.[Single], 0, "t20"), New System.Data.OleDb.OleDbParameter("Update2_t21", System.Data.OleDb.OleDbType.[Single], 0, "t21"), New System.Data.OleDb.OleDbParameter("Update2_t22", System.Data.OleDb.OleDbType.[Single], 0, "t22"), New System.Data.OleDb.OleDbParameter("Update2_t23", System.Data.OleDb.OleDbType.[Single], 0, "t23"), New System.Data.OleDb.OleDbParameter("Update2_t24", System.Data.OleDb.OleDbType.[Single], 0, "t24"), New System.Data.OleDb.OleDbParameter("Update2_t25", System.Data.OleDb.OleDbType.[Single], 0, "t25"), New System.Data.OleDb.OleDbParameter("Update2_t26", System.Data.OleDb.OleDbType.[Single], 0, "t26"), New System.Data.OleDb.OleDbParameter("Update2_t27", System.Data.OleDb.OleDbType.[Single], 0, "t27"), New System.Data.OleDb.OleDbParameter("Update2_t28", System.Data.OleDb.OleDbType.[Single], 0, "t28"), New System.Data.OleDb.OleDbParameter("Update2_t29", System.Data.OleDb.OleDbType.[Single], 0, "t29"), New System.Data.OleDb.OleDbParameter("Update2_t3", System.Data.OleDb.OleDbType.[Single], 0, "t3"), New System.Data.OleDb.OleDbParameter("Update2_t30", System.Data.OleDb.OleDbType.[Single], 0, "t30"), New System.Data.OleDb.OleDbParameter("Update2_t31", System.Data.OleDb.OleDbType.[Single], 0, "t31"), New System.Data.OleDb.OleDbParameter("Update2_t32", System.Data.OleDb.OleDbType.[Single], 0, "t32"), New System.Data.OleDb.OleDbParameter("Update2_t33", System.Data.OleDb.OleDbType.[Single], 0, "t33"), New System.Data.OleDb.OleDbParameter("Update2_t34", System.Data.OleDb.OleDbType.[Single], 0, "t34"), New System.Data.OleDb.OleDbParameter("Update2_t35", System.Data.OleDb.OleDbType.[Single], 0, "t35"), New System.Data.OleDb.OleDbParameter("Update2_t36", System.Data.OleDb.OleDbType.[Single], 0, "t36"), New System.Data.OleDb.OleDbParameter("Update2_t37", System.Data.OleDb.OleDbType.[Single], 0, "t37"), New System.Data.OleDb.OleDbParameter("Update2_t38", System.Data.OleDb.OleDbType.[Single], 0, "t38"), New System.Data.OleDb.OleDbParameter("Update2_t39", System.Data.OleDb.OleDbType.[Single], 0, "t39"), New System.Data.OleDb.OleDbParameter("Update2_t4", System.Data.OleDb.OleDbType.[Single], 0, "t4"), New System.Data.OleDb.OleDbParameter("Update2_t40", System.Data.OleDb.OleDbType.[Single], 0, "t40"), New System.Data.OleDb.OleDbParameter("Update2_t41", System.Data.OleDb.OleDbType.[Single], 0, "t41"), New System.Data.OleDb.OleDbParameter("Update2_t42", System.Data.OleDb.OleDbType.[Single], 0, "t42"), New System.Data.OleDb.OleDbParameter("Update2_t43", System.Data.OleDb.OleDbType.[Single], 0, "t43"), New System.Data.OleDb.OleDbParameter("Update2_t44", System.Data.OleDb.OleDbType.[Single], 0, "t44"), New System.Data.OleDb.OleDbParameter("Update2_t45", System.Data.OleDb.OleDbType.[Single], 0, "t45"), New System.Data.OleDb.OleDbParameter("Update2_t5", System.Data.OleDb.OleDbType.[Single], 0, "t5"), New System.Data.OleDb.OleDbParameter("Update2_t6", System.Data.OleDb.OleDbType.[Single], 0, "t6"), New System.Data.OleDb.OleDbParameter("Update2_t7", System.Data.OleDb.OleDbType.[Single], 0, "t7"), New System.Data.OleDb.OleDbParameter("Update2_t8", System.Data.OleDb.OleDbType.[Single], 0, "t8"), New System.Data.OleDb.OleDbParameter("Update2_t9", System.Data.OleDb.OleDbType.[Single], 0, "t9"), New System.Data.OleDb.OleDbParameter("Update2_TypedBLUP", System.Data.OleDb.OleDbType.[Boolean], 2, "TypedBLUP"), New System.Data.OleDb.OleDbParameter("Update2_Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing)})
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.ClientSize = New System.Drawing.Size(1016, 706)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.xdnMain)
        Me.Controls.Add(Me.panBottum)
        Me.Controls.Add(Me.panHelp)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "xfrmExternalAnimals"
        Me.Tag = "363"
        Me.Text = "Add, Edit & Delete Animals not in Herd"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.xrtxtBLUPValues, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panHelp.ResumeLayout(False)
        Me.panBottum.ResumeLayout(False)
        CType(Me.dsAnimals, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xabgvMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xtxtIDnr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xrchk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xluAnimal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsQA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xrtxtBLUPAcc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsTraitList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub
End Class
