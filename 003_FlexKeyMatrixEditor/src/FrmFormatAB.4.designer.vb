Partial Class FrmFormatAB
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'UcfabMatrix0Key88
        '
        Me.UcfabMatrix0Key88.Name = "UcfabMatrix0Key88"
        Me.UcfabMatrix0Key88.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key88.TabIndex = 140
        Me.UcfabMatrix0Key88.Tag = "48"
        '
        'UcfabMatrix0Key73
        '
        Me.UcfabMatrix0Key73.Location = New System.Drawing.Point(856, 224)
        Me.UcfabMatrix0Key73.Name = "UcfabMatrix0Key73"
        Me.UcfabMatrix0Key73.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key73.TabIndex = 138
        Me.UcfabMatrix0Key73.Tag = "47"
        '
        'UcfabMatrix0Key74
        '
        Me.UcfabMatrix0Key74.Location = New System.Drawing.Point(744, 224)
        Me.UcfabMatrix0Key74.Name = "UcfabMatrix0Key74"
        Me.UcfabMatrix0Key74.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key74.TabIndex = 137
        Me.UcfabMatrix0Key74.Tag = "46"
        '
        'UcfabMatrix0Key75
        '
        Me.UcfabMatrix0Key75.Location = New System.Drawing.Point(632, 224)
        Me.UcfabMatrix0Key75.Name = "UcfabMatrix0Key75"
        Me.UcfabMatrix0Key75.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key75.TabIndex = 136
        Me.UcfabMatrix0Key75.Tag = "45"
        '
        'UcfabMatrix0Key76
        '
        Me.UcfabMatrix0Key76.Location = New System.Drawing.Point(520, 224)
        Me.UcfabMatrix0Key76.Name = "UcfabMatrix0Key76"
        Me.UcfabMatrix0Key76.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key76.TabIndex = 135
        Me.UcfabMatrix0Key76.Tag = "44"
        '
        'UcfabMatrix0Key77
        '
        Me.UcfabMatrix0Key77.Location = New System.Drawing.Point(408, 224)
        Me.UcfabMatrix0Key77.Name = "UcfabMatrix0Key77"
        Me.UcfabMatrix0Key77.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key77.TabIndex = 134
        Me.UcfabMatrix0Key77.Tag = "43"
        '
        'UcfabMatrix0Key78
        '
        Me.UcfabMatrix0Key78.Location = New System.Drawing.Point(296, 224)
        Me.UcfabMatrix0Key78.Name = "UcfabMatrix0Key78"
        Me.UcfabMatrix0Key78.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key78.TabIndex = 133
        Me.UcfabMatrix0Key78.Tag = "42"
        '
        'UcfabMatrix0Key79
        '
        Me.UcfabMatrix0Key79.Location = New System.Drawing.Point(184, 224)
        Me.UcfabMatrix0Key79.Name = "UcfabMatrix0Key79"
        Me.UcfabMatrix0Key79.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key79.TabIndex = 132
        Me.UcfabMatrix0Key79.Tag = "41"
        '
        'UcfabMatrix0Key80
        '
        Me.UcfabMatrix0Key80.Location = New System.Drawing.Point(72, 224)
        Me.UcfabMatrix0Key80.Name = "UcfabMatrix0Key80"
        Me.UcfabMatrix0Key80.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key80.TabIndex = 131
        Me.UcfabMatrix0Key80.Tag = "40"
        '
        'UcfabMatrix0Key65
        '
        Me.UcfabMatrix0Key65.Location = New System.Drawing.Point(856, 200)
        Me.UcfabMatrix0Key65.Name = "UcfabMatrix0Key65"
        Me.UcfabMatrix0Key65.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key65.TabIndex = 129
        Me.UcfabMatrix0Key65.Tag = "3F"
        '
        'UcfabMatrix0Key66
        '
        Me.UcfabMatrix0Key66.Location = New System.Drawing.Point(744, 200)
        Me.UcfabMatrix0Key66.Name = "UcfabMatrix0Key66"
        Me.UcfabMatrix0Key66.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key66.TabIndex = 128
        Me.UcfabMatrix0Key66.Tag = "3E"
        '
        'UcfabMatrix0Key67
        '
        Me.UcfabMatrix0Key67.Location = New System.Drawing.Point(632, 200)
        Me.UcfabMatrix0Key67.Name = "UcfabMatrix0Key67"
        Me.UcfabMatrix0Key67.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key67.TabIndex = 127
        Me.UcfabMatrix0Key67.Tag = "3D"
        '
        'UcfabMatrix0Key68
        '
        Me.UcfabMatrix0Key68.Location = New System.Drawing.Point(520, 200)
        Me.UcfabMatrix0Key68.Name = "UcfabMatrix0Key68"
        Me.UcfabMatrix0Key68.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key68.TabIndex = 126
        Me.UcfabMatrix0Key68.Tag = "3C"
        '
        'UcfabMatrix0Key69
        '
        Me.UcfabMatrix0Key69.Location = New System.Drawing.Point(408, 200)
        Me.UcfabMatrix0Key69.Name = "UcfabMatrix0Key69"
        Me.UcfabMatrix0Key69.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key69.TabIndex = 125
        Me.UcfabMatrix0Key69.Tag = "3B"
        '
        'UcfabMatrix0Key70
        '
        Me.UcfabMatrix0Key70.Location = New System.Drawing.Point(296, 200)
        Me.UcfabMatrix0Key70.Name = "UcfabMatrix0Key70"
        Me.UcfabMatrix0Key70.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key70.TabIndex = 124
        Me.UcfabMatrix0Key70.Tag = "3A"
        '
        'UcfabMatrix0Key71
        '
        Me.UcfabMatrix0Key71.Location = New System.Drawing.Point(184, 200)
        Me.UcfabMatrix0Key71.Name = "UcfabMatrix0Key71"
        Me.UcfabMatrix0Key71.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key71.TabIndex = 123
        Me.UcfabMatrix0Key71.Tag = "39"
        '
        'UcfabMatrix0Key72
        '
        Me.UcfabMatrix0Key72.Location = New System.Drawing.Point(72, 200)
        Me.UcfabMatrix0Key72.Name = "UcfabMatrix0Key72"
        Me.UcfabMatrix0Key72.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key72.TabIndex = 122
        Me.UcfabMatrix0Key72.Tag = "38"
        '
        'UcfabMatrix0Key57
        '
        Me.UcfabMatrix0Key57.Location = New System.Drawing.Point(856, 176)
        Me.UcfabMatrix0Key57.Name = "UcfabMatrix0Key57"
        Me.UcfabMatrix0Key57.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key57.TabIndex = 120
        Me.UcfabMatrix0Key57.Tag = "37"
        '
        'UcfabMatrix0Key58
        '
        Me.UcfabMatrix0Key58.Location = New System.Drawing.Point(744, 176)
        Me.UcfabMatrix0Key58.Name = "UcfabMatrix0Key58"
        Me.UcfabMatrix0Key58.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key58.TabIndex = 119
        Me.UcfabMatrix0Key58.Tag = "36"
        '
        'UcfabMatrix0Key59
        '
        Me.UcfabMatrix0Key59.Location = New System.Drawing.Point(632, 176)
        Me.UcfabMatrix0Key59.Name = "UcfabMatrix0Key59"
        Me.UcfabMatrix0Key59.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key59.TabIndex = 118
        Me.UcfabMatrix0Key59.Tag = "35"
        '
        'UcfabMatrix0Key60
        '
        Me.UcfabMatrix0Key60.Location = New System.Drawing.Point(520, 176)
        Me.UcfabMatrix0Key60.Name = "UcfabMatrix0Key60"
        Me.UcfabMatrix0Key60.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key60.TabIndex = 117
        Me.UcfabMatrix0Key60.Tag = "34"
        '
        'UcfabMatrix0Key61
        '
        Me.UcfabMatrix0Key61.Location = New System.Drawing.Point(408, 176)
        Me.UcfabMatrix0Key61.Name = "UcfabMatrix0Key61"
        Me.UcfabMatrix0Key61.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key61.TabIndex = 116
        Me.UcfabMatrix0Key61.Tag = "33"
        '
        'UcfabMatrix0Key62
        '
        Me.UcfabMatrix0Key62.Location = New System.Drawing.Point(296, 176)
        Me.UcfabMatrix0Key62.Name = "UcfabMatrix0Key62"
        Me.UcfabMatrix0Key62.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key62.TabIndex = 115
        Me.UcfabMatrix0Key62.Tag = "32"
        '
        'UcfabMatrix0Key63
        '
        Me.UcfabMatrix0Key63.Location = New System.Drawing.Point(184, 176)
        Me.UcfabMatrix0Key63.Name = "UcfabMatrix0Key63"
        Me.UcfabMatrix0Key63.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key63.TabIndex = 114
        Me.UcfabMatrix0Key63.Tag = "31"
        '
        'UcfabMatrix0Key64
        '
        Me.UcfabMatrix0Key64.Location = New System.Drawing.Point(72, 176)
        Me.UcfabMatrix0Key64.Name = "UcfabMatrix0Key64"
        Me.UcfabMatrix0Key64.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key64.TabIndex = 113
        Me.UcfabMatrix0Key64.Tag = "30"
        '
        'UcfabMatrix0Key49
        '
        Me.UcfabMatrix0Key49.Location = New System.Drawing.Point(856, 152)
        Me.UcfabMatrix0Key49.Name = "UcfabMatrix0Key49"
        Me.UcfabMatrix0Key49.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key49.TabIndex = 111
        Me.UcfabMatrix0Key49.Tag = "2F"
        '
        'UcfabMatrix0Key50
        '
        Me.UcfabMatrix0Key50.Location = New System.Drawing.Point(744, 152)
        Me.UcfabMatrix0Key50.Name = "UcfabMatrix0Key50"
        Me.UcfabMatrix0Key50.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key50.TabIndex = 110
        Me.UcfabMatrix0Key50.Tag = "2E"
        '
        'UcfabMatrix0Key51
        '
        Me.UcfabMatrix0Key51.Location = New System.Drawing.Point(632, 152)
        Me.UcfabMatrix0Key51.Name = "UcfabMatrix0Key51"
        Me.UcfabMatrix0Key51.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key51.TabIndex = 109
        Me.UcfabMatrix0Key51.Tag = "2D"
        '
        'UcfabMatrix0Key52
        '
        Me.UcfabMatrix0Key52.Location = New System.Drawing.Point(520, 152)
        Me.UcfabMatrix0Key52.Name = "UcfabMatrix0Key52"
        Me.UcfabMatrix0Key52.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key52.TabIndex = 108
        Me.UcfabMatrix0Key52.Tag = "2C"
        '
        'UcfabMatrix0Key53
        '
        Me.UcfabMatrix0Key53.Location = New System.Drawing.Point(408, 152)
        Me.UcfabMatrix0Key53.Name = "UcfabMatrix0Key53"
        Me.UcfabMatrix0Key53.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key53.TabIndex = 107
        Me.UcfabMatrix0Key53.Tag = "2B"
        '
        'UcfabMatrix0Key54
        '
        Me.UcfabMatrix0Key54.Location = New System.Drawing.Point(296, 152)
        Me.UcfabMatrix0Key54.Name = "UcfabMatrix0Key54"
        Me.UcfabMatrix0Key54.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key54.TabIndex = 106
        Me.UcfabMatrix0Key54.Tag = "2A"
        '
        'UcfabMatrix0Key55
        '
        Me.UcfabMatrix0Key55.Location = New System.Drawing.Point(184, 152)
        Me.UcfabMatrix0Key55.Name = "UcfabMatrix0Key55"
        Me.UcfabMatrix0Key55.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key55.TabIndex = 105
        Me.UcfabMatrix0Key55.Tag = "29"
        '
        'UcfabMatrix0Key56
        '
        Me.UcfabMatrix0Key56.Location = New System.Drawing.Point(72, 152)
        Me.UcfabMatrix0Key56.Name = "UcfabMatrix0Key56"
        Me.UcfabMatrix0Key56.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key56.TabIndex = 104
        Me.UcfabMatrix0Key56.Tag = "28"
        '
        'UcfabMatrix0Key41
        '
        Me.UcfabMatrix0Key41.Location = New System.Drawing.Point(856, 128)
        Me.UcfabMatrix0Key41.Name = "UcfabMatrix0Key41"
        Me.UcfabMatrix0Key41.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key41.TabIndex = 102
        Me.UcfabMatrix0Key41.Tag = "27"
        '
        'UcfabMatrix0Key42
        '
        Me.UcfabMatrix0Key42.Location = New System.Drawing.Point(744, 128)
        Me.UcfabMatrix0Key42.Name = "UcfabMatrix0Key42"
        Me.UcfabMatrix0Key42.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key42.TabIndex = 101
        Me.UcfabMatrix0Key42.Tag = "26"
        '
        'UcfabMatrix0Key43
        '
        Me.UcfabMatrix0Key43.Location = New System.Drawing.Point(632, 128)
        Me.UcfabMatrix0Key43.Name = "UcfabMatrix0Key43"
        Me.UcfabMatrix0Key43.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key43.TabIndex = 100
        Me.UcfabMatrix0Key43.Tag = "25"
        '
        'UcfabMatrix0Key44
        '
        Me.UcfabMatrix0Key44.Location = New System.Drawing.Point(520, 128)
        Me.UcfabMatrix0Key44.Name = "UcfabMatrix0Key44"
        Me.UcfabMatrix0Key44.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key44.TabIndex = 99
        Me.UcfabMatrix0Key44.Tag = "24"
        '
        'UcfabMatrix0Key45
        '
        Me.UcfabMatrix0Key45.Location = New System.Drawing.Point(408, 128)
        Me.UcfabMatrix0Key45.Name = "UcfabMatrix0Key45"
        Me.UcfabMatrix0Key45.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key45.TabIndex = 98
        Me.UcfabMatrix0Key45.Tag = "23"
        '
        'UcfabMatrix0Key46
        '
        Me.UcfabMatrix0Key46.Location = New System.Drawing.Point(296, 128)
        Me.UcfabMatrix0Key46.Name = "UcfabMatrix0Key46"
        Me.UcfabMatrix0Key46.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key46.TabIndex = 97
        Me.UcfabMatrix0Key46.Tag = "22"
        '
        'UcfabMatrix0Key47
        '
        Me.UcfabMatrix0Key47.Location = New System.Drawing.Point(184, 128)
        Me.UcfabMatrix0Key47.Name = "UcfabMatrix0Key47"
        Me.UcfabMatrix0Key47.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key47.TabIndex = 96
        Me.UcfabMatrix0Key47.Tag = "21"
        '
        'UcfabMatrix0Key48
        '
        Me.UcfabMatrix0Key48.Location = New System.Drawing.Point(72, 128)
        Me.UcfabMatrix0Key48.Name = "UcfabMatrix0Key48"
        Me.UcfabMatrix0Key48.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key48.TabIndex = 95
        Me.UcfabMatrix0Key48.Tag = "20"
        '
        'UcfabMatrix0Key25
        '
        Me.UcfabMatrix0Key25.Location = New System.Drawing.Point(856, 104)
        Me.UcfabMatrix0Key25.Name = "UcfabMatrix0Key25"
        Me.UcfabMatrix0Key25.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key25.TabIndex = 84
        Me.UcfabMatrix0Key25.Tag = "1F"
        '
        'UcfabMatrix0Key26
        '
        Me.UcfabMatrix0Key26.Location = New System.Drawing.Point(744, 104)
        Me.UcfabMatrix0Key26.Name = "UcfabMatrix0Key26"
        Me.UcfabMatrix0Key26.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key26.TabIndex = 83
        Me.UcfabMatrix0Key26.Tag = "1E"
        '
        'UcfabMatrix0Key27
        '
        Me.UcfabMatrix0Key27.Location = New System.Drawing.Point(632, 104)
        Me.UcfabMatrix0Key27.Name = "UcfabMatrix0Key27"
        Me.UcfabMatrix0Key27.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key27.TabIndex = 82
        Me.UcfabMatrix0Key27.Tag = "1D"
        '
        'UcfabMatrix0Key28
        '
        Me.UcfabMatrix0Key28.Location = New System.Drawing.Point(520, 104)
        Me.UcfabMatrix0Key28.Name = "UcfabMatrix0Key28"
        Me.UcfabMatrix0Key28.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key28.TabIndex = 81
        Me.UcfabMatrix0Key28.Tag = "1C"
        '
        'UcfabMatrix0Key29
        '
        Me.UcfabMatrix0Key29.Location = New System.Drawing.Point(408, 104)
        Me.UcfabMatrix0Key29.Name = "UcfabMatrix0Key29"
        Me.UcfabMatrix0Key29.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key29.TabIndex = 80
        Me.UcfabMatrix0Key29.Tag = "1B"
        '
        'UcfabMatrix0Key30
        '
        Me.UcfabMatrix0Key30.Location = New System.Drawing.Point(296, 104)
        Me.UcfabMatrix0Key30.Name = "UcfabMatrix0Key30"
        Me.UcfabMatrix0Key30.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key30.TabIndex = 79
        Me.UcfabMatrix0Key30.Tag = "1A"
        '
        'UcfabMatrix0Key31
        '
        Me.UcfabMatrix0Key31.Location = New System.Drawing.Point(184, 104)
        Me.UcfabMatrix0Key31.Name = "UcfabMatrix0Key31"
        Me.UcfabMatrix0Key31.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key31.TabIndex = 78
        Me.UcfabMatrix0Key31.Tag = "19"
        '
        'UcfabMatrix0Key32
        '
        Me.UcfabMatrix0Key32.Location = New System.Drawing.Point(72, 104)
        Me.UcfabMatrix0Key32.Name = "UcfabMatrix0Key32"
        Me.UcfabMatrix0Key32.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key32.TabIndex = 77
        Me.UcfabMatrix0Key32.Tag = "18"
        '
        'UcfabMatrix0Key17
        '
        Me.UcfabMatrix0Key17.Location = New System.Drawing.Point(856, 80)
        Me.UcfabMatrix0Key17.Name = "UcfabMatrix0Key17"
        Me.UcfabMatrix0Key17.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key17.TabIndex = 75
        Me.UcfabMatrix0Key17.Tag = "17"
        '
        'UcfabMatrix0Key18
        '
        Me.UcfabMatrix0Key18.Location = New System.Drawing.Point(744, 80)
        Me.UcfabMatrix0Key18.Name = "UcfabMatrix0Key18"
        Me.UcfabMatrix0Key18.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key18.TabIndex = 74
        Me.UcfabMatrix0Key18.Tag = "16"
        '
        'UcfabMatrix0Key19
        '
        Me.UcfabMatrix0Key19.Location = New System.Drawing.Point(632, 80)
        Me.UcfabMatrix0Key19.Name = "UcfabMatrix0Key19"
        Me.UcfabMatrix0Key19.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key19.TabIndex = 73
        Me.UcfabMatrix0Key19.Tag = "15"
        '
        'UcfabMatrix0Key20
        '
        Me.UcfabMatrix0Key20.Location = New System.Drawing.Point(520, 80)
        Me.UcfabMatrix0Key20.Name = "UcfabMatrix0Key20"
        Me.UcfabMatrix0Key20.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key20.TabIndex = 72
        Me.UcfabMatrix0Key20.Tag = "14"
        '
        'UcfabMatrix0Key21
        '
        Me.UcfabMatrix0Key21.Location = New System.Drawing.Point(408, 80)
        Me.UcfabMatrix0Key21.Name = "UcfabMatrix0Key21"
        Me.UcfabMatrix0Key21.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key21.TabIndex = 71
        Me.UcfabMatrix0Key21.Tag = "13"
        '
        'UcfabMatrix0Key22
        '
        Me.UcfabMatrix0Key22.Location = New System.Drawing.Point(296, 80)
        Me.UcfabMatrix0Key22.Name = "UcfabMatrix0Key22"
        Me.UcfabMatrix0Key22.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key22.TabIndex = 70
        Me.UcfabMatrix0Key22.Tag = "12"
        '
        'UcfabMatrix0Key23
        '
        Me.UcfabMatrix0Key23.Location = New System.Drawing.Point(184, 80)
        Me.UcfabMatrix0Key23.Name = "UcfabMatrix0Key23"
        Me.UcfabMatrix0Key23.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key23.TabIndex = 69
        Me.UcfabMatrix0Key23.Tag = "11"
        '
        'UcfabMatrix0Key24
        '
        Me.UcfabMatrix0Key24.Location = New System.Drawing.Point(72, 80)
        Me.UcfabMatrix0Key24.Name = "UcfabMatrix0Key24"
        Me.UcfabMatrix0Key24.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key24.TabIndex = 68
        Me.UcfabMatrix0Key24.Tag = "10"
        '
        'UcfabMatrix0Key9
        '
        Me.UcfabMatrix0Key9.Location = New System.Drawing.Point(856, 56)
        Me.UcfabMatrix0Key9.Name = "UcfabMatrix0Key9"
        Me.UcfabMatrix0Key9.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key9.TabIndex = 66
        Me.UcfabMatrix0Key9.Tag = "F"
        '
        'UcfabMatrix0Key10
        '
        Me.UcfabMatrix0Key10.Location = New System.Drawing.Point(744, 56)
        Me.UcfabMatrix0Key10.Name = "UcfabMatrix0Key10"
        Me.UcfabMatrix0Key10.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key10.TabIndex = 65
        Me.UcfabMatrix0Key10.Tag = "E"
        '
        'UcfabMatrix0Key11
        '
        Me.UcfabMatrix0Key11.Location = New System.Drawing.Point(632, 56)
        Me.UcfabMatrix0Key11.Name = "UcfabMatrix0Key11"
        Me.UcfabMatrix0Key11.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key11.TabIndex = 64
        Me.UcfabMatrix0Key11.Tag = "D"
        '
        'UcfabMatrix0Key12
        '
        Me.UcfabMatrix0Key12.Location = New System.Drawing.Point(520, 56)
        Me.UcfabMatrix0Key12.Name = "UcfabMatrix0Key12"
        Me.UcfabMatrix0Key12.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key12.TabIndex = 63
        Me.UcfabMatrix0Key12.Tag = "C"
        '
        'UcfabMatrix0Key13
        '
        Me.UcfabMatrix0Key13.Location = New System.Drawing.Point(408, 56)
        Me.UcfabMatrix0Key13.Name = "UcfabMatrix0Key13"
        Me.UcfabMatrix0Key13.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key13.TabIndex = 62
        Me.UcfabMatrix0Key13.Tag = "B"
        '
        'UcfabMatrix0Key14
        '
        Me.UcfabMatrix0Key14.Location = New System.Drawing.Point(296, 56)
        Me.UcfabMatrix0Key14.Name = "UcfabMatrix0Key14"
        Me.UcfabMatrix0Key14.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key14.TabIndex = 61
        Me.UcfabMatrix0Key14.Tag = "A"
        '
        'UcfabMatrix0Key15
        '
        Me.UcfabMatrix0Key15.Location = New System.Drawing.Point(184, 56)
        Me.UcfabMatrix0Key15.Name = "UcfabMatrix0Key15"
        Me.UcfabMatrix0Key15.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key15.TabIndex = 60
        Me.UcfabMatrix0Key15.Tag = "9"
        '
        'UcfabMatrix0Key16
        '
        Me.UcfabMatrix0Key16.Location = New System.Drawing.Point(72, 56)
        Me.UcfabMatrix0Key16.Name = "UcfabMatrix0Key16"
        Me.UcfabMatrix0Key16.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key16.TabIndex = 59
        Me.UcfabMatrix0Key16.Tag = "8"
        '
        'UcfabMatrix0Key8
        '
        Me.UcfabMatrix0Key8.Location = New System.Drawing.Point(856, 32)
        Me.UcfabMatrix0Key8.Name = "UcfabMatrix0Key8"
        Me.UcfabMatrix0Key8.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key8.TabIndex = 57
        Me.UcfabMatrix0Key8.Tag = "7"
        '
        'UcfabMatrix0Key7
        '
        Me.UcfabMatrix0Key7.Location = New System.Drawing.Point(744, 32)
        Me.UcfabMatrix0Key7.Name = "UcfabMatrix0Key7"
        Me.UcfabMatrix0Key7.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key7.TabIndex = 56
        Me.UcfabMatrix0Key7.Tag = "6"
        '
        'UcfabMatrix0Key6
        '
        Me.UcfabMatrix0Key6.Location = New System.Drawing.Point(632, 32)
        Me.UcfabMatrix0Key6.Name = "UcfabMatrix0Key6"
        Me.UcfabMatrix0Key6.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key6.TabIndex = 55
        Me.UcfabMatrix0Key6.Tag = "5"
        '
        'UcfabMatrix0Key5
        '
        Me.UcfabMatrix0Key5.Location = New System.Drawing.Point(520, 32)
        Me.UcfabMatrix0Key5.Name = "UcfabMatrix0Key5"
        Me.UcfabMatrix0Key5.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key5.TabIndex = 54
        Me.UcfabMatrix0Key5.Tag = "4"
        '
        'UcfabMatrix0Key4
        '
        Me.UcfabMatrix0Key4.Location = New System.Drawing.Point(408, 32)
        Me.UcfabMatrix0Key4.Name = "UcfabMatrix0Key4"
        Me.UcfabMatrix0Key4.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key4.TabIndex = 53
        Me.UcfabMatrix0Key4.Tag = "3"
        '
        'UcfabMatrix0Key3
        '
        Me.UcfabMatrix0Key3.Location = New System.Drawing.Point(296, 32)
        Me.UcfabMatrix0Key3.Name = "UcfabMatrix0Key3"
        Me.UcfabMatrix0Key3.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key3.TabIndex = 52
        Me.UcfabMatrix0Key3.Tag = "2"
        '
        'UcfabMatrix0Key2
        '
        Me.UcfabMatrix0Key2.Location = New System.Drawing.Point(184, 32)
        Me.UcfabMatrix0Key2.Name = "UcfabMatrix0Key2"
        Me.UcfabMatrix0Key2.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key2.TabIndex = 51
        Me.UcfabMatrix0Key2.Tag = "1"
        '
        'UcfabMatrix0Key1
        '
        Me.UcfabMatrix0Key1.Location = New System.Drawing.Point(72, 32)
        Me.UcfabMatrix0Key1.Name = "UcfabMatrix0Key1"
        Me.UcfabMatrix0Key1.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key1.TabIndex = 50
        Me.UcfabMatrix0Key1.Tag = "0"
        '
        'tpgMatrix1
        '
        Me.tpgMatrix1.BackColor = System.Drawing.SystemColors.ControlLightLight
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
        Me.tpgMatrix1.Location = New System.Drawing.Point(4, 40)
        Me.tpgMatrix1.Name = "tpgMatrix1"
        Me.tpgMatrix1.Size = New System.Drawing.Size(192, 56)
        Me.tpgMatrix1.TabIndex = 2
        Me.tpgMatrix1.Text = "Matrix 1"
        Me.tpgMatrix1.UseVisualStyleBackColor = True
        '
        'btnClearMatrix1
        '
        Me.btnClearMatrix1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnClearMatrix1.Location = New System.Drawing.Point(72, 537)
        Me.btnClearMatrix1.Name = "btnClearMatrix1"
        Me.btnClearMatrix1.Size = New System.Drawing.Size(109, 23)
        Me.btnClearMatrix1.TabIndex = 392
        Me.btnClearMatrix1.Text = "Clear Matrix1"
        Me.btnClearMatrix1.UseVisualStyleBackColor = True
        '
        'Label247
        '
        Me.Label247.Location = New System.Drawing.Point(8, 488)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(48, 23)
        Me.Label247.TabIndex = 375
        Me.Label247.Text = "C19"
        Me.Label247.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label249
        '
        Me.Label249.Location = New System.Drawing.Point(8, 464)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(48, 23)
        Me.Label249.TabIndex = 374
        Me.Label249.Text = "C18"
        Me.Label249.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label126
        '
        Me.Label126.Location = New System.Drawing.Point(8, 440)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(48, 23)
        Me.Label126.TabIndex = 229
        Me.Label126.Text = "C17"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label127
        '
        Me.Label127.Location = New System.Drawing.Point(8, 416)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(48, 23)
        Me.Label127.TabIndex = 228
        Me.Label127.Text = "C16"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label128
        '
        Me.Label128.Location = New System.Drawing.Point(8, 392)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(48, 23)
        Me.Label128.TabIndex = 227
        Me.Label128.Text = "C15"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label129
        '
        Me.Label129.Location = New System.Drawing.Point(8, 368)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(48, 23)
        Me.Label129.TabIndex = 226
        Me.Label129.Text = "C14"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label130
        '
        Me.Label130.Location = New System.Drawing.Point(8, 344)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(48, 23)
        Me.Label130.TabIndex = 225
        Me.Label130.Text = "C13"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label131
        '
        Me.Label131.Location = New System.Drawing.Point(8, 320)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(48, 23)
        Me.Label131.TabIndex = 224
        Me.Label131.Text = "C12"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label132
        '
        Me.Label132.Location = New System.Drawing.Point(8, 296)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(48, 23)
        Me.Label132.TabIndex = 223
        Me.Label132.Text = "C11"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label133
        '
        Me.Label133.Location = New System.Drawing.Point(8, 272)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(48, 23)
        Me.Label133.TabIndex = 222
        Me.Label133.Text = "C10"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label134
        '
        Me.Label134.Location = New System.Drawing.Point(8, 248)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(48, 23)
        Me.Label134.TabIndex = 221
        Me.Label134.Text = "C9"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label135
        '
        Me.Label135.Location = New System.Drawing.Point(8, 224)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(48, 23)
        Me.Label135.TabIndex = 220
        Me.Label135.Text = "C8"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label136
        '
        Me.Label136.Location = New System.Drawing.Point(8, 200)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(48, 23)
        Me.Label136.TabIndex = 219
        Me.Label136.Text = "C7"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label137
        '
        Me.Label137.Location = New System.Drawing.Point(8, 176)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(48, 23)
        Me.Label137.TabIndex = 218
        Me.Label137.Text = "C6"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label138
        '
        Me.Label138.Location = New System.Drawing.Point(8, 152)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(48, 23)
        Me.Label138.TabIndex = 217
        Me.Label138.Text = "C5"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label139
        '
        Me.Label139.Location = New System.Drawing.Point(8, 128)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(48, 23)
        Me.Label139.TabIndex = 216
        Me.Label139.Text = "C4"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label140
        '
        Me.Label140.Location = New System.Drawing.Point(8, 104)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(48, 23)
        Me.Label140.TabIndex = 215
        Me.Label140.Text = "C3"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label141
        '
        Me.Label141.Location = New System.Drawing.Point(8, 80)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(48, 23)
        Me.Label141.TabIndex = 214
        Me.Label141.Text = "C2"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label142
        '
        Me.Label142.Location = New System.Drawing.Point(8, 56)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(48, 23)
        Me.Label142.TabIndex = 213
        Me.Label142.Text = "C1"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label143
        '
        Me.Label143.Location = New System.Drawing.Point(8, 32)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(48, 23)
        Me.Label143.TabIndex = 212
        Me.Label143.Text = "C0"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label118
        '
        Me.Label118.Location = New System.Drawing.Point(856, 8)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(56, 23)
        Me.Label118.TabIndex = 57
        Me.Label118.Text = "R7"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label119
        '
        Me.Label119.Location = New System.Drawing.Point(744, 8)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(56, 23)
        Me.Label119.TabIndex = 56
        Me.Label119.Text = "R6"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label120
        '
        Me.Label120.Location = New System.Drawing.Point(632, 8)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(56, 23)
        Me.Label120.TabIndex = 55
        Me.Label120.Text = "R5"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label121
        '
        Me.Label121.Location = New System.Drawing.Point(520, 8)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(56, 23)
        Me.Label121.TabIndex = 54
        Me.Label121.Text = "R4"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label122
        '
        Me.Label122.Location = New System.Drawing.Point(408, 8)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(56, 23)
        Me.Label122.TabIndex = 53
        Me.Label122.Text = "R3"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label123
        '
        Me.Label123.Location = New System.Drawing.Point(296, 8)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(56, 23)
        Me.Label123.TabIndex = 52
        Me.Label123.Text = "R2"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label124
        '
        Me.Label124.Location = New System.Drawing.Point(184, 8)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(56, 23)
        Me.Label124.TabIndex = 51
        Me.Label124.Text = "R1"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label125
        '
        Me.Label125.Location = New System.Drawing.Point(72, 8)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(56, 23)
        Me.Label125.TabIndex = 50
        Me.Label125.Text = "R0"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UcfabMatrix1Key145
        '
        Me.UcfabMatrix1Key145.Location = New System.Drawing.Point(856, 488)
        Me.UcfabMatrix1Key145.Name = "UcfabMatrix1Key145"
        Me.UcfabMatrix1Key145.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key145.TabIndex = 391
        Me.UcfabMatrix1Key145.Tag = "9F"
        '
        'UcfabMatrix1Key146
        '
        Me.UcfabMatrix1Key146.Location = New System.Drawing.Point(744, 488)
        Me.UcfabMatrix1Key146.Name = "UcfabMatrix1Key146"
        Me.UcfabMatrix1Key146.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key146.TabIndex = 390
        Me.UcfabMatrix1Key146.Tag = "9E"
        '
        'UcfabMatrix1Key147
        '
        Me.UcfabMatrix1Key147.Location = New System.Drawing.Point(632, 488)
        Me.UcfabMatrix1Key147.Name = "UcfabMatrix1Key147"
        Me.UcfabMatrix1Key147.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key147.TabIndex = 389
        Me.UcfabMatrix1Key147.Tag = "9D"
        '
        'UcfabMatrix1Key148
        '
        Me.UcfabMatrix1Key148.Location = New System.Drawing.Point(520, 488)
        Me.UcfabMatrix1Key148.Name = "UcfabMatrix1Key148"
        Me.UcfabMatrix1Key148.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key148.TabIndex = 388
        Me.UcfabMatrix1Key148.Tag = "9C"
        '
        'UcfabMatrix1Key149
        '
        Me.UcfabMatrix1Key149.Location = New System.Drawing.Point(408, 488)
        Me.UcfabMatrix1Key149.Name = "UcfabMatrix1Key149"
        Me.UcfabMatrix1Key149.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key149.TabIndex = 387
        Me.UcfabMatrix1Key149.Tag = "9B"
        '
        'UcfabMatrix1Key150
        '
        Me.UcfabMatrix1Key150.Location = New System.Drawing.Point(296, 488)
        Me.UcfabMatrix1Key150.Name = "UcfabMatrix1Key150"
        Me.UcfabMatrix1Key150.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key150.TabIndex = 386
        Me.UcfabMatrix1Key150.Tag = "9A"
        '
        'UcfabMatrix1Key151
        '
        Me.UcfabMatrix1Key151.Location = New System.Drawing.Point(184, 488)
        Me.UcfabMatrix1Key151.Name = "UcfabMatrix1Key151"
        Me.UcfabMatrix1Key151.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key151.TabIndex = 385
        Me.UcfabMatrix1Key151.Tag = "99"
        '
        'UcfabMatrix1Key152
        '
        Me.UcfabMatrix1Key152.Location = New System.Drawing.Point(72, 488)
        Me.UcfabMatrix1Key152.Name = "UcfabMatrix1Key152"
        Me.UcfabMatrix1Key152.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key152.TabIndex = 384
        Me.UcfabMatrix1Key152.Tag = "98"
        '
        'UcfabMatrix1Key153
        '
        Me.UcfabMatrix1Key153.Location = New System.Drawing.Point(856, 464)
        Me.UcfabMatrix1Key153.Name = "UcfabMatrix1Key153"
        Me.UcfabMatrix1Key153.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key153.TabIndex = 383
        Me.UcfabMatrix1Key153.Tag = "97"
        '
        'UcfabMatrix1Key154
        '
        Me.UcfabMatrix1Key154.Location = New System.Drawing.Point(744, 464)
        Me.UcfabMatrix1Key154.Name = "UcfabMatrix1Key154"
        Me.UcfabMatrix1Key154.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key154.TabIndex = 382
        Me.UcfabMatrix1Key154.Tag = "96"
        '
        'UcfabMatrix1Key155
        '
        Me.UcfabMatrix1Key155.Location = New System.Drawing.Point(632, 464)
        Me.UcfabMatrix1Key155.Name = "UcfabMatrix1Key155"
        Me.UcfabMatrix1Key155.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key155.TabIndex = 381
        Me.UcfabMatrix1Key155.Tag = "95"
        '
        'UcfabMatrix1Key156
        '
        Me.UcfabMatrix1Key156.Location = New System.Drawing.Point(520, 464)
        Me.UcfabMatrix1Key156.Name = "UcfabMatrix1Key156"
        Me.UcfabMatrix1Key156.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key156.TabIndex = 380
        Me.UcfabMatrix1Key156.Tag = "94"
        '
        'UcfabMatrix1Key157
        '
        Me.UcfabMatrix1Key157.Location = New System.Drawing.Point(408, 464)
        Me.UcfabMatrix1Key157.Name = "UcfabMatrix1Key157"
        Me.UcfabMatrix1Key157.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key157.TabIndex = 379
        Me.UcfabMatrix1Key157.Tag = "93"
        '
        'UcfabMatrix1Key158
        '
        Me.UcfabMatrix1Key158.Location = New System.Drawing.Point(296, 464)
        Me.UcfabMatrix1Key158.Name = "UcfabMatrix1Key158"
        Me.UcfabMatrix1Key158.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key158.TabIndex = 378
        Me.UcfabMatrix1Key158.Tag = "92"
        '
        'UcfabMatrix1Key159
        '
        Me.UcfabMatrix1Key159.Location = New System.Drawing.Point(184, 464)
        Me.UcfabMatrix1Key159.Name = "UcfabMatrix1Key159"
        Me.UcfabMatrix1Key159.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key159.TabIndex = 377
        Me.UcfabMatrix1Key159.Tag = "91"
        '
        'UcfabMatrix1Key160
        '
        Me.UcfabMatrix1Key160.Location = New System.Drawing.Point(72, 464)
        Me.UcfabMatrix1Key160.Name = "UcfabMatrix1Key160"
        Me.UcfabMatrix1Key160.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key160.TabIndex = 376
        Me.UcfabMatrix1Key160.Tag = "90"
        '
        'UcfabMatrix1Key137
        '
        Me.UcfabMatrix1Key137.Location = New System.Drawing.Point(856, 440)
        Me.UcfabMatrix1Key137.Name = "UcfabMatrix1Key137"
        Me.UcfabMatrix1Key137.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key137.TabIndex = 373
        Me.UcfabMatrix1Key137.Tag = "8F"
        '
        'UcfabMatrix1Key138
        '
        Me.UcfabMatrix1Key138.Location = New System.Drawing.Point(744, 440)
        Me.UcfabMatrix1Key138.Name = "UcfabMatrix1Key138"
        Me.UcfabMatrix1Key138.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key138.TabIndex = 372
        Me.UcfabMatrix1Key138.Tag = "8E"
        '
        'UcfabMatrix1Key139
        '
        Me.UcfabMatrix1Key139.Location = New System.Drawing.Point(632, 440)
        Me.UcfabMatrix1Key139.Name = "UcfabMatrix1Key139"
        Me.UcfabMatrix1Key139.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key139.TabIndex = 371
        Me.UcfabMatrix1Key139.Tag = "8D"
        '
        'UcfabMatrix1Key140
        '
        Me.UcfabMatrix1Key140.Location = New System.Drawing.Point(520, 440)
        Me.UcfabMatrix1Key140.Name = "UcfabMatrix1Key140"
        Me.UcfabMatrix1Key140.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key140.TabIndex = 370
        Me.UcfabMatrix1Key140.Tag = "8C"
        '
        'UcfabMatrix1Key141
        '
        Me.UcfabMatrix1Key141.Location = New System.Drawing.Point(408, 440)
        Me.UcfabMatrix1Key141.Name = "UcfabMatrix1Key141"
        Me.UcfabMatrix1Key141.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key141.TabIndex = 369
        Me.UcfabMatrix1Key141.Tag = "8B"
        '
        'UcfabMatrix1Key142
        '
        Me.UcfabMatrix1Key142.Location = New System.Drawing.Point(296, 440)
        Me.UcfabMatrix1Key142.Name = "UcfabMatrix1Key142"
        Me.UcfabMatrix1Key142.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key142.TabIndex = 368
        Me.UcfabMatrix1Key142.Tag = "8A"
        '
        'UcfabMatrix1Key143
        '
        Me.UcfabMatrix1Key143.Location = New System.Drawing.Point(184, 440)
        Me.UcfabMatrix1Key143.Name = "UcfabMatrix1Key143"
        Me.UcfabMatrix1Key143.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key143.TabIndex = 367
        Me.UcfabMatrix1Key143.Tag = "89"
        '
        'UcfabMatrix1Key144
        '
        Me.UcfabMatrix1Key144.Location = New System.Drawing.Point(72, 440)
        Me.UcfabMatrix1Key144.Name = "UcfabMatrix1Key144"
        Me.UcfabMatrix1Key144.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key144.TabIndex = 366
        Me.UcfabMatrix1Key144.Tag = "88"
        '
        'UcfabMatrix1Key129
        '
        Me.UcfabMatrix1Key129.Location = New System.Drawing.Point(856, 416)
        Me.UcfabMatrix1Key129.Name = "UcfabMatrix1Key129"
        Me.UcfabMatrix1Key129.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key129.TabIndex = 365
        Me.UcfabMatrix1Key129.Tag = "87"
        '
        'UcfabMatrix1Key130
        '
        Me.UcfabMatrix1Key130.Location = New System.Drawing.Point(744, 416)
        Me.UcfabMatrix1Key130.Name = "UcfabMatrix1Key130"
        Me.UcfabMatrix1Key130.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key130.TabIndex = 364
        Me.UcfabMatrix1Key130.Tag = "86"
        '
        'UcfabMatrix1Key131
        '
        Me.UcfabMatrix1Key131.Location = New System.Drawing.Point(632, 416)
        Me.UcfabMatrix1Key131.Name = "UcfabMatrix1Key131"
        Me.UcfabMatrix1Key131.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key131.TabIndex = 363
        Me.UcfabMatrix1Key131.Tag = "85"
        '
        'UcfabMatrix1Key132
        '
        Me.UcfabMatrix1Key132.Location = New System.Drawing.Point(520, 416)
        Me.UcfabMatrix1Key132.Name = "UcfabMatrix1Key132"
        Me.UcfabMatrix1Key132.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key132.TabIndex = 362
        Me.UcfabMatrix1Key132.Tag = "84"
        '
        'UcfabMatrix1Key133
        '
        Me.UcfabMatrix1Key133.Location = New System.Drawing.Point(408, 416)
        Me.UcfabMatrix1Key133.Name = "UcfabMatrix1Key133"
        Me.UcfabMatrix1Key133.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key133.TabIndex = 361
        Me.UcfabMatrix1Key133.Tag = "83"
        '
        'UcfabMatrix1Key134
        '
        Me.UcfabMatrix1Key134.Location = New System.Drawing.Point(296, 416)
        Me.UcfabMatrix1Key134.Name = "UcfabMatrix1Key134"
        Me.UcfabMatrix1Key134.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key134.TabIndex = 360
        Me.UcfabMatrix1Key134.Tag = "82"
        '
        'UcfabMatrix1Key135
        '
        Me.UcfabMatrix1Key135.Location = New System.Drawing.Point(184, 416)
        Me.UcfabMatrix1Key135.Name = "UcfabMatrix1Key135"
        Me.UcfabMatrix1Key135.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key135.TabIndex = 359
        Me.UcfabMatrix1Key135.Tag = "81"
        '
        'UcfabMatrix1Key136
        '
        Me.UcfabMatrix1Key136.Location = New System.Drawing.Point(72, 416)
        Me.UcfabMatrix1Key136.Name = "UcfabMatrix1Key136"
        Me.UcfabMatrix1Key136.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key136.TabIndex = 358
        Me.UcfabMatrix1Key136.Tag = "80"
        '
        'UcfabMatrix1Key121
        '
        Me.UcfabMatrix1Key121.Location = New System.Drawing.Point(856, 392)
        Me.UcfabMatrix1Key121.Name = "UcfabMatrix1Key121"
        Me.UcfabMatrix1Key121.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key121.TabIndex = 357
        Me.UcfabMatrix1Key121.Tag = "7F"
        '
        'UcfabMatrix1Key122
        '
        Me.UcfabMatrix1Key122.Location = New System.Drawing.Point(744, 392)
        Me.UcfabMatrix1Key122.Name = "UcfabMatrix1Key122"
        Me.UcfabMatrix1Key122.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key122.TabIndex = 356
        Me.UcfabMatrix1Key122.Tag = "7E"
        '
        'UcfabMatrix1Key123
        '
        Me.UcfabMatrix1Key123.Location = New System.Drawing.Point(632, 392)
        Me.UcfabMatrix1Key123.Name = "UcfabMatrix1Key123"
        Me.UcfabMatrix1Key123.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key123.TabIndex = 355
        Me.UcfabMatrix1Key123.Tag = "7D"
        '
        'UcfabMatrix1Key124
        '
        Me.UcfabMatrix1Key124.Location = New System.Drawing.Point(520, 392)
        Me.UcfabMatrix1Key124.Name = "UcfabMatrix1Key124"
        Me.UcfabMatrix1Key124.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix1Key124.TabIndex = 354
        Me.UcfabMatrix1Key124.Tag = "7C"
        '
        'UcfabMatrix1Key125
        '
        Me.UcfabMatrix1Key125.Location = New System.Drawing.Point(408, 392)
        Me.UcfabMatrix1Key125.Name = "UcfabMatrix1Key125"
    End Sub

End Class
