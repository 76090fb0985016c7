Imports CrystalDecisions

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class xfrmReportExport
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

    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents xchkDiskFile As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents xchkEMail As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents xbtnExit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xbtnExport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xgrEMail As DevExpress.XtraEditors.GroupControl
    Friend WithEvents xgrDiskFile As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents rdoPDF As System.Windows.Forms.RadioButton
    Friend WithEvents rdoWord As System.Windows.Forms.RadioButton
    Friend WithEvents rdoExcel As System.Windows.Forms.RadioButton
    Friend WithEvents rdoRich As System.Windows.Forms.RadioButton
    Friend WithEvents rdoHTML32 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoHTML40 As System.Windows.Forms.RadioButton
    Friend WithEvents xbtnBrowse As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xtxtFileName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents sf As System.Windows.Forms.SaveFileDialog
    Friend WithEvents xchkHTMLNav As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents xchkHTMLPages As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents xtxtMessage As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents xtxtSubject As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents xtxtAddr As DevExpress.XtraEditors.TextEdit
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(xfrmReportExport))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.xchkHTMLNav = New DevExpress.XtraEditors.CheckEdit()
        Me.xchkHTMLPages = New DevExpress.XtraEditors.CheckEdit()
        Me.rdoHTML40 = New System.Windows.Forms.RadioButton()
        Me.rdoHTML32 = New System.Windows.Forms.RadioButton()
        Me.rdoRich = New System.Windows.Forms.RadioButton()
        Me.rdoExcel = New System.Windows.Forms.RadioButton()
        Me.rdoWord = New System.Windows.Forms.RadioButton()
        Me.rdoPDF = New System.Windows.Forms.RadioButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.xchkEMail = New DevExpress.XtraEditors.CheckEdit()
        Me.xchkDiskFile = New DevExpress.XtraEditors.CheckEdit()
        Me.xbtnExit = New DevExpress.XtraEditors.SimpleButton()
        Me.xbtnExport = New DevExpress.XtraEditors.SimpleButton()
        Me.xgrEMail = New DevExpress.XtraEditors.GroupControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.xtxtAddr = New DevExpress.XtraEditors.TextEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.xtxtMessage = New DevExpress.XtraEditors.MemoEdit()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.xtxtSubject = New DevExpress.XtraEditors.TextEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.xgrDiskFile = New DevExpress.XtraEditors.GroupControl()
        Me.xbtnBrowse = New DevExpress.XtraEditors.SimpleButton()
        Me.xtxtFileName = New DevExpress.XtraEditors.TextEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.sf = New System.Windows.Forms.SaveFileDialog()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.xchkHTMLNav.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xchkHTMLPages.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.xchkEMail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xchkDiskFile.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xgrEMail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xgrEMail.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.xtxtAddr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xtxtMessage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xtxtSubject.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xgrDiskFile, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xgrDiskFile.SuspendLayout()
        CType(Me.xtxtFileName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl1.Appearance.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.xchkHTMLNav)
        Me.GroupControl1.Controls.Add(Me.xchkHTMLPages)
        Me.GroupControl1.Controls.Add(Me.rdoHTML40)
        Me.GroupControl1.Controls.Add(Me.rdoHTML32)
        Me.GroupControl1.Controls.Add(Me.rdoRich)
        Me.GroupControl1.Controls.Add(Me.rdoExcel)
        Me.GroupControl1.Controls.Add(Me.rdoWord)
        Me.GroupControl1.Controls.Add(Me.rdoPDF)
        Me.GroupControl1.Location = New System.Drawing.Point(7, 91)
        Me.GroupControl1.LookAndFeel.SkinName = "Coffee"
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(166, 446)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "File Format"
        '
        'xchkHTMLNav
        '
        Me.xchkHTMLNav.Location = New System.Drawing.Point(7, 196)
        Me.xchkHTMLNav.Name = "xchkHTMLNav"
        Me.xchkHTMLNav.Properties.Caption = "HTML Page Navigator"
        Me.xchkHTMLNav.Size = New System.Drawing.Size(153, 19)
        Me.xchkHTMLNav.TabIndex = 7
        '
        'xchkHTMLPages
        '
        Me.xchkHTMLPages.Location = New System.Drawing.Point(7, 175)
        Me.xchkHTMLPages.Name = "xchkHTMLPages"
        Me.xchkHTMLPages.Properties.Caption = "HTML Seperate Pages"
        Me.xchkHTMLPages.Size = New System.Drawing.Size(153, 19)
        Me.xchkHTMLPages.TabIndex = 6
        '
        'rdoHTML40
        '
        Me.rdoHTML40.Location = New System.Drawing.Point(7, 147)
        Me.rdoHTML40.Name = "rdoHTML40"
        Me.rdoHTML40.Size = New System.Drawing.Size(153, 21)
        Me.rdoHTML40.TabIndex = 5
        Me.rdoHTML40.Text = "HTML 4.0"
        '
        'rdoHTML32
        '
        Me.rdoHTML32.Location = New System.Drawing.Point(7, 126)
        Me.rdoHTML32.Name = "rdoHTML32"
        Me.rdoHTML32.Size = New System.Drawing.Size(153, 21)
        Me.rdoHTML32.TabIndex = 4
        Me.rdoHTML32.Text = "HTML 3.2"
        '
        'rdoRich
        '
        Me.rdoRich.Location = New System.Drawing.Point(7, 70)
        Me.rdoRich.Name = "rdoRich"
        Me.rdoRich.Size = New System.Drawing.Size(153, 21)
        Me.rdoRich.TabIndex = 2
        Me.rdoRich.Text = "Rich Text"
        '
        'rdoExcel
        '
        Me.rdoExcel.Location = New System.Drawing.Point(7, 91)
        Me.rdoExcel.Name = "rdoExcel"
        Me.rdoExcel.Size = New System.Drawing.Size(153, 21)
        Me.rdoExcel.TabIndex = 3
        Me.rdoExcel.Text = "Microsoft Excel"
        '
        'rdoWord
        '
        Me.rdoWord.Location = New System.Drawing.Point(7, 49)
        Me.rdoWord.Name = "rdoWord"
        Me.rdoWord.Size = New System.Drawing.Size(153, 21)
        Me.rdoWord.TabIndex = 1
        Me.rdoWord.Text = "Microsoft Word"
        '
        'rdoPDF
        '
        Me.rdoPDF.Checked = True
        Me.rdoPDF.Location = New System.Drawing.Point(7, 28)
        Me.rdoPDF.Name = "rdoPDF"
        Me.rdoPDF.Size = New System.Drawing.Size(153, 21)
        Me.rdoPDF.TabIndex = 0
        Me.rdoPDF.TabStop = True
        Me.rdoPDF.Text = "PDF"
        '
        'GroupControl2
        '
        Me.GroupControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl2.Appearance.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.Controls.Add(Me.xchkEMail)
        Me.GroupControl2.Controls.Add(Me.xchkDiskFile)
        Me.GroupControl2.Location = New System.Drawing.Point(7, 7)
        Me.GroupControl2.LookAndFeel.SkinName = "Coffee"
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(166, 77)
        Me.GroupControl2.TabIndex = 0
        Me.GroupControl2.Text = "Destination"
        '
        'xchkEMail
        '
        Me.xchkEMail.Location = New System.Drawing.Point(7, 49)
        Me.xchkEMail.Name = "xchkEMail"
        Me.xchkEMail.Properties.Caption = " E-Mail"
        Me.xchkEMail.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.xchkEMail.Size = New System.Drawing.Size(146, 19)
        Me.xchkEMail.TabIndex = 1
        '
        'xchkDiskFile
        '
        Me.xchkDiskFile.EditValue = True
        Me.xchkDiskFile.Location = New System.Drawing.Point(7, 28)
        Me.xchkDiskFile.Name = "xchkDiskFile"
        Me.xchkDiskFile.Properties.Caption = " Disk File"
        Me.xchkDiskFile.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.xchkDiskFile.Size = New System.Drawing.Size(146, 19)
        Me.xchkDiskFile.TabIndex = 0
        '
        'xbtnExit
        '
        Me.xbtnExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xbtnExit.Image = CType(resources.GetObject("xbtnExit.Image"), System.Drawing.Image)
        Me.xbtnExit.Location = New System.Drawing.Point(692, 502)
        Me.xbtnExit.Name = "xbtnExit"
        Me.xbtnExit.Size = New System.Drawing.Size(93, 35)
        Me.xbtnExit.TabIndex = 5
        Me.xbtnExit.Text = "Exit"
        '
        'xbtnExport
        '
        Me.xbtnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xbtnExport.Image = CType(resources.GetObject("xbtnExport.Image"), System.Drawing.Image)
        Me.xbtnExport.Location = New System.Drawing.Point(592, 502)
        Me.xbtnExport.Name = "xbtnExport"
        Me.xbtnExport.Size = New System.Drawing.Size(93, 35)
        Me.xbtnExport.TabIndex = 4
        Me.xbtnExport.Text = "Export"
        '
        'xgrEMail
        '
        Me.xgrEMail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xgrEMail.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.xgrEMail.Appearance.Options.UseFont = True
        Me.xgrEMail.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.xgrEMail.AppearanceCaption.Options.UseFont = True
        Me.xgrEMail.Controls.Add(Me.XtraTabControl1)
        Me.xgrEMail.Enabled = False
        Me.xgrEMail.Location = New System.Drawing.Point(180, 91)
        Me.xgrEMail.LookAndFeel.SkinName = "Coffee"
        Me.xgrEMail.Name = "xgrEMail"
        Me.xgrEMail.Size = New System.Drawing.Size(605, 404)
        Me.xgrEMail.TabIndex = 3
        Me.xgrEMail.Text = "E-Mail Options"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(2, 22)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage2
        Me.XtraTabControl1.Size = New System.Drawing.Size(601, 380)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage2})
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.xtxtAddr)
        Me.XtraTabPage2.Controls.Add(Me.Label3)
        Me.XtraTabPage2.Controls.Add(Me.xtxtMessage)
        Me.XtraTabPage2.Controls.Add(Me.lblMessage)
        Me.XtraTabPage2.Controls.Add(Me.xtxtSubject)
        Me.XtraTabPage2.Controls.Add(Me.Label1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(594, 351)
        Me.XtraTabPage2.Text = "Message:"
        '
        'xtxtAddr
        '
        Me.xtxtAddr.EditValue = ""
        Me.xtxtAddr.Location = New System.Drawing.Point(7, 21)
        Me.xtxtAddr.Name = "xtxtAddr"
        Me.xtxtAddr.Size = New System.Drawing.Size(584, 20)
        Me.xtxtAddr.TabIndex = 25
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(7, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(577, 21)
        Me.Label3.TabIndex = 24
        Me.Label3.Text = "Send To:"
        '
        'xtxtMessage
        '
        Me.xtxtMessage.EditValue = ""
        Me.xtxtMessage.Location = New System.Drawing.Point(7, 105)
        Me.xtxtMessage.Name = "xtxtMessage"
        Me.xtxtMessage.Size = New System.Drawing.Size(584, 175)
        Me.xtxtMessage.TabIndex = 23
        '
        'lblMessage
        '
        Me.lblMessage.Location = New System.Drawing.Point(7, 91)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(577, 21)
        Me.lblMessage.TabIndex = 22
        Me.lblMessage.Text = "Message:"
        '
        'xtxtSubject
        '
        Me.xtxtSubject.EditValue = ""
        Me.xtxtSubject.Location = New System.Drawing.Point(7, 63)
        Me.xtxtSubject.Name = "xtxtSubject"
        Me.xtxtSubject.Size = New System.Drawing.Size(584, 20)
        Me.xtxtSubject.TabIndex = 21
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(7, 49)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(577, 21)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Subject:"
        '
        'xgrDiskFile
        '
        Me.xgrDiskFile.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.xgrDiskFile.Appearance.Options.UseFont = True
        Me.xgrDiskFile.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.xgrDiskFile.AppearanceCaption.Options.UseFont = True
        Me.xgrDiskFile.Controls.Add(Me.xbtnBrowse)
        Me.xgrDiskFile.Controls.Add(Me.xtxtFileName)
        Me.xgrDiskFile.Controls.Add(Me.Label2)
        Me.xgrDiskFile.Location = New System.Drawing.Point(180, 7)
        Me.xgrDiskFile.LookAndFeel.SkinName = "Coffee"
        Me.xgrDiskFile.Name = "xgrDiskFile"
        Me.xgrDiskFile.Size = New System.Drawing.Size(605, 77)
        Me.xgrDiskFile.TabIndex = 2
        Me.xgrDiskFile.Text = "Disk File Options"
        '
        'xbtnBrowse
        '
        Me.xbtnBrowse.Location = New System.Drawing.Point(568, 42)
        Me.xbtnBrowse.Name = "xbtnBrowse"
        Me.xbtnBrowse.Size = New System.Drawing.Size(27, 21)
        Me.xbtnBrowse.TabIndex = 2
        Me.xbtnBrowse.Text = "..."
        '
        'xtxtFileName
        '
        Me.xtxtFileName.EditValue = "C:\Export.PDF"
        Me.xtxtFileName.Location = New System.Drawing.Point(7, 42)
        Me.xtxtFileName.Name = "xtxtFileName"
        Me.xtxtFileName.Size = New System.Drawing.Size(561, 20)
        Me.xtxtFileName.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(7, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(260, 21)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "File Name:"
        '
        'sf
        '
        Me.sf.DefaultExt = "pdf"
        Me.sf.OverwritePrompt = False
        '
        'xfrmReportExport
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.ClientSize = New System.Drawing.Size(792, 540)
        Me.Controls.Add(Me.xgrDiskFile)
        Me.Controls.Add(Me.xgrEMail)
        Me.Controls.Add(Me.xbtnExport)
        Me.Controls.Add(Me.xbtnExit)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "xfrmReportExport"
        Me.Text = "Export Crystal Report"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.xchkHTMLNav.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xchkHTMLPages.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.xchkEMail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xchkDiskFile.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xgrEMail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xgrEMail.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.xtxtAddr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xtxtMessage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xtxtSubject.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xgrDiskFile, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xgrDiskFile.ResumeLayout(False)
        CType(Me.xtxtFileName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
