<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class xfrmEBVFilterOptions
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
    Friend WithEvents xclTraits As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents xbtnUp As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xbtnDown As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xbtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xbtnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dsTraits As TorleVio.GenePro.dsLists

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.xclTraits = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.xbtnUp = New DevExpress.XtraEditors.SimpleButton()
        Me.xbtnDown = New DevExpress.XtraEditors.SimpleButton()
        Me.xbtnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.xbtnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.dsTraits = New TorleVio.GenePro.dsLists()
        CType(Me.xclTraits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsTraits, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(384, 32)
        Me.Label1.TabIndex = 0
        Me.Label1.Tag = "489"
        Me.Label1.Text = "Tick the traits to show. Up and Down change the order in which they are shown."
        '
        'xclTraits
        '
        Me.xclTraits.DataSource = Me.dsTraits.Lists
        Me.xclTraits.DisplayMember = "Description"
        Me.xclTraits.ItemHeight = 18
        Me.xclTraits.Location = New System.Drawing.Point(8, 40)
        Me.xclTraits.Name = "xclTraits"
        Me.xclTraits.Size = New System.Drawing.Size(304, 320)
        Me.xclTraits.TabIndex = 1
        Me.xclTraits.ValueMember = "ID"
        '
        'xbtnUp
        '
        Me.xbtnUp.Location = New System.Drawing.Point(320, 40)
        Me.xbtnUp.Name = "xbtnUp"
        Me.xbtnUp.Size = New System.Drawing.Size(72, 28)
        Me.xbtnUp.TabIndex = 2
        Me.xbtnUp.Tag = "490"
        Me.xbtnUp.Text = "Up"
        '
        'xbtnDown
        '
        Me.xbtnDown.Location = New System.Drawing.Point(320, 72)
        Me.xbtnDown.Name = "xbtnDown"
        Me.xbtnDown.Size = New System.Drawing.Size(72, 28)
        Me.xbtnDown.TabIndex = 3
        Me.xbtnDown.Tag = "491"
        Me.xbtnDown.Text = "Down"
        '
        'xbtnSave
        '
        Me.xbtnSave.Location = New System.Drawing.Point(192, 368)
        Me.xbtnSave.Name = "xbtnSave"
        Me.xbtnSave.Size = New System.Drawing.Size(96, 30)
        Me.xbtnSave.TabIndex = 4
        Me.xbtnSave.Tag = "127"
        Me.xbtnSave.Text = "Save"
        '
        'xbtnCancel
        '
        Me.xbtnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.xbtnCancel.Location = New System.Drawing.Point(296, 368)
        Me.xbtnCancel.Name = "xbtnCancel"
        Me.xbtnCancel.Size = New System.Drawing.Size(96, 30)
        Me.xbtnCancel.TabIndex = 5
        Me.xbtnCancel.Tag = "265"
        Me.xbtnCancel.Text = "Cancel"
        '
        'dsTraits
        '
        Me.dsTraits.DataSetName = "dsLists"
        Me.dsTraits.Locale = New System.Globalization.CultureInfo("en-ZA")
        '
        'xfrmEBVFilterOptions
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.CancelButton = Me.xbtnCancel
        Me.ClientSize = New System.Drawing.Size(400, 408)
        Me.Controls.Add(Me.xbtnCancel)
        Me.Controls.Add(Me.xbtnSave)
        Me.Controls.Add(Me.xbtnDown)
        Me.Controls.Add(Me.xbtnUp)
        Me.Controls.Add(Me.xclTraits)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "xfrmEBVFilterOptions"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Tag = "488"
        Me.Text = "Traits Shown"
        CType(Me.xclTraits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsTraits, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
