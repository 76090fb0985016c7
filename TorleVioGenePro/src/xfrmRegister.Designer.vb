<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class xfrmRegister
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
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents xbtnExit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xbtnRegister As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xtxtRegUser As DevExpress.XtraEditors.TextEdit
    Friend WithEvents xtxtRegCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblMyCode As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents xtxtRegDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(xfrmRegister))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblMyCode = New System.Windows.Forms.Label()
        Me.xtxtRegUser = New DevExpress.XtraEditors.TextEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.xtxtRegCode = New DevExpress.XtraEditors.TextEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.xbtnExit = New DevExpress.XtraEditors.SimpleButton()
        Me.xbtnRegister = New DevExpress.XtraEditors.SimpleButton()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.xtxtRegDate = New DevExpress.XtraEditors.TextEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.xtxtRegUser.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xtxtRegCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xtxtRegDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(7, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(220, 14)
        Me.Label1.TabIndex = 0
        Me.Label1.Tag = "109"
        Me.Label1.Text = "Computor Identification Code:"
        '
        'lblMyCode
        '
        Me.lblMyCode.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMyCode.Location = New System.Drawing.Point(7, 21)
        Me.lblMyCode.Name = "lblMyCode"
        Me.lblMyCode.Size = New System.Drawing.Size(213, 28)
        Me.lblMyCode.TabIndex = 1
        Me.lblMyCode.Text = "1234567890"
        Me.lblMyCode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'xtxtRegUser
        '
        Me.xtxtRegUser.EditValue = ""
        Me.xtxtRegUser.Location = New System.Drawing.Point(7, 81)
        Me.xtxtRegUser.Name = "xtxtRegUser"
        Me.xtxtRegUser.Properties.MaxLength = 50
        Me.xtxtRegUser.Size = New System.Drawing.Size(213, 20)
        Me.xtxtRegUser.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(7, 67)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(220, 14)
        Me.Label4.TabIndex = 5
        Me.Label4.Tag = "111"
        Me.Label4.Text = "Registered User: *"
        '
        'xtxtRegCode
        '
        Me.xtxtRegCode.EditValue = ""
        Me.xtxtRegCode.Location = New System.Drawing.Point(7, 131)
        Me.xtxtRegCode.Name = "xtxtRegCode"
        Me.xtxtRegCode.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.xtxtRegCode.Properties.MaxLength = 50
        Me.xtxtRegCode.Size = New System.Drawing.Size(126, 20)
        Me.xtxtRegCode.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(7, 117)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(133, 14)
        Me.Label5.TabIndex = 7
        Me.Label5.Tag = "112"
        Me.Label5.Text = "Registration Code:"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(227, 7)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 154)
        Me.Label6.TabIndex = 2
        Me.Label6.Tag = "114"
        Me.Label6.Text = "* NOTE: These fields are compulsary and can only be entered once!"
        '
        'xbtnExit
        '
        Me.xbtnExit.Image = CType(resources.GetObject("xbtnExit.Image"), System.Drawing.Image)
        Me.xbtnExit.Location = New System.Drawing.Point(227, 175)
        Me.xbtnExit.Name = "xbtnExit"
        Me.xbtnExit.Size = New System.Drawing.Size(120, 35)
        Me.xbtnExit.TabIndex = 13
        Me.xbtnExit.Tag = "44"
        Me.xbtnExit.Text = "Exit"
        '
        'xbtnRegister
        '
        Me.xbtnRegister.Appearance.Options.UseTextOptions = True
        Me.xbtnRegister.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.xbtnRegister.Image = CType(resources.GetObject("xbtnRegister.Image"), System.Drawing.Image)
        Me.xbtnRegister.Location = New System.Drawing.Point(7, 175)
        Me.xbtnRegister.Name = "xbtnRegister"
        Me.xbtnRegister.Size = New System.Drawing.Size(213, 35)
        Me.xbtnRegister.TabIndex = 12
        Me.xbtnRegister.Tag = "115"
        Me.xbtnRegister.Text = "Register / Renew Registration"
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Font = New System.Drawing.Font("Tahoma", 7.8!)
        Me.Panel3.Location = New System.Drawing.Point(7, 168)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(340, 1)
        Me.Panel3.TabIndex = 21
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(147, 117)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(73, 14)
        Me.Label7.TabIndex = 10
        Me.Label7.Tag = "113"
        Me.Label7.Text = "Access:"
        '
        'xtxtRegDate
        '
        Me.xtxtRegDate.EditValue = ""
        Me.xtxtRegDate.Location = New System.Drawing.Point(147, 131)
        Me.xtxtRegDate.Name = "xtxtRegDate"
        Me.xtxtRegDate.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.xtxtRegDate.Properties.MaxLength = 50
        Me.xtxtRegDate.Size = New System.Drawing.Size(73, 20)
        Me.xtxtRegDate.TabIndex = 11
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(133, 131)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(14, 21)
        Me.Label2.TabIndex = 9
        Me.Label2.Tag = "116"
        Me.Label2.Text = "-"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'xfrmRegister
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.ClientSize = New System.Drawing.Size(354, 223)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.xtxtRegDate)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.xbtnRegister)
        Me.Controls.Add(Me.xbtnExit)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.xtxtRegCode)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.xtxtRegUser)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblMyCode)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "xfrmRegister"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "108"
        Me.Text = "GenePro Registration"
        CType(Me.xtxtRegUser.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xtxtRegCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xtxtRegDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
