<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmShowCrystal
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents xbtnEmail As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xbtnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents crMain As CrystalDecisions.Windows.Forms.CrystalReportViewer

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents xbtnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShowCrystal))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.xbtnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.xbtnEmail = New DevExpress.XtraEditors.SimpleButton()
        Me.xbtnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.crMain = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.xbtnPrint)
        Me.Panel1.Controls.Add(Me.xbtnEmail)
        Me.Panel1.Controls.Add(Me.xbtnClose)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 500)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(808, 28)
        Me.Panel1.TabIndex = 0
        '
        'xbtnPrint
        '
        Me.xbtnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xbtnPrint.Image = CType(resources.GetObject("xbtnPrint.Image"), System.Drawing.Image)
        Me.xbtnPrint.Location = New System.Drawing.Point(455, 0)
        Me.xbtnPrint.Name = "xbtnPrint"
        Me.xbtnPrint.Size = New System.Drawing.Size(113, 28)
        Me.xbtnPrint.TabIndex = 2
        Me.xbtnPrint.Tag = "147"
        Me.xbtnPrint.Text = "Print"
        '
        'xbtnEmail
        '
        Me.xbtnEmail.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xbtnEmail.Image = CType(resources.GetObject("xbtnEmail.Image"), System.Drawing.Image)
        Me.xbtnEmail.Location = New System.Drawing.Point(575, 0)
        Me.xbtnEmail.Name = "xbtnEmail"
        Me.xbtnEmail.Size = New System.Drawing.Size(113, 28)
        Me.xbtnEmail.TabIndex = 1
        Me.xbtnEmail.Tag = "361"
        Me.xbtnEmail.Text = "Export"
        '
        'xbtnClose
        '
        Me.xbtnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xbtnClose.Image = CType(resources.GetObject("xbtnClose.Image"), System.Drawing.Image)
        Me.xbtnClose.Location = New System.Drawing.Point(695, 0)
        Me.xbtnClose.Name = "xbtnClose"
        Me.xbtnClose.Size = New System.Drawing.Size(113, 28)
        Me.xbtnClose.TabIndex = 0
        Me.xbtnClose.Tag = "40"
        Me.xbtnClose.Text = "Exit"
        '
        'crMain
        '
        Me.crMain.ActiveViewIndex = -1
        Me.crMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.crMain.DisplayGroupTree = False
        Me.crMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crMain.Location = New System.Drawing.Point(0, 0)
        Me.crMain.Name = "crMain"
        Me.crMain.SelectionFormula = ""
        Me.crMain.Size = New System.Drawing.Size(808, 500)
        Me.crMain.TabIndex = 1
        Me.crMain.ViewTimeSelectionFormula = ""
        '
        'CrystalReportViewer1
        '
        Me.CrystalReportViewer1.ActiveViewIndex = -1
        Me.CrystalReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrystalReportViewer1.Location = New System.Drawing.Point(260, 0)
        Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
        Me.CrystalReportViewer1.SelectionFormula = ""
        Me.CrystalReportViewer1.Size = New System.Drawing.Size(120, 21)
        Me.CrystalReportViewer1.TabIndex = 2
        Me.CrystalReportViewer1.ViewTimeSelectionFormula = ""
        '
        'frmShowCrystal
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(808, 528)
        Me.Controls.Add(Me.CrystalReportViewer1)
        Me.Controls.Add(Me.crMain)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmShowCrystal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "1"
        Me.Text = "Report View"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
