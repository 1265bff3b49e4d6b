Partial Public Class FrmFormatAB
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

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
        Me.tpgMatrix0.Location = New System.Drawing.Point(4, 29)
        Me.tpgMatrix0.Name = "tpgMatrix0"
        Me.tpgMatrix0.Size = New System.Drawing.Size(1697, 939)
        Me.tpgMatrix0.TabIndex = 1
        Me.tpgMatrix0.Text = "Matrix 0"
        '
        'btnCopyToMatrix3
        '
        Me.btnCopyToMatrix3.Location = New System.Drawing.Point(832, 785)
        Me.btnCopyToMatrix3.Name = "btnCopyToMatrix3"
        Me.btnCopyToMatrix3.Size = New System.Drawing.Size(174, 33)
        Me.btnCopyToMatrix3.TabIndex = 241
        Me.btnCopyToMatrix3.Text = "Copy to Matrix3"
        Me.btnCopyToMatrix3.UseVisualStyleBackColor = True
        '
        'btnCopyToMatrix2
        '
        Me.btnCopyToMatrix2.Location = New System.Drawing.Point(648, 785)
        Me.btnCopyToMatrix2.Name = "btnCopyToMatrix2"
        Me.btnCopyToMatrix2.Size = New System.Drawing.Size(174, 33)
        Me.btnCopyToMatrix2.TabIndex = 240
        Me.btnCopyToMatrix2.Text = "Copy to Matrix2"
        Me.btnCopyToMatrix2.UseVisualStyleBackColor = True
        '
        'btnCopyToMatrix1
        '
        Me.btnCopyToMatrix1.Location = New System.Drawing.Point(464, 785)
        Me.btnCopyToMatrix1.Name = "btnCopyToMatrix1"
        Me.btnCopyToMatrix1.Size = New System.Drawing.Size(174, 33)
        Me.btnCopyToMatrix1.TabIndex = 239
        Me.btnCopyToMatrix1.Text = "Copy to Matrix1"
        Me.btnCopyToMatrix1.UseVisualStyleBackColor = True
        '
        'btnClearMatrix0
        '
        Me.btnClearMatrix0.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnClearMatrix0.Location = New System.Drawing.Point(115, 785)
        Me.btnClearMatrix0.Name = "btnClearMatrix0"
        Me.btnClearMatrix0.Size = New System.Drawing.Size(175, 33)
        Me.btnClearMatrix0.TabIndex = 238
        Me.btnClearMatrix0.Text = "Clear Matrix0"
        Me.btnClearMatrix0.UseVisualStyleBackColor = True
        '
        'Label117
        '
        Me.Label117.Location = New System.Drawing.Point(13, 643)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(77, 34)
        Me.Label117.TabIndex = 211
        Me.Label117.Text = "C17"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label116
        '
        Me.Label116.Location = New System.Drawing.Point(13, 608)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(77, 34)
        Me.Label116.TabIndex = 202
        Me.Label116.Text = "C16"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label115
        '
        Me.Label115.Location = New System.Drawing.Point(13, 573)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(77, 34)
        Me.Label115.TabIndex = 193
        Me.Label115.Text = "C15"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label114
        '
        Me.Label114.Location = New System.Drawing.Point(13, 538)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(77, 33)
        Me.Label114.TabIndex = 184
        Me.Label114.Text = "C14"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label113
        '
        Me.Label113.Location = New System.Drawing.Point(13, 503)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(77, 33)
        Me.Label113.TabIndex = 175
        Me.Label113.Text = "C13"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label112
        '
        Me.Label112.Location = New System.Drawing.Point(13, 468)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(77, 33)
        Me.Label112.TabIndex = 166
        Me.Label112.Text = "C12"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label111
        '
        Me.Label111.Location = New System.Drawing.Point(13, 433)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(77, 33)
        Me.Label111.TabIndex = 157
        Me.Label111.Text = "C11"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label110
        '
        Me.Label110.Location = New System.Drawing.Point(13, 398)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(77, 33)
        Me.Label110.TabIndex = 148
        Me.Label110.Text = "C10"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label109
        '
        Me.Label109.Location = New System.Drawing.Point(13, 362)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(77, 34)
        Me.Label109.TabIndex = 139
        Me.Label109.Text = "C9"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label108
        '
        Me.Label108.Location = New System.Drawing.Point(13, 327)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(77, 34)
        Me.Label108.TabIndex = 130
        Me.Label108.Text = "C8"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label107
        '
        Me.Label107.Location = New System.Drawing.Point(13, 292)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(77, 34)
        Me.Label107.TabIndex = 121
        Me.Label107.Text = "C7"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label106
        '
        Me.Label106.Location = New System.Drawing.Point(13, 257)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(77, 34)
        Me.Label106.TabIndex = 112
        Me.Label106.Text = "C6"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label105
        '
        Me.Label105.Location = New System.Drawing.Point(13, 222)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(77, 34)
        Me.Label105.TabIndex = 103
        Me.Label105.Text = "C5"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label104
        '
        Me.Label104.Location = New System.Drawing.Point(13, 187)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(77, 34)
        Me.Label104.TabIndex = 94
        Me.Label104.Text = "C4"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label103
        '
        Me.Label103.Location = New System.Drawing.Point(13, 152)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(77, 34)
        Me.Label103.TabIndex = 85
        Me.Label103.Text = "C3"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label102
        '
        Me.Label102.Location = New System.Drawing.Point(13, 117)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(77, 34)
        Me.Label102.TabIndex = 76
        Me.Label102.Text = "C2"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label101
        '
        Me.Label101.Location = New System.Drawing.Point(13, 82)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(77, 33)
        Me.Label101.TabIndex = 67
        Me.Label101.Text = "C1"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label100
        '
        Me.Label100.Location = New System.Drawing.Point(13, 47)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(77, 33)
        Me.Label100.TabIndex = 58
        Me.Label100.Text = "C0"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label86
        '
        Me.Label86.Location = New System.Drawing.Point(1370, 12)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(89, 33)
        Me.Label86.TabIndex = 49
        Me.Label86.Text = "R7"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label87
        '
        Me.Label87.Location = New System.Drawing.Point(1190, 12)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(90, 33)
        Me.Label87.TabIndex = 48
        Me.Label87.Text = "R6"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label94
        '
        Me.Label94.Location = New System.Drawing.Point(1011, 12)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(90, 33)
        Me.Label94.TabIndex = 47
        Me.Label94.Text = "R5"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label95
        '
        Me.Label95.Location = New System.Drawing.Point(832, 12)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(90, 33)
        Me.Label95.TabIndex = 46
        Me.Label95.Text = "R4"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label96
        '
        Me.Label96.Location = New System.Drawing.Point(653, 12)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(89, 33)
        Me.Label96.TabIndex = 45
        Me.Label96.Text = "R3"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label97
        '
        Me.Label97.Location = New System.Drawing.Point(474, 12)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(89, 33)
        Me.Label97.TabIndex = 44
        Me.Label97.Text = "R2"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label98
        '
        Me.Label98.Location = New System.Drawing.Point(294, 12)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(90, 33)
        Me.Label98.TabIndex = 43
        Me.Label98.Text = "R1"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label99
        '
        Me.Label99.Location = New System.Drawing.Point(115, 12)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(90, 33)
        Me.Label99.TabIndex = 42
        Me.Label99.Text = "R0"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label245
        '
        Me.Label245.Location = New System.Drawing.Point(13, 678)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(62, 34)
        Me.Label245.TabIndex = 220
        Me.Label245.Text = "C18"
        Me.Label245.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label244
        '
        Me.Label244.Location = New System.Drawing.Point(13, 710)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(88, 35)
        Me.Label244.TabIndex = 229
        Me.Label244.Text = "C19"
        Me.Label244.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tpgMatrix1
        '
        Me.tpgMatrix1.BackColor = System.Drawing.Color.Transparent
        Me.tpgMatrix1.Controls.Add(Me.btnClearMatrix1)
        Me.tpgMatrix1.Controls.Add(Me.Label247)
        Me.tpgMatrix1.Controls.Add(Me.Label249)
        Me.tpgMatrix1.Controls.Add(Me.Label126)
        Me.tpgMatrix1.Controls.Add(Me.Label127)
        Me.tpgMatrix1.Controls.Add(Me.Label128)
        Me.tpgMatrix1.Controls.Add(Me.Label129)
        Me.tpgMatrix1.Controls.Add(Me.Label130)
        Me.tpgMatrix1.Controls.Add(Me.Label131)
        Me.tpgMatrix1.Controls.Add(Me.Label132)
        Me.tpgMatrix1.Controls.Add(Me.Label133)
        Me.tpgMatrix1.Controls.Add(Me.Label134)
        Me.tpgMatrix1.Controls.Add(Me.Label135)
        Me.tpgMatrix1.Controls.Add(Me.Label136)
        Me.tpgMatrix1.Controls.Add(Me.Label137)
        Me.tpgMatrix1.Controls.Add(Me.Label138)
        Me.tpgMatrix1.Controls.Add(Me.Label139)
        Me.tpgMatrix1.Controls.Add(Me.Label140)
        Me.tpgMatrix1.Controls.Add(Me.Label141)
        Me.tpgMatrix1.Controls.Add(Me.Label142)
        Me.tpgMatrix1.Controls.Add(Me.Label143)
        Me.tpgMatrix1.Controls.Add(Me.Label118)
        Me.tpgMatrix1.Controls.Add(Me.Label119)
        Me.tpgMatrix1.Controls.Add(Me.Label120)
        Me.tpgMatrix1.Controls.Add(Me.Label121)
        Me.tpgMatrix1.Controls.Add(Me.Label122)
        Me.tpgMatrix1.Controls.Add(Me.Label123)
        Me.tpgMatrix1.Controls.Add(Me.Label124)
        Me.tpgMatrix1.Controls.Add(Me.Label125)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key145)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key146)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key147)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key148)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key149)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key150)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key151)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key152)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key153)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key154)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key155)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key156)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key157)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key158)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key159)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key160)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key137)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key138)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key139)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key140)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key141)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key142)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key143)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key144)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key129)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key130)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key131)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key132)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key133)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key134)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key135)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key136)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key121)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key122)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key123)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key124)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key125)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key126)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key127)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key128)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key113)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key114)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key115)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key116)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key117)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key118)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key119)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key120)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key105)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key106)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key107)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key108)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key109)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key110)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key111)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key112)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key97)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key98)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key99)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key100)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key101)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key102)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key103)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key104)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key89)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key90)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key91)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key92)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key93)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key94)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key95)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key96)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key81)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key82)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key83)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key84)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key85)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key86)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key87)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key88)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key73)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key74)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key75)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key76)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key77)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key78)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key79)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key80)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key65)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key66)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key67)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key68)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key69)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key70)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key71)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key72)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key57)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key58)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key59)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key60)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key61)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key62)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key63)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key64)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key49)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key50)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key51)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key52)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key53)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key54)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key55)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key56)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key41)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key42)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key43)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key44)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key45)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key46)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key47)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key48)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key33)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key34)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key35)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key36)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key37)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key38)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key39)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key40)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key25)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key26)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key27)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key28)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key29)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key30)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key31)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key32)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key17)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key18)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key19)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key20)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key21)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key22)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key23)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key24)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key9)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key10)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key11)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key12)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key13)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key14)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key15)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key16)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key8)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key7)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key6)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key5)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key4)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key3)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key2)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key1)
        Me.tpgMatrix1.Location = New System.Drawing.Point(4, 29)
        Me.tpgMatrix1.Name = "tpgMatrix1"
        Me.tpgMatrix1.Size = New System.Drawing.Size(1697, 939)
        Me.tpgMatrix1.TabIndex = 2
        Me.tpgMatrix1.Text = "Matrix 1"
        '
        'btnClearMatrix1
        '
        Me.btnClearMatrix1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnClearMatrix1.Location = New System.Drawing.Point(115, 785)
        Me.btnClearMatrix1.Name = "btnClearMatrix1"
        Me.btnClearMatrix1.Size = New System.Drawing.Size(175, 33)
        Me.btnClearMatrix1.TabIndex = 392
        Me.btnClearMatrix1.Text = "Clear Matrix1"
        Me.btnClearMatrix1.UseVisualStyleBackColor = True
        '
        'Label247
        '
        Me.Label247.Location = New System.Drawing.Point(13, 713)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(77, 34)
        Me.Label247.TabIndex = 375
        Me.Label247.Text = "C19"
        Me.Label247.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label249
        '
        Me.Label249.Location = New System.Drawing.Point(13, 678)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(77, 34)
        Me.Label249.TabIndex = 374
        Me.Label249.Text = "C18"
        Me.Label249.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label126
        '
        Me.Label126.Location = New System.Drawing.Point(13, 643)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(77, 34)
        Me.Label126.TabIndex = 229
        Me.Label126.Text = "C17"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label127
        '
        Me.Label127.Location = New System.Drawing.Point(13, 608)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(77, 34)
        Me.Label127.TabIndex = 228
        Me.Label127.Text = "C16"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label128
        '
        Me.Label128.Location = New System.Drawing.Point(13, 573)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(77, 34)
        Me.Label128.TabIndex = 227
        Me.Label128.Text = "C15"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label129
        '
        Me.Label129.Location = New System.Drawing.Point(13, 538)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(77, 33)
        Me.Label129.TabIndex = 226
        Me.Label129.Text = "C14"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label130
        '
        Me.Label130.Location = New System.Drawing.Point(13, 503)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(77, 33)
        Me.Label130.TabIndex = 225
        Me.Label130.Text = "C13"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label131
        '
        Me.Label131.Location = New System.Drawing.Point(13, 468)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(77, 33)
        Me.Label131.TabIndex = 224
        Me.Label131.Text = "C12"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label132
        '
        Me.Label132.Location = New System.Drawing.Point(13, 433)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(77, 33)
        Me.Label132.TabIndex = 223
        Me.Label132.Text = "C11"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label133
        '
        Me.Label133.Location = New System.Drawing.Point(13, 398)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(77, 33)
        Me.Label133.TabIndex = 222
        Me.Label133.Text = "C10"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label134
        '
        Me.Label134.Location = New System.Drawing.Point(13, 362)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(77, 34)
        Me.Label134.TabIndex = 221
        Me.Label134.Text = "C9"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label135
        '
        Me.Label135.Location = New System.Drawing.Point(13, 327)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(77, 34)
        Me.Label135.TabIndex = 220
        Me.Label135.Text = "C8"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label136
        '
        Me.Label136.Location = New System.Drawing.Point(13, 292)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(77, 34)
        Me.Label136.TabIndex = 219
        Me.Label136.Text = "C7"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label137
        '
        Me.Label137.Location = New System.Drawing.Point(13, 257)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(77, 34)
        Me.Label137.TabIndex = 218
        Me.Label137.Text = "C6"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label138
        '
        Me.Label138.Location = New System.Drawing.Point(13, 222)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(77, 34)
        Me.Label138.TabIndex = 217
        Me.Label138.Text = "C5"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label139
        '
        Me.Label139.Location = New System.Drawing.Point(13, 187)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(77, 34)
        Me.Label139.TabIndex = 216
        Me.Label139.Text = "C4"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label140
        '
        Me.Label140.Location = New System.Drawing.Point(13, 152)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(77, 34)
        Me.Label140.TabIndex = 215
        Me.Label140.Text = "C3"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label141
        '
        Me.Label141.Location = New System.Drawing.Point(13, 117)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(77, 34)
        Me.Label141.TabIndex = 214
        Me.Label141.Text = "C2"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label142
        '
        Me.Label142.Location = New System.Drawing.Point(13, 82)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(77, 33)
        Me.Label142.TabIndex = 213
        Me.Label142.Text = "C1"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label143
        '
        Me.Label143.Location = New System.Drawing.Point(13, 47)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(77, 33)
        Me.Label143.TabIndex = 212
        Me.Label143.Text = "C0"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label118
        '
        Me.Label118.Location = New System.Drawing.Point(1370, 12)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(89, 33)
        Me.Label118.TabIndex = 57
        Me.Label118.Text = "R7"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label119
        '
        Me.Label119.Location = New System.Drawing.Point(1190, 12)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(90, 33)
        Me.Label119.TabIndex = 56
        Me.Label119.Text = "R6"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label120
        '
        Me.Label120.Location = New System.Drawing.Point(1011, 12)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(90, 33)
        Me.Label120.TabIndex = 55
        Me.Label120.Text = "R5"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label121
        '
        Me.Label121.Location = New System.Drawing.Point(832, 12)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(90, 33)
        Me.Label121.TabIndex = 54
        Me.Label121.Text = "R4"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label122
        '
        Me.Label122.Location = New System.Drawing.Point(653, 12)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(89, 33)
        Me.Label122.TabIndex = 53
        Me.Label122.Text = "R3"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label123
        '
        Me.Label123.Location = New System.Drawing.Point(474, 12)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(89, 33)
        Me.Label123.TabIndex = 52
        Me.Label123.Text = "R2"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label124
        '
        Me.Label124.Location = New System.Drawing.Point(294, 12)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(90, 33)
        Me.Label124.TabIndex = 51
        Me.Label124.Text = "R1"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label125
        '
        Me.Label125.Location = New System.Drawing.Point(115, 12)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(90, 33)
        Me.Label125.TabIndex = 50
        Me.Label125.Text = "R0"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tpgMatrix2
        '
        Me.tpgMatrix2.BackColor = System.Drawing.Color.Transparent
        Me.tpgMatrix2.Controls.Add(Me.btnCopyMatrix2To3)
        Me.tpgMatrix2.Controls.Add(Me.btnClearMatrix2)
        Me.tpgMatrix2.Controls.Add(Me.Label250)
        Me.tpgMatrix2.Controls.Add(Me.Label251)
        Me.tpgMatrix2.Controls.Add(Me.Label152)
        Me.tpgMatrix2.Controls.Add(Me.Label153)
        Me.tpgMatrix2.Controls.Add(Me.Label154)
        Me.tpgMatrix2.Controls.Add(Me.Label155)
        Me.tpgMatrix2.Controls.Add(Me.Label156)
        Me.tpgMatrix2.Controls.Add(Me.Label157)
        Me.tpgMatrix2.Controls.Add(Me.Label158)
        Me.tpgMatrix2.Controls.Add(Me.Label159)
        Me.tpgMatrix2.Controls.Add(Me.Label160)
        Me.tpgMatrix2.Controls.Add(Me.Label161)
        Me.tpgMatrix2.Controls.Add(Me.Label162)
        Me.tpgMatrix2.Controls.Add(Me.Label163)
        Me.tpgMatrix2.Controls.Add(Me.Label164)
        Me.tpgMatrix2.Controls.Add(Me.Label165)
        Me.tpgMatrix2.Controls.Add(Me.Label166)
        Me.tpgMatrix2.Controls.Add(Me.Label167)
        Me.tpgMatrix2.Controls.Add(Me.Label168)
        Me.tpgMatrix2.Controls.Add(Me.Label169)
        Me.tpgMatrix2.Controls.Add(Me.Label144)
        Me.tpgMatrix2.Controls.Add(Me.Label145)
        Me.tpgMatrix2.Controls.Add(Me.Label146)
        Me.tpgMatrix2.Controls.Add(Me.Label147)
        Me.tpgMatrix2.Controls.Add(Me.Label148)
        Me.tpgMatrix2.Controls.Add(Me.Label149)
        Me.tpgMatrix2.Controls.Add(Me.Label150)
        Me.tpgMatrix2.Controls.Add(Me.Label151)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key145)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key146)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key147)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key148)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key149)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key150)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key151)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key152)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key153)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key154)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key155)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key156)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key157)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key158)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key159)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key160)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key137)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key138)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key139)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key140)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key141)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key142)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key143)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key144)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key129)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key130)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key131)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key132)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key133)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key134)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key135)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key136)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key121)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key122)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key123)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key124)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key125)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key126)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key127)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key128)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key113)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key114)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key115)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key116)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key117)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key118)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key119)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key120)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key105)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key106)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key107)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key108)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key109)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key110)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key111)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key112)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key97)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key98)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key99)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key100)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key101)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key102)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key103)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key104)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key89)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key90)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key91)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key92)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key93)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key94)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key95)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key96)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key81)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key82)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key83)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key84)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key85)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key86)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key87)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key88)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key73)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key74)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key75)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key76)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key77)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key78)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key79)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key80)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key65)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key66)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key67)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key68)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key69)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key70)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key71)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key72)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key57)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key58)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key59)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key60)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key61)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key62)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key63)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key64)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key49)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key50)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key51)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key52)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key53)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key54)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key55)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key56)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key41)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key42)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key43)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key44)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key45)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key46)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key47)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key48)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key33)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key34)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key35)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key36)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key37)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key38)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key39)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key40)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key25)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key26)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key27)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key28)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key29)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key30)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key31)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key32)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key17)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key18)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key19)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key20)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key21)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key22)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key23)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key24)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key9)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key10)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key11)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key12)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key13)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key14)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key15)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key16)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key8)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key7)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key6)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key5)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key4)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key3)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key2)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key1)
        Me.tpgMatrix2.Location = New System.Drawing.Point(4, 29)
        Me.tpgMatrix2.Name = "tpgMatrix2"
        Me.tpgMatrix2.Size = New System.Drawing.Size(1697, 939)
        Me.tpgMatrix2.TabIndex = 3
        Me.tpgMatrix2.Text = "Matrix 2"
        '
        'btnCopyMatrix2To3
        '
        Me.btnCopyMatrix2To3.Location = New System.Drawing.Point(832, 785)
        Me.btnCopyMatrix2To3.Name = "btnCopyMatrix2To3"
        Me.btnCopyMatrix2To3.Size = New System.Drawing.Size(174, 33)
        Me.btnCopyMatrix2To3.TabIndex = 411
        Me.btnCopyMatrix2To3.Text = "Copy to Matrix3"
        Me.btnCopyMatrix2To3.UseVisualStyleBackColor = True
        '
        'btnClearMatrix2
        '
        Me.btnClearMatrix2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnClearMatrix2.Location = New System.Drawing.Point(115, 785)
        Me.btnClearMatrix2.Name = "btnClearMatrix2"
        Me.btnClearMatrix2.Size = New System.Drawing.Size(175, 33)
        Me.btnClearMatrix2.TabIndex = 410
        Me.btnClearMatrix2.Text = "Clear Matrix2"
        Me.btnClearMatrix2.UseVisualStyleBackColor = True
        '
        'Label250
        '
        Me.Label250.Location = New System.Drawing.Point(13, 713)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(77, 34)
        Me.Label250.TabIndex = 393
        Me.Label250.Text = "C19"
        Me.Label250.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label251
        '
        Me.Label251.Location = New System.Drawing.Point(13, 678)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(77, 34)
        Me.Label251.TabIndex = 392
        Me.Label251.Text = "C18"
        Me.Label251.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label152
        '
        Me.Label152.Location = New System.Drawing.Point(13, 643)
    End Sub

End Class
