<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class xfrmAbout
  Inherits DevExpress.XtraEditors.XtraForm

  'Form overrides dispose to clean up the component list.
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    If disposing Then
      If Not (components Is Nothing) Then
        components.Dispose()
      End If
    End If
    MyBase.Dispose(disposing)
  End Sub
  Friend WithEvents txtLicence As DevExpress.XtraEditors.MemoEdit
  Friend WithEvents m As DevExpress.XtraEditors.MemoEdit
  Friend WithEvents lbl1 As System.Windows.Forms.Label

  'Required by the Windows Form Designer
  Private components As System.ComponentModel.IContainer
  Friend WithEvents xbtnClose As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents Panel1 As System.Windows.Forms.Panel
  Friend WithEvents xlnkLicence As System.Windows.Forms.LinkLabel


  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.  
  'Do not modify it using the code editor.
  Friend WithEvents xhl As DevExpress.XtraEditors.HyperLinkEdit
  Friend WithEvents web As System.Windows.Forms.LinkLabel
  Friend WithEvents Label3 As System.Windows.Forms.Label
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents MruEdit1 As DevExpress.XtraEditors.MRUEdit
  Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
  Friend WithEvents lblVer As System.Windows.Forms.Label
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(xfrmAbout))
    Me.txtLicence = New DevExpress.XtraEditors.MemoEdit()
    Me.m = New DevExpress.XtraEditors.MemoEdit()
    Me.lbl1 = New System.Windows.Forms.Label()
    Me.xbtnClose = New DevExpress.XtraEditors.SimpleButton()
    Me.Panel1 = New System.Windows.Forms.Panel()
    Me.xlnkLicence = New System.Windows.Forms.LinkLabel()
    Me.xhl = New DevExpress.XtraEditors.HyperLinkEdit()
    Me.web = New System.Windows.Forms.LinkLabel()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.lblVer = New System.Windows.Forms.Label()
    Me.MruEdit1 = New DevExpress.XtraEditors.MRUEdit()
    Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
    CType(Me.txtLicence.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.m.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.xhl.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.MruEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'txtLicence
    '
    Me.txtLicence.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.txtLicence.EditValue = resources.GetString("txtLicence.EditValue")
    Me.txtLicence.Location = New System.Drawing.Point(7, 247)
    Me.txtLicence.Name = "txtLicence"
    Me.txtLicence.Properties.ReadOnly = True
    Me.txtLicence.Size = New System.Drawing.Size(601, 204)
    Me.txtLicence.TabIndex = 22
    Me.txtLicence.Visible = False
    '
    'm
    '
    Me.m.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.m.EditValue = ""
    Me.m.Location = New System.Drawing.Point(7, 247)
    Me.m.Name = "m"
    Me.m.Properties.ReadOnly = True
    Me.m.Size = New System.Drawing.Size(601, 204)
    Me.m.TabIndex = 14
    '
    'lbl1
    '
    Me.lbl1.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl1.Location = New System.Drawing.Point(6, 230)
    Me.lbl1.Name = "lbl1"
    Me.lbl1.Size = New System.Drawing.Size(260, 21)
    Me.lbl1.TabIndex = 16
    Me.lbl1.Tag = "165"
    Me.lbl1.Text = "Copyright, Indemnity && Recognitions:"
    '
    'xbtnClose
    '
    Me.xbtnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.xbtnClose.Image = CType(resources.GetObject("xbtnClose.Image"), System.Drawing.Image)
    Me.xbtnClose.Location = New System.Drawing.Point(501, 458)
    Me.xbtnClose.Name = "xbtnClose"
    Me.xbtnClose.Size = New System.Drawing.Size(107, 28)
    Me.xbtnClose.TabIndex = 12
    Me.xbtnClose.Tag = "44"
    Me.xbtnClose.Text = "Exit"
    '
    'Panel1
    '
    Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel1.Location = New System.Drawing.Point(7, 458)
    Me.Panel1.Name = "Panel1"
    Me.Panel1.Size = New System.Drawing.Size(488, 1)
    Me.Panel1.TabIndex = 19
    '
    'xlnkLicence
    '
    Me.xlnkLicence.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.xlnkLicence.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
    Me.xlnkLicence.Location = New System.Drawing.Point(487, 223)
    Me.xlnkLicence.Name = "xlnkLicence"
    Me.xlnkLicence.Size = New System.Drawing.Size(120, 21)
    Me.xlnkLicence.TabIndex = 21
    Me.xlnkLicence.TabStop = True
    Me.xlnkLicence.Tag = "167"
    Me.xlnkLicence.Text = "View Licence"
    Me.xlnkLicence.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'xhl
    '
    Me.xhl.EditValue = "HyperLinkEdit1"
    Me.xhl.Location = New System.Drawing.Point(159, 227)
    Me.xhl.Name = "xhl"
    Me.xhl.Size = New System.Drawing.Size(107, 20)
    Me.xhl.TabIndex = 20
    Me.xhl.Visible = False
    '
    'web
    '
    Me.web.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.web.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
    Me.web.Location = New System.Drawing.Point(40, 465)
    Me.web.Name = "web"
    Me.web.Size = New System.Drawing.Size(267, 21)
    Me.web.TabIndex = 15
    Me.web.TabStop = True
    Me.web.Text = "http://www.dorrifen.example"
    '
    'Label3
    '
    Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.Label3.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3.Location = New System.Drawing.Point(7, 465)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(33, 21)
    Me.Label3.TabIndex = 18
    Me.Label3.Tag = "166"
    Me.Label3.Text = "web:"
    '
    'Label1
    '
    Me.Label1.Location = New System.Drawing.Point(7, 209)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(413, 21)
    Me.Label1.TabIndex = 17
    Me.Label1.Tag = "162"
    Me.Label1.Text = "Development by RallaNix CC"
    '
    'lblVer
    '
    Me.lblVer.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblVer.Location = New System.Drawing.Point(3, 187)
    Me.lblVer.Name = "lblVer"
    Me.lblVer.Size = New System.Drawing.Size(413, 28)
    Me.lblVer.TabIndex = 13
    Me.lblVer.Text = "DorriFen [Genetics] v"
    '
    'MruEdit1
    '
    Me.MruEdit1.Location = New System.Drawing.Point(0, 0)
    Me.MruEdit1.Name = "MruEdit1"
    Me.MruEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
    Me.MruEdit1.Size = New System.Drawing.Size(100, 20)
    Me.MruEdit1.TabIndex = 23
    Me.MruEdit1.Visible = False
    '
    'PictureEdit1
    '
    Me.PictureEdit1.EditValue = My.Resources.Resources.Genetics_600x172
    Me.PictureEdit1.Location = New System.Drawing.Point(7, 3)
    Me.PictureEdit1.Name = "PictureEdit1"
    Me.PictureEdit1.Size = New System.Drawing.Size(600, 181)
    Me.PictureEdit1.TabIndex = 24
    '
    'xfrmAbout
    '
    Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
    Me.ClientSize = New System.Drawing.Size(615, 489)
    Me.Controls.Add(Me.PictureEdit1)
    Me.Controls.Add(Me.MruEdit1)
    Me.Controls.Add(Me.txtLicence)
    Me.Controls.Add(Me.m)
    Me.Controls.Add(Me.lbl1)
    Me.Controls.Add(Me.xbtnClose)
    Me.Controls.Add(Me.Panel1)
    Me.Controls.Add(Me.xlnkLicence)
    Me.Controls.Add(Me.xhl)
    Me.Controls.Add(Me.web)
    Me.Controls.Add(Me.Label3)
    Me.Controls.Add(Me.Label1)
    Me.Controls.Add(Me.lblVer)
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "xfrmAbout"
    Me.Text = "About DorriFen [Genetics] (TM)"
    CType(Me.txtLicence.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.m.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.xhl.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.MruEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub
End Class
