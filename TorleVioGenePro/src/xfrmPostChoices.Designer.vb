<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class xfrmPostChoices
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

    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents xbtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xbtnExit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xchkPregnant As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents xchkDel As DevExpress.XtraEditors.CheckEdit
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(xfrmPostChoices))
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.xchkPregnant = New DevExpress.XtraEditors.CheckEdit
        Me.xchkDel = New DevExpress.XtraEditors.CheckEdit
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.xbtnSave = New DevExpress.XtraEditors.SimpleButton
        Me.xbtnExit = New DevExpress.XtraEditors.SimpleButton
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.xchkPregnant.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xchkDel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Green
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(480, 56)
        Me.Label4.TabIndex = 0
        Me.Label4.Tag = "303"
        Me.Label4.Text = "This window is used to export the 3 best bulls and GenePro chosen bull to your he" & _
            "rd management program's database. PLEASE NOTE: No matings are created in your her" & _
            "d management software's database."
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.xchkPregnant)
        Me.GroupControl1.Controls.Add(Me.xchkDel)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 56)
        Me.GroupControl1.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(480, 232)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Tag = "304"
        Me.GroupControl1.Text = "Export Options"
        '
        'xchkPregnant
        '
        Me.xchkPregnant.Location = New System.Drawing.Point(7, 56)
        Me.xchkPregnant.Name = "xchkPregnant"
        Me.xchkPregnant.Properties.Caption = "Do not Export for Pregnant Animals"
        Me.xchkPregnant.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.xchkPregnant.Size = New System.Drawing.Size(380, 22)
        Me.xchkPregnant.TabIndex = 1
        Me.xchkPregnant.Tag = "306"
        '
        'xchkDel
        '
        Me.xchkDel.EditValue = True
        Me.xchkDel.Location = New System.Drawing.Point(7, 28)
        Me.xchkDel.Name = "xchkDel"
        Me.xchkDel.Properties.Caption = "Delete All Existing Bull Choices First"
        Me.xchkDel.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.xchkDel.Size = New System.Drawing.Size(380, 22)
        Me.xchkDel.TabIndex = 0
        Me.xchkDel.Tag = "305"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Maroon
        Me.Panel1.Controls.Add(Me.xbtnSave)
        Me.Panel1.Controls.Add(Me.xbtnExit)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.ForeColor = System.Drawing.Color.Black
        Me.Panel1.Location = New System.Drawing.Point(0, 288)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(480, 36)
        Me.Panel1.TabIndex = 2
        '
        'xbtnSave
        '
        Me.xbtnSave.Appearance.Options.UseTextOptions = True
        Me.xbtnSave.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.xbtnSave.Image = CType(resources.GetObject("xbtnSave.Image"), System.Drawing.Image)
        Me.xbtnSave.Location = New System.Drawing.Point(210, 0)
        Me.xbtnSave.Name = "xbtnSave"
        Me.xbtnSave.Size = New System.Drawing.Size(157, 36)
        Me.xbtnSave.TabIndex = 0
        Me.xbtnSave.Tag = "293"
        Me.xbtnSave.Text = "Export to Management Program"
        '
        'xbtnExit
        '
        Me.xbtnExit.Dock = System.Windows.Forms.DockStyle.Right
        Me.xbtnExit.Image = CType(resources.GetObject("xbtnExit.Image"), System.Drawing.Image)
        Me.xbtnExit.Location = New System.Drawing.Point(373, 0)
        Me.xbtnExit.Name = "xbtnExit"
        Me.xbtnExit.Size = New System.Drawing.Size(107, 36)
        Me.xbtnExit.TabIndex = 1
        Me.xbtnExit.Tag = "44"
        Me.xbtnExit.Text = "Exit"
        '
        'xfrmPostChoices
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.ClientSize = New System.Drawing.Size(480, 324)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label4)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "xfrmPostChoices"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "302"
        Me.Text = "Export Bulls Choices"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.xchkPregnant.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xchkDel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
