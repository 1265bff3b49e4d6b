Partial Public Class FrmFormatAB
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Label106.TabIndex = 112
        Label106.Text = "C6"
        Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label105
        '
        Label105.Location = New System.Drawing.Point(8, 152)
        Label105.Name = "Label105"
        Label105.Size = New System.Drawing.Size(48, 23)
        Label105.TabIndex = 103
        Label105.Text = "C5"
        Label105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label104
        '
        Label104.Location = New System.Drawing.Point(8, 128)
        Label104.Name = "Label104"
        Label104.Size = New System.Drawing.Size(48, 23)
        Label104.TabIndex = 94
        Label104.Text = "C4"
        Label104.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label103
        '
        Label103.Location = New System.Drawing.Point(8, 104)
        Label103.Name = "Label103"
        Label103.Size = New System.Drawing.Size(48, 23)
        Label103.TabIndex = 85
        Label103.Text = "C3"
        Label103.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label102
        '
        Label102.Location = New System.Drawing.Point(8, 80)
        Label102.Name = "Label102"
        Label102.Size = New System.Drawing.Size(48, 23)
        Label102.TabIndex = 76
        Label102.Text = "C2"
        Label102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label101
        '
        Label101.Location = New System.Drawing.Point(8, 56)
        Label101.Name = "Label101"
        Label101.Size = New System.Drawing.Size(48, 23)
        Label101.TabIndex = 67
        Label101.Text = "C1"
        Label101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label100
        '
        Label100.Location = New System.Drawing.Point(8, 32)
        Label100.Name = "Label100"
        Label100.Size = New System.Drawing.Size(48, 23)
        Label100.TabIndex = 58
        Label100.Text = "C0"
        Label100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label86
        '
        Label86.Location = New System.Drawing.Point(856, 8)
        Label86.Name = "Label86"
        Label86.Size = New System.Drawing.Size(56, 23)
        Label86.TabIndex = 49
        Label86.Text = "R7"
        Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label87
        '
        Label87.Location = New System.Drawing.Point(744, 8)
        Label87.Name = "Label87"
        Label87.Size = New System.Drawing.Size(56, 23)
        Label87.TabIndex = 48
        Label87.Text = "R6"
        Label87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label94
        '
        Label94.Location = New System.Drawing.Point(632, 8)
        Label94.Name = "Label94"
        Label94.Size = New System.Drawing.Size(56, 23)
        Label94.TabIndex = 47
        Label94.Text = "R5"
        Label94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label95
        '
        Label95.Location = New System.Drawing.Point(520, 8)
        Label95.Name = "Label95"
        Label95.Size = New System.Drawing.Size(56, 23)
        Label95.TabIndex = 46
        Label95.Text = "R4"
        Label95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label96
        '
        Label96.Location = New System.Drawing.Point(408, 8)
        Label96.Name = "Label96"
        Label96.Size = New System.Drawing.Size(56, 23)
        Label96.TabIndex = 45
        Label96.Text = "R3"
        Label96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label97
        '
        Label97.Location = New System.Drawing.Point(296, 8)
        Label97.Name = "Label97"
        Label97.Size = New System.Drawing.Size(56, 23)
        Label97.TabIndex = 44
        Label97.Text = "R2"
        Label97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label98
        '
        Label98.Location = New System.Drawing.Point(184, 8)
        Label98.Name = "Label98"
        Label98.Size = New System.Drawing.Size(56, 23)
        Label98.TabIndex = 43
        Label98.Text = "R1"
        Label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label99
        '
        Label99.Location = New System.Drawing.Point(72, 8)
        Label99.Name = "Label99"
        Label99.Size = New System.Drawing.Size(56, 23)
        Label99.TabIndex = 42
        Label99.Text = "R0"
        Label99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tpgMatrix1
        '
        tpgMatrix1.BackColor = System.Drawing.SystemColors.ControlLightLight
        tpgMatrix1.Controls.Add(btnClearMatrix1)
        tpgMatrix1.Controls.Add(Label247)
        tpgMatrix1.Controls.Add(Label249)
        tpgMatrix1.Controls.Add(Label126)
        tpgMatrix1.Controls.Add(Label127)
        tpgMatrix1.Controls.Add(Label128)
        tpgMatrix1.Controls.Add(Label129)
        tpgMatrix1.Controls.Add(Label130)
        tpgMatrix1.Controls.Add(Label131)
        tpgMatrix1.Controls.Add(Label132)
        tpgMatrix1.Controls.Add(Label133)
        tpgMatrix1.Controls.Add(Label134)
        tpgMatrix1.Controls.Add(Label135)
        tpgMatrix1.Controls.Add(Label136)
        tpgMatrix1.Controls.Add(Label137)
        tpgMatrix1.Controls.Add(Label138)
        tpgMatrix1.Controls.Add(Label139)
        tpgMatrix1.Controls.Add(Label140)
        tpgMatrix1.Controls.Add(Label141)
        tpgMatrix1.Controls.Add(Label142)
        tpgMatrix1.Controls.Add(Label143)
        tpgMatrix1.Controls.Add(Label118)
        tpgMatrix1.Controls.Add(Label119)
        tpgMatrix1.Controls.Add(Label120)
        tpgMatrix1.Controls.Add(Label121)
        tpgMatrix1.Controls.Add(Label122)
        tpgMatrix1.Controls.Add(Label123)
        tpgMatrix1.Controls.Add(Label124)
        tpgMatrix1.Controls.Add(Label125)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key145)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key146)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key147)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key148)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key149)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key150)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key151)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key152)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key153)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key154)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key155)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key156)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key157)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key158)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key159)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key160)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key137)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key138)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key139)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key140)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key141)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key142)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key143)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key144)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key129)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key130)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key131)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key132)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key133)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key134)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key135)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key136)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key121)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key122)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key123)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key124)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key125)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key126)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key127)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key128)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key113)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key114)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key115)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key116)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key117)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key118)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key119)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key120)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key105)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key106)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key107)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key108)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key109)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key110)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key111)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key112)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key97)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key98)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key99)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key100)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key101)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key102)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key103)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key104)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key89)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key90)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key91)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key92)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key93)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key94)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key95)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key96)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key81)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key82)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key83)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key84)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key85)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key86)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key87)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key88)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key73)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key74)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key75)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key76)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key77)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key78)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key79)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key80)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key65)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key66)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key67)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key68)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key69)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key70)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key71)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key72)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key57)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key58)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key59)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key60)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key61)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key62)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key63)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key64)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key49)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key50)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key51)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key52)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key53)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key54)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key55)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key56)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key41)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key42)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key43)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key44)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key45)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key46)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key47)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key48)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key33)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key34)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key35)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key36)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key37)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key38)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key39)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key40)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key25)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key26)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key27)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key28)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key29)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key30)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key31)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key32)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key17)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key18)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key19)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key20)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key21)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key22)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key23)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key24)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key9)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key10)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key11)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key12)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key13)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key14)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key15)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key16)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key8)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key7)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key6)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key5)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key4)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key3)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key2)
        tpgMatrix1.Controls.Add(UcfabMatrix1Key1)
        tpgMatrix1.Location = New System.Drawing.Point(4, 22)
        tpgMatrix1.Name = "tpgMatrix1"
        tpgMatrix1.Size = New System.Drawing.Size(1008, 620)
        tpgMatrix1.TabIndex = 2
        tpgMatrix1.Text = "Matrix 1"
        tpgMatrix1.UseVisualStyleBackColor = True
        '
        'btnClearMatrix1
        '
        btnClearMatrix1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        btnClearMatrix1.Location = New System.Drawing.Point(72, 537)
        btnClearMatrix1.Name = "btnClearMatrix1"
        btnClearMatrix1.Size = New System.Drawing.Size(109, 23)
        btnClearMatrix1.TabIndex = 392
        btnClearMatrix1.Text = "Clear Matrix1"
        btnClearMatrix1.UseVisualStyleBackColor = True
        '
        'Label247
        '
        Label247.Location = New System.Drawing.Point(8, 488)
        Label247.Name = "Label247"
        Label247.Size = New System.Drawing.Size(48, 23)
        Label247.TabIndex = 375
        Label247.Text = "C19"
        Label247.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label249
        '
        Label249.Location = New System.Drawing.Point(8, 464)
        Label249.Name = "Label249"
        Label249.Size = New System.Drawing.Size(48, 23)
        Label249.TabIndex = 374
        Label249.Text = "C18"
        Label249.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label126
        '
        Label126.Location = New System.Drawing.Point(8, 440)
        Label126.Name = "Label126"
        Label126.Size = New System.Drawing.Size(48, 23)
        Label126.TabIndex = 229
        Label126.Text = "C17"
        Label126.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label127
        '
        Label127.Location = New System.Drawing.Point(8, 416)
        Label127.Name = "Label127"
        Label127.Size = New System.Drawing.Size(48, 23)
        Label127.TabIndex = 228
        Label127.Text = "C16"
        Label127.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label128
        '
        Label128.Location = New System.Drawing.Point(8, 392)
        Label128.Name = "Label128"
        Label128.Size = New System.Drawing.Size(48, 23)
        Label128.TabIndex = 227
        Label128.Text = "C15"
        Label128.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label129
        '
        Label129.Location = New System.Drawing.Point(8, 368)
        Label129.Name = "Label129"
        Label129.Size = New System.Drawing.Size(48, 23)
        Label129.TabIndex = 226
        Label129.Text = "C14"
        Label129.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label130
        '
        Label130.Location = New System.Drawing.Point(8, 344)
        Label130.Name = "Label130"
        Label130.Size = New System.Drawing.Size(48, 23)
        Label130.TabIndex = 225
        Label130.Text = "C13"
        Label130.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label131
        '
        Label131.Location = New System.Drawing.Point(8, 320)
        Label131.Name = "Label131"
        Label131.Size = New System.Drawing.Size(48, 23)
        Label131.TabIndex = 224
        Label131.Text = "C12"
        Label131.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label132
        '
        Label132.Location = New System.Drawing.Point(8, 296)
        Label132.Name = "Label132"
        Label132.Size = New System.Drawing.Size(48, 23)
        Label132.TabIndex = 223
        Label132.Text = "C11"
        Label132.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label133
        '
        Label133.Location = New System.Drawing.Point(8, 272)
        Label133.Name = "Label133"
        Label133.Size = New System.Drawing.Size(48, 23)
        Label133.TabIndex = 222
        Label133.Text = "C10"
        Label133.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label134
        '
        Label134.Location = New System.Drawing.Point(8, 248)
        Label134.Name = "Label134"
        Label134.Size = New System.Drawing.Size(48, 23)
        Label134.TabIndex = 221
        Label134.Text = "C9"
        Label134.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label135
        '
        Label135.Location = New System.Drawing.Point(8, 224)
        Label135.Name = "Label135"
        Label135.Size = New System.Drawing.Size(48, 23)
        Label135.TabIndex = 220
        Label135.Text = "C8"
        Label135.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label136
        '
        Label136.Location = New System.Drawing.Point(8, 200)
        Label136.Name = "Label136"
        Label136.Size = New System.Drawing.Size(48, 23)
        Label136.TabIndex = 219
        Label136.Text = "C7"
        Label136.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label137
        '
        Label137.Location = New System.Drawing.Point(8, 176)
        Label137.Name = "Label137"
        Label137.Size = New System.Drawing.Size(48, 23)
        Label137.TabIndex = 218
        Label137.Text = "C6"
        Label137.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label138
        '
        Label138.Location = New System.Drawing.Point(8, 152)
        Label138.Name = "Label138"
        Label138.Size = New System.Drawing.Size(48, 23)
        Label138.TabIndex = 217
        Label138.Text = "C5"
        Label138.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label139
        '
        Label139.Location = New System.Drawing.Point(8, 128)
        Label139.Name = "Label139"
        Label139.Size = New System.Drawing.Size(48, 23)
        Label139.TabIndex = 216
        Label139.Text = "C4"
        Label139.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label140
        '
        Label140.Location = New System.Drawing.Point(8, 104)
        Label140.Name = "Label140"
        Label140.Size = New System.Drawing.Size(48, 23)
        Label140.TabIndex = 215
        Label140.Text = "C3"
        Label140.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label141
        '
        Label141.Location = New System.Drawing.Point(8, 80)
        Label141.Name = "Label141"
        Label141.Size = New System.Drawing.Size(48, 23)
        Label141.TabIndex = 214
        Label141.Text = "C2"
        Label141.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label142
        '
        Label142.Location = New System.Drawing.Point(8, 56)
        Label142.Name = "Label142"
        Label142.Size = New System.Drawing.Size(48, 23)
        Label142.TabIndex = 213
        Label142.Text = "C1"
        Label142.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label143
        '
        Label143.Location = New System.Drawing.Point(8, 32)
        Label143.Name = "Label143"
        Label143.Size = New System.Drawing.Size(48, 23)
        Label143.TabIndex = 212
        Label143.Text = "C0"
        Label143.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label118
        '
        Label118.Location = New System.Drawing.Point(856, 8)
        Label118.Name = "Label118"
        Label118.Size = New System.Drawing.Size(56, 23)
        Label118.TabIndex = 57
        Label118.Text = "R7"
        Label118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label119
        '
        Label119.Location = New System.Drawing.Point(744, 8)
        Label119.Name = "Label119"
        Label119.Size = New System.Drawing.Size(56, 23)
        Label119.TabIndex = 56
        Label119.Text = "R6"
        Label119.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label120
        '
        Label120.Location = New System.Drawing.Point(632, 8)
        Label120.Name = "Label120"
        Label120.Size = New System.Drawing.Size(56, 23)
        Label120.TabIndex = 55
        Label120.Text = "R5"
        Label120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label121
        '
        Label121.Location = New System.Drawing.Point(520, 8)
        Label121.Name = "Label121"
        Label121.Size = New System.Drawing.Size(56, 23)
        Label121.TabIndex = 54
        Label121.Text = "R4"
        Label121.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label122
        '
        Label122.Location = New System.Drawing.Point(408, 8)
        Label122.Name = "Label122"
        Label122.Size = New System.Drawing.Size(56, 23)
        Label122.TabIndex = 53
        Label122.Text = "R3"
        Label122.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label123
        '
        Label123.Location = New System.Drawing.Point(296, 8)
        Label123.Name = "Label123"
        Label123.Size = New System.Drawing.Size(56, 23)
        Label123.TabIndex = 52
        Label123.Text = "R2"
        Label123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label124
        '
        Label124.Location = New System.Drawing.Point(184, 8)
        Label124.Name = "Label124"
        Label124.Size = New System.Drawing.Size(56, 23)
        Label124.TabIndex = 51
        Label124.Text = "R1"
        Label124.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label125
        '
        Label125.Location = New System.Drawing.Point(72, 8)
        Label125.Name = "Label125"
        Label125.Size = New System.Drawing.Size(56, 23)
        Label125.TabIndex = 50
        Label125.Text = "R0"
        Label125.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tpgMatrix2
        '
        tpgMatrix2.BackColor = System.Drawing.SystemColors.ControlLightLight
        tpgMatrix2.Controls.Add(btnCopyMatrix2To3)
        tpgMatrix2.Controls.Add(btnClearMatrix2)
        tpgMatrix2.Controls.Add(Label250)
        tpgMatrix2.Controls.Add(Label251)
        tpgMatrix2.Controls.Add(Label152)
        tpgMatrix2.Controls.Add(Label153)
        tpgMatrix2.Controls.Add(Label154)
        tpgMatrix2.Controls.Add(Label155)
        tpgMatrix2.Controls.Add(Label156)
        tpgMatrix2.Controls.Add(Label157)
        tpgMatrix2.Controls.Add(Label158)
        tpgMatrix2.Controls.Add(Label159)
        tpgMatrix2.Controls.Add(Label160)
        tpgMatrix2.Controls.Add(Label161)
        tpgMatrix2.Controls.Add(Label162)
        tpgMatrix2.Controls.Add(Label163)
        tpgMatrix2.Controls.Add(Label164)
        tpgMatrix2.Controls.Add(Label165)
        tpgMatrix2.Controls.Add(Label166)
        tpgMatrix2.Controls.Add(Label167)
        tpgMatrix2.Controls.Add(Label168)
        tpgMatrix2.Controls.Add(Label169)
        tpgMatrix2.Controls.Add(Label144)
        tpgMatrix2.Controls.Add(Label145)
        tpgMatrix2.Controls.Add(Label146)
        tpgMatrix2.Controls.Add(Label147)
        tpgMatrix2.Controls.Add(Label148)
        tpgMatrix2.Controls.Add(Label149)
        tpgMatrix2.Controls.Add(Label150)
        tpgMatrix2.Controls.Add(Label151)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key145)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key146)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key147)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key148)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key149)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key150)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key151)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key152)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key153)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key154)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key155)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key156)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key157)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key158)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key159)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key160)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key137)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key138)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key139)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key140)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key141)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key142)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key143)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key144)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key129)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key130)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key131)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key132)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key133)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key134)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key135)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key136)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key121)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key122)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key123)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key124)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key125)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key126)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key127)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key128)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key113)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key114)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key115)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key116)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key117)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key118)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key119)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key120)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key105)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key106)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key107)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key108)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key109)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key110)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key111)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key112)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key97)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key98)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key99)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key100)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key101)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key102)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key103)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key104)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key89)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key90)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key91)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key92)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key93)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key94)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key95)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key96)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key81)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key82)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key83)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key84)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key85)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key86)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key87)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key88)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key73)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key74)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key75)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key76)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key77)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key78)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key79)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key80)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key65)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key66)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key67)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key68)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key69)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key70)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key71)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key72)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key57)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key58)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key59)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key60)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key61)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key62)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key63)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key64)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key49)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key50)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key51)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key52)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key53)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key54)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key55)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key56)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key41)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key42)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key43)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key44)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key45)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key46)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key47)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key48)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key33)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key34)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key35)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key36)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key37)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key38)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key39)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key40)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key25)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key26)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key27)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key28)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key29)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key30)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key31)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key32)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key17)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key18)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key19)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key20)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key21)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key22)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key23)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key24)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key9)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key10)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key11)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key12)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key13)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key14)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key15)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key16)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key8)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key7)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key6)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key5)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key4)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key3)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key2)
        tpgMatrix2.Controls.Add(UcfabMatrix2Key1)
        tpgMatrix2.Location = New System.Drawing.Point(4, 22)
        tpgMatrix2.Name = "tpgMatrix2"
        tpgMatrix2.Size = New System.Drawing.Size(1008, 620)
        tpgMatrix2.TabIndex = 3
        tpgMatrix2.Text = "Matrix 2"
        tpgMatrix2.UseVisualStyleBackColor = True
        '
        'btnCopyMatrix2To3
        '
        btnCopyMatrix2To3.Location = New System.Drawing.Point(520, 537)
        btnCopyMatrix2To3.Name = "btnCopyMatrix2To3"
        btnCopyMatrix2To3.Size = New System.Drawing.Size(109, 23)
        btnCopyMatrix2To3.TabIndex = 411
        btnCopyMatrix2To3.Text = "Copy to Matrix3"
        btnCopyMatrix2To3.UseVisualStyleBackColor = True
        '
        'btnClearMatrix2
        '
        btnClearMatrix2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        btnClearMatrix2.Location = New System.Drawing.Point(72, 537)
        btnClearMatrix2.Name = "btnClearMatrix2"
        btnClearMatrix2.Size = New System.Drawing.Size(109, 23)
        btnClearMatrix2.TabIndex = 410
        btnClearMatrix2.Text = "Clear Matrix2"
        btnClearMatrix2.UseVisualStyleBackColor = True
        '
        'Label250
        '
        Label250.Location = New System.Drawing.Point(8, 488)
        Label250.Name = "Label250"
        Label250.Size = New System.Drawing.Size(48, 23)
        Label250.TabIndex = 393
        Label250.Text = "C19"
        Label250.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label251
        '
        Label251.Location = New System.Drawing.Point(8, 464)
        Label251.Name = "Label251"
        Label251.Size = New System.Drawing.Size(48, 23)
        Label251.TabIndex = 392
        Label251.Text = "C18"
        Label251.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label152
        '
        Label152.Location = New System.Drawing.Point(8, 440)
        Label152.Name = "Label152"
        Label152.Size = New System.Drawing.Size(48, 23)
        Label152.TabIndex = 247
        Label152.Text = "C17"
        Label152.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label153
        '
        Label153.Location = New System.Drawing.Point(8, 416)
        Label153.Name = "Label153"
        Label153.Size = New System.Drawing.Size(48, 23)
        Label153.TabIndex = 246
        Label153.Text = "C16"
        Label153.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label154
        '
        Label154.Location = New System.Drawing.Point(8, 392)
        Label154.Name = "Label154"
        Label154.Size = New System.Drawing.Size(48, 23)
        Label154.TabIndex = 245
        Label154.Text = "C15"
        Label154.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label155
        '
        Label155.Location = New System.Drawing.Point(8, 368)
        Label155.Name = "Label155"
        Label155.Size = New System.Drawing.Size(48, 23)
        Label155.TabIndex = 244
        Label155.Text = "C14"
        Label155.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label156
        '
        Label156.Location = New System.Drawing.Point(8, 344)
        Label156.Name = "Label156"
        Label156.Size = New System.Drawing.Size(48, 23)
        Label156.TabIndex = 243
        Label156.Text = "C13"
        Label156.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label157
        '
        Label157.Location = New System.Drawing.Point(8, 320)
        Label157.Name = "Label157"
        Label157.Size = New System.Drawing.Size(48, 23)
        Label157.TabIndex = 242
        Label157.Text = "C12"
        Label157.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label158
        '
        Label158.Location = New System.Drawing.Point(8, 296)
        Label158.Name = "Label158"
        Label158.Size = New System.Drawing.Size(48, 23)
        Label158.TabIndex = 241
        Label158.Text = "C11"
        Label158.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label159
        '
        Label159.Location = New System.Drawing.Point(8, 272)
        Label159.Name = "Label159"
        Label159.Size = New System.Drawing.Size(48, 23)
        Label159.TabIndex = 240
        Label159.Text = "C10"
        Label159.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label160
        '
        Label160.Location = New System.Drawing.Point(8, 248)
        Label160.Name = "Label160"
        Label160.Size = New System.Drawing.Size(48, 23)
        Label160.TabIndex = 239
        Label160.Text = "C9"
        Label160.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label161
        '
        Label161.Location = New System.Drawing.Point(8, 224)
        Label161.Name = "Label161"
        Label161.Size = New System.Drawing.Size(48, 23)
        Label161.TabIndex = 238
        Label161.Text = "C8"
        Label161.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label162
        '
        Label162.Location = New System.Drawing.Point(8, 200)
        Label162.Name = "Label162"
        Label162.Size = New System.Drawing.Size(48, 23)
        Label162.TabIndex = 237
        Label162.Text = "C7"
        Label162.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label163
        '
        Label163.Location = New System.Drawing.Point(8, 176)
        Label163.Name = "Label163"
        Label163.Size = New System.Drawing.Size(48, 23)
        Label163.TabIndex = 236
        Label163.Text = "C6"
        Label163.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label164
        '
        Label164.Location = New System.Drawing.Point(8, 152)
        Label164.Name = "Label164"
        Label164.Size = New System.Drawing.Size(48, 23)
        Label164.TabIndex = 235
        Label164.Text = "C5"
        Label164.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label165
        '
        Label165.Location = New System.Drawing.Point(8, 128)
        Label165.Name = "Label165"
        Label165.Size = New System.Drawing.Size(48, 23)
        Label165.TabIndex = 234
        Label165.Text = "C4"
        Label165.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label166
        '
        Label166.Location = New System.Drawing.Point(8, 104)
        Label166.Name = "Label166"
        Label166.Size = New System.Drawing.Size(48, 23)
        Label166.TabIndex = 233
        Label166.Text = "C3"
        Label166.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label167
        '
        Label167.Location = New System.Drawing.Point(8, 80)
        Label167.Name = "Label167"
        Label167.Size = New System.Drawing.Size(48, 23)
        Label167.TabIndex = 232
        Label167.Text = "C2"
        Label167.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label168
        '
        Label168.Location = New System.Drawing.Point(8, 56)
        Label168.Name = "Label168"
        Label168.Size = New System.Drawing.Size(48, 23)
        Label168.TabIndex = 231
        Label168.Text = "C1"
        Label168.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label169
        '
        Label169.Location = New System.Drawing.Point(8, 32)
        Label169.Name = "Label169"
        Label169.Size = New System.Drawing.Size(48, 23)
        Label169.TabIndex = 230
        Label169.Text = "C0"
        Label169.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label144
        '
        Label144.Location = New System.Drawing.Point(856, 8)
        Label144.Name = "Label144"
        Label144.Size = New System.Drawing.Size(56, 23)
        Label144.TabIndex = 65
        Label144.Text = "R7"
        Label144.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label145
        '
        Label145.Location = New System.Drawing.Point(744, 8)
        Label145.Name = "Label145"
        Label145.Size = New System.Drawing.Size(56, 23)
        Label145.TabIndex = 64
        Label145.Text = "R6"
        Label145.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label146
        '
        Label146.Location = New System.Drawing.Point(632, 8)
        Label146.Name = "Label146"
        Label146.Size = New System.Drawing.Size(56, 23)
        Label146.TabIndex = 63
        Label146.Text = "R5"
        Label146.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label147
        '
        Label147.Location = New System.Drawing.Point(520, 8)
        Label147.Name = "Label147"
        Label147.Size = New System.Drawing.Size(56, 23)
        Label147.TabIndex = 62
        Label147.Text = "R4"
        Label147.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label148
        '
        Label148.Location = New System.Drawing.Point(408, 8)
        Label148.Name = "Label148"
        Label148.Size = New System.Drawing.Size(56, 23)
        Label148.TabIndex = 61
        Label148.Text = "R3"
        Label148.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label149
        '
        Label149.Location = New System.Drawing.Point(296, 8)
        Label149.Name = "Label149"
        Label149.Size = New System.Drawing.Size(56, 23)
        Label149.TabIndex = 60
        Label149.Text = "R2"
        Label149.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label150
        '
        Label150.Location = New System.Drawing.Point(184, 8)
        Label150.Name = "Label150"
        Label150.Size = New System.Drawing.Size(56, 23)
        Label150.TabIndex = 59
        Label150.Text = "R1"
        Label150.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label151
        '
        Label151.Location = New System.Drawing.Point(72, 8)
        Label151.Name = "Label151"
        Label151.Size = New System.Drawing.Size(56, 23)
        Label151.TabIndex = 58
        Label151.Text = "R0"
        Label151.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tpgMatrix3
        '
        tpgMatrix3.BackColor = System.Drawing.SystemColors.ControlLightLight
        tpgMatrix3.Controls.Add(btnClearMatrix3)
        tpgMatrix3.Controls.Add(Label252)
        tpgMatrix3.Controls.Add(Label253)
        tpgMatrix3.Controls.Add(Label178)
        tpgMatrix3.Controls.Add(Label179)
        tpgMatrix3.Controls.Add(Label180)
        tpgMatrix3.Controls.Add(Label181)
        tpgMatrix3.Controls.Add(Label182)
        tpgMatrix3.Controls.Add(Label183)
        tpgMatrix3.Controls.Add(Label184)
        tpgMatrix3.Controls.Add(Label185)
        tpgMatrix3.Controls.Add(Label186)
        tpgMatrix3.Controls.Add(Label187)
        tpgMatrix3.Controls.Add(Label188)
        tpgMatrix3.Controls.Add(Label189)
        tpgMatrix3.Controls.Add(Label190)
        tpgMatrix3.Controls.Add(Label191)
        tpgMatrix3.Controls.Add(Label192)
        tpgMatrix3.Controls.Add(Label193)
        tpgMatrix3.Controls.Add(Label194)
        tpgMatrix3.Controls.Add(Label195)
        tpgMatrix3.Controls.Add(Label170)
        tpgMatrix3.Controls.Add(Label171)
        tpgMatrix3.Controls.Add(Label172)
        tpgMatrix3.Controls.Add(Label173)
        tpgMatrix3.Controls.Add(Label174)
        tpgMatrix3.Controls.Add(Label175)
        tpgMatrix3.Controls.Add(Label176)
        tpgMatrix3.Controls.Add(Label177)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key145)
    End Sub

End Class
