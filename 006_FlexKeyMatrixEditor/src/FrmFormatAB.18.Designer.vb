Partial Class FrmFormatAB
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'Label152
        '
        Label152.Name = "Label152"
        Label152.Size = New System.Drawing.Size(77, 34)
        Label152.TabIndex = 247
        Label152.Text = "C17"
        Label152.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label153
        '
        Label153.Location = New System.Drawing.Point(13, 608)
        Label153.Name = "Label153"
        Label153.Size = New System.Drawing.Size(77, 34)
        Label153.TabIndex = 246
        Label153.Text = "C16"
        Label153.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label154
        '
        Label154.Location = New System.Drawing.Point(13, 573)
        Label154.Name = "Label154"
        Label154.Size = New System.Drawing.Size(77, 34)
        Label154.TabIndex = 245
        Label154.Text = "C15"
        Label154.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label155
        '
        Label155.Location = New System.Drawing.Point(13, 538)
        Label155.Name = "Label155"
        Label155.Size = New System.Drawing.Size(77, 33)
        Label155.TabIndex = 244
        Label155.Text = "C14"
        Label155.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label156
        '
        Label156.Location = New System.Drawing.Point(13, 503)
        Label156.Name = "Label156"
        Label156.Size = New System.Drawing.Size(77, 33)
        Label156.TabIndex = 243
        Label156.Text = "C13"
        Label156.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label157
        '
        Label157.Location = New System.Drawing.Point(13, 468)
        Label157.Name = "Label157"
        Label157.Size = New System.Drawing.Size(77, 33)
        Label157.TabIndex = 242
        Label157.Text = "C12"
        Label157.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label158
        '
        Label158.Location = New System.Drawing.Point(13, 433)
        Label158.Name = "Label158"
        Label158.Size = New System.Drawing.Size(77, 33)
        Label158.TabIndex = 241
        Label158.Text = "C11"
        Label158.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label159
        '
        Label159.Location = New System.Drawing.Point(13, 398)
        Label159.Name = "Label159"
        Label159.Size = New System.Drawing.Size(77, 33)
        Label159.TabIndex = 240
        Label159.Text = "C10"
        Label159.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label160
        '
        Label160.Location = New System.Drawing.Point(13, 362)
        Label160.Name = "Label160"
        Label160.Size = New System.Drawing.Size(77, 34)
        Label160.TabIndex = 239
        Label160.Text = "C9"
        Label160.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label161
        '
        Label161.Location = New System.Drawing.Point(13, 327)
        Label161.Name = "Label161"
        Label161.Size = New System.Drawing.Size(77, 34)
        Label161.TabIndex = 238
        Label161.Text = "C8"
        Label161.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label162
        '
        Label162.Location = New System.Drawing.Point(13, 292)
        Label162.Name = "Label162"
        Label162.Size = New System.Drawing.Size(77, 34)
        Label162.TabIndex = 237
        Label162.Text = "C7"
        Label162.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label163
        '
        Label163.Location = New System.Drawing.Point(13, 257)
        Label163.Name = "Label163"
        Label163.Size = New System.Drawing.Size(77, 34)
        Label163.TabIndex = 236
        Label163.Text = "C6"
        Label163.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label164
        '
        Label164.Location = New System.Drawing.Point(13, 222)
        Label164.Name = "Label164"
        Label164.Size = New System.Drawing.Size(77, 34)
        Label164.TabIndex = 235
        Label164.Text = "C5"
        Label164.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label165
        '
        Label165.Location = New System.Drawing.Point(13, 187)
        Label165.Name = "Label165"
        Label165.Size = New System.Drawing.Size(77, 34)
        Label165.TabIndex = 234
        Label165.Text = "C4"
        Label165.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label166
        '
        Label166.Location = New System.Drawing.Point(13, 152)
        Label166.Name = "Label166"
        Label166.Size = New System.Drawing.Size(77, 34)
        Label166.TabIndex = 233
        Label166.Text = "C3"
        Label166.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label167
        '
        Label167.Location = New System.Drawing.Point(13, 117)
        Label167.Name = "Label167"
        Label167.Size = New System.Drawing.Size(77, 34)
        Label167.TabIndex = 232
        Label167.Text = "C2"
        Label167.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label168
        '
        Label168.Location = New System.Drawing.Point(13, 82)
        Label168.Name = "Label168"
        Label168.Size = New System.Drawing.Size(77, 33)
        Label168.TabIndex = 231
        Label168.Text = "C1"
        Label168.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label169
        '
        Label169.Location = New System.Drawing.Point(13, 47)
        Label169.Name = "Label169"
        Label169.Size = New System.Drawing.Size(77, 33)
        Label169.TabIndex = 230
        Label169.Text = "C0"
        Label169.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label144
        '
        Label144.Location = New System.Drawing.Point(1370, 12)
        Label144.Name = "Label144"
        Label144.Size = New System.Drawing.Size(89, 33)
        Label144.TabIndex = 65
        Label144.Text = "R7"
        Label144.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label145
        '
        Label145.Location = New System.Drawing.Point(1190, 12)
        Label145.Name = "Label145"
        Label145.Size = New System.Drawing.Size(90, 33)
        Label145.TabIndex = 64
        Label145.Text = "R6"
        Label145.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label146
        '
        Label146.Location = New System.Drawing.Point(1011, 12)
        Label146.Name = "Label146"
        Label146.Size = New System.Drawing.Size(90, 33)
        Label146.TabIndex = 63
        Label146.Text = "R5"
        Label146.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label147
        '
        Label147.Location = New System.Drawing.Point(832, 12)
        Label147.Name = "Label147"
        Label147.Size = New System.Drawing.Size(90, 33)
        Label147.TabIndex = 62
        Label147.Text = "R4"
        Label147.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label148
        '
        Label148.Location = New System.Drawing.Point(653, 12)
        Label148.Name = "Label148"
        Label148.Size = New System.Drawing.Size(89, 33)
        Label148.TabIndex = 61
        Label148.Text = "R3"
        Label148.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label149
        '
        Label149.Location = New System.Drawing.Point(474, 12)
        Label149.Name = "Label149"
        Label149.Size = New System.Drawing.Size(89, 33)
        Label149.TabIndex = 60
        Label149.Text = "R2"
        Label149.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label150
        '
        Label150.Location = New System.Drawing.Point(294, 12)
        Label150.Name = "Label150"
        Label150.Size = New System.Drawing.Size(90, 33)
        Label150.TabIndex = 59
        Label150.Text = "R1"
        Label150.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label151
        '
        Label151.Location = New System.Drawing.Point(115, 12)
        Label151.Name = "Label151"
        Label151.Size = New System.Drawing.Size(90, 33)
        Label151.TabIndex = 58
        Label151.Text = "R0"
        Label151.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tpgMatrix3
        '
        tpgMatrix3.BackColor = System.Drawing.Color.Transparent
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
        tpgMatrix3.Controls.Add(UcfabMatrix3Key146)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key147)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key148)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key149)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key150)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key151)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key152)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key153)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key154)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key155)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key156)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key157)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key158)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key159)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key160)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key137)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key138)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key139)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key140)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key141)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key142)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key143)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key144)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key129)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key130)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key131)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key132)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key133)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key134)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key135)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key136)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key121)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key122)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key123)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key124)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key125)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key126)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key127)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key128)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key113)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key114)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key115)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key116)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key117)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key118)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key119)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key120)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key105)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key106)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key107)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key108)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key109)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key110)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key111)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key112)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key97)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key98)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key99)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key100)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key101)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key102)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key103)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key104)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key89)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key90)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key91)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key92)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key93)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key94)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key95)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key96)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key81)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key82)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key83)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key84)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key85)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key86)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key87)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key88)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key73)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key74)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key75)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key76)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key77)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key78)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key79)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key80)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key65)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key66)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key67)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key68)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key69)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key70)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key71)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key72)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key57)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key58)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key59)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key60)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key61)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key62)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key63)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key64)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key49)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key50)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key51)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key52)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key53)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key54)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key55)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key56)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key41)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key42)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key43)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key44)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key45)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key46)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key47)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key48)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key33)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key34)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key35)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key36)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key37)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key38)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key39)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key40)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key25)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key26)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key27)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key28)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key29)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key30)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key31)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key32)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key17)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key18)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key19)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key20)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key21)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key22)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key23)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key24)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key9)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key10)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key11)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key12)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key13)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key14)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key15)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key16)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key8)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key7)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key6)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key5)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key4)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key3)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key2)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key1)
        tpgMatrix3.Location = New System.Drawing.Point(4, 29)
        tpgMatrix3.Name = "tpgMatrix3"
        tpgMatrix3.Size = New System.Drawing.Size(1697, 939)
        tpgMatrix3.TabIndex = 4
        tpgMatrix3.Text = "Matrix 3"
        '
        'btnClearMatrix3
        '
        btnClearMatrix3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        btnClearMatrix3.Location = New System.Drawing.Point(115, 785)
        btnClearMatrix3.Name = "btnClearMatrix3"
        btnClearMatrix3.Size = New System.Drawing.Size(175, 33)
        btnClearMatrix3.TabIndex = 272
        btnClearMatrix3.Text = "Clear Matrix3"
        btnClearMatrix3.UseVisualStyleBackColor = True
        '
        'Label252
        '
        Label252.Location = New System.Drawing.Point(13, 713)
        Label252.Name = "Label252"
        Label252.Size = New System.Drawing.Size(77, 34)
        Label252.TabIndex = 255
        Label252.Text = "C19"
        Label252.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label253
        '
        Label253.Location = New System.Drawing.Point(13, 678)
        Label253.Name = "Label253"
        Label253.Size = New System.Drawing.Size(77, 34)
        Label253.TabIndex = 254
        Label253.Text = "C18"
        Label253.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label178
        '
        Label178.Location = New System.Drawing.Point(13, 643)
        Label178.Name = "Label178"
        Label178.Size = New System.Drawing.Size(77, 34)
        Label178.TabIndex = 229
        Label178.Text = "C17"
        Label178.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label179
        '
        Label179.Location = New System.Drawing.Point(13, 608)
        Label179.Name = "Label179"
        Label179.Size = New System.Drawing.Size(77, 34)
        Label179.TabIndex = 228
        Label179.Text = "C16"
        Label179.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label180
        '
        Label180.Location = New System.Drawing.Point(13, 573)
        Label180.Name = "Label180"
        Label180.Size = New System.Drawing.Size(77, 34)
        Label180.TabIndex = 227
        Label180.Text = "C15"
        Label180.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label181
        '
        Label181.Location = New System.Drawing.Point(13, 538)
        Label181.Name = "Label181"
        Label181.Size = New System.Drawing.Size(77, 33)
        Label181.TabIndex = 226
        Label181.Text = "C14"
        Label181.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label182
        '
        Label182.Location = New System.Drawing.Point(13, 503)
        Label182.Name = "Label182"
        Label182.Size = New System.Drawing.Size(77, 33)
        Label182.TabIndex = 225
        Label182.Text = "C13"
        Label182.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label183
        '
        Label183.Location = New System.Drawing.Point(13, 468)
        Label183.Name = "Label183"
        Label183.Size = New System.Drawing.Size(77, 33)
        Label183.TabIndex = 224
        Label183.Text = "C12"
        Label183.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label184
        '
        Label184.Location = New System.Drawing.Point(13, 433)
        Label184.Name = "Label184"
        Label184.Size = New System.Drawing.Size(77, 33)
        Label184.TabIndex = 223
        Label184.Text = "C11"
        Label184.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label185
        '
        Label185.Location = New System.Drawing.Point(13, 398)
        Label185.Name = "Label185"
        Label185.Size = New System.Drawing.Size(77, 33)
        Label185.TabIndex = 222
        Label185.Text = "C10"
        Label185.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label186
        '
        Label186.Location = New System.Drawing.Point(13, 362)
        Label186.Name = "Label186"
        Label186.Size = New System.Drawing.Size(77, 34)
        Label186.TabIndex = 221
        Label186.Text = "C9"
        Label186.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label187
        '
        Label187.Location = New System.Drawing.Point(13, 327)
        Label187.Name = "Label187"
        Label187.Size = New System.Drawing.Size(77, 34)
        Label187.TabIndex = 220
        Label187.Text = "C8"
        Label187.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label188
        '
        Label188.Location = New System.Drawing.Point(13, 292)
        Label188.Name = "Label188"
        Label188.Size = New System.Drawing.Size(77, 34)
        Label188.TabIndex = 219
        Label188.Text = "C7"
        Label188.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label189
        '
        Label189.Location = New System.Drawing.Point(13, 257)
        Label189.Name = "Label189"
        Label189.Size = New System.Drawing.Size(77, 34)
        Label189.TabIndex = 218
        Label189.Text = "C6"
        Label189.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label190
        '
        Label190.Location = New System.Drawing.Point(13, 222)
        Label190.Name = "Label190"
        Label190.Size = New System.Drawing.Size(77, 34)
        Label190.TabIndex = 217
        Label190.Text = "C5"
        Label190.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label191
        '
        Label191.Location = New System.Drawing.Point(13, 187)
        Label191.Name = "Label191"
        Label191.Size = New System.Drawing.Size(77, 34)
        Label191.TabIndex = 216
        Label191.Text = "C4"
        Label191.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label192
        '
        Label192.Location = New System.Drawing.Point(13, 152)
        Label192.Name = "Label192"
        Label192.Size = New System.Drawing.Size(77, 34)
        Label192.TabIndex = 215
        Label192.Text = "C3"
        Label192.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label193
        '
        Label193.Location = New System.Drawing.Point(13, 117)
        Label193.Name = "Label193"
        Label193.Size = New System.Drawing.Size(77, 34)
        Label193.TabIndex = 214
        Label193.Text = "C2"
        Label193.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label194
        '
        Label194.Location = New System.Drawing.Point(13, 82)
        Label194.Name = "Label194"
        Label194.Size = New System.Drawing.Size(77, 33)
        Label194.TabIndex = 213
        Label194.Text = "C1"
        Label194.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label195
        '
        Label195.Location = New System.Drawing.Point(13, 47)
        Label195.Name = "Label195"
        Label195.Size = New System.Drawing.Size(77, 33)
        Label195.TabIndex = 212
        Label195.Text = "C0"
        Label195.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label170
        '
        Label170.Location = New System.Drawing.Point(1370, 12)
        Label170.Name = "Label170"
        Label170.Size = New System.Drawing.Size(89, 33)
        Label170.TabIndex = 73
        Label170.Text = "R7"
        Label170.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label171
        '
        Label171.Location = New System.Drawing.Point(1190, 12)
        Label171.Name = "Label171"
        Label171.Size = New System.Drawing.Size(90, 33)
        Label171.TabIndex = 72
        Label171.Text = "R6"
        Label171.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label172
        '
        Label172.Location = New System.Drawing.Point(1011, 12)
        Label172.Name = "Label172"
        Label172.Size = New System.Drawing.Size(90, 33)
        Label172.TabIndex = 71
        Label172.Text = "R5"
        Label172.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label173
        '
        Label173.Location = New System.Drawing.Point(832, 12)
        Label173.Name = "Label173"
        Label173.Size = New System.Drawing.Size(90, 33)
        Label173.TabIndex = 70
        Label173.Text = "R4"
        Label173.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label174
        '
        Label174.Location = New System.Drawing.Point(653, 12)
        Label174.Name = "Label174"
        Label174.Size = New System.Drawing.Size(89, 33)
        Label174.TabIndex = 69
        Label174.Text = "R3"
        Label174.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label175
        '
        Label175.Location = New System.Drawing.Point(474, 12)
        Label175.Name = "Label175"
        Label175.Size = New System.Drawing.Size(89, 33)
        Label175.TabIndex = 68
        Label175.Text = "R2"
        Label175.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label176
        '
        Label176.Location = New System.Drawing.Point(294, 12)
        Label176.Name = "Label176"
        Label176.Size = New System.Drawing.Size(90, 33)
        Label176.TabIndex = 67
        Label176.Text = "R1"
        Label176.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label177
        '
        Label177.Location = New System.Drawing.Point(115, 12)
        Label177.Name = "Label177"
        Label177.Size = New System.Drawing.Size(90, 33)
        Label177.TabIndex = 66
        Label177.Text = "R0"
        Label177.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tpgMacroKeys0
        '
        tpgMacroKeys0.BackColor = System.Drawing.Color.Transparent
        tpgMacroKeys0.Controls.Add(Label89)
        tpgMacroKeys0.Controls.Add(Label90)
        tpgMacroKeys0.Controls.Add(Label91)
        tpgMacroKeys0.Controls.Add(Label92)
        tpgMacroKeys0.Controls.Add(Label93)
        tpgMacroKeys0.Controls.Add(UcfabMacroKey24)
        tpgMacroKeys0.Controls.Add(UcfabMacroKey23)
        tpgMacroKeys0.Controls.Add(UcfabMacroKey16)
        tpgMacroKeys0.Controls.Add(UcfabMacroKey17)
        tpgMacroKeys0.Controls.Add(UcfabMacroKey18)
        tpgMacroKeys0.Controls.Add(UcfabMacroKey19)
        tpgMacroKeys0.Controls.Add(UcfabMacroKey20)
        tpgMacroKeys0.Controls.Add(UcfabMacroKey21)
        tpgMacroKeys0.Controls.Add(UcfabMacroKey22)
        tpgMacroKeys0.Controls.Add(UcfabMacroKey15)
        tpgMacroKeys0.Controls.Add(UcfabMacroKey14)
        tpgMacroKeys0.Controls.Add(UcfabMacroKey13)
        tpgMacroKeys0.Controls.Add(UcfabMacroKey12)
        tpgMacroKeys0.Controls.Add(UcfabMacroKey11)
        tpgMacroKeys0.Controls.Add(UcfabMacroKey10)
        tpgMacroKeys0.Controls.Add(UcfabMacroKey9)
        tpgMacroKeys0.Controls.Add(UcfabMacroKey8)
        tpgMacroKeys0.Controls.Add(UcfabMacroKey7)
        tpgMacroKeys0.Controls.Add(UcfabMacroKey6)
        tpgMacroKeys0.Controls.Add(UcfabMacroKey5)
        tpgMacroKeys0.Controls.Add(UcfabMacroKey4)
        tpgMacroKeys0.Controls.Add(UcfabMacroKey3)
        tpgMacroKeys0.Controls.Add(UcfabMacroKey2)
        tpgMacroKeys0.Controls.Add(UcfabMacroKey1)
        tpgMacroKeys0.Location = New System.Drawing.Point(4, 29)
        tpgMacroKeys0.Name = "tpgMacroKeys0"
        tpgMacroKeys0.Size = New System.Drawing.Size(1697, 939)
        tpgMacroKeys0.TabIndex = 5
        tpgMacroKeys0.Text = "MacroFuncKey 0"
        '
        'Label89
        '
        Label89.Location = New System.Drawing.Point(724, 5)
        Label89.Name = "Label89"
        Label89.Size = New System.Drawing.Size(90, 34)
        Label89.TabIndex = 89
        Label89.Text = "4"
        Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label90
        '
        Label90.Location = New System.Drawing.Point(611, 5)
        Label90.Name = "Label90"
        Label90.Size = New System.Drawing.Size(90, 34)
        Label90.TabIndex = 88
        Label90.Text = "3"
        Label90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label91
        '
        Label91.Location = New System.Drawing.Point(504, 5)
        Label91.Name = "Label91"
        Label91.Size = New System.Drawing.Size(89, 34)
        Label91.TabIndex = 87
        Label91.Text = "2"
        Label91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label92
        '
        Label92.Location = New System.Drawing.Point(391, 5)
        Label92.Name = "Label92"
        Label92.Size = New System.Drawing.Size(88, 34)
        Label92.TabIndex = 86
        Label92.Text = "1"
        Label92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label93
        '
        Label93.Location = New System.Drawing.Point(277, 5)
        Label93.Name = "Label93"
        Label93.Size = New System.Drawing.Size(89, 34)
        Label93.TabIndex = 85
        Label93.Text = "0"
        Label93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tpgMacroKeys1
        '
        tpgMacroKeys1.Controls.Add(Label2)
        tpgMacroKeys1.Controls.Add(Label3)
        tpgMacroKeys1.Controls.Add(Label4)
        tpgMacroKeys1.Controls.Add(Label5)
        tpgMacroKeys1.Controls.Add(Label6)
        tpgMacroKeys1.Controls.Add(UcfabMacroKey25)
        tpgMacroKeys1.Controls.Add(UcfabMacroKey32)
        tpgMacroKeys1.Controls.Add(UcfabMacroKey33)
        tpgMacroKeys1.Controls.Add(UcfabMacroKey34)
        tpgMacroKeys1.Controls.Add(UcfabMacroKey35)
        tpgMacroKeys1.Controls.Add(UcfabMacroKey36)
        tpgMacroKeys1.Controls.Add(UcfabMacroKey37)
        tpgMacroKeys1.Controls.Add(UcfabMacroKey38)
        tpgMacroKeys1.Controls.Add(UcfabMacroKey39)
        tpgMacroKeys1.Controls.Add(UcfabMacroKey40)
        tpgMacroKeys1.Controls.Add(UcfabMacroKey41)
        tpgMacroKeys1.Controls.Add(UcfabMacroKey42)
        tpgMacroKeys1.Controls.Add(UcfabMacroKey43)
        tpgMacroKeys1.Controls.Add(UcfabMacroKey44)
        tpgMacroKeys1.Controls.Add(UcfabMacroKey45)
        tpgMacroKeys1.Controls.Add(UcfabMacroKey46)
        tpgMacroKeys1.Controls.Add(UcfabMacroKey47)
        tpgMacroKeys1.Controls.Add(UcfabMacroKey48)
        tpgMacroKeys1.Location = New System.Drawing.Point(4, 29)
        tpgMacroKeys1.Name = "tpgMacroKeys1"
        tpgMacroKeys1.Padding = New System.Windows.Forms.Padding(3)
        tpgMacroKeys1.Size = New System.Drawing.Size(1697, 939)
        tpgMacroKeys1.TabIndex = 11
        tpgMacroKeys1.Text = "MacroFuncKey 1"
        tpgMacroKeys1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Label2.Location = New System.Drawing.Point(724, 5)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(90, 34)
        Label2.TabIndex = 150
        Label2.Text = "4"
        Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Label3.Location = New System.Drawing.Point(611, 5)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(90, 34)
        Label3.TabIndex = 149
        Label3.Text = "3"
        Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Label4.Location = New System.Drawing.Point(504, 5)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(89, 34)
        Label4.TabIndex = 148
        Label4.Text = "2"
        Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Label5.Location = New System.Drawing.Point(391, 5)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(88, 34)
        Label5.TabIndex = 147
        Label5.Text = "1"
        Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Label6.Location = New System.Drawing.Point(277, 5)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(89, 34)
        Label6.TabIndex = 146
        Label6.Text = "0"
        Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tpgMacroKeys2
        '
        tpgMacroKeys2.Controls.Add(Label11)
        tpgMacroKeys2.Controls.Add(Label12)
        tpgMacroKeys2.Controls.Add(Label13)
        tpgMacroKeys2.Controls.Add(Label30)
        tpgMacroKeys2.Controls.Add(Label31)
        tpgMacroKeys2.Controls.Add(UcfabMacroKey26)
        tpgMacroKeys2.Controls.Add(UcfabMacroKey27)
        tpgMacroKeys2.Controls.Add(UcfabMacroKey28)
        tpgMacroKeys2.Controls.Add(UcfabMacroKey29)
        tpgMacroKeys2.Controls.Add(UcfabMacroKey30)
        tpgMacroKeys2.Controls.Add(UcfabMacroKey31)
        tpgMacroKeys2.Controls.Add(UcfabMacroKey49)
        tpgMacroKeys2.Controls.Add(UcfabMacroKey50)
        tpgMacroKeys2.Controls.Add(UcfabMacroKey51)
        tpgMacroKeys2.Controls.Add(UcfabMacroKey52)
        tpgMacroKeys2.Controls.Add(UcfabMacroKey53)
        tpgMacroKeys2.Controls.Add(UcfabMacroKey54)
        tpgMacroKeys2.Controls.Add(UcfabMacroKey55)
        tpgMacroKeys2.Controls.Add(UcfabMacroKey56)
        tpgMacroKeys2.Controls.Add(UcfabMacroKey57)
        tpgMacroKeys2.Controls.Add(UcfabMacroKey58)
        tpgMacroKeys2.Controls.Add(UcfabMacroKey59)
        tpgMacroKeys2.Controls.Add(UcfabMacroKey60)
        tpgMacroKeys2.Controls.Add(UcfabMacroKey61)
        tpgMacroKeys2.Controls.Add(UcfabMacroKey62)
        tpgMacroKeys2.Controls.Add(UcfabMacroKey63)
        tpgMacroKeys2.Controls.Add(UcfabMacroKey64)
        tpgMacroKeys2.Controls.Add(UcfabMacroKey65)
        tpgMacroKeys2.Controls.Add(UcfabMacroKey66)
        tpgMacroKeys2.Location = New System.Drawing.Point(4, 29)
        tpgMacroKeys2.Name = "tpgMacroKeys2"
        tpgMacroKeys2.Size = New System.Drawing.Size(1697, 939)
        tpgMacroKeys2.TabIndex = 12
        tpgMacroKeys2.Text = "MacroFuncKey 2"
        tpgMacroKeys2.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Label11.Location = New System.Drawing.Point(724, 5)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(90, 34)
        Label11.TabIndex = 141
        Label11.Text = "4"
        Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Label12.Location = New System.Drawing.Point(611, 5)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(90, 34)
        Label12.TabIndex = 140
        Label12.Text = "3"
        Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Label13.Location = New System.Drawing.Point(504, 5)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(89, 34)
        Label13.TabIndex = 139
        Label13.Text = "2"
        Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Label30.Location = New System.Drawing.Point(391, 5)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(88, 34)
        Label30.TabIndex = 138
        Label30.Text = "1"
        Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Label31.Location = New System.Drawing.Point(277, 5)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(89, 34)
        Label31.TabIndex = 137
        Label31.Text = "0"
        Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tpgMacroKeys3
        '
        tpgMacroKeys3.Controls.Add(Label7)
        tpgMacroKeys3.Controls.Add(Label14)
        tpgMacroKeys3.Controls.Add(Label15)
        tpgMacroKeys3.Controls.Add(Label16)
        tpgMacroKeys3.Controls.Add(Label17)
        tpgMacroKeys3.Controls.Add(UcfabMacroKey67)
        tpgMacroKeys3.Controls.Add(UcfabMacroKey68)
        tpgMacroKeys3.Controls.Add(UcfabMacroKey69)
        tpgMacroKeys3.Controls.Add(UcfabMacroKey70)
        tpgMacroKeys3.Controls.Add(UcfabMacroKey71)
        tpgMacroKeys3.Controls.Add(UcfabMacroKey72)
        tpgMacroKeys3.Controls.Add(UcfabMacroKey73)
        tpgMacroKeys3.Controls.Add(UcfabMacroKey74)
        tpgMacroKeys3.Controls.Add(UcfabMacroKey75)
        tpgMacroKeys3.Controls.Add(UcfabMacroKey76)
        tpgMacroKeys3.Controls.Add(UcfabMacroKey77)
        tpgMacroKeys3.Controls.Add(UcfabMacroKey78)
        tpgMacroKeys3.Controls.Add(UcfabMacroKey79)
        tpgMacroKeys3.Controls.Add(UcfabMacroKey80)
        tpgMacroKeys3.Controls.Add(UcfabMacroKey81)
        tpgMacroKeys3.Controls.Add(UcfabMacroKey82)
        tpgMacroKeys3.Controls.Add(UcfabMacroKey83)
        tpgMacroKeys3.Controls.Add(UcfabMacroKey84)
        tpgMacroKeys3.Controls.Add(UcfabMacroKey85)
        tpgMacroKeys3.Controls.Add(UcfabMacroKey86)
        tpgMacroKeys3.Controls.Add(UcfabMacroKey87)
        tpgMacroKeys3.Controls.Add(UcfabMacroKey88)
        tpgMacroKeys3.Controls.Add(UcfabMacroKey89)
        tpgMacroKeys3.Controls.Add(UcfabMacroKey90)
        tpgMacroKeys3.Location = New System.Drawing.Point(4, 29)
        tpgMacroKeys3.Name = "tpgMacroKeys3"
        tpgMacroKeys3.Size = New System.Drawing.Size(1697, 939)
        tpgMacroKeys3.TabIndex = 13
        tpgMacroKeys3.Text = "MacroFuncKey 3"
        tpgMacroKeys3.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Label7.Location = New System.Drawing.Point(724, 5)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(90, 34)
        Label7.TabIndex = 171
        Label7.Text = "4"
        Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Label14.Location = New System.Drawing.Point(611, 5)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(90, 34)
        Label14.TabIndex = 170
        Label14.Text = "3"
        Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Label15.Location = New System.Drawing.Point(504, 5)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(89, 34)
        Label15.TabIndex = 169
        Label15.Text = "2"
        Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Label16.Location = New System.Drawing.Point(391, 5)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(88, 34)
        Label16.TabIndex = 168
        Label16.Text = "1"
        Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Label17.Location = New System.Drawing.Point(277, 5)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(89, 34)
        Label17.TabIndex = 167
        Label17.Text = "0"
        Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tpgMacroKeys4
        '
        tpgMacroKeys4.Controls.Add(Label18)
        tpgMacroKeys4.Controls.Add(Label19)
        tpgMacroKeys4.Controls.Add(Label20)
        tpgMacroKeys4.Controls.Add(Label21)
        tpgMacroKeys4.Controls.Add(Label22)
        tpgMacroKeys4.Controls.Add(UcfabMacroKey91)
        tpgMacroKeys4.Controls.Add(UcfabMacroKey92)
        tpgMacroKeys4.Controls.Add(UcfabMacroKey93)
        tpgMacroKeys4.Controls.Add(UcfabMacroKey94)
        tpgMacroKeys4.Controls.Add(UcfabMacroKey95)
        tpgMacroKeys4.Controls.Add(UcfabMacroKey96)
        tpgMacroKeys4.Controls.Add(UcfabMacroKey97)
        tpgMacroKeys4.Controls.Add(UcfabMacroKey98)
        tpgMacroKeys4.Controls.Add(UcfabMacroKey99)
        tpgMacroKeys4.Controls.Add(UcfabMacroKey100)
        tpgMacroKeys4.Controls.Add(UcfabMacroKey101)
        tpgMacroKeys4.Controls.Add(UcfabMacroKey102)
        tpgMacroKeys4.Controls.Add(UcfabMacroKey103)
        tpgMacroKeys4.Controls.Add(UcfabMacroKey104)
        tpgMacroKeys4.Controls.Add(UcfabMacroKey105)
        tpgMacroKeys4.Controls.Add(UcfabMacroKey106)
        tpgMacroKeys4.Controls.Add(UcfabMacroKey107)
        tpgMacroKeys4.Controls.Add(UcfabMacroKey108)
        tpgMacroKeys4.Controls.Add(UcfabMacroKey109)
        tpgMacroKeys4.Controls.Add(UcfabMacroKey110)
        tpgMacroKeys4.Controls.Add(UcfabMacroKey111)
        tpgMacroKeys4.Controls.Add(UcfabMacroKey112)
        tpgMacroKeys4.Controls.Add(UcfabMacroKey113)
        tpgMacroKeys4.Controls.Add(UcfabMacroKey114)
        tpgMacroKeys4.Location = New System.Drawing.Point(4, 29)
        tpgMacroKeys4.Name = "tpgMacroKeys4"
        tpgMacroKeys4.Size = New System.Drawing.Size(1697, 939)
        tpgMacroKeys4.TabIndex = 14
        tpgMacroKeys4.Text = "MacroFuncKey 4"
        tpgMacroKeys4.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Label18.Location = New System.Drawing.Point(724, 5)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(90, 34)
        Label18.TabIndex = 200
        Label18.Text = "4"
        Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Label19.Location = New System.Drawing.Point(612, 5)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(90, 34)
        Label19.TabIndex = 199
        Label19.Text = "3"
        Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Label20.Location = New System.Drawing.Point(504, 5)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(89, 34)
        Label20.TabIndex = 198
        Label20.Text = "2"
        Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Label21.Location = New System.Drawing.Point(392, 5)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(88, 34)
        Label21.TabIndex = 197
        Label21.Text = "1"
        Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Label22.Location = New System.Drawing.Point(277, 5)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(89, 34)
        Label22.TabIndex = 196
        Label22.Text = "0"
        Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tpgMacroKeys5
        '
        tpgMacroKeys5.Controls.Add(Label23)
        tpgMacroKeys5.Controls.Add(Label24)
        tpgMacroKeys5.Controls.Add(Label25)
        tpgMacroKeys5.Controls.Add(Label26)
        tpgMacroKeys5.Controls.Add(Label27)
        tpgMacroKeys5.Controls.Add(UcfabMacroKey118)
        tpgMacroKeys5.Controls.Add(UcfabMacroKey119)
        tpgMacroKeys5.Controls.Add(UcfabMacroKey120)
        tpgMacroKeys5.Controls.Add(UcfabMacroKey121)
        tpgMacroKeys5.Controls.Add(UcfabMacroKey122)
        tpgMacroKeys5.Controls.Add(UcfabMacroKey123)
        tpgMacroKeys5.Controls.Add(UcfabMacroKey124)
        tpgMacroKeys5.Controls.Add(UcfabMacroKey125)
        tpgMacroKeys5.Controls.Add(UcfabMacroKey126)
        tpgMacroKeys5.Controls.Add(UcfabMacroKey127)
        tpgMacroKeys5.Controls.Add(UcfabMacroKey128)
        tpgMacroKeys5.Controls.Add(UcfabMacroKey129)
        tpgMacroKeys5.Controls.Add(UcfabMacroKey130)
        tpgMacroKeys5.Controls.Add(UcfabMacroKey131)
        tpgMacroKeys5.Controls.Add(UcfabMacroKey132)
        tpgMacroKeys5.Controls.Add(UcfabMacroKey133)
        tpgMacroKeys5.Controls.Add(UcfabMacroKey134)
        tpgMacroKeys5.Controls.Add(UcfabMacroKey135)
        tpgMacroKeys5.Controls.Add(UcfabMacroKey136)
        tpgMacroKeys5.Controls.Add(UcfabMacroKey137)
        tpgMacroKeys5.Controls.Add(UcfabMacroKey138)
        tpgMacroKeys5.Location = New System.Drawing.Point(4, 29)
        tpgMacroKeys5.Name = "tpgMacroKeys5"
        tpgMacroKeys5.Size = New System.Drawing.Size(1697, 939)
        tpgMacroKeys5.TabIndex = 15
        tpgMacroKeys5.Text = "MacroFuncKey 5"
        tpgMacroKeys5.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Label23.Location = New System.Drawing.Point(724, 5)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(90, 34)
        Label23.TabIndex = 226
        Label23.Text = "4"
        Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Label24.Location = New System.Drawing.Point(611, 5)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(90, 34)
        Label24.TabIndex = 225
        Label24.Text = "3"
        Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Label25.Location = New System.Drawing.Point(504, 5)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(89, 34)
        Label25.TabIndex = 224
        Label25.Text = "2"
        Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Label26.Location = New System.Drawing.Point(391, 5)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(88, 34)
    End Sub

End Class
