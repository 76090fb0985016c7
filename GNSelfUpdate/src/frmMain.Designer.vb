<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.xtxtFolder = New System.Windows.Forms.TextBox()
        Me.xbtnBrowse = New System.Windows.Forms.Button()
        Me.xbtnExit = New System.Windows.Forms.Button()
        Me.xbtnInstall = New System.Windows.Forms.Button()
        Me.fb = New System.Windows.Forms.FolderBrowserDialog()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lblSearch = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lbl1
        '
        Me.lbl1.AutoSize = True
        Me.lbl1.Enabled = False
        Me.lbl1.Location = New System.Drawing.Point(16, 11)
        Me.lbl1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(274, 16)
        Me.lbl1.TabIndex = 0
        Me.lbl1.Text = "DorriFen GENETICS Installation Directory:"
        '
        'xtxtFolder
        '
        Me.xtxtFolder.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xtxtFolder.Enabled = False
        Me.xtxtFolder.Location = New System.Drawing.Point(16, 31)
        Me.xtxtFolder.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.xtxtFolder.Name = "xtxtFolder"
        Me.xtxtFolder.Size = New System.Drawing.Size(645, 22)
        Me.xtxtFolder.TabIndex = 1
        '
        'xbtnBrowse
        '
        Me.xbtnBrowse.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xbtnBrowse.Enabled = False
        Me.xbtnBrowse.Location = New System.Drawing.Point(663, 31)
        Me.xbtnBrowse.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.xbtnBrowse.Name = "xbtnBrowse"
        Me.xbtnBrowse.Size = New System.Drawing.Size(120, 25)
        Me.xbtnBrowse.TabIndex = 2
        Me.xbtnBrowse.Text = "Browse..."
        Me.xbtnBrowse.UseVisualStyleBackColor = True
        '
        'xbtnExit
        '
        Me.xbtnExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xbtnExit.Location = New System.Drawing.Point(663, 124)
        Me.xbtnExit.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.xbtnExit.Name = "xbtnExit"
        Me.xbtnExit.Size = New System.Drawing.Size(120, 38)
        Me.xbtnExit.TabIndex = 3
        Me.xbtnExit.Text = "Exit"
        Me.xbtnExit.UseVisualStyleBackColor = True
        '
        'xbtnInstall
        '
        Me.xbtnInstall.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xbtnInstall.Enabled = False
        Me.xbtnInstall.Location = New System.Drawing.Point(535, 124)
        Me.xbtnInstall.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.xbtnInstall.Name = "xbtnInstall"
        Me.xbtnInstall.Size = New System.Drawing.Size(120, 38)
        Me.xbtnInstall.TabIndex = 4
        Me.xbtnInstall.Text = "Install Update"
        Me.xbtnInstall.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'lblSearch
        '
        Me.lblSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSearch.ForeColor = System.Drawing.Color.Red
        Me.lblSearch.Location = New System.Drawing.Point(16, 71)
        Me.lblSearch.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSearch.Name = "lblSearch"
        Me.lblSearch.Size = New System.Drawing.Size(767, 38)
        Me.lblSearch.TabIndex = 5
        Me.lblSearch.Text = "Searching for DorriFen GENETICS Installation..."
        Me.lblSearch.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(799, 171)
        Me.Controls.Add(Me.lblSearch)
        Me.Controls.Add(Me.xbtnInstall)
        Me.Controls.Add(Me.xbtnExit)
        Me.Controls.Add(Me.xbtnBrowse)
        Me.Controls.Add(Me.xtxtFolder)
        Me.Controls.Add(Me.lbl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Install DorriFen GENETICS Update (.NET 4.8)"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl1 As Label
    Friend WithEvents xtxtFolder As TextBox
    Friend WithEvents xbtnBrowse As Button
    Friend WithEvents xbtnExit As Button
    Friend WithEvents xbtnInstall As Button
    Friend WithEvents fb As FolderBrowserDialog
    Friend WithEvents Timer1 As Timer
    Friend WithEvents lblSearch As Label
End Class
