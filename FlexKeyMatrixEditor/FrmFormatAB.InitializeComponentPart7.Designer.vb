Partial Public Class FrmFormatAB
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'UcfabMatrix2Key64
        '
        Me.UcfabMatrix2Key64.Location = New System.Drawing.Point(72, 200)
        Me.UcfabMatrix2Key64.Name = "UcfabMatrix2Key64"
        Me.UcfabMatrix2Key64.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key64.TabIndex = 304
        Me.UcfabMatrix2Key64.Tag = "38"
        '
        'UcfabMatrix2Key49
        '
        Me.UcfabMatrix2Key49.Location = New System.Drawing.Point(856, 176)
        Me.UcfabMatrix2Key49.Name = "UcfabMatrix2Key49"
        Me.UcfabMatrix2Key49.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key49.TabIndex = 303
        Me.UcfabMatrix2Key49.Tag = "37"
        '
        'UcfabMatrix2Key50
        '
        Me.UcfabMatrix2Key50.Location = New System.Drawing.Point(744, 176)
        Me.UcfabMatrix2Key50.Name = "UcfabMatrix2Key50"
        Me.UcfabMatrix2Key50.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key50.TabIndex = 302
        Me.UcfabMatrix2Key50.Tag = "36"
        '
        'UcfabMatrix2Key51
        '
        Me.UcfabMatrix2Key51.Location = New System.Drawing.Point(632, 176)
        Me.UcfabMatrix2Key51.Name = "UcfabMatrix2Key51"
        Me.UcfabMatrix2Key51.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key51.TabIndex = 301
        Me.UcfabMatrix2Key51.Tag = "35"
        '
        'UcfabMatrix2Key52
        '
        Me.UcfabMatrix2Key52.Location = New System.Drawing.Point(520, 176)
        Me.UcfabMatrix2Key52.Name = "UcfabMatrix2Key52"
        Me.UcfabMatrix2Key52.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key52.TabIndex = 300
        Me.UcfabMatrix2Key52.Tag = "34"
        '
        'UcfabMatrix2Key53
        '
        Me.UcfabMatrix2Key53.Location = New System.Drawing.Point(408, 176)
        Me.UcfabMatrix2Key53.Name = "UcfabMatrix2Key53"
        Me.UcfabMatrix2Key53.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key53.TabIndex = 299
        Me.UcfabMatrix2Key53.Tag = "33"
        '
        'UcfabMatrix2Key54
        '
        Me.UcfabMatrix2Key54.Location = New System.Drawing.Point(296, 176)
        Me.UcfabMatrix2Key54.Name = "UcfabMatrix2Key54"
        Me.UcfabMatrix2Key54.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key54.TabIndex = 298
        Me.UcfabMatrix2Key54.Tag = "32"
        '
        'UcfabMatrix2Key55
        '
        Me.UcfabMatrix2Key55.Location = New System.Drawing.Point(184, 176)
        Me.UcfabMatrix2Key55.Name = "UcfabMatrix2Key55"
        Me.UcfabMatrix2Key55.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key55.TabIndex = 297
        Me.UcfabMatrix2Key55.Tag = "31"
        '
        'UcfabMatrix2Key56
        '
        Me.UcfabMatrix2Key56.Location = New System.Drawing.Point(72, 176)
        Me.UcfabMatrix2Key56.Name = "UcfabMatrix2Key56"
        Me.UcfabMatrix2Key56.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key56.TabIndex = 296
        Me.UcfabMatrix2Key56.Tag = "30"
        '
        'UcfabMatrix2Key41
        '
        Me.UcfabMatrix2Key41.Location = New System.Drawing.Point(856, 152)
        Me.UcfabMatrix2Key41.Name = "UcfabMatrix2Key41"
        Me.UcfabMatrix2Key41.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key41.TabIndex = 295
        Me.UcfabMatrix2Key41.Tag = "2F"
        '
        'UcfabMatrix2Key42
        '
        Me.UcfabMatrix2Key42.Location = New System.Drawing.Point(744, 152)
        Me.UcfabMatrix2Key42.Name = "UcfabMatrix2Key42"
        Me.UcfabMatrix2Key42.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key42.TabIndex = 294
        Me.UcfabMatrix2Key42.Tag = "2E"
        '
        'UcfabMatrix2Key43
        '
        Me.UcfabMatrix2Key43.Location = New System.Drawing.Point(632, 152)
        Me.UcfabMatrix2Key43.Name = "UcfabMatrix2Key43"
        Me.UcfabMatrix2Key43.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key43.TabIndex = 293
        Me.UcfabMatrix2Key43.Tag = "2D"
        '
        'UcfabMatrix2Key44
        '
        Me.UcfabMatrix2Key44.Location = New System.Drawing.Point(520, 152)
        Me.UcfabMatrix2Key44.Name = "UcfabMatrix2Key44"
        Me.UcfabMatrix2Key44.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key44.TabIndex = 292
        Me.UcfabMatrix2Key44.Tag = "2C"
        '
        'UcfabMatrix2Key45
        '
        Me.UcfabMatrix2Key45.Location = New System.Drawing.Point(408, 152)
        Me.UcfabMatrix2Key45.Name = "UcfabMatrix2Key45"
        Me.UcfabMatrix2Key45.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key45.TabIndex = 291
        Me.UcfabMatrix2Key45.Tag = "2B"
        '
        'UcfabMatrix2Key46
        '
        Me.UcfabMatrix2Key46.Location = New System.Drawing.Point(296, 152)
        Me.UcfabMatrix2Key46.Name = "UcfabMatrix2Key46"
        Me.UcfabMatrix2Key46.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key46.TabIndex = 290
        Me.UcfabMatrix2Key46.Tag = "2A"
        '
        'UcfabMatrix2Key47
        '
        Me.UcfabMatrix2Key47.Location = New System.Drawing.Point(184, 152)
        Me.UcfabMatrix2Key47.Name = "UcfabMatrix2Key47"
        Me.UcfabMatrix2Key47.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key47.TabIndex = 289
        Me.UcfabMatrix2Key47.Tag = "29"
        '
        'UcfabMatrix2Key48
        '
        Me.UcfabMatrix2Key48.Location = New System.Drawing.Point(72, 152)
        Me.UcfabMatrix2Key48.Name = "UcfabMatrix2Key48"
        Me.UcfabMatrix2Key48.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key48.TabIndex = 288
        Me.UcfabMatrix2Key48.Tag = "28"
        '
        'UcfabMatrix2Key33
        '
        Me.UcfabMatrix2Key33.Location = New System.Drawing.Point(856, 128)
        Me.UcfabMatrix2Key33.Name = "UcfabMatrix2Key33"
        Me.UcfabMatrix2Key33.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key33.TabIndex = 287
        Me.UcfabMatrix2Key33.Tag = "27"
        '
        'UcfabMatrix2Key34
        '
        Me.UcfabMatrix2Key34.Location = New System.Drawing.Point(744, 128)
        Me.UcfabMatrix2Key34.Name = "UcfabMatrix2Key34"
        Me.UcfabMatrix2Key34.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key34.TabIndex = 286
        Me.UcfabMatrix2Key34.Tag = "26"
        '
        'UcfabMatrix2Key35
        '
        Me.UcfabMatrix2Key35.Location = New System.Drawing.Point(632, 128)
        Me.UcfabMatrix2Key35.Name = "UcfabMatrix2Key35"
        Me.UcfabMatrix2Key35.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key35.TabIndex = 285
        Me.UcfabMatrix2Key35.Tag = "25"
        '
        'UcfabMatrix2Key36
        '
        Me.UcfabMatrix2Key36.Location = New System.Drawing.Point(520, 128)
        Me.UcfabMatrix2Key36.Name = "UcfabMatrix2Key36"
        Me.UcfabMatrix2Key36.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key36.TabIndex = 284
        Me.UcfabMatrix2Key36.Tag = "24"
        '
        'UcfabMatrix2Key37
        '
        Me.UcfabMatrix2Key37.Location = New System.Drawing.Point(408, 128)
        Me.UcfabMatrix2Key37.Name = "UcfabMatrix2Key37"
        Me.UcfabMatrix2Key37.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key37.TabIndex = 283
        Me.UcfabMatrix2Key37.Tag = "23"
        '
        'UcfabMatrix2Key38
        '
        Me.UcfabMatrix2Key38.Location = New System.Drawing.Point(296, 128)
        Me.UcfabMatrix2Key38.Name = "UcfabMatrix2Key38"
        Me.UcfabMatrix2Key38.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key38.TabIndex = 282
        Me.UcfabMatrix2Key38.Tag = "22"
        '
        'UcfabMatrix2Key39
        '
        Me.UcfabMatrix2Key39.Location = New System.Drawing.Point(184, 128)
        Me.UcfabMatrix2Key39.Name = "UcfabMatrix2Key39"
        Me.UcfabMatrix2Key39.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key39.TabIndex = 281
        Me.UcfabMatrix2Key39.Tag = "21"
        '
        'UcfabMatrix2Key40
        '
        Me.UcfabMatrix2Key40.Location = New System.Drawing.Point(72, 128)
        Me.UcfabMatrix2Key40.Name = "UcfabMatrix2Key40"
        Me.UcfabMatrix2Key40.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key40.TabIndex = 280
        Me.UcfabMatrix2Key40.Tag = "20"
        '
        'UcfabMatrix2Key25
        '
        Me.UcfabMatrix2Key25.Location = New System.Drawing.Point(856, 104)
        Me.UcfabMatrix2Key25.Name = "UcfabMatrix2Key25"
        Me.UcfabMatrix2Key25.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key25.TabIndex = 279
        Me.UcfabMatrix2Key25.Tag = "1F"
        '
        'UcfabMatrix2Key26
        '
        Me.UcfabMatrix2Key26.Location = New System.Drawing.Point(744, 104)
        Me.UcfabMatrix2Key26.Name = "UcfabMatrix2Key26"
        Me.UcfabMatrix2Key26.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key26.TabIndex = 278
        Me.UcfabMatrix2Key26.Tag = "1E"
        '
        'UcfabMatrix2Key27
        '
        Me.UcfabMatrix2Key27.Location = New System.Drawing.Point(632, 104)
        Me.UcfabMatrix2Key27.Name = "UcfabMatrix2Key27"
        Me.UcfabMatrix2Key27.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key27.TabIndex = 277
        Me.UcfabMatrix2Key27.Tag = "1D"
        '
        'UcfabMatrix2Key28
        '
        Me.UcfabMatrix2Key28.Location = New System.Drawing.Point(520, 104)
        Me.UcfabMatrix2Key28.Name = "UcfabMatrix2Key28"
        Me.UcfabMatrix2Key28.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key28.TabIndex = 276
        Me.UcfabMatrix2Key28.Tag = "1C"
        '
        'UcfabMatrix2Key29
        '
        Me.UcfabMatrix2Key29.Location = New System.Drawing.Point(408, 104)
        Me.UcfabMatrix2Key29.Name = "UcfabMatrix2Key29"
        Me.UcfabMatrix2Key29.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key29.TabIndex = 275
        Me.UcfabMatrix2Key29.Tag = "1B"
        '
        'UcfabMatrix2Key30
        '
        Me.UcfabMatrix2Key30.Location = New System.Drawing.Point(296, 104)
        Me.UcfabMatrix2Key30.Name = "UcfabMatrix2Key30"
        Me.UcfabMatrix2Key30.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key30.TabIndex = 274
        Me.UcfabMatrix2Key30.Tag = "1A"
        '
        'UcfabMatrix2Key31
        '
        Me.UcfabMatrix2Key31.Location = New System.Drawing.Point(184, 104)
        Me.UcfabMatrix2Key31.Name = "UcfabMatrix2Key31"
        Me.UcfabMatrix2Key31.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key31.TabIndex = 273
        Me.UcfabMatrix2Key31.Tag = "19"
        '
        'UcfabMatrix2Key32
        '
        Me.UcfabMatrix2Key32.Location = New System.Drawing.Point(72, 104)
        Me.UcfabMatrix2Key32.Name = "UcfabMatrix2Key32"
        Me.UcfabMatrix2Key32.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key32.TabIndex = 272
        Me.UcfabMatrix2Key32.Tag = "18"
        '
        'UcfabMatrix2Key17
        '
        Me.UcfabMatrix2Key17.Location = New System.Drawing.Point(856, 80)
        Me.UcfabMatrix2Key17.Name = "UcfabMatrix2Key17"
        Me.UcfabMatrix2Key17.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key17.TabIndex = 271
        Me.UcfabMatrix2Key17.Tag = "17"
        '
        'UcfabMatrix2Key18
        '
        Me.UcfabMatrix2Key18.Location = New System.Drawing.Point(744, 80)
        Me.UcfabMatrix2Key18.Name = "UcfabMatrix2Key18"
        Me.UcfabMatrix2Key18.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key18.TabIndex = 270
        Me.UcfabMatrix2Key18.Tag = "16"
        '
        'UcfabMatrix2Key19
        '
        Me.UcfabMatrix2Key19.Location = New System.Drawing.Point(632, 80)
        Me.UcfabMatrix2Key19.Name = "UcfabMatrix2Key19"
        Me.UcfabMatrix2Key19.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key19.TabIndex = 269
        Me.UcfabMatrix2Key19.Tag = "15"
        '
        'UcfabMatrix2Key20
        '
        Me.UcfabMatrix2Key20.Location = New System.Drawing.Point(520, 80)
        Me.UcfabMatrix2Key20.Name = "UcfabMatrix2Key20"
        Me.UcfabMatrix2Key20.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key20.TabIndex = 268
        Me.UcfabMatrix2Key20.Tag = "14"
        '
        'UcfabMatrix2Key21
        '
        Me.UcfabMatrix2Key21.Location = New System.Drawing.Point(408, 80)
        Me.UcfabMatrix2Key21.Name = "UcfabMatrix2Key21"
        Me.UcfabMatrix2Key21.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key21.TabIndex = 267
        Me.UcfabMatrix2Key21.Tag = "13"
        '
        'UcfabMatrix2Key22
        '
        Me.UcfabMatrix2Key22.Location = New System.Drawing.Point(296, 80)
        Me.UcfabMatrix2Key22.Name = "UcfabMatrix2Key22"
        Me.UcfabMatrix2Key22.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key22.TabIndex = 266
        Me.UcfabMatrix2Key22.Tag = "12"
        '
        'UcfabMatrix2Key23
        '
        Me.UcfabMatrix2Key23.Location = New System.Drawing.Point(184, 80)
        Me.UcfabMatrix2Key23.Name = "UcfabMatrix2Key23"
        Me.UcfabMatrix2Key23.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key23.TabIndex = 265
        Me.UcfabMatrix2Key23.Tag = "11"
        '
        'UcfabMatrix2Key24
        '
        Me.UcfabMatrix2Key24.Location = New System.Drawing.Point(72, 80)
        Me.UcfabMatrix2Key24.Name = "UcfabMatrix2Key24"
        Me.UcfabMatrix2Key24.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key24.TabIndex = 264
        Me.UcfabMatrix2Key24.Tag = "10"
        '
        'UcfabMatrix2Key9
        '
        Me.UcfabMatrix2Key9.Location = New System.Drawing.Point(856, 56)
        Me.UcfabMatrix2Key9.Name = "UcfabMatrix2Key9"
        Me.UcfabMatrix2Key9.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key9.TabIndex = 263
        Me.UcfabMatrix2Key9.Tag = "F"
        '
        'UcfabMatrix2Key10
        '
        Me.UcfabMatrix2Key10.Location = New System.Drawing.Point(744, 56)
        Me.UcfabMatrix2Key10.Name = "UcfabMatrix2Key10"
        Me.UcfabMatrix2Key10.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key10.TabIndex = 262
        Me.UcfabMatrix2Key10.Tag = "E"
        '
        'UcfabMatrix2Key11
        '
        Me.UcfabMatrix2Key11.Location = New System.Drawing.Point(632, 56)
        Me.UcfabMatrix2Key11.Name = "UcfabMatrix2Key11"
        Me.UcfabMatrix2Key11.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key11.TabIndex = 261
        Me.UcfabMatrix2Key11.Tag = "D"
        '
        'UcfabMatrix2Key12
        '
        Me.UcfabMatrix2Key12.Location = New System.Drawing.Point(520, 56)
        Me.UcfabMatrix2Key12.Name = "UcfabMatrix2Key12"
        Me.UcfabMatrix2Key12.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key12.TabIndex = 260
        Me.UcfabMatrix2Key12.Tag = "C"
        '
        'UcfabMatrix2Key13
        '
        Me.UcfabMatrix2Key13.Location = New System.Drawing.Point(408, 56)
        Me.UcfabMatrix2Key13.Name = "UcfabMatrix2Key13"
        Me.UcfabMatrix2Key13.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key13.TabIndex = 259
        Me.UcfabMatrix2Key13.Tag = "B"
        '
        'UcfabMatrix2Key14
        '
        Me.UcfabMatrix2Key14.Location = New System.Drawing.Point(296, 56)
        Me.UcfabMatrix2Key14.Name = "UcfabMatrix2Key14"
        Me.UcfabMatrix2Key14.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key14.TabIndex = 258
        Me.UcfabMatrix2Key14.Tag = "A"
        '
        'UcfabMatrix2Key15
        '
        Me.UcfabMatrix2Key15.Location = New System.Drawing.Point(184, 56)
        Me.UcfabMatrix2Key15.Name = "UcfabMatrix2Key15"
        Me.UcfabMatrix2Key15.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key15.TabIndex = 257
        Me.UcfabMatrix2Key15.Tag = "9"
        '
        'UcfabMatrix2Key16
        '
        Me.UcfabMatrix2Key16.Location = New System.Drawing.Point(72, 56)
        Me.UcfabMatrix2Key16.Name = "UcfabMatrix2Key16"
        Me.UcfabMatrix2Key16.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key16.TabIndex = 256
        Me.UcfabMatrix2Key16.Tag = "8"
        '
        'UcfabMatrix2Key8
        '
        Me.UcfabMatrix2Key8.Location = New System.Drawing.Point(856, 32)
        Me.UcfabMatrix2Key8.Name = "UcfabMatrix2Key8"
        Me.UcfabMatrix2Key8.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key8.TabIndex = 255
        Me.UcfabMatrix2Key8.Tag = "7"
        '
        'UcfabMatrix2Key7
        '
        Me.UcfabMatrix2Key7.Location = New System.Drawing.Point(744, 32)
        Me.UcfabMatrix2Key7.Name = "UcfabMatrix2Key7"
        Me.UcfabMatrix2Key7.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key7.TabIndex = 254
        Me.UcfabMatrix2Key7.Tag = "6"
        '
        'UcfabMatrix2Key6
        '
        Me.UcfabMatrix2Key6.Location = New System.Drawing.Point(632, 32)
        Me.UcfabMatrix2Key6.Name = "UcfabMatrix2Key6"
        Me.UcfabMatrix2Key6.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key6.TabIndex = 253
        Me.UcfabMatrix2Key6.Tag = "5"
        '
        'UcfabMatrix2Key5
        '
        Me.UcfabMatrix2Key5.Location = New System.Drawing.Point(520, 32)
        Me.UcfabMatrix2Key5.Name = "UcfabMatrix2Key5"
        Me.UcfabMatrix2Key5.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key5.TabIndex = 252
        Me.UcfabMatrix2Key5.Tag = "4"
        '
        'UcfabMatrix2Key4
        '
        Me.UcfabMatrix2Key4.Location = New System.Drawing.Point(408, 32)
        Me.UcfabMatrix2Key4.Name = "UcfabMatrix2Key4"
        Me.UcfabMatrix2Key4.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key4.TabIndex = 251
        Me.UcfabMatrix2Key4.Tag = "3"
        '
        'UcfabMatrix2Key3
        '
        Me.UcfabMatrix2Key3.Location = New System.Drawing.Point(296, 32)
        Me.UcfabMatrix2Key3.Name = "UcfabMatrix2Key3"
        Me.UcfabMatrix2Key3.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key3.TabIndex = 250
        Me.UcfabMatrix2Key3.Tag = "2"
        '
        'UcfabMatrix2Key2
        '
        Me.UcfabMatrix2Key2.Location = New System.Drawing.Point(184, 32)
        Me.UcfabMatrix2Key2.Name = "UcfabMatrix2Key2"
        Me.UcfabMatrix2Key2.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key2.TabIndex = 249
        Me.UcfabMatrix2Key2.Tag = "1"
        '
        'UcfabMatrix2Key1
        '
        Me.UcfabMatrix2Key1.Location = New System.Drawing.Point(72, 32)
        Me.UcfabMatrix2Key1.Name = "UcfabMatrix2Key1"
        Me.UcfabMatrix2Key1.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix2Key1.TabIndex = 248
        Me.UcfabMatrix2Key1.Tag = "0"
        '
        'tpgMatrix3
        '
        Me.tpgMatrix3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.tpgMatrix3.Controls.Add(Me.btnClearMatrix3)
        Me.tpgMatrix3.Controls.Add(Me.Label252)
        Me.tpgMatrix3.Controls.Add(Me.Label253)
        Me.tpgMatrix3.Controls.Add(Me.Label178)
        Me.tpgMatrix3.Controls.Add(Me.Label179)
        Me.tpgMatrix3.Controls.Add(Me.Label180)
        Me.tpgMatrix3.Controls.Add(Me.Label181)
        Me.tpgMatrix3.Controls.Add(Me.Label182)
        Me.tpgMatrix3.Controls.Add(Me.Label183)
        Me.tpgMatrix3.Controls.Add(Me.Label184)
        Me.tpgMatrix3.Controls.Add(Me.Label185)
        Me.tpgMatrix3.Controls.Add(Me.Label186)
        Me.tpgMatrix3.Controls.Add(Me.Label187)
        Me.tpgMatrix3.Controls.Add(Me.Label188)
        Me.tpgMatrix3.Controls.Add(Me.Label189)
        Me.tpgMatrix3.Controls.Add(Me.Label190)
        Me.tpgMatrix3.Controls.Add(Me.Label191)
        Me.tpgMatrix3.Controls.Add(Me.Label192)
        Me.tpgMatrix3.Controls.Add(Me.Label193)
        Me.tpgMatrix3.Controls.Add(Me.Label194)
        Me.tpgMatrix3.Controls.Add(Me.Label195)
        Me.tpgMatrix3.Controls.Add(Me.Label170)
        Me.tpgMatrix3.Controls.Add(Me.Label171)
        Me.tpgMatrix3.Controls.Add(Me.Label172)
        Me.tpgMatrix3.Controls.Add(Me.Label173)
        Me.tpgMatrix3.Controls.Add(Me.Label174)
        Me.tpgMatrix3.Controls.Add(Me.Label175)
        Me.tpgMatrix3.Controls.Add(Me.Label176)
        Me.tpgMatrix3.Controls.Add(Me.Label177)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key145)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key146)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key147)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key148)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key149)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key150)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key151)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key152)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key153)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key154)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key155)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key156)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key157)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key158)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key159)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key160)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key137)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key138)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key139)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key140)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key141)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key142)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key143)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key144)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key129)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key130)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key131)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key132)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key133)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key134)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key135)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key136)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key121)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key122)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key123)
        Me.tpgMatrix3.Controls.Add(Me.UcfabMatrix3Key124)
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
        Me.Label252.BackColor = System.Drawing.Color.Transparent
        Me.Label252.Location = New System.Drawing.Point(8, 488)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(48, 23)
        Me.Label252.TabIndex = 255
        Me.Label252.Text = "C19"
        Me.Label252.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label252.Visible = False
        '
        'Label253
        '
        Me.Label253.BackColor = System.Drawing.Color.Transparent
        Me.Label253.Location = New System.Drawing.Point(8, 464)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(48, 23)
        Me.Label253.TabIndex = 254
        Me.Label253.Text = "C18"
        Me.Label253.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label178
        '
        Me.Label178.BackColor = System.Drawing.Color.Transparent
        Me.Label178.Location = New System.Drawing.Point(8, 440)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(48, 23)
        Me.Label178.TabIndex = 229
        Me.Label178.Text = "C17"
        Me.Label178.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label179
        '
        Me.Label179.BackColor = System.Drawing.Color.Transparent
        Me.Label179.Location = New System.Drawing.Point(8, 416)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(48, 23)
        Me.Label179.TabIndex = 228
        Me.Label179.Text = "C16"
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label180
        '
        Me.Label180.BackColor = System.Drawing.Color.Transparent
        Me.Label180.Location = New System.Drawing.Point(8, 392)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(48, 23)
        Me.Label180.TabIndex = 227
        Me.Label180.Text = "C15"
        Me.Label180.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label181
        '
        Me.Label181.BackColor = System.Drawing.Color.Transparent
        Me.Label181.Location = New System.Drawing.Point(8, 368)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(48, 23)
        Me.Label181.TabIndex = 226
        Me.Label181.Text = "C14"
        Me.Label181.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label182
        '
        Me.Label182.BackColor = System.Drawing.Color.Transparent
        Me.Label182.Location = New System.Drawing.Point(8, 344)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(48, 23)
        Me.Label182.TabIndex = 225
        Me.Label182.Text = "C13"
        Me.Label182.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label183
        '
        Me.Label183.BackColor = System.Drawing.Color.Transparent
        Me.Label183.Location = New System.Drawing.Point(8, 320)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(48, 23)
        Me.Label183.TabIndex = 224
        Me.Label183.Text = "C12"
        Me.Label183.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label184
        '
        Me.Label184.BackColor = System.Drawing.Color.Transparent
        Me.Label184.Location = New System.Drawing.Point(8, 296)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(48, 23)
        Me.Label184.TabIndex = 223
        Me.Label184.Text = "C11"
        Me.Label184.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label185
        '
        Me.Label185.BackColor = System.Drawing.Color.Transparent
        Me.Label185.Location = New System.Drawing.Point(8, 272)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(48, 23)
        Me.Label185.TabIndex = 222
        Me.Label185.Text = "C10"
        Me.Label185.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label186
        '
        Me.Label186.BackColor = System.Drawing.Color.Transparent
        Me.Label186.Location = New System.Drawing.Point(8, 248)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(48, 23)
        Me.Label186.TabIndex = 221
        Me.Label186.Text = "C9"
        Me.Label186.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label187
        '
        Me.Label187.BackColor = System.Drawing.Color.Transparent
        Me.Label187.Location = New System.Drawing.Point(8, 224)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(48, 23)
        Me.Label187.TabIndex = 220
        Me.Label187.Text = "C8"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label188
        '
        Me.Label188.BackColor = System.Drawing.Color.Transparent
        Me.Label188.Location = New System.Drawing.Point(8, 200)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(48, 23)
        Me.Label188.TabIndex = 219
        Me.Label188.Text = "C7"
        Me.Label188.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label189
        '
        Me.Label189.BackColor = System.Drawing.Color.Transparent
        Me.Label189.Location = New System.Drawing.Point(8, 176)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(48, 23)
        Me.Label189.TabIndex = 218
        Me.Label189.Text = "C6"
        Me.Label189.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label190
        '
        Me.Label190.BackColor = System.Drawing.Color.Transparent
        Me.Label190.Location = New System.Drawing.Point(8, 152)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(48, 23)
        Me.Label190.TabIndex = 217
        Me.Label190.Text = "C5"
        Me.Label190.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label191
        '
        Me.Label191.BackColor = System.Drawing.Color.Transparent
        Me.Label191.Location = New System.Drawing.Point(8, 128)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(48, 23)
        Me.Label191.TabIndex = 216
        Me.Label191.Text = "C4"
        Me.Label191.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label192
        '
        Me.Label192.BackColor = System.Drawing.Color.Transparent
        Me.Label192.Location = New System.Drawing.Point(8, 104)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(48, 23)
        Me.Label192.TabIndex = 215
        Me.Label192.Text = "C3"
        Me.Label192.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label193
        '
        Me.Label193.BackColor = System.Drawing.Color.Transparent
        Me.Label193.Location = New System.Drawing.Point(8, 80)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(48, 23)
        Me.Label193.TabIndex = 214
        Me.Label193.Text = "C2"
        Me.Label193.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label194
        '
        Me.Label194.BackColor = System.Drawing.Color.Transparent
        Me.Label194.Location = New System.Drawing.Point(8, 56)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(48, 23)
        Me.Label194.TabIndex = 213
        Me.Label194.Text = "C1"
        Me.Label194.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label195
        '
        Me.Label195.BackColor = System.Drawing.Color.Transparent
        Me.Label195.Location = New System.Drawing.Point(8, 32)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(48, 23)
        Me.Label195.TabIndex = 212
        Me.Label195.Text = "C0"
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label170
        '
        Me.Label170.BackColor = System.Drawing.Color.Transparent
        Me.Label170.Location = New System.Drawing.Point(856, 8)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(56, 23)
        Me.Label170.TabIndex = 73
        Me.Label170.Text = "R7"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label171
        '
        Me.Label171.BackColor = System.Drawing.Color.Transparent
        Me.Label171.Location = New System.Drawing.Point(744, 8)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(56, 23)
        Me.Label171.TabIndex = 72
        Me.Label171.Text = "R6"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label172
        '
        Me.Label172.BackColor = System.Drawing.Color.Transparent
        Me.Label172.Location = New System.Drawing.Point(632, 8)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(56, 23)
        Me.Label172.TabIndex = 71
        Me.Label172.Text = "R5"
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label173
        '
        Me.Label173.BackColor = System.Drawing.Color.Transparent
        Me.Label173.Location = New System.Drawing.Point(520, 8)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(56, 23)
        Me.Label173.TabIndex = 70
        Me.Label173.Text = "R4"
        Me.Label173.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label174
        '
        Me.Label174.BackColor = System.Drawing.Color.Transparent
        Me.Label174.Location = New System.Drawing.Point(408, 8)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(56, 23)
        Me.Label174.TabIndex = 69
        Me.Label174.Text = "R3"
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label175
        '
        Me.Label175.BackColor = System.Drawing.Color.Transparent
        Me.Label175.Location = New System.Drawing.Point(296, 8)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(56, 23)
        Me.Label175.TabIndex = 68
        Me.Label175.Text = "R2"
        Me.Label175.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label176
        '
        Me.Label176.BackColor = System.Drawing.Color.Transparent
        Me.Label176.Location = New System.Drawing.Point(184, 8)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(56, 23)
        Me.Label176.TabIndex = 67
        Me.Label176.Text = "R1"
        Me.Label176.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label177
        '
        Me.Label177.BackColor = System.Drawing.Color.Transparent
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
        Me.UcfabMatrix3Key145.Visible = False
        '
        'UcfabMatrix3Key146
        '
        Me.UcfabMatrix3Key146.Location = New System.Drawing.Point(744, 488)
        Me.UcfabMatrix3Key146.Name = "UcfabMatrix3Key146"
        Me.UcfabMatrix3Key146.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key146.TabIndex = 270
        Me.UcfabMatrix3Key146.Tag = "9E"
        Me.UcfabMatrix3Key146.Visible = False
        '
        'UcfabMatrix3Key147
        '
        Me.UcfabMatrix3Key147.Location = New System.Drawing.Point(632, 488)
        Me.UcfabMatrix3Key147.Name = "UcfabMatrix3Key147"
        Me.UcfabMatrix3Key147.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key147.TabIndex = 269
        Me.UcfabMatrix3Key147.Tag = "9D"
        Me.UcfabMatrix3Key147.Visible = False
        '
        'UcfabMatrix3Key148
        '
        Me.UcfabMatrix3Key148.Location = New System.Drawing.Point(520, 488)
        Me.UcfabMatrix3Key148.Name = "UcfabMatrix3Key148"
        Me.UcfabMatrix3Key148.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key148.TabIndex = 268
        Me.UcfabMatrix3Key148.Tag = "9C"
        Me.UcfabMatrix3Key148.Visible = False
        '
        'UcfabMatrix3Key149
        '
        Me.UcfabMatrix3Key149.Location = New System.Drawing.Point(408, 488)
        Me.UcfabMatrix3Key149.Name = "UcfabMatrix3Key149"
        Me.UcfabMatrix3Key149.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key149.TabIndex = 267
        Me.UcfabMatrix3Key149.Tag = "9B"
        Me.UcfabMatrix3Key149.Visible = False
        '
        'UcfabMatrix3Key150
        '
        Me.UcfabMatrix3Key150.Location = New System.Drawing.Point(296, 488)
        Me.UcfabMatrix3Key150.Name = "UcfabMatrix3Key150"
        Me.UcfabMatrix3Key150.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key150.TabIndex = 266
        Me.UcfabMatrix3Key150.Tag = "9A"
        Me.UcfabMatrix3Key150.Visible = False
        '
        'UcfabMatrix3Key151
        '
        Me.UcfabMatrix3Key151.Location = New System.Drawing.Point(184, 488)
        Me.UcfabMatrix3Key151.Name = "UcfabMatrix3Key151"
        Me.UcfabMatrix3Key151.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key151.TabIndex = 265
        Me.UcfabMatrix3Key151.Tag = "99"
        Me.UcfabMatrix3Key151.Visible = False
        '
        'UcfabMatrix3Key152
        '
        Me.UcfabMatrix3Key152.Location = New System.Drawing.Point(72, 488)
        Me.UcfabMatrix3Key152.Name = "UcfabMatrix3Key152"
        Me.UcfabMatrix3Key152.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix3Key152.TabIndex = 264
        Me.UcfabMatrix3Key152.Tag = "98"
        Me.UcfabMatrix3Key152.Visible = False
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
    End Sub

End Class
