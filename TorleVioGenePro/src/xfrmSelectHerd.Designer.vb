<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class xfrmSelectHerd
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

    Friend WithEvents panBottum As System.Windows.Forms.Panel
    Friend WithEvents xbtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xbtnExit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents xluHerd As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents dsHerds As TorleVio.GenePro.dsLists

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(xfrmSelectHerd))
        Me.panBottum = New System.Windows.Forms.Panel()
        Me.xbtnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.xbtnExit = New DevExpress.XtraEditors.SimpleButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.xluHerd = New DevExpress.XtraEditors.LookUpEdit()
        Me.dsHerds = New TorleVio.GenePro.dsLists()
        Me.panBottum.SuspendLayout()
        CType(Me.xluHerd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsHerds, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'panBottum
        '
        Me.panBottum.BackColor = System.Drawing.Color.Maroon
        Me.panBottum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panBottum.Controls.Add(Me.xbtnSave)
        Me.panBottum.Controls.Add(Me.xbtnExit)
        Me.panBottum.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.panBottum.Location = New System.Drawing.Point(0, 148)
        Me.panBottum.Name = "panBottum"
        Me.panBottum.Size = New System.Drawing.Size(408, 32)
        Me.panBottum.TabIndex = 3
        '
        'xbtnSave
        '
        Me.xbtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xbtnSave.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.xbtnSave.Image = CType(resources.GetObject("xbtnSave.Image"), System.Drawing.Image)
        Me.xbtnSave.Location = New System.Drawing.Point(186, 0)
        Me.xbtnSave.Name = "xbtnSave"
        Me.xbtnSave.Size = New System.Drawing.Size(107, 30)
        Me.xbtnSave.TabIndex = 0
        Me.xbtnSave.Tag = "381"
        Me.xbtnSave.Text = "Activate"
        '
        'xbtnExit
        '
        Me.xbtnExit.Dock = System.Windows.Forms.DockStyle.Right
        Me.xbtnExit.Image = CType(resources.GetObject("xbtnExit.Image"), System.Drawing.Image)
        Me.xbtnExit.Location = New System.Drawing.Point(300, 0)
        Me.xbtnExit.Name = "xbtnExit"
        Me.xbtnExit.Size = New System.Drawing.Size(106, 30)
        Me.xbtnExit.TabIndex = 1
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
        Me.Label4.Size = New System.Drawing.Size(408, 35)
        Me.Label4.TabIndex = 0
        Me.Label4.Tag = "379"
        Me.Label4.Text = "This window is used to select in which herd you want to work."
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(7, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(193, 14)
        Me.Label1.TabIndex = 1
        Me.Label1.Tag = "380"
        Me.Label1.Text = "Herd:"
        '
        'xluHerd
        '
        Me.xluHerd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xluHerd.Location = New System.Drawing.Point(7, 56)
        Me.xluHerd.Name = "xluHerd"
        Me.xluHerd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.xluHerd.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name", "Name")})
        Me.xluHerd.Properties.DataSource = Me.dsHerds.Lists
        Me.xluHerd.Properties.DisplayMember = "Name"
        Me.xluHerd.Properties.NullText = "-"
        Me.xluHerd.Properties.ValueMember = "ID"
        Me.xluHerd.Size = New System.Drawing.Size(394, 20)
        Me.xluHerd.TabIndex = 2
        '
        'dsHerds
        '
        Me.dsHerds.DataSetName = "dsLists"
        Me.dsHerds.Locale = New System.Globalization.CultureInfo("en-ZA")
        Me.dsHerds.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'xfrmSelectHerd
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.ClientSize = New System.Drawing.Size(408, 180)
        Me.Controls.Add(Me.xluHerd)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.panBottum)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "xfrmSelectHerd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "376"
        Me.Text = "Change Active Herd"
        Me.panBottum.ResumeLayout(False)
        CType(Me.xluHerd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsHerds, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
