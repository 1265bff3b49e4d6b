Partial Class FrmFormatAB
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmFormatAB))
        Me.UcfabMacroKey84 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey85 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey86 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey87 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey88 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey89 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey90 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey91 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey92 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey93 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey94 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey95 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey96 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey97 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey98 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey99 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey100 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey101 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey102 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey103 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey104 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey105 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey106 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey107 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey108 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey109 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey110 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey111 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey112 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey113 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey114 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey118 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey119 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey120 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey121 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey122 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey123 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey124 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey125 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey126 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey127 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey128 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey129 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey130 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey131 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey132 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey133 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey134 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey135 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey136 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey137 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey138 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcHexTextBox31 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.UcHexTextBox32 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.UcHexTextBox33 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.UcHexTextBox34 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.tabFAB.SuspendLayout()
        Me.tpgHeader.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tpgSFunc.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.tpgMatrix0.SuspendLayout()
        Me.tpgMatrix1.SuspendLayout()
        Me.tpgMatrix2.SuspendLayout()
        Me.tpgMatrix3.SuspendLayout()
        Me.tpgMacroKeys0.SuspendLayout()
        Me.tpgMacroKeys1.SuspendLayout()
        Me.tpgMacroKeys2.SuspendLayout()
        Me.tpgMacroKeys3.SuspendLayout()
        Me.tpgMacroKeys4.SuspendLayout()
        Me.tpgMacroKeys5.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabFAB
        '
        Me.tabFAB.Controls.Add(Me.tpgHeader)
        Me.tabFAB.Controls.Add(Me.tpgSFunc)
        Me.tabFAB.Controls.Add(Me.tpgMatrix0)
        Me.tabFAB.Controls.Add(Me.tpgMatrix1)
        Me.tabFAB.Controls.Add(Me.tpgMatrix2)
        Me.tabFAB.Controls.Add(Me.tpgMatrix3)
        Me.tabFAB.Controls.Add(Me.tpgMacroKeys0)
        Me.tabFAB.Controls.Add(Me.tpgMacroKeys1)
        Me.tabFAB.Controls.Add(Me.tpgMacroKeys2)
        Me.tabFAB.Controls.Add(Me.tpgMacroKeys3)
        Me.tabFAB.Controls.Add(Me.tpgMacroKeys4)
        Me.tabFAB.Controls.Add(Me.tpgMacroKeys5)
        Me.tabFAB.Location = New System.Drawing.Point(1, 1)
        Me.tabFAB.Multiline = True
        Me.tabFAB.Name = "tabFAB"
        Me.tabFAB.SelectedIndex = 0
        Me.tabFAB.Size = New System.Drawing.Size(1016, 646)
        Me.tabFAB.TabIndex = 0
        '
        'tpgHeader
        '
        Me.tpgHeader.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.tpgHeader.Controls.Add(Me.GroupBox8)
        Me.tpgHeader.Controls.Add(Me.GroupBox7)
        Me.tpgHeader.Controls.Add(Me.PictureBox1)
        Me.tpgHeader.Controls.Add(Me.GroupBox4)
        Me.tpgHeader.Controls.Add(Me.GroupBox1)
        Me.tpgHeader.Location = New System.Drawing.Point(4, 22)
        Me.tpgHeader.Name = "tpgHeader"
        Me.tpgHeader.Size = New System.Drawing.Size(1008, 620)
        Me.tpgHeader.TabIndex = 0
        Me.tpgHeader.Text = "Header Registers"
        Me.tpgHeader.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label46)
        Me.GroupBox8.Controls.Add(Me.Label45)
        Me.GroupBox8.Controls.Add(Me.Label44)
        Me.GroupBox8.Controls.Add(Me.hexReserved01)
        Me.GroupBox8.Controls.Add(Me.hexReserved02)
        Me.GroupBox8.Location = New System.Drawing.Point(16, 224)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(367, 87)
        Me.GroupBox8.TabIndex = 6
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "ABRotary Encoder"
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(8, 57)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(60, 23)
        Me.Label46.TabIndex = 56
        Me.Label46.Text = "Reserved"
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(116, 29)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(214, 22)
        Me.Label45.TabIndex = 55
        Me.Label45.Text = "(0= 1 detent/pulse; 1=2 detent/pulse)"
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(8, 29)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(60, 22)
        Me.Label44.TabIndex = 54
        Me.Label44.Text = "Detent"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label29)
        Me.GroupBox7.Controls.Add(Me.Label28)
        Me.GroupBox7.Controls.Add(Me.hexReserved15)
        Me.GroupBox7.Controls.Add(Me.Label197)
        Me.GroupBox7.Controls.Add(Me.Label198)
        Me.GroupBox7.Controls.Add(Me.hexReserved17)
        Me.GroupBox7.Controls.Add(Me.hexMfrData19)
        Me.GroupBox7.Controls.Add(Me.hexReserved10)
        Me.GroupBox7.Controls.Add(Me.hexMfrData18)
        Me.GroupBox7.Controls.Add(Me.hexMfrData17)
        Me.GroupBox7.Controls.Add(Me.hexReserved16)
        Me.GroupBox7.Controls.Add(Me.hexMfrData16)
        Me.GroupBox7.Controls.Add(Me.hexReserved11)
        Me.GroupBox7.Controls.Add(Me.hexReserved12)
        Me.GroupBox7.Controls.Add(Me.hexReserved14)
        Me.GroupBox7.Controls.Add(Me.hexReserved13)
        Me.GroupBox7.Location = New System.Drawing.Point(16, 324)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(368, 142)
        Me.GroupBox7.TabIndex = 5
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "KeyMouse"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(8, 104)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(51, 23)
        Me.Label29.TabIndex = 64
        Me.Label29.Text = " (2 Hex)"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(8, 81)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(119, 23)
        Me.Label28.TabIndex = 63
        Me.Label28.Text = "Z Scroll Speed Profile"
        '
        'Label197
        '
        Me.Label197.Location = New System.Drawing.Point(8, 47)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(60, 23)
        Me.Label197.TabIndex = 54
        Me.Label197.Text = " (10 Hex)"
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label198
        '
        Me.Label198.Location = New System.Drawing.Point(8, 24)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(128, 23)
        Me.Label198.TabIndex = 53
        Me.Label198.Text = "XY Motion Speed Profile"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(796, 22)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(160, 50)
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label33)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.Label48)
        Me.GroupBox4.Controls.Add(Me.Label47)
        Me.GroupBox4.Controls.Add(Me.hexDebounceUpTime)
        Me.GroupBox4.Controls.Add(Me.Label199)
        Me.GroupBox4.Controls.Add(Me.Label201)
        Me.GroupBox4.Controls.Add(Me.hexReserved21)
        Me.GroupBox4.Controls.Add(Me.hexReserved20)
        Me.GroupBox4.Controls.Add(Me.hexDebounceDownTime)
        Me.GroupBox4.Controls.Add(Me.Label233)
        Me.GroupBox4.Controls.Add(Me.Label235)
        Me.GroupBox4.Controls.Add(Me.hexReserved03)
        Me.GroupBox4.Controls.Add(Me.hexReserved04)
        Me.GroupBox4.Controls.Add(Me.hexReserved05)
        Me.GroupBox4.Controls.Add(Me.hexReserved06)
        Me.GroupBox4.Location = New System.Drawing.Point(413, 16)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(368, 192)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Keyboard Control Registers"
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(205, 160)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(72, 23)
        Me.Label33.TabIndex = 36
        Me.Label33.Text = "(LSB=1ms)"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(205, 129)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(72, 23)
        Me.Label13.TabIndex = 35
        Me.Label13.Text = "(LSB=1ms)"
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(8, 159)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(72, 22)
        Me.Label48.TabIndex = 34
        Me.Label48.Text = "Delay1:"
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(8, 129)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(72, 23)
        Me.Label47.TabIndex = 32
        Me.Label47.Text = "Delay0:"
        '
        'Label199
        '
        Me.Label199.Location = New System.Drawing.Point(183, 55)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(170, 35)
        Me.Label199.TabIndex = 23
        Me.Label199.Text = "(Bit7=Disable Ghost Key Checking; Bit3-0=DebUpTime)"
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label201
        '
        Me.Label201.Location = New System.Drawing.Point(8, 65)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(100, 32)
        Me.Label201.TabIndex = 22
        Me.Label201.Text = "Debounce Up Time (times)"
        '
        'Label233
        '
        Me.Label233.Location = New System.Drawing.Point(8, 102)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(72, 23)
        Me.Label233.TabIndex = 3
        Me.Label233.Text = "Reserved2:"
        '
        'Label235
        '
        Me.Label235.Location = New System.Drawing.Point(8, 30)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(100, 32)
        Me.Label235.TabIndex = 0
        Me.Label235.Text = "Debounce Down Time (times)"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.hexMfrData15)
        Me.GroupBox1.Controls.Add(Me.hexMfrData14)
        Me.GroupBox1.Controls.Add(Me.hexMfrData13)
        Me.GroupBox1.Controls.Add(Me.hexMfrData12)
        Me.GroupBox1.Controls.Add(Me.hexMfrData11)
        Me.GroupBox1.Controls.Add(Me.hexMfrData10)
        Me.GroupBox1.Controls.Add(Me.hexMfrData9)
        Me.GroupBox1.Controls.Add(Me.hexMfrData8)
        Me.GroupBox1.Controls.Add(Me.hexMfrData7)
        Me.GroupBox1.Controls.Add(Me.hexMfrData6)
        Me.GroupBox1.Controls.Add(Me.hexMfrData5)
        Me.GroupBox1.Controls.Add(Me.hexMfrData4)
        Me.GroupBox1.Controls.Add(Me.hexMfrData3)
        Me.GroupBox1.Controls.Add(Me.hexMfrData2)
        Me.GroupBox1.Controls.Add(Me.hexMfrData1)
        Me.GroupBox1.Controls.Add(Me.hexReserved00)
        Me.GroupBox1.Controls.Add(Me.hexMfrData0)
        Me.GroupBox1.Controls.Add(Me.hexFormatID)
        Me.GroupBox1.Controls.Add(Me.Label208)
        Me.GroupBox1.Controls.Add(Me.Label203)
        Me.GroupBox1.Controls.Add(Me.Label200)
        Me.GroupBox1.Controls.Add(Me.Label196)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(368, 192)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Header"
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(152, 56)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(100, 23)
        Me.Label35.TabIndex = 64
        Me.Label35.Text = "(1 Hex)"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(8, 61)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(60, 23)
        Me.Label34.TabIndex = 63
        Me.Label34.Text = "Revision"
        '
        'Label208
        '
        Me.Label208.Location = New System.Drawing.Point(5, 101)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(62, 23)
        Me.Label208.TabIndex = 19
        Me.Label208.Text = " (16 Hex)"
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label203
        '
        Me.Label203.Location = New System.Drawing.Point(152, 30)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(100, 23)
        Me.Label203.TabIndex = 14
        Me.Label203.Text = "(1 Hex)"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label200
        '
        Me.Label200.Location = New System.Drawing.Point(7, 89)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(71, 24)
        Me.Label200.TabIndex = 5
        Me.Label200.Text = "Mfr Data"
        '
        'Label196
        '
        Me.Label196.Location = New System.Drawing.Point(8, 32)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(72, 23)
        Me.Label196.TabIndex = 0
        Me.Label196.Text = "Format ID"
        '
        'tpgSFunc
        '
        Me.tpgSFunc.Controls.Add(Me.GroupBox6)
        Me.tpgSFunc.Controls.Add(Me.GroupBox5)
        Me.tpgSFunc.Controls.Add(Me.GroupBox3)
        Me.tpgSFunc.Controls.Add(Me.GroupBox2)
        Me.tpgSFunc.Location = New System.Drawing.Point(4, 22)
        Me.tpgSFunc.Name = "tpgSFunc"
        Me.tpgSFunc.Padding = New System.Windows.Forms.Padding(3)
        Me.tpgSFunc.Size = New System.Drawing.Size(1008, 620)
        Me.tpgSFunc.TabIndex = 10
        Me.tpgSFunc.Text = "SFunc"
        Me.tpgSFunc.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label12)
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Controls.Add(Me.hexSFuncReserved12)
        Me.GroupBox6.Controls.Add(Me.hexSFuncReserved11)
        Me.GroupBox6.Controls.Add(Me.Label43)
        Me.GroupBox6.Controls.Add(Me.hexSFuncReserved10)
        Me.GroupBox6.Controls.Add(Me.Label42)
        Me.GroupBox6.Controls.Add(Me.Label41)
        Me.GroupBox6.Controls.Add(Me.Label30)
        Me.GroupBox6.Controls.Add(Me.hexSuspendControl)
        Me.GroupBox6.Controls.Add(Me.Label32)
        Me.GroupBox6.Controls.Add(Me.Label31)
        Me.GroupBox6.Controls.Add(Me.Label10)
        Me.GroupBox6.Controls.Add(Me.Label9)
        Me.GroupBox6.Controls.Add(Me.hexEmergencyLEDAutoOffTime)
        Me.GroupBox6.Controls.Add(Me.Label8)
        Me.GroupBox6.Controls.Add(Me.Label248)
        Me.GroupBox6.Controls.Add(Me.hexSFuncReserved01)
        Me.GroupBox6.Controls.Add(Me.hexSFuncReserved00)
        Me.GroupBox6.Controls.Add(Me.hexLEDInverted)
        Me.GroupBox6.Controls.Add(Me.hexSFuncReserved15)
        Me.GroupBox6.Controls.Add(Me.hexSFuncReserved14)
        Me.GroupBox6.Controls.Add(Me.hexSFuncReserved13)
        Me.GroupBox6.Location = New System.Drawing.Point(413, 269)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(368, 291)
        Me.GroupBox6.TabIndex = 7
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "LEDs, Suspend && Alert LED & AB Rotary Encoder"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(172, 146)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 16)
        Me.Label12.TabIndex = 98
        Me.Label12.Text = "(LSB =  500ms)"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(13, 100)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 31)
        Me.Label11.TabIndex = 97
        Me.Label11.Text = "Alert LED Time Divider"
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(267, 191)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(57, 23)
        Me.Label43.TabIndex = 96
        Me.Label43.Text = "Enabled?"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(103, 212)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(99, 23)
        Me.Label42.TabIndex = 95
        Me.Label42.Text = "Counterclockwise"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(10, 212)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(57, 23)
        Me.Label41.TabIndex = 94
        Me.Label41.Text = "Clockwise"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(9, 196)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(263, 21)
        Me.Label30.TabIndex = 93
        Me.Label30.Text = "AB Rotary Encoder Key Location (Col * 8 + Row)"
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(13, 73)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(100, 24)
        Me.Label32.TabIndex = 90
        Me.Label32.Text = "Suspend Control"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(206, 251)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(100, 23)
        Me.Label31.TabIndex = 89
        Me.Label31.Text = " (3 Hex)"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(172, 38)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 30)
        Me.Label10.TabIndex = 86
        Me.Label10.Text = "Reserved"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(12, 251)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 30)
        Me.Label9.TabIndex = 85
        Me.Label9.Text = "Reserved"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(13, 142)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 32)
        Me.Label8.TabIndex = 84
        Me.Label8.Text = "Alert LED AutoOff Time"
        '
        'Label248
        '
        Me.Label248.Location = New System.Drawing.Point(13, 38)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(100, 30)
        Me.Label248.TabIndex = 79
        Me.Label248.Text = "LED Inverted Output"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.hexPWMAutoOffTimeLow)
        Me.GroupBox5.Controls.Add(Me.Label49)
        Me.GroupBox5.Controls.Add(Me.chkPWMAutoKeyOn)
        Me.GroupBox5.Controls.Add(Me.Label1)
        Me.GroupBox5.Controls.Add(Me.hexPWMAutoOffTimeHigh)
        Me.GroupBox5.Controls.Add(Me.Label242)
        Me.GroupBox5.Controls.Add(Me.Label243)
        Me.GroupBox5.Controls.Add(Me.hexPWMPowerOnLevel)
        Me.GroupBox5.Controls.Add(Me.Label236)
        Me.GroupBox5.Controls.Add(Me.hexPWMLevelTable15)
        Me.GroupBox5.Controls.Add(Me.hexPWMLevelTable14)
        Me.GroupBox5.Controls.Add(Me.hexPWMLevelTable13)
        Me.GroupBox5.Controls.Add(Me.hexPWMLevelTable12)
        Me.GroupBox5.Controls.Add(Me.hexPWMLevelTable11)
        Me.GroupBox5.Controls.Add(Me.hexPWMLevelTable10)
        Me.GroupBox5.Controls.Add(Me.hexPWMLevelTable09)
        Me.GroupBox5.Controls.Add(Me.hexPWMLevelTable08)
        Me.GroupBox5.Controls.Add(Me.hexPWMLevelTable07)
        Me.GroupBox5.Controls.Add(Me.hexPWMLevelTable06)
        Me.GroupBox5.Controls.Add(Me.hexPWMLevelTable05)
        Me.GroupBox5.Controls.Add(Me.hexPWMLevelTable04)
        Me.GroupBox5.Controls.Add(Me.hexPWMLevelTable03)
        Me.GroupBox5.Controls.Add(Me.hexPWMLevelTable02)
        Me.GroupBox5.Controls.Add(Me.hexPWMLevelTable01)
        Me.GroupBox5.Controls.Add(Me.hexPWMLevelTable00)
        Me.GroupBox5.Controls.Add(Me.Label237)
        Me.GroupBox5.Controls.Add(Me.hexPWMLevelNum)
        Me.GroupBox5.Controls.Add(Me.Label239)
        Me.GroupBox5.Controls.Add(Me.hexPWMPeriod)
        Me.GroupBox5.Controls.Add(Me.Label241)
        Me.GroupBox5.Location = New System.Drawing.Point(413, 16)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(368, 247)
        Me.GroupBox5.TabIndex = 6
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Backlight PWM "
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(13, 164)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(106, 35)
        Me.Label49.TabIndex = 88
        Me.Label49.Text = "PWM AutoOffTime Divider"
        '
        'chkPWMAutoKeyOn
        '
        Me.chkPWMAutoKeyOn.AutoSize = True
        Me.chkPWMAutoKeyOn.Location = New System.Drawing.Point(174, 59)
        Me.chkPWMAutoKeyOn.Name = "chkPWMAutoKeyOn"
        Me.chkPWMAutoKeyOn.Size = New System.Drawing.Size(156, 17)
        Me.chkPWMAutoKeyOn.TabIndex = 87
        Me.chkPWMAutoKeyOn.Text = "AutoOn When Key Pressed"
        Me.chkPWMAutoKeyOn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPWMAutoKeyOn.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(208, 91)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 23)
        Me.Label1.TabIndex = 86
        Me.Label1.Text = " (1 Hex)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label242
        '
        Me.Label242.Location = New System.Drawing.Point(205, 214)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(147, 23)
        Me.Label242.TabIndex = 84
        Me.Label242.Text = " (2 Hex, LSB=500ms)"
        Me.Label242.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label243
        '
        Me.Label243.Location = New System.Drawing.Point(12, 214)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(100, 30)
        Me.Label243.TabIndex = 83
        Me.Label243.Text = "PWM AutoOff Time"
        '
        'Label236
        '
        Me.Label236.Location = New System.Drawing.Point(15, 128)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(100, 30)
        Me.Label236.TabIndex = 79
        Me.Label236.Text = "PWM Level Table"
        '
        'Label237
        '
        Me.Label237.Location = New System.Drawing.Point(13, 91)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(100, 30)
        Me.Label237.TabIndex = 35
        Me.Label237.Text = "PWM Power On Level"
        '
        'Label239
        '
        Me.Label239.Location = New System.Drawing.Point(13, 59)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(108, 32)
        Me.Label239.TabIndex = 32
        Me.Label239.Text = "PWM Level Number"
        '
        'Label241
        '
        Me.Label241.Location = New System.Drawing.Point(13, 29)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(100, 32)
        Me.Label241.TabIndex = 29
        Me.Label241.Text = "PWM Period"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label231)
        Me.GroupBox3.Controls.Add(Me.hexSCOGPOMask)
        Me.GroupBox3.Controls.Add(Me.Label230)
        Me.GroupBox3.Controls.Add(Me.hexSCOStateTable15)
        Me.GroupBox3.Controls.Add(Me.hexSCOStateTable14)
        Me.GroupBox3.Controls.Add(Me.hexSCOStateTable13)
        Me.GroupBox3.Controls.Add(Me.hexSCOStateTable12)
        Me.GroupBox3.Controls.Add(Me.hexSCOStateTable11)
        Me.GroupBox3.Controls.Add(Me.hexSCOStateTable10)
        Me.GroupBox3.Controls.Add(Me.hexSCOStateTable09)
        Me.GroupBox3.Controls.Add(Me.hexSCOStateTable08)
        Me.GroupBox3.Controls.Add(Me.hexSCOStateTable07)
        Me.GroupBox3.Controls.Add(Me.hexSCOStateTable06)
        Me.GroupBox3.Controls.Add(Me.hexSCOStateTable05)
        Me.GroupBox3.Controls.Add(Me.hexSCOStateTable04)
        Me.GroupBox3.Controls.Add(Me.hexSCOStateTable03)
        Me.GroupBox3.Controls.Add(Me.hexSCOStateTable02)
        Me.GroupBox3.Controls.Add(Me.hexSCOStateTable01)
        Me.GroupBox3.Controls.Add(Me.hexSCOStateTable00)
        Me.GroupBox3.Controls.Add(Me.Label229)
        Me.GroupBox3.Controls.Add(Me.hexSCOPowerOnState)
        Me.GroupBox3.Controls.Add(Me.Label226)
        Me.GroupBox3.Controls.Add(Me.hexSCOStateNum)
        Me.GroupBox3.Controls.Add(Me.Label223)
        Me.GroupBox3.Controls.Add(Me.hexGPOConfig1)
        Me.GroupBox3.Controls.Add(Me.Label221)
        Me.GroupBox3.Controls.Add(Me.hexGPOConfig0)
        Me.GroupBox3.Controls.Add(Me.Label216)
        Me.GroupBox3.Controls.Add(Me.hexGPOPowerOnState)
        Me.GroupBox3.Controls.Add(Me.Label219)
        Me.GroupBox3.Location = New System.Drawing.Point(17, 269)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(368, 291)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "GPO && SCO"
        '
        'Label231
        '
        Me.Label231.Location = New System.Drawing.Point(27, 212)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(61, 23)
        Me.Label231.TabIndex = 82
        Me.Label231.Text = " (16 Hex)"
        Me.Label231.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label230
        '
        Me.Label230.Location = New System.Drawing.Point(10, 256)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(100, 32)
        Me.Label230.TabIndex = 79
        Me.Label230.Text = "SCO GPO Mask"
        '
        'Label229
        '
        Me.Label229.Location = New System.Drawing.Point(10, 200)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(100, 22)
        Me.Label229.TabIndex = 35
        Me.Label229.Text = "SCO State Table"
        '
        'Label226
        '
        Me.Label226.Location = New System.Drawing.Point(10, 168)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(100, 32)
        Me.Label226.TabIndex = 32
        Me.Label226.Text = "SCO Power On State"
        '
        'Label223
        '
        Me.Label223.Location = New System.Drawing.Point(10, 138)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(100, 32)
        Me.Label223.TabIndex = 29
        Me.Label223.Text = "SCO State Number"
        '
        'Label221
        '
        Me.Label221.Location = New System.Drawing.Point(8, 95)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(100, 32)
        Me.Label221.TabIndex = 25
        Me.Label221.Text = "GPO Config1"
        '
        'Label216
        '
        Me.Label216.Location = New System.Drawing.Point(8, 65)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(100, 32)
        Me.Label216.TabIndex = 22
        Me.Label216.Text = "GPO Config0"
        '
        'Label219
        '
        Me.Label219.Location = New System.Drawing.Point(10, 33)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(111, 32)
        Me.Label219.TabIndex = 0
        Me.Label219.Text = "GPO Power On State"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cboRFnMode)
        Me.GroupBox2.Controls.Add(Me.cboLFnMode)
        Me.GroupBox2.Controls.Add(Me.Label213)
        Me.GroupBox2.Controls.Add(Me.Label217)
        Me.GroupBox2.Location = New System.Drawing.Point(17, 16)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(368, 247)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "LFn and RFn"
        '
        'cboRFnMode
        '
        Me.cboRFnMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRFnMode.FormattingEnabled = True
        Me.cboRFnMode.Items.AddRange(New Object() {"Level", "Toggle", "NumLock Level", "NumLock Toggle"})
        Me.cboRFnMode.Location = New System.Drawing.Point(86, 62)
        Me.cboRFnMode.Name = "cboRFnMode"
        Me.cboRFnMode.Size = New System.Drawing.Size(121, 21)
        Me.cboRFnMode.TabIndex = 25
        '
        'cboLFnMode
        '
        Me.cboLFnMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLFnMode.FormattingEnabled = True
        Me.cboLFnMode.Items.AddRange(New Object() {"Level", "Toggle", "Sticky"})
        Me.cboLFnMode.Location = New System.Drawing.Point(86, 26)
        Me.cboLFnMode.Name = "cboLFnMode"
        Me.cboLFnMode.Size = New System.Drawing.Size(121, 21)
        Me.cboLFnMode.TabIndex = 8
        '
        'Label213
        '
        Me.Label213.Location = New System.Drawing.Point(8, 65)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(100, 32)
        Me.Label213.TabIndex = 22
        Me.Label213.Text = "RFn Mode"
        '
        'Label217
        '
        Me.Label217.Location = New System.Drawing.Point(8, 30)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(100, 32)
        Me.Label217.TabIndex = 0
        Me.Label217.Text = "LFn Mode"
        '
        'tpgMatrix0
        '
        Me.tpgMatrix0.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.tpgMatrix0.Controls.Add(Me.btnCopyToMatrix3)
        Me.tpgMatrix0.Controls.Add(Me.btnCopyToMatrix2)
        Me.tpgMatrix0.Controls.Add(Me.btnCopyToMatrix1)
        Me.tpgMatrix0.Controls.Add(Me.btnClearMatrix0)
        Me.tpgMatrix0.Controls.Add(Me.Label244)
        Me.tpgMatrix0.Controls.Add(Me.Label245)
        Me.tpgMatrix0.Controls.Add(Me.Label117)
        Me.tpgMatrix0.Controls.Add(Me.Label116)
        Me.tpgMatrix0.Controls.Add(Me.Label115)
        Me.tpgMatrix0.Controls.Add(Me.Label114)
        Me.tpgMatrix0.Controls.Add(Me.Label113)
        Me.tpgMatrix0.Controls.Add(Me.Label112)
        Me.tpgMatrix0.Controls.Add(Me.Label111)
        Me.tpgMatrix0.Controls.Add(Me.Label110)
        Me.tpgMatrix0.Controls.Add(Me.Label109)
        Me.tpgMatrix0.Controls.Add(Me.Label108)
        Me.tpgMatrix0.Controls.Add(Me.Label107)
        Me.tpgMatrix0.Controls.Add(Me.Label106)
        Me.tpgMatrix0.Controls.Add(Me.Label105)
        Me.tpgMatrix0.Controls.Add(Me.Label104)
        Me.tpgMatrix0.Controls.Add(Me.Label103)
        Me.tpgMatrix0.Controls.Add(Me.Label102)
        Me.tpgMatrix0.Controls.Add(Me.Label101)
        Me.tpgMatrix0.Controls.Add(Me.Label100)
        Me.tpgMatrix0.Controls.Add(Me.Label86)
        Me.tpgMatrix0.Controls.Add(Me.Label87)
        Me.tpgMatrix0.Controls.Add(Me.Label94)
        Me.tpgMatrix0.Controls.Add(Me.Label95)
        Me.tpgMatrix0.Controls.Add(Me.Label96)
        Me.tpgMatrix0.Controls.Add(Me.Label97)
        Me.tpgMatrix0.Controls.Add(Me.Label98)
        Me.tpgMatrix0.Controls.Add(Me.Label99)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key145)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key146)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key147)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key148)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key149)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key150)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key151)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key152)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key153)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key154)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key155)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key156)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key157)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key158)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key159)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key160)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key33)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key34)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key35)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key36)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key37)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key38)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key39)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key40)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key137)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key138)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key139)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key140)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key141)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key142)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key143)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key144)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key129)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key130)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key131)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key132)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key133)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key134)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key135)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key136)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key121)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key122)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key123)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key124)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key125)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key126)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key127)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key128)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key113)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key114)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key115)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key116)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key117)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key118)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key119)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key120)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key105)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key106)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key107)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key108)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key109)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key110)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key111)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key112)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key97)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key98)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key99)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key100)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key101)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key102)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key103)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key104)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key89)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key90)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key91)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key92)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key93)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key94)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key95)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key96)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key81)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key82)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key83)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key84)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key85)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key86)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key87)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key88)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key73)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key74)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key75)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key76)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key77)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key78)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key79)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key80)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key65)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key66)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key67)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key68)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key69)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key70)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key71)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key72)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key57)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key58)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key59)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key60)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key61)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key62)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key63)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key64)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key49)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key50)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key51)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key52)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key53)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key54)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key55)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key56)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key41)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key42)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key43)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key44)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key45)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key46)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key47)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key48)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key25)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key26)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key27)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key28)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key29)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key30)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key31)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key32)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key17)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key18)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key19)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key20)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key21)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key22)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key23)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key24)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key9)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key10)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key11)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key12)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key13)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key14)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key15)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key16)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key8)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key7)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key6)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key5)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key4)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key3)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key2)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key1)
        Me.tpgMatrix0.Location = New System.Drawing.Point(4, 22)
        Me.tpgMatrix0.Name = "tpgMatrix0"
        Me.tpgMatrix0.Size = New System.Drawing.Size(1008, 620)
        Me.tpgMatrix0.TabIndex = 1
        Me.tpgMatrix0.Text = "Matrix 0"
        Me.tpgMatrix0.UseVisualStyleBackColor = True
        '
        'btnCopyToMatrix3
        '
        Me.btnCopyToMatrix3.Location = New System.Drawing.Point(520, 537)
        Me.btnCopyToMatrix3.Name = "btnCopyToMatrix3"
        Me.btnCopyToMatrix3.Size = New System.Drawing.Size(109, 23)
        Me.btnCopyToMatrix3.TabIndex = 241
        Me.btnCopyToMatrix3.Text = "Copy to Matrix3"
        Me.btnCopyToMatrix3.UseVisualStyleBackColor = True
        '
        'btnCopyToMatrix2
        '
        Me.btnCopyToMatrix2.Location = New System.Drawing.Point(405, 537)
        Me.btnCopyToMatrix2.Name = "btnCopyToMatrix2"
        Me.btnCopyToMatrix2.Size = New System.Drawing.Size(109, 23)
        Me.btnCopyToMatrix2.TabIndex = 240
        Me.btnCopyToMatrix2.Text = "Copy to Matrix2"
        Me.btnCopyToMatrix2.UseVisualStyleBackColor = True
        '
        'btnCopyToMatrix1
        '
        Me.btnCopyToMatrix1.Location = New System.Drawing.Point(290, 537)
        Me.btnCopyToMatrix1.Name = "btnCopyToMatrix1"
        Me.btnCopyToMatrix1.Size = New System.Drawing.Size(109, 23)
        Me.btnCopyToMatrix1.TabIndex = 239
        Me.btnCopyToMatrix1.Text = "Copy to Matrix1"
        Me.btnCopyToMatrix1.UseVisualStyleBackColor = True
        '
        'btnClearMatrix0
        '
        Me.btnClearMatrix0.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnClearMatrix0.Location = New System.Drawing.Point(72, 537)
        Me.btnClearMatrix0.Name = "btnClearMatrix0"
        Me.btnClearMatrix0.Size = New System.Drawing.Size(109, 23)
        Me.btnClearMatrix0.TabIndex = 238
        Me.btnClearMatrix0.Text = "Clear Matrix0"
        Me.btnClearMatrix0.UseVisualStyleBackColor = True
        '
        'Label244
        '
        Me.Label244.Location = New System.Drawing.Point(8, 488)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(48, 23)
        Me.Label244.TabIndex = 229
        Me.Label244.Text = "C19"
        Me.Label244.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label245
        '
        Me.Label245.Location = New System.Drawing.Point(8, 464)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(48, 23)
        Me.Label245.TabIndex = 220
        Me.Label245.Text = "C18"
        Me.Label245.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label117
        '
        Me.Label117.Location = New System.Drawing.Point(8, 440)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(48, 23)
        Me.Label117.TabIndex = 211
        Me.Label117.Text = "C17"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label116
        '
        Me.Label116.Location = New System.Drawing.Point(8, 416)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(48, 23)
        Me.Label116.TabIndex = 202
        Me.Label116.Text = "C16"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label115
        '
        Me.Label115.Location = New System.Drawing.Point(8, 392)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(48, 23)
        Me.Label115.TabIndex = 193
        Me.Label115.Text = "C15"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label114
        '
        Me.Label114.Location = New System.Drawing.Point(8, 368)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(48, 23)
        Me.Label114.TabIndex = 184
        Me.Label114.Text = "C14"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label113
        '
        Me.Label113.Location = New System.Drawing.Point(8, 344)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(48, 23)
        Me.Label113.TabIndex = 175
        Me.Label113.Text = "C13"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label112
        '
        Me.Label112.Location = New System.Drawing.Point(8, 320)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(48, 23)
        Me.Label112.TabIndex = 166
        Me.Label112.Text = "C12"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label111
        '
        Me.Label111.Location = New System.Drawing.Point(8, 296)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(48, 23)
        Me.Label111.TabIndex = 157
        Me.Label111.Text = "C11"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label110
        '
        Me.Label110.Location = New System.Drawing.Point(8, 272)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(48, 23)
        Me.Label110.TabIndex = 148
        Me.Label110.Text = "C10"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label109
        '
        Me.Label109.Location = New System.Drawing.Point(8, 248)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(48, 23)
        Me.Label109.TabIndex = 139
        Me.Label109.Text = "C9"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label108
        '
        Me.Label108.Location = New System.Drawing.Point(8, 224)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(48, 23)
        Me.Label108.TabIndex = 130
        Me.Label108.Text = "C8"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label107
        '
        Me.Label107.Location = New System.Drawing.Point(8, 200)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(48, 23)
        Me.Label107.TabIndex = 121
        Me.Label107.Text = "C7"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label106
        '
        Me.Label106.Location = New System.Drawing.Point(8, 176)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(48, 23)
    End Sub
End Class
