Partial Class FrmFormatAB
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key125)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key126)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key127)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key128)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key113)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key114)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key115)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key116)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key117)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key118)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key119)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key120)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key105)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key106)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key107)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key108)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key109)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key110)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key111)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key112)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key97)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key98)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key99)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key100)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key101)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key102)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key103)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key104)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key89)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key90)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key91)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key92)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key93)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key94)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key95)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key96)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key81)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key82)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key83)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key84)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key85)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key86)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key87)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key88)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key73)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key74)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key75)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key76)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key77)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key78)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key79)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key80)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key65)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key66)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key67)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key68)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key69)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key70)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key71)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key72)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key57)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key58)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key59)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key60)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key61)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key62)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key63)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key64)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key49)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key50)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key51)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key52)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key53)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key54)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key55)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key56)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key41)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key42)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key43)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key44)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key45)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key46)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key47)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key48)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key33)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key34)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key35)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key36)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key37)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key38)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key39)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key40)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key25)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key26)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key27)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key28)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key29)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key30)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key31)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key32)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key17)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key18)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key19)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key20)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key21)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key22)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key23)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key24)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key9)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key10)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key11)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key12)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key13)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key14)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key15)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key16)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key8)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key7)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key6)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key5)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key4)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key3)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key2)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key1)
        Me.tpgMatrix3.Location = New System.Drawing.Point(4, 40)
        Me.tpgMatrix3.Name = "tpgMatrix3"
        Me.tpgMatrix3.Size = New System.Drawing.Size(192, 56)
        Me.tpgMatrix3.TabIndex = 4
        Me.tpgMatrix3.Text = "Matrix 3"
        Me.tpgMatrix3.UseVisualStyleBackColor = True
        '
        'btnClearMatrix3
        '
        Me.btnClearMatrix3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnClearMatrix3.Location = New System.Drawing.Point(72, 537)
        Me.btnClearMatrix3.Name = "btnClearMatrix3"
        Me.btnClearMatrix3.Size = New System.Drawing.Size(109, 23)
        Me.btnClearMatrix3.TabIndex = 272
        Me.btnClearMatrix3.Text = "Clear Matrix3"
        Me.btnClearMatrix3.UseVisualStyleBackColor = True
        '
        'Label252
        '
        Me.Label252.Location = New System.Drawing.Point(8, 488)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(48, 23)
        Me.Label252.TabIndex = 255
        Me.Label252.Text = "C19"
        Me.Label252.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label253
        '
        Me.Label253.Location = New System.Drawing.Point(8, 464)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(48, 23)
        Me.Label253.TabIndex = 254
        Me.Label253.Text = "C18"
        Me.Label253.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label178
        '
        Me.Label178.Location = New System.Drawing.Point(8, 440)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(48, 23)
        Me.Label178.TabIndex = 229
        Me.Label178.Text = "C17"
        Me.Label178.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label179
        '
        Me.Label179.Location = New System.Drawing.Point(8, 416)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(48, 23)
        Me.Label179.TabIndex = 228
        Me.Label179.Text = "C16"
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label180
        '
        Me.Label180.Location = New System.Drawing.Point(8, 392)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(48, 23)
        Me.Label180.TabIndex = 227
        Me.Label180.Text = "C15"
        Me.Label180.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label181
        '
        Me.Label181.Location = New System.Drawing.Point(8, 368)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(48, 23)
        Me.Label181.TabIndex = 226
        Me.Label181.Text = "C14"
        Me.Label181.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label182
        '
        Me.Label182.Location = New System.Drawing.Point(8, 344)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(48, 23)
        Me.Label182.TabIndex = 225
        Me.Label182.Text = "C13"
        Me.Label182.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label183
        '
        Me.Label183.Location = New System.Drawing.Point(8, 320)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(48, 23)
        Me.Label183.TabIndex = 224
        Me.Label183.Text = "C12"
        Me.Label183.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label184
        '
        Me.Label184.Location = New System.Drawing.Point(8, 296)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(48, 23)
        Me.Label184.TabIndex = 223
        Me.Label184.Text = "C11"
        Me.Label184.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label185
        '
        Me.Label185.Location = New System.Drawing.Point(8, 272)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(48, 23)
        Me.Label185.TabIndex = 222
        Me.Label185.Text = "C10"
        Me.Label185.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label186
        '
        Me.Label186.Location = New System.Drawing.Point(8, 248)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(48, 23)
        Me.Label186.TabIndex = 221
        Me.Label186.Text = "C9"
        Me.Label186.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label187
        '
        Me.Label187.Location = New System.Drawing.Point(8, 224)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(48, 23)
        Me.Label187.TabIndex = 220
        Me.Label187.Text = "C8"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label188
        '
        Me.Label188.Location = New System.Drawing.Point(8, 200)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(48, 23)
        Me.Label188.TabIndex = 219
        Me.Label188.Text = "C7"
        Me.Label188.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label189
        '
        Me.Label189.Location = New System.Drawing.Point(8, 176)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(48, 23)
        Me.Label189.TabIndex = 218
        Me.Label189.Text = "C6"
        Me.Label189.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label190
        '
        Me.Label190.Location = New System.Drawing.Point(8, 152)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(48, 23)
        Me.Label190.TabIndex = 217
        Me.Label190.Text = "C5"
        Me.Label190.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label191
        '
        Me.Label191.Location = New System.Drawing.Point(8, 128)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(48, 23)
        Me.Label191.TabIndex = 216
        Me.Label191.Text = "C4"
        Me.Label191.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label192
        '
        Me.Label192.Location = New System.Drawing.Point(8, 104)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(48, 23)
        Me.Label192.TabIndex = 215
        Me.Label192.Text = "C3"
        Me.Label192.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label193
        '
        Me.Label193.Location = New System.Drawing.Point(8, 80)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(48, 23)
        Me.Label193.TabIndex = 214
        Me.Label193.Text = "C2"
        Me.Label193.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label194
        '
        Me.Label194.Location = New System.Drawing.Point(8, 56)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(48, 23)
        Me.Label194.TabIndex = 213
        Me.Label194.Text = "C1"
        Me.Label194.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label195
        '
        Me.Label195.Location = New System.Drawing.Point(8, 32)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(48, 23)
        Me.Label195.TabIndex = 212
        Me.Label195.Text = "C0"
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label170
        '
        Me.Label170.Location = New System.Drawing.Point(856, 8)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(56, 23)
        Me.Label170.TabIndex = 73
        Me.Label170.Text = "R7"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label171
        '
        Me.Label171.Location = New System.Drawing.Point(744, 8)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(56, 23)
        Me.Label171.TabIndex = 72
        Me.Label171.Text = "R6"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label172
        '
        Me.Label172.Location = New System.Drawing.Point(632, 8)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(56, 23)
        Me.Label172.TabIndex = 71
        Me.Label172.Text = "R5"
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label173
        '
        Me.Label173.Location = New System.Drawing.Point(520, 8)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(56, 23)
        Me.Label173.TabIndex = 70
        Me.Label173.Text = "R4"
        Me.Label173.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label174
        '
        Me.Label174.Location = New System.Drawing.Point(408, 8)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(56, 23)
        Me.Label174.TabIndex = 69
        Me.Label174.Text = "R3"
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label175
        '
        Me.Label175.Location = New System.Drawing.Point(296, 8)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(56, 23)
        Me.Label175.TabIndex = 68
        Me.Label175.Text = "R2"
        Me.Label175.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label176
        '
        Me.Label176.Location = New System.Drawing.Point(184, 8)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(56, 23)
        Me.Label176.TabIndex = 67
        Me.Label176.Text = "R1"
        Me.Label176.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label177
        '
        Me.Label177.Location = New System.Drawing.Point(72, 8)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(56, 23)
        Me.Label177.TabIndex = 66
        Me.Label177.Text = "R0"
        Me.Label177.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UcfabMatrix3Key145
        '
        Me.UcfabMatrix3Key145.Location = New System.Drawing.Point(856, 488)
        Me.UcfabMatrix3Key145.Name = "UcfabMatrix3Key145"
        Me.UcfabMatrix3Key145.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key145.TabIndex = 271
        Me.UcfabMatrix3Key145.Tag = "9F"
        '
        'UcfabMatrix3Key146
        '
        Me.UcfabMatrix3Key146.Location = New System.Drawing.Point(744, 488)
        Me.UcfabMatrix3Key146.Name = "UcfabMatrix3Key146"
        Me.UcfabMatrix3Key146.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key146.TabIndex = 270
        Me.UcfabMatrix3Key146.Tag = "9E"
        '
        'UcfabMatrix3Key147
        '
        Me.UcfabMatrix3Key147.Location = New System.Drawing.Point(632, 488)
        Me.UcfabMatrix3Key147.Name = "UcfabMatrix3Key147"
        Me.UcfabMatrix3Key147.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key147.TabIndex = 269
        Me.UcfabMatrix3Key147.Tag = "9D"
        '
        'UcfabMatrix3Key148
        '
        Me.UcfabMatrix3Key148.Location = New System.Drawing.Point(520, 488)
        Me.UcfabMatrix3Key148.Name = "UcfabMatrix3Key148"
        Me.UcfabMatrix3Key148.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key148.TabIndex = 268
        Me.UcfabMatrix3Key148.Tag = "9C"
        '
        'UcfabMatrix3Key149
        '
        Me.UcfabMatrix3Key149.Location = New System.Drawing.Point(408, 488)
        Me.UcfabMatrix3Key149.Name = "UcfabMatrix3Key149"
        Me.UcfabMatrix3Key149.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key149.TabIndex = 267
        Me.UcfabMatrix3Key149.Tag = "9B"
        '
        'UcfabMatrix3Key150
        '
        Me.UcfabMatrix3Key150.Location = New System.Drawing.Point(296, 488)
        Me.UcfabMatrix3Key150.Name = "UcfabMatrix3Key150"
        Me.UcfabMatrix3Key150.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key150.TabIndex = 266
        Me.UcfabMatrix3Key150.Tag = "9A"
        '
        'UcfabMatrix3Key151
        '
        Me.UcfabMatrix3Key151.Location = New System.Drawing.Point(184, 488)
        Me.UcfabMatrix3Key151.Name = "UcfabMatrix3Key151"
        Me.UcfabMatrix3Key151.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key151.TabIndex = 265
        Me.UcfabMatrix3Key151.Tag = "99"
        '
        'UcfabMatrix3Key152
        '
        Me.UcfabMatrix3Key152.Location = New System.Drawing.Point(72, 488)
        Me.UcfabMatrix3Key152.Name = "UcfabMatrix3Key152"
        Me.UcfabMatrix3Key152.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key152.TabIndex = 264
        Me.UcfabMatrix3Key152.Tag = "98"
        '
        'UcfabMatrix3Key153
        '
        Me.UcfabMatrix3Key153.Location = New System.Drawing.Point(856, 464)
        Me.UcfabMatrix3Key153.Name = "UcfabMatrix3Key153"
        Me.UcfabMatrix3Key153.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key153.TabIndex = 263
        Me.UcfabMatrix3Key153.Tag = "97"
        '
        'UcfabMatrix3Key154
        '
        Me.UcfabMatrix3Key154.Location = New System.Drawing.Point(744, 464)
        Me.UcfabMatrix3Key154.Name = "UcfabMatrix3Key154"
        Me.UcfabMatrix3Key154.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key154.TabIndex = 262
        Me.UcfabMatrix3Key154.Tag = "96"
        '
        'UcfabMatrix3Key155
        '
        Me.UcfabMatrix3Key155.Location = New System.Drawing.Point(632, 464)
        Me.UcfabMatrix3Key155.Name = "UcfabMatrix3Key155"
        Me.UcfabMatrix3Key155.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key155.TabIndex = 261
        Me.UcfabMatrix3Key155.Tag = "95"
        '
        'UcfabMatrix3Key156
        '
        Me.UcfabMatrix3Key156.Location = New System.Drawing.Point(520, 464)
        Me.UcfabMatrix3Key156.Name = "UcfabMatrix3Key156"
        Me.UcfabMatrix3Key156.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key156.TabIndex = 260
        Me.UcfabMatrix3Key156.Tag = "94"
        '
        'UcfabMatrix3Key157
        '
        Me.UcfabMatrix3Key157.Location = New System.Drawing.Point(408, 464)
        Me.UcfabMatrix3Key157.Name = "UcfabMatrix3Key157"
        Me.UcfabMatrix3Key157.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key157.TabIndex = 259
        Me.UcfabMatrix3Key157.Tag = "93"
        '
        'UcfabMatrix3Key158
        '
        Me.UcfabMatrix3Key158.Location = New System.Drawing.Point(296, 464)
        Me.UcfabMatrix3Key158.Name = "UcfabMatrix3Key158"
        Me.UcfabMatrix3Key158.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key158.TabIndex = 258
        Me.UcfabMatrix3Key158.Tag = "92"
        '
        'UcfabMatrix3Key159
        '
        Me.UcfabMatrix3Key159.Location = New System.Drawing.Point(184, 464)
        Me.UcfabMatrix3Key159.Name = "UcfabMatrix3Key159"
        Me.UcfabMatrix3Key159.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key159.TabIndex = 257
        Me.UcfabMatrix3Key159.Tag = "91"
        '
        'UcfabMatrix3Key160
        '
        Me.UcfabMatrix3Key160.Location = New System.Drawing.Point(72, 464)
        Me.UcfabMatrix3Key160.Name = "UcfabMatrix3Key160"
        Me.UcfabMatrix3Key160.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key160.TabIndex = 256
        Me.UcfabMatrix3Key160.Tag = "90"
        '
        'UcfabMatrix3Key137
        '
        Me.UcfabMatrix3Key137.Location = New System.Drawing.Point(856, 440)
        Me.UcfabMatrix3Key137.Name = "UcfabMatrix3Key137"
        Me.UcfabMatrix3Key137.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key137.TabIndex = 253
        Me.UcfabMatrix3Key137.Tag = "8F"
        '
        'UcfabMatrix3Key138
        '
        Me.UcfabMatrix3Key138.Location = New System.Drawing.Point(744, 440)
        Me.UcfabMatrix3Key138.Name = "UcfabMatrix3Key138"
        Me.UcfabMatrix3Key138.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key138.TabIndex = 252
        Me.UcfabMatrix3Key138.Tag = "8E"
        '
        'UcfabMatrix3Key139
        '
        Me.UcfabMatrix3Key139.Location = New System.Drawing.Point(632, 440)
        Me.UcfabMatrix3Key139.Name = "UcfabMatrix3Key139"
        Me.UcfabMatrix3Key139.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key139.TabIndex = 251
        Me.UcfabMatrix3Key139.Tag = "8D"
        '
        'UcfabMatrix3Key140
        '
        Me.UcfabMatrix3Key140.Location = New System.Drawing.Point(520, 440)
        Me.UcfabMatrix3Key140.Name = "UcfabMatrix3Key140"
        Me.UcfabMatrix3Key140.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key140.TabIndex = 250
        Me.UcfabMatrix3Key140.Tag = "8C"
        '
        'UcfabMatrix3Key141
        '
        Me.UcfabMatrix3Key141.Location = New System.Drawing.Point(408, 440)
        Me.UcfabMatrix3Key141.Name = "UcfabMatrix3Key141"
        Me.UcfabMatrix3Key141.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key141.TabIndex = 249
        Me.UcfabMatrix3Key141.Tag = "8B"
        '
        'UcfabMatrix3Key142
        '
        Me.UcfabMatrix3Key142.Location = New System.Drawing.Point(296, 440)
        Me.UcfabMatrix3Key142.Name = "UcfabMatrix3Key142"
        Me.UcfabMatrix3Key142.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key142.TabIndex = 248
        Me.UcfabMatrix3Key142.Tag = "8A"
        '
        'UcfabMatrix3Key143
        '
        Me.UcfabMatrix3Key143.Location = New System.Drawing.Point(184, 440)
        Me.UcfabMatrix3Key143.Name = "UcfabMatrix3Key143"
        Me.UcfabMatrix3Key143.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key143.TabIndex = 247
        Me.UcfabMatrix3Key143.Tag = "89"
        '
        'UcfabMatrix3Key144
        '
        Me.UcfabMatrix3Key144.Location = New System.Drawing.Point(72, 440)
        Me.UcfabMatrix3Key144.Name = "UcfabMatrix3Key144"
        Me.UcfabMatrix3Key144.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key144.TabIndex = 246
        Me.UcfabMatrix3Key144.Tag = "88"
        '
        'UcfabMatrix3Key129
        '
        Me.UcfabMatrix3Key129.Location = New System.Drawing.Point(856, 416)
        Me.UcfabMatrix3Key129.Name = "UcfabMatrix3Key129"
        Me.UcfabMatrix3Key129.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key129.TabIndex = 245
        Me.UcfabMatrix3Key129.Tag = "87"
        '
        'UcfabMatrix3Key130
        '
        Me.UcfabMatrix3Key130.Location = New System.Drawing.Point(744, 416)
        Me.UcfabMatrix3Key130.Name = "UcfabMatrix3Key130"
        Me.UcfabMatrix3Key130.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key130.TabIndex = 244
        Me.UcfabMatrix3Key130.Tag = "86"
        '
        'UcfabMatrix3Key131
        '
        Me.UcfabMatrix3Key131.Location = New System.Drawing.Point(632, 416)
        Me.UcfabMatrix3Key131.Name = "UcfabMatrix3Key131"
        Me.UcfabMatrix3Key131.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key131.TabIndex = 243
        Me.UcfabMatrix3Key131.Tag = "85"
        '
        'UcfabMatrix3Key132
        '
        Me.UcfabMatrix3Key132.Location = New System.Drawing.Point(520, 416)
        Me.UcfabMatrix3Key132.Name = "UcfabMatrix3Key132"
        Me.UcfabMatrix3Key132.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key132.TabIndex = 242
        Me.UcfabMatrix3Key132.Tag = "84"
        '
        'UcfabMatrix3Key133
        '
        Me.UcfabMatrix3Key133.Location = New System.Drawing.Point(408, 416)
        Me.UcfabMatrix3Key133.Name = "UcfabMatrix3Key133"
        Me.UcfabMatrix3Key133.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key133.TabIndex = 241
        Me.UcfabMatrix3Key133.Tag = "83"
        '
        'UcfabMatrix3Key134
        '
        Me.UcfabMatrix3Key134.Location = New System.Drawing.Point(296, 416)
        Me.UcfabMatrix3Key134.Name = "UcfabMatrix3Key134"
        Me.UcfabMatrix3Key134.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key134.TabIndex = 240
        Me.UcfabMatrix3Key134.Tag = "82"
        '
        'UcfabMatrix3Key135
        '
        Me.UcfabMatrix3Key135.Location = New System.Drawing.Point(184, 416)
        Me.UcfabMatrix3Key135.Name = "UcfabMatrix3Key135"
        Me.UcfabMatrix3Key135.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key135.TabIndex = 239
        Me.UcfabMatrix3Key135.Tag = "81"
        '
        'UcfabMatrix3Key136
        '
        Me.UcfabMatrix3Key136.Location = New System.Drawing.Point(72, 416)
        Me.UcfabMatrix3Key136.Name = "UcfabMatrix3Key136"
        Me.UcfabMatrix3Key136.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key136.TabIndex = 238
        Me.UcfabMatrix3Key136.Tag = "80"
        '
        'UcfabMatrix3Key121
        '
        Me.UcfabMatrix3Key121.Location = New System.Drawing.Point(856, 392)
        Me.UcfabMatrix3Key121.Name = "UcfabMatrix3Key121"
        Me.UcfabMatrix3Key121.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key121.TabIndex = 237
        Me.UcfabMatrix3Key121.Tag = "7F"
        '
        'UcfabMatrix3Key122
        '
        Me.UcfabMatrix3Key122.Location = New System.Drawing.Point(744, 392)
        Me.UcfabMatrix3Key122.Name = "UcfabMatrix3Key122"
        Me.UcfabMatrix3Key122.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key122.TabIndex = 236
        Me.UcfabMatrix3Key122.Tag = "7E"
        '
        'UcfabMatrix3Key123
        '
        Me.UcfabMatrix3Key123.Location = New System.Drawing.Point(632, 392)
        Me.UcfabMatrix3Key123.Name = "UcfabMatrix3Key123"
        Me.UcfabMatrix3Key123.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key123.TabIndex = 235
        Me.UcfabMatrix3Key123.Tag = "7D"
        '
        'UcfabMatrix3Key124
        '
        Me.UcfabMatrix3Key124.Location = New System.Drawing.Point(520, 392)
        Me.UcfabMatrix3Key124.Name = "UcfabMatrix3Key124"
        Me.UcfabMatrix3Key124.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key124.TabIndex = 234
        Me.UcfabMatrix3Key124.Tag = "7C"
        '
        'UcfabMatrix3Key125
        '
        Me.UcfabMatrix3Key125.Location = New System.Drawing.Point(408, 392)
        Me.UcfabMatrix3Key125.Name = "UcfabMatrix3Key125"
        Me.UcfabMatrix3Key125.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key125.TabIndex = 233
        Me.UcfabMatrix3Key125.Tag = "7B"
        '
        'UcfabMatrix3Key126
        '
        Me.UcfabMatrix3Key126.Location = New System.Drawing.Point(296, 392)
        Me.UcfabMatrix3Key126.Name = "UcfabMatrix3Key126"
        Me.UcfabMatrix3Key126.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key126.TabIndex = 232
        Me.UcfabMatrix3Key126.Tag = "7A"
        '
        'UcfabMatrix3Key127
        '
        Me.UcfabMatrix3Key127.Location = New System.Drawing.Point(184, 392)
        Me.UcfabMatrix3Key127.Name = "UcfabMatrix3Key127"
        Me.UcfabMatrix3Key127.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key127.TabIndex = 231
        Me.UcfabMatrix3Key127.Tag = "79"
        '
        'UcfabMatrix3Key128
        '
        Me.UcfabMatrix3Key128.Location = New System.Drawing.Point(72, 392)
        Me.UcfabMatrix3Key128.Name = "UcfabMatrix3Key128"
        Me.UcfabMatrix3Key128.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key128.TabIndex = 230
        Me.UcfabMatrix3Key128.Tag = "78"
        '
        'UcfabMatrix3Key113
        '
        Me.UcfabMatrix3Key113.Location = New System.Drawing.Point(856, 368)
        Me.UcfabMatrix3Key113.Name = "UcfabMatrix3Key113"
        Me.UcfabMatrix3Key113.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key113.TabIndex = 192
        Me.UcfabMatrix3Key113.Tag = "77"
        '
        'UcfabMatrix3Key114
        '
        Me.UcfabMatrix3Key114.Location = New System.Drawing.Point(744, 368)
        Me.UcfabMatrix3Key114.Name = "UcfabMatrix3Key114"
        Me.UcfabMatrix3Key114.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key114.TabIndex = 191
        Me.UcfabMatrix3Key114.Tag = "76"
        '
        'UcfabMatrix3Key115
        '
        Me.UcfabMatrix3Key115.Location = New System.Drawing.Point(632, 368)
        Me.UcfabMatrix3Key115.Name = "UcfabMatrix3Key115"
        Me.UcfabMatrix3Key115.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key115.TabIndex = 190
        Me.UcfabMatrix3Key115.Tag = "75"
        '
        'UcfabMatrix3Key116
        '
        Me.UcfabMatrix3Key116.Location = New System.Drawing.Point(520, 368)
        Me.UcfabMatrix3Key116.Name = "UcfabMatrix3Key116"
        Me.UcfabMatrix3Key116.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key116.TabIndex = 189
        Me.UcfabMatrix3Key116.Tag = "74"
        '
        'UcfabMatrix3Key117
        '
        Me.UcfabMatrix3Key117.Location = New System.Drawing.Point(408, 368)
        Me.UcfabMatrix3Key117.Name = "UcfabMatrix3Key117"
        Me.UcfabMatrix3Key117.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key117.TabIndex = 188
        Me.UcfabMatrix3Key117.Tag = "73"
        '
        'UcfabMatrix3Key118
        '
        Me.UcfabMatrix3Key118.Location = New System.Drawing.Point(296, 368)
        Me.UcfabMatrix3Key118.Name = "UcfabMatrix3Key118"
        Me.UcfabMatrix3Key118.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key118.TabIndex = 187
        Me.UcfabMatrix3Key118.Tag = "72"
        '
        'UcfabMatrix3Key119
        '
        Me.UcfabMatrix3Key119.Location = New System.Drawing.Point(184, 368)
        Me.UcfabMatrix3Key119.Name = "UcfabMatrix3Key119"
        Me.UcfabMatrix3Key119.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key119.TabIndex = 186
        Me.UcfabMatrix3Key119.Tag = "71"
        '
        'UcfabMatrix3Key120
        '
        Me.UcfabMatrix3Key120.Location = New System.Drawing.Point(72, 368)
        Me.UcfabMatrix3Key120.Name = "UcfabMatrix3Key120"
        Me.UcfabMatrix3Key120.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key120.TabIndex = 185
        Me.UcfabMatrix3Key120.Tag = "70"
        '
        'UcfabMatrix3Key105
        '
        Me.UcfabMatrix3Key105.Location = New System.Drawing.Point(856, 344)
        Me.UcfabMatrix3Key105.Name = "UcfabMatrix3Key105"
        Me.UcfabMatrix3Key105.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key105.TabIndex = 184
        Me.UcfabMatrix3Key105.Tag = "6F"
        '
        'UcfabMatrix3Key106
        '
        Me.UcfabMatrix3Key106.Location = New System.Drawing.Point(744, 344)
        Me.UcfabMatrix3Key106.Name = "UcfabMatrix3Key106"
        Me.UcfabMatrix3Key106.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key106.TabIndex = 183
        Me.UcfabMatrix3Key106.Tag = "6E"
        '
        'UcfabMatrix3Key107
        '
        Me.UcfabMatrix3Key107.Location = New System.Drawing.Point(632, 344)
        Me.UcfabMatrix3Key107.Name = "UcfabMatrix3Key107"
        Me.UcfabMatrix3Key107.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key107.TabIndex = 182
        Me.UcfabMatrix3Key107.Tag = "6D"
        '
        'UcfabMatrix3Key108
        '
        Me.UcfabMatrix3Key108.Location = New System.Drawing.Point(520, 344)
        Me.UcfabMatrix3Key108.Name = "UcfabMatrix3Key108"
        Me.UcfabMatrix3Key108.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key108.TabIndex = 181
        Me.UcfabMatrix3Key108.Tag = "6C"
        '
        'UcfabMatrix3Key109
        '
        Me.UcfabMatrix3Key109.Location = New System.Drawing.Point(408, 344)
        Me.UcfabMatrix3Key109.Name = "UcfabMatrix3Key109"
        Me.UcfabMatrix3Key109.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key109.TabIndex = 180
        Me.UcfabMatrix3Key109.Tag = "6B"
        '
        'UcfabMatrix3Key110
        '
        Me.UcfabMatrix3Key110.Location = New System.Drawing.Point(296, 344)
        Me.UcfabMatrix3Key110.Name = "UcfabMatrix3Key110"
        Me.UcfabMatrix3Key110.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key110.TabIndex = 179
        Me.UcfabMatrix3Key110.Tag = "6A"
        '
        'UcfabMatrix3Key111
        '
        Me.UcfabMatrix3Key111.Location = New System.Drawing.Point(184, 344)
        Me.UcfabMatrix3Key111.Name = "UcfabMatrix3Key111"
        Me.UcfabMatrix3Key111.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key111.TabIndex = 178
        Me.UcfabMatrix3Key111.Tag = "69"
        '
        'UcfabMatrix3Key112
        '
        Me.UcfabMatrix3Key112.Location = New System.Drawing.Point(72, 344)
        Me.UcfabMatrix3Key112.Name = "UcfabMatrix3Key112"
        Me.UcfabMatrix3Key112.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key112.TabIndex = 177
        Me.UcfabMatrix3Key112.Tag = "68"
        '
        'UcfabMatrix3Key97
        '
        Me.UcfabMatrix3Key97.Location = New System.Drawing.Point(856, 320)
        Me.UcfabMatrix3Key97.Name = "UcfabMatrix3Key97"
        Me.UcfabMatrix3Key97.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key97.TabIndex = 176
        Me.UcfabMatrix3Key97.Tag = "67"
        '
        'UcfabMatrix3Key98
        '
        Me.UcfabMatrix3Key98.Location = New System.Drawing.Point(744, 320)
        Me.UcfabMatrix3Key98.Name = "UcfabMatrix3Key98"
        Me.UcfabMatrix3Key98.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key98.TabIndex = 175
        Me.UcfabMatrix3Key98.Tag = "66"
        '
        'UcfabMatrix3Key99
        '
        Me.UcfabMatrix3Key99.Location = New System.Drawing.Point(632, 320)
        Me.UcfabMatrix3Key99.Name = "UcfabMatrix3Key99"
        Me.UcfabMatrix3Key99.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key99.TabIndex = 174
        Me.UcfabMatrix3Key99.Tag = "65"
        '
        'UcfabMatrix3Key100
        '
        Me.UcfabMatrix3Key100.Location = New System.Drawing.Point(520, 320)
        Me.UcfabMatrix3Key100.Name = "UcfabMatrix3Key100"
        Me.UcfabMatrix3Key100.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key100.TabIndex = 173
        Me.UcfabMatrix3Key100.Tag = "64"
        '
        'UcfabMatrix3Key101
        '
        Me.UcfabMatrix3Key101.Location = New System.Drawing.Point(408, 320)
        Me.UcfabMatrix3Key101.Name = "UcfabMatrix3Key101"
        Me.UcfabMatrix3Key101.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key101.TabIndex = 172
        Me.UcfabMatrix3Key101.Tag = "63"
        '
        'UcfabMatrix3Key102
        '
        Me.UcfabMatrix3Key102.Location = New System.Drawing.Point(296, 320)
        Me.UcfabMatrix3Key102.Name = "UcfabMatrix3Key102"
        Me.UcfabMatrix3Key102.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key102.TabIndex = 171
        Me.UcfabMatrix3Key102.Tag = "62"
        '
        'UcfabMatrix3Key103
        '
        Me.UcfabMatrix3Key103.Location = New System.Drawing.Point(184, 320)
        Me.UcfabMatrix3Key103.Name = "UcfabMatrix3Key103"
        Me.UcfabMatrix3Key103.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key103.TabIndex = 170
        Me.UcfabMatrix3Key103.Tag = "61"
        '
        'UcfabMatrix3Key104
        '
        Me.UcfabMatrix3Key104.Location = New System.Drawing.Point(72, 320)
        Me.UcfabMatrix3Key104.Name = "UcfabMatrix3Key104"
        Me.UcfabMatrix3Key104.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key104.TabIndex = 169
        Me.UcfabMatrix3Key104.Tag = "60"
        '
        'UcfabMatrix3Key89
        '
        Me.UcfabMatrix3Key89.Location = New System.Drawing.Point(856, 296)
        Me.UcfabMatrix3Key89.Name = "UcfabMatrix3Key89"
        Me.UcfabMatrix3Key89.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key89.TabIndex = 168
        Me.UcfabMatrix3Key89.Tag = "5F"
        '
        'UcfabMatrix3Key90
        '
        Me.UcfabMatrix3Key90.Location = New System.Drawing.Point(744, 296)
        Me.UcfabMatrix3Key90.Name = "UcfabMatrix3Key90"
        Me.UcfabMatrix3Key90.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key90.TabIndex = 167
        Me.UcfabMatrix3Key90.Tag = "5E"
        '
        'UcfabMatrix3Key91
        '
        Me.UcfabMatrix3Key91.Location = New System.Drawing.Point(632, 296)
        Me.UcfabMatrix3Key91.Name = "UcfabMatrix3Key91"
        Me.UcfabMatrix3Key91.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key91.TabIndex = 166
        Me.UcfabMatrix3Key91.Tag = "5D"
        '
        'UcfabMatrix3Key92
        '
        Me.UcfabMatrix3Key92.Location = New System.Drawing.Point(520, 296)
        Me.UcfabMatrix3Key92.Name = "UcfabMatrix3Key92"
        Me.UcfabMatrix3Key92.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key92.TabIndex = 165
        Me.UcfabMatrix3Key92.Tag = "5C"
        '
        'UcfabMatrix3Key93
        '
        Me.UcfabMatrix3Key93.Location = New System.Drawing.Point(408, 296)
        Me.UcfabMatrix3Key93.Name = "UcfabMatrix3Key93"
        Me.UcfabMatrix3Key93.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key93.TabIndex = 164
        Me.UcfabMatrix3Key93.Tag = "5B"
        '
        'UcfabMatrix3Key94
        '
        Me.UcfabMatrix3Key94.Location = New System.Drawing.Point(296, 296)
        Me.UcfabMatrix3Key94.Name = "UcfabMatrix3Key94"
        Me.UcfabMatrix3Key94.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key94.TabIndex = 163
        Me.UcfabMatrix3Key94.Tag = "5A"
        '
        'UcfabMatrix3Key95
        '
        Me.UcfabMatrix3Key95.Location = New System.Drawing.Point(184, 296)
        Me.UcfabMatrix3Key95.Name = "UcfabMatrix3Key95"
        Me.UcfabMatrix3Key95.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key95.TabIndex = 162
        Me.UcfabMatrix3Key95.Tag = "59"
        '
        'UcfabMatrix3Key96
        '
        Me.UcfabMatrix3Key96.Location = New System.Drawing.Point(72, 296)
        Me.UcfabMatrix3Key96.Name = "UcfabMatrix3Key96"
        Me.UcfabMatrix3Key96.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key96.TabIndex = 161
        Me.UcfabMatrix3Key96.Tag = "58"
        '
        'UcfabMatrix3Key81
        '
        Me.UcfabMatrix3Key81.Location = New System.Drawing.Point(856, 272)
        Me.UcfabMatrix3Key81.Name = "UcfabMatrix3Key81"
        Me.UcfabMatrix3Key81.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key81.TabIndex = 160
        Me.UcfabMatrix3Key81.Tag = "57"
        '
        'UcfabMatrix3Key82
        '
        Me.UcfabMatrix3Key82.Location = New System.Drawing.Point(744, 272)
        Me.UcfabMatrix3Key82.Name = "UcfabMatrix3Key82"
        Me.UcfabMatrix3Key82.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key82.TabIndex = 159
        Me.UcfabMatrix3Key82.Tag = "56"
        '
        'UcfabMatrix3Key83
        '
        Me.UcfabMatrix3Key83.Location = New System.Drawing.Point(632, 272)
        Me.UcfabMatrix3Key83.Name = "UcfabMatrix3Key83"
        Me.UcfabMatrix3Key83.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key83.TabIndex = 158
        Me.UcfabMatrix3Key83.Tag = "55"
        '
        'UcfabMatrix3Key84
        '
        Me.UcfabMatrix3Key84.Location = New System.Drawing.Point(520, 272)
        Me.UcfabMatrix3Key84.Name = "UcfabMatrix3Key84"
        Me.UcfabMatrix3Key84.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key84.TabIndex = 157
        Me.UcfabMatrix3Key84.Tag = "54"
        '
        'UcfabMatrix3Key85
        '
        Me.UcfabMatrix3Key85.Location = New System.Drawing.Point(408, 272)
        Me.UcfabMatrix3Key85.Name = "UcfabMatrix3Key85"
        Me.UcfabMatrix3Key85.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key85.TabIndex = 156
        Me.UcfabMatrix3Key85.Tag = "53"
        '
        'UcfabMatrix3Key86
        '
        Me.UcfabMatrix3Key86.Location = New System.Drawing.Point(296, 272)
        Me.UcfabMatrix3Key86.Name = "UcfabMatrix3Key86"
        Me.UcfabMatrix3Key86.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key86.TabIndex = 155
        Me.UcfabMatrix3Key86.Tag = "52"
        '
        'UcfabMatrix3Key87
        '
        Me.UcfabMatrix3Key87.Location = New System.Drawing.Point(184, 272)
        Me.UcfabMatrix3Key87.Name = "UcfabMatrix3Key87"
        Me.UcfabMatrix3Key87.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key87.TabIndex = 154
        Me.UcfabMatrix3Key87.Tag = "51"
        '
        'UcfabMatrix3Key88
        '
        Me.UcfabMatrix3Key88.Location = New System.Drawing.Point(72, 272)
        Me.UcfabMatrix3Key88.Name = "UcfabMatrix3Key88"
        Me.UcfabMatrix3Key88.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key88.TabIndex = 153
        Me.UcfabMatrix3Key88.Tag = "50"
        '
        'UcfabMatrix3Key73
        '
        Me.UcfabMatrix3Key73.Location = New System.Drawing.Point(856, 248)
        Me.UcfabMatrix3Key73.Name = "UcfabMatrix3Key73"
        Me.UcfabMatrix3Key73.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key73.TabIndex = 152
        Me.UcfabMatrix3Key73.Tag = "4F"
        '
        'UcfabMatrix3Key74
        '
        Me.UcfabMatrix3Key74.Location = New System.Drawing.Point(744, 248)
        Me.UcfabMatrix3Key74.Name = "UcfabMatrix3Key74"
        Me.UcfabMatrix3Key74.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key74.TabIndex = 151
        Me.UcfabMatrix3Key74.Tag = "4E"
        '
        'UcfabMatrix3Key75
        '
        Me.UcfabMatrix3Key75.Location = New System.Drawing.Point(632, 248)
        Me.UcfabMatrix3Key75.Name = "UcfabMatrix3Key75"
        Me.UcfabMatrix3Key75.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key75.TabIndex = 150
        Me.UcfabMatrix3Key75.Tag = "4D"
        '
        'UcfabMatrix3Key76
        '
        Me.UcfabMatrix3Key76.Location = New System.Drawing.Point(520, 248)
        Me.UcfabMatrix3Key76.Name = "UcfabMatrix3Key76"
        Me.UcfabMatrix3Key76.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key76.TabIndex = 149
        Me.UcfabMatrix3Key76.Tag = "4C"
        '
        'UcfabMatrix3Key77
        '
        Me.UcfabMatrix3Key77.Location = New System.Drawing.Point(408, 248)
        Me.UcfabMatrix3Key77.Name = "UcfabMatrix3Key77"
        Me.UcfabMatrix3Key77.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key77.TabIndex = 148
        Me.UcfabMatrix3Key77.Tag = "4B"
        '
        'UcfabMatrix3Key78
        '
        Me.UcfabMatrix3Key78.Location = New System.Drawing.Point(296, 248)
        Me.UcfabMatrix3Key78.Name = "UcfabMatrix3Key78"
        Me.UcfabMatrix3Key78.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key78.TabIndex = 147
        Me.UcfabMatrix3Key78.Tag = "4A"
        '
        'UcfabMatrix3Key79
        '
        Me.UcfabMatrix3Key79.Location = New System.Drawing.Point(184, 248)
        Me.UcfabMatrix3Key79.Name = "UcfabMatrix3Key79"
        Me.UcfabMatrix3Key79.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key79.TabIndex = 146
        Me.UcfabMatrix3Key79.Tag = "49"
        '
        'UcfabMatrix3Key80
        '
        Me.UcfabMatrix3Key80.Location = New System.Drawing.Point(72, 248)
        Me.UcfabMatrix3Key80.Name = "UcfabMatrix3Key80"
        Me.UcfabMatrix3Key80.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key80.TabIndex = 145
        Me.UcfabMatrix3Key80.Tag = "48"
        '
        'UcfabMatrix3Key65
        '
        Me.UcfabMatrix3Key65.Location = New System.Drawing.Point(856, 224)
        Me.UcfabMatrix3Key65.Name = "UcfabMatrix3Key65"
        Me.UcfabMatrix3Key65.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key65.TabIndex = 144
        Me.UcfabMatrix3Key65.Tag = "47"
        '
        'UcfabMatrix3Key66
        '
        Me.UcfabMatrix3Key66.Location = New System.Drawing.Point(744, 224)
        Me.UcfabMatrix3Key66.Name = "UcfabMatrix3Key66"
        Me.UcfabMatrix3Key66.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key66.TabIndex = 143
        Me.UcfabMatrix3Key66.Tag = "46"
        '
        'UcfabMatrix3Key67
        '
        Me.UcfabMatrix3Key67.Location = New System.Drawing.Point(632, 224)
        Me.UcfabMatrix3Key67.Name = "UcfabMatrix3Key67"
        Me.UcfabMatrix3Key67.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key67.TabIndex = 142
        Me.UcfabMatrix3Key67.Tag = "45"
        '
        'UcfabMatrix3Key68
        '
        Me.UcfabMatrix3Key68.Location = New System.Drawing.Point(520, 224)
        Me.UcfabMatrix3Key68.Name = "UcfabMatrix3Key68"
        Me.UcfabMatrix3Key68.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key68.TabIndex = 141
        Me.UcfabMatrix3Key68.Tag = "44"
        '
        'UcfabMatrix3Key69
        '
        Me.UcfabMatrix3Key69.Location = New System.Drawing.Point(408, 224)
        Me.UcfabMatrix3Key69.Name = "UcfabMatrix3Key69"
        Me.UcfabMatrix3Key69.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key69.TabIndex = 140
        Me.UcfabMatrix3Key69.Tag = "43"
        '
        'UcfabMatrix3Key70
        '
        Me.UcfabMatrix3Key70.Location = New System.Drawing.Point(296, 224)
        Me.UcfabMatrix3Key70.Name = "UcfabMatrix3Key70"
        Me.UcfabMatrix3Key70.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key70.TabIndex = 139
        Me.UcfabMatrix3Key70.Tag = "42"
        '
        'UcfabMatrix3Key71
        '
        Me.UcfabMatrix3Key71.Location = New System.Drawing.Point(184, 224)
        Me.UcfabMatrix3Key71.Name = "UcfabMatrix3Key71"
        Me.UcfabMatrix3Key71.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key71.TabIndex = 138
        Me.UcfabMatrix3Key71.Tag = "41"
        '
        'UcfabMatrix3Key72
        '
        Me.UcfabMatrix3Key72.Location = New System.Drawing.Point(72, 224)
        Me.UcfabMatrix3Key72.Name = "UcfabMatrix3Key72"
        Me.UcfabMatrix3Key72.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key72.TabIndex = 137
        Me.UcfabMatrix3Key72.Tag = "40"
        '
        'UcfabMatrix3Key57
        '
        Me.UcfabMatrix3Key57.Location = New System.Drawing.Point(856, 200)
        Me.UcfabMatrix3Key57.Name = "UcfabMatrix3Key57"
        Me.UcfabMatrix3Key57.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key57.TabIndex = 136
        Me.UcfabMatrix3Key57.Tag = "3F"
        '
        'UcfabMatrix3Key58
        '
        Me.UcfabMatrix3Key58.Location = New System.Drawing.Point(744, 200)
        Me.UcfabMatrix3Key58.Name = "UcfabMatrix3Key58"
        Me.UcfabMatrix3Key58.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key58.TabIndex = 135
        Me.UcfabMatrix3Key58.Tag = "3E"
        '
        'UcfabMatrix3Key59
        '
        Me.UcfabMatrix3Key59.Location = New System.Drawing.Point(632, 200)
        Me.UcfabMatrix3Key59.Name = "UcfabMatrix3Key59"
        Me.UcfabMatrix3Key59.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key59.TabIndex = 134
        Me.UcfabMatrix3Key59.Tag = "3D"
        '
        'UcfabMatrix3Key60
        '
        Me.UcfabMatrix3Key60.Location = New System.Drawing.Point(520, 200)
        Me.UcfabMatrix3Key60.Name = "UcfabMatrix3Key60"
        Me.UcfabMatrix3Key60.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key60.TabIndex = 133
        Me.UcfabMatrix3Key60.Tag = "3C"
        '
        'UcfabMatrix3Key61
        '
        Me.UcfabMatrix3Key61.Location = New System.Drawing.Point(408, 200)
        Me.UcfabMatrix3Key61.Name = "UcfabMatrix3Key61"
        Me.UcfabMatrix3Key61.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key61.TabIndex = 132
        Me.UcfabMatrix3Key61.Tag = "3B"
        '
        'UcfabMatrix3Key62
        '
        Me.UcfabMatrix3Key62.Location = New System.Drawing.Point(296, 200)
        Me.UcfabMatrix3Key62.Name = "UcfabMatrix3Key62"
        Me.UcfabMatrix3Key62.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key62.TabIndex = 131
        Me.UcfabMatrix3Key62.Tag = "3A"
        '
        'UcfabMatrix3Key63
        '
        Me.UcfabMatrix3Key63.Location = New System.Drawing.Point(184, 200)
        Me.UcfabMatrix3Key63.Name = "UcfabMatrix3Key63"
        Me.UcfabMatrix3Key63.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key63.TabIndex = 130
        Me.UcfabMatrix3Key63.Tag = "39"
        '
        'UcfabMatrix3Key64
        '
        Me.UcfabMatrix3Key64.Location = New System.Drawing.Point(72, 200)
        Me.UcfabMatrix3Key64.Name = "UcfabMatrix3Key64"
        Me.UcfabMatrix3Key64.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key64.TabIndex = 129
        Me.UcfabMatrix3Key64.Tag = "38"
        '
        'UcfabMatrix3Key49
        '
        Me.UcfabMatrix3Key49.Location = New System.Drawing.Point(856, 176)
        Me.UcfabMatrix3Key49.Name = "UcfabMatrix3Key49"
        Me.UcfabMatrix3Key49.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key49.TabIndex = 128
        Me.UcfabMatrix3Key49.Tag = "37"
        '
        'UcfabMatrix3Key50
        '
        Me.UcfabMatrix3Key50.Location = New System.Drawing.Point(744, 176)
        Me.UcfabMatrix3Key50.Name = "UcfabMatrix3Key50"
        Me.UcfabMatrix3Key50.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key50.TabIndex = 127
        Me.UcfabMatrix3Key50.Tag = "36"
        '
        'UcfabMatrix3Key51
        '
        Me.UcfabMatrix3Key51.Location = New System.Drawing.Point(632, 176)
        Me.UcfabMatrix3Key51.Name = "UcfabMatrix3Key51"
        Me.UcfabMatrix3Key51.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key51.TabIndex = 126
        Me.UcfabMatrix3Key51.Tag = "35"
        '
        'UcfabMatrix3Key52
        '
        Me.UcfabMatrix3Key52.Location = New System.Drawing.Point(520, 176)
        Me.UcfabMatrix3Key52.Name = "UcfabMatrix3Key52"
        Me.UcfabMatrix3Key52.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key52.TabIndex = 125
        Me.UcfabMatrix3Key52.Tag = "34"
        '
        'UcfabMatrix3Key53
        '
        Me.UcfabMatrix3Key53.Location = New System.Drawing.Point(408, 176)
        Me.UcfabMatrix3Key53.Name = "UcfabMatrix3Key53"
        Me.UcfabMatrix3Key53.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key53.TabIndex = 124
        Me.UcfabMatrix3Key53.Tag = "33"
        '
        'UcfabMatrix3Key54
        '
        Me.UcfabMatrix3Key54.Location = New System.Drawing.Point(296, 176)
        Me.UcfabMatrix3Key54.Name = "UcfabMatrix3Key54"
        Me.UcfabMatrix3Key54.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key54.TabIndex = 123
        Me.UcfabMatrix3Key54.Tag = "32"
        '
        'UcfabMatrix3Key55
        '
        Me.UcfabMatrix3Key55.Location = New System.Drawing.Point(184, 176)
        Me.UcfabMatrix3Key55.Name = "UcfabMatrix3Key55"
        Me.UcfabMatrix3Key55.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key55.TabIndex = 122
        Me.UcfabMatrix3Key55.Tag = "31"
        '
        'UcfabMatrix3Key56
        '
        Me.UcfabMatrix3Key56.Location = New System.Drawing.Point(72, 176)
        Me.UcfabMatrix3Key56.Name = "UcfabMatrix3Key56"
        Me.UcfabMatrix3Key56.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key56.TabIndex = 121
        Me.UcfabMatrix3Key56.Tag = "30"
        '
        'UcfabMatrix3Key41
        '
        Me.UcfabMatrix3Key41.Location = New System.Drawing.Point(856, 152)
        Me.UcfabMatrix3Key41.Name = "UcfabMatrix3Key41"
        Me.UcfabMatrix3Key41.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key41.TabIndex = 120
        Me.UcfabMatrix3Key41.Tag = "2F"
        '
        'UcfabMatrix3Key42
        '
        Me.UcfabMatrix3Key42.Location = New System.Drawing.Point(744, 152)
        Me.UcfabMatrix3Key42.Name = "UcfabMatrix3Key42"
        Me.UcfabMatrix3Key42.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key42.TabIndex = 119
        Me.UcfabMatrix3Key42.Tag = "2E"
        '
        'UcfabMatrix3Key43
        '
        Me.UcfabMatrix3Key43.Location = New System.Drawing.Point(632, 152)
        Me.UcfabMatrix3Key43.Name = "UcfabMatrix3Key43"
        Me.UcfabMatrix3Key43.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key43.TabIndex = 118
        Me.UcfabMatrix3Key43.Tag = "2D"
        '
        'UcfabMatrix3Key44
        '
        Me.UcfabMatrix3Key44.Location = New System.Drawing.Point(520, 152)
        Me.UcfabMatrix3Key44.Name = "UcfabMatrix3Key44"
        Me.UcfabMatrix3Key44.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key44.TabIndex = 117
        Me.UcfabMatrix3Key44.Tag = "2C"
        '
        'UcfabMatrix3Key45
        '
        Me.UcfabMatrix3Key45.Location = New System.Drawing.Point(408, 152)
        Me.UcfabMatrix3Key45.Name = "UcfabMatrix3Key45"
        Me.UcfabMatrix3Key45.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key45.TabIndex = 116
        Me.UcfabMatrix3Key45.Tag = "2B"
        '
        'UcfabMatrix3Key46
        '
        Me.UcfabMatrix3Key46.Location = New System.Drawing.Point(296, 152)
        Me.UcfabMatrix3Key46.Name = "UcfabMatrix3Key46"
        Me.UcfabMatrix3Key46.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key46.TabIndex = 115
        Me.UcfabMatrix3Key46.Tag = "2A"
        '
        'UcfabMatrix3Key47
        '
        Me.UcfabMatrix3Key47.Location = New System.Drawing.Point(184, 152)
        Me.UcfabMatrix3Key47.Name = "UcfabMatrix3Key47"
        Me.UcfabMatrix3Key47.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key47.TabIndex = 114
        Me.UcfabMatrix3Key47.Tag = "29"
        '
        'UcfabMatrix3Key48
        '
        Me.UcfabMatrix3Key48.Location = New System.Drawing.Point(72, 152)
        Me.UcfabMatrix3Key48.Name = "UcfabMatrix3Key48"
        Me.UcfabMatrix3Key48.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key48.TabIndex = 113
        Me.UcfabMatrix3Key48.Tag = "28"
        '
        'UcfabMatrix3Key33
        '
        Me.UcfabMatrix3Key33.Location = New System.Drawing.Point(856, 128)
        Me.UcfabMatrix3Key33.Name = "UcfabMatrix3Key33"
        Me.UcfabMatrix3Key33.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key33.TabIndex = 112
        Me.UcfabMatrix3Key33.Tag = "27"
        '
        'UcfabMatrix3Key34
        '
        Me.UcfabMatrix3Key34.Location = New System.Drawing.Point(744, 128)
        Me.UcfabMatrix3Key34.Name = "UcfabMatrix3Key34"
        Me.UcfabMatrix3Key34.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key34.TabIndex = 111
        Me.UcfabMatrix3Key34.Tag = "26"
        '
        'UcfabMatrix3Key35
        '
        Me.UcfabMatrix3Key35.Location = New System.Drawing.Point(632, 128)
        Me.UcfabMatrix3Key35.Name = "UcfabMatrix3Key35"
        Me.UcfabMatrix3Key35.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key35.TabIndex = 110
        Me.UcfabMatrix3Key35.Tag = "25"
        '
        'UcfabMatrix3Key36
        '
        Me.UcfabMatrix3Key36.Location = New System.Drawing.Point(520, 128)
        Me.UcfabMatrix3Key36.Name = "UcfabMatrix3Key36"
        Me.UcfabMatrix3Key36.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key36.TabIndex = 109
        Me.UcfabMatrix3Key36.Tag = "24"
        '
        'UcfabMatrix3Key37
        '
        Me.UcfabMatrix3Key37.Location = New System.Drawing.Point(408, 128)
        Me.UcfabMatrix3Key37.Name = "UcfabMatrix3Key37"
        Me.UcfabMatrix3Key37.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key37.TabIndex = 108
        Me.UcfabMatrix3Key37.Tag = "23"
        '
        'UcfabMatrix3Key38
        '
        Me.UcfabMatrix3Key38.Location = New System.Drawing.Point(296, 128)
        Me.UcfabMatrix3Key38.Name = "UcfabMatrix3Key38"
        Me.UcfabMatrix3Key38.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key38.TabIndex = 107
        Me.UcfabMatrix3Key38.Tag = "22"
        '
        'UcfabMatrix3Key39
        '
        Me.UcfabMatrix3Key39.Location = New System.Drawing.Point(184, 128)
        Me.UcfabMatrix3Key39.Name = "UcfabMatrix3Key39"
    End Sub

End Class
