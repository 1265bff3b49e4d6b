Partial Class FrmFormatAB
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmFormatAB))
        Me.tpgMacroKeys2.Controls.Add(Me.UcfabMacroKey66)
        Me.tpgMacroKeys2.Location = New System.Drawing.Point(4, 76)
        Me.tpgMacroKeys2.Name = "tpgMacroKeys2"
        Me.tpgMacroKeys2.Size = New System.Drawing.Size(192, 20)
        Me.tpgMacroKeys2.TabIndex = 12
        Me.tpgMacroKeys2.Text = "MacroFuncKey 2"
        Me.tpgMacroKeys2.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(679, 6)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(56, 23)
        Me.Label36.TabIndex = 142
        Me.Label36.Text = "4"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(564, 6)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(56, 23)
        Me.Label37.TabIndex = 141
        Me.Label37.Text = "3"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(458, 6)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(56, 23)
        Me.Label38.TabIndex = 140
        Me.Label38.Text = "2"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(346, 6)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(56, 23)
        Me.Label39.TabIndex = 139
        Me.Label39.Text = "1"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(231, 6)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(56, 23)
        Me.Label40.TabIndex = 138
        Me.Label40.Text = "0"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UcfabMacroKey26
        '
        Me.UcfabMacroKey26.Location = New System.Drawing.Point(11, 581)
        Me.UcfabMacroKey26.Name = "UcfabMacroKey26"
        Me.UcfabMacroKey26.Size = New System.Drawing.Size(985, 24)
        Me.UcfabMacroKey26.TabIndex = 136
        Me.UcfabMacroKey26.Tag = "190"
        '
        'UcfabMacroKey27
        '
        Me.UcfabMacroKey27.Location = New System.Drawing.Point(11, 557)
        Me.UcfabMacroKey27.Name = "UcfabMacroKey27"
        Me.UcfabMacroKey27.Size = New System.Drawing.Size(993, 24)
        Me.UcfabMacroKey27.TabIndex = 134
        Me.UcfabMacroKey27.Tag = "191"
        '
        'UcfabMacroKey28
        '
        Me.UcfabMacroKey28.Location = New System.Drawing.Point(11, 533)
        Me.UcfabMacroKey28.Name = "UcfabMacroKey28"
        Me.UcfabMacroKey28.Size = New System.Drawing.Size(993, 24)
        Me.UcfabMacroKey28.TabIndex = 126
        Me.UcfabMacroKey28.Tag = "192"
        '
        'UcfabMacroKey29
        '
        Me.UcfabMacroKey29.Location = New System.Drawing.Point(11, 509)
        Me.UcfabMacroKey29.Name = "UcfabMacroKey29"
        Me.UcfabMacroKey29.Size = New System.Drawing.Size(993, 24)
        Me.UcfabMacroKey29.TabIndex = 125
        Me.UcfabMacroKey29.Tag = "193"
        '
        'UcfabMacroKey30
        '
        Me.UcfabMacroKey30.Location = New System.Drawing.Point(11, 485)
        Me.UcfabMacroKey30.Name = "UcfabMacroKey30"
        Me.UcfabMacroKey30.Size = New System.Drawing.Size(985, 24)
        Me.UcfabMacroKey30.TabIndex = 124
        Me.UcfabMacroKey30.Tag = "194"
        '
        'UcfabMacroKey31
        '
        Me.UcfabMacroKey31.Location = New System.Drawing.Point(11, 461)
        Me.UcfabMacroKey31.Name = "UcfabMacroKey31"
        Me.UcfabMacroKey31.Size = New System.Drawing.Size(985, 24)
        Me.UcfabMacroKey31.TabIndex = 123
        Me.UcfabMacroKey31.Tag = "195"
        '
        'UcfabMacroKey49
        '
        Me.UcfabMacroKey49.Location = New System.Drawing.Point(11, 437)
        Me.UcfabMacroKey49.Name = "UcfabMacroKey49"
        Me.UcfabMacroKey49.Size = New System.Drawing.Size(985, 24)
        Me.UcfabMacroKey49.TabIndex = 122
        Me.UcfabMacroKey49.Tag = "196"
        '
        'UcfabMacroKey50
        '
        Me.UcfabMacroKey50.Location = New System.Drawing.Point(11, 413)
        Me.UcfabMacroKey50.Name = "UcfabMacroKey50"
        Me.UcfabMacroKey50.Size = New System.Drawing.Size(985, 24)
        Me.UcfabMacroKey50.TabIndex = 121
        Me.UcfabMacroKey50.Tag = "197"
        '
        'UcfabMacroKey51
        '
        Me.UcfabMacroKey51.Location = New System.Drawing.Point(11, 389)
        Me.UcfabMacroKey51.Name = "UcfabMacroKey51"
        Me.UcfabMacroKey51.Size = New System.Drawing.Size(985, 24)
        Me.UcfabMacroKey51.TabIndex = 120
        Me.UcfabMacroKey51.Tag = "198"
        '
        'UcfabMacroKey52
        '
        Me.UcfabMacroKey52.Location = New System.Drawing.Point(11, 365)
        Me.UcfabMacroKey52.Name = "UcfabMacroKey52"
        Me.UcfabMacroKey52.Size = New System.Drawing.Size(985, 24)
        Me.UcfabMacroKey52.TabIndex = 104
        Me.UcfabMacroKey52.Tag = "199"
        '
        'UcfabMacroKey53
        '
        Me.UcfabMacroKey53.Location = New System.Drawing.Point(11, 341)
        Me.UcfabMacroKey53.Name = "UcfabMacroKey53"
        Me.UcfabMacroKey53.Size = New System.Drawing.Size(985, 24)
        Me.UcfabMacroKey53.TabIndex = 103
        Me.UcfabMacroKey53.Tag = "200"
        '
        'UcfabMacroKey54
        '
        Me.UcfabMacroKey54.Location = New System.Drawing.Point(11, 317)
        Me.UcfabMacroKey54.Name = "UcfabMacroKey54"
        Me.UcfabMacroKey54.Size = New System.Drawing.Size(985, 24)
        Me.UcfabMacroKey54.TabIndex = 102
        Me.UcfabMacroKey54.Tag = "201"
        '
        'UcfabMacroKey55
        '
        Me.UcfabMacroKey55.Location = New System.Drawing.Point(11, 293)
        Me.UcfabMacroKey55.Name = "UcfabMacroKey55"
        Me.UcfabMacroKey55.Size = New System.Drawing.Size(985, 24)
        Me.UcfabMacroKey55.TabIndex = 101
        Me.UcfabMacroKey55.Tag = "202"
        '
        'UcfabMacroKey56
        '
        Me.UcfabMacroKey56.Location = New System.Drawing.Point(11, 269)
        Me.UcfabMacroKey56.Name = "UcfabMacroKey56"
        Me.UcfabMacroKey56.Size = New System.Drawing.Size(985, 24)
        Me.UcfabMacroKey56.TabIndex = 100
        Me.UcfabMacroKey56.Tag = "203"
        '
        'UcfabMacroKey57
        '
        Me.UcfabMacroKey57.Location = New System.Drawing.Point(11, 245)
        Me.UcfabMacroKey57.Name = "UcfabMacroKey57"
        Me.UcfabMacroKey57.Size = New System.Drawing.Size(985, 24)
        Me.UcfabMacroKey57.TabIndex = 99
        Me.UcfabMacroKey57.Tag = "204"
        '
        'UcfabMacroKey58
        '
        Me.UcfabMacroKey58.Location = New System.Drawing.Point(11, 221)
        Me.UcfabMacroKey58.Name = "UcfabMacroKey58"
        Me.UcfabMacroKey58.Size = New System.Drawing.Size(985, 24)
        Me.UcfabMacroKey58.TabIndex = 98
        Me.UcfabMacroKey58.Tag = "205"
        '
        'UcfabMacroKey59
        '
        Me.UcfabMacroKey59.Location = New System.Drawing.Point(11, 197)
        Me.UcfabMacroKey59.Name = "UcfabMacroKey59"
        Me.UcfabMacroKey59.Size = New System.Drawing.Size(985, 24)
        Me.UcfabMacroKey59.TabIndex = 97
        Me.UcfabMacroKey59.Tag = "206"
        '
        'UcfabMacroKey60
        '
        Me.UcfabMacroKey60.Location = New System.Drawing.Point(11, 173)
        Me.UcfabMacroKey60.Name = "UcfabMacroKey60"
        Me.UcfabMacroKey60.Size = New System.Drawing.Size(968, 24)
        Me.UcfabMacroKey60.TabIndex = 96
        Me.UcfabMacroKey60.Tag = "207"
        '
        'UcfabMacroKey61
        '
        Me.UcfabMacroKey61.Location = New System.Drawing.Point(11, 149)
        Me.UcfabMacroKey61.Name = "UcfabMacroKey61"
        Me.UcfabMacroKey61.Size = New System.Drawing.Size(985, 24)
        Me.UcfabMacroKey61.TabIndex = 95
        Me.UcfabMacroKey61.Tag = "208"
        '
        'UcfabMacroKey62
        '
        Me.UcfabMacroKey62.Location = New System.Drawing.Point(11, 125)
        Me.UcfabMacroKey62.Name = "UcfabMacroKey62"
        Me.UcfabMacroKey62.Size = New System.Drawing.Size(985, 24)
        Me.UcfabMacroKey62.TabIndex = 94
        Me.UcfabMacroKey62.Tag = "209"
        '
        'UcfabMacroKey63
        '
        Me.UcfabMacroKey63.Location = New System.Drawing.Point(11, 101)
        Me.UcfabMacroKey63.Name = "UcfabMacroKey63"
        Me.UcfabMacroKey63.Size = New System.Drawing.Size(985, 24)
        Me.UcfabMacroKey63.TabIndex = 93
        Me.UcfabMacroKey63.Tag = "210"
        '
        'UcfabMacroKey64
        '
        Me.UcfabMacroKey64.Location = New System.Drawing.Point(11, 77)
        Me.UcfabMacroKey64.Name = "UcfabMacroKey64"
        Me.UcfabMacroKey64.Size = New System.Drawing.Size(985, 25)
        Me.UcfabMacroKey64.TabIndex = 92
        Me.UcfabMacroKey64.Tag = "211"
        '
        'UcfabMacroKey65
        '
        Me.UcfabMacroKey65.Location = New System.Drawing.Point(11, 53)
        Me.UcfabMacroKey65.Name = "UcfabMacroKey65"
        Me.UcfabMacroKey65.Size = New System.Drawing.Size(985, 23)
        Me.UcfabMacroKey65.TabIndex = 91
        Me.UcfabMacroKey65.Tag = "212"
        '
        'UcfabMacroKey66
        '
        Me.UcfabMacroKey66.Location = New System.Drawing.Point(11, 29)
        Me.UcfabMacroKey66.Name = "UcfabMacroKey66"
        Me.UcfabMacroKey66.Size = New System.Drawing.Size(985, 24)
        Me.UcfabMacroKey66.TabIndex = 90
        Me.UcfabMacroKey66.Tag = "213"
        '
        'tpgMacroKeys3
        '
        Me.tpgMacroKeys3.Controls.Add(Me.Label7)
        Me.tpgMacroKeys3.Controls.Add(Me.Label14)
        Me.tpgMacroKeys3.Controls.Add(Me.Label15)
        Me.tpgMacroKeys3.Controls.Add(Me.Label16)
        Me.tpgMacroKeys3.Controls.Add(Me.Label17)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey67)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey68)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey69)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey70)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey71)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey72)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey73)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey74)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey75)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey76)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey77)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey78)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey79)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey80)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey81)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey82)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey83)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey84)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey85)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey86)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey87)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey88)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey89)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey90)
        Me.tpgMacroKeys3.Location = New System.Drawing.Point(4, 76)
        Me.tpgMacroKeys3.Name = "tpgMacroKeys3"
        Me.tpgMacroKeys3.Size = New System.Drawing.Size(192, 20)
        Me.tpgMacroKeys3.TabIndex = 13
        Me.tpgMacroKeys3.Text = "MacroFuncKey 3"
        Me.tpgMacroKeys3.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(679, 6)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 23)
        Me.Label7.TabIndex = 171
        Me.Label7.Text = "4"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(564, 6)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(56, 23)
        Me.Label14.TabIndex = 170
        Me.Label14.Text = "3"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(458, 6)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(56, 23)
        Me.Label15.TabIndex = 169
        Me.Label15.Text = "2"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(346, 6)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(56, 23)
        Me.Label16.TabIndex = 168
        Me.Label16.Text = "1"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(231, 6)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(56, 23)
        Me.Label17.TabIndex = 167
        Me.Label17.Text = "0"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UcfabMacroKey67
        '
        Me.UcfabMacroKey67.Location = New System.Drawing.Point(11, 581)
        Me.UcfabMacroKey67.Name = "UcfabMacroKey67"
        Me.UcfabMacroKey67.Size = New System.Drawing.Size(981, 24)
        Me.UcfabMacroKey67.TabIndex = 166
        Me.UcfabMacroKey67.Tag = "168"
        '
        'UcfabMacroKey68
        '
        Me.UcfabMacroKey68.Location = New System.Drawing.Point(11, 557)
        Me.UcfabMacroKey68.Name = "UcfabMacroKey68"
        Me.UcfabMacroKey68.Size = New System.Drawing.Size(989, 24)
        Me.UcfabMacroKey68.TabIndex = 165
        Me.UcfabMacroKey68.Tag = "169"
        '
        'UcfabMacroKey69
        '
        Me.UcfabMacroKey69.Location = New System.Drawing.Point(11, 533)
        Me.UcfabMacroKey69.Name = "UcfabMacroKey69"
        Me.UcfabMacroKey69.Size = New System.Drawing.Size(989, 24)
        Me.UcfabMacroKey69.TabIndex = 164
        Me.UcfabMacroKey69.Tag = "170"
        '
        'UcfabMacroKey70
        '
        Me.UcfabMacroKey70.Location = New System.Drawing.Point(11, 509)
        Me.UcfabMacroKey70.Name = "UcfabMacroKey70"
        Me.UcfabMacroKey70.Size = New System.Drawing.Size(989, 24)
        Me.UcfabMacroKey70.TabIndex = 163
        Me.UcfabMacroKey70.Tag = "171"
        '
        'UcfabMacroKey71
        '
        Me.UcfabMacroKey71.Location = New System.Drawing.Point(11, 485)
        Me.UcfabMacroKey71.Name = "UcfabMacroKey71"
        Me.UcfabMacroKey71.Size = New System.Drawing.Size(981, 24)
        Me.UcfabMacroKey71.TabIndex = 162
        Me.UcfabMacroKey71.Tag = "172"
        '
        'UcfabMacroKey72
        '
        Me.UcfabMacroKey72.Location = New System.Drawing.Point(11, 461)
        Me.UcfabMacroKey72.Name = "UcfabMacroKey72"
        Me.UcfabMacroKey72.Size = New System.Drawing.Size(981, 24)
        Me.UcfabMacroKey72.TabIndex = 161
        Me.UcfabMacroKey72.Tag = "173"
        '
        'UcfabMacroKey73
        '
        Me.UcfabMacroKey73.Location = New System.Drawing.Point(11, 437)
        Me.UcfabMacroKey73.Name = "UcfabMacroKey73"
        Me.UcfabMacroKey73.Size = New System.Drawing.Size(981, 24)
        Me.UcfabMacroKey73.TabIndex = 160
        Me.UcfabMacroKey73.Tag = "174"
        '
        'UcfabMacroKey74
        '
        Me.UcfabMacroKey74.Location = New System.Drawing.Point(11, 413)
        Me.UcfabMacroKey74.Name = "UcfabMacroKey74"
        Me.UcfabMacroKey74.Size = New System.Drawing.Size(981, 24)
        Me.UcfabMacroKey74.TabIndex = 159
        Me.UcfabMacroKey74.Tag = "175"
        '
        'UcfabMacroKey75
        '
        Me.UcfabMacroKey75.Location = New System.Drawing.Point(11, 389)
        Me.UcfabMacroKey75.Name = "UcfabMacroKey75"
        Me.UcfabMacroKey75.Size = New System.Drawing.Size(979, 24)
        Me.UcfabMacroKey75.TabIndex = 158
        Me.UcfabMacroKey75.Tag = "176"
        '
        'UcfabMacroKey76
        '
        Me.UcfabMacroKey76.Location = New System.Drawing.Point(11, 365)
        Me.UcfabMacroKey76.Name = "UcfabMacroKey76"
        Me.UcfabMacroKey76.Size = New System.Drawing.Size(979, 24)
        Me.UcfabMacroKey76.TabIndex = 157
        Me.UcfabMacroKey76.Tag = "177"
        '
        'UcfabMacroKey77
        '
        Me.UcfabMacroKey77.Location = New System.Drawing.Point(11, 341)
        Me.UcfabMacroKey77.Name = "UcfabMacroKey77"
        Me.UcfabMacroKey77.Size = New System.Drawing.Size(979, 24)
        Me.UcfabMacroKey77.TabIndex = 156
        Me.UcfabMacroKey77.Tag = "178"
        '
        'UcfabMacroKey78
        '
        Me.UcfabMacroKey78.Location = New System.Drawing.Point(11, 317)
        Me.UcfabMacroKey78.Name = "UcfabMacroKey78"
        Me.UcfabMacroKey78.Size = New System.Drawing.Size(979, 24)
        Me.UcfabMacroKey78.TabIndex = 155
        Me.UcfabMacroKey78.Tag = "179"
        '
        'UcfabMacroKey79
        '
        Me.UcfabMacroKey79.Location = New System.Drawing.Point(11, 293)
        Me.UcfabMacroKey79.Name = "UcfabMacroKey79"
        Me.UcfabMacroKey79.Size = New System.Drawing.Size(979, 24)
        Me.UcfabMacroKey79.TabIndex = 154
        Me.UcfabMacroKey79.Tag = "180"
        '
        'UcfabMacroKey80
        '
        Me.UcfabMacroKey80.Location = New System.Drawing.Point(11, 269)
        Me.UcfabMacroKey80.Name = "UcfabMacroKey80"
        Me.UcfabMacroKey80.Size = New System.Drawing.Size(979, 24)
        Me.UcfabMacroKey80.TabIndex = 153
        Me.UcfabMacroKey80.Tag = "181"
        '
        'UcfabMacroKey81
        '
        Me.UcfabMacroKey81.Location = New System.Drawing.Point(11, 245)
        Me.UcfabMacroKey81.Name = "UcfabMacroKey81"
        Me.UcfabMacroKey81.Size = New System.Drawing.Size(979, 24)
        Me.UcfabMacroKey81.TabIndex = 152
        Me.UcfabMacroKey81.Tag = "182"
        '
        'UcfabMacroKey82
        '
        Me.UcfabMacroKey82.Location = New System.Drawing.Point(11, 221)
        Me.UcfabMacroKey82.Name = "UcfabMacroKey82"
        Me.UcfabMacroKey82.Size = New System.Drawing.Size(971, 24)
        Me.UcfabMacroKey82.TabIndex = 151
        Me.UcfabMacroKey82.Tag = "183"
        '
        'UcfabMacroKey83
        '
        Me.UcfabMacroKey83.Location = New System.Drawing.Point(11, 197)
        Me.UcfabMacroKey83.Name = "UcfabMacroKey83"
        Me.UcfabMacroKey83.Size = New System.Drawing.Size(979, 24)
        Me.UcfabMacroKey83.TabIndex = 150
        Me.UcfabMacroKey83.Tag = "184"
        '
        'UcfabMacroKey84
        '
        Me.UcfabMacroKey84.Location = New System.Drawing.Point(11, 173)
        Me.UcfabMacroKey84.Name = "UcfabMacroKey84"
        Me.UcfabMacroKey84.Size = New System.Drawing.Size(971, 24)
        Me.UcfabMacroKey84.TabIndex = 149
        Me.UcfabMacroKey84.Tag = "185"
        '
        'UcfabMacroKey85
        '
        Me.UcfabMacroKey85.Location = New System.Drawing.Point(11, 149)
        Me.UcfabMacroKey85.Name = "UcfabMacroKey85"
        Me.UcfabMacroKey85.Size = New System.Drawing.Size(971, 24)
        Me.UcfabMacroKey85.TabIndex = 148
        Me.UcfabMacroKey85.Tag = "184"
        '
        'UcfabMacroKey86
        '
        Me.UcfabMacroKey86.Location = New System.Drawing.Point(11, 125)
        Me.UcfabMacroKey86.Name = "UcfabMacroKey86"
        Me.UcfabMacroKey86.Size = New System.Drawing.Size(971, 24)
        Me.UcfabMacroKey86.TabIndex = 147
        Me.UcfabMacroKey86.Tag = "185"
        '
        'UcfabMacroKey87
        '
        Me.UcfabMacroKey87.Location = New System.Drawing.Point(11, 101)
        Me.UcfabMacroKey87.Name = "UcfabMacroKey87"
        Me.UcfabMacroKey87.Size = New System.Drawing.Size(979, 24)
        Me.UcfabMacroKey87.TabIndex = 146
        Me.UcfabMacroKey87.Tag = "186"
        '
        'UcfabMacroKey88
        '
        Me.UcfabMacroKey88.Location = New System.Drawing.Point(11, 77)
        Me.UcfabMacroKey88.Name = "UcfabMacroKey88"
        Me.UcfabMacroKey88.Size = New System.Drawing.Size(979, 25)
        Me.UcfabMacroKey88.TabIndex = 145
        Me.UcfabMacroKey88.Tag = "187"
        '
        'UcfabMacroKey89
        '
        Me.UcfabMacroKey89.Location = New System.Drawing.Point(11, 53)
        Me.UcfabMacroKey89.Name = "UcfabMacroKey89"
        Me.UcfabMacroKey89.Size = New System.Drawing.Size(971, 23)
        Me.UcfabMacroKey89.TabIndex = 144
        Me.UcfabMacroKey89.Tag = "188"
        '
        'UcfabMacroKey90
        '
        Me.UcfabMacroKey90.Location = New System.Drawing.Point(11, 29)
        Me.UcfabMacroKey90.Name = "UcfabMacroKey90"
        Me.UcfabMacroKey90.Size = New System.Drawing.Size(979, 24)
        Me.UcfabMacroKey90.TabIndex = 143
        Me.UcfabMacroKey90.Tag = "189"
        '
        'tpgMacroKeys4
        '
        Me.tpgMacroKeys4.Controls.Add(Me.Label18)
        Me.tpgMacroKeys4.Controls.Add(Me.Label19)
        Me.tpgMacroKeys4.Controls.Add(Me.Label20)
        Me.tpgMacroKeys4.Controls.Add(Me.Label21)
        Me.tpgMacroKeys4.Controls.Add(Me.Label22)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey91)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey92)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey93)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey94)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey95)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey96)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey97)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey98)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey99)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey100)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey101)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey102)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey103)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey104)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey105)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey106)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey107)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey108)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey109)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey110)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey111)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey112)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey113)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey114)
        Me.tpgMacroKeys4.Location = New System.Drawing.Point(4, 94)
        Me.tpgMacroKeys4.Name = "tpgMacroKeys4"
        Me.tpgMacroKeys4.Size = New System.Drawing.Size(192, 2)
        Me.tpgMacroKeys4.TabIndex = 14
        Me.tpgMacroKeys4.Text = "MacroFuncKey 4"
        Me.tpgMacroKeys4.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(679, 6)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(56, 23)
        Me.Label18.TabIndex = 200
        Me.Label18.Text = "4"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(564, 6)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(56, 23)
        Me.Label19.TabIndex = 199
        Me.Label19.Text = "3"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(458, 6)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(56, 23)
        Me.Label20.TabIndex = 198
        Me.Label20.Text = "2"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(346, 6)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(56, 23)
        Me.Label21.TabIndex = 197
        Me.Label21.Text = "1"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(231, 6)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(56, 23)
        Me.Label22.TabIndex = 196
        Me.Label22.Text = "0"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UcfabMacroKey91
        '
        Me.UcfabMacroKey91.Location = New System.Drawing.Point(11, 581)
        Me.UcfabMacroKey91.Name = "UcfabMacroKey91"
        Me.UcfabMacroKey91.Size = New System.Drawing.Size(987, 24)
        Me.UcfabMacroKey91.TabIndex = 195
        Me.UcfabMacroKey91.Tag = "144"
        Me.UcfabMacroKey91.Visible = False
        '
        'UcfabMacroKey92
        '
        Me.UcfabMacroKey92.Location = New System.Drawing.Point(11, 557)
        Me.UcfabMacroKey92.Name = "UcfabMacroKey92"
        Me.UcfabMacroKey92.Size = New System.Drawing.Size(995, 24)
        Me.UcfabMacroKey92.TabIndex = 194
        Me.UcfabMacroKey92.Tag = "145"
        Me.UcfabMacroKey92.Visible = False
        '
        'UcfabMacroKey93
        '
        Me.UcfabMacroKey93.Location = New System.Drawing.Point(11, 533)
        Me.UcfabMacroKey93.Name = "UcfabMacroKey93"
        Me.UcfabMacroKey93.Size = New System.Drawing.Size(995, 24)
        Me.UcfabMacroKey93.TabIndex = 193
        Me.UcfabMacroKey93.Tag = "146"
        '
        'UcfabMacroKey94
        '
        Me.UcfabMacroKey94.Location = New System.Drawing.Point(11, 509)
        Me.UcfabMacroKey94.Name = "UcfabMacroKey94"
        Me.UcfabMacroKey94.Size = New System.Drawing.Size(995, 24)
        Me.UcfabMacroKey94.TabIndex = 192
        Me.UcfabMacroKey94.Tag = "147"
        '
        'UcfabMacroKey95
        '
        Me.UcfabMacroKey95.Location = New System.Drawing.Point(11, 485)
        Me.UcfabMacroKey95.Name = "UcfabMacroKey95"
        Me.UcfabMacroKey95.Size = New System.Drawing.Size(987, 24)
        Me.UcfabMacroKey95.TabIndex = 191
        Me.UcfabMacroKey95.Tag = "148"
        '
        'UcfabMacroKey96
        '
        Me.UcfabMacroKey96.Location = New System.Drawing.Point(11, 461)
        Me.UcfabMacroKey96.Name = "UcfabMacroKey96"
        Me.UcfabMacroKey96.Size = New System.Drawing.Size(987, 24)
        Me.UcfabMacroKey96.TabIndex = 190
        Me.UcfabMacroKey96.Tag = "149"
        '
        'UcfabMacroKey97
        '
        Me.UcfabMacroKey97.Location = New System.Drawing.Point(11, 437)
        Me.UcfabMacroKey97.Name = "UcfabMacroKey97"
        Me.UcfabMacroKey97.Size = New System.Drawing.Size(987, 24)
        Me.UcfabMacroKey97.TabIndex = 189
        Me.UcfabMacroKey97.Tag = "150"
        '
        'UcfabMacroKey98
        '
        Me.UcfabMacroKey98.Location = New System.Drawing.Point(11, 413)
        Me.UcfabMacroKey98.Name = "UcfabMacroKey98"
        Me.UcfabMacroKey98.Size = New System.Drawing.Size(987, 24)
        Me.UcfabMacroKey98.TabIndex = 188
        Me.UcfabMacroKey98.Tag = "151"
        '
        'UcfabMacroKey99
        '
        Me.UcfabMacroKey99.Location = New System.Drawing.Point(11, 389)
        Me.UcfabMacroKey99.Name = "UcfabMacroKey99"
        Me.UcfabMacroKey99.Size = New System.Drawing.Size(987, 24)
        Me.UcfabMacroKey99.TabIndex = 187
        Me.UcfabMacroKey99.Tag = "152"
        '
        'UcfabMacroKey100
        '
        Me.UcfabMacroKey100.Location = New System.Drawing.Point(11, 365)
        Me.UcfabMacroKey100.Name = "UcfabMacroKey100"
        Me.UcfabMacroKey100.Size = New System.Drawing.Size(987, 24)
        Me.UcfabMacroKey100.TabIndex = 186
        Me.UcfabMacroKey100.Tag = "153"
        '
        'UcfabMacroKey101
        '
        Me.UcfabMacroKey101.Location = New System.Drawing.Point(11, 341)
        Me.UcfabMacroKey101.Name = "UcfabMacroKey101"
        Me.UcfabMacroKey101.Size = New System.Drawing.Size(987, 24)
        Me.UcfabMacroKey101.TabIndex = 185
        Me.UcfabMacroKey101.Tag = "154"
        '
        'UcfabMacroKey102
        '
        Me.UcfabMacroKey102.Location = New System.Drawing.Point(11, 317)
        Me.UcfabMacroKey102.Name = "UcfabMacroKey102"
        Me.UcfabMacroKey102.Size = New System.Drawing.Size(987, 24)
        Me.UcfabMacroKey102.TabIndex = 184
        Me.UcfabMacroKey102.Tag = "155"
        '
        'UcfabMacroKey103
        '
        Me.UcfabMacroKey103.Location = New System.Drawing.Point(11, 293)
        Me.UcfabMacroKey103.Name = "UcfabMacroKey103"
        Me.UcfabMacroKey103.Size = New System.Drawing.Size(987, 24)
        Me.UcfabMacroKey103.TabIndex = 183
        Me.UcfabMacroKey103.Tag = "156"
        '
        'UcfabMacroKey104
        '
        Me.UcfabMacroKey104.Location = New System.Drawing.Point(11, 269)
        Me.UcfabMacroKey104.Name = "UcfabMacroKey104"
        Me.UcfabMacroKey104.Size = New System.Drawing.Size(987, 24)
        Me.UcfabMacroKey104.TabIndex = 182
        Me.UcfabMacroKey104.Tag = "157"
        '
        'UcfabMacroKey105
        '
        Me.UcfabMacroKey105.Location = New System.Drawing.Point(11, 245)
        Me.UcfabMacroKey105.Name = "UcfabMacroKey105"
        Me.UcfabMacroKey105.Size = New System.Drawing.Size(987, 24)
        Me.UcfabMacroKey105.TabIndex = 181
        Me.UcfabMacroKey105.Tag = "158"
        '
        'UcfabMacroKey106
        '
        Me.UcfabMacroKey106.Location = New System.Drawing.Point(11, 221)
        Me.UcfabMacroKey106.Name = "UcfabMacroKey106"
        Me.UcfabMacroKey106.Size = New System.Drawing.Size(979, 24)
        Me.UcfabMacroKey106.TabIndex = 180
        Me.UcfabMacroKey106.Tag = "159"
        '
        'UcfabMacroKey107
        '
        Me.UcfabMacroKey107.Location = New System.Drawing.Point(11, 197)
        Me.UcfabMacroKey107.Name = "UcfabMacroKey107"
        Me.UcfabMacroKey107.Size = New System.Drawing.Size(987, 24)
        Me.UcfabMacroKey107.TabIndex = 179
        Me.UcfabMacroKey107.Tag = "160"
        '
        'UcfabMacroKey108
        '
        Me.UcfabMacroKey108.Location = New System.Drawing.Point(11, 173)
        Me.UcfabMacroKey108.Name = "UcfabMacroKey108"
        Me.UcfabMacroKey108.Size = New System.Drawing.Size(979, 24)
        Me.UcfabMacroKey108.TabIndex = 178
        Me.UcfabMacroKey108.Tag = "161"
        '
        'UcfabMacroKey109
        '
        Me.UcfabMacroKey109.Location = New System.Drawing.Point(11, 149)
        Me.UcfabMacroKey109.Name = "UcfabMacroKey109"
        Me.UcfabMacroKey109.Size = New System.Drawing.Size(979, 24)
        Me.UcfabMacroKey109.TabIndex = 177
        Me.UcfabMacroKey109.Tag = "162"
        '
        'UcfabMacroKey110
        '
        Me.UcfabMacroKey110.Location = New System.Drawing.Point(11, 125)
        Me.UcfabMacroKey110.Name = "UcfabMacroKey110"
        Me.UcfabMacroKey110.Size = New System.Drawing.Size(979, 24)
        Me.UcfabMacroKey110.TabIndex = 176
        Me.UcfabMacroKey110.Tag = "163"
        '
        'UcfabMacroKey111
        '
        Me.UcfabMacroKey111.Location = New System.Drawing.Point(11, 101)
        Me.UcfabMacroKey111.Name = "UcfabMacroKey111"
        Me.UcfabMacroKey111.Size = New System.Drawing.Size(987, 24)
        Me.UcfabMacroKey111.TabIndex = 175
        Me.UcfabMacroKey111.Tag = "164"
        '
        'UcfabMacroKey112
        '
        Me.UcfabMacroKey112.Location = New System.Drawing.Point(11, 77)
        Me.UcfabMacroKey112.Name = "UcfabMacroKey112"
        Me.UcfabMacroKey112.Size = New System.Drawing.Size(987, 25)
        Me.UcfabMacroKey112.TabIndex = 174
        Me.UcfabMacroKey112.Tag = "165"
        '
        'UcfabMacroKey113
        '
        Me.UcfabMacroKey113.Location = New System.Drawing.Point(11, 53)
        Me.UcfabMacroKey113.Name = "UcfabMacroKey113"
        Me.UcfabMacroKey113.Size = New System.Drawing.Size(979, 23)
        Me.UcfabMacroKey113.TabIndex = 173
        Me.UcfabMacroKey113.Tag = "166"
        '
        'UcfabMacroKey114
        '
        Me.UcfabMacroKey114.Location = New System.Drawing.Point(11, 29)
        Me.UcfabMacroKey114.Name = "UcfabMacroKey114"
        Me.UcfabMacroKey114.Size = New System.Drawing.Size(987, 24)
        Me.UcfabMacroKey114.TabIndex = 172
        Me.UcfabMacroKey114.Tag = "167"
        '
        'tpgMacroKeys5
        '
        Me.tpgMacroKeys5.Controls.Add(Me.Label23)
        Me.tpgMacroKeys5.Controls.Add(Me.Label24)
        Me.tpgMacroKeys5.Controls.Add(Me.Label25)
        Me.tpgMacroKeys5.Controls.Add(Me.Label26)
        Me.tpgMacroKeys5.Controls.Add(Me.Label27)
        Me.tpgMacroKeys5.Controls.Add(Me.UcfabMacroKey118)
        Me.tpgMacroKeys5.Controls.Add(Me.UcfabMacroKey119)
        Me.tpgMacroKeys5.Controls.Add(Me.UcfabMacroKey120)
        Me.tpgMacroKeys5.Controls.Add(Me.UcfabMacroKey121)
        Me.tpgMacroKeys5.Controls.Add(Me.UcfabMacroKey122)
        Me.tpgMacroKeys5.Controls.Add(Me.UcfabMacroKey123)
        Me.tpgMacroKeys5.Controls.Add(Me.UcfabMacroKey124)
        Me.tpgMacroKeys5.Controls.Add(Me.UcfabMacroKey125)
        Me.tpgMacroKeys5.Controls.Add(Me.UcfabMacroKey126)
        Me.tpgMacroKeys5.Controls.Add(Me.UcfabMacroKey127)
        Me.tpgMacroKeys5.Controls.Add(Me.UcfabMacroKey128)
        Me.tpgMacroKeys5.Controls.Add(Me.UcfabMacroKey129)
        Me.tpgMacroKeys5.Controls.Add(Me.UcfabMacroKey130)
        Me.tpgMacroKeys5.Controls.Add(Me.UcfabMacroKey131)
        Me.tpgMacroKeys5.Controls.Add(Me.UcfabMacroKey132)
        Me.tpgMacroKeys5.Controls.Add(Me.UcfabMacroKey133)
        Me.tpgMacroKeys5.Controls.Add(Me.UcfabMacroKey134)
        Me.tpgMacroKeys5.Controls.Add(Me.UcfabMacroKey135)
        Me.tpgMacroKeys5.Controls.Add(Me.UcfabMacroKey136)
        Me.tpgMacroKeys5.Controls.Add(Me.UcfabMacroKey137)
        Me.tpgMacroKeys5.Controls.Add(Me.UcfabMacroKey138)
        Me.tpgMacroKeys5.Location = New System.Drawing.Point(4, 94)
        Me.tpgMacroKeys5.Name = "tpgMacroKeys5"
        Me.tpgMacroKeys5.Size = New System.Drawing.Size(192, 2)
        Me.tpgMacroKeys5.TabIndex = 15
        Me.tpgMacroKeys5.Text = "MacroFuncKey 5"
        Me.tpgMacroKeys5.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(679, 6)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(56, 23)
        Me.Label23.TabIndex = 229
        Me.Label23.Text = "4"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(564, 6)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(56, 23)
        Me.Label24.TabIndex = 228
        Me.Label24.Text = "3"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(458, 6)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(56, 23)
        Me.Label25.TabIndex = 227
        Me.Label25.Text = "2"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(346, 6)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(56, 23)
        Me.Label26.TabIndex = 226
        Me.Label26.Text = "1"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(231, 6)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(56, 23)
        Me.Label27.TabIndex = 225
        Me.Label27.Text = "0"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UcfabMacroKey118
        '
        Me.UcfabMacroKey118.Location = New System.Drawing.Point(11, 509)
        Me.UcfabMacroKey118.Name = "UcfabMacroKey118"
        Me.UcfabMacroKey118.Size = New System.Drawing.Size(988, 24)
        Me.UcfabMacroKey118.TabIndex = 221
        Me.UcfabMacroKey118.Tag = "124"
        '
        'UcfabMacroKey119
        '
        Me.UcfabMacroKey119.Location = New System.Drawing.Point(11, 485)
        Me.UcfabMacroKey119.Name = "UcfabMacroKey119"
        Me.UcfabMacroKey119.Size = New System.Drawing.Size(980, 24)
        Me.UcfabMacroKey119.TabIndex = 220
        Me.UcfabMacroKey119.Tag = "125"
        '
        'UcfabMacroKey120
        '
        Me.UcfabMacroKey120.Location = New System.Drawing.Point(11, 461)
        Me.UcfabMacroKey120.Name = "UcfabMacroKey120"
        Me.UcfabMacroKey120.Size = New System.Drawing.Size(980, 24)
        Me.UcfabMacroKey120.TabIndex = 219
        Me.UcfabMacroKey120.Tag = "126"
        '
        'UcfabMacroKey121
        '
        Me.UcfabMacroKey121.Location = New System.Drawing.Point(11, 437)
        Me.UcfabMacroKey121.Name = "UcfabMacroKey121"
        Me.UcfabMacroKey121.Size = New System.Drawing.Size(1000, 24)
        Me.UcfabMacroKey121.TabIndex = 218
        Me.UcfabMacroKey121.Tag = "127"
        '
        'UcfabMacroKey122
        '
        Me.UcfabMacroKey122.Location = New System.Drawing.Point(11, 413)
        Me.UcfabMacroKey122.Name = "UcfabMacroKey122"
        Me.UcfabMacroKey122.Size = New System.Drawing.Size(1000, 24)
        Me.UcfabMacroKey122.TabIndex = 217
        Me.UcfabMacroKey122.Tag = "128"
        '
        'UcfabMacroKey123
        '
        Me.UcfabMacroKey123.Location = New System.Drawing.Point(11, 389)
        Me.UcfabMacroKey123.Name = "UcfabMacroKey123"
        Me.UcfabMacroKey123.Size = New System.Drawing.Size(1000, 24)
        Me.UcfabMacroKey123.TabIndex = 216
        Me.UcfabMacroKey123.Tag = "129"
        '
        'UcfabMacroKey124
        '
        Me.UcfabMacroKey124.Location = New System.Drawing.Point(11, 365)
        Me.UcfabMacroKey124.Name = "UcfabMacroKey124"
        Me.UcfabMacroKey124.Size = New System.Drawing.Size(1000, 24)
        Me.UcfabMacroKey124.TabIndex = 215
        Me.UcfabMacroKey124.Tag = "130"
        '
        'UcfabMacroKey125
        '
        Me.UcfabMacroKey125.Location = New System.Drawing.Point(11, 341)
        Me.UcfabMacroKey125.Name = "UcfabMacroKey125"
        Me.UcfabMacroKey125.Size = New System.Drawing.Size(1000, 24)
        Me.UcfabMacroKey125.TabIndex = 214
        Me.UcfabMacroKey125.Tag = "131"
        '
        'UcfabMacroKey126
        '
        Me.UcfabMacroKey126.Location = New System.Drawing.Point(11, 317)
        Me.UcfabMacroKey126.Name = "UcfabMacroKey126"
        Me.UcfabMacroKey126.Size = New System.Drawing.Size(1000, 24)
        Me.UcfabMacroKey126.TabIndex = 213
        Me.UcfabMacroKey126.Tag = "132"
        '
        'UcfabMacroKey127
        '
        Me.UcfabMacroKey127.Location = New System.Drawing.Point(11, 293)
        Me.UcfabMacroKey127.Name = "UcfabMacroKey127"
        Me.UcfabMacroKey127.Size = New System.Drawing.Size(1000, 24)
        Me.UcfabMacroKey127.TabIndex = 212
        Me.UcfabMacroKey127.Tag = "133"
        '
        'UcfabMacroKey128
        '
        Me.UcfabMacroKey128.Location = New System.Drawing.Point(11, 269)
        Me.UcfabMacroKey128.Name = "UcfabMacroKey128"
        Me.UcfabMacroKey128.Size = New System.Drawing.Size(1000, 24)
        Me.UcfabMacroKey128.TabIndex = 211
        Me.UcfabMacroKey128.Tag = "134"
        '
        'UcfabMacroKey129
        '
        Me.UcfabMacroKey129.Location = New System.Drawing.Point(11, 245)
        Me.UcfabMacroKey129.Name = "UcfabMacroKey129"
        Me.UcfabMacroKey129.Size = New System.Drawing.Size(1000, 24)
        Me.UcfabMacroKey129.TabIndex = 210
        Me.UcfabMacroKey129.Tag = "135"
        '
        'UcfabMacroKey130
        '
        Me.UcfabMacroKey130.Location = New System.Drawing.Point(11, 221)
        Me.UcfabMacroKey130.Name = "UcfabMacroKey130"
        Me.UcfabMacroKey130.Size = New System.Drawing.Size(1000, 24)
        Me.UcfabMacroKey130.TabIndex = 209
        Me.UcfabMacroKey130.Tag = "136"
        '
        'UcfabMacroKey131
        '
        Me.UcfabMacroKey131.Location = New System.Drawing.Point(11, 197)
        Me.UcfabMacroKey131.Name = "UcfabMacroKey131"
        Me.UcfabMacroKey131.Size = New System.Drawing.Size(1008, 24)
        Me.UcfabMacroKey131.TabIndex = 208
        Me.UcfabMacroKey131.Tag = "137"
        '
        'UcfabMacroKey132
        '
        Me.UcfabMacroKey132.Location = New System.Drawing.Point(11, 173)
        Me.UcfabMacroKey132.Name = "UcfabMacroKey132"
        Me.UcfabMacroKey132.Size = New System.Drawing.Size(1000, 24)
        Me.UcfabMacroKey132.TabIndex = 207
        Me.UcfabMacroKey132.Tag = "138"
        '
        'UcfabMacroKey133
        '
        Me.UcfabMacroKey133.Location = New System.Drawing.Point(11, 149)
        Me.UcfabMacroKey133.Name = "UcfabMacroKey133"
        Me.UcfabMacroKey133.Size = New System.Drawing.Size(1000, 24)
        Me.UcfabMacroKey133.TabIndex = 206
        Me.UcfabMacroKey133.Tag = "138"
        '
        'UcfabMacroKey134
        '
        Me.UcfabMacroKey134.Location = New System.Drawing.Point(11, 125)
        Me.UcfabMacroKey134.Name = "UcfabMacroKey134"
        Me.UcfabMacroKey134.Size = New System.Drawing.Size(1000, 24)
        Me.UcfabMacroKey134.TabIndex = 205
        Me.UcfabMacroKey134.Tag = "139"
        '
        'UcfabMacroKey135
        '
        Me.UcfabMacroKey135.Location = New System.Drawing.Point(11, 101)
        Me.UcfabMacroKey135.Name = "UcfabMacroKey135"
        Me.UcfabMacroKey135.Size = New System.Drawing.Size(1008, 24)
        Me.UcfabMacroKey135.TabIndex = 204
        Me.UcfabMacroKey135.Tag = "140"
        '
        'UcfabMacroKey136
        '
        Me.UcfabMacroKey136.Location = New System.Drawing.Point(11, 77)
        Me.UcfabMacroKey136.Name = "UcfabMacroKey136"
        Me.UcfabMacroKey136.Size = New System.Drawing.Size(1008, 25)
        Me.UcfabMacroKey136.TabIndex = 203
        Me.UcfabMacroKey136.Tag = "141"
        '
        'UcfabMacroKey137
        '
        Me.UcfabMacroKey137.Location = New System.Drawing.Point(11, 53)
        Me.UcfabMacroKey137.Name = "UcfabMacroKey137"
        Me.UcfabMacroKey137.Size = New System.Drawing.Size(1000, 23)
        Me.UcfabMacroKey137.TabIndex = 202
        Me.UcfabMacroKey137.Tag = "142"
        '
        'UcfabMacroKey138
        '
        Me.UcfabMacroKey138.Location = New System.Drawing.Point(11, 29)
        Me.UcfabMacroKey138.Name = "UcfabMacroKey138"
        Me.UcfabMacroKey138.Size = New System.Drawing.Size(1008, 24)
        Me.UcfabMacroKey138.TabIndex = 201
        Me.UcfabMacroKey138.Tag = "143"
        '
        'tpgDescriptor
        '
        Me.tpgDescriptor.Controls.Add(Me.GroupBox13)
        Me.tpgDescriptor.Controls.Add(Me.GroupBox12)
        Me.tpgDescriptor.Location = New System.Drawing.Point(4, 112)
        Me.tpgDescriptor.Name = "tpgDescriptor"
        Me.tpgDescriptor.Padding = New System.Windows.Forms.Padding(3)
        Me.tpgDescriptor.Size = New System.Drawing.Size(192, 0)
        Me.tpgDescriptor.TabIndex = 16
        Me.tpgDescriptor.Text = "USB Descriptors"
        Me.tpgDescriptor.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox13.Controls.Add(Me.txtSerialNumberString)
        Me.GroupBox13.Controls.Add(Me.txtProductString)
        Me.GroupBox13.Controls.Add(Me.txtManufacturerString)
        Me.GroupBox13.Controls.Add(Me.Label72)
        Me.GroupBox13.Controls.Add(Me.Label67)
        Me.GroupBox13.Controls.Add(Me.hexLangIDH)
        Me.GroupBox13.Controls.Add(Me.Label68)
        Me.GroupBox13.Controls.Add(Me.hexLangIDL)
        Me.GroupBox13.Controls.Add(Me.Label71)
        Me.GroupBox13.Location = New System.Drawing.Point(200, 17)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(780, 140)
        Me.GroupBox13.TabIndex = 2
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "String Descriptors"
        '
        'txtSerialNumberString
        '
        Me.txtSerialNumberString.Location = New System.Drawing.Point(132, 104)
        Me.txtSerialNumberString.Name = "txtSerialNumberString"
        Me.txtSerialNumberString.Size = New System.Drawing.Size(632, 20)
        Me.txtSerialNumberString.TabIndex = 69
        '
        'txtProductString
        '
        Me.txtProductString.Location = New System.Drawing.Point(132, 78)
        Me.txtProductString.Name = "txtProductString"
        Me.txtProductString.Size = New System.Drawing.Size(632, 20)
        Me.txtProductString.TabIndex = 68
        '
        'txtManufacturerString
        '
        Me.txtManufacturerString.Location = New System.Drawing.Point(132, 52)
        Me.txtManufacturerString.Name = "txtManufacturerString"
        Me.txtManufacturerString.Size = New System.Drawing.Size(632, 20)
        Me.txtManufacturerString.TabIndex = 67
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(6, 104)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(120, 23)
        Me.Label72.TabIndex = 66
        Me.Label72.Text = "Serial Number String"
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(6, 81)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(120, 23)
        Me.Label67.TabIndex = 65
        Me.Label67.Text = "Product String"
        '
        'hexLangIDH
        '
        Me.hexLangIDH.Location = New System.Drawing.Point(162, 19)
        Me.hexLangIDH.Name = "hexLangIDH"
        Me.hexLangIDH.Size = New System.Drawing.Size(24, 32)
        Me.hexLangIDH.TabIndex = 64
        Me.hexLangIDH.Value = CType(0, Long)
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(6, 55)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(120, 23)
        Me.Label68.TabIndex = 63
        Me.Label68.Text = "Manufacturer String"
        '
        'hexLangIDL
        '
        Me.hexLangIDL.Location = New System.Drawing.Point(132, 19)
        Me.hexLangIDL.Name = "hexLangIDL"
        Me.hexLangIDL.Size = New System.Drawing.Size(24, 32)
        Me.hexLangIDL.TabIndex = 21
        Me.hexLangIDL.Value = CType(0, Long)
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(6, 26)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(72, 23)
        Me.Label71.TabIndex = 0
        Me.Label71.Text = "LangID"
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox12.Controls.Add(Me.hexVersionH)
        Me.GroupBox12.Controls.Add(Me.hexVersionL)
        Me.GroupBox12.Controls.Add(Me.Label70)
        Me.GroupBox12.Controls.Add(Me.hexProductIDH)
        Me.GroupBox12.Controls.Add(Me.hexVendorIDH)
        Me.GroupBox12.Controls.Add(Me.Label66)
        Me.GroupBox12.Controls.Add(Me.hexProductIDL)
        Me.GroupBox12.Controls.Add(Me.hexVendorIDL)
        Me.GroupBox12.Controls.Add(Me.Label69)
        Me.GroupBox12.Location = New System.Drawing.Point(19, 17)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(166, 140)
        Me.GroupBox12.TabIndex = 1
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Device Descriptor"
        '
        'hexVersionH
        '
        Me.hexVersionH.Location = New System.Drawing.Point(131, 78)
        Me.hexVersionH.Name = "hexVersionH"
        Me.hexVersionH.Size = New System.Drawing.Size(24, 32)
        Me.hexVersionH.TabIndex = 68
        Me.hexVersionH.Value = CType(0, Long)
        '
        'hexVersionL
        '
        Me.hexVersionL.Location = New System.Drawing.Point(102, 78)
        Me.hexVersionL.Name = "hexVersionL"
        Me.hexVersionL.Size = New System.Drawing.Size(24, 24)
        Me.hexVersionL.TabIndex = 67
        Me.hexVersionL.Value = CType(0, Long)
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(6, 80)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(90, 23)
        Me.Label70.TabIndex = 66
        Me.Label70.Text = "Version(BCD)"
        '
        'hexProductIDH
        '
        Me.hexProductIDH.Location = New System.Drawing.Point(131, 52)
        Me.hexProductIDH.Name = "hexProductIDH"
        Me.hexProductIDH.Size = New System.Drawing.Size(24, 32)
        Me.hexProductIDH.TabIndex = 65
        Me.hexProductIDH.Value = CType(0, Long)
        '
        'hexVendorIDH
        '
        Me.hexVendorIDH.Location = New System.Drawing.Point(132, 25)
        Me.hexVendorIDH.Name = "hexVendorIDH"
        Me.hexVendorIDH.Size = New System.Drawing.Size(24, 32)
        Me.hexVendorIDH.TabIndex = 64
        Me.hexVendorIDH.Value = CType(0, Long)
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(6, 55)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(60, 23)
        Me.Label66.TabIndex = 63
        Me.Label66.Text = "Product ID"
        '
        'hexProductIDL
        '
        Me.hexProductIDL.Location = New System.Drawing.Point(102, 52)
        Me.hexProductIDL.Name = "hexProductIDL"
        Me.hexProductIDL.Size = New System.Drawing.Size(24, 24)
        Me.hexProductIDL.TabIndex = 27
        Me.hexProductIDL.Value = CType(0, Long)
        '
        'hexVendorIDL
        '
        Me.hexVendorIDL.Location = New System.Drawing.Point(102, 25)
        Me.hexVendorIDL.Name = "hexVendorIDL"
        Me.hexVendorIDL.Size = New System.Drawing.Size(24, 32)
        Me.hexVendorIDL.TabIndex = 21
        Me.hexVendorIDL.Value = CType(0, Long)
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(6, 26)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(72, 23)
        Me.Label69.TabIndex = 0
        Me.Label69.Text = "Vendor ID"
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile, Me.mnuHelp})
        '
        'mnuFile
        '
        Me.mnuFile.Index = 0
        Me.mnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuNew, Me.mnuOpen, Me.mnuSave, Me.mnuSaveAs, Me.MenuItem1, Me.mnuImport, Me.mnuClose, Me.mnuExit})
        Me.mnuFile.MergeType = System.Windows.Forms.MenuMerge.MergeItems
        Me.mnuFile.Text = "&File"
        '
        'mnuNew
        '
        Me.mnuNew.Index = 0
        Me.mnuNew.Shortcut = System.Windows.Forms.Shortcut.CtrlN
        Me.mnuNew.Text = "&New"
        '
        'mnuOpen
        '
        Me.mnuOpen.Index = 1
        Me.mnuOpen.MergeOrder = 1
        Me.mnuOpen.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.mnuOpen.Shortcut = System.Windows.Forms.Shortcut.CtrlO
        Me.mnuOpen.Text = "&Open..."
        '
        'mnuSave
        '
        Me.mnuSave.Index = 2
        Me.mnuSave.MergeOrder = 2
        Me.mnuSave.MergeType = System.Windows.Forms.MenuMerge.Replace
        Me.mnuSave.Shortcut = System.Windows.Forms.Shortcut.CtrlS
        Me.mnuSave.Text = "&Save"
        '
        'mnuSaveAs
        '
        Me.mnuSaveAs.Index = 3
        Me.mnuSaveAs.MergeOrder = 3
        Me.mnuSaveAs.MergeType = System.Windows.Forms.MenuMerge.Replace
        Me.mnuSaveAs.Text = "Save &As..."
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 4
        Me.MenuItem1.Text = "-"
        '
        'mnuImport
        '
        Me.mnuImport.Index = 5
        Me.mnuImport.Text = "&Import Matrix0 to Matrix3 From..."
        '
        'mnuClose
        '
        Me.mnuClose.Index = 6
        Me.mnuClose.MergeOrder = 4
        Me.mnuClose.Shortcut = System.Windows.Forms.Shortcut.None
        Me.mnuClose.Text = "-"
        '
        'mnuExit
        '
        Me.mnuExit.Index = 7
        Me.mnuExit.MergeOrder = 99
        Me.mnuExit.Text = "E&xit"
        '
        'mnuHelp
        '
        Me.mnuHelp.Index = 1
        Me.mnuHelp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuAbout})
        Me.mnuHelp.MergeOrder = 9
        Me.mnuHelp.MergeType = System.Windows.Forms.MenuMerge.MergeItems
        Me.mnuHelp.Text = "&Help"
        '
        'mnuAbout
        '
        Me.mnuAbout.Index = 0
        Me.mnuAbout.Text = "&About..."
        '
        'Label204
        '
        Me.Label204.Location = New System.Drawing.Point(224, 65)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(100, 23)
        Me.Label204.TabIndex = 23
        Me.Label204.Text = " (1 Hex)"
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label205
        '
        Me.Label205.Location = New System.Drawing.Point(8, 65)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(100, 32)
        Me.Label205.TabIndex = 22
        Me.Label205.Text = "Debounce Up Time (times)"
        '
        'Label206
        '
        Me.Label206.Location = New System.Drawing.Point(224, 99)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(56, 23)
        Me.Label206.TabIndex = 16
        Me.Label206.Text = " (2 Hex)"
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label207
        '
        Me.Label207.Location = New System.Drawing.Point(224, 32)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(100, 23)
        Me.Label207.TabIndex = 14
        Me.Label207.Text = " (1 Hex)"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label210
        '
        Me.Label210.Location = New System.Drawing.Point(8, 102)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(72, 23)
        Me.Label210.TabIndex = 3
        Me.Label210.Text = "Reserved:"
        '
        'Label211
        '
        Me.Label211.Location = New System.Drawing.Point(8, 30)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(100, 32)
        Me.Label211.TabIndex = 0
        Me.Label211.Text = "Debounce Down Time (times)"
        '
        'ImportFileDialog1
        '
        Me.ImportFileDialog1.FileName = "ImportFileDialog1"
        '
        'UcHexTextBox31
        '
        Me.UcHexTextBox31.Location = New System.Drawing.Point(136, 65)
        Me.UcHexTextBox31.Name = "UcHexTextBox31"
        Me.UcHexTextBox31.Size = New System.Drawing.Size(72, 24)
        Me.UcHexTextBox31.TabIndex = 24
        Me.UcHexTextBox31.Value = CType(0, Long)
        '
        'UcHexTextBox32
        '
        Me.UcHexTextBox32.Location = New System.Drawing.Point(166, 100)
        Me.UcHexTextBox32.Name = "UcHexTextBox32"
        Me.UcHexTextBox32.Size = New System.Drawing.Size(24, 24)
        Me.UcHexTextBox32.TabIndex = 20
        Me.UcHexTextBox32.Value = CType(0, Long)
        '
        'UcHexTextBox33
        '
        Me.UcHexTextBox33.Location = New System.Drawing.Point(136, 100)
        Me.UcHexTextBox33.Name = "UcHexTextBox33"
        Me.UcHexTextBox33.Size = New System.Drawing.Size(24, 24)
        Me.UcHexTextBox33.TabIndex = 19
        Me.UcHexTextBox33.Value = CType(0, Long)
        '
        'UcHexTextBox34
        '
        Me.UcHexTextBox34.Location = New System.Drawing.Point(136, 32)
        Me.UcHexTextBox34.Name = "UcHexTextBox34"
        Me.UcHexTextBox34.Size = New System.Drawing.Size(72, 24)
        Me.UcHexTextBox34.TabIndex = 17
        Me.UcHexTextBox34.Value = CType(0, Long)
        '
        'FrmFormatAB
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1028, 544)
        Me.Controls.Add(Me.tabFAB)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MainMenu1
        Me.Name = "FrmFormatAB"
        Me.Text = "FrmFormatAB"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.tabFAB.ResumeLayout(False)
        Me.tpgHeader.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.tpgSFunc.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.tpgMatrix0.ResumeLayout(False)
        Me.tpgMatrix1.ResumeLayout(False)
        Me.tpgMatrix2.ResumeLayout(False)
        Me.tpgMatrix3.ResumeLayout(False)
        Me.tpgMacroKeys0.ResumeLayout(False)
        Me.tpgMacroKeys1.ResumeLayout(False)
        Me.tpgMacroKeys2.ResumeLayout(False)
        Me.tpgMacroKeys3.ResumeLayout(False)
        Me.tpgMacroKeys4.ResumeLayout(False)
        Me.tpgMacroKeys5.ResumeLayout(False)
        Me.tpgDescriptor.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
