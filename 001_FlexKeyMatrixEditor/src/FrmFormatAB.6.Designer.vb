Partial Public Class FrmFormatAB
    Inherits System.Windows.Forms.Form

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmFormatAB))
        Me.UcfabMacroKey71.Size = New System.Drawing.Size(1001, 24)
        Me.UcfabMacroKey71.TabIndex = 162
        Me.UcfabMacroKey71.Tag = "172"
        '
        'UcfabMacroKey72
        '
        Me.UcfabMacroKey72.Location = New System.Drawing.Point(11, 461)
        Me.UcfabMacroKey72.Name = "UcfabMacroKey72"
        Me.UcfabMacroKey72.Size = New System.Drawing.Size(1001, 24)
        Me.UcfabMacroKey72.TabIndex = 161
        Me.UcfabMacroKey72.Tag = "173"
        '
        'UcfabMacroKey73
        '
        Me.UcfabMacroKey73.Location = New System.Drawing.Point(11, 437)
        Me.UcfabMacroKey73.Name = "UcfabMacroKey73"
        Me.UcfabMacroKey73.Size = New System.Drawing.Size(1001, 24)
        Me.UcfabMacroKey73.TabIndex = 160
        Me.UcfabMacroKey73.Tag = "174"
        '
        'UcfabMacroKey74
        '
        Me.UcfabMacroKey74.Location = New System.Drawing.Point(11, 413)
        Me.UcfabMacroKey74.Name = "UcfabMacroKey74"
        Me.UcfabMacroKey74.Size = New System.Drawing.Size(1001, 24)
        Me.UcfabMacroKey74.TabIndex = 159
        Me.UcfabMacroKey74.Tag = "175"
        '
        'UcfabMacroKey75
        '
        Me.UcfabMacroKey75.Location = New System.Drawing.Point(11, 389)
        Me.UcfabMacroKey75.Name = "UcfabMacroKey75"
        Me.UcfabMacroKey75.Size = New System.Drawing.Size(1001, 24)
        Me.UcfabMacroKey75.TabIndex = 158
        Me.UcfabMacroKey75.Tag = "176"
        '
        'UcfabMacroKey76
        '
        Me.UcfabMacroKey76.Location = New System.Drawing.Point(11, 365)
        Me.UcfabMacroKey76.Name = "UcfabMacroKey76"
        Me.UcfabMacroKey76.Size = New System.Drawing.Size(1001, 24)
        Me.UcfabMacroKey76.TabIndex = 157
        Me.UcfabMacroKey76.Tag = "177"
        '
        'UcfabMacroKey77
        '
        Me.UcfabMacroKey77.Location = New System.Drawing.Point(11, 341)
        Me.UcfabMacroKey77.Name = "UcfabMacroKey77"
        Me.UcfabMacroKey77.Size = New System.Drawing.Size(1001, 24)
        Me.UcfabMacroKey77.TabIndex = 156
        Me.UcfabMacroKey77.Tag = "178"
        '
        'UcfabMacroKey78
        '
        Me.UcfabMacroKey78.Location = New System.Drawing.Point(11, 317)
        Me.UcfabMacroKey78.Name = "UcfabMacroKey78"
        Me.UcfabMacroKey78.Size = New System.Drawing.Size(1001, 24)
        Me.UcfabMacroKey78.TabIndex = 155
        Me.UcfabMacroKey78.Tag = "179"
        '
        'UcfabMacroKey79
        '
        Me.UcfabMacroKey79.Location = New System.Drawing.Point(11, 293)
        Me.UcfabMacroKey79.Name = "UcfabMacroKey79"
        Me.UcfabMacroKey79.Size = New System.Drawing.Size(1001, 24)
        Me.UcfabMacroKey79.TabIndex = 154
        Me.UcfabMacroKey79.Tag = "180"
        '
        'UcfabMacroKey80
        '
        Me.UcfabMacroKey80.Location = New System.Drawing.Point(11, 269)
        Me.UcfabMacroKey80.Name = "UcfabMacroKey80"
        Me.UcfabMacroKey80.Size = New System.Drawing.Size(1001, 24)
        Me.UcfabMacroKey80.TabIndex = 153
        Me.UcfabMacroKey80.Tag = "181"
        '
        'UcfabMacroKey81
        '
        Me.UcfabMacroKey81.Location = New System.Drawing.Point(11, 245)
        Me.UcfabMacroKey81.Name = "UcfabMacroKey81"
        Me.UcfabMacroKey81.Size = New System.Drawing.Size(1001, 24)
        Me.UcfabMacroKey81.TabIndex = 152
        Me.UcfabMacroKey81.Tag = "182"
        '
        'UcfabMacroKey82
        '
        Me.UcfabMacroKey82.Location = New System.Drawing.Point(11, 221)
        Me.UcfabMacroKey82.Name = "UcfabMacroKey82"
        Me.UcfabMacroKey82.Size = New System.Drawing.Size(1001, 24)
        Me.UcfabMacroKey82.TabIndex = 151
        Me.UcfabMacroKey82.Tag = "183"
        '
        'UcfabMacroKey83
        '
        Me.UcfabMacroKey83.Location = New System.Drawing.Point(11, 197)
        Me.UcfabMacroKey83.Name = "UcfabMacroKey83"
        Me.UcfabMacroKey83.Size = New System.Drawing.Size(1009, 24)
        Me.UcfabMacroKey83.TabIndex = 150
        Me.UcfabMacroKey83.Tag = "184"
        '
        'UcfabMacroKey84
        '
        Me.UcfabMacroKey84.Location = New System.Drawing.Point(11, 173)
        Me.UcfabMacroKey84.Name = "UcfabMacroKey84"
        Me.UcfabMacroKey84.Size = New System.Drawing.Size(1001, 24)
        Me.UcfabMacroKey84.TabIndex = 149
        Me.UcfabMacroKey84.Tag = "185"
        '
        'UcfabMacroKey85
        '
        Me.UcfabMacroKey85.Location = New System.Drawing.Point(11, 149)
        Me.UcfabMacroKey85.Name = "UcfabMacroKey85"
        Me.UcfabMacroKey85.Size = New System.Drawing.Size(1001, 24)
        Me.UcfabMacroKey85.TabIndex = 148
        Me.UcfabMacroKey85.Tag = "184"
        '
        'UcfabMacroKey86
        '
        Me.UcfabMacroKey86.Location = New System.Drawing.Point(11, 125)
        Me.UcfabMacroKey86.Name = "UcfabMacroKey86"
        Me.UcfabMacroKey86.Size = New System.Drawing.Size(1001, 24)
        Me.UcfabMacroKey86.TabIndex = 147
        Me.UcfabMacroKey86.Tag = "185"
        '
        'UcfabMacroKey87
        '
        Me.UcfabMacroKey87.Location = New System.Drawing.Point(11, 101)
        Me.UcfabMacroKey87.Name = "UcfabMacroKey87"
        Me.UcfabMacroKey87.Size = New System.Drawing.Size(1009, 24)
        Me.UcfabMacroKey87.TabIndex = 146
        Me.UcfabMacroKey87.Tag = "186"
        '
        'UcfabMacroKey88
        '
        Me.UcfabMacroKey88.Location = New System.Drawing.Point(11, 77)
        Me.UcfabMacroKey88.Name = "UcfabMacroKey88"
        Me.UcfabMacroKey88.Size = New System.Drawing.Size(1009, 25)
        Me.UcfabMacroKey88.TabIndex = 145
        Me.UcfabMacroKey88.Tag = "187"
        '
        'UcfabMacroKey89
        '
        Me.UcfabMacroKey89.Location = New System.Drawing.Point(11, 53)
        Me.UcfabMacroKey89.Name = "UcfabMacroKey89"
        Me.UcfabMacroKey89.Size = New System.Drawing.Size(1001, 23)
        Me.UcfabMacroKey89.TabIndex = 144
        Me.UcfabMacroKey89.Tag = "188"
        '
        'UcfabMacroKey90
        '
        Me.UcfabMacroKey90.Location = New System.Drawing.Point(11, 29)
        Me.UcfabMacroKey90.Name = "UcfabMacroKey90"
        Me.UcfabMacroKey90.Size = New System.Drawing.Size(1009, 24)
        Me.UcfabMacroKey90.TabIndex = 143
        Me.UcfabMacroKey90.Tag = "189"
        '
        'UcfabMacroKey91
        '
        Me.UcfabMacroKey91.Location = New System.Drawing.Point(11, 581)
        Me.UcfabMacroKey91.Name = "UcfabMacroKey91"
        Me.UcfabMacroKey91.Size = New System.Drawing.Size(994, 24)
        Me.UcfabMacroKey91.TabIndex = 195
        Me.UcfabMacroKey91.Tag = "144"
        Me.UcfabMacroKey91.Visible = False
        '
        'UcfabMacroKey92
        '
        Me.UcfabMacroKey92.Location = New System.Drawing.Point(11, 557)
        Me.UcfabMacroKey92.Name = "UcfabMacroKey92"
        Me.UcfabMacroKey92.Size = New System.Drawing.Size(1002, 24)
        Me.UcfabMacroKey92.TabIndex = 194
        Me.UcfabMacroKey92.Tag = "145"
        Me.UcfabMacroKey92.Visible = False
        '
        'UcfabMacroKey93
        '
        Me.UcfabMacroKey93.Location = New System.Drawing.Point(11, 533)
        Me.UcfabMacroKey93.Name = "UcfabMacroKey93"
        Me.UcfabMacroKey93.Size = New System.Drawing.Size(1002, 24)
        Me.UcfabMacroKey93.TabIndex = 193
        Me.UcfabMacroKey93.Tag = "146"
        '
        'UcfabMacroKey94
        '
        Me.UcfabMacroKey94.Location = New System.Drawing.Point(11, 509)
        Me.UcfabMacroKey94.Name = "UcfabMacroKey94"
        Me.UcfabMacroKey94.Size = New System.Drawing.Size(1002, 24)
        Me.UcfabMacroKey94.TabIndex = 192
        Me.UcfabMacroKey94.Tag = "147"
        '
        'UcfabMacroKey95
        '
        Me.UcfabMacroKey95.Location = New System.Drawing.Point(11, 485)
        Me.UcfabMacroKey95.Name = "UcfabMacroKey95"
        Me.UcfabMacroKey95.Size = New System.Drawing.Size(994, 24)
        Me.UcfabMacroKey95.TabIndex = 191
        Me.UcfabMacroKey95.Tag = "148"
        '
        'UcfabMacroKey96
        '
        Me.UcfabMacroKey96.Location = New System.Drawing.Point(11, 461)
        Me.UcfabMacroKey96.Name = "UcfabMacroKey96"
        Me.UcfabMacroKey96.Size = New System.Drawing.Size(994, 24)
        Me.UcfabMacroKey96.TabIndex = 190
        Me.UcfabMacroKey96.Tag = "149"
        '
        'UcfabMacroKey97
        '
        Me.UcfabMacroKey97.Location = New System.Drawing.Point(11, 437)
        Me.UcfabMacroKey97.Name = "UcfabMacroKey97"
        Me.UcfabMacroKey97.Size = New System.Drawing.Size(994, 24)
        Me.UcfabMacroKey97.TabIndex = 189
        Me.UcfabMacroKey97.Tag = "150"
        '
        'UcfabMacroKey98
        '
        Me.UcfabMacroKey98.Location = New System.Drawing.Point(11, 413)
        Me.UcfabMacroKey98.Name = "UcfabMacroKey98"
        Me.UcfabMacroKey98.Size = New System.Drawing.Size(994, 24)
        Me.UcfabMacroKey98.TabIndex = 188
        Me.UcfabMacroKey98.Tag = "151"
        '
        'UcfabMacroKey99
        '
        Me.UcfabMacroKey99.Location = New System.Drawing.Point(11, 389)
        Me.UcfabMacroKey99.Name = "UcfabMacroKey99"
        Me.UcfabMacroKey99.Size = New System.Drawing.Size(994, 24)
        Me.UcfabMacroKey99.TabIndex = 187
        Me.UcfabMacroKey99.Tag = "152"
        '
        'UcfabMacroKey100
        '
        Me.UcfabMacroKey100.Location = New System.Drawing.Point(11, 365)
        Me.UcfabMacroKey100.Name = "UcfabMacroKey100"
        Me.UcfabMacroKey100.Size = New System.Drawing.Size(994, 24)
        Me.UcfabMacroKey100.TabIndex = 186
        Me.UcfabMacroKey100.Tag = "153"
        '
        'UcfabMacroKey101
        '
        Me.UcfabMacroKey101.Location = New System.Drawing.Point(11, 341)
        Me.UcfabMacroKey101.Name = "UcfabMacroKey101"
        Me.UcfabMacroKey101.Size = New System.Drawing.Size(994, 24)
        Me.UcfabMacroKey101.TabIndex = 185
        Me.UcfabMacroKey101.Tag = "154"
        '
        'UcfabMacroKey102
        '
        Me.UcfabMacroKey102.Location = New System.Drawing.Point(11, 317)
        Me.UcfabMacroKey102.Name = "UcfabMacroKey102"
        Me.UcfabMacroKey102.Size = New System.Drawing.Size(994, 24)
        Me.UcfabMacroKey102.TabIndex = 184
        Me.UcfabMacroKey102.Tag = "155"
        '
        'UcfabMacroKey103
        '
        Me.UcfabMacroKey103.Location = New System.Drawing.Point(11, 293)
        Me.UcfabMacroKey103.Name = "UcfabMacroKey103"
        Me.UcfabMacroKey103.Size = New System.Drawing.Size(994, 24)
        Me.UcfabMacroKey103.TabIndex = 183
        Me.UcfabMacroKey103.Tag = "156"
        '
        'UcfabMacroKey104
        '
        Me.UcfabMacroKey104.Location = New System.Drawing.Point(11, 269)
        Me.UcfabMacroKey104.Name = "UcfabMacroKey104"
        Me.UcfabMacroKey104.Size = New System.Drawing.Size(994, 24)
        Me.UcfabMacroKey104.TabIndex = 182
        Me.UcfabMacroKey104.Tag = "157"
        '
        'UcfabMacroKey105
        '
        Me.UcfabMacroKey105.Location = New System.Drawing.Point(11, 245)
        Me.UcfabMacroKey105.Name = "UcfabMacroKey105"
        Me.UcfabMacroKey105.Size = New System.Drawing.Size(994, 24)
        Me.UcfabMacroKey105.TabIndex = 181
        Me.UcfabMacroKey105.Tag = "158"
        '
        'UcfabMacroKey106
        '
        Me.UcfabMacroKey106.Location = New System.Drawing.Point(11, 221)
        Me.UcfabMacroKey106.Name = "UcfabMacroKey106"
        Me.UcfabMacroKey106.Size = New System.Drawing.Size(994, 24)
        Me.UcfabMacroKey106.TabIndex = 180
        Me.UcfabMacroKey106.Tag = "159"
        '
        'UcfabMacroKey107
        '
        Me.UcfabMacroKey107.Location = New System.Drawing.Point(11, 197)
        Me.UcfabMacroKey107.Name = "UcfabMacroKey107"
        Me.UcfabMacroKey107.Size = New System.Drawing.Size(1002, 24)
        Me.UcfabMacroKey107.TabIndex = 179
        Me.UcfabMacroKey107.Tag = "160"
        '
        'UcfabMacroKey108
        '
        Me.UcfabMacroKey108.Location = New System.Drawing.Point(11, 173)
        Me.UcfabMacroKey108.Name = "UcfabMacroKey108"
        Me.UcfabMacroKey108.Size = New System.Drawing.Size(994, 24)
        Me.UcfabMacroKey108.TabIndex = 178
        Me.UcfabMacroKey108.Tag = "161"
        '
        'UcfabMacroKey109
        '
        Me.UcfabMacroKey109.Location = New System.Drawing.Point(11, 149)
        Me.UcfabMacroKey109.Name = "UcfabMacroKey109"
        Me.UcfabMacroKey109.Size = New System.Drawing.Size(994, 24)
        Me.UcfabMacroKey109.TabIndex = 177
        Me.UcfabMacroKey109.Tag = "162"
        '
        'UcfabMacroKey110
        '
        Me.UcfabMacroKey110.Location = New System.Drawing.Point(11, 125)
        Me.UcfabMacroKey110.Name = "UcfabMacroKey110"
        Me.UcfabMacroKey110.Size = New System.Drawing.Size(994, 24)
        Me.UcfabMacroKey110.TabIndex = 176
        Me.UcfabMacroKey110.Tag = "163"
        '
        'UcfabMacroKey111
        '
        Me.UcfabMacroKey111.Location = New System.Drawing.Point(11, 101)
        Me.UcfabMacroKey111.Name = "UcfabMacroKey111"
        Me.UcfabMacroKey111.Size = New System.Drawing.Size(1002, 24)
        Me.UcfabMacroKey111.TabIndex = 175
        Me.UcfabMacroKey111.Tag = "164"
        '
        'UcfabMacroKey112
        '
        Me.UcfabMacroKey112.Location = New System.Drawing.Point(11, 77)
        Me.UcfabMacroKey112.Name = "UcfabMacroKey112"
        Me.UcfabMacroKey112.Size = New System.Drawing.Size(1002, 25)
        Me.UcfabMacroKey112.TabIndex = 174
        Me.UcfabMacroKey112.Tag = "165"
        '
        'UcfabMacroKey113
        '
        Me.UcfabMacroKey113.Location = New System.Drawing.Point(11, 53)
        Me.UcfabMacroKey113.Name = "UcfabMacroKey113"
        Me.UcfabMacroKey113.Size = New System.Drawing.Size(994, 23)
        Me.UcfabMacroKey113.TabIndex = 173
        Me.UcfabMacroKey113.Tag = "166"
        '
        'UcfabMacroKey114
        '
        Me.UcfabMacroKey114.Location = New System.Drawing.Point(11, 29)
        Me.UcfabMacroKey114.Name = "UcfabMacroKey114"
        Me.UcfabMacroKey114.Size = New System.Drawing.Size(1002, 24)
        Me.UcfabMacroKey114.TabIndex = 172
        Me.UcfabMacroKey114.Tag = "167"
        '
        'UcfabMacroKey118
        '
        Me.UcfabMacroKey118.Location = New System.Drawing.Point(11, 509)
        Me.UcfabMacroKey118.Name = "UcfabMacroKey118"
        Me.UcfabMacroKey118.Size = New System.Drawing.Size(1029, 24)
        Me.UcfabMacroKey118.TabIndex = 221
        Me.UcfabMacroKey118.Tag = "124"
        '
        'UcfabMacroKey119
        '
        Me.UcfabMacroKey119.Location = New System.Drawing.Point(11, 485)
        Me.UcfabMacroKey119.Name = "UcfabMacroKey119"
        Me.UcfabMacroKey119.Size = New System.Drawing.Size(1021, 24)
        Me.UcfabMacroKey119.TabIndex = 220
        Me.UcfabMacroKey119.Tag = "125"
        '
        'UcfabMacroKey120
        '
        Me.UcfabMacroKey120.Location = New System.Drawing.Point(11, 461)
        Me.UcfabMacroKey120.Name = "UcfabMacroKey120"
        Me.UcfabMacroKey120.Size = New System.Drawing.Size(1021, 24)
        Me.UcfabMacroKey120.TabIndex = 219
        Me.UcfabMacroKey120.Tag = "126"
        '
        'UcfabMacroKey121
        '
        Me.UcfabMacroKey121.Location = New System.Drawing.Point(11, 437)
        Me.UcfabMacroKey121.Name = "UcfabMacroKey121"
        Me.UcfabMacroKey121.Size = New System.Drawing.Size(1021, 24)
        Me.UcfabMacroKey121.TabIndex = 218
        Me.UcfabMacroKey121.Tag = "127"
        '
        'UcfabMacroKey122
        '
        Me.UcfabMacroKey122.Location = New System.Drawing.Point(11, 413)
        Me.UcfabMacroKey122.Name = "UcfabMacroKey122"
        Me.UcfabMacroKey122.Size = New System.Drawing.Size(1021, 24)
        Me.UcfabMacroKey122.TabIndex = 217
        Me.UcfabMacroKey122.Tag = "128"
        '
        'UcfabMacroKey123
        '
        Me.UcfabMacroKey123.Location = New System.Drawing.Point(11, 389)
        Me.UcfabMacroKey123.Name = "UcfabMacroKey123"
        Me.UcfabMacroKey123.Size = New System.Drawing.Size(1021, 24)
        Me.UcfabMacroKey123.TabIndex = 216
        Me.UcfabMacroKey123.Tag = "129"
        '
        'UcfabMacroKey124
        '
        Me.UcfabMacroKey124.Location = New System.Drawing.Point(11, 365)
        Me.UcfabMacroKey124.Name = "UcfabMacroKey124"
        Me.UcfabMacroKey124.Size = New System.Drawing.Size(1021, 24)
        Me.UcfabMacroKey124.TabIndex = 215
        Me.UcfabMacroKey124.Tag = "130"
        '
        'UcfabMacroKey125
        '
        Me.UcfabMacroKey125.Location = New System.Drawing.Point(11, 341)
        Me.UcfabMacroKey125.Name = "UcfabMacroKey125"
        Me.UcfabMacroKey125.Size = New System.Drawing.Size(1021, 24)
        Me.UcfabMacroKey125.TabIndex = 214
        Me.UcfabMacroKey125.Tag = "131"
        '
        'UcfabMacroKey126
        '
        Me.UcfabMacroKey126.Location = New System.Drawing.Point(11, 317)
        Me.UcfabMacroKey126.Name = "UcfabMacroKey126"
        Me.UcfabMacroKey126.Size = New System.Drawing.Size(1021, 24)
        Me.UcfabMacroKey126.TabIndex = 213
        Me.UcfabMacroKey126.Tag = "132"
        '
        'UcfabMacroKey127
        '
        Me.UcfabMacroKey127.Location = New System.Drawing.Point(11, 293)
        Me.UcfabMacroKey127.Name = "UcfabMacroKey127"
        Me.UcfabMacroKey127.Size = New System.Drawing.Size(1021, 24)
        Me.UcfabMacroKey127.TabIndex = 212
        Me.UcfabMacroKey127.Tag = "133"
        '
        'UcfabMacroKey128
        '
        Me.UcfabMacroKey128.Location = New System.Drawing.Point(11, 269)
        Me.UcfabMacroKey128.Name = "UcfabMacroKey128"
        Me.UcfabMacroKey128.Size = New System.Drawing.Size(1021, 24)
        Me.UcfabMacroKey128.TabIndex = 211
        Me.UcfabMacroKey128.Tag = "134"
        '
        'UcfabMacroKey129
        '
        Me.UcfabMacroKey129.Location = New System.Drawing.Point(11, 245)
        Me.UcfabMacroKey129.Name = "UcfabMacroKey129"
        Me.UcfabMacroKey129.Size = New System.Drawing.Size(1021, 24)
        Me.UcfabMacroKey129.TabIndex = 210
        Me.UcfabMacroKey129.Tag = "135"
        '
        'UcfabMacroKey130
        '
        Me.UcfabMacroKey130.Location = New System.Drawing.Point(11, 221)
        Me.UcfabMacroKey130.Name = "UcfabMacroKey130"
        Me.UcfabMacroKey130.Size = New System.Drawing.Size(1021, 24)
        Me.UcfabMacroKey130.TabIndex = 209
        Me.UcfabMacroKey130.Tag = "136"
        '
        'UcfabMacroKey131
        '
        Me.UcfabMacroKey131.Location = New System.Drawing.Point(11, 197)
        Me.UcfabMacroKey131.Name = "UcfabMacroKey131"
        Me.UcfabMacroKey131.Size = New System.Drawing.Size(1029, 24)
        Me.UcfabMacroKey131.TabIndex = 208
        Me.UcfabMacroKey131.Tag = "137"
        '
        'UcfabMacroKey132
        '
        Me.UcfabMacroKey132.Location = New System.Drawing.Point(11, 173)
        Me.UcfabMacroKey132.Name = "UcfabMacroKey132"
        Me.UcfabMacroKey132.Size = New System.Drawing.Size(1021, 24)
        Me.UcfabMacroKey132.TabIndex = 207
        Me.UcfabMacroKey132.Tag = "138"
        '
        'UcfabMacroKey133
        '
        Me.UcfabMacroKey133.Location = New System.Drawing.Point(11, 149)
        Me.UcfabMacroKey133.Name = "UcfabMacroKey133"
        Me.UcfabMacroKey133.Size = New System.Drawing.Size(1021, 24)
        Me.UcfabMacroKey133.TabIndex = 206
        Me.UcfabMacroKey133.Tag = "138"
        '
        'UcfabMacroKey134
        '
        Me.UcfabMacroKey134.Location = New System.Drawing.Point(11, 125)
        Me.UcfabMacroKey134.Name = "UcfabMacroKey134"
        Me.UcfabMacroKey134.Size = New System.Drawing.Size(1021, 24)
        Me.UcfabMacroKey134.TabIndex = 205
        Me.UcfabMacroKey134.Tag = "139"
        '
        'UcfabMacroKey135
        '
        Me.UcfabMacroKey135.Location = New System.Drawing.Point(11, 101)
        Me.UcfabMacroKey135.Name = "UcfabMacroKey135"
        Me.UcfabMacroKey135.Size = New System.Drawing.Size(1029, 24)
        Me.UcfabMacroKey135.TabIndex = 204
        Me.UcfabMacroKey135.Tag = "140"
        '
        'UcfabMacroKey136
        '
        Me.UcfabMacroKey136.Location = New System.Drawing.Point(11, 77)
        Me.UcfabMacroKey136.Name = "UcfabMacroKey136"
        Me.UcfabMacroKey136.Size = New System.Drawing.Size(1029, 25)
        Me.UcfabMacroKey136.TabIndex = 203
        Me.UcfabMacroKey136.Tag = "141"
        '
        'UcfabMacroKey137
        '
        Me.UcfabMacroKey137.Location = New System.Drawing.Point(11, 53)
        Me.UcfabMacroKey137.Name = "UcfabMacroKey137"
        Me.UcfabMacroKey137.Size = New System.Drawing.Size(1021, 23)
        Me.UcfabMacroKey137.TabIndex = 202
        Me.UcfabMacroKey137.Tag = "142"
        '
        'UcfabMacroKey138
        '
        Me.UcfabMacroKey138.Location = New System.Drawing.Point(11, 29)
        Me.UcfabMacroKey138.Name = "UcfabMacroKey138"
        Me.UcfabMacroKey138.Size = New System.Drawing.Size(1029, 24)
        Me.UcfabMacroKey138.TabIndex = 201
        Me.UcfabMacroKey138.Tag = "143"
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
        Me.ClientSize = New System.Drawing.Size(984, 620)
        Me.Controls.Add(Me.tabFAB)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MainMenu1
        Me.Name = "FrmFormatAB"
        Me.Text = "FrmFormatAB"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.tabFAB.ResumeLayout(False)
        Me.tpgHeader.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.tpgSFunc.ResumeLayout(False)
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
        Me.ResumeLayout(False)

    End Sub

End Class
