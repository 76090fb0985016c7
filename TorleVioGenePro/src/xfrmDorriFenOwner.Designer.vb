<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class xfrmDorriFenOwner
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
    Friend WithEvents xluOwner As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents xchkUseEBVIndexes As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents xchkEmptyHerd As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents xbtnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dsOwners As TorleVio.GenePro.dsLists

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.xluOwner = New DevExpress.XtraEditors.LookUpEdit()
        Me.xchkUseEBVIndexes = New DevExpress.XtraEditors.CheckEdit()
        Me.xchkEmptyHerd = New DevExpress.XtraEditors.CheckEdit()
        Me.xbtnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.dsOwners = New TorleVio.GenePro.dsLists()
        CType(Me.xluOwner.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xchkUseEBVIndexes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xchkEmptyHerd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsOwners, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(384, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Tag = "485"
        Me.Label1.Text = "Owner or breeder of the herd's animals:"
        '
        'xluOwner
        '
        Me.xluOwner.Location = New System.Drawing.Point(8, 24)
        Me.xluOwner.Name = "xluOwner"
        Me.xluOwner.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.xluOwner.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name", "Name")})
        Me.xluOwner.Properties.DataSource = Me.dsOwners.Lists
        Me.xluOwner.Properties.DisplayMember = "Name"
        Me.xluOwner.Properties.NullText = "-"
        Me.xluOwner.Properties.ValueMember = "ID"
        Me.xluOwner.Size = New System.Drawing.Size(384, 22)
        Me.xluOwner.TabIndex = 1
        '
        'xchkUseEBVIndexes
        '
        Me.xchkUseEBVIndexes.Location = New System.Drawing.Point(8, 56)
        Me.xchkUseEBVIndexes.Name = "xchkUseEBVIndexes"
        Me.xchkUseEBVIndexes.Properties.Caption = "Use EBV indexes"
        Me.xchkUseEBVIndexes.Size = New System.Drawing.Size(384, 20)
        Me.xchkUseEBVIndexes.TabIndex = 2
        Me.xchkUseEBVIndexes.Tag = "486"
        '
        'xchkEmptyHerd
        '
        Me.xchkEmptyHerd.Location = New System.Drawing.Point(8, 80)
        Me.xchkEmptyHerd.Name = "xchkEmptyHerd"
        Me.xchkEmptyHerd.Properties.Caption = "Empty the herd before syncing"
        Me.xchkEmptyHerd.Size = New System.Drawing.Size(384, 20)
        Me.xchkEmptyHerd.TabIndex = 3
        Me.xchkEmptyHerd.Tag = "487"
        '
        'xbtnOK
        '
        Me.xbtnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.xbtnOK.Location = New System.Drawing.Point(272, 112)
        Me.xbtnOK.Name = "xbtnOK"
        Me.xbtnOK.Size = New System.Drawing.Size(120, 32)
        Me.xbtnOK.TabIndex = 4
        Me.xbtnOK.Tag = "264"
        Me.xbtnOK.Text = "OK"
        '
        'dsOwners
        '
        Me.dsOwners.DataSetName = "dsLists"
        Me.dsOwners.Locale = New System.Globalization.CultureInfo("en-ZA")
        '
        'xfrmDorriFenOwner
        '
        Me.AcceptButton = Me.xbtnOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.ClientSize = New System.Drawing.Size(400, 152)
        Me.Controls.Add(Me.xbtnOK)
        Me.Controls.Add(Me.xchkEmptyHerd)
        Me.Controls.Add(Me.xchkUseEBVIndexes)
        Me.Controls.Add(Me.xluOwner)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "xfrmDorriFenOwner"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "484"
        Me.Text = "Select Owner"
        CType(Me.xluOwner.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xchkUseEBVIndexes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xchkEmptyHerd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsOwners, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
