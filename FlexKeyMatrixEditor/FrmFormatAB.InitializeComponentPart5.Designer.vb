Partial Class FrmFormatAB
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Label127.Size = New System.Drawing.Size(48, 23)
        Label127.TabIndex = 228
        Label127.Text = "C16"
        Label127.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label128
        '
        Label128.BackColor = System.Drawing.Color.Transparent
        Label128.Location = New System.Drawing.Point(8, 392)
        Label128.Name = "Label128"
        Label128.Size = New System.Drawing.Size(48, 23)
        Label128.TabIndex = 227
        Label128.Text = "C15"
        Label128.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label129
        '
        Label129.BackColor = System.Drawing.Color.Transparent
        Label129.Location = New System.Drawing.Point(8, 368)
        Label129.Name = "Label129"
        Label129.Size = New System.Drawing.Size(48, 23)
        Label129.TabIndex = 226
        Label129.Text = "C14"
        Label129.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label130
        '
        Label130.BackColor = System.Drawing.Color.Transparent
        Label130.Location = New System.Drawing.Point(8, 344)
        Label130.Name = "Label130"
        Label130.Size = New System.Drawing.Size(48, 23)
        Label130.TabIndex = 225
        Label130.Text = "C13"
        Label130.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label131
        '
        Label131.BackColor = System.Drawing.Color.Transparent
        Label131.Location = New System.Drawing.Point(8, 320)
        Label131.Name = "Label131"
        Label131.Size = New System.Drawing.Size(48, 23)
        Label131.TabIndex = 224
        Label131.Text = "C12"
        Label131.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label132
        '
        Label132.BackColor = System.Drawing.Color.Transparent
        Label132.Location = New System.Drawing.Point(8, 296)
        Label132.Name = "Label132"
        Label132.Size = New System.Drawing.Size(48, 23)
        Label132.TabIndex = 223
        Label132.Text = "C11"
        Label132.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label133
        '
        Label133.BackColor = System.Drawing.Color.Transparent
        Label133.Location = New System.Drawing.Point(8, 272)
        Label133.Name = "Label133"
        Label133.Size = New System.Drawing.Size(48, 23)
        Label133.TabIndex = 222
        Label133.Text = "C10"
        Label133.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label134
        '
        Label134.BackColor = System.Drawing.Color.Transparent
        Label134.Location = New System.Drawing.Point(8, 248)
        Label134.Name = "Label134"
        Label134.Size = New System.Drawing.Size(48, 23)
        Label134.TabIndex = 221
        Label134.Text = "C9"
        Label134.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label135
        '
        Label135.BackColor = System.Drawing.Color.Transparent
        Label135.Location = New System.Drawing.Point(8, 224)
        Label135.Name = "Label135"
        Label135.Size = New System.Drawing.Size(48, 23)
        Label135.TabIndex = 220
        Label135.Text = "C8"
        Label135.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label136
        '
        Label136.BackColor = System.Drawing.Color.Transparent
        Label136.Location = New System.Drawing.Point(8, 200)
        Label136.Name = "Label136"
        Label136.Size = New System.Drawing.Size(48, 23)
        Label136.TabIndex = 219
        Label136.Text = "C7"
        Label136.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label137
        '
        Label137.BackColor = System.Drawing.Color.Transparent
        Label137.Location = New System.Drawing.Point(8, 176)
        Label137.Name = "Label137"
        Label137.Size = New System.Drawing.Size(48, 23)
        Label137.TabIndex = 218
        Label137.Text = "C6"
        Label137.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label138
        '
        Label138.BackColor = System.Drawing.Color.Transparent
        Label138.Location = New System.Drawing.Point(8, 152)
        Label138.Name = "Label138"
        Label138.Size = New System.Drawing.Size(48, 23)
        Label138.TabIndex = 217
        Label138.Text = "C5"
        Label138.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label139
        '
        Label139.BackColor = System.Drawing.Color.Transparent
        Label139.Location = New System.Drawing.Point(8, 128)
        Label139.Name = "Label139"
        Label139.Size = New System.Drawing.Size(48, 23)
        Label139.TabIndex = 216
        Label139.Text = "C4"
        Label139.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label140
        '
        Label140.BackColor = System.Drawing.Color.Transparent
        Label140.Location = New System.Drawing.Point(8, 104)
        Label140.Name = "Label140"
        Label140.Size = New System.Drawing.Size(48, 23)
        Label140.TabIndex = 215
        Label140.Text = "C3"
        Label140.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label141
        '
        Label141.BackColor = System.Drawing.Color.Transparent
        Label141.Location = New System.Drawing.Point(8, 80)
        Label141.Name = "Label141"
        Label141.Size = New System.Drawing.Size(48, 23)
        Label141.TabIndex = 214
        Label141.Text = "C2"
        Label141.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label142
        '
        Label142.BackColor = System.Drawing.Color.Transparent
        Label142.Location = New System.Drawing.Point(8, 56)
        Label142.Name = "Label142"
        Label142.Size = New System.Drawing.Size(48, 23)
        Label142.TabIndex = 213
        Label142.Text = "C1"
        Label142.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label143
        '
        Label143.BackColor = System.Drawing.Color.Transparent
        Label143.Location = New System.Drawing.Point(8, 32)
        Label143.Name = "Label143"
        Label143.Size = New System.Drawing.Size(48, 23)
        Label143.TabIndex = 212
        Label143.Text = "C0"
        Label143.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label118
        '
        Label118.BackColor = System.Drawing.Color.Transparent
        Label118.Location = New System.Drawing.Point(856, 8)
        Label118.Name = "Label118"
        Label118.Size = New System.Drawing.Size(56, 23)
        Label118.TabIndex = 57
        Label118.Text = "R7"
        Label118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label119
        '
        Label119.BackColor = System.Drawing.Color.Transparent
        Label119.Location = New System.Drawing.Point(744, 8)
        Label119.Name = "Label119"
        Label119.Size = New System.Drawing.Size(56, 23)
        Label119.TabIndex = 56
        Label119.Text = "R6"
        Label119.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label120
        '
        Label120.BackColor = System.Drawing.Color.Transparent
        Label120.Location = New System.Drawing.Point(632, 8)
        Label120.Name = "Label120"
        Label120.Size = New System.Drawing.Size(56, 23)
        Label120.TabIndex = 55
        Label120.Text = "R5"
        Label120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label121
        '
        Label121.BackColor = System.Drawing.Color.Transparent
        Label121.Location = New System.Drawing.Point(520, 8)
        Label121.Name = "Label121"
        Label121.Size = New System.Drawing.Size(56, 23)
        Label121.TabIndex = 54
        Label121.Text = "R4"
        Label121.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label122
        '
        Label122.BackColor = System.Drawing.Color.Transparent
        Label122.Location = New System.Drawing.Point(408, 8)
        Label122.Name = "Label122"
        Label122.Size = New System.Drawing.Size(56, 23)
        Label122.TabIndex = 53
        Label122.Text = "R3"
        Label122.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label123
        '
        Label123.BackColor = System.Drawing.Color.Transparent
        Label123.Location = New System.Drawing.Point(296, 8)
        Label123.Name = "Label123"
        Label123.Size = New System.Drawing.Size(56, 23)
        Label123.TabIndex = 52
        Label123.Text = "R2"
        Label123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label124
        '
        Label124.BackColor = System.Drawing.Color.Transparent
        Label124.Location = New System.Drawing.Point(184, 8)
        Label124.Name = "Label124"
        Label124.Size = New System.Drawing.Size(56, 23)
        Label124.TabIndex = 51
        Label124.Text = "R1"
        Label124.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label125
        '
        Label125.BackColor = System.Drawing.Color.Transparent
        Label125.Location = New System.Drawing.Point(72, 8)
        Label125.Name = "Label125"
        Label125.Size = New System.Drawing.Size(56, 23)
        Label125.TabIndex = 50
        Label125.Text = "R0"
        Label125.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UcfabMatrix1Key145
        '
        UcfabMatrix1Key145.Location = New System.Drawing.Point(856, 488)
        UcfabMatrix1Key145.Name = "UcfabMatrix1Key145"
        UcfabMatrix1Key145.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key145.TabIndex = 391
        UcfabMatrix1Key145.Tag = "9F"
        UcfabMatrix1Key145.Visible = False
        '
        'UcfabMatrix1Key146
        '
        UcfabMatrix1Key146.Location = New System.Drawing.Point(744, 488)
        UcfabMatrix1Key146.Name = "UcfabMatrix1Key146"
        UcfabMatrix1Key146.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key146.TabIndex = 390
        UcfabMatrix1Key146.Tag = "9E"
        UcfabMatrix1Key146.Visible = False
        '
        'UcfabMatrix1Key147
        '
        UcfabMatrix1Key147.Location = New System.Drawing.Point(632, 488)
        UcfabMatrix1Key147.Name = "UcfabMatrix1Key147"
        UcfabMatrix1Key147.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key147.TabIndex = 389
        UcfabMatrix1Key147.Tag = "9D"
        UcfabMatrix1Key147.Visible = False
        '
        'UcfabMatrix1Key148
        '
        UcfabMatrix1Key148.Location = New System.Drawing.Point(520, 488)
        UcfabMatrix1Key148.Name = "UcfabMatrix1Key148"
        UcfabMatrix1Key148.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key148.TabIndex = 388
        UcfabMatrix1Key148.Tag = "9C"
        UcfabMatrix1Key148.Visible = False
        '
        'UcfabMatrix1Key149
        '
        UcfabMatrix1Key149.Location = New System.Drawing.Point(408, 488)
        UcfabMatrix1Key149.Name = "UcfabMatrix1Key149"
        UcfabMatrix1Key149.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key149.TabIndex = 387
        UcfabMatrix1Key149.Tag = "9B"
        UcfabMatrix1Key149.Visible = False
        '
        'UcfabMatrix1Key150
        '
        UcfabMatrix1Key150.Location = New System.Drawing.Point(296, 488)
        UcfabMatrix1Key150.Name = "UcfabMatrix1Key150"
        UcfabMatrix1Key150.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key150.TabIndex = 386
        UcfabMatrix1Key150.Tag = "9A"
        UcfabMatrix1Key150.Visible = False
        '
        'UcfabMatrix1Key151
        '
        UcfabMatrix1Key151.Location = New System.Drawing.Point(184, 488)
        UcfabMatrix1Key151.Name = "UcfabMatrix1Key151"
        UcfabMatrix1Key151.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key151.TabIndex = 385
        UcfabMatrix1Key151.Tag = "99"
        UcfabMatrix1Key151.Visible = False
        '
        'UcfabMatrix1Key152
        '
        UcfabMatrix1Key152.Location = New System.Drawing.Point(72, 488)
        UcfabMatrix1Key152.Name = "UcfabMatrix1Key152"
        UcfabMatrix1Key152.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key152.TabIndex = 384
        UcfabMatrix1Key152.Tag = "98"
        UcfabMatrix1Key152.Visible = False
        '
        'UcfabMatrix1Key153
        '
        UcfabMatrix1Key153.Location = New System.Drawing.Point(856, 464)
        UcfabMatrix1Key153.Name = "UcfabMatrix1Key153"
        UcfabMatrix1Key153.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key153.TabIndex = 383
        UcfabMatrix1Key153.Tag = "97"
        '
        'UcfabMatrix1Key154
        '
        UcfabMatrix1Key154.Location = New System.Drawing.Point(744, 464)
        UcfabMatrix1Key154.Name = "UcfabMatrix1Key154"
        UcfabMatrix1Key154.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key154.TabIndex = 382
        UcfabMatrix1Key154.Tag = "96"
        '
        'UcfabMatrix1Key155
        '
        UcfabMatrix1Key155.Location = New System.Drawing.Point(632, 464)
        UcfabMatrix1Key155.Name = "UcfabMatrix1Key155"
        UcfabMatrix1Key155.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key155.TabIndex = 381
        UcfabMatrix1Key155.Tag = "95"
        '
        'UcfabMatrix1Key156
        '
        UcfabMatrix1Key156.Location = New System.Drawing.Point(520, 464)
        UcfabMatrix1Key156.Name = "UcfabMatrix1Key156"
        UcfabMatrix1Key156.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key156.TabIndex = 380
        UcfabMatrix1Key156.Tag = "94"
        '
        'UcfabMatrix1Key157
        '
        UcfabMatrix1Key157.Location = New System.Drawing.Point(408, 464)
        UcfabMatrix1Key157.Name = "UcfabMatrix1Key157"
        UcfabMatrix1Key157.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key157.TabIndex = 379
        UcfabMatrix1Key157.Tag = "93"
        '
        'UcfabMatrix1Key158
        '
        UcfabMatrix1Key158.Location = New System.Drawing.Point(296, 464)
        UcfabMatrix1Key158.Name = "UcfabMatrix1Key158"
        UcfabMatrix1Key158.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key158.TabIndex = 378
        UcfabMatrix1Key158.Tag = "92"
        '
        'UcfabMatrix1Key159
        '
        UcfabMatrix1Key159.Location = New System.Drawing.Point(184, 464)
        UcfabMatrix1Key159.Name = "UcfabMatrix1Key159"
        UcfabMatrix1Key159.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key159.TabIndex = 377
        UcfabMatrix1Key159.Tag = "91"
        '
        'UcfabMatrix1Key160
        '
        UcfabMatrix1Key160.Location = New System.Drawing.Point(72, 464)
        UcfabMatrix1Key160.Name = "UcfabMatrix1Key160"
        UcfabMatrix1Key160.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key160.TabIndex = 376
        UcfabMatrix1Key160.Tag = "90"
        '
        'UcfabMatrix1Key137
        '
        UcfabMatrix1Key137.Location = New System.Drawing.Point(856, 440)
        UcfabMatrix1Key137.Name = "UcfabMatrix1Key137"
        UcfabMatrix1Key137.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key137.TabIndex = 373
        UcfabMatrix1Key137.Tag = "8F"
        '
        'UcfabMatrix1Key138
        '
        UcfabMatrix1Key138.Location = New System.Drawing.Point(744, 440)
        UcfabMatrix1Key138.Name = "UcfabMatrix1Key138"
        UcfabMatrix1Key138.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key138.TabIndex = 372
        UcfabMatrix1Key138.Tag = "8E"
        '
        'UcfabMatrix1Key139
        '
        UcfabMatrix1Key139.Location = New System.Drawing.Point(632, 440)
        UcfabMatrix1Key139.Name = "UcfabMatrix1Key139"
        UcfabMatrix1Key139.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key139.TabIndex = 371
        UcfabMatrix1Key139.Tag = "8D"
        '
        'UcfabMatrix1Key140
        '
        UcfabMatrix1Key140.Location = New System.Drawing.Point(520, 440)
        UcfabMatrix1Key140.Name = "UcfabMatrix1Key140"
        UcfabMatrix1Key140.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key140.TabIndex = 370
        UcfabMatrix1Key140.Tag = "8C"
        '
        'UcfabMatrix1Key141
        '
        UcfabMatrix1Key141.Location = New System.Drawing.Point(408, 440)
        UcfabMatrix1Key141.Name = "UcfabMatrix1Key141"
        UcfabMatrix1Key141.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key141.TabIndex = 369
        UcfabMatrix1Key141.Tag = "8B"
        '
        'UcfabMatrix1Key142
        '
        UcfabMatrix1Key142.Location = New System.Drawing.Point(296, 440)
        UcfabMatrix1Key142.Name = "UcfabMatrix1Key142"
        UcfabMatrix1Key142.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key142.TabIndex = 368
        UcfabMatrix1Key142.Tag = "8A"
        '
        'UcfabMatrix1Key143
        '
        UcfabMatrix1Key143.Location = New System.Drawing.Point(184, 440)
        UcfabMatrix1Key143.Name = "UcfabMatrix1Key143"
        UcfabMatrix1Key143.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key143.TabIndex = 367
        UcfabMatrix1Key143.Tag = "89"
        '
        'UcfabMatrix1Key144
        '
        UcfabMatrix1Key144.Location = New System.Drawing.Point(72, 440)
        UcfabMatrix1Key144.Name = "UcfabMatrix1Key144"
        UcfabMatrix1Key144.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key144.TabIndex = 366
        UcfabMatrix1Key144.Tag = "88"
        '
        'UcfabMatrix1Key129
        '
        UcfabMatrix1Key129.Location = New System.Drawing.Point(856, 416)
        UcfabMatrix1Key129.Name = "UcfabMatrix1Key129"
        UcfabMatrix1Key129.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key129.TabIndex = 365
        UcfabMatrix1Key129.Tag = "87"
        '
        'UcfabMatrix1Key130
        '
        UcfabMatrix1Key130.Location = New System.Drawing.Point(744, 416)
        UcfabMatrix1Key130.Name = "UcfabMatrix1Key130"
        UcfabMatrix1Key130.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key130.TabIndex = 364
        UcfabMatrix1Key130.Tag = "86"
        '
        'UcfabMatrix1Key131
        '
        UcfabMatrix1Key131.Location = New System.Drawing.Point(632, 416)
        UcfabMatrix1Key131.Name = "UcfabMatrix1Key131"
        UcfabMatrix1Key131.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key131.TabIndex = 363
        UcfabMatrix1Key131.Tag = "85"
        '
        'UcfabMatrix1Key132
        '
        UcfabMatrix1Key132.Location = New System.Drawing.Point(520, 416)
        UcfabMatrix1Key132.Name = "UcfabMatrix1Key132"
        UcfabMatrix1Key132.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key132.TabIndex = 362
        UcfabMatrix1Key132.Tag = "84"
        '
        'UcfabMatrix1Key133
        '
        UcfabMatrix1Key133.Location = New System.Drawing.Point(408, 416)
        UcfabMatrix1Key133.Name = "UcfabMatrix1Key133"
        UcfabMatrix1Key133.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key133.TabIndex = 361
        UcfabMatrix1Key133.Tag = "83"
        '
        'UcfabMatrix1Key134
        '
        UcfabMatrix1Key134.Location = New System.Drawing.Point(296, 416)
        UcfabMatrix1Key134.Name = "UcfabMatrix1Key134"
        UcfabMatrix1Key134.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key134.TabIndex = 360
        UcfabMatrix1Key134.Tag = "82"
        '
        'UcfabMatrix1Key135
        '
        UcfabMatrix1Key135.Location = New System.Drawing.Point(184, 416)
        UcfabMatrix1Key135.Name = "UcfabMatrix1Key135"
        UcfabMatrix1Key135.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key135.TabIndex = 359
        UcfabMatrix1Key135.Tag = "81"
        '
        'UcfabMatrix1Key136
        '
        UcfabMatrix1Key136.Location = New System.Drawing.Point(72, 416)
        UcfabMatrix1Key136.Name = "UcfabMatrix1Key136"
        UcfabMatrix1Key136.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key136.TabIndex = 358
        UcfabMatrix1Key136.Tag = "80"
        '
        'UcfabMatrix1Key121
        '
        UcfabMatrix1Key121.Location = New System.Drawing.Point(856, 392)
        UcfabMatrix1Key121.Name = "UcfabMatrix1Key121"
        UcfabMatrix1Key121.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key121.TabIndex = 357
        UcfabMatrix1Key121.Tag = "7F"
        '
        'UcfabMatrix1Key122
        '
        UcfabMatrix1Key122.Location = New System.Drawing.Point(744, 392)
        UcfabMatrix1Key122.Name = "UcfabMatrix1Key122"
        UcfabMatrix1Key122.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key122.TabIndex = 356
        UcfabMatrix1Key122.Tag = "7E"
        '
        'UcfabMatrix1Key123
        '
        UcfabMatrix1Key123.Location = New System.Drawing.Point(632, 392)
        UcfabMatrix1Key123.Name = "UcfabMatrix1Key123"
        UcfabMatrix1Key123.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key123.TabIndex = 355
        UcfabMatrix1Key123.Tag = "7D"
        '
        'UcfabMatrix1Key124
        '
        UcfabMatrix1Key124.Location = New System.Drawing.Point(520, 392)
        UcfabMatrix1Key124.Name = "UcfabMatrix1Key124"
        UcfabMatrix1Key124.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key124.TabIndex = 354
        UcfabMatrix1Key124.Tag = "7C"
        '
        'UcfabMatrix1Key125
        '
        UcfabMatrix1Key125.Location = New System.Drawing.Point(408, 392)
        UcfabMatrix1Key125.Name = "UcfabMatrix1Key125"
        UcfabMatrix1Key125.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key125.TabIndex = 353
        UcfabMatrix1Key125.Tag = "7B"
        '
        'UcfabMatrix1Key126
        '
        UcfabMatrix1Key126.Location = New System.Drawing.Point(296, 392)
        UcfabMatrix1Key126.Name = "UcfabMatrix1Key126"
        UcfabMatrix1Key126.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key126.TabIndex = 352
        UcfabMatrix1Key126.Tag = "7A"
        '
        'UcfabMatrix1Key127
        '
        UcfabMatrix1Key127.Location = New System.Drawing.Point(184, 392)
        UcfabMatrix1Key127.Name = "UcfabMatrix1Key127"
        UcfabMatrix1Key127.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key127.TabIndex = 351
        UcfabMatrix1Key127.Tag = "79"
        '
        'UcfabMatrix1Key128
        '
        UcfabMatrix1Key128.Location = New System.Drawing.Point(72, 392)
        UcfabMatrix1Key128.Name = "UcfabMatrix1Key128"
        UcfabMatrix1Key128.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key128.TabIndex = 350
        UcfabMatrix1Key128.Tag = "78"
        '
        'UcfabMatrix1Key113
        '
        UcfabMatrix1Key113.Location = New System.Drawing.Point(856, 368)
        UcfabMatrix1Key113.Name = "UcfabMatrix1Key113"
        UcfabMatrix1Key113.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key113.TabIndex = 349
        UcfabMatrix1Key113.Tag = "77"
        '
        'UcfabMatrix1Key114
        '
        UcfabMatrix1Key114.Location = New System.Drawing.Point(744, 368)
        UcfabMatrix1Key114.Name = "UcfabMatrix1Key114"
        UcfabMatrix1Key114.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key114.TabIndex = 348
        UcfabMatrix1Key114.Tag = "76"
        '
        'UcfabMatrix1Key115
        '
        UcfabMatrix1Key115.Location = New System.Drawing.Point(632, 368)
        UcfabMatrix1Key115.Name = "UcfabMatrix1Key115"
        UcfabMatrix1Key115.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key115.TabIndex = 347
        UcfabMatrix1Key115.Tag = "75"
        '
        'UcfabMatrix1Key116
        '
        UcfabMatrix1Key116.Location = New System.Drawing.Point(520, 368)
        UcfabMatrix1Key116.Name = "UcfabMatrix1Key116"
        UcfabMatrix1Key116.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key116.TabIndex = 346
        UcfabMatrix1Key116.Tag = "74"
        '
        'UcfabMatrix1Key117
        '
        UcfabMatrix1Key117.Location = New System.Drawing.Point(408, 368)
        UcfabMatrix1Key117.Name = "UcfabMatrix1Key117"
        UcfabMatrix1Key117.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key117.TabIndex = 345
        UcfabMatrix1Key117.Tag = "73"
        '
        'UcfabMatrix1Key118
        '
        UcfabMatrix1Key118.Location = New System.Drawing.Point(296, 368)
        UcfabMatrix1Key118.Name = "UcfabMatrix1Key118"
        UcfabMatrix1Key118.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key118.TabIndex = 344
        UcfabMatrix1Key118.Tag = "72"
        '
        'UcfabMatrix1Key119
        '
        UcfabMatrix1Key119.Location = New System.Drawing.Point(184, 368)
        UcfabMatrix1Key119.Name = "UcfabMatrix1Key119"
        UcfabMatrix1Key119.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key119.TabIndex = 343
        UcfabMatrix1Key119.Tag = "71"
        '
        'UcfabMatrix1Key120
        '
        UcfabMatrix1Key120.Location = New System.Drawing.Point(72, 368)
        UcfabMatrix1Key120.Name = "UcfabMatrix1Key120"
        UcfabMatrix1Key120.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key120.TabIndex = 342
        UcfabMatrix1Key120.Tag = "70"
        '
        'UcfabMatrix1Key105
        '
        UcfabMatrix1Key105.Location = New System.Drawing.Point(856, 344)
        UcfabMatrix1Key105.Name = "UcfabMatrix1Key105"
        UcfabMatrix1Key105.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key105.TabIndex = 341
        UcfabMatrix1Key105.Tag = "6F"
        '
        'UcfabMatrix1Key106
        '
        UcfabMatrix1Key106.Location = New System.Drawing.Point(744, 344)
        UcfabMatrix1Key106.Name = "UcfabMatrix1Key106"
        UcfabMatrix1Key106.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key106.TabIndex = 340
        UcfabMatrix1Key106.Tag = "6E"
        '
        'UcfabMatrix1Key107
        '
        UcfabMatrix1Key107.Location = New System.Drawing.Point(632, 344)
        UcfabMatrix1Key107.Name = "UcfabMatrix1Key107"
        UcfabMatrix1Key107.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key107.TabIndex = 339
        UcfabMatrix1Key107.Tag = "6D"
        '
        'UcfabMatrix1Key108
        '
        UcfabMatrix1Key108.Location = New System.Drawing.Point(520, 344)
        UcfabMatrix1Key108.Name = "UcfabMatrix1Key108"
        UcfabMatrix1Key108.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key108.TabIndex = 338
        UcfabMatrix1Key108.Tag = "6C"
        '
        'UcfabMatrix1Key109
        '
        UcfabMatrix1Key109.Location = New System.Drawing.Point(408, 344)
        UcfabMatrix1Key109.Name = "UcfabMatrix1Key109"
        UcfabMatrix1Key109.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key109.TabIndex = 337
        UcfabMatrix1Key109.Tag = "6B"
        '
        'UcfabMatrix1Key110
        '
        UcfabMatrix1Key110.Location = New System.Drawing.Point(296, 344)
        UcfabMatrix1Key110.Name = "UcfabMatrix1Key110"
        UcfabMatrix1Key110.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key110.TabIndex = 336
        UcfabMatrix1Key110.Tag = "6A"
        '
        'UcfabMatrix1Key111
        '
        UcfabMatrix1Key111.Location = New System.Drawing.Point(184, 344)
        UcfabMatrix1Key111.Name = "UcfabMatrix1Key111"
        UcfabMatrix1Key111.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key111.TabIndex = 335
        UcfabMatrix1Key111.Tag = "69"
        '
        'UcfabMatrix1Key112
        '
        UcfabMatrix1Key112.Location = New System.Drawing.Point(72, 344)
        UcfabMatrix1Key112.Name = "UcfabMatrix1Key112"
        UcfabMatrix1Key112.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key112.TabIndex = 334
        UcfabMatrix1Key112.Tag = "68"
        '
        'UcfabMatrix1Key97
        '
        UcfabMatrix1Key97.Location = New System.Drawing.Point(856, 320)
        UcfabMatrix1Key97.Name = "UcfabMatrix1Key97"
        UcfabMatrix1Key97.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key97.TabIndex = 333
        UcfabMatrix1Key97.Tag = "67"
        '
        'UcfabMatrix1Key98
        '
        UcfabMatrix1Key98.Location = New System.Drawing.Point(744, 320)
        UcfabMatrix1Key98.Name = "UcfabMatrix1Key98"
        UcfabMatrix1Key98.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key98.TabIndex = 332
        UcfabMatrix1Key98.Tag = "66"
        '
        'UcfabMatrix1Key99
        '
        UcfabMatrix1Key99.Location = New System.Drawing.Point(632, 320)
        UcfabMatrix1Key99.Name = "UcfabMatrix1Key99"
        UcfabMatrix1Key99.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key99.TabIndex = 331
        UcfabMatrix1Key99.Tag = "65"
        '
        'UcfabMatrix1Key100
        '
        UcfabMatrix1Key100.Location = New System.Drawing.Point(520, 320)
        UcfabMatrix1Key100.Name = "UcfabMatrix1Key100"
        UcfabMatrix1Key100.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key100.TabIndex = 330
        UcfabMatrix1Key100.Tag = "64"
        '
        'UcfabMatrix1Key101
        '
        UcfabMatrix1Key101.Location = New System.Drawing.Point(408, 320)
        UcfabMatrix1Key101.Name = "UcfabMatrix1Key101"
        UcfabMatrix1Key101.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key101.TabIndex = 329
        UcfabMatrix1Key101.Tag = "63"
        '
        'UcfabMatrix1Key102
        '
        UcfabMatrix1Key102.Location = New System.Drawing.Point(296, 320)
        UcfabMatrix1Key102.Name = "UcfabMatrix1Key102"
        UcfabMatrix1Key102.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key102.TabIndex = 328
        UcfabMatrix1Key102.Tag = "62"
        '
        'UcfabMatrix1Key103
        '
        UcfabMatrix1Key103.Location = New System.Drawing.Point(184, 320)
        UcfabMatrix1Key103.Name = "UcfabMatrix1Key103"
        UcfabMatrix1Key103.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key103.TabIndex = 327
        UcfabMatrix1Key103.Tag = "61"
        '
        'UcfabMatrix1Key104
        '
        UcfabMatrix1Key104.Location = New System.Drawing.Point(72, 320)
        UcfabMatrix1Key104.Name = "UcfabMatrix1Key104"
        UcfabMatrix1Key104.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key104.TabIndex = 326
        UcfabMatrix1Key104.Tag = "60"
        '
        'UcfabMatrix1Key89
        '
        UcfabMatrix1Key89.Location = New System.Drawing.Point(856, 296)
        UcfabMatrix1Key89.Name = "UcfabMatrix1Key89"
        UcfabMatrix1Key89.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key89.TabIndex = 325
        UcfabMatrix1Key89.Tag = "5F"
        '
        'UcfabMatrix1Key90
        '
        UcfabMatrix1Key90.Location = New System.Drawing.Point(744, 296)
        UcfabMatrix1Key90.Name = "UcfabMatrix1Key90"
        UcfabMatrix1Key90.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key90.TabIndex = 324
        UcfabMatrix1Key90.Tag = "5E"
        '
        'UcfabMatrix1Key91
        '
        UcfabMatrix1Key91.Location = New System.Drawing.Point(632, 296)
        UcfabMatrix1Key91.Name = "UcfabMatrix1Key91"
        UcfabMatrix1Key91.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key91.TabIndex = 323
        UcfabMatrix1Key91.Tag = "5D"
        '
        'UcfabMatrix1Key92
        '
        UcfabMatrix1Key92.Location = New System.Drawing.Point(520, 296)
        UcfabMatrix1Key92.Name = "UcfabMatrix1Key92"
        UcfabMatrix1Key92.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key92.TabIndex = 322
        UcfabMatrix1Key92.Tag = "5C"
        '
        'UcfabMatrix1Key93
        '
        UcfabMatrix1Key93.Location = New System.Drawing.Point(408, 296)
        UcfabMatrix1Key93.Name = "UcfabMatrix1Key93"
        UcfabMatrix1Key93.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key93.TabIndex = 321
        UcfabMatrix1Key93.Tag = "5B"
        '
        'UcfabMatrix1Key94
        '
        UcfabMatrix1Key94.Location = New System.Drawing.Point(296, 296)
        UcfabMatrix1Key94.Name = "UcfabMatrix1Key94"
        UcfabMatrix1Key94.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key94.TabIndex = 320
        UcfabMatrix1Key94.Tag = "5A"
        '
        'UcfabMatrix1Key95
        '
        UcfabMatrix1Key95.Location = New System.Drawing.Point(184, 296)
        UcfabMatrix1Key95.Name = "UcfabMatrix1Key95"
        UcfabMatrix1Key95.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key95.TabIndex = 319
        UcfabMatrix1Key95.Tag = "59"
        '
        'UcfabMatrix1Key96
        '
        UcfabMatrix1Key96.Location = New System.Drawing.Point(72, 296)
        UcfabMatrix1Key96.Name = "UcfabMatrix1Key96"
        UcfabMatrix1Key96.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key96.TabIndex = 318
        UcfabMatrix1Key96.Tag = "58"
        '
        'UcfabMatrix1Key81
        '
        UcfabMatrix1Key81.Location = New System.Drawing.Point(856, 272)
        UcfabMatrix1Key81.Name = "UcfabMatrix1Key81"
        UcfabMatrix1Key81.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key81.TabIndex = 317
        UcfabMatrix1Key81.Tag = "57"
        '
        'UcfabMatrix1Key82
        '
        UcfabMatrix1Key82.Location = New System.Drawing.Point(744, 272)
        UcfabMatrix1Key82.Name = "UcfabMatrix1Key82"
        UcfabMatrix1Key82.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key82.TabIndex = 316
        UcfabMatrix1Key82.Tag = "56"
        '
        'UcfabMatrix1Key83
        '
        UcfabMatrix1Key83.Location = New System.Drawing.Point(632, 272)
        UcfabMatrix1Key83.Name = "UcfabMatrix1Key83"
        UcfabMatrix1Key83.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key83.TabIndex = 315
        UcfabMatrix1Key83.Tag = "55"
        '
        'UcfabMatrix1Key84
        '
        UcfabMatrix1Key84.Location = New System.Drawing.Point(520, 272)
        UcfabMatrix1Key84.Name = "UcfabMatrix1Key84"
        UcfabMatrix1Key84.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key84.TabIndex = 314
        UcfabMatrix1Key84.Tag = "54"
        '
        'UcfabMatrix1Key85
        '
        UcfabMatrix1Key85.Location = New System.Drawing.Point(408, 272)
        UcfabMatrix1Key85.Name = "UcfabMatrix1Key85"
        UcfabMatrix1Key85.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key85.TabIndex = 313
        UcfabMatrix1Key85.Tag = "53"
        '
        'UcfabMatrix1Key86
        '
        UcfabMatrix1Key86.Location = New System.Drawing.Point(296, 272)
        UcfabMatrix1Key86.Name = "UcfabMatrix1Key86"
        UcfabMatrix1Key86.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key86.TabIndex = 312
        UcfabMatrix1Key86.Tag = "52"
        '
        'UcfabMatrix1Key87
        '
        UcfabMatrix1Key87.Location = New System.Drawing.Point(184, 272)
        UcfabMatrix1Key87.Name = "UcfabMatrix1Key87"
        UcfabMatrix1Key87.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key87.TabIndex = 311
        UcfabMatrix1Key87.Tag = "51"
        '
        'UcfabMatrix1Key88
        '
        UcfabMatrix1Key88.Location = New System.Drawing.Point(72, 272)
        UcfabMatrix1Key88.Name = "UcfabMatrix1Key88"
        UcfabMatrix1Key88.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key88.TabIndex = 310
        UcfabMatrix1Key88.Tag = "50"
        '
        'UcfabMatrix1Key73
        '
        UcfabMatrix1Key73.Location = New System.Drawing.Point(856, 248)
        UcfabMatrix1Key73.Name = "UcfabMatrix1Key73"
        UcfabMatrix1Key73.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key73.TabIndex = 309
        UcfabMatrix1Key73.Tag = "4F"
        '
        'UcfabMatrix1Key74
        '
        UcfabMatrix1Key74.Location = New System.Drawing.Point(744, 248)
        UcfabMatrix1Key74.Name = "UcfabMatrix1Key74"
        UcfabMatrix1Key74.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key74.TabIndex = 308
        UcfabMatrix1Key74.Tag = "4E"
        '
        'UcfabMatrix1Key75
        '
        UcfabMatrix1Key75.Location = New System.Drawing.Point(632, 248)
        UcfabMatrix1Key75.Name = "UcfabMatrix1Key75"
        UcfabMatrix1Key75.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key75.TabIndex = 307
        UcfabMatrix1Key75.Tag = "4D"
        '
        'UcfabMatrix1Key76
        '
        UcfabMatrix1Key76.Location = New System.Drawing.Point(520, 248)
        UcfabMatrix1Key76.Name = "UcfabMatrix1Key76"
        UcfabMatrix1Key76.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key76.TabIndex = 306
        UcfabMatrix1Key76.Tag = "4C"
        '
        'UcfabMatrix1Key77
        '
        UcfabMatrix1Key77.Location = New System.Drawing.Point(408, 248)
        UcfabMatrix1Key77.Name = "UcfabMatrix1Key77"
        UcfabMatrix1Key77.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key77.TabIndex = 305
        UcfabMatrix1Key77.Tag = "4B"
        '
        'UcfabMatrix1Key78
        '
        UcfabMatrix1Key78.Location = New System.Drawing.Point(296, 248)
        UcfabMatrix1Key78.Name = "UcfabMatrix1Key78"
        UcfabMatrix1Key78.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key78.TabIndex = 304
        UcfabMatrix1Key78.Tag = "4A"
        '
        'UcfabMatrix1Key79
        '
        UcfabMatrix1Key79.Location = New System.Drawing.Point(184, 248)
        UcfabMatrix1Key79.Name = "UcfabMatrix1Key79"
        UcfabMatrix1Key79.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key79.TabIndex = 303
        UcfabMatrix1Key79.Tag = "49"
        '
        'UcfabMatrix1Key80
        '
        UcfabMatrix1Key80.Location = New System.Drawing.Point(72, 248)
        UcfabMatrix1Key80.Name = "UcfabMatrix1Key80"
        UcfabMatrix1Key80.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key80.TabIndex = 302
        UcfabMatrix1Key80.Tag = "48"
        '
        'UcfabMatrix1Key65
        '
        UcfabMatrix1Key65.Location = New System.Drawing.Point(856, 224)
        UcfabMatrix1Key65.Name = "UcfabMatrix1Key65"
        UcfabMatrix1Key65.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key65.TabIndex = 301
        UcfabMatrix1Key65.Tag = "47"
        '
        'UcfabMatrix1Key66
        '
        UcfabMatrix1Key66.Location = New System.Drawing.Point(744, 224)
        UcfabMatrix1Key66.Name = "UcfabMatrix1Key66"
        UcfabMatrix1Key66.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key66.TabIndex = 300
        UcfabMatrix1Key66.Tag = "46"
        '
        'UcfabMatrix1Key67
        '
        UcfabMatrix1Key67.Location = New System.Drawing.Point(632, 224)
        UcfabMatrix1Key67.Name = "UcfabMatrix1Key67"
        UcfabMatrix1Key67.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key67.TabIndex = 299
        UcfabMatrix1Key67.Tag = "45"
        '
        'UcfabMatrix1Key68
        '
        UcfabMatrix1Key68.Location = New System.Drawing.Point(520, 224)
        UcfabMatrix1Key68.Name = "UcfabMatrix1Key68"
        UcfabMatrix1Key68.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key68.TabIndex = 298
        UcfabMatrix1Key68.Tag = "44"
        '
        'UcfabMatrix1Key69
        '
        UcfabMatrix1Key69.Location = New System.Drawing.Point(408, 224)
        UcfabMatrix1Key69.Name = "UcfabMatrix1Key69"
        UcfabMatrix1Key69.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key69.TabIndex = 297
        UcfabMatrix1Key69.Tag = "43"
        '
        'UcfabMatrix1Key70
        '
        UcfabMatrix1Key70.Location = New System.Drawing.Point(296, 224)
        UcfabMatrix1Key70.Name = "UcfabMatrix1Key70"
        UcfabMatrix1Key70.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key70.TabIndex = 296
        UcfabMatrix1Key70.Tag = "42"
        '
        'UcfabMatrix1Key71
        '
        UcfabMatrix1Key71.Location = New System.Drawing.Point(184, 224)
        UcfabMatrix1Key71.Name = "UcfabMatrix1Key71"
        UcfabMatrix1Key71.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key71.TabIndex = 295
        UcfabMatrix1Key71.Tag = "41"
        '
        'UcfabMatrix1Key72
        '
        UcfabMatrix1Key72.Location = New System.Drawing.Point(72, 224)
        UcfabMatrix1Key72.Name = "UcfabMatrix1Key72"
        UcfabMatrix1Key72.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key72.TabIndex = 294
        UcfabMatrix1Key72.Tag = "40"
        '
        'UcfabMatrix1Key57
        '
        UcfabMatrix1Key57.Location = New System.Drawing.Point(856, 200)
        UcfabMatrix1Key57.Name = "UcfabMatrix1Key57"
        UcfabMatrix1Key57.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key57.TabIndex = 293
        UcfabMatrix1Key57.Tag = "3F"
        '
        'UcfabMatrix1Key58
        '
        UcfabMatrix1Key58.Location = New System.Drawing.Point(744, 200)
        UcfabMatrix1Key58.Name = "UcfabMatrix1Key58"
        UcfabMatrix1Key58.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key58.TabIndex = 292
        UcfabMatrix1Key58.Tag = "3E"
        '
        'UcfabMatrix1Key59
        '
        UcfabMatrix1Key59.Location = New System.Drawing.Point(632, 200)
        UcfabMatrix1Key59.Name = "UcfabMatrix1Key59"
        UcfabMatrix1Key59.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key59.TabIndex = 291
        UcfabMatrix1Key59.Tag = "3D"
        '
        'UcfabMatrix1Key60
        '
        UcfabMatrix1Key60.Location = New System.Drawing.Point(520, 200)
        UcfabMatrix1Key60.Name = "UcfabMatrix1Key60"
        UcfabMatrix1Key60.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key60.TabIndex = 290
        UcfabMatrix1Key60.Tag = "3C"
        '
        'UcfabMatrix1Key61
        '
        UcfabMatrix1Key61.Location = New System.Drawing.Point(408, 200)
        UcfabMatrix1Key61.Name = "UcfabMatrix1Key61"
        UcfabMatrix1Key61.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key61.TabIndex = 289
        UcfabMatrix1Key61.Tag = "3B"
        '
        'UcfabMatrix1Key62
        '
        UcfabMatrix1Key62.Location = New System.Drawing.Point(296, 200)
        UcfabMatrix1Key62.Name = "UcfabMatrix1Key62"
        UcfabMatrix1Key62.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key62.TabIndex = 288
        UcfabMatrix1Key62.Tag = "3A"
        '
        'UcfabMatrix1Key63
        '
        UcfabMatrix1Key63.Location = New System.Drawing.Point(184, 200)
        UcfabMatrix1Key63.Name = "UcfabMatrix1Key63"
        UcfabMatrix1Key63.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key63.TabIndex = 287
        UcfabMatrix1Key63.Tag = "39"
        '
        'UcfabMatrix1Key64
        '
        UcfabMatrix1Key64.Location = New System.Drawing.Point(72, 200)
        UcfabMatrix1Key64.Name = "UcfabMatrix1Key64"
        UcfabMatrix1Key64.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key64.TabIndex = 286
        UcfabMatrix1Key64.Tag = "38"
        '
        'UcfabMatrix1Key49
        '
        UcfabMatrix1Key49.Location = New System.Drawing.Point(856, 176)
        UcfabMatrix1Key49.Name = "UcfabMatrix1Key49"
        UcfabMatrix1Key49.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key49.TabIndex = 285
        UcfabMatrix1Key49.Tag = "37"
        '
        'UcfabMatrix1Key50
        '
        UcfabMatrix1Key50.Location = New System.Drawing.Point(744, 176)
        UcfabMatrix1Key50.Name = "UcfabMatrix1Key50"
        UcfabMatrix1Key50.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key50.TabIndex = 284
        UcfabMatrix1Key50.Tag = "36"
        '
        'UcfabMatrix1Key51
        '
        UcfabMatrix1Key51.Location = New System.Drawing.Point(632, 176)
        UcfabMatrix1Key51.Name = "UcfabMatrix1Key51"
        UcfabMatrix1Key51.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key51.TabIndex = 283
        UcfabMatrix1Key51.Tag = "35"
        '
        'UcfabMatrix1Key52
        '
        UcfabMatrix1Key52.Location = New System.Drawing.Point(520, 176)
        UcfabMatrix1Key52.Name = "UcfabMatrix1Key52"
        UcfabMatrix1Key52.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key52.TabIndex = 282
        UcfabMatrix1Key52.Tag = "34"
        '
        'UcfabMatrix1Key53
        '
        UcfabMatrix1Key53.Location = New System.Drawing.Point(408, 176)
        UcfabMatrix1Key53.Name = "UcfabMatrix1Key53"
        UcfabMatrix1Key53.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key53.TabIndex = 281
        UcfabMatrix1Key53.Tag = "33"
        '
        'UcfabMatrix1Key54
        '
        UcfabMatrix1Key54.Location = New System.Drawing.Point(296, 176)
        UcfabMatrix1Key54.Name = "UcfabMatrix1Key54"
        UcfabMatrix1Key54.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key54.TabIndex = 280
        UcfabMatrix1Key54.Tag = "32"
        '
        'UcfabMatrix1Key55
        '
        UcfabMatrix1Key55.Location = New System.Drawing.Point(184, 176)
        UcfabMatrix1Key55.Name = "UcfabMatrix1Key55"
        UcfabMatrix1Key55.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key55.TabIndex = 279
        UcfabMatrix1Key55.Tag = "31"
        '
        'UcfabMatrix1Key56
        '
        UcfabMatrix1Key56.Location = New System.Drawing.Point(72, 176)
        UcfabMatrix1Key56.Name = "UcfabMatrix1Key56"
        UcfabMatrix1Key56.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key56.TabIndex = 278
        UcfabMatrix1Key56.Tag = "30"
        '
        'UcfabMatrix1Key41
        '
        UcfabMatrix1Key41.Location = New System.Drawing.Point(856, 152)
        UcfabMatrix1Key41.Name = "UcfabMatrix1Key41"
        UcfabMatrix1Key41.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key41.TabIndex = 277
        UcfabMatrix1Key41.Tag = "2F"
        '
        'UcfabMatrix1Key42
        '
        UcfabMatrix1Key42.Location = New System.Drawing.Point(744, 152)
        UcfabMatrix1Key42.Name = "UcfabMatrix1Key42"
        UcfabMatrix1Key42.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key42.TabIndex = 276
        UcfabMatrix1Key42.Tag = "2E"
        '
        'UcfabMatrix1Key43
        '
        UcfabMatrix1Key43.Location = New System.Drawing.Point(632, 152)
        UcfabMatrix1Key43.Name = "UcfabMatrix1Key43"
        UcfabMatrix1Key43.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key43.TabIndex = 275
        UcfabMatrix1Key43.Tag = "2D"
        '
        'UcfabMatrix1Key44
        '
        UcfabMatrix1Key44.Location = New System.Drawing.Point(520, 152)
        UcfabMatrix1Key44.Name = "UcfabMatrix1Key44"
        UcfabMatrix1Key44.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key44.TabIndex = 274
        UcfabMatrix1Key44.Tag = "2C"
        '
        'UcfabMatrix1Key45
        '
        UcfabMatrix1Key45.Location = New System.Drawing.Point(408, 152)
        UcfabMatrix1Key45.Name = "UcfabMatrix1Key45"
        UcfabMatrix1Key45.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key45.TabIndex = 273
        UcfabMatrix1Key45.Tag = "2B"
        '
        'UcfabMatrix1Key46
        '
        UcfabMatrix1Key46.Location = New System.Drawing.Point(296, 152)
        UcfabMatrix1Key46.Name = "UcfabMatrix1Key46"
        UcfabMatrix1Key46.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key46.TabIndex = 272
        UcfabMatrix1Key46.Tag = "2A"
        '
        'UcfabMatrix1Key47
        '
        UcfabMatrix1Key47.Location = New System.Drawing.Point(184, 152)
        UcfabMatrix1Key47.Name = "UcfabMatrix1Key47"
        UcfabMatrix1Key47.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key47.TabIndex = 271
        UcfabMatrix1Key47.Tag = "29"
        '
        'UcfabMatrix1Key48
        '
        UcfabMatrix1Key48.Location = New System.Drawing.Point(72, 152)
        UcfabMatrix1Key48.Name = "UcfabMatrix1Key48"
        UcfabMatrix1Key48.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key48.TabIndex = 270
        UcfabMatrix1Key48.Tag = "28"
        '
        'UcfabMatrix1Key33
        '
        UcfabMatrix1Key33.Location = New System.Drawing.Point(856, 128)
        UcfabMatrix1Key33.Name = "UcfabMatrix1Key33"
        UcfabMatrix1Key33.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key33.TabIndex = 269
        UcfabMatrix1Key33.Tag = "27"
        '
        'UcfabMatrix1Key34
        '
        UcfabMatrix1Key34.Location = New System.Drawing.Point(744, 128)
        UcfabMatrix1Key34.Name = "UcfabMatrix1Key34"
        UcfabMatrix1Key34.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key34.TabIndex = 268
        UcfabMatrix1Key34.Tag = "26"
        '
        'UcfabMatrix1Key35
        '
        UcfabMatrix1Key35.Location = New System.Drawing.Point(632, 128)
        UcfabMatrix1Key35.Name = "UcfabMatrix1Key35"
        UcfabMatrix1Key35.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key35.TabIndex = 267
        UcfabMatrix1Key35.Tag = "25"
        '
        'UcfabMatrix1Key36
        '
        UcfabMatrix1Key36.Location = New System.Drawing.Point(520, 128)
        UcfabMatrix1Key36.Name = "UcfabMatrix1Key36"
        UcfabMatrix1Key36.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key36.TabIndex = 266
        UcfabMatrix1Key36.Tag = "24"
        '
        'UcfabMatrix1Key37
        '
        UcfabMatrix1Key37.Location = New System.Drawing.Point(408, 128)
        UcfabMatrix1Key37.Name = "UcfabMatrix1Key37"
        UcfabMatrix1Key37.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key37.TabIndex = 265
        UcfabMatrix1Key37.Tag = "23"
        '
        'UcfabMatrix1Key38
        '
        UcfabMatrix1Key38.Location = New System.Drawing.Point(296, 128)
        UcfabMatrix1Key38.Name = "UcfabMatrix1Key38"
        UcfabMatrix1Key38.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key38.TabIndex = 264
        UcfabMatrix1Key38.Tag = "22"
        '
        'UcfabMatrix1Key39
        '
        UcfabMatrix1Key39.Location = New System.Drawing.Point(184, 128)
        UcfabMatrix1Key39.Name = "UcfabMatrix1Key39"
        UcfabMatrix1Key39.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key39.TabIndex = 263
        UcfabMatrix1Key39.Tag = "21"
        '
        'UcfabMatrix1Key40
        '
        UcfabMatrix1Key40.Location = New System.Drawing.Point(72, 128)
        UcfabMatrix1Key40.Name = "UcfabMatrix1Key40"
        UcfabMatrix1Key40.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key40.TabIndex = 262
        UcfabMatrix1Key40.Tag = "20"
        '
        'UcfabMatrix1Key25
        '
        UcfabMatrix1Key25.Location = New System.Drawing.Point(856, 104)
        UcfabMatrix1Key25.Name = "UcfabMatrix1Key25"
        UcfabMatrix1Key25.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key25.TabIndex = 261
        UcfabMatrix1Key25.Tag = "1F"
        '
        'UcfabMatrix1Key26
        '
        UcfabMatrix1Key26.Location = New System.Drawing.Point(744, 104)
        UcfabMatrix1Key26.Name = "UcfabMatrix1Key26"
        UcfabMatrix1Key26.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key26.TabIndex = 260
        UcfabMatrix1Key26.Tag = "1E"
        '
        'UcfabMatrix1Key27
        '
        UcfabMatrix1Key27.Location = New System.Drawing.Point(632, 104)
        UcfabMatrix1Key27.Name = "UcfabMatrix1Key27"
        UcfabMatrix1Key27.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key27.TabIndex = 259
        UcfabMatrix1Key27.Tag = "1D"
        '
        'UcfabMatrix1Key28
        '
        UcfabMatrix1Key28.Location = New System.Drawing.Point(520, 104)
        UcfabMatrix1Key28.Name = "UcfabMatrix1Key28"
        UcfabMatrix1Key28.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key28.TabIndex = 258
        UcfabMatrix1Key28.Tag = "1C"
        '
        'UcfabMatrix1Key29
        '
        UcfabMatrix1Key29.Location = New System.Drawing.Point(408, 104)
        UcfabMatrix1Key29.Name = "UcfabMatrix1Key29"
        UcfabMatrix1Key29.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key29.TabIndex = 257
        UcfabMatrix1Key29.Tag = "1B"
        '
        'UcfabMatrix1Key30
        '
        UcfabMatrix1Key30.Location = New System.Drawing.Point(296, 104)
        UcfabMatrix1Key30.Name = "UcfabMatrix1Key30"
        UcfabMatrix1Key30.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key30.TabIndex = 256
        UcfabMatrix1Key30.Tag = "1A"
        '
        'UcfabMatrix1Key31
        '
        UcfabMatrix1Key31.Location = New System.Drawing.Point(184, 104)
        UcfabMatrix1Key31.Name = "UcfabMatrix1Key31"
        UcfabMatrix1Key31.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key31.TabIndex = 255
        UcfabMatrix1Key31.Tag = "19"
        '
        'UcfabMatrix1Key32
        '
        UcfabMatrix1Key32.Location = New System.Drawing.Point(72, 104)
        UcfabMatrix1Key32.Name = "UcfabMatrix1Key32"
        UcfabMatrix1Key32.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key32.TabIndex = 254
        UcfabMatrix1Key32.Tag = "18"
        '
        'UcfabMatrix1Key17
        '
        UcfabMatrix1Key17.Location = New System.Drawing.Point(856, 80)
        UcfabMatrix1Key17.Name = "UcfabMatrix1Key17"
        UcfabMatrix1Key17.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key17.TabIndex = 253
        UcfabMatrix1Key17.Tag = "17"
        '
        'UcfabMatrix1Key18
        '
        UcfabMatrix1Key18.Location = New System.Drawing.Point(744, 80)
        UcfabMatrix1Key18.Name = "UcfabMatrix1Key18"
        UcfabMatrix1Key18.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key18.TabIndex = 252
        UcfabMatrix1Key18.Tag = "16"
        '
        'UcfabMatrix1Key19
        '
        UcfabMatrix1Key19.Location = New System.Drawing.Point(632, 80)
        UcfabMatrix1Key19.Name = "UcfabMatrix1Key19"
        UcfabMatrix1Key19.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key19.TabIndex = 251
        UcfabMatrix1Key19.Tag = "15"
        '
        'UcfabMatrix1Key20
        '
        UcfabMatrix1Key20.Location = New System.Drawing.Point(520, 80)
        UcfabMatrix1Key20.Name = "UcfabMatrix1Key20"
        UcfabMatrix1Key20.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key20.TabIndex = 250
        UcfabMatrix1Key20.Tag = "14"
        '
        'UcfabMatrix1Key21
        '
        UcfabMatrix1Key21.Location = New System.Drawing.Point(408, 80)
        UcfabMatrix1Key21.Name = "UcfabMatrix1Key21"
        UcfabMatrix1Key21.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key21.TabIndex = 249
        UcfabMatrix1Key21.Tag = "13"
        '
        'UcfabMatrix1Key22
        '
        UcfabMatrix1Key22.Location = New System.Drawing.Point(296, 80)
        UcfabMatrix1Key22.Name = "UcfabMatrix1Key22"
        UcfabMatrix1Key22.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key22.TabIndex = 248
        UcfabMatrix1Key22.Tag = "12"
        '
        'UcfabMatrix1Key23
        '
        UcfabMatrix1Key23.Location = New System.Drawing.Point(184, 80)
        UcfabMatrix1Key23.Name = "UcfabMatrix1Key23"
        UcfabMatrix1Key23.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key23.TabIndex = 247
        UcfabMatrix1Key23.Tag = "11"
        '
        'UcfabMatrix1Key24
        '
        UcfabMatrix1Key24.Location = New System.Drawing.Point(72, 80)
        UcfabMatrix1Key24.Name = "UcfabMatrix1Key24"
        UcfabMatrix1Key24.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key24.TabIndex = 246
        UcfabMatrix1Key24.Tag = "10"
        '
        'UcfabMatrix1Key9
        '
        UcfabMatrix1Key9.Location = New System.Drawing.Point(856, 56)
        UcfabMatrix1Key9.Name = "UcfabMatrix1Key9"
        UcfabMatrix1Key9.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key9.TabIndex = 245
        UcfabMatrix1Key9.Tag = "F"
        '
        'UcfabMatrix1Key10
        '
        UcfabMatrix1Key10.Location = New System.Drawing.Point(744, 56)
        UcfabMatrix1Key10.Name = "UcfabMatrix1Key10"
        UcfabMatrix1Key10.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key10.TabIndex = 244
        UcfabMatrix1Key10.Tag = "E"
        '
        'UcfabMatrix1Key11
        '
        UcfabMatrix1Key11.Location = New System.Drawing.Point(632, 56)
        UcfabMatrix1Key11.Name = "UcfabMatrix1Key11"
        UcfabMatrix1Key11.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key11.TabIndex = 243
        UcfabMatrix1Key11.Tag = "D"
        '
        'UcfabMatrix1Key12
        '
        UcfabMatrix1Key12.Location = New System.Drawing.Point(520, 56)
        UcfabMatrix1Key12.Name = "UcfabMatrix1Key12"
        UcfabMatrix1Key12.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key12.TabIndex = 242
        UcfabMatrix1Key12.Tag = "C"
        '
        'UcfabMatrix1Key13
        '
        UcfabMatrix1Key13.Location = New System.Drawing.Point(408, 56)
        UcfabMatrix1Key13.Name = "UcfabMatrix1Key13"
        UcfabMatrix1Key13.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key13.TabIndex = 241
        UcfabMatrix1Key13.Tag = "B"
        '
        'UcfabMatrix1Key14
        '
        UcfabMatrix1Key14.Location = New System.Drawing.Point(296, 56)
        UcfabMatrix1Key14.Name = "UcfabMatrix1Key14"
        UcfabMatrix1Key14.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key14.TabIndex = 240
        UcfabMatrix1Key14.Tag = "A"
        '
        'UcfabMatrix1Key15
        '
        UcfabMatrix1Key15.Location = New System.Drawing.Point(184, 56)
        UcfabMatrix1Key15.Name = "UcfabMatrix1Key15"
        UcfabMatrix1Key15.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key15.TabIndex = 239
        UcfabMatrix1Key15.Tag = "9"
        '
        'UcfabMatrix1Key16
        '
        UcfabMatrix1Key16.Location = New System.Drawing.Point(72, 56)
        UcfabMatrix1Key16.Name = "UcfabMatrix1Key16"
        UcfabMatrix1Key16.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key16.TabIndex = 238
        UcfabMatrix1Key16.Tag = "8"
        '
        'UcfabMatrix1Key8
        '
        UcfabMatrix1Key8.Location = New System.Drawing.Point(856, 32)
        UcfabMatrix1Key8.Name = "UcfabMatrix1Key8"
        UcfabMatrix1Key8.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key8.TabIndex = 237
        UcfabMatrix1Key8.Tag = "7"
        '
        'UcfabMatrix1Key7
        '
        UcfabMatrix1Key7.Location = New System.Drawing.Point(744, 32)
        UcfabMatrix1Key7.Name = "UcfabMatrix1Key7"
        UcfabMatrix1Key7.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key7.TabIndex = 236
        UcfabMatrix1Key7.Tag = "6"
        '
        'UcfabMatrix1Key6
        '
        UcfabMatrix1Key6.Location = New System.Drawing.Point(632, 32)
        UcfabMatrix1Key6.Name = "UcfabMatrix1Key6"
        UcfabMatrix1Key6.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key6.TabIndex = 235
        UcfabMatrix1Key6.Tag = "5"
        '
        'UcfabMatrix1Key5
        '
        UcfabMatrix1Key5.Location = New System.Drawing.Point(520, 32)
        UcfabMatrix1Key5.Name = "UcfabMatrix1Key5"
        UcfabMatrix1Key5.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key5.TabIndex = 234
        UcfabMatrix1Key5.Tag = "4"
        '
        'UcfabMatrix1Key4
        '
        UcfabMatrix1Key4.Location = New System.Drawing.Point(408, 32)
        UcfabMatrix1Key4.Name = "UcfabMatrix1Key4"
        UcfabMatrix1Key4.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key4.TabIndex = 233
        UcfabMatrix1Key4.Tag = "3"
        '
        'UcfabMatrix1Key3
        '
        UcfabMatrix1Key3.Location = New System.Drawing.Point(296, 32)
        UcfabMatrix1Key3.Name = "UcfabMatrix1Key3"
        UcfabMatrix1Key3.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key3.TabIndex = 232
        UcfabMatrix1Key3.Tag = "2"
        '
        'UcfabMatrix1Key2
        '
        UcfabMatrix1Key2.Location = New System.Drawing.Point(184, 32)
        UcfabMatrix1Key2.Name = "UcfabMatrix1Key2"
        UcfabMatrix1Key2.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key2.TabIndex = 231
        UcfabMatrix1Key2.Tag = "1"
        '
        'UcfabMatrix1Key1
        '
        UcfabMatrix1Key1.Location = New System.Drawing.Point(72, 32)
        UcfabMatrix1Key1.Name = "UcfabMatrix1Key1"
        UcfabMatrix1Key1.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix1Key1.TabIndex = 230
        UcfabMatrix1Key1.Tag = "0"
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
    End Sub
End Class
