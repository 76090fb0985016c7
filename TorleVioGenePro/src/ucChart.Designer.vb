<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucChart
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.pL = New System.Windows.Forms.Panel
        Me.pR = New System.Windows.Forms.Panel
        Me.pB = New System.Windows.Forms.Panel
        Me.y1 = New System.Windows.Forms.Label
        Me.y2 = New System.Windows.Forms.Label
        Me.y4 = New System.Windows.Forms.Label
        Me.y5 = New System.Windows.Forms.Label
        Me.y3 = New System.Windows.Forms.Label
        Me.x1 = New System.Windows.Forms.Label
        Me.x5 = New System.Windows.Forms.Label
        Me.x4 = New System.Windows.Forms.Label
        Me.x3 = New System.Windows.Forms.Label
        Me.x2 = New System.Windows.Forms.Label
        Me.px5 = New System.Windows.Forms.Panel
        Me.px4 = New System.Windows.Forms.Panel
        Me.px3 = New System.Windows.Forms.Panel
        Me.px2 = New System.Windows.Forms.Panel
        Me.x6 = New System.Windows.Forms.Label
        Me.py2 = New System.Windows.Forms.Panel
        Me.py3 = New System.Windows.Forms.Panel
        Me.py4 = New System.Windows.Forms.Panel
        Me.py5 = New System.Windows.Forms.Panel
        Me.lblL1 = New System.Windows.Forms.Label
        Me.lblL2 = New System.Windows.Forms.Label
        Me.lblL3 = New System.Windows.Forms.Label
        Me.lblL4 = New System.Windows.Forms.Label
        Me.lblL5 = New System.Windows.Forms.Label
        Me.lblL6 = New System.Windows.Forms.Label
        Me.lblL7 = New System.Windows.Forms.Label
        Me.lblL8 = New System.Windows.Forms.Label
        Me.lblL9 = New System.Windows.Forms.Label
        Me.lblL10 = New System.Windows.Forms.Label
        Me.lblL20 = New System.Windows.Forms.Label
        Me.lblL19 = New System.Windows.Forms.Label
        Me.lblL18 = New System.Windows.Forms.Label
        Me.lblL17 = New System.Windows.Forms.Label
        Me.lblL16 = New System.Windows.Forms.Label
        Me.lblL15 = New System.Windows.Forms.Label
        Me.lblL14 = New System.Windows.Forms.Label
        Me.lblL13 = New System.Windows.Forms.Label
        Me.lblL12 = New System.Windows.Forms.Label
        Me.lblL11 = New System.Windows.Forms.Label
        Me.lblL21 = New System.Windows.Forms.Label
        Me.lblL22 = New System.Windows.Forms.Label
        Me.lblL23 = New System.Windows.Forms.Label
        Me.lblL24 = New System.Windows.Forms.Label
        Me.lblL25 = New System.Windows.Forms.Label
        Me.lblL26 = New System.Windows.Forms.Label
        Me.lblL27 = New System.Windows.Forms.Label
        Me.lblL28 = New System.Windows.Forms.Label
        Me.lblL29 = New System.Windows.Forms.Label
        Me.lblL30 = New System.Windows.Forms.Label
        Me.lblL31 = New System.Windows.Forms.Label
        Me.lblL32 = New System.Windows.Forms.Label
        Me.lblL33 = New System.Windows.Forms.Label
        Me.lblL34 = New System.Windows.Forms.Label
        Me.lblL35 = New System.Windows.Forms.Label
        Me.lblL36 = New System.Windows.Forms.Label
        Me.lblL37 = New System.Windows.Forms.Label
        Me.lblL38 = New System.Windows.Forms.Label
        Me.lblL39 = New System.Windows.Forms.Label
        Me.lblL40 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'pL
        '
        Me.pL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pL.Location = New System.Drawing.Point(40, 8)
        Me.pL.Name = "pL"
        Me.pL.Size = New System.Drawing.Size(2, 725)
        Me.pL.TabIndex = 1
        '
        'pR
        '
        Me.pR.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pR.Location = New System.Drawing.Point(640, 8)
        Me.pR.Name = "pR"
        Me.pR.Size = New System.Drawing.Size(2, 725)
        Me.pR.TabIndex = 2
        '
        'pB
        '
        Me.pB.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pB.Location = New System.Drawing.Point(40, 733)
        Me.pB.Name = "pB"
        Me.pB.Size = New System.Drawing.Size(600, 1)
        Me.pB.TabIndex = 3
        '
        'y1
        '
        Me.y1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.y1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.y1.Location = New System.Drawing.Point(0, 717)
        Me.y1.Name = "y1"
        Me.y1.Size = New System.Drawing.Size(40, 16)
        Me.y1.TabIndex = 4
        Me.y1.Text = "0"
        Me.y1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'y2
        '
        Me.y2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.y2.Location = New System.Drawing.Point(0, 56)
        Me.y2.Name = "y2"
        Me.y2.Size = New System.Drawing.Size(40, 16)
        Me.y2.TabIndex = 5
        Me.y2.Text = "0"
        Me.y2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'y4
        '
        Me.y4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.y4.Location = New System.Drawing.Point(0, 24)
        Me.y4.Name = "y4"
        Me.y4.Size = New System.Drawing.Size(40, 16)
        Me.y4.TabIndex = 6
        Me.y4.Text = "0"
        Me.y4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'y5
        '
        Me.y5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.y5.Location = New System.Drawing.Point(0, 8)
        Me.y5.Name = "y5"
        Me.y5.Size = New System.Drawing.Size(40, 16)
        Me.y5.TabIndex = 7
        Me.y5.Text = "1200"
        Me.y5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'y3
        '
        Me.y3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.y3.Location = New System.Drawing.Point(0, 40)
        Me.y3.Name = "y3"
        Me.y3.Size = New System.Drawing.Size(40, 16)
        Me.y3.TabIndex = 8
        Me.y3.Text = "0"
        Me.y3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'x1
        '
        Me.x1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.x1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x1.Location = New System.Drawing.Point(40, 741)
        Me.x1.Name = "x1"
        Me.x1.Size = New System.Drawing.Size(40, 16)
        Me.x1.TabIndex = 9
        Me.x1.Text = "0"
        '
        'x5
        '
        Me.x5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.x5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x5.Location = New System.Drawing.Point(520, 741)
        Me.x5.Name = "x5"
        Me.x5.Size = New System.Drawing.Size(40, 16)
        Me.x5.TabIndex = 10
        Me.x5.Text = "0"
        '
        'x4
        '
        Me.x4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.x4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x4.Location = New System.Drawing.Point(480, 741)
        Me.x4.Name = "x4"
        Me.x4.Size = New System.Drawing.Size(40, 16)
        Me.x4.TabIndex = 11
        Me.x4.Text = "0"
        '
        'x3
        '
        Me.x3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.x3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x3.Location = New System.Drawing.Point(456, 741)
        Me.x3.Name = "x3"
        Me.x3.Size = New System.Drawing.Size(40, 16)
        Me.x3.TabIndex = 12
        Me.x3.Text = "0"
        '
        'x2
        '
        Me.x2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.x2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x2.Location = New System.Drawing.Point(408, 741)
        Me.x2.Name = "x2"
        Me.x2.Size = New System.Drawing.Size(40, 16)
        Me.x2.TabIndex = 13
        Me.x2.Text = "0"
        '
        'px5
        '
        Me.px5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.px5.BackColor = System.Drawing.SystemColors.Desktop
        Me.px5.ForeColor = System.Drawing.Color.OrangeRed
        Me.px5.Location = New System.Drawing.Point(616, 8)
        Me.px5.Name = "px5"
        Me.px5.Size = New System.Drawing.Size(1, 725)
        Me.px5.TabIndex = 14
        '
        'px4
        '
        Me.px4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.px4.BackColor = System.Drawing.SystemColors.Desktop
        Me.px4.ForeColor = System.Drawing.Color.OrangeRed
        Me.px4.Location = New System.Drawing.Point(600, 8)
        Me.px4.Name = "px4"
        Me.px4.Size = New System.Drawing.Size(1, 725)
        Me.px4.TabIndex = 15
        '
        'px3
        '
        Me.px3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.px3.BackColor = System.Drawing.SystemColors.Desktop
        Me.px3.ForeColor = System.Drawing.Color.OrangeRed
        Me.px3.Location = New System.Drawing.Point(584, 8)
        Me.px3.Name = "px3"
        Me.px3.Size = New System.Drawing.Size(1, 725)
        Me.px3.TabIndex = 16
        '
        'px2
        '
        Me.px2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.px2.BackColor = System.Drawing.SystemColors.Desktop
        Me.px2.ForeColor = System.Drawing.Color.OrangeRed
        Me.px2.Location = New System.Drawing.Point(568, 8)
        Me.px2.Name = "px2"
        Me.px2.Size = New System.Drawing.Size(1, 725)
        Me.px2.TabIndex = 17
        '
        'x6
        '
        Me.x6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.x6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x6.Location = New System.Drawing.Point(632, 741)
        Me.x6.Name = "x6"
        Me.x6.Size = New System.Drawing.Size(40, 16)
        Me.x6.TabIndex = 18
        Me.x6.Text = "1200"
        '
        'py2
        '
        Me.py2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.py2.BackColor = System.Drawing.SystemColors.Desktop
        Me.py2.ForeColor = System.Drawing.Color.OrangeRed
        Me.py2.Location = New System.Drawing.Point(40, 717)
        Me.py2.Name = "py2"
        Me.py2.Size = New System.Drawing.Size(600, 1)
        Me.py2.TabIndex = 19
        '
        'py3
        '
        Me.py3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.py3.BackColor = System.Drawing.SystemColors.Desktop
        Me.py3.ForeColor = System.Drawing.Color.OrangeRed
        Me.py3.Location = New System.Drawing.Point(40, 701)
        Me.py3.Name = "py3"
        Me.py3.Size = New System.Drawing.Size(600, 1)
        Me.py3.TabIndex = 20
        '
        'py4
        '
        Me.py4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.py4.BackColor = System.Drawing.SystemColors.Desktop
        Me.py4.ForeColor = System.Drawing.Color.OrangeRed
        Me.py4.Location = New System.Drawing.Point(40, 685)
        Me.py4.Name = "py4"
        Me.py4.Size = New System.Drawing.Size(600, 1)
        Me.py4.TabIndex = 21
        '
        'py5
        '
        Me.py5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.py5.BackColor = System.Drawing.SystemColors.Desktop
        Me.py5.ForeColor = System.Drawing.Color.OrangeRed
        Me.py5.Location = New System.Drawing.Point(40, 669)
        Me.py5.Name = "py5"
        Me.py5.Size = New System.Drawing.Size(600, 1)
        Me.py5.TabIndex = 22
        '
        'lblL1
        '
        Me.lblL1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblL1.AutoSize = True
        Me.lblL1.BackColor = System.Drawing.Color.Transparent
        Me.lblL1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL1.Location = New System.Drawing.Point(680, 8)
        Me.lblL1.Name = "lblL1"
        Me.lblL1.Size = New System.Drawing.Size(49, 13)
        Me.lblL1.TabIndex = 29
        Me.lblL1.Text = "Legend"
        '
        'lblL2
        '
        Me.lblL2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblL2.AutoSize = True
        Me.lblL2.BackColor = System.Drawing.Color.Transparent
        Me.lblL2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL2.Location = New System.Drawing.Point(680, 24)
        Me.lblL2.Name = "lblL2"
        Me.lblL2.Size = New System.Drawing.Size(49, 13)
        Me.lblL2.TabIndex = 30
        Me.lblL2.Text = "Legend"
        Me.lblL2.Visible = False
        '
        'lblL3
        '
        Me.lblL3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblL3.AutoSize = True
        Me.lblL3.BackColor = System.Drawing.Color.Transparent
        Me.lblL3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL3.Location = New System.Drawing.Point(680, 40)
        Me.lblL3.Name = "lblL3"
        Me.lblL3.Size = New System.Drawing.Size(49, 13)
        Me.lblL3.TabIndex = 31
        Me.lblL3.Text = "Legend"
        Me.lblL3.Visible = False
        '
        'lblL4
        '
        Me.lblL4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblL4.AutoSize = True
        Me.lblL4.BackColor = System.Drawing.Color.Transparent
        Me.lblL4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL4.Location = New System.Drawing.Point(680, 56)
        Me.lblL4.Name = "lblL4"
        Me.lblL4.Size = New System.Drawing.Size(49, 13)
        Me.lblL4.TabIndex = 32
        Me.lblL4.Text = "Legend"
        Me.lblL4.Visible = False
        '
        'lblL5
        '
        Me.lblL5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblL5.AutoSize = True
        Me.lblL5.BackColor = System.Drawing.Color.Transparent
        Me.lblL5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL5.Location = New System.Drawing.Point(680, 72)
        Me.lblL5.Name = "lblL5"
        Me.lblL5.Size = New System.Drawing.Size(49, 13)
        Me.lblL5.TabIndex = 33
        Me.lblL5.Text = "Legend"
        Me.lblL5.Visible = False
        '
        'lblL6
        '
        Me.lblL6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblL6.AutoSize = True
        Me.lblL6.BackColor = System.Drawing.Color.Transparent
        Me.lblL6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL6.Location = New System.Drawing.Point(680, 88)
        Me.lblL6.Name = "lblL6"
        Me.lblL6.Size = New System.Drawing.Size(49, 13)
        Me.lblL6.TabIndex = 34
        Me.lblL6.Text = "Legend"
        Me.lblL6.Visible = False
        '
        'lblL7
        '
        Me.lblL7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblL7.AutoSize = True
        Me.lblL7.BackColor = System.Drawing.Color.Transparent
        Me.lblL7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL7.Location = New System.Drawing.Point(680, 104)
        Me.lblL7.Name = "lblL7"
        Me.lblL7.Size = New System.Drawing.Size(49, 13)
        Me.lblL7.TabIndex = 35
        Me.lblL7.Text = "Legend"
        Me.lblL7.Visible = False
        '
        'lblL8
        '
        Me.lblL8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblL8.AutoSize = True
        Me.lblL8.BackColor = System.Drawing.Color.Transparent
        Me.lblL8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL8.Location = New System.Drawing.Point(680, 120)
        Me.lblL8.Name = "lblL8"
        Me.lblL8.Size = New System.Drawing.Size(49, 13)
        Me.lblL8.TabIndex = 36
        Me.lblL8.Text = "Legend"
        Me.lblL8.Visible = False
        '
        'lblL9
        '
        Me.lblL9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblL9.AutoSize = True
        Me.lblL9.BackColor = System.Drawing.Color.Transparent
        Me.lblL9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL9.Location = New System.Drawing.Point(680, 136)
        Me.lblL9.Name = "lblL9"
        Me.lblL9.Size = New System.Drawing.Size(49, 13)
        Me.lblL9.TabIndex = 37
        Me.lblL9.Text = "Legend"
        Me.lblL9.Visible = False
        '
        'lblL10
        '
        Me.lblL10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblL10.AutoSize = True
        Me.lblL10.BackColor = System.Drawing.Color.Transparent
        Me.lblL10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL10.Location = New System.Drawing.Point(680, 152)
        Me.lblL10.Name = "lblL10"
        Me.lblL10.Size = New System.Drawing.Size(49, 13)
        Me.lblL10.TabIndex = 38
        Me.lblL10.Text = "Legend"
        Me.lblL10.Visible = False
        '
        'lblL20
        '
        Me.lblL20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblL20.AutoSize = True
        Me.lblL20.BackColor = System.Drawing.Color.Transparent
        Me.lblL20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL20.Location = New System.Drawing.Point(680, 312)
        Me.lblL20.Name = "lblL20"
        Me.lblL20.Size = New System.Drawing.Size(49, 13)
        Me.lblL20.TabIndex = 48
        Me.lblL20.Text = "Legend"
        Me.lblL20.Visible = False
        '
        'lblL19
        '
        Me.lblL19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblL19.AutoSize = True
        Me.lblL19.BackColor = System.Drawing.Color.Transparent
        Me.lblL19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL19.Location = New System.Drawing.Point(680, 296)
        Me.lblL19.Name = "lblL19"
        Me.lblL19.Size = New System.Drawing.Size(49, 13)
        Me.lblL19.TabIndex = 47
        Me.lblL19.Text = "Legend"
        Me.lblL19.Visible = False
        '
        'lblL18
        '
        Me.lblL18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblL18.AutoSize = True
        Me.lblL18.BackColor = System.Drawing.Color.Transparent
        Me.lblL18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL18.Location = New System.Drawing.Point(680, 280)
        Me.lblL18.Name = "lblL18"
        Me.lblL18.Size = New System.Drawing.Size(49, 13)
        Me.lblL18.TabIndex = 46
        Me.lblL18.Text = "Legend"
        Me.lblL18.Visible = False
        '
        'lblL17
        '
        Me.lblL17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblL17.AutoSize = True
        Me.lblL17.BackColor = System.Drawing.Color.Transparent
        Me.lblL17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL17.Location = New System.Drawing.Point(680, 264)
        Me.lblL17.Name = "lblL17"
        Me.lblL17.Size = New System.Drawing.Size(49, 13)
        Me.lblL17.TabIndex = 45
        Me.lblL17.Text = "Legend"
        Me.lblL17.Visible = False
        '
        'lblL16
        '
        Me.lblL16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblL16.AutoSize = True
        Me.lblL16.BackColor = System.Drawing.Color.Transparent
        Me.lblL16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL16.Location = New System.Drawing.Point(680, 248)
        Me.lblL16.Name = "lblL16"
        Me.lblL16.Size = New System.Drawing.Size(49, 13)
        Me.lblL16.TabIndex = 44
        Me.lblL16.Text = "Legend"
        Me.lblL16.Visible = False
        '
        'lblL15
        '
        Me.lblL15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblL15.AutoSize = True
        Me.lblL15.BackColor = System.Drawing.Color.Transparent
        Me.lblL15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL15.Location = New System.Drawing.Point(680, 232)
        Me.lblL15.Name = "lblL15"
        Me.lblL15.Size = New System.Drawing.Size(49, 13)
        Me.lblL15.TabIndex = 43
        Me.lblL15.Text = "Legend"
        Me.lblL15.Visible = False
        '
        'lblL14
        '
        Me.lblL14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblL14.AutoSize = True
        Me.lblL14.BackColor = System.Drawing.Color.Transparent
        Me.lblL14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL14.Location = New System.Drawing.Point(680, 216)
        Me.lblL14.Name = "lblL14"
        Me.lblL14.Size = New System.Drawing.Size(49, 13)
        Me.lblL14.TabIndex = 42
        Me.lblL14.Text = "Legend"
        Me.lblL14.Visible = False
        '
        'lblL13
        '
        Me.lblL13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblL13.AutoSize = True
        Me.lblL13.BackColor = System.Drawing.Color.Transparent
        Me.lblL13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL13.Location = New System.Drawing.Point(680, 200)
        Me.lblL13.Name = "lblL13"
        Me.lblL13.Size = New System.Drawing.Size(49, 13)
        Me.lblL13.TabIndex = 41
        Me.lblL13.Text = "Legend"
        Me.lblL13.Visible = False
        '
        'lblL12
        '
        Me.lblL12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblL12.AutoSize = True
        Me.lblL12.BackColor = System.Drawing.Color.Transparent
        Me.lblL12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL12.Location = New System.Drawing.Point(680, 184)
        Me.lblL12.Name = "lblL12"
        Me.lblL12.Size = New System.Drawing.Size(49, 13)
        Me.lblL12.TabIndex = 40
        Me.lblL12.Text = "Legend"
        Me.lblL12.Visible = False
        '
        'lblL11
        '
        Me.lblL11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblL11.AutoSize = True
        Me.lblL11.BackColor = System.Drawing.Color.Transparent
        Me.lblL11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL11.Location = New System.Drawing.Point(680, 168)
        Me.lblL11.Name = "lblL11"
        Me.lblL11.Size = New System.Drawing.Size(49, 13)
        Me.lblL11.TabIndex = 39
        Me.lblL11.Text = "Legend"
        Me.lblL11.Visible = False
        '
        'lblL21
        '
        Me.lblL21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblL21.AutoSize = True
        Me.lblL21.BackColor = System.Drawing.Color.Transparent
        Me.lblL21.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL21.Location = New System.Drawing.Point(680, 328)
        Me.lblL21.Name = "lblL21"
        Me.lblL21.Size = New System.Drawing.Size(49, 13)
        Me.lblL21.TabIndex = 49
        Me.lblL21.Text = "Legend"
        Me.lblL21.Visible = False
        '
        'lblL22
        '
        Me.lblL22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblL22.AutoSize = True
        Me.lblL22.BackColor = System.Drawing.Color.Transparent
        Me.lblL22.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL22.Location = New System.Drawing.Point(680, 344)
        Me.lblL22.Name = "lblL22"
        Me.lblL22.Size = New System.Drawing.Size(49, 13)
        Me.lblL22.TabIndex = 50
        Me.lblL22.Text = "Legend"
        Me.lblL22.Visible = False
        '
        'lblL23
        '
        Me.lblL23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblL23.AutoSize = True
        Me.lblL23.BackColor = System.Drawing.Color.Transparent
        Me.lblL23.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL23.Location = New System.Drawing.Point(680, 360)
        Me.lblL23.Name = "lblL23"
        Me.lblL23.Size = New System.Drawing.Size(49, 13)
        Me.lblL23.TabIndex = 51
        Me.lblL23.Text = "Legend"
        Me.lblL23.Visible = False
        '
        'lblL24
        '
        Me.lblL24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblL24.AutoSize = True
        Me.lblL24.BackColor = System.Drawing.Color.Transparent
        Me.lblL24.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL24.Location = New System.Drawing.Point(680, 376)
        Me.lblL24.Name = "lblL24"
        Me.lblL24.Size = New System.Drawing.Size(49, 13)
        Me.lblL24.TabIndex = 52
        Me.lblL24.Text = "Legend"
        Me.lblL24.Visible = False
        '
        'lblL25
        '
        Me.lblL25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblL25.AutoSize = True
        Me.lblL25.BackColor = System.Drawing.Color.Transparent
        Me.lblL25.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL25.Location = New System.Drawing.Point(680, 392)
        Me.lblL25.Name = "lblL25"
        Me.lblL25.Size = New System.Drawing.Size(49, 13)
        Me.lblL25.TabIndex = 53
        Me.lblL25.Text = "Legend"
        Me.lblL25.Visible = False
        '
        'lblL26
        '
        Me.lblL26.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblL26.AutoSize = True
        Me.lblL26.BackColor = System.Drawing.Color.Transparent
        Me.lblL26.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL26.Location = New System.Drawing.Point(680, 408)
        Me.lblL26.Name = "lblL26"
        Me.lblL26.Size = New System.Drawing.Size(49, 13)
        Me.lblL26.TabIndex = 54
        Me.lblL26.Text = "Legend"
        Me.lblL26.Visible = False
        '
        'lblL27
        '
        Me.lblL27.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblL27.AutoSize = True
        Me.lblL27.BackColor = System.Drawing.Color.Transparent
        Me.lblL27.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL27.Location = New System.Drawing.Point(680, 424)
        Me.lblL27.Name = "lblL27"
        Me.lblL27.Size = New System.Drawing.Size(49, 13)
        Me.lblL27.TabIndex = 55
        Me.lblL27.Text = "Legend"
        Me.lblL27.Visible = False
        '
        'lblL28
        '
        Me.lblL28.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblL28.AutoSize = True
        Me.lblL28.BackColor = System.Drawing.Color.Transparent
        Me.lblL28.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL28.Location = New System.Drawing.Point(680, 440)
        Me.lblL28.Name = "lblL28"
        Me.lblL28.Size = New System.Drawing.Size(49, 13)
        Me.lblL28.TabIndex = 56
        Me.lblL28.Text = "Legend"
        Me.lblL28.Visible = False
        '
        'lblL29
        '
        Me.lblL29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblL29.AutoSize = True
        Me.lblL29.BackColor = System.Drawing.Color.Transparent
        Me.lblL29.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL29.Location = New System.Drawing.Point(680, 456)
        Me.lblL29.Name = "lblL29"
        Me.lblL29.Size = New System.Drawing.Size(49, 13)
        Me.lblL29.TabIndex = 57
        Me.lblL29.Text = "Legend"
        Me.lblL29.Visible = False
        '
        'lblL30
        '
        Me.lblL30.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblL30.AutoSize = True
        Me.lblL30.BackColor = System.Drawing.Color.Transparent
        Me.lblL30.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL30.Location = New System.Drawing.Point(680, 472)
        Me.lblL30.Name = "lblL30"
        Me.lblL30.Size = New System.Drawing.Size(49, 13)
        Me.lblL30.TabIndex = 58
        Me.lblL30.Text = "Legend"
        Me.lblL30.Visible = False
        '
        'lblL31
        '
        Me.lblL31.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblL31.AutoSize = True
        Me.lblL31.BackColor = System.Drawing.Color.Transparent
        Me.lblL31.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL31.Location = New System.Drawing.Point(680, 488)
        Me.lblL31.Name = "lblL31"
        Me.lblL31.Size = New System.Drawing.Size(49, 13)
        Me.lblL31.TabIndex = 59
        Me.lblL31.Text = "Legend"
        Me.lblL31.Visible = False
        '
        'lblL32
        '
        Me.lblL32.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblL32.AutoSize = True
        Me.lblL32.BackColor = System.Drawing.Color.Transparent
        Me.lblL32.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL32.Location = New System.Drawing.Point(680, 504)
        Me.lblL32.Name = "lblL32"
        Me.lblL32.Size = New System.Drawing.Size(49, 13)
        Me.lblL32.TabIndex = 60
        Me.lblL32.Text = "Legend"
        Me.lblL32.Visible = False
        '
        'lblL33
        '
        Me.lblL33.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblL33.AutoSize = True
        Me.lblL33.BackColor = System.Drawing.Color.Transparent
        Me.lblL33.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL33.Location = New System.Drawing.Point(680, 520)
        Me.lblL33.Name = "lblL33"
        Me.lblL33.Size = New System.Drawing.Size(49, 13)
        Me.lblL33.TabIndex = 61
        Me.lblL33.Text = "Legend"
        Me.lblL33.Visible = False
        '
        'lblL34
        '
        Me.lblL34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblL34.AutoSize = True
        Me.lblL34.BackColor = System.Drawing.Color.Transparent
        Me.lblL34.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL34.Location = New System.Drawing.Point(680, 536)
        Me.lblL34.Name = "lblL34"
        Me.lblL34.Size = New System.Drawing.Size(49, 13)
        Me.lblL34.TabIndex = 62
        Me.lblL34.Text = "Legend"
        Me.lblL34.Visible = False
        '
        'lblL35
        '
        Me.lblL35.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblL35.AutoSize = True
        Me.lblL35.BackColor = System.Drawing.Color.Transparent
        Me.lblL35.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL35.Location = New System.Drawing.Point(680, 552)
        Me.lblL35.Name = "lblL35"
        Me.lblL35.Size = New System.Drawing.Size(49, 13)
        Me.lblL35.TabIndex = 63
        Me.lblL35.Text = "Legend"
        Me.lblL35.Visible = False
        '
        'lblL36
        '
        Me.lblL36.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblL36.AutoSize = True
        Me.lblL36.BackColor = System.Drawing.Color.Transparent
        Me.lblL36.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL36.Location = New System.Drawing.Point(680, 568)
        Me.lblL36.Name = "lblL36"
        Me.lblL36.Size = New System.Drawing.Size(49, 13)
        Me.lblL36.TabIndex = 64
        Me.lblL36.Text = "Legend"
        Me.lblL36.Visible = False
        '
        'lblL37
        '
        Me.lblL37.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblL37.AutoSize = True
        Me.lblL37.BackColor = System.Drawing.Color.Transparent
        Me.lblL37.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL37.Location = New System.Drawing.Point(680, 584)
        Me.lblL37.Name = "lblL37"
        Me.lblL37.Size = New System.Drawing.Size(49, 13)
        Me.lblL37.TabIndex = 65
        Me.lblL37.Text = "Legend"
        Me.lblL37.Visible = False
        '
        'lblL38
        '
        Me.lblL38.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblL38.AutoSize = True
        Me.lblL38.BackColor = System.Drawing.Color.Transparent
        Me.lblL38.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL38.Location = New System.Drawing.Point(680, 600)
        Me.lblL38.Name = "lblL38"
        Me.lblL38.Size = New System.Drawing.Size(49, 13)
        Me.lblL38.TabIndex = 66
        Me.lblL38.Text = "Legend"
        Me.lblL38.Visible = False
        '
        'lblL39
        '
        Me.lblL39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblL39.AutoSize = True
        Me.lblL39.BackColor = System.Drawing.Color.Transparent
        Me.lblL39.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL39.Location = New System.Drawing.Point(680, 616)
        Me.lblL39.Name = "lblL39"
        Me.lblL39.Size = New System.Drawing.Size(49, 13)
        Me.lblL39.TabIndex = 67
        Me.lblL39.Text = "Legend"
        Me.lblL39.Visible = False
        '
        'lblL40
        '
        Me.lblL40.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblL40.AutoSize = True
        Me.lblL40.BackColor = System.Drawing.Color.Transparent
        Me.lblL40.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL40.Location = New System.Drawing.Point(680, 632)
        Me.lblL40.Name = "lblL40"
        Me.lblL40.Size = New System.Drawing.Size(49, 13)
        Me.lblL40.TabIndex = 68
        Me.lblL40.Text = "Legend"
        Me.lblL40.Visible = False
        '
        'ucChart
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.lblL40)
        Me.Controls.Add(Me.lblL39)
        Me.Controls.Add(Me.lblL38)
        Me.Controls.Add(Me.lblL37)
        Me.Controls.Add(Me.lblL36)
        Me.Controls.Add(Me.lblL35)
        Me.Controls.Add(Me.lblL34)
        Me.Controls.Add(Me.lblL33)
        Me.Controls.Add(Me.lblL32)
        Me.Controls.Add(Me.lblL31)
        Me.Controls.Add(Me.lblL30)
        Me.Controls.Add(Me.lblL29)
        Me.Controls.Add(Me.lblL28)
        Me.Controls.Add(Me.lblL27)
        Me.Controls.Add(Me.lblL26)
        Me.Controls.Add(Me.lblL25)
        Me.Controls.Add(Me.lblL24)
        Me.Controls.Add(Me.lblL23)
        Me.Controls.Add(Me.lblL22)
        Me.Controls.Add(Me.lblL21)
        Me.Controls.Add(Me.lblL20)
        Me.Controls.Add(Me.lblL19)
        Me.Controls.Add(Me.lblL18)
        Me.Controls.Add(Me.lblL17)
        Me.Controls.Add(Me.lblL16)
        Me.Controls.Add(Me.lblL15)
        Me.Controls.Add(Me.lblL14)
        Me.Controls.Add(Me.lblL13)
        Me.Controls.Add(Me.lblL12)
        Me.Controls.Add(Me.lblL11)
        Me.Controls.Add(Me.lblL10)
        Me.Controls.Add(Me.lblL9)
        Me.Controls.Add(Me.lblL8)
        Me.Controls.Add(Me.lblL7)
        Me.Controls.Add(Me.lblL6)
        Me.Controls.Add(Me.lblL5)
        Me.Controls.Add(Me.lblL4)
        Me.Controls.Add(Me.lblL3)
        Me.Controls.Add(Me.lblL2)
        Me.Controls.Add(Me.x6)
        Me.Controls.Add(Me.pR)
        Me.Controls.Add(Me.lblL1)
        Me.Controls.Add(Me.py5)
        Me.Controls.Add(Me.py4)
        Me.Controls.Add(Me.py3)
        Me.Controls.Add(Me.py2)
        Me.Controls.Add(Me.px2)
        Me.Controls.Add(Me.px3)
        Me.Controls.Add(Me.px4)
        Me.Controls.Add(Me.px5)
        Me.Controls.Add(Me.x2)
        Me.Controls.Add(Me.x3)
        Me.Controls.Add(Me.x4)
        Me.Controls.Add(Me.x5)
        Me.Controls.Add(Me.x1)
        Me.Controls.Add(Me.y3)
        Me.Controls.Add(Me.y5)
        Me.Controls.Add(Me.y4)
        Me.Controls.Add(Me.y2)
        Me.Controls.Add(Me.y1)
        Me.Controls.Add(Me.pB)
        Me.Controls.Add(Me.pL)
        Me.Name = "ucChart"
        Me.Size = New System.Drawing.Size(736, 781)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents y1 As System.Windows.Forms.Label
    Friend WithEvents y2 As System.Windows.Forms.Label
    Friend WithEvents y4 As System.Windows.Forms.Label
    Friend WithEvents y5 As System.Windows.Forms.Label
    Friend WithEvents y3 As System.Windows.Forms.Label
    Friend WithEvents x1 As System.Windows.Forms.Label
    Friend WithEvents pL As System.Windows.Forms.Panel
    Friend WithEvents pR As System.Windows.Forms.Panel
    Friend WithEvents pB As System.Windows.Forms.Panel
    Friend WithEvents x5 As System.Windows.Forms.Label
    Friend WithEvents x4 As System.Windows.Forms.Label
    Friend WithEvents x3 As System.Windows.Forms.Label
    Friend WithEvents x2 As System.Windows.Forms.Label
    Friend WithEvents px5 As System.Windows.Forms.Panel
    Friend WithEvents px4 As System.Windows.Forms.Panel
    Friend WithEvents px3 As System.Windows.Forms.Panel
    Friend WithEvents px2 As System.Windows.Forms.Panel
    Friend WithEvents x6 As System.Windows.Forms.Label
    Friend WithEvents py2 As System.Windows.Forms.Panel
    Friend WithEvents py3 As System.Windows.Forms.Panel
    Friend WithEvents py4 As System.Windows.Forms.Panel
    Friend WithEvents py5 As System.Windows.Forms.Panel
    Public WithEvents lblL1 As System.Windows.Forms.Label
    Public WithEvents lblL2 As System.Windows.Forms.Label
    Public WithEvents lblL3 As System.Windows.Forms.Label
    Public WithEvents lblL4 As System.Windows.Forms.Label
    Public WithEvents lblL5 As System.Windows.Forms.Label
    Public WithEvents lblL6 As System.Windows.Forms.Label
    Public WithEvents lblL7 As System.Windows.Forms.Label
    Public WithEvents lblL8 As System.Windows.Forms.Label
    Public WithEvents lblL9 As System.Windows.Forms.Label
    Public WithEvents lblL10 As System.Windows.Forms.Label
    Public WithEvents lblL20 As System.Windows.Forms.Label
    Public WithEvents lblL19 As System.Windows.Forms.Label
    Public WithEvents lblL18 As System.Windows.Forms.Label
    Public WithEvents lblL17 As System.Windows.Forms.Label
    Public WithEvents lblL16 As System.Windows.Forms.Label
    Public WithEvents lblL15 As System.Windows.Forms.Label
    Public WithEvents lblL14 As System.Windows.Forms.Label
    Public WithEvents lblL13 As System.Windows.Forms.Label
    Public WithEvents lblL12 As System.Windows.Forms.Label
    Public WithEvents lblL11 As System.Windows.Forms.Label
    Public WithEvents lblL21 As System.Windows.Forms.Label
    Public WithEvents lblL22 As System.Windows.Forms.Label
    Public WithEvents lblL23 As System.Windows.Forms.Label
    Public WithEvents lblL24 As System.Windows.Forms.Label
    Public WithEvents lblL25 As System.Windows.Forms.Label
    Public WithEvents lblL26 As System.Windows.Forms.Label
    Public WithEvents lblL27 As System.Windows.Forms.Label
    Public WithEvents lblL28 As System.Windows.Forms.Label
    Public WithEvents lblL29 As System.Windows.Forms.Label
    Public WithEvents lblL30 As System.Windows.Forms.Label
    Public WithEvents lblL31 As System.Windows.Forms.Label
    Public WithEvents lblL32 As System.Windows.Forms.Label
    Public WithEvents lblL33 As System.Windows.Forms.Label
    Public WithEvents lblL34 As System.Windows.Forms.Label
    Public WithEvents lblL35 As System.Windows.Forms.Label
    Public WithEvents lblL36 As System.Windows.Forms.Label
    Public WithEvents lblL37 As System.Windows.Forms.Label
    Public WithEvents lblL38 As System.Windows.Forms.Label
    Public WithEvents lblL39 As System.Windows.Forms.Label
    Public WithEvents lblL40 As System.Windows.Forms.Label
End Class
