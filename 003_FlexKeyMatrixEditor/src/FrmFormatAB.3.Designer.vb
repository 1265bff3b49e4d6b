Partial Public Class FrmFormatAB
    Inherits System.Windows.Forms.Form


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
    Me.Label223.Location = New System.Drawing.Point(10, 138)
    Me.Label223.Name = "Label223"
    Me.Label223.Size = New System.Drawing.Size(100, 32)
    Me.Label223.TabIndex = 29
    Me.Label223.Text = "SCO State Number"
    '
    'hexGPOConfig1
    '
    Me.hexGPOConfig1.Location = New System.Drawing.Point(116, 95)
    Me.hexGPOConfig1.Name = "hexGPOConfig1"
    Me.hexGPOConfig1.Size = New System.Drawing.Size(72, 24)
    Me.hexGPOConfig1.TabIndex = 27
    Me.hexGPOConfig1.Value = 0
    '
    'Label220
    '
    Me.Label220.Location = New System.Drawing.Point(204, 95)
    Me.Label220.Name = "Label220"
    Me.Label220.Size = New System.Drawing.Size(100, 23)
    Me.Label220.TabIndex = 26
    Me.Label220.Text = " (1 Hex)"
    Me.Label220.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label221
    '
    Me.Label221.Location = New System.Drawing.Point(8, 95)
    Me.Label221.Name = "Label221"
    Me.Label221.Size = New System.Drawing.Size(100, 32)
    Me.Label221.TabIndex = 25
    Me.Label221.Text = "GPO Config1"
    '
    'hexGPOConfig0
    '
    Me.hexGPOConfig0.Location = New System.Drawing.Point(116, 65)
    Me.hexGPOConfig0.Name = "hexGPOConfig0"
    Me.hexGPOConfig0.Size = New System.Drawing.Size(72, 24)
    Me.hexGPOConfig0.TabIndex = 24
    Me.hexGPOConfig0.Value = 0
    '
    'Label214
    '
    Me.Label214.Location = New System.Drawing.Point(204, 65)
    Me.Label214.Name = "Label214"
    Me.Label214.Size = New System.Drawing.Size(100, 23)
    Me.Label214.TabIndex = 23
    Me.Label214.Text = " (1 Hex)"
    Me.Label214.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label216
    '
    Me.Label216.Location = New System.Drawing.Point(8, 65)
    Me.Label216.Name = "Label216"
    Me.Label216.Size = New System.Drawing.Size(100, 32)
    Me.Label216.TabIndex = 22
    Me.Label216.Text = "GPO Config0"
    '
    'hexGPOPowerOnState
    '
    Me.hexGPOPowerOnState.Location = New System.Drawing.Point(116, 32)
    Me.hexGPOPowerOnState.Name = "hexGPOPowerOnState"
    Me.hexGPOPowerOnState.Size = New System.Drawing.Size(72, 24)
    Me.hexGPOPowerOnState.TabIndex = 17
    Me.hexGPOPowerOnState.Value = 0
    '
    'Label218
    '
    Me.Label218.Location = New System.Drawing.Point(204, 33)
    Me.Label218.Name = "Label218"
    Me.Label218.Size = New System.Drawing.Size(100, 23)
    Me.Label218.TabIndex = 14
    Me.Label218.Text = " (1 Hex)"
    Me.Label218.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
    Me.GroupBox2.Controls.Add(Me.Label28)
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
    'Label28
    '
    Me.Label28.Location = New System.Drawing.Point(83, 94)
    Me.Label28.Name = "Label28"
    Me.Label28.Size = New System.Drawing.Size(253, 32)
    Me.Label28.TabIndex = 33
    Me.Label28.Text = "SK5100 V1.05 and SK5101 V1.03 or later supoorts RFn Level mode only"
    '
    'cboRFnMode
    '
    Me.cboRFnMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cboRFnMode.FormattingEnabled = true
    Me.cboRFnMode.Items.AddRange(New Object() {"Level", "Toggle"})
    Me.cboRFnMode.Location = New System.Drawing.Point(86, 62)
    Me.cboRFnMode.Name = "cboRFnMode"
    Me.cboRFnMode.Size = New System.Drawing.Size(121, 21)
    Me.cboRFnMode.TabIndex = 25
    '
    'cboLFnMode
    '
    Me.cboLFnMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cboLFnMode.FormattingEnabled = true
    Me.cboLFnMode.Items.AddRange(New Object() {"Level", "Toggle"})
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
    Me.tpgMatrix0.Size = New System.Drawing.Size(192, 74)
    Me.tpgMatrix0.TabIndex = 1
    Me.tpgMatrix0.Text = "Matrix 0"
    Me.tpgMatrix0.UseVisualStyleBackColor = true
    '
    'btnCopyToMatrix3
    '
    Me.btnCopyToMatrix3.Location = New System.Drawing.Point(520, 537)
    Me.btnCopyToMatrix3.Name = "btnCopyToMatrix3"
    Me.btnCopyToMatrix3.Size = New System.Drawing.Size(109, 23)
    Me.btnCopyToMatrix3.TabIndex = 241
    Me.btnCopyToMatrix3.Text = "Copy to Matrix3"
    Me.btnCopyToMatrix3.UseVisualStyleBackColor = true
    '
    'btnCopyToMatrix2
    '
    Me.btnCopyToMatrix2.Location = New System.Drawing.Point(405, 537)
    Me.btnCopyToMatrix2.Name = "btnCopyToMatrix2"
    Me.btnCopyToMatrix2.Size = New System.Drawing.Size(109, 23)
    Me.btnCopyToMatrix2.TabIndex = 240
    Me.btnCopyToMatrix2.Text = "Copy to Matrix2"
    Me.btnCopyToMatrix2.UseVisualStyleBackColor = true
    '
    'btnCopyToMatrix1
    '
    Me.btnCopyToMatrix1.Location = New System.Drawing.Point(290, 537)
    Me.btnCopyToMatrix1.Name = "btnCopyToMatrix1"
    Me.btnCopyToMatrix1.Size = New System.Drawing.Size(109, 23)
    Me.btnCopyToMatrix1.TabIndex = 239
    Me.btnCopyToMatrix1.Text = "Copy to Matrix1"
    Me.btnCopyToMatrix1.UseVisualStyleBackColor = true
    '
    'btnClearMatrix0
    '
    Me.btnClearMatrix0.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
    Me.btnClearMatrix0.Location = New System.Drawing.Point(72, 537)
    Me.btnClearMatrix0.Name = "btnClearMatrix0"
    Me.btnClearMatrix0.Size = New System.Drawing.Size(109, 23)
    Me.btnClearMatrix0.TabIndex = 238
    Me.btnClearMatrix0.Text = "Clear Matrix0"
    Me.btnClearMatrix0.UseVisualStyleBackColor = true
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
    Me.Label106.TabIndex = 112
    Me.Label106.Text = "C6"
    Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label105
    '
    Me.Label105.Location = New System.Drawing.Point(8, 152)
    Me.Label105.Name = "Label105"
    Me.Label105.Size = New System.Drawing.Size(48, 23)
    Me.Label105.TabIndex = 103
    Me.Label105.Text = "C5"
    Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label104
    '
    Me.Label104.Location = New System.Drawing.Point(8, 128)
    Me.Label104.Name = "Label104"
    Me.Label104.Size = New System.Drawing.Size(48, 23)
    Me.Label104.TabIndex = 94
    Me.Label104.Text = "C4"
    Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label103
    '
    Me.Label103.Location = New System.Drawing.Point(8, 104)
    Me.Label103.Name = "Label103"
    Me.Label103.Size = New System.Drawing.Size(48, 23)
    Me.Label103.TabIndex = 85
    Me.Label103.Text = "C3"
    Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label102
    '
    Me.Label102.Location = New System.Drawing.Point(8, 80)
    Me.Label102.Name = "Label102"
    Me.Label102.Size = New System.Drawing.Size(48, 23)
    Me.Label102.TabIndex = 76
    Me.Label102.Text = "C2"
    Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label101
    '
    Me.Label101.Location = New System.Drawing.Point(8, 56)
    Me.Label101.Name = "Label101"
    Me.Label101.Size = New System.Drawing.Size(48, 23)
    Me.Label101.TabIndex = 67
    Me.Label101.Text = "C1"
    Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label100
    '
    Me.Label100.Location = New System.Drawing.Point(8, 32)
    Me.Label100.Name = "Label100"
    Me.Label100.Size = New System.Drawing.Size(48, 23)
    Me.Label100.TabIndex = 58
    Me.Label100.Text = "C0"
    Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label86
    '
    Me.Label86.Location = New System.Drawing.Point(856, 8)
    Me.Label86.Name = "Label86"
    Me.Label86.Size = New System.Drawing.Size(56, 23)
    Me.Label86.TabIndex = 49
    Me.Label86.Text = "R7"
    Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label87
    '
    Me.Label87.Location = New System.Drawing.Point(744, 8)
    Me.Label87.Name = "Label87"
    Me.Label87.Size = New System.Drawing.Size(56, 23)
    Me.Label87.TabIndex = 48
    Me.Label87.Text = "R6"
    Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label94
    '
    Me.Label94.Location = New System.Drawing.Point(632, 8)
    Me.Label94.Name = "Label94"
    Me.Label94.Size = New System.Drawing.Size(56, 23)
    Me.Label94.TabIndex = 47
    Me.Label94.Text = "R5"
    Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label95
    '
    Me.Label95.Location = New System.Drawing.Point(520, 8)
    Me.Label95.Name = "Label95"
    Me.Label95.Size = New System.Drawing.Size(56, 23)
    Me.Label95.TabIndex = 46
    Me.Label95.Text = "R4"
    Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label96
    '
    Me.Label96.Location = New System.Drawing.Point(408, 8)
    Me.Label96.Name = "Label96"
    Me.Label96.Size = New System.Drawing.Size(56, 23)
    Me.Label96.TabIndex = 45
    Me.Label96.Text = "R3"
    Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label97
    '
    Me.Label97.Location = New System.Drawing.Point(296, 8)
    Me.Label97.Name = "Label97"
    Me.Label97.Size = New System.Drawing.Size(56, 23)
    Me.Label97.TabIndex = 44
    Me.Label97.Text = "R2"
    Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label98
    '
    Me.Label98.Location = New System.Drawing.Point(184, 8)
    Me.Label98.Name = "Label98"
    Me.Label98.Size = New System.Drawing.Size(56, 23)
    Me.Label98.TabIndex = 43
    Me.Label98.Text = "R1"
    Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label99
    '
    Me.Label99.Location = New System.Drawing.Point(72, 8)
    Me.Label99.Name = "Label99"
    Me.Label99.Size = New System.Drawing.Size(56, 23)
    Me.Label99.TabIndex = 42
    Me.Label99.Text = "R0"
    Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'UcfabMatrix0Key145
    '
    Me.UcfabMatrix0Key145.Location = New System.Drawing.Point(856, 488)
    Me.UcfabMatrix0Key145.Name = "UcfabMatrix0Key145"
    Me.UcfabMatrix0Key145.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key145.TabIndex = 237
    Me.UcfabMatrix0Key145.Tag = "9F"
    '
    'UcfabMatrix0Key146
    '
    Me.UcfabMatrix0Key146.Location = New System.Drawing.Point(744, 488)
    Me.UcfabMatrix0Key146.Name = "UcfabMatrix0Key146"
    Me.UcfabMatrix0Key146.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key146.TabIndex = 236
    Me.UcfabMatrix0Key146.Tag = "9E"
    '
    'UcfabMatrix0Key147
    '
    Me.UcfabMatrix0Key147.Location = New System.Drawing.Point(632, 488)
    Me.UcfabMatrix0Key147.Name = "UcfabMatrix0Key147"
    Me.UcfabMatrix0Key147.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key147.TabIndex = 235
    Me.UcfabMatrix0Key147.Tag = "9D"
    '
    'UcfabMatrix0Key148
    '
    Me.UcfabMatrix0Key148.Location = New System.Drawing.Point(520, 488)
    Me.UcfabMatrix0Key148.Name = "UcfabMatrix0Key148"
    Me.UcfabMatrix0Key148.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key148.TabIndex = 234
    Me.UcfabMatrix0Key148.Tag = "9C"
    '
    'UcfabMatrix0Key149
    '
    Me.UcfabMatrix0Key149.Location = New System.Drawing.Point(408, 488)
    Me.UcfabMatrix0Key149.Name = "UcfabMatrix0Key149"
    Me.UcfabMatrix0Key149.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key149.TabIndex = 233
    Me.UcfabMatrix0Key149.Tag = "9B"
    '
    'UcfabMatrix0Key150
    '
    Me.UcfabMatrix0Key150.Location = New System.Drawing.Point(296, 488)
    Me.UcfabMatrix0Key150.Name = "UcfabMatrix0Key150"
    Me.UcfabMatrix0Key150.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key150.TabIndex = 232
    Me.UcfabMatrix0Key150.Tag = "9A"
    '
    'UcfabMatrix0Key151
    '
    Me.UcfabMatrix0Key151.Location = New System.Drawing.Point(184, 488)
    Me.UcfabMatrix0Key151.Name = "UcfabMatrix0Key151"
    Me.UcfabMatrix0Key151.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key151.TabIndex = 231
    Me.UcfabMatrix0Key151.Tag = "99"
    '
    'UcfabMatrix0Key152
    '
    Me.UcfabMatrix0Key152.Location = New System.Drawing.Point(72, 488)
    Me.UcfabMatrix0Key152.Name = "UcfabMatrix0Key152"
    Me.UcfabMatrix0Key152.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key152.TabIndex = 230
    Me.UcfabMatrix0Key152.Tag = "98"
    '
    'UcfabMatrix0Key153
    '
    Me.UcfabMatrix0Key153.Location = New System.Drawing.Point(856, 464)
    Me.UcfabMatrix0Key153.Name = "UcfabMatrix0Key153"
    Me.UcfabMatrix0Key153.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key153.TabIndex = 228
    Me.UcfabMatrix0Key153.Tag = "97"
    '
    'UcfabMatrix0Key154
    '
    Me.UcfabMatrix0Key154.Location = New System.Drawing.Point(744, 464)
    Me.UcfabMatrix0Key154.Name = "UcfabMatrix0Key154"
    Me.UcfabMatrix0Key154.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key154.TabIndex = 227
    Me.UcfabMatrix0Key154.Tag = "96"
    '
    'UcfabMatrix0Key155
    '
    Me.UcfabMatrix0Key155.Location = New System.Drawing.Point(632, 464)
    Me.UcfabMatrix0Key155.Name = "UcfabMatrix0Key155"
    Me.UcfabMatrix0Key155.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key155.TabIndex = 226
    Me.UcfabMatrix0Key155.Tag = "95"
    '
    'UcfabMatrix0Key156
    '
    Me.UcfabMatrix0Key156.Location = New System.Drawing.Point(520, 464)
    Me.UcfabMatrix0Key156.Name = "UcfabMatrix0Key156"
    Me.UcfabMatrix0Key156.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key156.TabIndex = 225
    Me.UcfabMatrix0Key156.Tag = "94"
    '
    'UcfabMatrix0Key157
    '
    Me.UcfabMatrix0Key157.Location = New System.Drawing.Point(408, 464)
    Me.UcfabMatrix0Key157.Name = "UcfabMatrix0Key157"
    Me.UcfabMatrix0Key157.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key157.TabIndex = 224
    Me.UcfabMatrix0Key157.Tag = "93"
    '
    'UcfabMatrix0Key158
    '
    Me.UcfabMatrix0Key158.Location = New System.Drawing.Point(296, 464)
    Me.UcfabMatrix0Key158.Name = "UcfabMatrix0Key158"
    Me.UcfabMatrix0Key158.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key158.TabIndex = 223
    Me.UcfabMatrix0Key158.Tag = "92"
    '
    'UcfabMatrix0Key159
    '
    Me.UcfabMatrix0Key159.Location = New System.Drawing.Point(184, 464)
    Me.UcfabMatrix0Key159.Name = "UcfabMatrix0Key159"
    Me.UcfabMatrix0Key159.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key159.TabIndex = 222
    Me.UcfabMatrix0Key159.Tag = "91"
    '
    'UcfabMatrix0Key160
    '
    Me.UcfabMatrix0Key160.Location = New System.Drawing.Point(72, 464)
    Me.UcfabMatrix0Key160.Name = "UcfabMatrix0Key160"
    Me.UcfabMatrix0Key160.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key160.TabIndex = 221
    Me.UcfabMatrix0Key160.Tag = "90"
    '
    'UcfabMatrix0Key33
    '
    Me.UcfabMatrix0Key33.Location = New System.Drawing.Point(856, 440)
    Me.UcfabMatrix0Key33.Name = "UcfabMatrix0Key33"
    Me.UcfabMatrix0Key33.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key33.TabIndex = 219
    Me.UcfabMatrix0Key33.Tag = "8F"
    '
    'UcfabMatrix0Key34
    '
    Me.UcfabMatrix0Key34.Location = New System.Drawing.Point(744, 440)
    Me.UcfabMatrix0Key34.Name = "UcfabMatrix0Key34"
    Me.UcfabMatrix0Key34.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key34.TabIndex = 218
    Me.UcfabMatrix0Key34.Tag = "8E"
    '
    'UcfabMatrix0Key35
    '
    Me.UcfabMatrix0Key35.Location = New System.Drawing.Point(632, 440)
    Me.UcfabMatrix0Key35.Name = "UcfabMatrix0Key35"
    Me.UcfabMatrix0Key35.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key35.TabIndex = 217
    Me.UcfabMatrix0Key35.Tag = "8D"
    '
    'UcfabMatrix0Key36
    '
    Me.UcfabMatrix0Key36.Location = New System.Drawing.Point(520, 440)
    Me.UcfabMatrix0Key36.Name = "UcfabMatrix0Key36"
    Me.UcfabMatrix0Key36.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key36.TabIndex = 216
    Me.UcfabMatrix0Key36.Tag = "8C"
    '
    'UcfabMatrix0Key37
    '
    Me.UcfabMatrix0Key37.Location = New System.Drawing.Point(408, 440)
    Me.UcfabMatrix0Key37.Name = "UcfabMatrix0Key37"
    Me.UcfabMatrix0Key37.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key37.TabIndex = 215
    Me.UcfabMatrix0Key37.Tag = "8B"
    '
    'UcfabMatrix0Key38
    '
    Me.UcfabMatrix0Key38.Location = New System.Drawing.Point(296, 440)
    Me.UcfabMatrix0Key38.Name = "UcfabMatrix0Key38"
    Me.UcfabMatrix0Key38.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key38.TabIndex = 214
    Me.UcfabMatrix0Key38.Tag = "8A"
    '
    'UcfabMatrix0Key39
    '
    Me.UcfabMatrix0Key39.Location = New System.Drawing.Point(184, 440)
    Me.UcfabMatrix0Key39.Name = "UcfabMatrix0Key39"
    Me.UcfabMatrix0Key39.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key39.TabIndex = 213
    Me.UcfabMatrix0Key39.Tag = "89"
    '
    'UcfabMatrix0Key40
    '
    Me.UcfabMatrix0Key40.Location = New System.Drawing.Point(72, 440)
    Me.UcfabMatrix0Key40.Name = "UcfabMatrix0Key40"
    Me.UcfabMatrix0Key40.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key40.TabIndex = 212
    Me.UcfabMatrix0Key40.Tag = "88"
    '
    'UcfabMatrix0Key137
    '
    Me.UcfabMatrix0Key137.Location = New System.Drawing.Point(856, 416)
    Me.UcfabMatrix0Key137.Name = "UcfabMatrix0Key137"
    Me.UcfabMatrix0Key137.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key137.TabIndex = 210
    Me.UcfabMatrix0Key137.Tag = "87"
    '
    'UcfabMatrix0Key138
    '
    Me.UcfabMatrix0Key138.Location = New System.Drawing.Point(744, 416)
    Me.UcfabMatrix0Key138.Name = "UcfabMatrix0Key138"
    Me.UcfabMatrix0Key138.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key138.TabIndex = 209
    Me.UcfabMatrix0Key138.Tag = "86"
    '
    'UcfabMatrix0Key139
    '
    Me.UcfabMatrix0Key139.Location = New System.Drawing.Point(632, 416)
    Me.UcfabMatrix0Key139.Name = "UcfabMatrix0Key139"
    Me.UcfabMatrix0Key139.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key139.TabIndex = 208
    Me.UcfabMatrix0Key139.Tag = "85"
    '
    'UcfabMatrix0Key140
    '
    Me.UcfabMatrix0Key140.Location = New System.Drawing.Point(520, 416)
    Me.UcfabMatrix0Key140.Name = "UcfabMatrix0Key140"
    Me.UcfabMatrix0Key140.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key140.TabIndex = 207
    Me.UcfabMatrix0Key140.Tag = "84"
    '
    'UcfabMatrix0Key141
    '
    Me.UcfabMatrix0Key141.Location = New System.Drawing.Point(408, 416)
    Me.UcfabMatrix0Key141.Name = "UcfabMatrix0Key141"
    Me.UcfabMatrix0Key141.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key141.TabIndex = 206
    Me.UcfabMatrix0Key141.Tag = "83"
    '
    'UcfabMatrix0Key142
    '
    Me.UcfabMatrix0Key142.Location = New System.Drawing.Point(296, 416)
    Me.UcfabMatrix0Key142.Name = "UcfabMatrix0Key142"
    Me.UcfabMatrix0Key142.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key142.TabIndex = 205
    Me.UcfabMatrix0Key142.Tag = "82"
    '
    'UcfabMatrix0Key143
    '
    Me.UcfabMatrix0Key143.Location = New System.Drawing.Point(184, 416)
    Me.UcfabMatrix0Key143.Name = "UcfabMatrix0Key143"
    Me.UcfabMatrix0Key143.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key143.TabIndex = 204
    Me.UcfabMatrix0Key143.Tag = "81"
    '
    'UcfabMatrix0Key144
    '
    Me.UcfabMatrix0Key144.Location = New System.Drawing.Point(72, 416)
    Me.UcfabMatrix0Key144.Name = "UcfabMatrix0Key144"
    Me.UcfabMatrix0Key144.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key144.TabIndex = 203
    Me.UcfabMatrix0Key144.Tag = "80"
    '
    'UcfabMatrix0Key129
    '
    Me.UcfabMatrix0Key129.Location = New System.Drawing.Point(856, 392)
    Me.UcfabMatrix0Key129.Name = "UcfabMatrix0Key129"
    Me.UcfabMatrix0Key129.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key129.TabIndex = 201
    Me.UcfabMatrix0Key129.Tag = "7F"
    '
    'UcfabMatrix0Key130
    '
    Me.UcfabMatrix0Key130.Location = New System.Drawing.Point(744, 392)
    Me.UcfabMatrix0Key130.Name = "UcfabMatrix0Key130"
    Me.UcfabMatrix0Key130.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key130.TabIndex = 200
    Me.UcfabMatrix0Key130.Tag = "7E"
    '
    'UcfabMatrix0Key131
    '
    Me.UcfabMatrix0Key131.Location = New System.Drawing.Point(632, 392)
    Me.UcfabMatrix0Key131.Name = "UcfabMatrix0Key131"
    Me.UcfabMatrix0Key131.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key131.TabIndex = 199
    Me.UcfabMatrix0Key131.Tag = "7D"
    '
    'UcfabMatrix0Key132
    '
    Me.UcfabMatrix0Key132.Location = New System.Drawing.Point(520, 392)
    Me.UcfabMatrix0Key132.Name = "UcfabMatrix0Key132"
    Me.UcfabMatrix0Key132.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key132.TabIndex = 198
    Me.UcfabMatrix0Key132.Tag = "7C"
    '
    'UcfabMatrix0Key133
    '
    Me.UcfabMatrix0Key133.Location = New System.Drawing.Point(408, 392)
    Me.UcfabMatrix0Key133.Name = "UcfabMatrix0Key133"
    Me.UcfabMatrix0Key133.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key133.TabIndex = 197
    Me.UcfabMatrix0Key133.Tag = "7B"
    '
    'UcfabMatrix0Key134
    '
    Me.UcfabMatrix0Key134.Location = New System.Drawing.Point(296, 392)
    Me.UcfabMatrix0Key134.Name = "UcfabMatrix0Key134"
    Me.UcfabMatrix0Key134.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key134.TabIndex = 196
    Me.UcfabMatrix0Key134.Tag = "7A"
    '
    'UcfabMatrix0Key135
    '
    Me.UcfabMatrix0Key135.Location = New System.Drawing.Point(184, 392)
    Me.UcfabMatrix0Key135.Name = "UcfabMatrix0Key135"
    Me.UcfabMatrix0Key135.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key135.TabIndex = 195
    Me.UcfabMatrix0Key135.Tag = "79"
    '
    'UcfabMatrix0Key136
    '
    Me.UcfabMatrix0Key136.Location = New System.Drawing.Point(72, 392)
    Me.UcfabMatrix0Key136.Name = "UcfabMatrix0Key136"
    Me.UcfabMatrix0Key136.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key136.TabIndex = 194
    Me.UcfabMatrix0Key136.Tag = "78"
    '
    'UcfabMatrix0Key121
    '
    Me.UcfabMatrix0Key121.Location = New System.Drawing.Point(856, 368)
    Me.UcfabMatrix0Key121.Name = "UcfabMatrix0Key121"
    Me.UcfabMatrix0Key121.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key121.TabIndex = 192
    Me.UcfabMatrix0Key121.Tag = "77"
    '
    'UcfabMatrix0Key122
    '
    Me.UcfabMatrix0Key122.Location = New System.Drawing.Point(744, 368)
    Me.UcfabMatrix0Key122.Name = "UcfabMatrix0Key122"
    Me.UcfabMatrix0Key122.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key122.TabIndex = 191
    Me.UcfabMatrix0Key122.Tag = "76"
    '
    'UcfabMatrix0Key123
    '
    Me.UcfabMatrix0Key123.Location = New System.Drawing.Point(632, 368)
    Me.UcfabMatrix0Key123.Name = "UcfabMatrix0Key123"
    Me.UcfabMatrix0Key123.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key123.TabIndex = 190
    Me.UcfabMatrix0Key123.Tag = "75"
    '
    'UcfabMatrix0Key124
    '
    Me.UcfabMatrix0Key124.Location = New System.Drawing.Point(520, 368)
    Me.UcfabMatrix0Key124.Name = "UcfabMatrix0Key124"
    Me.UcfabMatrix0Key124.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key124.TabIndex = 189
    Me.UcfabMatrix0Key124.Tag = "74"
    '
    'UcfabMatrix0Key125
    '
    Me.UcfabMatrix0Key125.Location = New System.Drawing.Point(408, 368)
    Me.UcfabMatrix0Key125.Name = "UcfabMatrix0Key125"
    Me.UcfabMatrix0Key125.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key125.TabIndex = 188
    Me.UcfabMatrix0Key125.Tag = "73"
    '
    'UcfabMatrix0Key126
    '
    Me.UcfabMatrix0Key126.Location = New System.Drawing.Point(296, 368)
    Me.UcfabMatrix0Key126.Name = "UcfabMatrix0Key126"
    Me.UcfabMatrix0Key126.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key126.TabIndex = 187
    Me.UcfabMatrix0Key126.Tag = "72"
    '
    'UcfabMatrix0Key127
    '
    Me.UcfabMatrix0Key127.Location = New System.Drawing.Point(184, 368)
    Me.UcfabMatrix0Key127.Name = "UcfabMatrix0Key127"
    Me.UcfabMatrix0Key127.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key127.TabIndex = 186
    Me.UcfabMatrix0Key127.Tag = "71"
    '
    'UcfabMatrix0Key128
    '
    Me.UcfabMatrix0Key128.Location = New System.Drawing.Point(72, 368)
    Me.UcfabMatrix0Key128.Name = "UcfabMatrix0Key128"
    Me.UcfabMatrix0Key128.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key128.TabIndex = 185
    Me.UcfabMatrix0Key128.Tag = "70"
    '
    'UcfabMatrix0Key113
    '
    Me.UcfabMatrix0Key113.Location = New System.Drawing.Point(856, 344)
    Me.UcfabMatrix0Key113.Name = "UcfabMatrix0Key113"
    Me.UcfabMatrix0Key113.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key113.TabIndex = 183
    Me.UcfabMatrix0Key113.Tag = "6F"
    '
    'UcfabMatrix0Key114
    '
    Me.UcfabMatrix0Key114.Location = New System.Drawing.Point(744, 344)
    Me.UcfabMatrix0Key114.Name = "UcfabMatrix0Key114"
    Me.UcfabMatrix0Key114.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key114.TabIndex = 182
    Me.UcfabMatrix0Key114.Tag = "6E"
    '
    'UcfabMatrix0Key115
    '
    Me.UcfabMatrix0Key115.Location = New System.Drawing.Point(632, 344)
    Me.UcfabMatrix0Key115.Name = "UcfabMatrix0Key115"
    Me.UcfabMatrix0Key115.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key115.TabIndex = 181
    Me.UcfabMatrix0Key115.Tag = "6D"
    '
    'UcfabMatrix0Key116
    '
    Me.UcfabMatrix0Key116.Location = New System.Drawing.Point(520, 344)
    Me.UcfabMatrix0Key116.Name = "UcfabMatrix0Key116"
    Me.UcfabMatrix0Key116.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key116.TabIndex = 180
    Me.UcfabMatrix0Key116.Tag = "6C"
    '
    'UcfabMatrix0Key117
    '
    Me.UcfabMatrix0Key117.Location = New System.Drawing.Point(408, 344)
    Me.UcfabMatrix0Key117.Name = "UcfabMatrix0Key117"
    Me.UcfabMatrix0Key117.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key117.TabIndex = 179
    Me.UcfabMatrix0Key117.Tag = "6B"
    '
    'UcfabMatrix0Key118
    '
    Me.UcfabMatrix0Key118.Location = New System.Drawing.Point(296, 344)
    Me.UcfabMatrix0Key118.Name = "UcfabMatrix0Key118"
    Me.UcfabMatrix0Key118.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key118.TabIndex = 178
    Me.UcfabMatrix0Key118.Tag = "6A"
    '
    'UcfabMatrix0Key119
    '
    Me.UcfabMatrix0Key119.Location = New System.Drawing.Point(184, 344)
    Me.UcfabMatrix0Key119.Name = "UcfabMatrix0Key119"
    Me.UcfabMatrix0Key119.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key119.TabIndex = 177
    Me.UcfabMatrix0Key119.Tag = "69"
    '
    'UcfabMatrix0Key120
    '
    Me.UcfabMatrix0Key120.Location = New System.Drawing.Point(72, 344)
    Me.UcfabMatrix0Key120.Name = "UcfabMatrix0Key120"
    Me.UcfabMatrix0Key120.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key120.TabIndex = 176
    Me.UcfabMatrix0Key120.Tag = "68"
    '
    'UcfabMatrix0Key105
    '
    Me.UcfabMatrix0Key105.Location = New System.Drawing.Point(856, 320)
    Me.UcfabMatrix0Key105.Name = "UcfabMatrix0Key105"
    Me.UcfabMatrix0Key105.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key105.TabIndex = 174
    Me.UcfabMatrix0Key105.Tag = "67"
    '
    'UcfabMatrix0Key106
    '
    Me.UcfabMatrix0Key106.Location = New System.Drawing.Point(744, 320)
    Me.UcfabMatrix0Key106.Name = "UcfabMatrix0Key106"
    Me.UcfabMatrix0Key106.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key106.TabIndex = 173
    Me.UcfabMatrix0Key106.Tag = "66"
    '
    'UcfabMatrix0Key107
    '
    Me.UcfabMatrix0Key107.Location = New System.Drawing.Point(632, 320)
    Me.UcfabMatrix0Key107.Name = "UcfabMatrix0Key107"
    Me.UcfabMatrix0Key107.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key107.TabIndex = 172
    Me.UcfabMatrix0Key107.Tag = "65"
    '
    'UcfabMatrix0Key108
    '
    Me.UcfabMatrix0Key108.Location = New System.Drawing.Point(520, 320)
    Me.UcfabMatrix0Key108.Name = "UcfabMatrix0Key108"
    Me.UcfabMatrix0Key108.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key108.TabIndex = 171
    Me.UcfabMatrix0Key108.Tag = "64"
    '
    'UcfabMatrix0Key109
    '
    Me.UcfabMatrix0Key109.Location = New System.Drawing.Point(408, 320)
    Me.UcfabMatrix0Key109.Name = "UcfabMatrix0Key109"
    Me.UcfabMatrix0Key109.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key109.TabIndex = 170
    Me.UcfabMatrix0Key109.Tag = "63"
    '
    'UcfabMatrix0Key110
    '
    Me.UcfabMatrix0Key110.Location = New System.Drawing.Point(296, 320)
    Me.UcfabMatrix0Key110.Name = "UcfabMatrix0Key110"
    Me.UcfabMatrix0Key110.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key110.TabIndex = 169
    Me.UcfabMatrix0Key110.Tag = "62"
    '
    'UcfabMatrix0Key111
    '
    Me.UcfabMatrix0Key111.Location = New System.Drawing.Point(184, 320)
    Me.UcfabMatrix0Key111.Name = "UcfabMatrix0Key111"
    Me.UcfabMatrix0Key111.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key111.TabIndex = 168
    Me.UcfabMatrix0Key111.Tag = "61"
    '
    'UcfabMatrix0Key112
    '
    Me.UcfabMatrix0Key112.Location = New System.Drawing.Point(72, 320)
    Me.UcfabMatrix0Key112.Name = "UcfabMatrix0Key112"
    Me.UcfabMatrix0Key112.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key112.TabIndex = 167
    Me.UcfabMatrix0Key112.Tag = "60"
    '
    'UcfabMatrix0Key97
    '
    Me.UcfabMatrix0Key97.Location = New System.Drawing.Point(856, 296)
    Me.UcfabMatrix0Key97.Name = "UcfabMatrix0Key97"
    Me.UcfabMatrix0Key97.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key97.TabIndex = 165
    Me.UcfabMatrix0Key97.Tag = "5F"
    '
    'UcfabMatrix0Key98
    '
    Me.UcfabMatrix0Key98.Location = New System.Drawing.Point(744, 296)
    Me.UcfabMatrix0Key98.Name = "UcfabMatrix0Key98"
    Me.UcfabMatrix0Key98.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key98.TabIndex = 164
    Me.UcfabMatrix0Key98.Tag = "5E"
    '
    'UcfabMatrix0Key99
    '
    Me.UcfabMatrix0Key99.Location = New System.Drawing.Point(632, 296)
    Me.UcfabMatrix0Key99.Name = "UcfabMatrix0Key99"
    Me.UcfabMatrix0Key99.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key99.TabIndex = 163
    Me.UcfabMatrix0Key99.Tag = "5D"
    '
    'UcfabMatrix0Key100
    '
    Me.UcfabMatrix0Key100.Location = New System.Drawing.Point(520, 296)
    Me.UcfabMatrix0Key100.Name = "UcfabMatrix0Key100"
    Me.UcfabMatrix0Key100.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key100.TabIndex = 162
    Me.UcfabMatrix0Key100.Tag = "5C"
    '
    'UcfabMatrix0Key101
    '
    Me.UcfabMatrix0Key101.Location = New System.Drawing.Point(408, 296)
    Me.UcfabMatrix0Key101.Name = "UcfabMatrix0Key101"
    Me.UcfabMatrix0Key101.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key101.TabIndex = 161
    Me.UcfabMatrix0Key101.Tag = "5B"
    '
    'UcfabMatrix0Key102
    '
    Me.UcfabMatrix0Key102.Location = New System.Drawing.Point(296, 296)
    Me.UcfabMatrix0Key102.Name = "UcfabMatrix0Key102"
    Me.UcfabMatrix0Key102.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key102.TabIndex = 160
    Me.UcfabMatrix0Key102.Tag = "5A"
    '
    'UcfabMatrix0Key103
    '
    Me.UcfabMatrix0Key103.Location = New System.Drawing.Point(184, 296)
    Me.UcfabMatrix0Key103.Name = "UcfabMatrix0Key103"
    Me.UcfabMatrix0Key103.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key103.TabIndex = 159
    Me.UcfabMatrix0Key103.Tag = "59"
    '
    'UcfabMatrix0Key104
    '
    Me.UcfabMatrix0Key104.Location = New System.Drawing.Point(72, 296)
    Me.UcfabMatrix0Key104.Name = "UcfabMatrix0Key104"
    Me.UcfabMatrix0Key104.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key104.TabIndex = 158
    Me.UcfabMatrix0Key104.Tag = "58"
    '
    'UcfabMatrix0Key89
    '
    Me.UcfabMatrix0Key89.Location = New System.Drawing.Point(856, 272)
    Me.UcfabMatrix0Key89.Name = "UcfabMatrix0Key89"
    Me.UcfabMatrix0Key89.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key89.TabIndex = 156
    Me.UcfabMatrix0Key89.Tag = "57"
    '
    'UcfabMatrix0Key90
    '
    Me.UcfabMatrix0Key90.Location = New System.Drawing.Point(744, 272)
    Me.UcfabMatrix0Key90.Name = "UcfabMatrix0Key90"
    Me.UcfabMatrix0Key90.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key90.TabIndex = 155
    Me.UcfabMatrix0Key90.Tag = "56"
    '
    'UcfabMatrix0Key91
    '
    Me.UcfabMatrix0Key91.Location = New System.Drawing.Point(632, 272)
    Me.UcfabMatrix0Key91.Name = "UcfabMatrix0Key91"
    Me.UcfabMatrix0Key91.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key91.TabIndex = 154
    Me.UcfabMatrix0Key91.Tag = "55"
    '
    'UcfabMatrix0Key92
    '
    Me.UcfabMatrix0Key92.Location = New System.Drawing.Point(520, 272)
    Me.UcfabMatrix0Key92.Name = "UcfabMatrix0Key92"
    Me.UcfabMatrix0Key92.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key92.TabIndex = 153
    Me.UcfabMatrix0Key92.Tag = "54"
    '
    'UcfabMatrix0Key93
    '
    Me.UcfabMatrix0Key93.Location = New System.Drawing.Point(408, 272)
    Me.UcfabMatrix0Key93.Name = "UcfabMatrix0Key93"
    Me.UcfabMatrix0Key93.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key93.TabIndex = 152
    Me.UcfabMatrix0Key93.Tag = "53"
    '
    'UcfabMatrix0Key94
    '
    Me.UcfabMatrix0Key94.Location = New System.Drawing.Point(296, 272)
    Me.UcfabMatrix0Key94.Name = "UcfabMatrix0Key94"
    Me.UcfabMatrix0Key94.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key94.TabIndex = 151
    Me.UcfabMatrix0Key94.Tag = "52"
    '
    'UcfabMatrix0Key95
    '
    Me.UcfabMatrix0Key95.Location = New System.Drawing.Point(184, 272)
    Me.UcfabMatrix0Key95.Name = "UcfabMatrix0Key95"
    Me.UcfabMatrix0Key95.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key95.TabIndex = 150
    Me.UcfabMatrix0Key95.Tag = "51"
    '
    'UcfabMatrix0Key96
    '
    Me.UcfabMatrix0Key96.Location = New System.Drawing.Point(72, 272)
    Me.UcfabMatrix0Key96.Name = "UcfabMatrix0Key96"
    Me.UcfabMatrix0Key96.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key96.TabIndex = 149
    Me.UcfabMatrix0Key96.Tag = "50"
    '
    'UcfabMatrix0Key81
    '
    Me.UcfabMatrix0Key81.Location = New System.Drawing.Point(856, 248)
    Me.UcfabMatrix0Key81.Name = "UcfabMatrix0Key81"
    Me.UcfabMatrix0Key81.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key81.TabIndex = 147
    Me.UcfabMatrix0Key81.Tag = "4F"
    '
    'UcfabMatrix0Key82
    '
    Me.UcfabMatrix0Key82.Location = New System.Drawing.Point(744, 248)
    Me.UcfabMatrix0Key82.Name = "UcfabMatrix0Key82"
    Me.UcfabMatrix0Key82.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key82.TabIndex = 146
    Me.UcfabMatrix0Key82.Tag = "4E"
    '
    'UcfabMatrix0Key83
    '
    Me.UcfabMatrix0Key83.Location = New System.Drawing.Point(632, 248)
    Me.UcfabMatrix0Key83.Name = "UcfabMatrix0Key83"
    Me.UcfabMatrix0Key83.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key83.TabIndex = 145
    Me.UcfabMatrix0Key83.Tag = "4D"
    '
    'UcfabMatrix0Key84
    '
    Me.UcfabMatrix0Key84.Location = New System.Drawing.Point(520, 248)
    Me.UcfabMatrix0Key84.Name = "UcfabMatrix0Key84"
    Me.UcfabMatrix0Key84.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key84.TabIndex = 144
    Me.UcfabMatrix0Key84.Tag = "4C"
    '
    'UcfabMatrix0Key85
    '
    Me.UcfabMatrix0Key85.Location = New System.Drawing.Point(408, 248)
    Me.UcfabMatrix0Key85.Name = "UcfabMatrix0Key85"
    Me.UcfabMatrix0Key85.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key85.TabIndex = 143
    Me.UcfabMatrix0Key85.Tag = "4B"
    '
    'UcfabMatrix0Key86
    '
    Me.UcfabMatrix0Key86.Location = New System.Drawing.Point(296, 248)
    Me.UcfabMatrix0Key86.Name = "UcfabMatrix0Key86"
    Me.UcfabMatrix0Key86.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key86.TabIndex = 142
    Me.UcfabMatrix0Key86.Tag = "4A"
    '
    'UcfabMatrix0Key87
    '
    Me.UcfabMatrix0Key87.Location = New System.Drawing.Point(184, 248)
    Me.UcfabMatrix0Key87.Name = "UcfabMatrix0Key87"
    Me.UcfabMatrix0Key87.Size = New System.Drawing.Size(112, 24)
    Me.UcfabMatrix0Key87.TabIndex = 141
    Me.UcfabMatrix0Key87.Tag = "49"
    '
    'UcfabMatrix0Key88
    '
    Me.UcfabMatrix0Key88.Location = New System.Drawing.Point(72, 248)
    End Sub

End Class
