<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class xfrmSelectGroup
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
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(xfrmSelectGroup))
        Me.xchkBirthdate = New DevExpress.XtraEditors.CheckEdit()
        Me.xchkStatus = New DevExpress.XtraEditors.CheckEdit()
        Me.xchkGroup = New DevExpress.XtraEditors.CheckEdit()
        Me.xluGroup = New DevExpress.XtraEditors.LookUpEdit()
        Me.dsGroups = New TorleVio.GenePro.dsLists()
        Me.xluStatus = New DevExpress.XtraEditors.LookUpEdit()
        Me.dsStatus = New TorleVio.GenePro.dsLists()
        Me.xdtFrom = New DevExpress.XtraEditors.DateEdit()
        Me.xdtTo = New DevExpress.XtraEditors.DateEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.xbtnExit = New DevExpress.XtraEditors.SimpleButton()
        Me.xbtnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.xchkPolicyRunAnimals = New DevExpress.XtraEditors.CheckEdit()
        Me.dsPolicyRuns = New TorleVio.GenePro.dsBreedPolicies()
        Me.xluPolicyRun = New DevExpress.XtraEditors.LookUpEdit()
        Me.xchkPairedPolicyRun = New DevExpress.XtraEditors.CheckEdit()
        Me.xluPairedPolicyRun = New DevExpress.XtraEditors.LookUpEdit()
        Me.xluUnpaired = New DevExpress.XtraEditors.LookUpEdit()
        Me.xchkUnpaired = New DevExpress.XtraEditors.CheckEdit()
        Me.xchkBreedingBulls = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.xchkBirthdate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xchkStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xchkGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xluGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsGroups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xluStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xdtFrom.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xdtFrom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xdtTo.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xdtTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xchkPolicyRunAnimals.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsPolicyRuns, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xluPolicyRun.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xchkPairedPolicyRun.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xluPairedPolicyRun.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xluUnpaired.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xchkUnpaired.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xchkBreedingBulls.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'xchkBirthdate
        '
        Me.xchkBirthdate.Location = New System.Drawing.Point(7, 14)
        Me.xchkBirthdate.Name = "xchkBirthdate"
        Me.xchkBirthdate.Properties.Caption = "Filter by Birthdate"
        Me.xchkBirthdate.Size = New System.Drawing.Size(280, 19)
        Me.xchkBirthdate.TabIndex = 0
        Me.xchkBirthdate.Tag = "278"
        '
        'xchkStatus
        '
        Me.xchkStatus.Location = New System.Drawing.Point(7, 70)
        Me.xchkStatus.Name = "xchkStatus"
        Me.xchkStatus.Properties.Caption = "Filter by Status"
        Me.xchkStatus.Size = New System.Drawing.Size(300, 19)
        Me.xchkStatus.TabIndex = 4
        Me.xchkStatus.Tag = "280"
        '
        'xchkGroup
        '
        Me.xchkGroup.Location = New System.Drawing.Point(7, 126)
        Me.xchkGroup.Name = "xchkGroup"
        Me.xchkGroup.Properties.Caption = "Filter by Group"
        Me.xchkGroup.Size = New System.Drawing.Size(300, 19)
        Me.xchkGroup.TabIndex = 6
        Me.xchkGroup.Tag = "281"
        '
        'xluGroup
        '
        Me.xluGroup.Location = New System.Drawing.Point(27, 147)
        Me.xluGroup.Name = "xluGroup"
        Me.xluGroup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.xluGroup.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Code", "", 35, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.xluGroup.Properties.DataSource = Me.dsGroups.Lists
        Me.xluGroup.Properties.DisplayMember = "Code"
        Me.xluGroup.Properties.NullText = "-"
        Me.xluGroup.Properties.ValueMember = "Code"
        Me.xluGroup.Size = New System.Drawing.Size(280, 20)
        Me.xluGroup.TabIndex = 7
        '
        'dsGroups
        '
        Me.dsGroups.DataSetName = "dsLists"
        Me.dsGroups.Locale = New System.Globalization.CultureInfo("en-ZA")
        Me.dsGroups.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'xluStatus
        '
        Me.xluStatus.Location = New System.Drawing.Point(27, 91)
        Me.xluStatus.Name = "xluStatus"
        Me.xluStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.xluStatus.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Code", "", 35, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.xluStatus.Properties.DataSource = Me.dsStatus.Lists
        Me.xluStatus.Properties.DisplayMember = "Code"
        Me.xluStatus.Properties.NullText = "-"
        Me.xluStatus.Properties.ValueMember = "Code"
        Me.xluStatus.Size = New System.Drawing.Size(280, 20)
        Me.xluStatus.TabIndex = 5
        '
        'dsStatus
        '
        Me.dsStatus.DataSetName = "dsLists"
        Me.dsStatus.Locale = New System.Globalization.CultureInfo("en-ZA")
        Me.dsStatus.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'xdtFrom
        '
        Me.xdtFrom.EditValue = New Date(2008, 8, 12, 0, 0, 0, 0)
        Me.xdtFrom.Location = New System.Drawing.Point(27, 35)
        Me.xdtFrom.Name = "xdtFrom"
        Me.xdtFrom.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.xdtFrom.Properties.DisplayFormat.FormatString = "dd MMM yyyy"
        Me.xdtFrom.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.xdtFrom.Properties.EditFormat.FormatString = "dd/MM/yyyy"
        Me.xdtFrom.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.xdtFrom.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.xdtFrom.Size = New System.Drawing.Size(106, 20)
        Me.xdtFrom.TabIndex = 1
        '
        'xdtTo
        '
        Me.xdtTo.EditValue = New Date(2008, 8, 12, 0, 0, 0, 0)
        Me.xdtTo.Location = New System.Drawing.Point(200, 35)
        Me.xdtTo.Name = "xdtTo"
        Me.xdtTo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.xdtTo.Properties.DisplayFormat.FormatString = "dd MMM yyyy"
        Me.xdtTo.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.xdtTo.Properties.EditFormat.FormatString = "dd/MM/yyyy"
        Me.xdtTo.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.xdtTo.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.xdtTo.Size = New System.Drawing.Size(107, 20)
        Me.xdtTo.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(133, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 21)
        Me.Label1.TabIndex = 2
        Me.Label1.Tag = "279"
        Me.Label1.Text = "to"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'xbtnExit
        '
        Me.xbtnExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xbtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.xbtnExit.Image = CType(resources.GetObject("xbtnExit.Image"), System.Drawing.Image)
        Me.xbtnExit.Location = New System.Drawing.Point(401, 357)
        Me.xbtnExit.Name = "xbtnExit"
        Me.xbtnExit.Size = New System.Drawing.Size(119, 35)
        Me.xbtnExit.TabIndex = 13
        Me.xbtnExit.Tag = "40"
        Me.xbtnExit.Text = "Exit"
        '
        'xbtnSave
        '
        Me.xbtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xbtnSave.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.xbtnSave.Image = CType(resources.GetObject("xbtnSave.Image"), System.Drawing.Image)
        Me.xbtnSave.Location = New System.Drawing.Point(401, 315)
        Me.xbtnSave.Name = "xbtnSave"
        Me.xbtnSave.Size = New System.Drawing.Size(120, 35)
        Me.xbtnSave.TabIndex = 12
        Me.xbtnSave.Tag = "282"
        Me.xbtnSave.Text = "Select Animals"
        '
        'xchkPolicyRunAnimals
        '
        Me.xchkPolicyRunAnimals.Location = New System.Drawing.Point(7, 182)
        Me.xchkPolicyRunAnimals.Name = "xchkPolicyRunAnimals"
        Me.xchkPolicyRunAnimals.Properties.Caption = "Filter by Mating Run Animals"
        Me.xchkPolicyRunAnimals.Size = New System.Drawing.Size(300, 19)
        Me.xchkPolicyRunAnimals.TabIndex = 8
        Me.xchkPolicyRunAnimals.Tag = "322"
        '
        'dsPolicyRuns
        '
        Me.dsPolicyRuns.DataSetName = "dsBreedPolicies"
        Me.dsPolicyRuns.Locale = New System.Globalization.CultureInfo("en-ZA")
        Me.dsPolicyRuns.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'xluPolicyRun
        '
        Me.xluPolicyRun.Location = New System.Drawing.Point(27, 203)
        Me.xluPolicyRun.Name = "xluPolicyRun"
        Me.xluPolicyRun.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.xluPolicyRun.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name", "Name", 80, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Modified", "Modified", 50, DevExpress.Utils.FormatType.DateTime, "dd/MM/yyyy", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.xluPolicyRun.Properties.DataSource = Me.dsPolicyRuns.BreedPolicies
        Me.xluPolicyRun.Properties.DisplayMember = "Name"
        Me.xluPolicyRun.Properties.NullText = "-"
        Me.xluPolicyRun.Properties.PopupWidth = 350
        Me.xluPolicyRun.Properties.ValueMember = "ID"
        Me.xluPolicyRun.Size = New System.Drawing.Size(280, 20)
        Me.xluPolicyRun.TabIndex = 9
        '
        'xchkPairedPolicyRun
        '
        Me.xchkPairedPolicyRun.Location = New System.Drawing.Point(7, 238)
        Me.xchkPairedPolicyRun.Name = "xchkPairedPolicyRun"
        Me.xchkPairedPolicyRun.Properties.Caption = "Filter by Paired Mating Run Animals"
        Me.xchkPairedPolicyRun.Size = New System.Drawing.Size(300, 19)
        Me.xchkPairedPolicyRun.TabIndex = 10
        Me.xchkPairedPolicyRun.Tag = "323"
        '
        'xluPairedPolicyRun
        '
        Me.xluPairedPolicyRun.Location = New System.Drawing.Point(27, 259)
        Me.xluPairedPolicyRun.Name = "xluPairedPolicyRun"
        Me.xluPairedPolicyRun.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.xluPairedPolicyRun.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name", "Name", 80, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Modified", "Modified", 50, DevExpress.Utils.FormatType.DateTime, "dd/MM/yyyy", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.xluPairedPolicyRun.Properties.DataSource = Me.dsPolicyRuns.BreedPolicies
        Me.xluPairedPolicyRun.Properties.DisplayMember = "Name"
        Me.xluPairedPolicyRun.Properties.NullText = "-"
        Me.xluPairedPolicyRun.Properties.PopupWidth = 350
        Me.xluPairedPolicyRun.Properties.ValueMember = "ID"
        Me.xluPairedPolicyRun.Size = New System.Drawing.Size(280, 20)
        Me.xluPairedPolicyRun.TabIndex = 11
        '
        'xluUnpaired
        '
        Me.xluUnpaired.Location = New System.Drawing.Point(27, 315)
        Me.xluUnpaired.Name = "xluUnpaired"
        Me.xluUnpaired.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.xluUnpaired.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name", "Name", 80, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Modified", "Modified", 50, DevExpress.Utils.FormatType.DateTime, "dd/MM/yyyy", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.xluUnpaired.Properties.DataSource = Me.dsPolicyRuns.BreedPolicies
        Me.xluUnpaired.Properties.DisplayMember = "Name"
        Me.xluUnpaired.Properties.NullText = "-"
        Me.xluUnpaired.Properties.PopupWidth = 350
        Me.xluUnpaired.Properties.ValueMember = "ID"
        Me.xluUnpaired.Size = New System.Drawing.Size(280, 20)
        Me.xluUnpaired.TabIndex = 15
        '
        'xchkUnpaired
        '
        Me.xchkUnpaired.Location = New System.Drawing.Point(7, 294)
        Me.xchkUnpaired.Name = "xchkUnpaired"
        Me.xchkUnpaired.Properties.Caption = "Filter by Unpaired Mating Run Animals"
        Me.xchkUnpaired.Size = New System.Drawing.Size(300, 19)
        Me.xchkUnpaired.TabIndex = 14
        Me.xchkUnpaired.Tag = "324"
        '
        'xchkBreedingBulls
        '
        Me.xchkBreedingBulls.Location = New System.Drawing.Point(7, 350)
        Me.xchkBreedingBulls.Name = "xchkBreedingBulls"
        Me.xchkBreedingBulls.Properties.Caption = "Breedings Bulls (Herd Sires)"
        Me.xchkBreedingBulls.Size = New System.Drawing.Size(300, 19)
        Me.xchkBreedingBulls.TabIndex = 16
        Me.xchkBreedingBulls.Tag = "401"
        '
        'xfrmSelectGroup
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.ClientSize = New System.Drawing.Size(530, 397)
        Me.Controls.Add(Me.xchkBreedingBulls)
        Me.Controls.Add(Me.xluUnpaired)
        Me.Controls.Add(Me.xchkUnpaired)
        Me.Controls.Add(Me.xluPairedPolicyRun)
        Me.Controls.Add(Me.xchkPairedPolicyRun)
        Me.Controls.Add(Me.xluPolicyRun)
        Me.Controls.Add(Me.xchkPolicyRunAnimals)
        Me.Controls.Add(Me.xbtnExit)
        Me.Controls.Add(Me.xbtnSave)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.xdtTo)
        Me.Controls.Add(Me.xdtFrom)
        Me.Controls.Add(Me.xluStatus)
        Me.Controls.Add(Me.xluGroup)
        Me.Controls.Add(Me.xchkGroup)
        Me.Controls.Add(Me.xchkStatus)
        Me.Controls.Add(Me.xchkBirthdate)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "xfrmSelectGroup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "277"
        Me.Text = "Select Group of Animals"
        CType(Me.xchkBirthdate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xchkStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xchkGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xluGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsGroups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xluStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xdtFrom.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xdtFrom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xdtTo.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xdtTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xchkPolicyRunAnimals.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsPolicyRuns, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xluPolicyRun.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xchkPairedPolicyRun.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xluPairedPolicyRun.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xluUnpaired.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xchkUnpaired.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xchkBreedingBulls.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents xbtnExit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xbtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xchkBirthdate As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents xchkStatus As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents xchkGroup As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents xluGroup As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents xluStatus As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents xdtFrom As DevExpress.XtraEditors.DateEdit
    Friend WithEvents xdtTo As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dsStatus As dsLists
    Friend WithEvents dsGroups As dsLists
    Friend WithEvents dsPolicyRuns As dsBreedPolicies
    Friend WithEvents xchkPolicyRunAnimals As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents xluPolicyRun As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents xchkPairedPolicyRun As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents xluPairedPolicyRun As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents xluUnpaired As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents xchkUnpaired As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents xchkBreedingBulls As DevExpress.XtraEditors.CheckEdit
End Class
