Partial Class FrmFormatAB
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As New System.ComponentModel.ComponentResourceManager(GetType(FrmFormatAB))
        Me.UcfabMacroKey88 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.UcfabMacroKey89 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.UcfabMacroKey90 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.tpgMacroKeys4 = New System.Windows.Forms.TabPage
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.UcfabMacroKey91 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.UcfabMacroKey92 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.UcfabMacroKey93 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.UcfabMacroKey94 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.UcfabMacroKey95 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.UcfabMacroKey96 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.UcfabMacroKey97 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.UcfabMacroKey98 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.UcfabMacroKey99 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.UcfabMacroKey100 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.UcfabMacroKey101 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.UcfabMacroKey102 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.UcfabMacroKey103 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.UcfabMacroKey104 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.UcfabMacroKey105 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.UcfabMacroKey106 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.UcfabMacroKey107 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.UcfabMacroKey108 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.UcfabMacroKey109 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.UcfabMacroKey110 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.UcfabMacroKey111 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.UcfabMacroKey112 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.UcfabMacroKey113 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.UcfabMacroKey114 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.tpgMacroKeys5 = New System.Windows.Forms.TabPage
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.UcfabMacroKey118 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.UcfabMacroKey119 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.UcfabMacroKey120 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.UcfabMacroKey121 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.UcfabMacroKey122 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.UcfabMacroKey123 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.UcfabMacroKey124 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.UcfabMacroKey125 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.UcfabMacroKey126 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.UcfabMacroKey127 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.UcfabMacroKey128 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.UcfabMacroKey129 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.UcfabMacroKey130 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.UcfabMacroKey131 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.UcfabMacroKey132 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.UcfabMacroKey133 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.UcfabMacroKey134 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.UcfabMacroKey135 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.UcfabMacroKey136 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.UcfabMacroKey137 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.UcfabMacroKey138 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.tpgDescriptor = New System.Windows.Forms.TabPage
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.txtSerialNumberString = New System.Windows.Forms.TextBox
        Me.txtProductString = New System.Windows.Forms.TextBox
        Me.txtManufacturerString = New System.Windows.Forms.TextBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.hexLangIDH = New FlexKeyMatrixEditor.UCHexTextBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.hexLangIDL = New FlexKeyMatrixEditor.UCHexTextBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.hexVersionH = New FlexKeyMatrixEditor.UCHexTextBox
        Me.hexVersionL = New FlexKeyMatrixEditor.UCHexTextBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.hexProductIDH = New FlexKeyMatrixEditor.UCHexTextBox
        Me.hexVendorIDH = New FlexKeyMatrixEditor.UCHexTextBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.hexProductIDL = New FlexKeyMatrixEditor.UCHexTextBox
        Me.hexVendorIDL = New FlexKeyMatrixEditor.UCHexTextBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.mnuFile = New System.Windows.Forms.MenuItem
        Me.mnuNew = New System.Windows.Forms.MenuItem
        Me.mnuOpen = New System.Windows.Forms.MenuItem
        Me.mnuSave = New System.Windows.Forms.MenuItem
        Me.mnuSaveAs = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.mnuImport = New System.Windows.Forms.MenuItem
        Me.mnuClose = New System.Windows.Forms.MenuItem
        Me.mnuExit = New System.Windows.Forms.MenuItem
        Me.mnuHelp = New System.Windows.Forms.MenuItem
        Me.mnuAbout = New System.Windows.Forms.MenuItem
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.Label204 = New System.Windows.Forms.Label
        Me.Label205 = New System.Windows.Forms.Label
        Me.Label206 = New System.Windows.Forms.Label
        Me.Label207 = New System.Windows.Forms.Label
        Me.Label210 = New System.Windows.Forms.Label
        Me.Label211 = New System.Windows.Forms.Label
        Me.ImportFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.UcHexTextBox31 = New FlexKeyMatrixEditor.UCHexTextBox
        Me.UcHexTextBox32 = New FlexKeyMatrixEditor.UCHexTextBox
        Me.UcHexTextBox33 = New FlexKeyMatrixEditor.UCHexTextBox
        Me.UcHexTextBox34 = New FlexKeyMatrixEditor.UCHexTextBox
        Me.tabFAB.SuspendLayout()
        Me.tpgHeader.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tpgSFunc.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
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
        Me.tpgDescriptor.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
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
        Me.tabFAB.Controls.Add(Me.tpgDescriptor)
        Me.tabFAB.Location = New System.Drawing.Point(1, 1)
        Me.tabFAB.Multiline = True
        Me.tabFAB.Name = "tabFAB"
        Me.tabFAB.SelectedIndex = 0
        Me.tabFAB.Size = New System.Drawing.Size(1066, 665)
        Me.tabFAB.TabIndex = 0
        '
        'tpgHeader
        '
        Me.tpgHeader.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.tpgHeader.Controls.Add(Me.GroupBox9)
        Me.tpgHeader.Controls.Add(Me.Label50)
        Me.tpgHeader.Controls.Add(Me.GroupBox8)
        Me.tpgHeader.Controls.Add(Me.GroupBox7)
        Me.tpgHeader.Controls.Add(Me.PictureBox1)
        Me.tpgHeader.Controls.Add(Me.GroupBox4)
        Me.tpgHeader.Controls.Add(Me.GroupBox1)
        Me.tpgHeader.Location = New System.Drawing.Point(4, 22)
        Me.tpgHeader.Name = "tpgHeader"
        Me.tpgHeader.Size = New System.Drawing.Size(1058, 639)
        Me.tpgHeader.TabIndex = 0
        Me.tpgHeader.Text = "Header Registers"
        Me.tpgHeader.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox9.Controls.Add(Me.Label28)
        Me.GroupBox9.Controls.Add(Me.hexReserved13)
        Me.GroupBox9.Controls.Add(Me.hexReserved14)
        Me.GroupBox9.Controls.Add(Me.hexReserved12)
        Me.GroupBox9.Controls.Add(Me.hexReserved11)
        Me.GroupBox9.Controls.Add(Me.Label51)
        Me.GroupBox9.Controls.Add(Me.hexReserved16)
        Me.GroupBox9.Controls.Add(Me.Label29)
        Me.GroupBox9.Controls.Add(Me.hexReserved10)
        Me.GroupBox9.Controls.Add(Me.hexReserved17)
        Me.GroupBox9.Controls.Add(Me.hexReserved15)
        Me.GroupBox9.Location = New System.Drawing.Point(413, 426)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(368, 100)
        Me.GroupBox9.TabIndex = 67
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "GPO 0-4 Power On State"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(12, 16)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(119, 23)
        Me.Label28.TabIndex = 63
        Me.Label28.Text = "GPO Power On State"
        '
        'hexReserved13
        '
        Me.hexReserved13.Location = New System.Drawing.Point(165, 42)
        Me.hexReserved13.Name = "hexReserved13"
        Me.hexReserved13.Size = New System.Drawing.Size(24, 24)
        Me.hexReserved13.TabIndex = 58
        Me.hexReserved13.Value = 0
        '
        'hexReserved14
        '
        Me.hexReserved14.Location = New System.Drawing.Point(195, 42)
        Me.hexReserved14.Name = "hexReserved14"
        Me.hexReserved14.Size = New System.Drawing.Size(24, 24)
        Me.hexReserved14.TabIndex = 59
        Me.hexReserved14.Value = 0
        '
        'hexReserved12
        '
        Me.hexReserved12.Location = New System.Drawing.Point(137, 42)
        Me.hexReserved12.Name = "hexReserved12"
        Me.hexReserved12.Size = New System.Drawing.Size(24, 24)
        Me.hexReserved12.TabIndex = 57
        Me.hexReserved12.Value = 0
        '
        'hexReserved11
        '
        Me.hexReserved11.Location = New System.Drawing.Point(107, 42)
        Me.hexReserved11.Name = "hexReserved11"
        Me.hexReserved11.Size = New System.Drawing.Size(24, 24)
        Me.hexReserved11.TabIndex = 56
        Me.hexReserved11.Value = 0
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(11, 72)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(60, 23)
        Me.Label51.TabIndex = 65
        Me.Label51.Text = "Reserved"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'hexReserved16
        '
        Me.hexReserved16.Location = New System.Drawing.Point(107, 72)
        Me.hexReserved16.Name = "hexReserved16"
        Me.hexReserved16.Size = New System.Drawing.Size(24, 24)
        Me.hexReserved16.TabIndex = 61
        Me.hexReserved16.Value = 0
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(12, 39)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(51, 23)
        Me.Label29.TabIndex = 64
        Me.Label29.Text = " (5 Hex)"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'hexReserved10
        '
        Me.hexReserved10.Location = New System.Drawing.Point(78, 42)
        Me.hexReserved10.Name = "hexReserved10"
        Me.hexReserved10.Size = New System.Drawing.Size(24, 24)
        Me.hexReserved10.TabIndex = 55
        Me.hexReserved10.Value = 0
        '
        'hexReserved17
        '
        Me.hexReserved17.Location = New System.Drawing.Point(135, 72)
        Me.hexReserved17.Name = "hexReserved17"
        Me.hexReserved17.Size = New System.Drawing.Size(24, 24)
        Me.hexReserved17.TabIndex = 62
        Me.hexReserved17.Value = 0
        '
        'hexReserved15
        '
        Me.hexReserved15.Location = New System.Drawing.Point(77, 72)
        Me.hexReserved15.Name = "hexReserved15"
        Me.hexReserved15.Size = New System.Drawing.Size(24, 24)
        Me.hexReserved15.TabIndex = 60
        Me.hexReserved15.Value = 0
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Location = New System.Drawing.Point(13, 376)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(167, 23)
        Me.Label50.TabIndex = 66
        Me.Label50.Text = "1 Scan Tick = 12ms"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox8.Controls.Add(Me.Label65)
        Me.GroupBox8.Controls.Add(Me.hexReserved04)
        Me.GroupBox8.Controls.Add(Me.hexReserved02)
        Me.GroupBox8.Controls.Add(Me.Label64)
        Me.GroupBox8.Controls.Add(Me.Label8)
        Me.GroupBox8.Controls.Add(Me.Label49)
        Me.GroupBox8.Controls.Add(Me.Label48)
        Me.GroupBox8.Controls.Add(Me.Label47)
        Me.GroupBox8.Controls.Add(Me.hexReserved03)
        Me.GroupBox8.Controls.Add(Me.Label46)
        Me.GroupBox8.Controls.Add(Me.Label202)
        Me.GroupBox8.Controls.Add(Me.hexReserved01)
        Me.GroupBox8.Location = New System.Drawing.Point(16, 233)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(368, 138)
        Me.GroupBox8.TabIndex = 6
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "AB Rotary Encoder Settings"
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(166, 42)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(202, 22)
        Me.Label65.TabIndex = 69
        Me.Label65.Text = "(0= 1detent/pulse; 1=2detents/pulse)"
        '
        'hexReserved04
        '
        Me.hexReserved04.Location = New System.Drawing.Point(134, 94)
        Me.hexReserved04.Name = "hexReserved04"
        Me.hexReserved04.Size = New System.Drawing.Size(24, 23)
        Me.hexReserved04.TabIndex = 31
        Me.hexReserved04.Value = 0
        '
        'hexReserved02
        '
        Me.hexReserved02.Location = New System.Drawing.Point(134, 46)
        Me.hexReserved02.Name = "hexReserved02"
        Me.hexReserved02.Size = New System.Drawing.Size(23, 24)
        Me.hexReserved02.TabIndex = 29
        Me.hexReserved02.Value = 0
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(11, 46)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(116, 22)
        Me.Label64.TabIndex = 68
        Me.Label64.Text = "Detent Settings (8)"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(166, 19)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(202, 23)
        Me.Label8.TabIndex = 67
        Me.Label8.Text = "(0= 1detent/pulse; 1=2detents/pulse)"
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(166, 64)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(166, 24)
        Me.Label49.TabIndex = 66
        Me.Label49.Text = " (LSB = 1 Scan Tick)"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(166, 94)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(166, 22)
        Me.Label48.TabIndex = 65
        Me.Label48.Text = " (LSB = 1 Scan Tick)"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(11, 94)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(117, 37)
        Me.Label47.TabIndex = 33
        Me.Label47.Text = "Stop Then Report Judge Time"
        '
        'hexReserved03
        '
        Me.hexReserved03.Location = New System.Drawing.Point(134, 70)
        Me.hexReserved03.Name = "hexReserved03"
        Me.hexReserved03.Size = New System.Drawing.Size(24, 24)
        Me.hexReserved03.TabIndex = 30
        Me.hexReserved03.Value = 0
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(11, 70)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(71, 24)
        Me.Label46.TabIndex = 32
        Me.Label46.Text = "Report Rate"
        '
        'Label202
        '
        Me.Label202.Location = New System.Drawing.Point(11, 19)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(117, 23)
        Me.Label202.TabIndex = 7
        Me.Label202.Text = "Detent Settings (0-7)"
        '
        'hexReserved01
        '
        Me.hexReserved01.Location = New System.Drawing.Point(134, 23)
        Me.hexReserved01.Name = "hexReserved01"
        Me.hexReserved01.Size = New System.Drawing.Size(24, 24)
        Me.hexReserved01.TabIndex = 28
        Me.hexReserved01.Value = 0
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox7.Controls.Add(Me.Label57)
        Me.GroupBox7.Controls.Add(Me.Label56)
        Me.GroupBox7.Controls.Add(Me.Label55)
        Me.GroupBox7.Controls.Add(Me.hexMfrData8)
        Me.GroupBox7.Controls.Add(Me.hexMfrData9)
        Me.GroupBox7.Controls.Add(Me.hexMfrData10)
        Me.GroupBox7.Controls.Add(Me.Label54)
        Me.GroupBox7.Controls.Add(Me.Label53)
        Me.GroupBox7.Controls.Add(Me.Label52)
        Me.GroupBox7.Controls.Add(Me.hexMfrData11)
        Me.GroupBox7.Controls.Add(Me.hexMfrData12)
        Me.GroupBox7.Controls.Add(Me.hexMfrData13)
        Me.GroupBox7.Controls.Add(Me.hexMfrData14)
        Me.GroupBox7.Controls.Add(Me.hexMfrData15)
        Me.GroupBox7.Controls.Add(Me.Label197)
        Me.GroupBox7.Controls.Add(Me.Label198)
        Me.GroupBox7.Controls.Add(Me.hexMfrData19)
        Me.GroupBox7.Controls.Add(Me.hexMfrData18)
        Me.GroupBox7.Controls.Add(Me.hexMfrData17)
        Me.GroupBox7.Controls.Add(Me.hexMfrData16)
        Me.GroupBox7.Location = New System.Drawing.Point(413, 233)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(368, 187)
        Me.GroupBox7.TabIndex = 5
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "PLogic"
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(6, 142)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(63, 23)
        Me.Label57.TabIndex = 71
        Me.Label57.Text = "Condition 3"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(6, 113)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(63, 23)
        Me.Label56.TabIndex = 70
        Me.Label56.Text = "Condition 2"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(6, 84)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(63, 23)
        Me.Label55.TabIndex = 69
        Me.Label55.Text = "Condition 1"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'hexMfrData8
        '
        Me.hexMfrData8.Location = New System.Drawing.Point(72, 54)
        Me.hexMfrData8.Name = "hexMfrData8"
        Me.hexMfrData8.Size = New System.Drawing.Size(24, 24)
        Me.hexMfrData8.TabIndex = 41
        Me.hexMfrData8.Value = 0
        '
        'hexMfrData9
        '
        Me.hexMfrData9.Location = New System.Drawing.Point(118, 54)
        Me.hexMfrData9.Name = "hexMfrData9"
        Me.hexMfrData9.Size = New System.Drawing.Size(24, 24)
        Me.hexMfrData9.TabIndex = 42
        Me.hexMfrData9.Value = 0
        '
        'hexMfrData10
        '
        Me.hexMfrData10.Location = New System.Drawing.Point(163, 54)
        Me.hexMfrData10.Name = "hexMfrData10"
        Me.hexMfrData10.Size = New System.Drawing.Size(24, 24)
        Me.hexMfrData10.TabIndex = 43
        Me.hexMfrData10.Value = 0
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(154, 19)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(41, 23)
        Me.Label54.TabIndex = 68
        Me.Label54.Text = "KeyNo"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(109, 19)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(36, 23)
        Me.Label53.TabIndex = 67
        Me.Label53.Text = "Value"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(67, 19)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(36, 23)
        Me.Label52.TabIndex = 66
        Me.Label52.Text = "Mask"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'hexMfrData11
        '
        Me.hexMfrData11.Location = New System.Drawing.Point(72, 84)
        Me.hexMfrData11.Name = "hexMfrData11"
        Me.hexMfrData11.Size = New System.Drawing.Size(24, 24)
        Me.hexMfrData11.TabIndex = 44
        Me.hexMfrData11.Value = 0
        '
        'hexMfrData12
        '
        Me.hexMfrData12.Location = New System.Drawing.Point(118, 84)
        Me.hexMfrData12.Name = "hexMfrData12"
        Me.hexMfrData12.Size = New System.Drawing.Size(24, 24)
        Me.hexMfrData12.TabIndex = 45
        Me.hexMfrData12.Value = 0
        '
        'hexMfrData13
        '
        Me.hexMfrData13.Location = New System.Drawing.Point(163, 84)
        Me.hexMfrData13.Name = "hexMfrData13"
        Me.hexMfrData13.Size = New System.Drawing.Size(24, 24)
        Me.hexMfrData13.TabIndex = 46
        Me.hexMfrData13.Value = 0
        '
        'hexMfrData14
        '
        Me.hexMfrData14.Location = New System.Drawing.Point(72, 113)
        Me.hexMfrData14.Name = "hexMfrData14"
        Me.hexMfrData14.Size = New System.Drawing.Size(24, 24)
        Me.hexMfrData14.TabIndex = 47
        Me.hexMfrData14.Value = 0
        '
        'hexMfrData15
        '
        Me.hexMfrData15.Location = New System.Drawing.Point(118, 113)
        Me.hexMfrData15.Name = "hexMfrData15"
        Me.hexMfrData15.Size = New System.Drawing.Size(24, 24)
        Me.hexMfrData15.TabIndex = 48
        Me.hexMfrData15.Value = 0
        '
        'Label197
        '
        Me.Label197.Location = New System.Drawing.Point(6, 54)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(63, 23)
        Me.Label197.TabIndex = 54
        Me.Label197.Text = "Condition 0"
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label198
        '
        Me.Label198.Location = New System.Drawing.Point(8, 24)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(55, 23)
        Me.Label198.TabIndex = 53
        Me.Label198.Text = "PLogic"
        '
        'hexMfrData19
        '
        Me.hexMfrData19.Location = New System.Drawing.Point(163, 142)
        Me.hexMfrData19.Name = "hexMfrData19"
        Me.hexMfrData19.Size = New System.Drawing.Size(24, 24)
        Me.hexMfrData19.TabIndex = 52
        Me.hexMfrData19.Value = 0
        '
        'hexMfrData18
        '
        Me.hexMfrData18.Location = New System.Drawing.Point(118, 142)
        Me.hexMfrData18.Name = "hexMfrData18"
        Me.hexMfrData18.Size = New System.Drawing.Size(24, 24)
        Me.hexMfrData18.TabIndex = 51
        Me.hexMfrData18.Value = 0
        '
        'hexMfrData17
        '
        Me.hexMfrData17.Location = New System.Drawing.Point(72, 142)
        Me.hexMfrData17.Name = "hexMfrData17"
        Me.hexMfrData17.Size = New System.Drawing.Size(24, 24)
        Me.hexMfrData17.TabIndex = 50
        Me.hexMfrData17.Value = 0
        '
        'hexMfrData16
        '
        Me.hexMfrData16.Location = New System.Drawing.Point(163, 113)
        Me.hexMfrData16.Name = "hexMfrData16"
        Me.hexMfrData16.Size = New System.Drawing.Size(24, 24)
        Me.hexMfrData16.TabIndex = 49
        Me.hexMfrData16.Value = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(797, 29)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(174, 69)
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.Label45)
        Me.GroupBox4.Controls.Add(Me.hexDebounceUpTime)
        Me.GroupBox4.Controls.Add(Me.Label201)
        Me.GroupBox4.Controls.Add(Me.hexReserved21)
        Me.GroupBox4.Controls.Add(Me.hexReserved20)
        Me.GroupBox4.Controls.Add(Me.hexDebounceDownTime)
        Me.GroupBox4.Controls.Add(Me.Label233)
        Me.GroupBox4.Controls.Add(Me.Label235)
        Me.GroupBox4.Controls.Add(Me.hexReserved06)
        Me.GroupBox4.Controls.Add(Me.hexReserved05)
        Me.GroupBox4.Location = New System.Drawing.Point(413, 16)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(368, 211)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Keyboard Control Registers"
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(8, 134)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(123, 23)
        Me.Label45.TabIndex = 35
        Me.Label45.Text = "Delay Func/Key Time:"
        '
        'hexDebounceUpTime
        '
        Me.hexDebounceUpTime.Location = New System.Drawing.Point(136, 65)
        Me.hexDebounceUpTime.Name = "hexDebounceUpTime"
        Me.hexDebounceUpTime.Size = New System.Drawing.Size(25, 24)
        Me.hexDebounceUpTime.TabIndex = 24
        Me.hexDebounceUpTime.Value = 0
        '
        'Label201
        '
        Me.Label201.Location = New System.Drawing.Point(8, 65)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(100, 32)
        Me.Label201.TabIndex = 22
        Me.Label201.Text = "Debounce Up Time (times)"
        '
        'hexReserved21
        '
        Me.hexReserved21.Location = New System.Drawing.Point(166, 100)
        Me.hexReserved21.Name = "hexReserved21"
        Me.hexReserved21.Size = New System.Drawing.Size(24, 24)
        Me.hexReserved21.TabIndex = 20
        Me.hexReserved21.Value = 0
        '
        'hexReserved20
        '
        Me.hexReserved20.Location = New System.Drawing.Point(136, 100)
        Me.hexReserved20.Name = "hexReserved20"
        Me.hexReserved20.Size = New System.Drawing.Size(24, 24)
        Me.hexReserved20.TabIndex = 19
        Me.hexReserved20.Value = 0
        '
        'hexDebounceDownTime
        '
        Me.hexDebounceDownTime.Location = New System.Drawing.Point(136, 32)
        Me.hexDebounceDownTime.Name = "hexDebounceDownTime"
        Me.hexDebounceDownTime.Size = New System.Drawing.Size(23, 24)
        Me.hexDebounceDownTime.TabIndex = 17
        Me.hexDebounceDownTime.Value = 0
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
        'hexReserved06
        '
        Me.hexReserved06.Location = New System.Drawing.Point(166, 134)
        Me.hexReserved06.Name = "hexReserved06"
        Me.hexReserved06.Size = New System.Drawing.Size(24, 25)
        Me.hexReserved06.TabIndex = 33
        Me.hexReserved06.Value = 0
        '
        'hexReserved05
        '
        Me.hexReserved05.Location = New System.Drawing.Point(136, 134)
        Me.hexReserved05.Name = "hexReserved05"
        Me.hexReserved05.Size = New System.Drawing.Size(24, 25)
        Me.hexReserved05.TabIndex = 32
        Me.hexReserved05.Value = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Label34)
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
        Me.GroupBox1.Controls.Add(Me.Label200)
        Me.GroupBox1.Controls.Add(Me.Label196)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(368, 211)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Header"
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(8, 61)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(60, 23)
        Me.Label34.TabIndex = 63
        Me.Label34.Text = "Revision"
        '
        'hexMfrData7
        '
        Me.hexMfrData7.Location = New System.Drawing.Point(277, 122)
        Me.hexMfrData7.Name = "hexMfrData7"
        Me.hexMfrData7.Size = New System.Drawing.Size(24, 24)
        Me.hexMfrData7.TabIndex = 40
        Me.hexMfrData7.Value = 0
        '
        'hexMfrData6
        '
        Me.hexMfrData6.Location = New System.Drawing.Point(248, 122)
        Me.hexMfrData6.Name = "hexMfrData6"
        Me.hexMfrData6.Size = New System.Drawing.Size(24, 24)
        Me.hexMfrData6.TabIndex = 39
        Me.hexMfrData6.Value = 0
        '
        'hexMfrData5
        '
        Me.hexMfrData5.Location = New System.Drawing.Point(219, 122)
        Me.hexMfrData5.Name = "hexMfrData5"
        Me.hexMfrData5.Size = New System.Drawing.Size(24, 24)
        Me.hexMfrData5.TabIndex = 38
        Me.hexMfrData5.Value = 0
        '
        'hexMfrData4
        '
        Me.hexMfrData4.Location = New System.Drawing.Point(190, 122)
        Me.hexMfrData4.Name = "hexMfrData4"
        Me.hexMfrData4.Size = New System.Drawing.Size(24, 24)
        Me.hexMfrData4.TabIndex = 37
        Me.hexMfrData4.Value = 0
        '
        'hexMfrData3
        '
        Me.hexMfrData3.Location = New System.Drawing.Point(161, 122)
        Me.hexMfrData3.Name = "hexMfrData3"
        Me.hexMfrData3.Size = New System.Drawing.Size(24, 24)
        Me.hexMfrData3.TabIndex = 36
        Me.hexMfrData3.Value = 0
        '
        'hexMfrData2
        '
        Me.hexMfrData2.Location = New System.Drawing.Point(132, 122)
        Me.hexMfrData2.Name = "hexMfrData2"
        Me.hexMfrData2.Size = New System.Drawing.Size(24, 24)
        Me.hexMfrData2.TabIndex = 35
        Me.hexMfrData2.Value = 0
        '
        'hexMfrData1
        '
        Me.hexMfrData1.Location = New System.Drawing.Point(103, 122)
        Me.hexMfrData1.Name = "hexMfrData1"
        Me.hexMfrData1.Size = New System.Drawing.Size(24, 24)
        Me.hexMfrData1.TabIndex = 34
        Me.hexMfrData1.Value = 0
        '
        'hexReserved00
        '
        Me.hexReserved00.Enabled = False
        Me.hexReserved00.Location = New System.Drawing.Point(74, 58)
        Me.hexReserved00.Name = "hexReserved00"
        Me.hexReserved00.Size = New System.Drawing.Size(24, 24)
        Me.hexReserved00.TabIndex = 27
        Me.hexReserved00.Value = 0
        '
        'hexMfrData0
        '
        Me.hexMfrData0.Location = New System.Drawing.Point(74, 122)
        Me.hexMfrData0.Name = "hexMfrData0"
        Me.hexMfrData0.Size = New System.Drawing.Size(24, 24)
        Me.hexMfrData0.TabIndex = 26
        Me.hexMfrData0.Value = 0
        '
        'hexFormatID
        '
        Me.hexFormatID.Enabled = False
        Me.hexFormatID.Location = New System.Drawing.Point(74, 31)
        Me.hexFormatID.Name = "hexFormatID"
        Me.hexFormatID.Size = New System.Drawing.Size(24, 32)
        Me.hexFormatID.TabIndex = 21
        Me.hexFormatID.Value = 0
        '
        'Label208
        '
        Me.Label208.Location = New System.Drawing.Point(7, 136)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(61, 23)
        Me.Label208.TabIndex = 19
        Me.Label208.Text = " (8 Hex)"
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label200
        '
        Me.Label200.Location = New System.Drawing.Point(8, 124)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(72, 23)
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
        Me.tpgSFunc.Controls.Add(Me.GroupBox11)
        Me.tpgSFunc.Controls.Add(Me.GroupBox10)
        Me.tpgSFunc.Controls.Add(Me.GroupBox6)
        Me.tpgSFunc.Controls.Add(Me.GroupBox5)
        Me.tpgSFunc.Controls.Add(Me.GroupBox3)
        Me.tpgSFunc.Controls.Add(Me.GroupBox2)
        Me.tpgSFunc.Location = New System.Drawing.Point(4, 22)
        Me.tpgSFunc.Name = "tpgSFunc"
        Me.tpgSFunc.Padding = New System.Windows.Forms.Padding(3)
        Me.tpgSFunc.Size = New System.Drawing.Size(192, 74)
        Me.tpgSFunc.TabIndex = 10
        Me.tpgSFunc.Text = "SFunc"
        Me.tpgSFunc.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.hexPWM1_AutoOffTimeLow)
        Me.GroupBox11.Controls.Add(Me.Label63)
        Me.GroupBox11.Controls.Add(Me.hexPWM1_AutoOffTime)
        Me.GroupBox11.Controls.Add(Me.Label59)
        Me.GroupBox11.Controls.Add(Me.chkPWM1_AutoKeyOn)
        Me.GroupBox11.Controls.Add(Me.Label1)
        Me.GroupBox11.Controls.Add(Me.hexPWM1_PowerOnLevel)
        Me.GroupBox11.Controls.Add(Me.Label11)
        Me.GroupBox11.Controls.Add(Me.hexPWM1_LevelTable15)
        Me.GroupBox11.Controls.Add(Me.hexPWM1_LevelTable14)
        Me.GroupBox11.Controls.Add(Me.hexPWM1_LevelTable13)
        Me.GroupBox11.Controls.Add(Me.hexPWM1_LevelTable12)
        Me.GroupBox11.Controls.Add(Me.hexPWM1_LevelTable11)
        Me.GroupBox11.Controls.Add(Me.hexPWM1_LevelTable10)
        Me.GroupBox11.Controls.Add(Me.hexPWM1_LevelTable09)
        Me.GroupBox11.Controls.Add(Me.hexPWM1_LevelTable08)
        Me.GroupBox11.Controls.Add(Me.hexPWM1_LevelTable07)
        Me.GroupBox11.Controls.Add(Me.hexPWM1_LevelTable06)
        Me.GroupBox11.Controls.Add(Me.hexPWM1_LevelTable05)
        Me.GroupBox11.Controls.Add(Me.hexPWM1_LevelTable04)
        Me.GroupBox11.Controls.Add(Me.hexPWM1_LevelTable03)
        Me.GroupBox11.Controls.Add(Me.hexPWM1_LevelTable02)
        Me.GroupBox11.Controls.Add(Me.hexPWM1_LevelTable01)
        Me.GroupBox11.Controls.Add(Me.hexPWM1_LevelTable00)
        Me.GroupBox11.Controls.Add(Me.Label12)
        Me.GroupBox11.Controls.Add(Me.hexPWM1_LevelNum)
        Me.GroupBox11.Controls.Add(Me.Label13)
        Me.GroupBox11.Controls.Add(Me.hexPWM1_Period)
        Me.GroupBox11.Controls.Add(Me.Label31)
        Me.GroupBox11.Location = New System.Drawing.Point(413, 262)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(368, 229)
        Me.GroupBox11.TabIndex = 9
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Backlight PWM1"
        '
        'hexPWM1_AutoOffTimeLow
        '
        Me.hexPWM1_AutoOffTimeLow.Location = New System.Drawing.Point(206, 192)
        Me.hexPWM1_AutoOffTimeLow.Name = "hexPWM1_AutoOffTimeLow"
        Me.hexPWM1_AutoOffTimeLow.Size = New System.Drawing.Size(21, 25)
        Me.hexPWM1_AutoOffTimeLow.TabIndex = 92
        Me.hexPWM1_AutoOffTimeLow.Value = 0
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(174, 195)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(37, 30)
        Me.Label63.TabIndex = 91
        Me.Label63.Text = "Low"
        '
        'hexPWM1_AutoOffTime
        '
        Me.hexPWM1_AutoOffTime.Location = New System.Drawing.Point(148, 192)
        Me.hexPWM1_AutoOffTime.Name = "hexPWM1_AutoOffTime"
        Me.hexPWM1_AutoOffTime.Size = New System.Drawing.Size(22, 25)
        Me.hexPWM1_AutoOffTime.TabIndex = 85
        Me.hexPWM1_AutoOffTime.Value = 0
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(117, 192)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(36, 31)
        Me.Label59.TabIndex = 90
        Me.Label59.Text = "High"
        '
        'chkPWM1_AutoKeyOn
        '
        Me.chkPWM1_AutoKeyOn.AutoSize = True
        Me.chkPWM1_AutoKeyOn.Location = New System.Drawing.Point(119, 87)
        Me.chkPWM1_AutoKeyOn.Name = "chkPWM1_AutoKeyOn"
        Me.chkPWM1_AutoKeyOn.Size = New System.Drawing.Size(156, 17)
        Me.chkPWM1_AutoKeyOn.TabIndex = 87
        Me.chkPWM1_AutoKeyOn.Text = "AutoOn When Key Pressed"
        Me.chkPWM1_AutoKeyOn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPWM1_AutoKeyOn.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 195)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 30)
        Me.Label1.TabIndex = 83
        Me.Label1.Text = "Backlight AutoOff Time"
        '
        'hexPWM1_PowerOnLevel
        '
        Me.hexPWM1_PowerOnLevel.Location = New System.Drawing.Point(118, 111)
        Me.hexPWM1_PowerOnLevel.Name = "hexPWM1_PowerOnLevel"
        Me.hexPWM1_PowerOnLevel.Size = New System.Drawing.Size(25, 24)
        Me.hexPWM1_PowerOnLevel.TabIndex = 81
        Me.hexPWM1_PowerOnLevel.Value = 0
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(13, 144)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 30)
        Me.Label11.TabIndex = 79
        Me.Label11.Text = "Backlight Level PWM WdithTable"
        '
        'hexPWM1_LevelTable15
        '
        Me.hexPWM1_LevelTable15.Location = New System.Drawing.Point(322, 163)
        Me.hexPWM1_LevelTable15.Name = "hexPWM1_LevelTable15"
        Me.hexPWM1_LevelTable15.Size = New System.Drawing.Size(24, 24)
        Me.hexPWM1_LevelTable15.TabIndex = 78
        Me.hexPWM1_LevelTable15.Value = 0
        '
        'hexPWM1_LevelTable14
        '
        Me.hexPWM1_LevelTable14.Location = New System.Drawing.Point(294, 163)
        Me.hexPWM1_LevelTable14.Name = "hexPWM1_LevelTable14"
        Me.hexPWM1_LevelTable14.Size = New System.Drawing.Size(24, 24)
        Me.hexPWM1_LevelTable14.TabIndex = 77
        Me.hexPWM1_LevelTable14.Value = 0
        '
        'hexPWM1_LevelTable13
        '
        Me.hexPWM1_LevelTable13.Location = New System.Drawing.Point(264, 163)
        Me.hexPWM1_LevelTable13.Name = "hexPWM1_LevelTable13"
        Me.hexPWM1_LevelTable13.Size = New System.Drawing.Size(24, 24)
        Me.hexPWM1_LevelTable13.TabIndex = 76
        Me.hexPWM1_LevelTable13.Value = 0
        '
        'hexPWM1_LevelTable12
        '
        Me.hexPWM1_LevelTable12.Location = New System.Drawing.Point(235, 163)
        Me.hexPWM1_LevelTable12.Name = "hexPWM1_LevelTable12"
        Me.hexPWM1_LevelTable12.Size = New System.Drawing.Size(24, 24)
        Me.hexPWM1_LevelTable12.TabIndex = 75
        Me.hexPWM1_LevelTable12.Value = 0
        '
        'hexPWM1_LevelTable11
        '
        Me.hexPWM1_LevelTable11.Location = New System.Drawing.Point(206, 163)
        Me.hexPWM1_LevelTable11.Name = "hexPWM1_LevelTable11"
        Me.hexPWM1_LevelTable11.Size = New System.Drawing.Size(24, 24)
        Me.hexPWM1_LevelTable11.TabIndex = 74
        Me.hexPWM1_LevelTable11.Value = 0
        '
        'hexPWM1_LevelTable10
        '
        Me.hexPWM1_LevelTable10.Location = New System.Drawing.Point(177, 163)
        Me.hexPWM1_LevelTable10.Name = "hexPWM1_LevelTable10"
        Me.hexPWM1_LevelTable10.Size = New System.Drawing.Size(24, 24)
        Me.hexPWM1_LevelTable10.TabIndex = 73
        Me.hexPWM1_LevelTable10.Value = 0
        '
        'hexPWM1_LevelTable09
        '
        Me.hexPWM1_LevelTable09.Location = New System.Drawing.Point(148, 163)
        Me.hexPWM1_LevelTable09.Name = "hexPWM1_LevelTable09"
        Me.hexPWM1_LevelTable09.Size = New System.Drawing.Size(24, 24)
        Me.hexPWM1_LevelTable09.TabIndex = 72
        Me.hexPWM1_LevelTable09.Value = 0
        '
        'hexPWM1_LevelTable08
        '
        Me.hexPWM1_LevelTable08.Location = New System.Drawing.Point(119, 163)
        Me.hexPWM1_LevelTable08.Name = "hexPWM1_LevelTable08"
        Me.hexPWM1_LevelTable08.Size = New System.Drawing.Size(24, 24)
        Me.hexPWM1_LevelTable08.TabIndex = 71
        Me.hexPWM1_LevelTable08.Value = 0
        '
        'hexPWM1_LevelTable07
        '
        Me.hexPWM1_LevelTable07.Location = New System.Drawing.Point(322, 137)
        Me.hexPWM1_LevelTable07.Name = "hexPWM1_LevelTable07"
        Me.hexPWM1_LevelTable07.Size = New System.Drawing.Size(24, 24)
        Me.hexPWM1_LevelTable07.TabIndex = 70
        Me.hexPWM1_LevelTable07.Value = 0
        '
        'hexPWM1_LevelTable06
        '
        Me.hexPWM1_LevelTable06.Location = New System.Drawing.Point(294, 137)
        Me.hexPWM1_LevelTable06.Name = "hexPWM1_LevelTable06"
        Me.hexPWM1_LevelTable06.Size = New System.Drawing.Size(24, 24)
        Me.hexPWM1_LevelTable06.TabIndex = 69
        Me.hexPWM1_LevelTable06.Value = 0
        '
        'hexPWM1_LevelTable05
        '
        Me.hexPWM1_LevelTable05.Location = New System.Drawing.Point(264, 137)
        Me.hexPWM1_LevelTable05.Name = "hexPWM1_LevelTable05"
        Me.hexPWM1_LevelTable05.Size = New System.Drawing.Size(24, 24)
        Me.hexPWM1_LevelTable05.TabIndex = 68
        Me.hexPWM1_LevelTable05.Value = 0
        '
        'hexPWM1_LevelTable04
        '
        Me.hexPWM1_LevelTable04.Location = New System.Drawing.Point(235, 137)
        Me.hexPWM1_LevelTable04.Name = "hexPWM1_LevelTable04"
        Me.hexPWM1_LevelTable04.Size = New System.Drawing.Size(24, 24)
        Me.hexPWM1_LevelTable04.TabIndex = 67
        Me.hexPWM1_LevelTable04.Value = 0
        '
        'hexPWM1_LevelTable03
        '
        Me.hexPWM1_LevelTable03.Location = New System.Drawing.Point(206, 137)
        Me.hexPWM1_LevelTable03.Name = "hexPWM1_LevelTable03"
        Me.hexPWM1_LevelTable03.Size = New System.Drawing.Size(24, 24)
        Me.hexPWM1_LevelTable03.TabIndex = 66
        Me.hexPWM1_LevelTable03.Value = 0
        '
        'hexPWM1_LevelTable02
        '
        Me.hexPWM1_LevelTable02.Location = New System.Drawing.Point(177, 137)
        Me.hexPWM1_LevelTable02.Name = "hexPWM1_LevelTable02"
        Me.hexPWM1_LevelTable02.Size = New System.Drawing.Size(24, 24)
        Me.hexPWM1_LevelTable02.TabIndex = 65
        Me.hexPWM1_LevelTable02.Value = 0
        '
        'hexPWM1_LevelTable01
        '
        Me.hexPWM1_LevelTable01.Location = New System.Drawing.Point(148, 137)
        Me.hexPWM1_LevelTable01.Name = "hexPWM1_LevelTable01"
        Me.hexPWM1_LevelTable01.Size = New System.Drawing.Size(24, 24)
        Me.hexPWM1_LevelTable01.TabIndex = 64
        Me.hexPWM1_LevelTable01.Value = 0
        '
        'hexPWM1_LevelTable00
        '
        Me.hexPWM1_LevelTable00.Location = New System.Drawing.Point(119, 137)
        Me.hexPWM1_LevelTable00.Name = "hexPWM1_LevelTable00"
        Me.hexPWM1_LevelTable00.Size = New System.Drawing.Size(24, 24)
        Me.hexPWM1_LevelTable00.TabIndex = 63
        Me.hexPWM1_LevelTable00.Value = 0
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(12, 111)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 30)
        Me.Label12.TabIndex = 35
        Me.Label12.Text = "Backlight Power On Level"
        '
        'hexPWM1_LevelNum
        '
        Me.hexPWM1_LevelNum.Location = New System.Drawing.Point(119, 57)
        Me.hexPWM1_LevelNum.Name = "hexPWM1_LevelNum"
        Me.hexPWM1_LevelNum.Size = New System.Drawing.Size(24, 24)
        Me.hexPWM1_LevelNum.TabIndex = 34
        Me.hexPWM1_LevelNum.Value = 0
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(13, 57)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(108, 32)
        Me.Label13.TabIndex = 32
        Me.Label13.Text = "Backlight Level Number"
        '
        'hexPWM1_Period
        '
        Me.hexPWM1_Period.Location = New System.Drawing.Point(119, 29)
        Me.hexPWM1_Period.Name = "hexPWM1_Period"
        Me.hexPWM1_Period.Size = New System.Drawing.Size(24, 24)
        Me.hexPWM1_Period.TabIndex = 31
        Me.hexPWM1_Period.Value = 0
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(13, 29)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(100, 32)
        Me.Label31.TabIndex = 29
        Me.Label31.Text = "Backlight PWM Period"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label35)
        Me.GroupBox10.Controls.Add(Me.Label33)
        Me.GroupBox10.Controls.Add(Me.Label43)
        Me.GroupBox10.Controls.Add(Me.Label62)
        Me.GroupBox10.Controls.Add(Me.Label42)
        Me.GroupBox10.Controls.Add(Me.Label61)
        Me.GroupBox10.Controls.Add(Me.Label60)
        Me.GroupBox10.Controls.Add(Me.hexSFuncReserved10)
        Me.GroupBox10.Controls.Add(Me.hexSFuncReserved11)
        Me.GroupBox10.Controls.Add(Me.hexSFuncReserved12)
        Me.GroupBox10.Controls.Add(Me.hexSFuncReserved13)
        Me.GroupBox10.Controls.Add(Me.Label9)
        Me.GroupBox10.Controls.Add(Me.hexSFuncReserved14)
        Me.GroupBox10.Controls.Add(Me.hexSFuncReserved15)
        Me.GroupBox10.Location = New System.Drawing.Point(17, 495)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(367, 136)
        Me.GroupBox10.TabIndex = 8
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Analog Inputs (0-15)"
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(146, 52)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(167, 23)
        Me.Label35.TabIndex = 100
        Me.Label35.Text = " (LSB = 1 Scan Tick)"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(146, 80)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(167, 23)
        Me.Label33.TabIndex = 99
        Me.Label33.Text = " (LSB = 1 Scan Tick)"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(171, 107)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(100, 30)
        Me.Label43.TabIndex = 98
        Me.Label43.Text = "Reserved"
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(11, 54)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(99, 21)
        Me.Label62.TabIndex = 96
        Me.Label62.Text = "Report Rate"
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(13, 111)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(100, 30)
        Me.Label42.TabIndex = 97
        Me.Label42.Text = "Filter (1, 2 or 4)"
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(172, 24)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(99, 21)
        Me.Label61.TabIndex = 95
        Me.Label61.Text = "Analog Numer"
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(12, 24)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(99, 21)
        Me.Label60.TabIndex = 94
        Me.Label60.Text = "Report Threshold"
        '
        'hexSFuncReserved10
        '
        Me.hexSFuncReserved10.Location = New System.Drawing.Point(117, 24)
        Me.hexSFuncReserved10.Name = "hexSFuncReserved10"
        Me.hexSFuncReserved10.Size = New System.Drawing.Size(24, 24)
        Me.hexSFuncReserved10.TabIndex = 63
        Me.hexSFuncReserved10.Value = 0
        '
        'hexSFuncReserved11
        '
        Me.hexSFuncReserved11.Location = New System.Drawing.Point(277, 24)
        Me.hexSFuncReserved11.Name = "hexSFuncReserved11"
        Me.hexSFuncReserved11.Size = New System.Drawing.Size(24, 24)
        Me.hexSFuncReserved11.TabIndex = 64
        Me.hexSFuncReserved11.Value = 0
        '
        'hexSFuncReserved12
        '
        Me.hexSFuncReserved12.Location = New System.Drawing.Point(116, 54)
        Me.hexSFuncReserved12.Name = "hexSFuncReserved12"
        Me.hexSFuncReserved12.Size = New System.Drawing.Size(24, 24)
        Me.hexSFuncReserved12.TabIndex = 65
        Me.hexSFuncReserved12.Value = 0
        '
        'hexSFuncReserved13
        '
        Me.hexSFuncReserved13.Location = New System.Drawing.Point(116, 81)
        Me.hexSFuncReserved13.Name = "hexSFuncReserved13"
        Me.hexSFuncReserved13.Size = New System.Drawing.Size(24, 24)
        Me.hexSFuncReserved13.TabIndex = 66
        Me.hexSFuncReserved13.Value = 0
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(12, 75)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 30)
        Me.Label9.TabIndex = 85
        Me.Label9.Text = "Stop then Report Judge Time"
        '
        'hexSFuncReserved14
        '
        Me.hexSFuncReserved14.Location = New System.Drawing.Point(117, 106)
        Me.hexSFuncReserved14.Name = "hexSFuncReserved14"
        Me.hexSFuncReserved14.Size = New System.Drawing.Size(24, 24)
        Me.hexSFuncReserved14.TabIndex = 67
        Me.hexSFuncReserved14.Value = 0
        '
        'hexSFuncReserved15
        '
        Me.hexSFuncReserved15.Location = New System.Drawing.Point(277, 106)
        Me.hexSFuncReserved15.Name = "hexSFuncReserved15"
        Me.hexSFuncReserved15.Size = New System.Drawing.Size(24, 24)
        Me.hexSFuncReserved15.TabIndex = 68
        Me.hexSFuncReserved15.Value = 0
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label30)
        Me.GroupBox6.Controls.Add(Me.hexSuspendControl)
        Me.GroupBox6.Controls.Add(Me.Label32)
        Me.GroupBox6.Controls.Add(Me.Label10)
        Me.GroupBox6.Controls.Add(Me.hexEmergencyLEDAutoOffTime)
        Me.GroupBox6.Controls.Add(Me.Label248)
        Me.GroupBox6.Controls.Add(Me.hexSFuncReserved01)
        Me.GroupBox6.Controls.Add(Me.hexSFuncReserved00)
        Me.GroupBox6.Controls.Add(Me.hexLEDInverted)
        Me.GroupBox6.Location = New System.Drawing.Point(17, 392)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(368, 99)
        Me.GroupBox6.TabIndex = 7
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "LEDs, Suspend && Reset"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(171, 68)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(77, 21)
        Me.Label30.TabIndex = 93
        Me.Label30.Text = "Reserved"
        Me.Label30.Visible = False
        '
        'hexSuspendControl
        '
        Me.hexSuspendControl.Location = New System.Drawing.Point(119, 68)
        Me.hexSuspendControl.Name = "hexSuspendControl"
        Me.hexSuspendControl.Size = New System.Drawing.Size(24, 24)
        Me.hexSuspendControl.TabIndex = 91
        Me.hexSuspendControl.Value = 0
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(13, 68)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(100, 32)
        Me.Label32.TabIndex = 90
        Me.Label32.Text = "Suspend Control"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(171, 38)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 30)
        Me.Label10.TabIndex = 86
        Me.Label10.Text = "Reserved"
        '
        'hexEmergencyLEDAutoOffTime
        '
        Me.hexEmergencyLEDAutoOffTime.Location = New System.Drawing.Point(277, 70)
        Me.hexEmergencyLEDAutoOffTime.Name = "hexEmergencyLEDAutoOffTime"
        Me.hexEmergencyLEDAutoOffTime.Size = New System.Drawing.Size(24, 24)
        Me.hexEmergencyLEDAutoOffTime.TabIndex = 83
        Me.hexEmergencyLEDAutoOffTime.Value = 0
        Me.hexEmergencyLEDAutoOffTime.Visible = False
        '
        'Label248
        '
        Me.Label248.Location = New System.Drawing.Point(13, 38)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(100, 30)
        Me.Label248.TabIndex = 79
        Me.Label248.Text = "LED Inverted Output"
        '
        'hexSFuncReserved01
        '
        Me.hexSFuncReserved01.Location = New System.Drawing.Point(311, 38)
        Me.hexSFuncReserved01.Name = "hexSFuncReserved01"
        Me.hexSFuncReserved01.Size = New System.Drawing.Size(24, 24)
        Me.hexSFuncReserved01.TabIndex = 73
        Me.hexSFuncReserved01.Value = 0
        '
        'hexSFuncReserved00
        '
        Me.hexSFuncReserved00.Location = New System.Drawing.Point(277, 38)
        Me.hexSFuncReserved00.Name = "hexSFuncReserved00"
        Me.hexSFuncReserved00.Size = New System.Drawing.Size(24, 24)
        Me.hexSFuncReserved00.TabIndex = 72
        Me.hexSFuncReserved00.Value = 0
        '
        'hexLEDInverted
        '
        Me.hexLEDInverted.Location = New System.Drawing.Point(118, 38)
        Me.hexLEDInverted.Name = "hexLEDInverted"
        Me.hexLEDInverted.Size = New System.Drawing.Size(24, 24)
        Me.hexLEDInverted.TabIndex = 71
        Me.hexLEDInverted.Value = 0
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.hexPWMAutoOffTimeLow)
        Me.GroupBox5.Controls.Add(Me.Label44)
        Me.GroupBox5.Controls.Add(Me.hexPWMAutoOffTime)
        Me.GroupBox5.Controls.Add(Me.Label41)
        Me.GroupBox5.Controls.Add(Me.chkPWMAutoKeyOn)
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
    End Sub

End Class
