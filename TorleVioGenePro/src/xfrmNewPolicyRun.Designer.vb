<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class xfrmNewPolicyRun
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

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents xchkDuplicate As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents dsPolicyRuns As TorleVio.GenePro.dsBreedPolicies
    Friend WithEvents xluPolicyRun As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents xbtnExit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xtxtName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents xbtnOK As DevExpress.XtraEditors.SimpleButton

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(xfrmNewPolicyRun))
        Me.Label1 = New System.Windows.Forms.Label
        Me.xtxtName = New DevExpress.XtraEditors.TextEdit
        Me.xchkDuplicate = New DevExpress.XtraEditors.CheckEdit
        Me.dsPolicyRuns = New TorleVio.GenePro.dsBreedPolicies
        Me.xluPolicyRun = New DevExpress.XtraEditors.LookUpEdit
        Me.xbtnExit = New DevExpress.XtraEditors.SimpleButton
        Me.xbtnOK = New DevExpress.XtraEditors.SimpleButton
        CType(Me.xtxtName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xchkDuplicate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsPolicyRuns, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xluPolicyRun.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(7, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(320, 21)
        Me.Label1.TabIndex = 0
        Me.Label1.Tag = "172"
        Me.Label1.Text = "Name of Policy Run:"
        '
        'xtxtName
        '
        Me.xtxtName.EditValue = ""
        Me.xtxtName.Location = New System.Drawing.Point(7, 21)
        Me.xtxtName.Name = "xtxtName"
        Me.xtxtName.Size = New System.Drawing.Size(320, 20)
        Me.xtxtName.TabIndex = 1
        '
        'xchkDuplicate
        '
        Me.xchkDuplicate.Location = New System.Drawing.Point(7, 49)
        Me.xchkDuplicate.Name = "xchkDuplicate"
        Me.xchkDuplicate.Properties.Caption = "Duplicate Existing Policy Run:"
        Me.xchkDuplicate.Size = New System.Drawing.Size(320, 19)
        Me.xchkDuplicate.TabIndex = 2
        Me.xchkDuplicate.Tag = "263"
        '
        'dsPolicyRuns
        '
        Me.dsPolicyRuns.DataSetName = "dsBreedPolicies"
        Me.dsPolicyRuns.Locale = New System.Globalization.CultureInfo("en-ZA")
        Me.dsPolicyRuns.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'xluPolicyRun
        '
        Me.xluPolicyRun.Location = New System.Drawing.Point(7, 70)
        Me.xluPolicyRun.Name = "xluPolicyRun"
        Me.xluPolicyRun.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.xluPolicyRun.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name", "Name", 80, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Modified", "Modified", 50, DevExpress.Utils.FormatType.DateTime, "dd/MM/yyyy", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.xluPolicyRun.Properties.DataSource = Me.dsPolicyRuns.BreedPolicies
        Me.xluPolicyRun.Properties.DisplayMember = "Name"
        Me.xluPolicyRun.Properties.NullText = "-"
        Me.xluPolicyRun.Properties.PopupWidth = 350
        Me.xluPolicyRun.Properties.ValueMember = "ID"
        Me.xluPolicyRun.Size = New System.Drawing.Size(320, 20)
        Me.xluPolicyRun.TabIndex = 3
        '
        'xbtnExit
        '
        Me.xbtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.xbtnExit.Image = CType(resources.GetObject("xbtnExit.Image"), System.Drawing.Image)
        Me.xbtnExit.Location = New System.Drawing.Point(306, 125)
        Me.xbtnExit.Name = "xbtnExit"
        Me.xbtnExit.Size = New System.Drawing.Size(87, 35)
        Me.xbtnExit.TabIndex = 5
        Me.xbtnExit.Tag = "265"
        Me.xbtnExit.Text = "Cancel"
        '
        'xbtnOK
        '
        Me.xbtnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xbtnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.xbtnOK.Enabled = False
        Me.xbtnOK.Image = CType(resources.GetObject("xbtnOK.Image"), System.Drawing.Image)
        Me.xbtnOK.Location = New System.Drawing.Point(207, 127)
        Me.xbtnOK.Name = "xbtnOK"
        Me.xbtnOK.Size = New System.Drawing.Size(93, 35)
        Me.xbtnOK.TabIndex = 4
        Me.xbtnOK.Tag = "264"
        Me.xbtnOK.Text = "OK"
        '
        'xfrmNewPolicyRun
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.ClientSize = New System.Drawing.Size(400, 172)
        Me.Controls.Add(Me.xbtnOK)
        Me.Controls.Add(Me.xbtnExit)
        Me.Controls.Add(Me.xluPolicyRun)
        Me.Controls.Add(Me.xchkDuplicate)
        Me.Controls.Add(Me.xtxtName)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "xfrmNewPolicyRun"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "261"
        Me.Text = "New Policy Run"
        CType(Me.xtxtName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xchkDuplicate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsPolicyRuns, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xluPolicyRun.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
