<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class xfrmSelectDevisaDB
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
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents xclDBs As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents xluDB As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents xbtnContinue As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dsDBs As TorleVio.GenePro.dsLists
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(xfrmSelectDevisaDB))
        Me.xclDBs = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.dsDBs = New TorleVio.GenePro.dsLists()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.xluDB = New DevExpress.XtraEditors.LookUpEdit()
        Me.xbtnContinue = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.xclDBs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsDBs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xluDB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'xclDBs
        '
        Me.xclDBs.DataSource = Me.dsDBs.Lists
        Me.xclDBs.DisplayMember = "Name"
        Me.xclDBs.ItemHeight = 18
        Me.xclDBs.Location = New System.Drawing.Point(8, 88)
        Me.xclDBs.Name = "xclDBs"
        Me.xclDBs.Size = New System.Drawing.Size(384, 128)
        Me.xclDBs.TabIndex = 3
        Me.xclDBs.ValueMember = "ID"
        '
        'dsDBs
        '
        Me.dsDBs.DataSetName = "dsLists"
        Me.dsDBs.Locale = New System.Globalization.CultureInfo("en-ZA")
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(384, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Tag = "385"
        Me.Label1.Text = "Also Include Animals From *:"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(384, 16)
        Me.Label2.TabIndex = 0
        Me.Label2.Tag = "384"
        Me.Label2.Text = "Animals will be Selected From:"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Italic)
        Me.Label4.Location = New System.Drawing.Point(8, 216)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(384, 56)
        Me.Label4.TabIndex = 4
        Me.Label4.Tag = "386"
        Me.Label4.Text = "* Animals in these additional databasis will only be used to complete pedigrees. " & _
            "You will not be able to breed with these animals."
        '
        'xluDB
        '
        Me.xluDB.Location = New System.Drawing.Point(8, 24)
        Me.xluDB.Name = "xluDB"
        Me.xluDB.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.xluDB.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name", "", 39, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None)})
        Me.xluDB.Properties.DataSource = Me.dsDBs.Lists
        Me.xluDB.Properties.DisplayMember = "Name"
        Me.xluDB.Properties.ValueMember = "ID"
        Me.xluDB.Size = New System.Drawing.Size(384, 22)
        Me.xluDB.TabIndex = 1
        '
        'xbtnContinue
        '
        Me.xbtnContinue.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.xbtnContinue.Location = New System.Drawing.Point(272, 304)
        Me.xbtnContinue.Name = "xbtnContinue"
        Me.xbtnContinue.Size = New System.Drawing.Size(120, 48)
        Me.xbtnContinue.TabIndex = 5
        Me.xbtnContinue.Tag = "387"
        Me.xbtnContinue.Text = "Continue..."
        '
        'xfrmSelectDevisaDB
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.ClientSize = New System.Drawing.Size(400, 364)
        Me.Controls.Add(Me.xbtnContinue)
        Me.Controls.Add(Me.xluDB)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.xclDBs)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "xfrmSelectDevisaDB"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "383"
        Me.Text = "Select DevisaMilk Databank"
        Me.TopMost = True
        CType(Me.xclDBs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsDBs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xluDB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
