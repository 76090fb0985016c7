<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class xfrmPostMatings
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(xfrmPostMatings))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.xlumatingType = New DevExpress.XtraEditors.LookUpEdit
        Me.dsMatingType = New TorleVio.GenePro.dsLists
        Me.xluCS = New DevExpress.XtraEditors.LookUpEdit
        Me.dsCS = New TorleVio.GenePro.dsLists
        Me.xdtStart = New DevExpress.XtraEditors.DateEdit
        Me.xdtEnd = New DevExpress.XtraEditors.DateEdit
        Me.xbtnSave = New DevExpress.XtraEditors.SimpleButton
        Me.xbtnExit = New DevExpress.XtraEditors.SimpleButton
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.xbtnMoveToGroup = New DevExpress.XtraEditors.SimpleButton
        Me.xchkExcludePregAnis = New DevExpress.XtraEditors.CheckEdit
        Me.xbtnSelMale = New DevExpress.XtraEditors.SimpleButton
        Me.xbtnSelNoneMale = New DevExpress.XtraEditors.SimpleButton
        Me.xluMale = New DevExpress.XtraEditors.LookUpEdit
        Me.dsQB = New TorleVio.GenePro.dsQuickAnimals
        Me.Label6 = New System.Windows.Forms.Label
        Me.xbtnInvertSelection = New DevExpress.XtraEditors.SimpleButton
        Me.xbtnSelectAll = New DevExpress.XtraEditors.SimpleButton
        Me.xbtnSelectNone = New DevExpress.XtraEditors.SimpleButton
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.Label8 = New System.Windows.Forms.Label
        Me.rdoNo = New System.Windows.Forms.RadioButton
        Me.rdoYes = New System.Windows.Forms.RadioButton
        Me.Label5 = New System.Windows.Forms.Label
        Me.xGCMain = New DevExpress.XtraGrid.GridControl
        Me.dsMatings = New TorleVio.GenePro.dsMatings
        Me.xabgvMain = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
        Me.xgbMatings = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.colSelected = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.xrchk = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.colPost = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colBull = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.xrluAni = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.dsQA = New TorleVio.GenePro.dsQuickAnimals
        Me.colCow = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colCalvingSeason = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.xrluCalvingSeason = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.colMatingType = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.xrluMatingType = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.colDateIn = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colDateOut = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        CType(Me.xlumatingType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsMatingType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xluCS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsCS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xdtStart.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xdtStart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xdtEnd.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xdtEnd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.xchkExcludePregAnis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xluMale.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsQB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.xGCMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsMatings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xabgvMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xrchk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xrluAni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsQA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xrluCalvingSeason, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xrluMatingType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(140, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(173, 21)
        Me.Label1.TabIndex = 2
        Me.Label1.Tag = "129"
        Me.Label1.Text = "Type of Mating:"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(7, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(126, 21)
        Me.Label2.TabIndex = 0
        Me.Label2.Tag = "130"
        Me.Label2.Text = "Mating Season:"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(327, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(166, 21)
        Me.Label3.TabIndex = 4
        Me.Label3.Tag = "131"
        Me.Label3.Text = "Mating Start and End Dates:"
        '
        'xlumatingType
        '
        Me.xlumatingType.Location = New System.Drawing.Point(140, 42)
        Me.xlumatingType.Name = "xlumatingType"
        Me.xlumatingType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.xlumatingType.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name", "", 39, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.xlumatingType.Properties.DataSource = Me.dsMatingType.Lists
        Me.xlumatingType.Properties.DisplayMember = "Name"
        Me.xlumatingType.Properties.NullText = "-"
        Me.xlumatingType.Properties.ValueMember = "ID"
        Me.xlumatingType.Size = New System.Drawing.Size(173, 20)
        Me.xlumatingType.TabIndex = 3
        '
        'dsMatingType
        '
        Me.dsMatingType.DataSetName = "dsLists"
        Me.dsMatingType.Locale = New System.Globalization.CultureInfo("en-ZA")
        Me.dsMatingType.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'xluCS
        '
        Me.xluCS.Location = New System.Drawing.Point(7, 42)
        Me.xluCS.Name = "xluCS"
        Me.xluCS.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.xluCS.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Code", "Code", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name", "Name", 50, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.xluCS.Properties.DataSource = Me.dsCS.Lists
        Me.xluCS.Properties.DisplayMember = "Code"
        Me.xluCS.Properties.NullText = "-"
        Me.xluCS.Properties.ValueMember = "ID"
        Me.xluCS.Size = New System.Drawing.Size(120, 20)
        Me.xluCS.TabIndex = 1
        '
        'dsCS
        '
        Me.dsCS.DataSetName = "dsLists"
        Me.dsCS.Locale = New System.Globalization.CultureInfo("en-ZA")
        Me.dsCS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'xdtStart
        '
        Me.xdtStart.EditValue = New Date(2008, 7, 1, 0, 0, 0, 0)
        Me.xdtStart.Location = New System.Drawing.Point(327, 42)
        Me.xdtStart.Name = "xdtStart"
        Me.xdtStart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.xdtStart.Properties.DisplayFormat.FormatString = "dd MMM yyyy"
        Me.xdtStart.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.xdtStart.Properties.EditFormat.FormatString = "dd/MM/yyyy"
        Me.xdtStart.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.xdtStart.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.xdtStart.Size = New System.Drawing.Size(80, 20)
        Me.xdtStart.TabIndex = 5
        '
        'xdtEnd
        '
        Me.xdtEnd.EditValue = New Date(2008, 7, 1, 0, 0, 0, 0)
        Me.xdtEnd.Location = New System.Drawing.Point(413, 42)
        Me.xdtEnd.Name = "xdtEnd"
        Me.xdtEnd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.xdtEnd.Properties.DisplayFormat.FormatString = "dd MMM yyyy"
        Me.xdtEnd.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.xdtEnd.Properties.EditFormat.FormatString = "dd/MM/yyyy"
        Me.xdtEnd.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.xdtEnd.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.xdtEnd.Size = New System.Drawing.Size(80, 20)
        Me.xdtEnd.TabIndex = 6
        '
        'xbtnSave
        '
        Me.xbtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xbtnSave.Appearance.Options.UseTextOptions = True
        Me.xbtnSave.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.xbtnSave.Image = CType(resources.GetObject("xbtnSave.Image"), System.Drawing.Image)
        Me.xbtnSave.Location = New System.Drawing.Point(692, 0)
        Me.xbtnSave.Name = "xbtnSave"
        Me.xbtnSave.Size = New System.Drawing.Size(149, 42)
        Me.xbtnSave.TabIndex = 9
        Me.xbtnSave.Tag = "293"
        Me.xbtnSave.Text = "Export to Management Program"
        '
        'xbtnExit
        '
        Me.xbtnExit.Dock = System.Windows.Forms.DockStyle.Right
        Me.xbtnExit.Image = CType(resources.GetObject("xbtnExit.Image"), System.Drawing.Image)
        Me.xbtnExit.Location = New System.Drawing.Point(847, 0)
        Me.xbtnExit.Name = "xbtnExit"
        Me.xbtnExit.Size = New System.Drawing.Size(107, 42)
        Me.xbtnExit.TabIndex = 10
        Me.xbtnExit.Tag = "44"
        Me.xbtnExit.Text = "Exit"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Green
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(954, 42)
        Me.Label4.TabIndex = 0
        Me.Label4.Tag = "132"
        Me.Label4.Text = resources.GetString("Label4.Text")
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Maroon
        Me.Panel1.Controls.Add(Me.xbtnMoveToGroup)
        Me.Panel1.Controls.Add(Me.xchkExcludePregAnis)
        Me.Panel1.Controls.Add(Me.xbtnSelMale)
        Me.Panel1.Controls.Add(Me.xbtnSelNoneMale)
        Me.Panel1.Controls.Add(Me.xluMale)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.xbtnInvertSelection)
        Me.Panel1.Controls.Add(Me.xbtnSelectAll)
        Me.Panel1.Controls.Add(Me.xbtnSelectNone)
        Me.Panel1.Controls.Add(Me.xbtnSave)
        Me.Panel1.Controls.Add(Me.xbtnExit)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 548)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(954, 42)
        Me.Panel1.TabIndex = 18
        '
        'xbtnMoveToGroup
        '
        Me.xbtnMoveToGroup.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xbtnMoveToGroup.Appearance.Options.UseTextOptions = True
        Me.xbtnMoveToGroup.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.xbtnMoveToGroup.Image = CType(resources.GetObject("xbtnMoveToGroup.Image"), System.Drawing.Image)
        Me.xbtnMoveToGroup.Location = New System.Drawing.Point(579, 0)
        Me.xbtnMoveToGroup.Name = "xbtnMoveToGroup"
        Me.xbtnMoveToGroup.Size = New System.Drawing.Size(107, 42)
        Me.xbtnMoveToGroup.TabIndex = 12
        Me.xbtnMoveToGroup.Tag = "425"
        Me.xbtnMoveToGroup.Text = "Link Animals to Group"
        '
        'xchkExcludePregAnis
        '
        Me.xchkExcludePregAnis.EditValue = True
        Me.xchkExcludePregAnis.Location = New System.Drawing.Point(280, 14)
        Me.xchkExcludePregAnis.Name = "xchkExcludePregAnis"
        Me.xchkExcludePregAnis.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.xchkExcludePregAnis.Properties.Appearance.ForeColor = System.Drawing.Color.Yellow
        Me.xchkExcludePregAnis.Properties.Appearance.Options.UseFont = True
        Me.xchkExcludePregAnis.Properties.Appearance.Options.UseForeColor = True
        Me.xchkExcludePregAnis.Properties.Caption = "Exclude Pregnant Animals"
        Me.xchkExcludePregAnis.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.xchkExcludePregAnis.Size = New System.Drawing.Size(293, 22)
        Me.xchkExcludePregAnis.TabIndex = 11
        Me.xchkExcludePregAnis.Tag = "295"
        '
        'xbtnSelMale
        '
        Me.xbtnSelMale.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.xbtnSelMale.Image = CType(resources.GetObject("xbtnSelMale.Image"), System.Drawing.Image)
        Me.xbtnSelMale.Location = New System.Drawing.Point(220, 16)
        Me.xbtnSelMale.Name = "xbtnSelMale"
        Me.xbtnSelMale.Size = New System.Drawing.Size(24, 24)
        Me.xbtnSelMale.TabIndex = 6
        Me.xbtnSelMale.Tag = "skip"
        '
        'xbtnSelNoneMale
        '
        Me.xbtnSelNoneMale.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.xbtnSelNoneMale.Image = CType(resources.GetObject("xbtnSelNoneMale.Image"), System.Drawing.Image)
        Me.xbtnSelNoneMale.Location = New System.Drawing.Point(247, 16)
        Me.xbtnSelNoneMale.Name = "xbtnSelNoneMale"
        Me.xbtnSelNoneMale.Size = New System.Drawing.Size(24, 24)
        Me.xbtnSelNoneMale.TabIndex = 8
        Me.xbtnSelNoneMale.Tag = "skip"
        '
        'xluMale
        '
        Me.xluMale.Location = New System.Drawing.Point(113, 16)
        Me.xluMale.Name = "xluMale"
        Me.xluMale.Properties.AutoHeight = False
        Me.xluMale.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.xluMale.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IDnr", "", 30, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.xluMale.Properties.DataSource = Me.dsQB.QuickAnimals
        Me.xluMale.Properties.DisplayMember = "IDnr"
        Me.xluMale.Properties.NullText = "-"
        Me.xluMale.Properties.ValueMember = "ID"
        Me.xluMale.Size = New System.Drawing.Size(107, 24)
        Me.xluMale.TabIndex = 5
        '
        'dsQB
        '
        Me.dsQB.DataSetName = "dsQuickAnimals"
        Me.dsQB.Locale = New System.Globalization.CultureInfo("en-US")
        Me.dsQB.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(113, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(127, 21)
        Me.Label6.TabIndex = 4
        Me.Label6.Tag = "292"
        Me.Label6.Text = "Select Matings by Male"
        '
        'xbtnInvertSelection
        '
        Me.xbtnInvertSelection.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.xbtnInvertSelection.Image = CType(resources.GetObject("xbtnInvertSelection.Image"), System.Drawing.Image)
        Me.xbtnInvertSelection.Location = New System.Drawing.Point(33, 16)
        Me.xbtnInvertSelection.Name = "xbtnInvertSelection"
        Me.xbtnInvertSelection.Size = New System.Drawing.Size(34, 24)
        Me.xbtnInvertSelection.TabIndex = 2
        Me.xbtnInvertSelection.Tag = "skip"
        '
        'xbtnSelectAll
        '
        Me.xbtnSelectAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.xbtnSelectAll.Image = CType(resources.GetObject("xbtnSelectAll.Image"), System.Drawing.Image)
        Me.xbtnSelectAll.Location = New System.Drawing.Point(0, 16)
        Me.xbtnSelectAll.Name = "xbtnSelectAll"
        Me.xbtnSelectAll.Size = New System.Drawing.Size(33, 24)
        Me.xbtnSelectAll.TabIndex = 1
        Me.xbtnSelectAll.Tag = "skip"
        '
        'xbtnSelectNone
        '
        Me.xbtnSelectNone.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.xbtnSelectNone.Image = CType(resources.GetObject("xbtnSelectNone.Image"), System.Drawing.Image)
        Me.xbtnSelectNone.Location = New System.Drawing.Point(67, 16)
        Me.xbtnSelectNone.Name = "xbtnSelectNone"
        Me.xbtnSelectNone.Size = New System.Drawing.Size(33, 24)
        Me.xbtnSelectNone.TabIndex = 3
        Me.xbtnSelectNone.Tag = "skip"
        '
        'Label7
        '
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(0, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(113, 21)
        Me.Label7.TabIndex = 0
        Me.Label7.Tag = "291"
        Me.Label7.Text = "Select in All Matings"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.Label8)
        Me.GroupControl1.Controls.Add(Me.rdoNo)
        Me.GroupControl1.Controls.Add(Me.rdoYes)
        Me.GroupControl1.Controls.Add(Me.xdtStart)
        Me.GroupControl1.Controls.Add(Me.xdtEnd)
        Me.GroupControl1.Controls.Add(Me.Label5)
        Me.GroupControl1.Controls.Add(Me.Label3)
        Me.GroupControl1.Controls.Add(Me.xlumatingType)
        Me.GroupControl1.Controls.Add(Me.xluCS)
        Me.GroupControl1.Controls.Add(Me.Label2)
        Me.GroupControl1.Controls.Add(Me.Label1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(0, 42)
        Me.GroupControl1.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(954, 98)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Tag = "294"
        Me.GroupControl1.Text = "Multi Edit: Assign Mating Properties to Selected Matings Below"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(507, 28)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(200, 13)
        Me.Label8.TabIndex = 7
        Me.Label8.Tag = "287"
        Me.Label8.Text = "Post Mating to Management Program:"
        '
        'rdoNo
        '
        Me.rdoNo.Location = New System.Drawing.Point(567, 39)
        Me.rdoNo.Name = "rdoNo"
        Me.rdoNo.Size = New System.Drawing.Size(53, 25)
        Me.rdoNo.TabIndex = 9
        Me.rdoNo.Tag = "21"
        Me.rdoNo.Text = "No"
        '
        'rdoYes
        '
        Me.rdoYes.Checked = True
        Me.rdoYes.Location = New System.Drawing.Point(507, 39)
        Me.rdoYes.Name = "rdoYes"
        Me.rdoYes.Size = New System.Drawing.Size(53, 25)
        Me.rdoYes.TabIndex = 8
        Me.rdoYes.TabStop = True
        Me.rdoYes.Tag = "20"
        Me.rdoYes.Text = "Yes"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Italic)
        Me.Label5.Location = New System.Drawing.Point(7, 77)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(600, 21)
        Me.Label5.TabIndex = 10
        Me.Label5.Tag = "288"
        Me.Label5.Text = "Select Matings by making tick marks next to the applicable matings in the ""S"" column."
        '
        'xGCMain
        '
        Me.xGCMain.DataSource = Me.dsMatings.dsDPMatings
        Me.xGCMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xGCMain.Location = New System.Drawing.Point(0, 140)
        Me.xGCMain.MainView = Me.xabgvMain
        Me.xGCMain.Name = "xGCMain"
        Me.xGCMain.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.xrchk, Me.xrluMatingType, Me.xrluCalvingSeason, Me.xrluAni})
        Me.xGCMain.Size = New System.Drawing.Size(954, 408)
        Me.xGCMain.TabIndex = 2
        Me.xGCMain.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.xabgvMain})
        '
        'dsMatings
        '
        Me.dsMatings.DataSetName = "dsMatings"
        Me.dsMatings.Locale = New System.Globalization.CultureInfo("en-US")
        Me.dsMatings.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'xabgvMain
        '
        Me.xabgvMain.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.xgbMatings})
        Me.xabgvMain.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colSelected, Me.colPost, Me.colCalvingSeason, Me.colMatingType, Me.colDateIn, Me.colDateOut, Me.colBull, Me.colCow})
        Me.xabgvMain.GridControl = Me.xGCMain
        Me.xabgvMain.Name = "xabgvMain"
        Me.xabgvMain.OptionsView.ShowFooter = True
        Me.xabgvMain.OptionsView.ShowGroupPanel = False
        Me.xabgvMain.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colBull, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCow, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'xgbMatings
        '
        Me.xgbMatings.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.xgbMatings.AppearanceHeader.Options.UseFont = True
        Me.xgbMatings.Caption = "Matings {=290"
        Me.xgbMatings.Columns.Add(Me.colSelected)
        Me.xgbMatings.Columns.Add(Me.colPost)
        Me.xgbMatings.Columns.Add(Me.colBull)
        Me.xgbMatings.Columns.Add(Me.colCow)
        Me.xgbMatings.Columns.Add(Me.colCalvingSeason)
        Me.xgbMatings.Columns.Add(Me.colMatingType)
        Me.xgbMatings.Columns.Add(Me.colDateIn)
        Me.xgbMatings.Columns.Add(Me.colDateOut)
        Me.xgbMatings.Name = "xgbMatings"
        Me.xgbMatings.Width = 802
        '
        'colSelected
        '
        Me.colSelected.AppearanceHeader.Options.UseTextOptions = True
        Me.colSelected.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSelected.Caption = "S"
        Me.colSelected.ColumnEdit = Me.xrchk
        Me.colSelected.FieldName = "Selected"
        Me.colSelected.Name = "colSelected"
        Me.colSelected.OptionsFilter.AllowAutoFilter = False
        Me.colSelected.OptionsFilter.AllowFilter = False
        Me.colSelected.SummaryItem.DisplayFormat = "# {0:n0}"
        Me.colSelected.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colSelected.Tag = "289"
        Me.colSelected.Visible = True
        Me.colSelected.Width = 54
        '
        'xrchk
        '
        Me.xrchk.AutoHeight = False
        Me.xrchk.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.xrchk.Name = "xrchk"
        '
        'colPost
        '
        Me.colPost.AppearanceHeader.Options.UseTextOptions = True
        Me.colPost.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPost.Caption = "Post"
        Me.colPost.ColumnEdit = Me.xrchk
        Me.colPost.FieldName = "Post"
        Me.colPost.Name = "colPost"
        Me.colPost.OptionsFilter.AllowAutoFilter = False
        Me.colPost.OptionsFilter.AllowFilter = False
        Me.colPost.SummaryItem.DisplayFormat = "# {0:n0}"
        Me.colPost.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
        Me.colPost.Tag = "286"
        Me.colPost.Visible = True
        Me.colPost.Width = 54
        '
        'colBull
        '
        Me.colBull.Caption = "Male"
        Me.colBull.ColumnEdit = Me.xrluAni
        Me.colBull.FieldName = "GPBullID"
        Me.colBull.Name = "colBull"
        Me.colBull.OptionsColumn.AllowEdit = False
        Me.colBull.OptionsColumn.ReadOnly = True
        Me.colBull.OptionsFilter.AllowAutoFilter = False
        Me.colBull.OptionsFilter.AllowFilter = False
        Me.colBull.Tag = "60"
        Me.colBull.Visible = True
        Me.colBull.Width = 110
        '
        'xrluAni
        '
        Me.xrluAni.AutoHeight = False
        Me.xrluAni.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.xrluAni.DataSource = Me.dsQA.QuickAnimals
        Me.xrluAni.DisplayMember = "IDnr"
        Me.xrluAni.Name = "xrluAni"
        Me.xrluAni.ValueMember = "ID"
        '
        'dsQA
        '
        Me.dsQA.DataSetName = "dsQuickAnimals"
        Me.dsQA.Locale = New System.Globalization.CultureInfo("en-US")
        Me.dsQA.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'colCow
        '
        Me.colCow.Caption = "Female"
        Me.colCow.ColumnEdit = Me.xrluAni
        Me.colCow.FieldName = "GPCowID"
        Me.colCow.Name = "colCow"
        Me.colCow.OptionsColumn.AllowEdit = False
        Me.colCow.OptionsColumn.ReadOnly = True
        Me.colCow.OptionsFilter.AllowAutoFilter = False
        Me.colCow.OptionsFilter.AllowFilter = False
        Me.colCow.Tag = "283"
        Me.colCow.Visible = True
        Me.colCow.Width = 110
        '
        'colCalvingSeason
        '
        Me.colCalvingSeason.Caption = "Calving Season"
        Me.colCalvingSeason.ColumnEdit = Me.xrluCalvingSeason
        Me.colCalvingSeason.FieldName = "CalvingSeason"
        Me.colCalvingSeason.Name = "colCalvingSeason"
        Me.colCalvingSeason.OptionsFilter.AllowAutoFilter = False
        Me.colCalvingSeason.OptionsFilter.AllowFilter = False
        Me.colCalvingSeason.Tag = "130"
        Me.colCalvingSeason.Visible = True
        Me.colCalvingSeason.Width = 110
        '
        'xrluCalvingSeason
        '
        Me.xrluCalvingSeason.AutoHeight = False
        Me.xrluCalvingSeason.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.xrluCalvingSeason.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Code", "Code", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name", "Name", 50, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.xrluCalvingSeason.DataSource = Me.dsCS.Lists
        Me.xrluCalvingSeason.DisplayMember = "Name"
        Me.xrluCalvingSeason.Name = "xrluCalvingSeason"
        Me.xrluCalvingSeason.PopupWidth = 350
        Me.xrluCalvingSeason.ValueMember = "ID"
        '
        'colMatingType
        '
        Me.colMatingType.Caption = "Type of Mating"
        Me.colMatingType.ColumnEdit = Me.xrluMatingType
        Me.colMatingType.FieldName = "MatingType"
        Me.colMatingType.Name = "colMatingType"
        Me.colMatingType.OptionsFilter.AllowAutoFilter = False
        Me.colMatingType.OptionsFilter.AllowFilter = False
        Me.colMatingType.Tag = "129"
        Me.colMatingType.Visible = True
        Me.colMatingType.Width = 184
        '
        'xrluMatingType
        '
        Me.xrluMatingType.AutoHeight = False
        Me.xrluMatingType.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.xrluMatingType.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name", "", 50, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.xrluMatingType.DataSource = Me.dsMatingType.Lists
        Me.xrluMatingType.DisplayMember = "Name"
        Me.xrluMatingType.Name = "xrluMatingType"
        Me.xrluMatingType.ValueMember = "ID"
        '
        'colDateIn
        '
        Me.colDateIn.Caption = "DateIn"
        Me.colDateIn.DisplayFormat.FormatString = "dd MMM yyyy"
        Me.colDateIn.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colDateIn.FieldName = "DateIn"
        Me.colDateIn.Name = "colDateIn"
        Me.colDateIn.OptionsFilter.AllowAutoFilter = False
        Me.colDateIn.OptionsFilter.AllowFilter = False
        Me.colDateIn.Tag = "284"
        Me.colDateIn.Visible = True
        Me.colDateIn.Width = 90
        '
        'colDateOut
        '
        Me.colDateOut.Caption = "DateOut"
        Me.colDateOut.DisplayFormat.FormatString = "dd MMM yyyy"
        Me.colDateOut.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colDateOut.FieldName = "DateOut"
        Me.colDateOut.Name = "colDateOut"
        Me.colDateOut.OptionsFilter.AllowAutoFilter = False
        Me.colDateOut.OptionsFilter.AllowFilter = False
        Me.colDateOut.Tag = "285"
        Me.colDateOut.Visible = True
        Me.colDateOut.Width = 90
        '
        'xfrmPostMatings
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.ClientSize = New System.Drawing.Size(954, 590)
        Me.Controls.Add(Me.xGCMain)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "xfrmPostMatings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "128"
        Me.Text = "Post Matings to Management Program"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.xlumatingType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsMatingType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xluCS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsCS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xdtStart.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xdtStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xdtEnd.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xdtEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.xchkExcludePregAnis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xluMale.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsQB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.xGCMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsMatings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xabgvMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xrchk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xrluAni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsQA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xrluCalvingSeason, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xrluMatingType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents xbtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xbtnExit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xlumatingType As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents xluCS As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents xdtStart As DevExpress.XtraEditors.DateEdit
    Friend WithEvents xdtEnd As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dsCS As TorleVio.GenePro.dsLists
    Friend WithEvents dsMatingType As TorleVio.GenePro.dsLists
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents xbtnInvertSelection As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xbtnSelectAll As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xbtnSelectNone As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents xbtnSelMale As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xbtnSelNoneMale As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents xGCMain As DevExpress.XtraGrid.GridControl
    Friend WithEvents xabgvMain As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents dsMatings As TorleVio.GenePro.dsMatings
    Friend WithEvents colCalvingSeason As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMatingType As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDateIn As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDateOut As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBull As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCow As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents xgbMatings As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents rdoYes As System.Windows.Forms.RadioButton
    Friend WithEvents rdoNo As System.Windows.Forms.RadioButton
    Friend WithEvents colSelected As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPost As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents xrchk As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents xrluMatingType As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents xrluCalvingSeason As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents dsQA As dsQuickAnimals
    Friend WithEvents xrluAni As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents xluMale As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents dsQB As dsQuickAnimals
    Friend WithEvents xbtnMoveToGroup As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xchkExcludePregAnis As DevExpress.XtraEditors.CheckEdit
End Class
