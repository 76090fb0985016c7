Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class xucTraitDistribution
    Inherits DevExpress.XtraEditors.XtraUserControl

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If components IsNot Nothing Then components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents panSelect As System.Windows.Forms.Panel
    Friend WithEvents xnumMax As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents xnumMin As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents panAll As DevExpress.XtraEditors.PanelControl
    Friend WithEvents picSourceMin As System.Windows.Forms.PictureBox
    Friend WithEvents picSourceMax As System.Windows.Forms.PictureBox
    Friend WithEvents picLinkMin As System.Windows.Forms.PictureBox
    Friend WithEvents picLinkMax As System.Windows.Forms.PictureBox
    Friend WithEvents lblMin As System.Windows.Forms.Label
    Friend WithEvents lblMax As System.Windows.Forms.Label
    Friend WithEvents lblOptimal1 As System.Windows.Forms.Label
    Friend WithEvents xchkInclude As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblPAvg As System.Windows.Forms.Label
    Friend WithEvents lblPStd As System.Windows.Forms.Label
    Friend WithEvents lblPMin As System.Windows.Forms.Label
    Friend WithEvents lblPMax As System.Windows.Forms.Label
    Friend WithEvents lblPBreedAvg As System.Windows.Forms.Label
    Public WithEvents lblTraitName As System.Windows.Forms.Label
    Friend WithEvents tbMin As DevExpress.XtraEditors.HScrollBar
    Friend WithEvents tbMax As DevExpress.XtraEditors.HScrollBar
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents xnumMinStd As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents xnumMaxStd As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents xnumMaxPersentile As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents xnumMinPersentile As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblPersentile As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents dsPriorities As dsLists
    Friend WithEvents xnumOptimal As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents xluPriority As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents tbOptimal As DevExpress.XtraEditors.HScrollBar
    Friend WithEvents PanelControl7 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl8 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl9 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents PanelControl10 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents lblPHerdAvg As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents xchkWarn As DevExpress.XtraEditors.CheckEdit

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(xucTraitDistribution))
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblOptimal1 = New System.Windows.Forms.Label()
        Me.panSelect = New System.Windows.Forms.Panel()
        Me.xnumMax = New DevExpress.XtraEditors.SpinEdit()
        Me.xnumMin = New DevExpress.XtraEditors.SpinEdit()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.panAll = New DevExpress.XtraEditors.PanelControl()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.picSourceMin = New System.Windows.Forms.PictureBox()
        Me.picSourceMax = New System.Windows.Forms.PictureBox()
        Me.picLinkMin = New System.Windows.Forms.PictureBox()
        Me.picLinkMax = New System.Windows.Forms.PictureBox()
        Me.lblMin = New System.Windows.Forms.Label()
        Me.lblMax = New System.Windows.Forms.Label()
        Me.lblTraitName = New System.Windows.Forms.Label()
        Me.xchkInclude = New DevExpress.XtraEditors.CheckEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dsPriorities = New dsLists()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblPAvg = New System.Windows.Forms.Label()
        Me.lblPStd = New System.Windows.Forms.Label()
        Me.lblPMin = New System.Windows.Forms.Label()
        Me.lblPMax = New System.Windows.Forms.Label()
        Me.lblPBreedAvg = New System.Windows.Forms.Label()
        Me.tbMin = New DevExpress.XtraEditors.HScrollBar()
        Me.tbMax = New DevExpress.XtraEditors.HScrollBar()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.xnumMinStd = New DevExpress.XtraEditors.SpinEdit()
        Me.xnumMaxStd = New DevExpress.XtraEditors.SpinEdit()
        Me.lblPersentile = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.xnumMaxPersentile = New DevExpress.XtraEditors.SpinEdit()
        Me.xnumMinPersentile = New DevExpress.XtraEditors.SpinEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.xnumOptimal = New DevExpress.XtraEditors.SpinEdit()
        Me.xluPriority = New DevExpress.XtraEditors.LookUpEdit()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.tbOptimal = New DevExpress.XtraEditors.HScrollBar()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl8 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl9 = New DevExpress.XtraEditors.PanelControl()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.PanelControl10 = New DevExpress.XtraEditors.PanelControl()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.lblPHerdAvg = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.xchkWarn = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.xnumMax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xnumMin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panAll, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSourceMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSourceMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLinkMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLinkMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xchkInclude.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsPriorities, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xnumMinStd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xnumMaxStd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xnumMaxPersentile.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xnumMinPersentile.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xnumOptimal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xluPriority.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xchkWarn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Red
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(8, 184)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(160, 24)
        Me.Label10.TabIndex = 15
        Me.Label10.Tag = "155"
        Me.Label10.Text = "Minimum Aim:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Red
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(8, 280)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 24)
        Me.Label1.TabIndex = 22
        Me.Label1.Tag = "157"
        Me.Label1.Text = "Maximum Aim"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOptimal1
        '
        Me.lblOptimal1.BackColor = System.Drawing.Color.Green
        Me.lblOptimal1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOptimal1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOptimal1.ForeColor = System.Drawing.Color.White
        Me.lblOptimal1.Location = New System.Drawing.Point(8, 232)
        Me.lblOptimal1.Name = "lblOptimal1"
        Me.lblOptimal1.Size = New System.Drawing.Size(160, 24)
        Me.lblOptimal1.TabIndex = 20
        Me.lblOptimal1.Tag = "156"
        Me.lblOptimal1.Text = "Breeding Objective"
        Me.lblOptimal1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'panSelect
        '
        Me.panSelect.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.panSelect.BackColor = System.Drawing.Color.Gold
        Me.panSelect.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panSelect.Location = New System.Drawing.Point(104, 368)
        Me.panSelect.Name = "panSelect"
        Me.panSelect.Size = New System.Drawing.Size(272, 40)
        Me.panSelect.TabIndex = 27
        Me.panSelect.Visible = False
        '
        'xnumMax
        '
        Me.xnumMax.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.xnumMax.Location = New System.Drawing.Point(8, 304)
        Me.xnumMax.Name = "xnumMax"
        Me.xnumMax.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.xnumMax.Properties.Mask.EditMask = "n1"
        Me.xnumMax.Properties.Mask.ShowPlaceHolders = False
        Me.xnumMax.Size = New System.Drawing.Size(160, 20)
        Me.xnumMax.TabIndex = 23
        '
        'xnumMin
        '
        Me.xnumMin.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.xnumMin.Location = New System.Drawing.Point(8, 208)
        Me.xnumMin.Name = "xnumMin"
        Me.xnumMin.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.xnumMin.Properties.Mask.EditMask = "n1"
        Me.xnumMin.Properties.Mask.ShowPlaceHolders = False
        Me.xnumMin.Size = New System.Drawing.Size(160, 20)
        Me.xnumMin.TabIndex = 16
        '
        'PanelControl4
        '
        Me.PanelControl4.Appearance.BackColor = System.Drawing.Color.Black
        Me.PanelControl4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.PanelControl4.Appearance.Options.UseBackColor = True
        Me.PanelControl4.Appearance.Options.UseForeColor = True
        Me.PanelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PanelControl4.Location = New System.Drawing.Point(168, 208)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(32, 2)
        Me.PanelControl4.TabIndex = 18
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(192, 200)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox1.TabIndex = 24
        Me.PictureBox1.TabStop = False
        '
        'panAll
        '
        Me.panAll.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.panAll.Appearance.BackColor = System.Drawing.Color.Yellow
        Me.panAll.Appearance.Options.UseBackColor = True
        Me.panAll.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.panAll.Location = New System.Drawing.Point(8, 480)
        Me.panAll.Name = "panAll"
        Me.panAll.Size = New System.Drawing.Size(472, 24)
        Me.panAll.TabIndex = 28
        Me.panAll.Visible = False
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.Label4.Location = New System.Drawing.Point(8, 504)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(472, 16)
        Me.Label4.TabIndex = 29
        Me.Label4.Tag = "163"
        Me.Label4.Text = "Spread of Breeding Values - Active Animals"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picSourceMin
        '
        Me.picSourceMin.BackColor = System.Drawing.Color.Transparent
        Me.picSourceMin.Image = CType(resources.GetObject("picSourceMin.Image"), System.Drawing.Image)
        Me.picSourceMin.Location = New System.Drawing.Point(96, 408)
        Me.picSourceMin.Name = "picSourceMin"
        Me.picSourceMin.Size = New System.Drawing.Size(16, 16)
        Me.picSourceMin.TabIndex = 29
        Me.picSourceMin.TabStop = False
        '
        'picSourceMax
        '
        Me.picSourceMax.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.picSourceMax.BackColor = System.Drawing.Color.Transparent
        Me.picSourceMax.Image = CType(resources.GetObject("picSourceMax.Image"), System.Drawing.Image)
        Me.picSourceMax.Location = New System.Drawing.Point(368, 408)
        Me.picSourceMax.Name = "picSourceMax"
        Me.picSourceMax.Size = New System.Drawing.Size(16, 16)
        Me.picSourceMax.TabIndex = 30
        Me.picSourceMax.TabStop = False
        '
        'picLinkMin
        '
        Me.picLinkMin.BackColor = System.Drawing.Color.Transparent
        Me.picLinkMin.Image = CType(resources.GetObject("picLinkMin.Image"), System.Drawing.Image)
        Me.picLinkMin.Location = New System.Drawing.Point(8, 464)
        Me.picLinkMin.Name = "picLinkMin"
        Me.picLinkMin.Size = New System.Drawing.Size(16, 16)
        Me.picLinkMin.TabIndex = 31
        Me.picLinkMin.TabStop = False
        '
        'picLinkMax
        '
        Me.picLinkMax.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.picLinkMax.BackColor = System.Drawing.Color.Transparent
        Me.picLinkMax.Image = CType(resources.GetObject("picLinkMax.Image"), System.Drawing.Image)
        Me.picLinkMax.Location = New System.Drawing.Point(464, 464)
        Me.picLinkMax.Name = "picLinkMax"
        Me.picLinkMax.Size = New System.Drawing.Size(16, 16)
        Me.picLinkMax.TabIndex = 32
        Me.picLinkMax.TabStop = False
        '
        'lblMin
        '
        Me.lblMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMin.ForeColor = System.Drawing.Color.Maroon
        Me.lblMin.Location = New System.Drawing.Point(8, 504)
        Me.lblMin.Name = "lblMin"
        Me.lblMin.Size = New System.Drawing.Size(80, 24)
        Me.lblMin.TabIndex = 30
        Me.lblMin.Text = "0"
        '
        'lblMax
        '
        Me.lblMax.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.lblMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMax.ForeColor = System.Drawing.Color.Maroon
        Me.lblMax.Location = New System.Drawing.Point(400, 504)
        Me.lblMax.Name = "lblMax"
        Me.lblMax.Size = New System.Drawing.Size(80, 24)
        Me.lblMax.TabIndex = 31
        Me.lblMax.Text = "0"
        Me.lblMax.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTraitName
        '
        Me.lblTraitName.BackColor = System.Drawing.Color.Maroon
        Me.lblTraitName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTraitName.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTraitName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTraitName.ForeColor = System.Drawing.Color.Gold
        Me.lblTraitName.Location = New System.Drawing.Point(0, 0)
        Me.lblTraitName.Name = "lblTraitName"
        Me.lblTraitName.Size = New System.Drawing.Size(488, 32)
        Me.lblTraitName.TabIndex = 0
        Me.lblTraitName.Text = "Trait Name"
        Me.lblTraitName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'xchkInclude
        '
        Me.xchkInclude.Location = New System.Drawing.Point(8, 32)
        Me.xchkInclude.Name = "xchkInclude"
        Me.xchkInclude.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.xchkInclude.Properties.Appearance.Options.UseFont = True
        Me.xchkInclude.Properties.Appearance.Options.UseTextOptions = True
        Me.xchkInclude.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.xchkInclude.Properties.AutoHeight = False
        Me.xchkInclude.Properties.Caption = "Include Trait in Policy"
        Me.xchkInclude.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.xchkInclude.Size = New System.Drawing.Size(256, 64)
        Me.xchkInclude.TabIndex = 2
        Me.xchkInclude.Tag = "148"
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(272, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(208, 16)
        Me.Label3.TabIndex = 3
        Me.Label3.Tag = "149"
        Me.Label3.Text = "Weight in Breed Policy:"
        '
        'dsPriorities
        '
        Me.dsPriorities.DataSetName = "dsLists"
        Me.dsPriorities.Locale = New System.Globalization.CultureInfo("en-ZA")
        Me.dsPriorities.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(256, 128)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(168, 16)
        Me.Label8.TabIndex = 9
        Me.Label8.Tag = "153"
        Me.Label8.Text = "Active Females Minimum:"
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(256, 152)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(168, 16)
        Me.Label9.TabIndex = 11
        Me.Label9.Tag = "154"
        Me.Label9.Text = "Active Females Maximum:"
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(0, 96)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(488, 1)
        Me.Label12.TabIndex = 44
        '
        'lblPAvg
        '
        Me.lblPAvg.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPAvg.ForeColor = System.Drawing.Color.DeepPink
        Me.lblPAvg.Location = New System.Drawing.Point(184, 128)
        Me.lblPAvg.Name = "lblPAvg"
        Me.lblPAvg.Size = New System.Drawing.Size(56, 16)
        Me.lblPAvg.TabIndex = 6
        Me.lblPAvg.Text = "0"
        Me.lblPAvg.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPStd
        '
        Me.lblPStd.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPStd.ForeColor = System.Drawing.Color.Blue
        Me.lblPStd.Location = New System.Drawing.Point(184, 152)
        Me.lblPStd.Name = "lblPStd"
        Me.lblPStd.Size = New System.Drawing.Size(56, 16)
        Me.lblPStd.TabIndex = 8
        Me.lblPStd.Text = "0"
        Me.lblPStd.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPMin
        '
        Me.lblPMin.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.lblPMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPMin.ForeColor = System.Drawing.Color.Red
        Me.lblPMin.Location = New System.Drawing.Point(416, 128)
        Me.lblPMin.Name = "lblPMin"
        Me.lblPMin.Size = New System.Drawing.Size(64, 16)
        Me.lblPMin.TabIndex = 10
        Me.lblPMin.Text = "0"
        Me.lblPMin.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPMax
        '
        Me.lblPMax.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.lblPMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPMax.ForeColor = System.Drawing.Color.Red
        Me.lblPMax.Location = New System.Drawing.Point(416, 152)
        Me.lblPMax.Name = "lblPMax"
        Me.lblPMax.Size = New System.Drawing.Size(64, 16)
        Me.lblPMax.TabIndex = 12
        Me.lblPMax.Text = "0"
        Me.lblPMax.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPBreedAvg
        '
        Me.lblPBreedAvg.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.lblPBreedAvg.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPBreedAvg.ForeColor = System.Drawing.Color.Maroon
        Me.lblPBreedAvg.Location = New System.Drawing.Point(416, 104)
        Me.lblPBreedAvg.Name = "lblPBreedAvg"
        Me.lblPBreedAvg.Size = New System.Drawing.Size(64, 16)
        Me.lblPBreedAvg.TabIndex = 14
        Me.lblPBreedAvg.Text = "0"
        Me.lblPBreedAvg.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbMin
        '
        Me.tbMin.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.tbMin.Location = New System.Drawing.Point(208, 200)
        Me.tbMin.LookAndFeel.UseDefaultLookAndFeel = False
        Me.tbMin.Name = "tbMin"
        Me.tbMin.Size = New System.Drawing.Size(272, 16)
        Me.tbMin.TabIndex = 45
        '
        'tbMax
        '
        Me.tbMax.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.tbMax.Location = New System.Drawing.Point(208, 296)
        Me.tbMax.LookAndFeel.UseDefaultLookAndFeel = False
        Me.tbMax.Name = "tbMax"
        Me.tbMax.Size = New System.Drawing.Size(272, 16)
        Me.tbMax.TabIndex = 46
        '
        'PanelControl5
        '
        Me.PanelControl5.Appearance.BackColor = System.Drawing.Color.Black
        Me.PanelControl5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.PanelControl5.Appearance.Options.UseBackColor = True
        Me.PanelControl5.Appearance.Options.UseForeColor = True
        Me.PanelControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PanelControl5.Location = New System.Drawing.Point(8, 448)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(2, 66)
        Me.PanelControl5.TabIndex = 51
        '
        'PanelControl6
        '
        Me.PanelControl6.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.PanelControl6.Appearance.BackColor = System.Drawing.Color.Black
        Me.PanelControl6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.PanelControl6.Appearance.Options.UseBackColor = True
        Me.PanelControl6.Appearance.Options.UseForeColor = True
        Me.PanelControl6.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PanelControl6.Location = New System.Drawing.Point(480, 456)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(2, 66)
        Me.PanelControl6.TabIndex = 52
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Blue
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(8, 336)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(72, 24)
        Me.Label13.TabIndex = 53
        Me.Label13.Tag = "158"
        Me.Label13.Text = "Std"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label14.BackColor = System.Drawing.Color.Blue
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(408, 336)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(72, 24)
        Me.Label14.TabIndex = 54
        Me.Label14.Tag = "158"
        Me.Label14.Text = "Std"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'xnumMinStd
        '
        Me.xnumMinStd.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.xnumMinStd.Location = New System.Drawing.Point(8, 360)
        Me.xnumMinStd.Name = "xnumMinStd"
        Me.xnumMinStd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.xnumMinStd.Properties.DisplayFormat.FormatString = "n1"
        Me.xnumMinStd.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.xnumMinStd.Properties.EditFormat.FormatString = "n1"
        Me.xnumMinStd.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.xnumMinStd.Properties.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.xnumMinStd.Properties.MaxValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.xnumMinStd.Size = New System.Drawing.Size(72, 20)
        Me.xnumMinStd.TabIndex = 55
        '
        'xnumMaxStd
        '
        Me.xnumMaxStd.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.xnumMaxStd.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.xnumMaxStd.Location = New System.Drawing.Point(408, 360)
        Me.xnumMaxStd.Name = "xnumMaxStd"
        Me.xnumMaxStd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.xnumMaxStd.Properties.DisplayFormat.FormatString = "n1"
        Me.xnumMaxStd.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.xnumMaxStd.Properties.EditFormat.FormatString = "n1"
        Me.xnumMaxStd.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.xnumMaxStd.Properties.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.xnumMaxStd.Properties.MaxValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.xnumMaxStd.Size = New System.Drawing.Size(72, 22)
        Me.xnumMaxStd.TabIndex = 56
        '
        'lblPersentile
        '
        Me.lblPersentile.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblPersentile.BackColor = System.Drawing.Color.Transparent
        Me.lblPersentile.Location = New System.Drawing.Point(0, 408)
        Me.lblPersentile.Name = "lblPersentile"
        Me.lblPersentile.Size = New System.Drawing.Size(488, 16)
        Me.lblPersentile.TabIndex = 57
        Me.lblPersentile.Tag = "skip"
        Me.lblPersentile.Text = "0% of Animals"
        Me.lblPersentile.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label16.BackColor = System.Drawing.Color.DarkGreen
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(408, 384)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(72, 24)
        Me.Label16.TabIndex = 59
        Me.Label16.Tag = "160"
        Me.Label16.Text = "% <"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.DarkGreen
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(8, 384)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(72, 24)
        Me.Label17.TabIndex = 58
        Me.Label17.Tag = "159"
        Me.Label17.Text = "% >"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'xnumMaxPersentile
        '
        Me.xnumMaxPersentile.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.xnumMaxPersentile.EditValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.xnumMaxPersentile.Location = New System.Drawing.Point(408, 408)
        Me.xnumMaxPersentile.Name = "xnumMaxPersentile"
        Me.xnumMaxPersentile.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.xnumMaxPersentile.Properties.IsFloatValue = False
        Me.xnumMaxPersentile.Properties.Mask.EditMask = "N00"
        Me.xnumMaxPersentile.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.xnumMaxPersentile.Size = New System.Drawing.Size(72, 22)
        Me.xnumMaxPersentile.TabIndex = 61
        '
        'xnumMinPersentile
        '
        Me.xnumMinPersentile.EditValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.xnumMinPersentile.Location = New System.Drawing.Point(8, 408)
        Me.xnumMinPersentile.Name = "xnumMinPersentile"
        Me.xnumMinPersentile.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.xnumMinPersentile.Properties.IsFloatValue = False
        Me.xnumMinPersentile.Properties.Mask.EditMask = "N00"
        Me.xnumMinPersentile.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.xnumMinPersentile.Size = New System.Drawing.Size(72, 20)
        Me.xnumMinPersentile.TabIndex = 60
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(0, 344)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(488, 16)
        Me.Label5.TabIndex = 62
        Me.Label5.Tag = "161"
        Me.Label5.Text = "Breeding Values in Range"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'xnumOptimal
        '
        Me.xnumOptimal.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.xnumOptimal.Location = New System.Drawing.Point(8, 256)
        Me.xnumOptimal.Name = "xnumOptimal"
        Me.xnumOptimal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.xnumOptimal.Properties.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.xnumOptimal.Properties.Mask.EditMask = "n1"
        Me.xnumOptimal.Properties.Mask.ShowPlaceHolders = False
        Me.xnumOptimal.Size = New System.Drawing.Size(160, 20)
        Me.xnumOptimal.TabIndex = 64
        '
        'xluPriority
        '
        Me.xluPriority.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.xluPriority.Location = New System.Drawing.Point(272, 48)
        Me.xluPriority.Name = "xluPriority"
        Me.xluPriority.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.xluPriority.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name", "", 39, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.xluPriority.Properties.DataSource = Me.dsPriorities.Lists
        Me.xluPriority.Properties.DisplayMember = "Name"
        Me.xluPriority.Properties.ValueMember = "ID"
        Me.xluPriority.Size = New System.Drawing.Size(208, 22)
        Me.xluPriority.TabIndex = 65
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(240, 741)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(248, 16)
        Me.Label15.TabIndex = 66
        Me.Label15.Tag = "164"
        Me.Label15.Text = "* Females: Active Female Animals"
        '
        'tbOptimal
        '
        Me.tbOptimal.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.tbOptimal.Location = New System.Drawing.Point(208, 240)
        Me.tbOptimal.LookAndFeel.UseDefaultLookAndFeel = False
        Me.tbOptimal.Name = "tbOptimal"
        Me.tbOptimal.Size = New System.Drawing.Size(272, 32)
        Me.tbOptimal.TabIndex = 67
        '
        'PanelControl7
        '
        Me.PanelControl7.Appearance.BackColor = System.Drawing.Color.DeepPink
        Me.PanelControl7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.PanelControl7.Appearance.Options.UseBackColor = True
        Me.PanelControl7.Appearance.Options.UseForeColor = True
        Me.PanelControl7.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl7.Location = New System.Drawing.Point(240, 539)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(32, 8)
        Me.PanelControl7.TabIndex = 68
        '
        'PanelControl8
        '
        Me.PanelControl8.Appearance.BackColor = System.Drawing.Color.Maroon
        Me.PanelControl8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.PanelControl8.Appearance.Options.UseBackColor = True
        Me.PanelControl8.Appearance.Options.UseForeColor = True
        Me.PanelControl8.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl8.Location = New System.Drawing.Point(8, 587)
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Size = New System.Drawing.Size(32, 8)
        Me.PanelControl8.TabIndex = 69
        '
        'PanelControl9
        '
        Me.PanelControl9.Appearance.BackColor = System.Drawing.Color.Green
        Me.PanelControl9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.PanelControl9.Appearance.Options.UseBackColor = True
        Me.PanelControl9.Appearance.Options.UseForeColor = True
        Me.PanelControl9.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl9.Location = New System.Drawing.Point(8, 539)
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Size = New System.Drawing.Size(32, 8)
        Me.PanelControl9.TabIndex = 70
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(8, 128)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(176, 16)
        Me.Label18.TabIndex = 71
        Me.Label18.Tag = "151"
        Me.Label18.Text = "Active Females Average:"
        '
        'Label19
        '
        Me.Label19.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(256, 104)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(176, 16)
        Me.Label19.TabIndex = 72
        Me.Label19.Tag = "152"
        Me.Label19.Text = "Breed Average:"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(48, 536)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(176, 16)
        Me.Label20.TabIndex = 73
        Me.Label20.Tag = "156"
        Me.Label20.Text = "Breeding Objective"
        '
        'PanelControl10
        '
        Me.PanelControl10.Appearance.BackColor = System.Drawing.Color.Blue
        Me.PanelControl10.Appearance.ForeColor = System.Drawing.Color.Black
        Me.PanelControl10.Appearance.Options.UseBackColor = True
        Me.PanelControl10.Appearance.Options.UseForeColor = True
        Me.PanelControl10.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl10.Location = New System.Drawing.Point(240, 563)
        Me.PanelControl10.Name = "PanelControl10"
        Me.PanelControl10.Size = New System.Drawing.Size(32, 8)
        Me.PanelControl10.TabIndex = 74
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(8, 152)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(176, 16)
        Me.Label21.TabIndex = 75
        Me.Label21.Tag = "266"
        Me.Label21.Text = "Standard Deviation"
        '
        'Label22
        '
        Me.Label22.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(0, 528)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(488, 1)
        Me.Label22.TabIndex = 76
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(192, 248)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox3.TabIndex = 78
        Me.PictureBox3.TabStop = False
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.Black
        Me.PanelControl1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.Appearance.Options.UseForeColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PanelControl1.Location = New System.Drawing.Point(168, 256)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(32, 2)
        Me.PanelControl1.TabIndex = 77
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(192, 296)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox4.TabIndex = 80
        Me.PictureBox4.TabStop = False
        '
        'PanelControl2
        '
        Me.PanelControl2.Appearance.BackColor = System.Drawing.Color.Black
        Me.PanelControl2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.PanelControl2.Appearance.Options.UseBackColor = True
        Me.PanelControl2.Appearance.Options.UseForeColor = True
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PanelControl2.Location = New System.Drawing.Point(168, 304)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(32, 2)
        Me.PanelControl2.TabIndex = 79
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(0, 176)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(488, 1)
        Me.Label2.TabIndex = 81
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(48, 584)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(176, 16)
        Me.Label6.TabIndex = 82
        Me.Label6.Tag = "152"
        Me.Label6.Text = "Breed Average:"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(280, 536)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(176, 16)
        Me.Label7.TabIndex = 83
        Me.Label7.Tag = "151"
        Me.Label7.Text = "Active Females Average:"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(280, 560)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(176, 16)
        Me.Label11.TabIndex = 84
        Me.Label11.Tag = "266"
        Me.Label11.Text = "Standard Deviation"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(8, 104)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(176, 16)
        Me.Label23.TabIndex = 85
        Me.Label23.Tag = "365"
        Me.Label23.Text = "Herd Average (ARC)"
        '
        'lblPHerdAvg
        '
        Me.lblPHerdAvg.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPHerdAvg.ForeColor = System.Drawing.Color.Black
        Me.lblPHerdAvg.Location = New System.Drawing.Point(184, 104)
        Me.lblPHerdAvg.Name = "lblPHerdAvg"
        Me.lblPHerdAvg.Size = New System.Drawing.Size(56, 16)
        Me.lblPHerdAvg.TabIndex = 86
        Me.lblPHerdAvg.Text = "0"
        Me.lblPHerdAvg.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(48, 560)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(176, 16)
        Me.Label24.TabIndex = 88
        Me.Label24.Tag = "365"
        Me.Label24.Text = "Herd Average (ARC)"
        '
        'PanelControl3
        '
        Me.PanelControl3.Appearance.BackColor = System.Drawing.Color.Black
        Me.PanelControl3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.PanelControl3.Appearance.Options.UseBackColor = True
        Me.PanelControl3.Appearance.Options.UseForeColor = True
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl3.Location = New System.Drawing.Point(8, 563)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(32, 8)
        Me.PanelControl3.TabIndex = 87
        '
        'xchkWarn
        '
        Me.xchkWarn.Location = New System.Drawing.Point(272, 72)
        Me.xchkWarn.Name = "xchkWarn"
        Me.xchkWarn.Properties.Caption = "Only Show Warning"
        Me.xchkWarn.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.xchkWarn.Size = New System.Drawing.Size(208, 22)
        Me.xchkWarn.TabIndex = 89
        Me.xchkWarn.Tag = "394"
        '
        'xucTraitDistribution
        '
        Me.Appearance.BackColor = System.Drawing.Color.Wheat
        Me.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.Controls.Add(Me.xchkWarn)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.lblPHerdAvg)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.PanelControl5)
        Me.Controls.Add(Me.panAll)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.xchkInclude)
        Me.Controls.Add(Me.PanelControl6)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.PanelControl10)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.PanelControl9)
        Me.Controls.Add(Me.PanelControl8)
        Me.Controls.Add(Me.PanelControl7)
        Me.Controls.Add(Me.tbOptimal)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.xluPriority)
        Me.Controls.Add(Me.xnumOptimal)
        Me.Controls.Add(Me.xnumMaxPersentile)
        Me.Controls.Add(Me.xnumMinPersentile)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.xnumMaxStd)
        Me.Controls.Add(Me.xnumMinStd)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.tbMax)
        Me.Controls.Add(Me.tbMin)
        Me.Controls.Add(Me.lblPBreedAvg)
        Me.Controls.Add(Me.lblPMax)
        Me.Controls.Add(Me.lblPMin)
        Me.Controls.Add(Me.lblPStd)
        Me.Controls.Add(Me.lblPAvg)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblTraitName)
        Me.Controls.Add(Me.lblMax)
        Me.Controls.Add(Me.lblMin)
        Me.Controls.Add(Me.picSourceMax)
        Me.Controls.Add(Me.picSourceMin)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PanelControl4)
        Me.Controls.Add(Me.xnumMin)
        Me.Controls.Add(Me.xnumMax)
        Me.Controls.Add(Me.lblOptimal1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.picLinkMax)
        Me.Controls.Add(Me.picLinkMin)
        Me.Controls.Add(Me.panSelect)
        Me.Controls.Add(Me.lblPersentile)
        Me.Controls.Add(Me.Label5)
        Me.Name = "xucTraitDistribution"
        Me.Size = New System.Drawing.Size(488, 765)
        CType(Me.xnumMax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xnumMin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panAll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSourceMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSourceMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLinkMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLinkMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xchkInclude.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsPriorities, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xnumMinStd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xnumMaxStd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xnumMaxPersentile.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xnumMinPersentile.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xnumOptimal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xluPriority.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xchkWarn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
