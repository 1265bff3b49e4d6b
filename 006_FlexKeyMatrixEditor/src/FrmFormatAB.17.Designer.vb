Partial Public Class FrmFormatAB
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmFormatAB))
        Me.UcfabMacroKey26 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey27 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey28 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey29 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey30 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey31 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey49 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey50 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey51 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey52 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey53 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey54 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey55 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey56 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey57 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey58 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey59 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey60 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey61 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey62 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey63 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey64 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey65 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey66 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey67 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey68 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey69 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey70 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey71 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey72 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey73 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey74 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey75 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey76 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey77 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey78 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey79 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey80 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey81 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey82 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey83 = New FlexKeyMatrixEditor.UCFABMacroKey()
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
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tpgSFunc.SuspendLayout()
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
        Me.tabFAB.Location = New System.Drawing.Point(2, 1)
        Me.tabFAB.Multiline = True
        Me.tabFAB.Name = "tabFAB"
        Me.tabFAB.SelectedIndex = 0
        Me.tabFAB.Size = New System.Drawing.Size(1705, 972)
        Me.tabFAB.TabIndex = 0
        '
        'tpgHeader
        '
        Me.tpgHeader.BackColor = System.Drawing.Color.Transparent
        Me.tpgHeader.Controls.Add(Me.GroupBox8)
        Me.tpgHeader.Controls.Add(Me.PictureBox1)
        Me.tpgHeader.Controls.Add(Me.GroupBox4)
        Me.tpgHeader.Controls.Add(Me.GroupBox1)
        Me.tpgHeader.Location = New System.Drawing.Point(4, 29)
        Me.tpgHeader.Name = "tpgHeader"
        Me.tpgHeader.Size = New System.Drawing.Size(1697, 939)
        Me.tpgHeader.TabIndex = 0
        Me.tpgHeader.Text = "Header Registers"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label47)
        Me.GroupBox8.Controls.Add(Me.hexCol19GhostDisabled)
        Me.GroupBox8.Controls.Add(Me.hexCol18GhostDisabled)
        Me.GroupBox8.Controls.Add(Me.hexCol17GhostDisabled)
        Me.GroupBox8.Controls.Add(Me.hexCol16GhostDisabled)
        Me.GroupBox8.Controls.Add(Me.Label49)
        Me.GroupBox8.Controls.Add(Me.hexCol15GhostDisabled)
        Me.GroupBox8.Controls.Add(Me.hexCol14GhostDisabled)
        Me.GroupBox8.Controls.Add(Me.hexCol13GhostDisabled)
        Me.GroupBox8.Controls.Add(Me.hexCol12GhostDisabled)
        Me.GroupBox8.Controls.Add(Me.hexCol11GhostDisabled)
        Me.GroupBox8.Controls.Add(Me.hexCol10GhostDisabled)
        Me.GroupBox8.Controls.Add(Me.hexCol09GhostDisabled)
        Me.GroupBox8.Controls.Add(Me.hexCol08GhostDisabled)
        Me.GroupBox8.Controls.Add(Me.hexCol07GhostDisabled)
        Me.GroupBox8.Controls.Add(Me.hexCol06GhostDisabled)
        Me.GroupBox8.Controls.Add(Me.hexCol05GhostDisabled)
        Me.GroupBox8.Controls.Add(Me.hexCol04GhostDisabled)
        Me.GroupBox8.Controls.Add(Me.hexCol03GhostDisabled)
        Me.GroupBox8.Controls.Add(Me.hexCol02GhostDisabled)
        Me.GroupBox8.Controls.Add(Me.hexCol01GhostDisabled)
        Me.GroupBox8.Controls.Add(Me.hexCol00GhostDisabled)
        Me.GroupBox8.Controls.Add(Me.Label64)
        Me.GroupBox8.Controls.Add(Me.Label65)
        Me.GroupBox8.Controls.Add(Me.Label66)
        Me.GroupBox8.Controls.Add(Me.Label67)
        Me.GroupBox8.Controls.Add(Me.Label60)
        Me.GroupBox8.Controls.Add(Me.Label61)
        Me.GroupBox8.Controls.Add(Me.Label62)
        Me.GroupBox8.Controls.Add(Me.Label63)
        Me.GroupBox8.Controls.Add(Me.Label56)
        Me.GroupBox8.Controls.Add(Me.Label57)
        Me.GroupBox8.Controls.Add(Me.Label58)
        Me.GroupBox8.Controls.Add(Me.Label59)
        Me.GroupBox8.Controls.Add(Me.Label55)
        Me.GroupBox8.Controls.Add(Me.Label54)
        Me.GroupBox8.Controls.Add(Me.Label53)
        Me.GroupBox8.Controls.Add(Me.Label52)
        Me.GroupBox8.Controls.Add(Me.Label51)
        Me.GroupBox8.Controls.Add(Me.Label50)
        Me.GroupBox8.Controls.Add(Me.Label48)
        Me.GroupBox8.Controls.Add(Me.Label46)
        Me.GroupBox8.Location = New System.Drawing.Point(666, 355)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(584, 306)
        Me.GroupBox8.TabIndex = 6
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Physical Key Uninstall Flags"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(13, 257)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(278, 20)
        Me.Label47.TabIndex = 86
        Me.Label47.Text = "Notes: Each byte represents R0 to R7"
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(8, 70)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(403, 32)
        Me.Label49.TabIndex = 57
        Me.Label49.Text = "Individual Physical Key Uninstall Flags"
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(443, 219)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(43, 33)
        Me.Label64.TabIndex = 85
        Me.Label64.Text = "C19"
        Me.Label64.Visible = False
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(443, 181)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(43, 33)
        Me.Label65.TabIndex = 84
        Me.Label65.Text = "C18"
        Me.Label65.Visible = False
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(443, 146)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(43, 32)
        Me.Label66.TabIndex = 83
        Me.Label66.Text = "C17"
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(443, 109)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(43, 32)
        Me.Label67.TabIndex = 82
        Me.Label67.Text = "C16"
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(331, 219)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(45, 33)
        Me.Label60.TabIndex = 81
        Me.Label60.Text = "C15"
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(331, 181)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(45, 33)
        Me.Label61.TabIndex = 80
        Me.Label61.Text = "C14"
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(331, 146)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(45, 32)
        Me.Label62.TabIndex = 79
        Me.Label62.Text = "C13"
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(331, 109)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(45, 32)
        Me.Label63.TabIndex = 78
        Me.Label63.Text = "C12"
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(226, 219)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(43, 33)
        Me.Label56.TabIndex = 77
        Me.Label56.Text = "C11"
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(226, 181)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(43, 33)
        Me.Label57.TabIndex = 76
        Me.Label57.Text = "C10"
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(226, 146)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(43, 32)
        Me.Label58.TabIndex = 75
        Me.Label58.Text = "C9"
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(226, 109)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(43, 32)
        Me.Label59.TabIndex = 74
        Me.Label59.Text = "C8"
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(118, 219)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(45, 33)
        Me.Label55.TabIndex = 73
        Me.Label55.Text = "C7"
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(118, 181)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(45, 33)
        Me.Label54.TabIndex = 72
        Me.Label54.Text = "C6"
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(118, 146)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(45, 32)
        Me.Label53.TabIndex = 71
        Me.Label53.Text = "C5"
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(118, 109)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(45, 32)
        Me.Label52.TabIndex = 70
        Me.Label52.Text = "C4"
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(10, 219)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(43, 33)
        Me.Label51.TabIndex = 69
        Me.Label51.Text = "C3"
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(10, 181)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(43, 33)
        Me.Label50.TabIndex = 68
        Me.Label50.Text = "C2"
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(10, 146)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(43, 32)
        Me.Label48.TabIndex = 67
        Me.Label48.Text = "C1"
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(10, 109)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(43, 32)
        Me.Label46.TabIndex = 36
        Me.Label46.Text = "C0"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(1278, 35)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(260, 80)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label45)
        Me.GroupBox4.Controls.Add(Me.Label44)
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.Controls.Add(Me.Label28)
        Me.GroupBox4.Controls.Add(Me.hexDebounceUpTime)
        Me.GroupBox4.Controls.Add(Me.Label199)
        Me.GroupBox4.Controls.Add(Me.hexReserved15)
        Me.GroupBox4.Controls.Add(Me.Label201)
        Me.GroupBox4.Controls.Add(Me.hexReserved21)
        Me.GroupBox4.Controls.Add(Me.hexReserved20)
        Me.GroupBox4.Controls.Add(Me.hexReserved17)
        Me.GroupBox4.Controls.Add(Me.hexReserved16)
        Me.GroupBox4.Controls.Add(Me.hexReserved14)
        Me.GroupBox4.Controls.Add(Me.hexDebounceDownTime)
        Me.GroupBox4.Controls.Add(Me.Label225)
        Me.GroupBox4.Controls.Add(Me.Label228)
        Me.GroupBox4.Controls.Add(Me.Label233)
        Me.GroupBox4.Controls.Add(Me.Label235)
        Me.GroupBox4.Location = New System.Drawing.Point(661, 23)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(589, 309)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Keyboard Control Registers"
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(306, 77)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(115, 34)
        Me.Label45.TabIndex = 66
        Me.Label45.Text = "Reserved3:"
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(30, 77)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(160, 36)
        Me.Label44.TabIndex = 65
        Me.Label44.Text = "IOConfig"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(306, 23)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(160, 47)
        Me.Label29.TabIndex = 64
        Me.Label29.Text = "Drive Time (31.25us/tick)"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(30, 28)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(170, 47)
        Me.Label28.TabIndex = 63
        Me.Label28.Text = "Scan Full Time (250us/tick)"
        '
        'Label199
        '
        Me.Label199.Location = New System.Drawing.Point(376, 175)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(160, 34)
        Me.Label199.TabIndex = 23
        Me.Label199.Text = " (1 Hex)"
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label201
        '
        Me.Label201.Location = New System.Drawing.Point(30, 175)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(160, 47)
        Me.Label201.TabIndex = 22
        Me.Label201.Text = "Debounce Up Time (times)"
        '
        'Label225
        '
        Me.Label225.Location = New System.Drawing.Point(376, 225)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(90, 34)
        Me.Label225.TabIndex = 16
        Me.Label225.Text = " (2 Hex)"
        Me.Label225.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label228
        '
        Me.Label228.Location = New System.Drawing.Point(376, 127)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(160, 34)
        Me.Label228.TabIndex = 14
        Me.Label228.Text = " (1 Hex)"
        Me.Label228.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label233
        '
        Me.Label233.Location = New System.Drawing.Point(30, 229)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(116, 34)
        Me.Label233.TabIndex = 3
        Me.Label233.Text = "Reserved2:"
        '
        'Label235
        '
        Me.Label235.Location = New System.Drawing.Point(30, 124)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(160, 47)
        Me.Label235.TabIndex = 0
        Me.Label235.Text = "Debounce Down Time (times)"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.Label198)
        Me.GroupBox1.Controls.Add(Me.hexMfrData15)
        Me.GroupBox1.Controls.Add(Me.hexMfrData14)
        Me.GroupBox1.Controls.Add(Me.hexMfrData13)
        Me.GroupBox1.Controls.Add(Me.hexMfrData12)
        Me.GroupBox1.Controls.Add(Me.hexReserved10)
        Me.GroupBox1.Controls.Add(Me.hexReserved12)
        Me.GroupBox1.Controls.Add(Me.hexReserved13)
        Me.GroupBox1.Controls.Add(Me.hexReserved11)
        Me.GroupBox1.Controls.Add(Me.hexMfrData19)
        Me.GroupBox1.Controls.Add(Me.hexMfrData11)
        Me.GroupBox1.Controls.Add(Me.hexMfrData10)
        Me.GroupBox1.Controls.Add(Me.hexMfrData18)
        Me.GroupBox1.Controls.Add(Me.hexMfrData9)
        Me.GroupBox1.Controls.Add(Me.hexMfrData17)
        Me.GroupBox1.Controls.Add(Me.hexMfrData8)
        Me.GroupBox1.Controls.Add(Me.hexMfrData7)
        Me.GroupBox1.Controls.Add(Me.hexMfrData16)
        Me.GroupBox1.Controls.Add(Me.hexMfrData6)
        Me.GroupBox1.Controls.Add(Me.hexMfrData5)
        Me.GroupBox1.Controls.Add(Me.hexMfrData4)
        Me.GroupBox1.Controls.Add(Me.hexMfrData3)
        Me.GroupBox1.Controls.Add(Me.hexMfrData2)
        Me.GroupBox1.Controls.Add(Me.hexReserved06)
        Me.GroupBox1.Controls.Add(Me.hexMfrData1)
        Me.GroupBox1.Controls.Add(Me.hexReserved05)
        Me.GroupBox1.Controls.Add(Me.hexReserved04)
        Me.GroupBox1.Controls.Add(Me.hexReserved03)
        Me.GroupBox1.Controls.Add(Me.hexReserved02)
        Me.GroupBox1.Controls.Add(Me.hexReserved01)
        Me.GroupBox1.Controls.Add(Me.hexReserved00)
        Me.GroupBox1.Controls.Add(Me.hexMfrData0)
        Me.GroupBox1.Controls.Add(Me.hexFormatID)
        Me.GroupBox1.Controls.Add(Me.Label209)
        Me.GroupBox1.Controls.Add(Me.Label208)
        Me.GroupBox1.Controls.Add(Me.Label203)
        Me.GroupBox1.Controls.Add(Me.Label202)
        Me.GroupBox1.Controls.Add(Me.Label200)
        Me.GroupBox1.Controls.Add(Me.Label196)
        Me.GroupBox1.Location = New System.Drawing.Point(26, 23)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(588, 309)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Header"
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(243, 82)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(160, 33)
        Me.Label35.TabIndex = 64
        Me.Label35.Text = "(1 Hex)"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(13, 89)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(96, 34)
        Me.Label34.TabIndex = 63
        Me.Label34.Text = "Revision"
        '
        'Label198
        '
        Me.Label198.Location = New System.Drawing.Point(13, 259)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(96, 33)
        Me.Label198.TabIndex = 53
        Me.Label198.Text = "Reserved1"
        '
        'Label209
        '
        Me.Label209.Location = New System.Drawing.Point(400, 124)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(82, 34)
        Me.Label209.TabIndex = 20
        Me.Label209.Text = " (6 Hex)"
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label208
        '
        Me.Label208.Location = New System.Drawing.Point(11, 199)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(98, 33)
        Me.Label208.TabIndex = 19
        Me.Label208.Text = " (16 Hex)"
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label203
        '
        Me.Label203.Location = New System.Drawing.Point(243, 44)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(160, 33)
        Me.Label203.TabIndex = 14
        Me.Label203.Text = "(1 Hex)"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label202
        '
        Me.Label202.Location = New System.Drawing.Point(13, 132)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(115, 33)
        Me.Label202.TabIndex = 7
        Me.Label202.Text = "Reserved0"
        '
        'Label200
        '
        Me.Label200.Location = New System.Drawing.Point(13, 181)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(115, 34)
        Me.Label200.TabIndex = 5
        Me.Label200.Text = "Mfr Data"
        '
        'Label196
        '
        Me.Label196.Location = New System.Drawing.Point(13, 47)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(115, 33)
        Me.Label196.TabIndex = 0
        Me.Label196.Text = "Format ID"
        '
        'tpgSFunc
        '
        Me.tpgSFunc.Controls.Add(Me.GroupBox5)
        Me.tpgSFunc.Controls.Add(Me.GroupBox3)
        Me.tpgSFunc.Controls.Add(Me.GroupBox2)
        Me.tpgSFunc.Location = New System.Drawing.Point(4, 29)
        Me.tpgSFunc.Name = "tpgSFunc"
        Me.tpgSFunc.Padding = New System.Windows.Forms.Padding(3)
        Me.tpgSFunc.Size = New System.Drawing.Size(1697, 939)
        Me.tpgSFunc.TabIndex = 10
        Me.tpgSFunc.Text = "SFunc"
        Me.tpgSFunc.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.chkPWMAutoOffEn)
        Me.GroupBox5.Controls.Add(Me.Label10)
        Me.GroupBox5.Controls.Add(Me.Label9)
        Me.GroupBox5.Controls.Add(Me.chkPWM_PWMInverted)
        Me.GroupBox5.Controls.Add(Me.chkPWMAutoPorOn)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_22)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_13)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_21)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_14)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_20)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_15)
        Me.GroupBox5.Controls.Add(Me.chkPWMAutoKeyOn)
        Me.GroupBox5.Controls.Add(Me.Label1)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_18)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_25)
        Me.GroupBox5.Controls.Add(Me.Label243)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_24)
        Me.GroupBox5.Controls.Add(Me.Label232)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_23)
        Me.GroupBox5.Controls.Add(Me.hexPWMStep)
        Me.GroupBox5.Controls.Add(Me.Label236)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_12)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_19)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_11)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_10)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_9)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_8)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_17)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_7)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_16)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_6)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_5)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_4)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_3)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_2)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_1)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_0)
        Me.GroupBox5.Controls.Add(Me.hexPWMAutoOffTimeH)
        Me.GroupBox5.Controls.Add(Me.hexPWMAutoOffTimeL)
        Me.GroupBox5.Controls.Add(Me.hexPWMFlags)
        Me.GroupBox5.Controls.Add(Me.Label237)
        Me.GroupBox5.Controls.Add(Me.hexPWMPeriod)
        Me.GroupBox5.Controls.Add(Me.Label238)
        Me.GroupBox5.Controls.Add(Me.Label239)
        Me.GroupBox5.Controls.Add(Me.hexPWMOnDuty)
        Me.GroupBox5.Controls.Add(Me.Label240)
        Me.GroupBox5.Controls.Add(Me.Label241)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Location = New System.Drawing.Point(661, 23)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(835, 544)
        Me.GroupBox5.TabIndex = 6
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Backlight PWM"
        '
        'chkPWMAutoOffEn
        '
        Me.chkPWMAutoOffEn.AutoSize = True
        Me.chkPWMAutoOffEn.Location = New System.Drawing.Point(334, 180)
        Me.chkPWMAutoOffEn.Name = "chkPWMAutoOffEn"
        Me.chkPWMAutoOffEn.Size = New System.Drawing.Size(462, 24)
        Me.chkPWMAutoOffEn.TabIndex = 98
        Me.chkPWMAutoOffEn.Text = "AutoOff When No KeyPress Event Happens for AutoOffTime"
        Me.chkPWMAutoOffEn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPWMAutoOffEn.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(282, 253)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(136, 35)
        Me.Label10.TabIndex = 97
        Me.Label10.Text = " (High, Low)"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(234, 206)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(84, 35)
        Me.Label9.TabIndex = 96
        Me.Label9.Text = " (1 Hex)"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkPWM_PWMInverted
        '
        Me.chkPWM_PWMInverted.AutoSize = True
        Me.chkPWM_PWMInverted.Location = New System.Drawing.Point(334, 142)
        Me.chkPWM_PWMInverted.Name = "chkPWM_PWMInverted"
        Me.chkPWM_PWMInverted.Size = New System.Drawing.Size(284, 24)
        Me.chkPWM_PWMInverted.TabIndex = 95
        Me.chkPWM_PWMInverted.Text = "PWM Output Inverted (PWM Mode)"
        Me.chkPWM_PWMInverted.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPWM_PWMInverted.UseVisualStyleBackColor = True
        '
        'chkPWMAutoPorOn
        '
        Me.chkPWMAutoPorOn.AutoSize = True
        Me.chkPWMAutoPorOn.Location = New System.Drawing.Point(334, 108)
        Me.chkPWMAutoPorOn.Name = "chkPWMAutoPorOn"
        Me.chkPWMAutoPorOn.Size = New System.Drawing.Size(209, 24)
        Me.chkPWMAutoPorOn.TabIndex = 91
        Me.chkPWMAutoPorOn.Text = "AutoOn When Power On"
        Me.chkPWMAutoPorOn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPWMAutoPorOn.UseVisualStyleBackColor = True
        '
        'chkPWMAutoKeyOn
        '
        Me.chkPWMAutoKeyOn.AutoSize = True
        Me.chkPWMAutoKeyOn.Location = New System.Drawing.Point(334, 73)
        Me.chkPWMAutoKeyOn.Name = "chkPWMAutoKeyOn"
        Me.chkPWMAutoKeyOn.Size = New System.Drawing.Size(228, 24)
        Me.chkPWMAutoKeyOn.TabIndex = 87
        Me.chkPWMAutoKeyOn.Text = "AutoOn When Key Pressed"
        Me.chkPWMAutoKeyOn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPWMAutoKeyOn.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(234, 159)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(84, 35)
        Me.Label1.TabIndex = 86
        Me.Label1.Text = " (1 Hex)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label243
        '
        Me.Label243.Location = New System.Drawing.Point(21, 254)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(160, 44)
        Me.Label243.TabIndex = 83
        Me.Label243.Text = "Backlight AutoOff Time"
        '
        'Label232
        '
        Me.Label232.Location = New System.Drawing.Point(19, 352)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(98, 31)
        Me.Label232.TabIndex = 82
        Me.Label232.Text = " (26 Hex)"
        Me.Label232.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label236
        '
        Me.Label236.Location = New System.Drawing.Point(21, 210)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(160, 43)
        Me.Label236.TabIndex = 79
        Me.Label236.Text = "Flags"
        '
        'Label237
        '
        Me.Label237.Location = New System.Drawing.Point(19, 159)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(160, 46)
        Me.Label237.TabIndex = 35
        Me.Label237.Text = "Step"
        '
        'Label238
        '
        Me.Label238.Location = New System.Drawing.Point(234, 110)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(89, 33)
        Me.Label238.TabIndex = 33
        Me.Label238.Text = " (1 Hex)"
        Me.Label238.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label239
        '
        Me.Label239.Location = New System.Drawing.Point(19, 120)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(171, 31)
        Me.Label239.TabIndex = 32
        Me.Label239.Text = "Period"
        '
        'Label240
        '
        Me.Label240.Location = New System.Drawing.Point(234, 66)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(89, 33)
        Me.Label240.TabIndex = 30
        Me.Label240.Text = " (1 Hex)"
        Me.Label240.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label241
        '
        Me.Label241.Location = New System.Drawing.Point(19, 75)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(171, 32)
        Me.Label241.TabIndex = 29
        Me.Label241.Text = "OnDuty"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(22, 336)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(160, 47)
        Me.Label8.TabIndex = 83
        Me.Label8.Text = "Reserved"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label231)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_17)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_16)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_15)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_14)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_13)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_12)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_11)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_10)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_9)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_8)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_7)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_6)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_5)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_4)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_3)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_2)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_1)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_0)
        Me.GroupBox3.Controls.Add(Me.Label226)
        Me.GroupBox3.Controls.Add(Me.hexI2cConfigH)
        Me.GroupBox3.Controls.Add(Me.Label222)
        Me.GroupBox3.Controls.Add(Me.Label223)
        Me.GroupBox3.Controls.Add(Me.hexI2cConfigL)
        Me.GroupBox3.Controls.Add(Me.Label220)
        Me.GroupBox3.Controls.Add(Me.Label221)
        Me.GroupBox3.Controls.Add(Me.hexLedSpecialEnH)
        Me.GroupBox3.Controls.Add(Me.Label214)
        Me.GroupBox3.Controls.Add(Me.Label216)
        Me.GroupBox3.Controls.Add(Me.hexLedSpecialEnL)
        Me.GroupBox3.Controls.Add(Me.Label218)
        Me.GroupBox3.Controls.Add(Me.Label219)
        Me.GroupBox3.Location = New System.Drawing.Point(27, 393)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(589, 425)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "GPO && SCO"
        '
        'Label231
        '
        Me.Label231.Location = New System.Drawing.Point(16, 278)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(98, 33)
        Me.Label231.TabIndex = 82
        Me.Label231.Text = " (18 Hex)"
        Me.Label231.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label226
        '
        Me.Label226.Location = New System.Drawing.Point(16, 246)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(160, 46)
        Me.Label226.TabIndex = 32
        Me.Label226.Text = "Reserved"
        '
        'Label222
        '
        Me.Label222.Location = New System.Drawing.Point(326, 181)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(160, 34)
        Me.Label222.TabIndex = 30
        Me.Label222.Text = " (1 Hex)"
        Me.Label222.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label223
        '
        Me.Label223.Location = New System.Drawing.Point(16, 189)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(160, 46)
        Me.Label223.TabIndex = 29
        Me.Label223.Text = "CommConfig1"
        '
        'Label220
        '
        Me.Label220.Location = New System.Drawing.Point(326, 139)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(160, 33)
        Me.Label220.TabIndex = 26
        Me.Label220.Text = " (1 Hex)"
        Me.Label220.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label221
        '
        Me.Label221.Location = New System.Drawing.Point(13, 139)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(160, 47)
        Me.Label221.TabIndex = 25
        Me.Label221.Text = "CommConfig0"
        '
        'Label214
        '
        Me.Label214.Location = New System.Drawing.Point(326, 95)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(160, 34)
        Me.Label214.TabIndex = 23
        Me.Label214.Text = " (1 Hex)"
        Me.Label214.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label216
        '
        Me.Label216.Location = New System.Drawing.Point(13, 95)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(160, 47)
        Me.Label216.TabIndex = 22
        Me.Label216.Text = "LedSpecialEn1"
        '
        'Label218
        '
        Me.Label218.Location = New System.Drawing.Point(326, 48)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(160, 34)
        Me.Label218.TabIndex = 14
        Me.Label218.Text = " (1 Hex)"
        Me.Label218.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label219
        '
        Me.Label219.Location = New System.Drawing.Point(16, 48)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(178, 47)
        Me.Label219.TabIndex = 0
        Me.Label219.Text = "LedSpecialEn0"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkRfnPowerOn)
        Me.GroupBox2.Controls.Add(Me.chkLfnPowerOn)
        Me.GroupBox2.Controls.Add(Me.cboRFnMode)
        Me.GroupBox2.Controls.Add(Me.cboLFnMode)
        Me.GroupBox2.Controls.Add(Me.Label213)
        Me.GroupBox2.Controls.Add(Me.Label217)
        Me.GroupBox2.Location = New System.Drawing.Point(27, 23)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(589, 361)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "LFn and RFn"
        '
        'chkRfnPowerOn
        '
        Me.chkRfnPowerOn.AutoSize = True
        Me.chkRfnPowerOn.Location = New System.Drawing.Point(280, 47)
        Me.chkRfnPowerOn.Name = "chkRfnPowerOn"
        Me.chkRfnPowerOn.Size = New System.Drawing.Size(210, 24)
        Me.chkRfnPowerOn.TabIndex = 89
        Me.chkRfnPowerOn.Text = "RFn On When Power On"
        Me.chkRfnPowerOn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkRfnPowerOn.UseVisualStyleBackColor = True
        '
        'chkLfnPowerOn
        '
        Me.chkLfnPowerOn.AutoSize = True
        Me.chkLfnPowerOn.Location = New System.Drawing.Point(21, 47)
        Me.chkLfnPowerOn.Name = "chkLfnPowerOn"
        Me.chkLfnPowerOn.Size = New System.Drawing.Size(207, 24)
        Me.chkLfnPowerOn.TabIndex = 88
        Me.chkLfnPowerOn.Text = "LFn On When Power On"
        Me.chkLfnPowerOn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkLfnPowerOn.UseVisualStyleBackColor = True
        '
        'cboRFnMode
        '
        Me.cboRFnMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRFnMode.FormattingEnabled = True
        Me.cboRFnMode.Items.AddRange(New Object() {"Level", "Toggle"})
        Me.cboRFnMode.Location = New System.Drawing.Point(141, 167)
        Me.cboRFnMode.Name = "cboRFnMode"
        Me.cboRFnMode.Size = New System.Drawing.Size(193, 28)
        Me.cboRFnMode.TabIndex = 25
        '
        'cboLFnMode
        '
        Me.cboLFnMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLFnMode.FormattingEnabled = True
        Me.cboLFnMode.Items.AddRange(New Object() {"Level", "Toggle", "Sticky"})
        Me.cboLFnMode.Location = New System.Drawing.Point(141, 114)
        Me.cboLFnMode.Name = "cboLFnMode"
        Me.cboLFnMode.Size = New System.Drawing.Size(193, 28)
        Me.cboLFnMode.TabIndex = 8
        '
        'Label213
        '
        Me.Label213.Location = New System.Drawing.Point(16, 171)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(160, 47)
        Me.Label213.TabIndex = 22
        Me.Label213.Text = "RFn Mode"
        '
        'Label217
        '
        Me.Label217.Location = New System.Drawing.Point(16, 120)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(160, 47)
        Me.Label217.TabIndex = 0
        Me.Label217.Text = "LFn Mode"
        '
        'tpgMatrix0
        '
        Me.tpgMatrix0.BackColor = System.Drawing.Color.Transparent
        Me.tpgMatrix0.Controls.Add(Me.btnCopyToMatrix3)
        Me.tpgMatrix0.Controls.Add(Me.btnCopyToMatrix2)
        Me.tpgMatrix0.Controls.Add(Me.btnCopyToMatrix1)
        Me.tpgMatrix0.Controls.Add(Me.btnClearMatrix0)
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
        Me.tpgMatrix0.Controls.Add(Me.Label245)
        Me.tpgMatrix0.Controls.Add(Me.Label244)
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
    End Sub

End Class
