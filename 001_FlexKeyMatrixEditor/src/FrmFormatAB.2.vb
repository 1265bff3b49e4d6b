Partial Public Class FrmFormatAB
    Inherits System.Windows.Forms.Form

#Region " Windows Form-Designer  "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        '
        'UcFABMatrix0Key46
        '
        Me.UcfabMatrix0Key46.Tag = "22"
        '
        'UcFABMatrix0Key47
        '
        Me.UcfabMatrix0Key47.Location = New System.Drawing.Point(184, 128)
        Me.UcfabMatrix0Key47.Name = "UcfabMatrix0Key47"
        Me.UcfabMatrix0Key47.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key47.TabIndex = 96
        Me.UcfabMatrix0Key47.Tag = "21"
        '
        'UcFABMatrix0Key48
        '
        Me.UcfabMatrix0Key48.Location = New System.Drawing.Point(72, 128)
        Me.UcfabMatrix0Key48.Name = "UcfabMatrix0Key48"
        Me.UcfabMatrix0Key48.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key48.TabIndex = 95
        Me.UcfabMatrix0Key48.Tag = "20"
        '
        'UcFABMatrix0Key25
        '
        Me.UcfabMatrix0Key25.Location = New System.Drawing.Point(856, 104)
        Me.UcfabMatrix0Key25.Name = "UcfabMatrix0Key25"
        Me.UcfabMatrix0Key25.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key25.TabIndex = 84
        Me.UcfabMatrix0Key25.Tag = "1F"
        '
        'UcFABMatrix0Key26
        '
        Me.UcfabMatrix0Key26.Location = New System.Drawing.Point(744, 104)
        Me.UcfabMatrix0Key26.Name = "UcfabMatrix0Key26"
        Me.UcfabMatrix0Key26.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key26.TabIndex = 83
        Me.UcfabMatrix0Key26.Tag = "1E"
        '
        'UcFABMatrix0Key27
        '
        Me.UcfabMatrix0Key27.Location = New System.Drawing.Point(632, 104)
        Me.UcfabMatrix0Key27.Name = "UcfabMatrix0Key27"
        Me.UcfabMatrix0Key27.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key27.TabIndex = 82
        Me.UcfabMatrix0Key27.Tag = "1D"
        '
        'UcFABMatrix0Key28
        '
        Me.UcfabMatrix0Key28.Location = New System.Drawing.Point(520, 104)
        Me.UcfabMatrix0Key28.Name = "UcfabMatrix0Key28"
        Me.UcfabMatrix0Key28.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key28.TabIndex = 81
        Me.UcfabMatrix0Key28.Tag = "1C"
        '
        'UcFABMatrix0Key29
        '
        Me.UcfabMatrix0Key29.Location = New System.Drawing.Point(408, 104)
        Me.UcfabMatrix0Key29.Name = "UcfabMatrix0Key29"
        Me.UcfabMatrix0Key29.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key29.TabIndex = 80
        Me.UcfabMatrix0Key29.Tag = "1B"
        '
        'UcFABMatrix0Key30
        '
        Me.UcfabMatrix0Key30.Location = New System.Drawing.Point(296, 104)
        Me.UcfabMatrix0Key30.Name = "UcfabMatrix0Key30"
        Me.UcfabMatrix0Key30.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key30.TabIndex = 79
        Me.UcfabMatrix0Key30.Tag = "1A"
        '
        'UcFABMatrix0Key31
        '
        Me.UcfabMatrix0Key31.Location = New System.Drawing.Point(184, 104)
        Me.UcfabMatrix0Key31.Name = "UcfabMatrix0Key31"
        Me.UcfabMatrix0Key31.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key31.TabIndex = 78
        Me.UcfabMatrix0Key31.Tag = "19"
        '
        'UcFABMatrix0Key32
        '
        Me.UcfabMatrix0Key32.Location = New System.Drawing.Point(72, 104)
        Me.UcfabMatrix0Key32.Name = "UcfabMatrix0Key32"
        Me.UcfabMatrix0Key32.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key32.TabIndex = 77
        Me.UcfabMatrix0Key32.Tag = "18"
        '
        'UcFABMatrix0Key17
        '
        Me.UcfabMatrix0Key17.Location = New System.Drawing.Point(856, 80)
        Me.UcfabMatrix0Key17.Name = "UcfabMatrix0Key17"
        Me.UcfabMatrix0Key17.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key17.TabIndex = 75
        Me.UcfabMatrix0Key17.Tag = "17"
        '
        'UcFABMatrix0Key18
        '
        Me.UcfabMatrix0Key18.Location = New System.Drawing.Point(744, 80)
        Me.UcfabMatrix0Key18.Name = "UcfabMatrix0Key18"
        Me.UcfabMatrix0Key18.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key18.TabIndex = 74
        Me.UcfabMatrix0Key18.Tag = "16"
        '
        'UcFABMatrix0Key19
        '
        Me.UcfabMatrix0Key19.Location = New System.Drawing.Point(632, 80)
        Me.UcfabMatrix0Key19.Name = "UcfabMatrix0Key19"
        Me.UcfabMatrix0Key19.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key19.TabIndex = 73
        Me.UcfabMatrix0Key19.Tag = "15"
        '
        'UcFABMatrix0Key20
        '
        Me.UcfabMatrix0Key20.Location = New System.Drawing.Point(520, 80)
        Me.UcfabMatrix0Key20.Name = "UcfabMatrix0Key20"
        Me.UcfabMatrix0Key20.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key20.TabIndex = 72
        Me.UcfabMatrix0Key20.Tag = "14"
        '
        'UcFABMatrix0Key21
        '
        Me.UcfabMatrix0Key21.Location = New System.Drawing.Point(408, 80)
        Me.UcfabMatrix0Key21.Name = "UcfabMatrix0Key21"
        Me.UcfabMatrix0Key21.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key21.TabIndex = 71
        Me.UcfabMatrix0Key21.Tag = "13"
        '
        'UcFABMatrix0Key22
        '
        Me.UcfabMatrix0Key22.Location = New System.Drawing.Point(296, 80)
        Me.UcfabMatrix0Key22.Name = "UcfabMatrix0Key22"
        Me.UcfabMatrix0Key22.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key22.TabIndex = 70
        Me.UcfabMatrix0Key22.Tag = "12"
        '
        'UcFABMatrix0Key23
        '
        Me.UcfabMatrix0Key23.Location = New System.Drawing.Point(184, 80)
        Me.UcfabMatrix0Key23.Name = "UcfabMatrix0Key23"
        Me.UcfabMatrix0Key23.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key23.TabIndex = 69
        Me.UcfabMatrix0Key23.Tag = "11"
        '
        'UcFABMatrix0Key24
        '
        Me.UcfabMatrix0Key24.Location = New System.Drawing.Point(72, 80)
        Me.UcfabMatrix0Key24.Name = "UcfabMatrix0Key24"
        Me.UcfabMatrix0Key24.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key24.TabIndex = 68
        Me.UcfabMatrix0Key24.Tag = "10"
        '
        'UcFABMatrix0Key9
        '
        Me.UcfabMatrix0Key9.Location = New System.Drawing.Point(856, 56)
        Me.UcfabMatrix0Key9.Name = "UcfabMatrix0Key9"
        Me.UcfabMatrix0Key9.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key9.TabIndex = 66
        Me.UcfabMatrix0Key9.Tag = "F"
        '
        'UcFABMatrix0Key10
        '
        Me.UcfabMatrix0Key10.Location = New System.Drawing.Point(744, 56)
        Me.UcfabMatrix0Key10.Name = "UcfabMatrix0Key10"
        Me.UcfabMatrix0Key10.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key10.TabIndex = 65
        Me.UcfabMatrix0Key10.Tag = "E"
        '
        'UcFABMatrix0Key11
        '
        Me.UcfabMatrix0Key11.Location = New System.Drawing.Point(632, 56)
        Me.UcfabMatrix0Key11.Name = "UcfabMatrix0Key11"
        Me.UcfabMatrix0Key11.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key11.TabIndex = 64
        Me.UcfabMatrix0Key11.Tag = "D"
        '
        'UcFABMatrix0Key12
        '
        Me.UcfabMatrix0Key12.Location = New System.Drawing.Point(520, 56)
        Me.UcfabMatrix0Key12.Name = "UcfabMatrix0Key12"
        Me.UcfabMatrix0Key12.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key12.TabIndex = 63
        Me.UcfabMatrix0Key12.Tag = "C"
        '
        'UcFABMatrix0Key13
        '
        Me.UcfabMatrix0Key13.Location = New System.Drawing.Point(408, 56)
        Me.UcfabMatrix0Key13.Name = "UcfabMatrix0Key13"
        Me.UcfabMatrix0Key13.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key13.TabIndex = 62
        Me.UcfabMatrix0Key13.Tag = "B"
        '
        'UcFABMatrix0Key14
        '
        Me.UcfabMatrix0Key14.Location = New System.Drawing.Point(296, 56)
        Me.UcfabMatrix0Key14.Name = "UcfabMatrix0Key14"
        Me.UcfabMatrix0Key14.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key14.TabIndex = 61
        Me.UcfabMatrix0Key14.Tag = "A"
        '
        'UcFABMatrix0Key15
        '
        Me.UcfabMatrix0Key15.Location = New System.Drawing.Point(184, 56)
        Me.UcfabMatrix0Key15.Name = "UcfabMatrix0Key15"
        Me.UcfabMatrix0Key15.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key15.TabIndex = 60
        Me.UcfabMatrix0Key15.Tag = "9"
        '
        'UcFABMatrix0Key16
        '
        Me.UcfabMatrix0Key16.Location = New System.Drawing.Point(72, 56)
        Me.UcfabMatrix0Key16.Name = "UcfabMatrix0Key16"
        Me.UcfabMatrix0Key16.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key16.TabIndex = 59
        Me.UcfabMatrix0Key16.Tag = "8"
        '
        'UcFABMatrix0Key8
        '
        Me.UcfabMatrix0Key8.Location = New System.Drawing.Point(856, 32)
        Me.UcfabMatrix0Key8.Name = "UcfabMatrix0Key8"
        Me.UcfabMatrix0Key8.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key8.TabIndex = 57
        Me.UcfabMatrix0Key8.Tag = "7"
        '
        'UcFABMatrix0Key7
        '
        Me.UcfabMatrix0Key7.Location = New System.Drawing.Point(744, 32)
        Me.UcfabMatrix0Key7.Name = "UcfabMatrix0Key7"
        Me.UcfabMatrix0Key7.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key7.TabIndex = 56
        Me.UcfabMatrix0Key7.Tag = "6"
        '
        'UcFABMatrix0Key6
        '
        Me.UcfabMatrix0Key6.Location = New System.Drawing.Point(632, 32)
        Me.UcfabMatrix0Key6.Name = "UcfabMatrix0Key6"
        Me.UcfabMatrix0Key6.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key6.TabIndex = 55
        Me.UcfabMatrix0Key6.Tag = "5"
        '
        'UcFABMatrix0Key5
        '
        Me.UcfabMatrix0Key5.Location = New System.Drawing.Point(520, 32)
        Me.UcfabMatrix0Key5.Name = "UcfabMatrix0Key5"
        Me.UcfabMatrix0Key5.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key5.TabIndex = 54
        Me.UcfabMatrix0Key5.Tag = "4"
        '
        'UcFABMatrix0Key4
        '
        Me.UcfabMatrix0Key4.Location = New System.Drawing.Point(408, 32)
        Me.UcfabMatrix0Key4.Name = "UcfabMatrix0Key4"
        Me.UcfabMatrix0Key4.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key4.TabIndex = 53
        Me.UcfabMatrix0Key4.Tag = "3"
        '
        'UcFABMatrix0Key3
        '
        Me.UcfabMatrix0Key3.Location = New System.Drawing.Point(296, 32)
        Me.UcfabMatrix0Key3.Name = "UcfabMatrix0Key3"
        Me.UcfabMatrix0Key3.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key3.TabIndex = 52
        Me.UcfabMatrix0Key3.Tag = "2"
        '
        'UcFABMatrix0Key2
        '
        Me.UcfabMatrix0Key2.Location = New System.Drawing.Point(184, 32)
        Me.UcfabMatrix0Key2.Name = "UcfabMatrix0Key2"
        Me.UcfabMatrix0Key2.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key2.TabIndex = 51
        Me.UcfabMatrix0Key2.Tag = "1"
        '
        'UcFABMatrix0Key1
        '
        Me.UcfabMatrix0Key1.Location = New System.Drawing.Point(72, 32)
        Me.UcfabMatrix0Key1.Name = "UcfabMatrix0Key1"
        Me.UcfabMatrix0Key1.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key1.TabIndex = 50
        Me.UcfabMatrix0Key1.Tag = "0"
        '
        'UcFABMatrix1Key145
        '
        Me.UcfabMatrix1Key145.Location = New System.Drawing.Point(856, 488)
        Me.UcfabMatrix1Key145.Name = "UcfabMatrix1Key145"
        Me.UcfabMatrix1Key145.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key145.TabIndex = 391
        Me.UcfabMatrix1Key145.Tag = "9F"
        '
        'UcFABMatrix1Key146
        '
        Me.UcfabMatrix1Key146.Location = New System.Drawing.Point(744, 488)
        Me.UcfabMatrix1Key146.Name = "UcfabMatrix1Key146"
        Me.UcfabMatrix1Key146.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key146.TabIndex = 390
        Me.UcfabMatrix1Key146.Tag = "9E"
        '
        'UcFABMatrix1Key147
        '
        Me.UcfabMatrix1Key147.Location = New System.Drawing.Point(632, 488)
        Me.UcfabMatrix1Key147.Name = "UcfabMatrix1Key147"
        Me.UcfabMatrix1Key147.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key147.TabIndex = 389
        Me.UcfabMatrix1Key147.Tag = "9D"
        '
        'UcFABMatrix1Key148
        '
        Me.UcfabMatrix1Key148.Location = New System.Drawing.Point(520, 488)
        Me.UcfabMatrix1Key148.Name = "UcfabMatrix1Key148"
        Me.UcfabMatrix1Key148.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key148.TabIndex = 388
        Me.UcfabMatrix1Key148.Tag = "9C"
        '
        'UcFABMatrix1Key149
        '
        Me.UcfabMatrix1Key149.Location = New System.Drawing.Point(408, 488)
        Me.UcfabMatrix1Key149.Name = "UcfabMatrix1Key149"
        Me.UcfabMatrix1Key149.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key149.TabIndex = 387
        Me.UcfabMatrix1Key149.Tag = "9B"
        '
        'UcFABMatrix1Key150
        '
        Me.UcfabMatrix1Key150.Location = New System.Drawing.Point(296, 488)
        Me.UcfabMatrix1Key150.Name = "UcfabMatrix1Key150"
        Me.UcfabMatrix1Key150.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key150.TabIndex = 386
        Me.UcfabMatrix1Key150.Tag = "9A"
        '
        'UcFABMatrix1Key151
        '
        Me.UcfabMatrix1Key151.Location = New System.Drawing.Point(184, 488)
        Me.UcfabMatrix1Key151.Name = "UcfabMatrix1Key151"
        Me.UcfabMatrix1Key151.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key151.TabIndex = 385
        Me.UcfabMatrix1Key151.Tag = "99"
        '
        'UcFABMatrix1Key152
        '
        Me.UcfabMatrix1Key152.Location = New System.Drawing.Point(72, 488)
        Me.UcfabMatrix1Key152.Name = "UcfabMatrix1Key152"
        Me.UcfabMatrix1Key152.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key152.TabIndex = 384
        Me.UcfabMatrix1Key152.Tag = "98"
        '
        'UcFABMatrix1Key153
        '
        Me.UcfabMatrix1Key153.Location = New System.Drawing.Point(856, 464)
        Me.UcfabMatrix1Key153.Name = "UcfabMatrix1Key153"
        Me.UcfabMatrix1Key153.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key153.TabIndex = 383
        Me.UcfabMatrix1Key153.Tag = "97"
        '
        'UcFABMatrix1Key154
        '
        Me.UcfabMatrix1Key154.Location = New System.Drawing.Point(744, 464)
        Me.UcfabMatrix1Key154.Name = "UcfabMatrix1Key154"
        Me.UcfabMatrix1Key154.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key154.TabIndex = 382
        Me.UcfabMatrix1Key154.Tag = "96"
        '
        'UcFABMatrix1Key155
        '
        Me.UcfabMatrix1Key155.Location = New System.Drawing.Point(632, 464)
        Me.UcfabMatrix1Key155.Name = "UcfabMatrix1Key155"
        Me.UcfabMatrix1Key155.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key155.TabIndex = 381
        Me.UcfabMatrix1Key155.Tag = "95"
        '
        'UcFABMatrix1Key156
        '
        Me.UcfabMatrix1Key156.Location = New System.Drawing.Point(520, 464)
        Me.UcfabMatrix1Key156.Name = "UcfabMatrix1Key156"
        Me.UcfabMatrix1Key156.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key156.TabIndex = 380
        Me.UcfabMatrix1Key156.Tag = "94"
        '
        'UcFABMatrix1Key157
        '
        Me.UcfabMatrix1Key157.Location = New System.Drawing.Point(408, 464)
        Me.UcfabMatrix1Key157.Name = "UcfabMatrix1Key157"
        Me.UcfabMatrix1Key157.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key157.TabIndex = 379
        Me.UcfabMatrix1Key157.Tag = "93"
        '
        'UcFABMatrix1Key158
        '
        Me.UcfabMatrix1Key158.Location = New System.Drawing.Point(296, 464)
        Me.UcfabMatrix1Key158.Name = "UcfabMatrix1Key158"
        Me.UcfabMatrix1Key158.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key158.TabIndex = 378
        Me.UcfabMatrix1Key158.Tag = "92"
        '
        'UcFABMatrix1Key159
        '
        Me.UcfabMatrix1Key159.Location = New System.Drawing.Point(184, 464)
        Me.UcfabMatrix1Key159.Name = "UcfabMatrix1Key159"
        Me.UcfabMatrix1Key159.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key159.TabIndex = 377
        Me.UcfabMatrix1Key159.Tag = "91"
        '
        'UcFABMatrix1Key160
        '
        Me.UcfabMatrix1Key160.Location = New System.Drawing.Point(72, 464)
        Me.UcfabMatrix1Key160.Name = "UcfabMatrix1Key160"
        Me.UcfabMatrix1Key160.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key160.TabIndex = 376
        Me.UcfabMatrix1Key160.Tag = "90"
        '
        'UcFABMatrix1Key137
        '
        Me.UcfabMatrix1Key137.Location = New System.Drawing.Point(856, 440)
        Me.UcfabMatrix1Key137.Name = "UcfabMatrix1Key137"
        Me.UcfabMatrix1Key137.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key137.TabIndex = 373
        Me.UcfabMatrix1Key137.Tag = "8F"
        '
        'UcFABMatrix1Key138
        '
        Me.UcfabMatrix1Key138.Location = New System.Drawing.Point(744, 440)
        Me.UcfabMatrix1Key138.Name = "UcfabMatrix1Key138"
        Me.UcfabMatrix1Key138.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key138.TabIndex = 372
        Me.UcfabMatrix1Key138.Tag = "8E"
        '
        'UcFABMatrix1Key139
        '
        Me.UcfabMatrix1Key139.Location = New System.Drawing.Point(632, 440)
        Me.UcfabMatrix1Key139.Name = "UcfabMatrix1Key139"
        Me.UcfabMatrix1Key139.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key139.TabIndex = 371
        Me.UcfabMatrix1Key139.Tag = "8D"
        '
        'UcFABMatrix1Key140
        '
        Me.UcfabMatrix1Key140.Location = New System.Drawing.Point(520, 440)
        Me.UcfabMatrix1Key140.Name = "UcfabMatrix1Key140"
        Me.UcfabMatrix1Key140.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key140.TabIndex = 370
        Me.UcfabMatrix1Key140.Tag = "8C"
        '
        'UcFABMatrix1Key141
        '
        Me.UcfabMatrix1Key141.Location = New System.Drawing.Point(408, 440)
        Me.UcfabMatrix1Key141.Name = "UcfabMatrix1Key141"
        Me.UcfabMatrix1Key141.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key141.TabIndex = 369
        Me.UcfabMatrix1Key141.Tag = "8B"
        '
        'UcFABMatrix1Key142
        '
        Me.UcfabMatrix1Key142.Location = New System.Drawing.Point(296, 440)
        Me.UcfabMatrix1Key142.Name = "UcfabMatrix1Key142"
        Me.UcfabMatrix1Key142.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key142.TabIndex = 368
        Me.UcfabMatrix1Key142.Tag = "8A"
        '
        'UcFABMatrix1Key143
        '
        Me.UcfabMatrix1Key143.Location = New System.Drawing.Point(184, 440)
        Me.UcfabMatrix1Key143.Name = "UcfabMatrix1Key143"
        Me.UcfabMatrix1Key143.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key143.TabIndex = 367
        Me.UcfabMatrix1Key143.Tag = "89"
        '
        'UcFABMatrix1Key144
        '
        Me.UcfabMatrix1Key144.Location = New System.Drawing.Point(72, 440)
        Me.UcfabMatrix1Key144.Name = "UcfabMatrix1Key144"
        Me.UcfabMatrix1Key144.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key144.TabIndex = 366
        Me.UcfabMatrix1Key144.Tag = "88"
        '
        'UcFABMatrix1Key129
        '
        Me.UcfabMatrix1Key129.Location = New System.Drawing.Point(856, 416)
        Me.UcfabMatrix1Key129.Name = "UcfabMatrix1Key129"
        Me.UcfabMatrix1Key129.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key129.TabIndex = 365
        Me.UcfabMatrix1Key129.Tag = "87"
        '
        'UcFABMatrix1Key130
        '
        Me.UcfabMatrix1Key130.Location = New System.Drawing.Point(744, 416)
        Me.UcfabMatrix1Key130.Name = "UcfabMatrix1Key130"
        Me.UcfabMatrix1Key130.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key130.TabIndex = 364
        Me.UcfabMatrix1Key130.Tag = "86"
        '
        'UcFABMatrix1Key131
        '
        Me.UcfabMatrix1Key131.Location = New System.Drawing.Point(632, 416)
        Me.UcfabMatrix1Key131.Name = "UcfabMatrix1Key131"
        Me.UcfabMatrix1Key131.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key131.TabIndex = 363
        Me.UcfabMatrix1Key131.Tag = "85"
        '
        'UcFABMatrix1Key132
        '
        Me.UcfabMatrix1Key132.Location = New System.Drawing.Point(520, 416)
        Me.UcfabMatrix1Key132.Name = "UcfabMatrix1Key132"
        Me.UcfabMatrix1Key132.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key132.TabIndex = 362
        Me.UcfabMatrix1Key132.Tag = "84"
        '
        'UcFABMatrix1Key133
        '
        Me.UcfabMatrix1Key133.Location = New System.Drawing.Point(408, 416)
        Me.UcfabMatrix1Key133.Name = "UcfabMatrix1Key133"
        Me.UcfabMatrix1Key133.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key133.TabIndex = 361
        Me.UcfabMatrix1Key133.Tag = "83"
        '
        'UcFABMatrix1Key134
        '
        Me.UcfabMatrix1Key134.Location = New System.Drawing.Point(296, 416)
        Me.UcfabMatrix1Key134.Name = "UcfabMatrix1Key134"
        Me.UcfabMatrix1Key134.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key134.TabIndex = 360
        Me.UcfabMatrix1Key134.Tag = "82"
        '
        'UcFABMatrix1Key135
        '
        Me.UcfabMatrix1Key135.Location = New System.Drawing.Point(184, 416)
        Me.UcfabMatrix1Key135.Name = "UcfabMatrix1Key135"
        Me.UcfabMatrix1Key135.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key135.TabIndex = 359
        Me.UcfabMatrix1Key135.Tag = "81"
        '
        'UcFABMatrix1Key136
        '
        Me.UcfabMatrix1Key136.Location = New System.Drawing.Point(72, 416)
        Me.UcfabMatrix1Key136.Name = "UcfabMatrix1Key136"
        Me.UcfabMatrix1Key136.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key136.TabIndex = 358
        Me.UcfabMatrix1Key136.Tag = "80"
        '
        'UcFABMatrix1Key121
        '
        Me.UcfabMatrix1Key121.Location = New System.Drawing.Point(856, 392)
        Me.UcfabMatrix1Key121.Name = "UcfabMatrix1Key121"
        Me.UcfabMatrix1Key121.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key121.TabIndex = 357
        Me.UcfabMatrix1Key121.Tag = "7F"
        '
        'UcFABMatrix1Key122
        '
        Me.UcfabMatrix1Key122.Location = New System.Drawing.Point(744, 392)
        Me.UcfabMatrix1Key122.Name = "UcfabMatrix1Key122"
        Me.UcfabMatrix1Key122.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key122.TabIndex = 356
        Me.UcfabMatrix1Key122.Tag = "7E"
        '
        'UcFABMatrix1Key123
        '
        Me.UcfabMatrix1Key123.Location = New System.Drawing.Point(632, 392)
        Me.UcfabMatrix1Key123.Name = "UcfabMatrix1Key123"
        Me.UcfabMatrix1Key123.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key123.TabIndex = 355
        Me.UcfabMatrix1Key123.Tag = "7D"
        '
        'UcFABMatrix1Key124
        '
        Me.UcfabMatrix1Key124.Location = New System.Drawing.Point(520, 392)
        Me.UcfabMatrix1Key124.Name = "UcfabMatrix1Key124"
        Me.UcfabMatrix1Key124.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key124.TabIndex = 354
        Me.UcfabMatrix1Key124.Tag = "7C"
        '
        'UcFABMatrix1Key125
        '
        Me.UcfabMatrix1Key125.Location = New System.Drawing.Point(408, 392)
        Me.UcfabMatrix1Key125.Name = "UcfabMatrix1Key125"
        Me.UcfabMatrix1Key125.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key125.TabIndex = 353
        Me.UcfabMatrix1Key125.Tag = "7B"
        '
        'UcFABMatrix1Key126
        '
        Me.UcfabMatrix1Key126.Location = New System.Drawing.Point(296, 392)
        Me.UcfabMatrix1Key126.Name = "UcfabMatrix1Key126"
        Me.UcfabMatrix1Key126.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key126.TabIndex = 352
        Me.UcfabMatrix1Key126.Tag = "7A"
        '
        'UcFABMatrix1Key127
        '
        Me.UcfabMatrix1Key127.Location = New System.Drawing.Point(184, 392)
        Me.UcfabMatrix1Key127.Name = "UcfabMatrix1Key127"
        Me.UcfabMatrix1Key127.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key127.TabIndex = 351
        Me.UcfabMatrix1Key127.Tag = "79"
        '
        'UcFABMatrix1Key128
        '
        Me.UcfabMatrix1Key128.Location = New System.Drawing.Point(72, 392)
        Me.UcfabMatrix1Key128.Name = "UcfabMatrix1Key128"
        Me.UcfabMatrix1Key128.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key128.TabIndex = 350
        Me.UcfabMatrix1Key128.Tag = "78"
        '
        'UcFABMatrix1Key113
        '
        Me.UcfabMatrix1Key113.Location = New System.Drawing.Point(856, 368)
        Me.UcfabMatrix1Key113.Name = "UcfabMatrix1Key113"
        Me.UcfabMatrix1Key113.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key113.TabIndex = 349
        Me.UcfabMatrix1Key113.Tag = "77"
        '
        'UcFABMatrix1Key114
        '
        Me.UcfabMatrix1Key114.Location = New System.Drawing.Point(744, 368)
        Me.UcfabMatrix1Key114.Name = "UcfabMatrix1Key114"
        Me.UcfabMatrix1Key114.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key114.TabIndex = 348
        Me.UcfabMatrix1Key114.Tag = "76"
        '
        'UcFABMatrix1Key115
        '
        Me.UcfabMatrix1Key115.Location = New System.Drawing.Point(632, 368)
        Me.UcfabMatrix1Key115.Name = "UcfabMatrix1Key115"
        Me.UcfabMatrix1Key115.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key115.TabIndex = 347
        Me.UcfabMatrix1Key115.Tag = "75"
        '
        'UcFABMatrix1Key116
        '
        Me.UcfabMatrix1Key116.Location = New System.Drawing.Point(520, 368)
        Me.UcfabMatrix1Key116.Name = "UcfabMatrix1Key116"
        Me.UcfabMatrix1Key116.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key116.TabIndex = 346
        Me.UcfabMatrix1Key116.Tag = "74"
        '
        'UcFABMatrix1Key117
        '
        Me.UcfabMatrix1Key117.Location = New System.Drawing.Point(408, 368)
        Me.UcfabMatrix1Key117.Name = "UcfabMatrix1Key117"
        Me.UcfabMatrix1Key117.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key117.TabIndex = 345
        Me.UcfabMatrix1Key117.Tag = "73"
        '
        'UcFABMatrix1Key118
        '
        Me.UcfabMatrix1Key118.Location = New System.Drawing.Point(296, 368)
        Me.UcfabMatrix1Key118.Name = "UcfabMatrix1Key118"
        Me.UcfabMatrix1Key118.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key118.TabIndex = 344
        Me.UcfabMatrix1Key118.Tag = "72"
        '
        'UcFABMatrix1Key119
        '
        Me.UcfabMatrix1Key119.Location = New System.Drawing.Point(184, 368)
        Me.UcfabMatrix1Key119.Name = "UcfabMatrix1Key119"
        Me.UcfabMatrix1Key119.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key119.TabIndex = 343
        Me.UcfabMatrix1Key119.Tag = "71"
        '
        'UcFABMatrix1Key120
        '
        Me.UcfabMatrix1Key120.Location = New System.Drawing.Point(72, 368)
        Me.UcfabMatrix1Key120.Name = "UcfabMatrix1Key120"
        Me.UcfabMatrix1Key120.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key120.TabIndex = 342
        Me.UcfabMatrix1Key120.Tag = "70"
        '
        'UcFABMatrix1Key105
        '
        Me.UcfabMatrix1Key105.Location = New System.Drawing.Point(856, 344)
        Me.UcfabMatrix1Key105.Name = "UcfabMatrix1Key105"
        Me.UcfabMatrix1Key105.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key105.TabIndex = 341
        Me.UcfabMatrix1Key105.Tag = "6F"
        '
        'UcFABMatrix1Key106
        '
        Me.UcfabMatrix1Key106.Location = New System.Drawing.Point(744, 344)
        Me.UcfabMatrix1Key106.Name = "UcfabMatrix1Key106"
        Me.UcfabMatrix1Key106.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key106.TabIndex = 340
        Me.UcfabMatrix1Key106.Tag = "6E"
        '
        'UcFABMatrix1Key107
        '
        Me.UcfabMatrix1Key107.Location = New System.Drawing.Point(632, 344)
        Me.UcfabMatrix1Key107.Name = "UcfabMatrix1Key107"
        Me.UcfabMatrix1Key107.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key107.TabIndex = 339
        Me.UcfabMatrix1Key107.Tag = "6D"
        '
        'UcFABMatrix1Key108
        '
        Me.UcfabMatrix1Key108.Location = New System.Drawing.Point(520, 344)
        Me.UcfabMatrix1Key108.Name = "UcfabMatrix1Key108"
        Me.UcfabMatrix1Key108.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key108.TabIndex = 338
        Me.UcfabMatrix1Key108.Tag = "6C"
        '
        'UcFABMatrix1Key109
        '
        Me.UcfabMatrix1Key109.Location = New System.Drawing.Point(408, 344)
        Me.UcfabMatrix1Key109.Name = "UcfabMatrix1Key109"
        Me.UcfabMatrix1Key109.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key109.TabIndex = 337
        Me.UcfabMatrix1Key109.Tag = "6B"
        '
        'UcFABMatrix1Key110
        '
        Me.UcfabMatrix1Key110.Location = New System.Drawing.Point(296, 344)
        Me.UcfabMatrix1Key110.Name = "UcfabMatrix1Key110"
        Me.UcfabMatrix1Key110.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key110.TabIndex = 336
        Me.UcfabMatrix1Key110.Tag = "6A"
        '
        'UcFABMatrix1Key111
        '
        Me.UcfabMatrix1Key111.Location = New System.Drawing.Point(184, 344)
        Me.UcfabMatrix1Key111.Name = "UcfabMatrix1Key111"
        Me.UcfabMatrix1Key111.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key111.TabIndex = 335
        Me.UcfabMatrix1Key111.Tag = "69"
        '
        'UcFABMatrix1Key112
        '
        Me.UcfabMatrix1Key112.Location = New System.Drawing.Point(72, 344)
        Me.UcfabMatrix1Key112.Name = "UcfabMatrix1Key112"
        Me.UcfabMatrix1Key112.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key112.TabIndex = 334
        Me.UcfabMatrix1Key112.Tag = "68"
        '
        'UcFABMatrix1Key97
        '
        Me.UcfabMatrix1Key97.Location = New System.Drawing.Point(856, 320)
        Me.UcfabMatrix1Key97.Name = "UcfabMatrix1Key97"
        Me.UcfabMatrix1Key97.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key97.TabIndex = 333
        Me.UcfabMatrix1Key97.Tag = "67"
        '
        'UcFABMatrix1Key98
        '
        Me.UcfabMatrix1Key98.Location = New System.Drawing.Point(744, 320)
        Me.UcfabMatrix1Key98.Name = "UcfabMatrix1Key98"
        Me.UcfabMatrix1Key98.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key98.TabIndex = 332
        Me.UcfabMatrix1Key98.Tag = "66"
        '
        'UcFABMatrix1Key99
        '
        Me.UcfabMatrix1Key99.Location = New System.Drawing.Point(632, 320)
        Me.UcfabMatrix1Key99.Name = "UcfabMatrix1Key99"
        Me.UcfabMatrix1Key99.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key99.TabIndex = 331
        Me.UcfabMatrix1Key99.Tag = "65"
        '
        'UcFABMatrix1Key100
        '
        Me.UcfabMatrix1Key100.Location = New System.Drawing.Point(520, 320)
        Me.UcfabMatrix1Key100.Name = "UcfabMatrix1Key100"
        Me.UcfabMatrix1Key100.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key100.TabIndex = 330
        Me.UcfabMatrix1Key100.Tag = "64"
        '
        'UcFABMatrix1Key101
        '
        Me.UcfabMatrix1Key101.Location = New System.Drawing.Point(408, 320)
        Me.UcfabMatrix1Key101.Name = "UcfabMatrix1Key101"
        Me.UcfabMatrix1Key101.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key101.TabIndex = 329
        Me.UcfabMatrix1Key101.Tag = "63"
        '
        'UcFABMatrix1Key102
        '
        Me.UcfabMatrix1Key102.Location = New System.Drawing.Point(296, 320)
        Me.UcfabMatrix1Key102.Name = "UcfabMatrix1Key102"
        Me.UcfabMatrix1Key102.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key102.TabIndex = 328
        Me.UcfabMatrix1Key102.Tag = "62"
        '
        'UcFABMatrix1Key103
        '
        Me.UcfabMatrix1Key103.Location = New System.Drawing.Point(184, 320)
        Me.UcfabMatrix1Key103.Name = "UcfabMatrix1Key103"
        Me.UcfabMatrix1Key103.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key103.TabIndex = 327
        Me.UcfabMatrix1Key103.Tag = "61"
        '
        'UcFABMatrix1Key104
        '
        Me.UcfabMatrix1Key104.Location = New System.Drawing.Point(72, 320)
        Me.UcfabMatrix1Key104.Name = "UcfabMatrix1Key104"
        Me.UcfabMatrix1Key104.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key104.TabIndex = 326
        Me.UcfabMatrix1Key104.Tag = "60"
        '
        'UcFABMatrix1Key89
        '
        Me.UcfabMatrix1Key89.Location = New System.Drawing.Point(856, 296)
        Me.UcfabMatrix1Key89.Name = "UcfabMatrix1Key89"
        Me.UcfabMatrix1Key89.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key89.TabIndex = 325
        Me.UcfabMatrix1Key89.Tag = "5F"
        '
        'UcFABMatrix1Key90
        '
        Me.UcfabMatrix1Key90.Location = New System.Drawing.Point(744, 296)
        Me.UcfabMatrix1Key90.Name = "UcfabMatrix1Key90"
        Me.UcfabMatrix1Key90.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key90.TabIndex = 324
        Me.UcfabMatrix1Key90.Tag = "5E"
        '
        'UcFABMatrix1Key91
        '
        Me.UcfabMatrix1Key91.Location = New System.Drawing.Point(632, 296)
        Me.UcfabMatrix1Key91.Name = "UcfabMatrix1Key91"
        Me.UcfabMatrix1Key91.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key91.TabIndex = 323
        Me.UcfabMatrix1Key91.Tag = "5D"
        '
        'UcFABMatrix1Key92
        '
        Me.UcfabMatrix1Key92.Location = New System.Drawing.Point(520, 296)
        Me.UcfabMatrix1Key92.Name = "UcfabMatrix1Key92"
        Me.UcfabMatrix1Key92.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key92.TabIndex = 322
        Me.UcfabMatrix1Key92.Tag = "5C"
        '
        'UcFABMatrix1Key93
        '
        Me.UcfabMatrix1Key93.Location = New System.Drawing.Point(408, 296)
        Me.UcfabMatrix1Key93.Name = "UcfabMatrix1Key93"
        Me.UcfabMatrix1Key93.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key93.TabIndex = 321
        Me.UcfabMatrix1Key93.Tag = "5B"
        '
        'UcFABMatrix1Key94
        '
        Me.UcfabMatrix1Key94.Location = New System.Drawing.Point(296, 296)
        Me.UcfabMatrix1Key94.Name = "UcfabMatrix1Key94"
        Me.UcfabMatrix1Key94.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key94.TabIndex = 320
        Me.UcfabMatrix1Key94.Tag = "5A"
        '
        'UcFABMatrix1Key95
        '
        Me.UcfabMatrix1Key95.Location = New System.Drawing.Point(184, 296)
        Me.UcfabMatrix1Key95.Name = "UcfabMatrix1Key95"
        Me.UcfabMatrix1Key95.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key95.TabIndex = 319
        Me.UcfabMatrix1Key95.Tag = "59"
        '
        'UcFABMatrix1Key96
        '
        Me.UcfabMatrix1Key96.Location = New System.Drawing.Point(72, 296)
        Me.UcfabMatrix1Key96.Name = "UcfabMatrix1Key96"
        Me.UcfabMatrix1Key96.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key96.TabIndex = 318
        Me.UcfabMatrix1Key96.Tag = "58"
        '
        'UcFABMatrix1Key81
        '
        Me.UcfabMatrix1Key81.Location = New System.Drawing.Point(856, 272)
        Me.UcfabMatrix1Key81.Name = "UcfabMatrix1Key81"
        Me.UcfabMatrix1Key81.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key81.TabIndex = 317
        Me.UcfabMatrix1Key81.Tag = "57"
        '
        'UcFABMatrix1Key82
        '
        Me.UcfabMatrix1Key82.Location = New System.Drawing.Point(744, 272)
        Me.UcfabMatrix1Key82.Name = "UcfabMatrix1Key82"
        Me.UcfabMatrix1Key82.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key82.TabIndex = 316
        Me.UcfabMatrix1Key82.Tag = "56"
        '
        'UcFABMatrix1Key83
        '
        Me.UcfabMatrix1Key83.Location = New System.Drawing.Point(632, 272)
        Me.UcfabMatrix1Key83.Name = "UcfabMatrix1Key83"
        Me.UcfabMatrix1Key83.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key83.TabIndex = 315
        Me.UcfabMatrix1Key83.Tag = "55"
        '
        'UcFABMatrix1Key84
        '
        Me.UcfabMatrix1Key84.Location = New System.Drawing.Point(520, 272)
        Me.UcfabMatrix1Key84.Name = "UcfabMatrix1Key84"
        Me.UcfabMatrix1Key84.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key84.TabIndex = 314
        Me.UcfabMatrix1Key84.Tag = "54"
        '
        'UcFABMatrix1Key85
        '
        Me.UcfabMatrix1Key85.Location = New System.Drawing.Point(408, 272)
        Me.UcfabMatrix1Key85.Name = "UcfabMatrix1Key85"
        Me.UcfabMatrix1Key85.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key85.TabIndex = 313
        Me.UcfabMatrix1Key85.Tag = "53"
        '
        'UcFABMatrix1Key86
        '
        Me.UcfabMatrix1Key86.Location = New System.Drawing.Point(296, 272)
        Me.UcfabMatrix1Key86.Name = "UcfabMatrix1Key86"
        Me.UcfabMatrix1Key86.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key86.TabIndex = 312
        Me.UcfabMatrix1Key86.Tag = "52"
        '
        'UcFABMatrix1Key87
        '
        Me.UcfabMatrix1Key87.Location = New System.Drawing.Point(184, 272)
        Me.UcfabMatrix1Key87.Name = "UcfabMatrix1Key87"
        Me.UcfabMatrix1Key87.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key87.TabIndex = 311
        Me.UcfabMatrix1Key87.Tag = "51"
        '
        'UcFABMatrix1Key88
        '
        Me.UcfabMatrix1Key88.Location = New System.Drawing.Point(72, 272)
        Me.UcfabMatrix1Key88.Name = "UcfabMatrix1Key88"
        Me.UcfabMatrix1Key88.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key88.TabIndex = 310
        Me.UcfabMatrix1Key88.Tag = "50"
        '
        'UcFABMatrix1Key73
        '
        Me.UcfabMatrix1Key73.Location = New System.Drawing.Point(856, 248)
        Me.UcfabMatrix1Key73.Name = "UcfabMatrix1Key73"
        Me.UcfabMatrix1Key73.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key73.TabIndex = 309
        Me.UcfabMatrix1Key73.Tag = "4F"
        '
        'UcFABMatrix1Key74
        '
        Me.UcfabMatrix1Key74.Location = New System.Drawing.Point(744, 248)
        Me.UcfabMatrix1Key74.Name = "UcfabMatrix1Key74"
        Me.UcfabMatrix1Key74.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key74.TabIndex = 308
        Me.UcfabMatrix1Key74.Tag = "4E"
        '
        'UcFABMatrix1Key75
        '
        Me.UcfabMatrix1Key75.Location = New System.Drawing.Point(632, 248)
        Me.UcfabMatrix1Key75.Name = "UcfabMatrix1Key75"
        Me.UcfabMatrix1Key75.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key75.TabIndex = 307
        Me.UcfabMatrix1Key75.Tag = "4D"
        '
        'UcFABMatrix1Key76
        '
        Me.UcfabMatrix1Key76.Location = New System.Drawing.Point(520, 248)
        Me.UcfabMatrix1Key76.Name = "UcfabMatrix1Key76"
        Me.UcfabMatrix1Key76.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key76.TabIndex = 306
        Me.UcfabMatrix1Key76.Tag = "4C"
        '
        'UcFABMatrix1Key77
        '
        Me.UcfabMatrix1Key77.Location = New System.Drawing.Point(408, 248)
        Me.UcfabMatrix1Key77.Name = "UcfabMatrix1Key77"
        Me.UcfabMatrix1Key77.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key77.TabIndex = 305
        Me.UcfabMatrix1Key77.Tag = "4B"
        '
        'UcFABMatrix1Key78
        '
        Me.UcfabMatrix1Key78.Location = New System.Drawing.Point(296, 248)
        Me.UcfabMatrix1Key78.Name = "UcfabMatrix1Key78"
        Me.UcfabMatrix1Key78.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key78.TabIndex = 304
        Me.UcfabMatrix1Key78.Tag = "4A"
        '
        'UcFABMatrix1Key79
        '
        Me.UcfabMatrix1Key79.Location = New System.Drawing.Point(184, 248)
        Me.UcfabMatrix1Key79.Name = "UcfabMatrix1Key79"
        Me.UcfabMatrix1Key79.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key79.TabIndex = 303
        Me.UcfabMatrix1Key79.Tag = "49"
        '
        'UcFABMatrix1Key80
        '
        Me.UcfabMatrix1Key80.Location = New System.Drawing.Point(72, 248)
        Me.UcfabMatrix1Key80.Name = "UcfabMatrix1Key80"
        Me.UcfabMatrix1Key80.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key80.TabIndex = 302
        Me.UcfabMatrix1Key80.Tag = "48"
        '
        'UcFABMatrix1Key65
        '
        Me.UcfabMatrix1Key65.Location = New System.Drawing.Point(856, 224)
        Me.UcfabMatrix1Key65.Name = "UcfabMatrix1Key65"
        Me.UcfabMatrix1Key65.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key65.TabIndex = 301
        Me.UcfabMatrix1Key65.Tag = "47"
        '
        'UcFABMatrix1Key66
        '
        Me.UcfabMatrix1Key66.Location = New System.Drawing.Point(744, 224)
        Me.UcfabMatrix1Key66.Name = "UcfabMatrix1Key66"
        Me.UcfabMatrix1Key66.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key66.TabIndex = 300
        Me.UcfabMatrix1Key66.Tag = "46"
        '
        'UcFABMatrix1Key67
        '
        Me.UcfabMatrix1Key67.Location = New System.Drawing.Point(632, 224)
        Me.UcfabMatrix1Key67.Name = "UcfabMatrix1Key67"
        Me.UcfabMatrix1Key67.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key67.TabIndex = 299
        Me.UcfabMatrix1Key67.Tag = "45"
        '
        'UcFABMatrix1Key68
        '
        Me.UcfabMatrix1Key68.Location = New System.Drawing.Point(520, 224)
        Me.UcfabMatrix1Key68.Name = "UcfabMatrix1Key68"
        Me.UcfabMatrix1Key68.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key68.TabIndex = 298
        Me.UcfabMatrix1Key68.Tag = "44"
        '
        'UcFABMatrix1Key69
        '
        Me.UcfabMatrix1Key69.Location = New System.Drawing.Point(408, 224)
        Me.UcfabMatrix1Key69.Name = "UcfabMatrix1Key69"
        Me.UcfabMatrix1Key69.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key69.TabIndex = 297
        Me.UcfabMatrix1Key69.Tag = "43"
        '
        'UcFABMatrix1Key70
        '
        Me.UcfabMatrix1Key70.Location = New System.Drawing.Point(296, 224)
        Me.UcfabMatrix1Key70.Name = "UcfabMatrix1Key70"
        Me.UcfabMatrix1Key70.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key70.TabIndex = 296
        Me.UcfabMatrix1Key70.Tag = "42"
        '
        'UcFABMatrix1Key71
        '
        Me.UcfabMatrix1Key71.Location = New System.Drawing.Point(184, 224)
        Me.UcfabMatrix1Key71.Name = "UcfabMatrix1Key71"
        Me.UcfabMatrix1Key71.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key71.TabIndex = 295
        Me.UcfabMatrix1Key71.Tag = "41"
        '
        'UcFABMatrix1Key72
        '
        Me.UcfabMatrix1Key72.Location = New System.Drawing.Point(72, 224)
        Me.UcfabMatrix1Key72.Name = "UcfabMatrix1Key72"
        Me.UcfabMatrix1Key72.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key72.TabIndex = 294
        Me.UcfabMatrix1Key72.Tag = "40"
        '
        'UcFABMatrix1Key57
        '
        Me.UcfabMatrix1Key57.Location = New System.Drawing.Point(856, 200)
        Me.UcfabMatrix1Key57.Name = "UcfabMatrix1Key57"
        Me.UcfabMatrix1Key57.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key57.TabIndex = 293
        Me.UcfabMatrix1Key57.Tag = "3F"
        '
        'UcFABMatrix1Key58
        '
        Me.UcfabMatrix1Key58.Location = New System.Drawing.Point(744, 200)
        Me.UcfabMatrix1Key58.Name = "UcfabMatrix1Key58"
        Me.UcfabMatrix1Key58.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key58.TabIndex = 292
        Me.UcfabMatrix1Key58.Tag = "3E"
        '
        'UcFABMatrix1Key59
        '
        Me.UcfabMatrix1Key59.Location = New System.Drawing.Point(632, 200)
        Me.UcfabMatrix1Key59.Name = "UcfabMatrix1Key59"
        Me.UcfabMatrix1Key59.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key59.TabIndex = 291
        Me.UcfabMatrix1Key59.Tag = "3D"
        '
        'UcFABMatrix1Key60
        '
        Me.UcfabMatrix1Key60.Location = New System.Drawing.Point(520, 200)
        Me.UcfabMatrix1Key60.Name = "UcfabMatrix1Key60"
        Me.UcfabMatrix1Key60.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key60.TabIndex = 290
        Me.UcfabMatrix1Key60.Tag = "3C"
        '
        'UcFABMatrix1Key61
        '
        Me.UcfabMatrix1Key61.Location = New System.Drawing.Point(408, 200)
        Me.UcfabMatrix1Key61.Name = "UcfabMatrix1Key61"
        Me.UcfabMatrix1Key61.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key61.TabIndex = 289
        Me.UcfabMatrix1Key61.Tag = "3B"
        '
        'UcFABMatrix1Key62
        '
        Me.UcfabMatrix1Key62.Location = New System.Drawing.Point(296, 200)
        Me.UcfabMatrix1Key62.Name = "UcfabMatrix1Key62"
        Me.UcfabMatrix1Key62.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key62.TabIndex = 288
        Me.UcfabMatrix1Key62.Tag = "3A"
        '
        'UcFABMatrix1Key63
        '
        Me.UcfabMatrix1Key63.Location = New System.Drawing.Point(184, 200)
        Me.UcfabMatrix1Key63.Name = "UcfabMatrix1Key63"
        Me.UcfabMatrix1Key63.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key63.TabIndex = 287
        Me.UcfabMatrix1Key63.Tag = "39"
        '
        'UcFABMatrix1Key64
        '
        Me.UcfabMatrix1Key64.Location = New System.Drawing.Point(72, 200)
        Me.UcfabMatrix1Key64.Name = "UcfabMatrix1Key64"
        Me.UcfabMatrix1Key64.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key64.TabIndex = 286
        Me.UcfabMatrix1Key64.Tag = "38"
        '
        'UcFABMatrix1Key49
        '
        Me.UcfabMatrix1Key49.Location = New System.Drawing.Point(856, 176)
        Me.UcfabMatrix1Key49.Name = "UcfabMatrix1Key49"
        Me.UcfabMatrix1Key49.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key49.TabIndex = 285
        Me.UcfabMatrix1Key49.Tag = "37"
        '
        'UcFABMatrix1Key50
        '
        Me.UcfabMatrix1Key50.Location = New System.Drawing.Point(744, 176)
        Me.UcfabMatrix1Key50.Name = "UcfabMatrix1Key50"
        Me.UcfabMatrix1Key50.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key50.TabIndex = 284
        Me.UcfabMatrix1Key50.Tag = "36"
        '
        'UcFABMatrix1Key51
        '
        Me.UcfabMatrix1Key51.Location = New System.Drawing.Point(632, 176)
        Me.UcfabMatrix1Key51.Name = "UcfabMatrix1Key51"
        Me.UcfabMatrix1Key51.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key51.TabIndex = 283
        Me.UcfabMatrix1Key51.Tag = "35"
        '
        'UcFABMatrix1Key52
        '
        Me.UcfabMatrix1Key52.Location = New System.Drawing.Point(520, 176)
        Me.UcfabMatrix1Key52.Name = "UcfabMatrix1Key52"
        Me.UcfabMatrix1Key52.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key52.TabIndex = 282
        Me.UcfabMatrix1Key52.Tag = "34"
        '
        'UcFABMatrix1Key53
        '
        Me.UcfabMatrix1Key53.Location = New System.Drawing.Point(408, 176)
        Me.UcfabMatrix1Key53.Name = "UcfabMatrix1Key53"
        Me.UcfabMatrix1Key53.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key53.TabIndex = 281
        Me.UcfabMatrix1Key53.Tag = "33"
        '
        'UcFABMatrix1Key54
        '
        Me.UcfabMatrix1Key54.Location = New System.Drawing.Point(296, 176)
        Me.UcfabMatrix1Key54.Name = "UcfabMatrix1Key54"
        Me.UcfabMatrix1Key54.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key54.TabIndex = 280
        Me.UcfabMatrix1Key54.Tag = "32"
        '
        'UcFABMatrix1Key55
        '
        Me.UcfabMatrix1Key55.Location = New System.Drawing.Point(184, 176)
        Me.UcfabMatrix1Key55.Name = "UcfabMatrix1Key55"
        Me.UcfabMatrix1Key55.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key55.TabIndex = 279
        Me.UcfabMatrix1Key55.Tag = "31"
        '
        'UcFABMatrix1Key56
        '
        Me.UcfabMatrix1Key56.Location = New System.Drawing.Point(72, 176)
        Me.UcfabMatrix1Key56.Name = "UcfabMatrix1Key56"
        Me.UcfabMatrix1Key56.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key56.TabIndex = 278
        Me.UcfabMatrix1Key56.Tag = "30"
        '
        'UcFABMatrix1Key41
        '
        Me.UcfabMatrix1Key41.Location = New System.Drawing.Point(856, 152)
        Me.UcfabMatrix1Key41.Name = "UcfabMatrix1Key41"
        Me.UcfabMatrix1Key41.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key41.TabIndex = 277
        Me.UcfabMatrix1Key41.Tag = "2F"
        '
        'UcFABMatrix1Key42
        '
        Me.UcfabMatrix1Key42.Location = New System.Drawing.Point(744, 152)
        Me.UcfabMatrix1Key42.Name = "UcfabMatrix1Key42"
        Me.UcfabMatrix1Key42.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key42.TabIndex = 276
        Me.UcfabMatrix1Key42.Tag = "2E"
        '
        'UcFABMatrix1Key43
        '
        Me.UcfabMatrix1Key43.Location = New System.Drawing.Point(632, 152)
        Me.UcfabMatrix1Key43.Name = "UcfabMatrix1Key43"
        Me.UcfabMatrix1Key43.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key43.TabIndex = 275
        Me.UcfabMatrix1Key43.Tag = "2D"
        '
        'UcFABMatrix1Key44
        '
        Me.UcfabMatrix1Key44.Location = New System.Drawing.Point(520, 152)
        Me.UcfabMatrix1Key44.Name = "UcfabMatrix1Key44"
        Me.UcfabMatrix1Key44.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key44.TabIndex = 274
        Me.UcfabMatrix1Key44.Tag = "2C"
        '
        'UcFABMatrix1Key45
        '
        Me.UcfabMatrix1Key45.Location = New System.Drawing.Point(408, 152)
        Me.UcfabMatrix1Key45.Name = "UcfabMatrix1Key45"
        Me.UcfabMatrix1Key45.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key45.TabIndex = 273
        Me.UcfabMatrix1Key45.Tag = "2B"
        '
        'UcFABMatrix1Key46
        '
        Me.UcfabMatrix1Key46.Location = New System.Drawing.Point(296, 152)
        Me.UcfabMatrix1Key46.Name = "UcfabMatrix1Key46"
        Me.UcfabMatrix1Key46.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key46.TabIndex = 272
        Me.UcfabMatrix1Key46.Tag = "2A"
        '
        'UcFABMatrix1Key47
        '
        Me.UcfabMatrix1Key47.Location = New System.Drawing.Point(184, 152)
        Me.UcfabMatrix1Key47.Name = "UcfabMatrix1Key47"
        Me.UcfabMatrix1Key47.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key47.TabIndex = 271
        Me.UcfabMatrix1Key47.Tag = "29"
        '
        'UcFABMatrix1Key48
        '
        Me.UcfabMatrix1Key48.Location = New System.Drawing.Point(72, 152)
        Me.UcfabMatrix1Key48.Name = "UcfabMatrix1Key48"
        Me.UcfabMatrix1Key48.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key48.TabIndex = 270
        Me.UcfabMatrix1Key48.Tag = "28"
        '
        'UcFABMatrix1Key33
        '
        Me.UcfabMatrix1Key33.Location = New System.Drawing.Point(856, 128)
        Me.UcfabMatrix1Key33.Name = "UcfabMatrix1Key33"
        Me.UcfabMatrix1Key33.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key33.TabIndex = 269
        Me.UcfabMatrix1Key33.Tag = "27"
        '
        'UcFABMatrix1Key34
        '
        Me.UcfabMatrix1Key34.Location = New System.Drawing.Point(744, 128)
        Me.UcfabMatrix1Key34.Name = "UcfabMatrix1Key34"
        Me.UcfabMatrix1Key34.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key34.TabIndex = 268
        Me.UcfabMatrix1Key34.Tag = "26"
        '
        'UcFABMatrix1Key35
        '
        Me.UcfabMatrix1Key35.Location = New System.Drawing.Point(632, 128)
        Me.UcfabMatrix1Key35.Name = "UcfabMatrix1Key35"
        Me.UcfabMatrix1Key35.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key35.TabIndex = 267
        Me.UcfabMatrix1Key35.Tag = "25"
        '
        'UcFABMatrix1Key36
        '
        Me.UcfabMatrix1Key36.Location = New System.Drawing.Point(520, 128)
        Me.UcfabMatrix1Key36.Name = "UcfabMatrix1Key36"
        Me.UcfabMatrix1Key36.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key36.TabIndex = 266
        Me.UcfabMatrix1Key36.Tag = "24"
        '
        'UcFABMatrix1Key37
        '
        Me.UcfabMatrix1Key37.Location = New System.Drawing.Point(408, 128)
        Me.UcfabMatrix1Key37.Name = "UcfabMatrix1Key37"
        Me.UcfabMatrix1Key37.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key37.TabIndex = 265
        Me.UcfabMatrix1Key37.Tag = "23"
        '
        'UcFABMatrix1Key38
        '
        Me.UcfabMatrix1Key38.Location = New System.Drawing.Point(296, 128)
        Me.UcfabMatrix1Key38.Name = "UcfabMatrix1Key38"
        Me.UcfabMatrix1Key38.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key38.TabIndex = 264
        Me.UcfabMatrix1Key38.Tag = "22"
        '
        'UcFABMatrix1Key39
        '
        Me.UcfabMatrix1Key39.Location = New System.Drawing.Point(184, 128)
        Me.UcfabMatrix1Key39.Name = "UcfabMatrix1Key39"
        Me.UcfabMatrix1Key39.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key39.TabIndex = 263
        Me.UcfabMatrix1Key39.Tag = "21"
        '
        'UcFABMatrix1Key40
        '
        Me.UcfabMatrix1Key40.Location = New System.Drawing.Point(72, 128)
        Me.UcfabMatrix1Key40.Name = "UcfabMatrix1Key40"
        Me.UcfabMatrix1Key40.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key40.TabIndex = 262
        Me.UcfabMatrix1Key40.Tag = "20"
        '
        'UcFABMatrix1Key25
        '
        Me.UcfabMatrix1Key25.Location = New System.Drawing.Point(856, 104)
        Me.UcfabMatrix1Key25.Name = "UcfabMatrix1Key25"
        Me.UcfabMatrix1Key25.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key25.TabIndex = 261
        Me.UcfabMatrix1Key25.Tag = "1F"
        '
        'UcFABMatrix1Key26
        '
        Me.UcfabMatrix1Key26.Location = New System.Drawing.Point(744, 104)
        Me.UcfabMatrix1Key26.Name = "UcfabMatrix1Key26"
        Me.UcfabMatrix1Key26.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key26.TabIndex = 260
        Me.UcfabMatrix1Key26.Tag = "1E"
        '
        'UcFABMatrix1Key27
        '
        Me.UcfabMatrix1Key27.Location = New System.Drawing.Point(632, 104)
        Me.UcfabMatrix1Key27.Name = "UcfabMatrix1Key27"
        Me.UcfabMatrix1Key27.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key27.TabIndex = 259
        Me.UcfabMatrix1Key27.Tag = "1D"
        '
        'UcFABMatrix1Key28
        '
        Me.UcfabMatrix1Key28.Location = New System.Drawing.Point(520, 104)
        Me.UcfabMatrix1Key28.Name = "UcfabMatrix1Key28"
        Me.UcfabMatrix1Key28.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key28.TabIndex = 258
        Me.UcfabMatrix1Key28.Tag = "1C"
        '
        'UcFABMatrix1Key29
        '
        Me.UcfabMatrix1Key29.Location = New System.Drawing.Point(408, 104)
        Me.UcfabMatrix1Key29.Name = "UcfabMatrix1Key29"
        Me.UcfabMatrix1Key29.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key29.TabIndex = 257
        Me.UcfabMatrix1Key29.Tag = "1B"
        '
        'UcFABMatrix1Key30
        '
        Me.UcfabMatrix1Key30.Location = New System.Drawing.Point(296, 104)
        Me.UcfabMatrix1Key30.Name = "UcfabMatrix1Key30"
        Me.UcfabMatrix1Key30.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key30.TabIndex = 256
        Me.UcfabMatrix1Key30.Tag = "1A"
        '
        'UcFABMatrix1Key31
        '
        Me.UcfabMatrix1Key31.Location = New System.Drawing.Point(184, 104)
        Me.UcfabMatrix1Key31.Name = "UcfabMatrix1Key31"
        Me.UcfabMatrix1Key31.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key31.TabIndex = 255
        Me.UcfabMatrix1Key31.Tag = "19"
        '
        'UcFABMatrix1Key32
        '
        Me.UcfabMatrix1Key32.Location = New System.Drawing.Point(72, 104)
        Me.UcfabMatrix1Key32.Name = "UcfabMatrix1Key32"
        Me.UcfabMatrix1Key32.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key32.TabIndex = 254
        Me.UcfabMatrix1Key32.Tag = "18"
        '
        'UcFABMatrix1Key17
        '
        Me.UcfabMatrix1Key17.Location = New System.Drawing.Point(856, 80)
        Me.UcfabMatrix1Key17.Name = "UcfabMatrix1Key17"
        Me.UcfabMatrix1Key17.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key17.TabIndex = 253
        Me.UcfabMatrix1Key17.Tag = "17"
        '
        'UcFABMatrix1Key18
        '
        Me.UcfabMatrix1Key18.Location = New System.Drawing.Point(744, 80)
        Me.UcfabMatrix1Key18.Name = "UcfabMatrix1Key18"
        Me.UcfabMatrix1Key18.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key18.TabIndex = 252
        Me.UcfabMatrix1Key18.Tag = "16"
        '
        'UcFABMatrix1Key19
        '
        Me.UcfabMatrix1Key19.Location = New System.Drawing.Point(632, 80)
        Me.UcfabMatrix1Key19.Name = "UcfabMatrix1Key19"
        Me.UcfabMatrix1Key19.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key19.TabIndex = 251
        Me.UcfabMatrix1Key19.Tag = "15"
        '
        'UcFABMatrix1Key20
        '
        Me.UcfabMatrix1Key20.Location = New System.Drawing.Point(520, 80)
        Me.UcfabMatrix1Key20.Name = "UcfabMatrix1Key20"
        Me.UcfabMatrix1Key20.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key20.TabIndex = 250
        Me.UcfabMatrix1Key20.Tag = "14"
        '
        'UcFABMatrix1Key21
        '
        Me.UcfabMatrix1Key21.Location = New System.Drawing.Point(408, 80)
        Me.UcfabMatrix1Key21.Name = "UcfabMatrix1Key21"
        Me.UcfabMatrix1Key21.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key21.TabIndex = 249
        Me.UcfabMatrix1Key21.Tag = "13"
        '
        'UcFABMatrix1Key22
        '
        Me.UcfabMatrix1Key22.Location = New System.Drawing.Point(296, 80)
        Me.UcfabMatrix1Key22.Name = "UcfabMatrix1Key22"
        Me.UcfabMatrix1Key22.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key22.TabIndex = 248
        Me.UcfabMatrix1Key22.Tag = "12"
        '
        'UcFABMatrix1Key23
        '
        Me.UcfabMatrix1Key23.Location = New System.Drawing.Point(184, 80)
        Me.UcfabMatrix1Key23.Name = "UcfabMatrix1Key23"
        Me.UcfabMatrix1Key23.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key23.TabIndex = 247
        Me.UcfabMatrix1Key23.Tag = "11"
        '
        'UcFABMatrix1Key24
        '
        Me.UcfabMatrix1Key24.Location = New System.Drawing.Point(72, 80)
        Me.UcfabMatrix1Key24.Name = "UcfabMatrix1Key24"
        Me.UcfabMatrix1Key24.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key24.TabIndex = 246
        Me.UcfabMatrix1Key24.Tag = "10"
        '
        'UcFABMatrix1Key9
        '
        Me.UcfabMatrix1Key9.Location = New System.Drawing.Point(856, 56)
        Me.UcfabMatrix1Key9.Name = "UcfabMatrix1Key9"
        Me.UcfabMatrix1Key9.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key9.TabIndex = 245
        Me.UcfabMatrix1Key9.Tag = "F"
        '
        'UcFABMatrix1Key10
        '
        Me.UcfabMatrix1Key10.Location = New System.Drawing.Point(744, 56)
        Me.UcfabMatrix1Key10.Name = "UcfabMatrix1Key10"
        Me.UcfabMatrix1Key10.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key10.TabIndex = 244
        Me.UcfabMatrix1Key10.Tag = "E"
        '
        'UcFABMatrix1Key11
        '
        Me.UcfabMatrix1Key11.Location = New System.Drawing.Point(632, 56)
        Me.UcfabMatrix1Key11.Name = "UcfabMatrix1Key11"
        Me.UcfabMatrix1Key11.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key11.TabIndex = 243
        Me.UcfabMatrix1Key11.Tag = "D"
        '
        'UcFABMatrix1Key12
        '
        Me.UcfabMatrix1Key12.Location = New System.Drawing.Point(520, 56)
        Me.UcfabMatrix1Key12.Name = "UcfabMatrix1Key12"
        Me.UcfabMatrix1Key12.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key12.TabIndex = 242
        Me.UcfabMatrix1Key12.Tag = "C"
        '
        'UcFABMatrix1Key13
        '
        Me.UcfabMatrix1Key13.Location = New System.Drawing.Point(408, 56)
        Me.UcfabMatrix1Key13.Name = "UcfabMatrix1Key13"
        Me.UcfabMatrix1Key13.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key13.TabIndex = 241
        Me.UcfabMatrix1Key13.Tag = "B"
        '
        'UcFABMatrix1Key14
        '
        Me.UcfabMatrix1Key14.Location = New System.Drawing.Point(296, 56)
        Me.UcfabMatrix1Key14.Name = "UcfabMatrix1Key14"
        Me.UcfabMatrix1Key14.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key14.TabIndex = 240
        Me.UcfabMatrix1Key14.Tag = "A"
        '
        'UcFABMatrix1Key15
        '
        Me.UcfabMatrix1Key15.Location = New System.Drawing.Point(184, 56)
        Me.UcfabMatrix1Key15.Name = "UcfabMatrix1Key15"
        Me.UcfabMatrix1Key15.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key15.TabIndex = 239
        Me.UcfabMatrix1Key15.Tag = "9"
        '
        'UcFABMatrix1Key16
        '
        Me.UcfabMatrix1Key16.Location = New System.Drawing.Point(72, 56)
        Me.UcfabMatrix1Key16.Name = "UcfabMatrix1Key16"
        Me.UcfabMatrix1Key16.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key16.TabIndex = 238
        Me.UcfabMatrix1Key16.Tag = "8"
        '
        'UcFABMatrix1Key8
        '
        Me.UcfabMatrix1Key8.Location = New System.Drawing.Point(856, 32)
        Me.UcfabMatrix1Key8.Name = "UcfabMatrix1Key8"
        Me.UcfabMatrix1Key8.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key8.TabIndex = 237
        Me.UcfabMatrix1Key8.Tag = "7"
        '
        'UcFABMatrix1Key7
        '
        Me.UcfabMatrix1Key7.Location = New System.Drawing.Point(744, 32)
        Me.UcfabMatrix1Key7.Name = "UcfabMatrix1Key7"
        Me.UcfabMatrix1Key7.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key7.TabIndex = 236
        Me.UcfabMatrix1Key7.Tag = "6"
        '
        'UcFABMatrix1Key6
        '
        Me.UcfabMatrix1Key6.Location = New System.Drawing.Point(632, 32)
        Me.UcfabMatrix1Key6.Name = "UcfabMatrix1Key6"
        Me.UcfabMatrix1Key6.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key6.TabIndex = 235
        Me.UcfabMatrix1Key6.Tag = "5"
        '
        'UcFABMatrix1Key5
        '
        Me.UcfabMatrix1Key5.Location = New System.Drawing.Point(520, 32)
        Me.UcfabMatrix1Key5.Name = "UcfabMatrix1Key5"
        Me.UcfabMatrix1Key5.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key5.TabIndex = 234
        Me.UcfabMatrix1Key5.Tag = "4"
        '
        'UcFABMatrix1Key4
        '
        Me.UcfabMatrix1Key4.Location = New System.Drawing.Point(408, 32)
        Me.UcfabMatrix1Key4.Name = "UcfabMatrix1Key4"
        Me.UcfabMatrix1Key4.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key4.TabIndex = 233
        Me.UcfabMatrix1Key4.Tag = "3"
        '
        'UcFABMatrix1Key3
        '
        Me.UcfabMatrix1Key3.Location = New System.Drawing.Point(296, 32)
        Me.UcfabMatrix1Key3.Name = "UcfabMatrix1Key3"
        Me.UcfabMatrix1Key3.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key3.TabIndex = 232
        Me.UcfabMatrix1Key3.Tag = "2"
        '
        'UcFABMatrix1Key2
        '
        Me.UcfabMatrix1Key2.Location = New System.Drawing.Point(184, 32)
        Me.UcfabMatrix1Key2.Name = "UcfabMatrix1Key2"
        Me.UcfabMatrix1Key2.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key2.TabIndex = 231
        Me.UcfabMatrix1Key2.Tag = "1"
        '
        'UcFABMatrix1Key1
        '
        Me.UcfabMatrix1Key1.Location = New System.Drawing.Point(72, 32)
        Me.UcfabMatrix1Key1.Name = "UcfabMatrix1Key1"
        Me.UcfabMatrix1Key1.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key1.TabIndex = 230
        Me.UcfabMatrix1Key1.Tag = "0"

    End Sub

#End Region


End Class
