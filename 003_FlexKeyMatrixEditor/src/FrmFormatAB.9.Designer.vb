Partial Class FrmFormatAB
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmFormatAB))
        UcfabMacroKey95.TabIndex = 191
        UcfabMacroKey95.Tag = "148"
        '
        'UcfabMacroKey96
        '
        UcfabMacroKey96.Location = New System.Drawing.Point(11, 461)
        UcfabMacroKey96.Name = "UcfabMacroKey96"
        UcfabMacroKey96.Size = New System.Drawing.Size(889, 24)
        UcfabMacroKey96.TabIndex = 190
        UcfabMacroKey96.Tag = "149"
        '
        'UcfabMacroKey97
        '
        UcfabMacroKey97.Location = New System.Drawing.Point(11, 437)
        UcfabMacroKey97.Name = "UcfabMacroKey97"
        UcfabMacroKey97.Size = New System.Drawing.Size(889, 24)
        UcfabMacroKey97.TabIndex = 189
        UcfabMacroKey97.Tag = "150"
        '
        'UcfabMacroKey98
        '
        UcfabMacroKey98.Location = New System.Drawing.Point(11, 413)
        UcfabMacroKey98.Name = "UcfabMacroKey98"
        UcfabMacroKey98.Size = New System.Drawing.Size(889, 24)
        UcfabMacroKey98.TabIndex = 188
        UcfabMacroKey98.Tag = "151"
        '
        'UcfabMacroKey99
        '
        UcfabMacroKey99.Location = New System.Drawing.Point(11, 389)
        UcfabMacroKey99.Name = "UcfabMacroKey99"
        UcfabMacroKey99.Size = New System.Drawing.Size(889, 24)
        UcfabMacroKey99.TabIndex = 187
        UcfabMacroKey99.Tag = "152"
        '
        'UcfabMacroKey100
        '
        UcfabMacroKey100.Location = New System.Drawing.Point(11, 365)
        UcfabMacroKey100.Name = "UcfabMacroKey100"
        UcfabMacroKey100.Size = New System.Drawing.Size(889, 24)
        UcfabMacroKey100.TabIndex = 186
        UcfabMacroKey100.Tag = "153"
        '
        'UcfabMacroKey101
        '
        UcfabMacroKey101.Location = New System.Drawing.Point(11, 341)
        UcfabMacroKey101.Name = "UcfabMacroKey101"
        UcfabMacroKey101.Size = New System.Drawing.Size(889, 24)
        UcfabMacroKey101.TabIndex = 185
        UcfabMacroKey101.Tag = "154"
        '
        'UcfabMacroKey102
        '
        UcfabMacroKey102.Location = New System.Drawing.Point(11, 317)
        UcfabMacroKey102.Name = "UcfabMacroKey102"
        UcfabMacroKey102.Size = New System.Drawing.Size(889, 24)
        UcfabMacroKey102.TabIndex = 184
        UcfabMacroKey102.Tag = "155"
        '
        'UcfabMacroKey103
        '
        UcfabMacroKey103.Location = New System.Drawing.Point(11, 293)
        UcfabMacroKey103.Name = "UcfabMacroKey103"
        UcfabMacroKey103.Size = New System.Drawing.Size(889, 24)
        UcfabMacroKey103.TabIndex = 183
        UcfabMacroKey103.Tag = "156"
        '
        'UcfabMacroKey104
        '
        UcfabMacroKey104.Location = New System.Drawing.Point(11, 269)
        UcfabMacroKey104.Name = "UcfabMacroKey104"
        UcfabMacroKey104.Size = New System.Drawing.Size(889, 24)
        UcfabMacroKey104.TabIndex = 182
        UcfabMacroKey104.Tag = "157"
        '
        'UcfabMacroKey105
        '
        UcfabMacroKey105.Location = New System.Drawing.Point(11, 245)
        UcfabMacroKey105.Name = "UcfabMacroKey105"
        UcfabMacroKey105.Size = New System.Drawing.Size(889, 24)
        UcfabMacroKey105.TabIndex = 181
        UcfabMacroKey105.Tag = "158"
        '
        'UcfabMacroKey106
        '
        UcfabMacroKey106.Location = New System.Drawing.Point(11, 221)
        UcfabMacroKey106.Name = "UcfabMacroKey106"
        UcfabMacroKey106.Size = New System.Drawing.Size(889, 24)
        UcfabMacroKey106.TabIndex = 180
        UcfabMacroKey106.Tag = "159"
        '
        'UcfabMacroKey107
        '
        UcfabMacroKey107.Location = New System.Drawing.Point(11, 197)
        UcfabMacroKey107.Name = "UcfabMacroKey107"
        UcfabMacroKey107.Size = New System.Drawing.Size(897, 24)
        UcfabMacroKey107.TabIndex = 179
        UcfabMacroKey107.Tag = "160"
        '
        'UcfabMacroKey108
        '
        UcfabMacroKey108.Location = New System.Drawing.Point(11, 173)
        UcfabMacroKey108.Name = "UcfabMacroKey108"
        UcfabMacroKey108.Size = New System.Drawing.Size(889, 24)
        UcfabMacroKey108.TabIndex = 178
        UcfabMacroKey108.Tag = "161"
        '
        'UcfabMacroKey109
        '
        UcfabMacroKey109.Location = New System.Drawing.Point(11, 149)
        UcfabMacroKey109.Name = "UcfabMacroKey109"
        UcfabMacroKey109.Size = New System.Drawing.Size(889, 24)
        UcfabMacroKey109.TabIndex = 177
        UcfabMacroKey109.Tag = "162"
        '
        'UcfabMacroKey110
        '
        UcfabMacroKey110.Location = New System.Drawing.Point(11, 125)
        UcfabMacroKey110.Name = "UcfabMacroKey110"
        UcfabMacroKey110.Size = New System.Drawing.Size(889, 24)
        UcfabMacroKey110.TabIndex = 176
        UcfabMacroKey110.Tag = "163"
        '
        'UcfabMacroKey111
        '
        UcfabMacroKey111.Location = New System.Drawing.Point(11, 101)
        UcfabMacroKey111.Name = "UcfabMacroKey111"
        UcfabMacroKey111.Size = New System.Drawing.Size(897, 24)
        UcfabMacroKey111.TabIndex = 175
        UcfabMacroKey111.Tag = "164"
        '
        'UcfabMacroKey112
        '
        UcfabMacroKey112.Location = New System.Drawing.Point(11, 77)
        UcfabMacroKey112.Name = "UcfabMacroKey112"
        UcfabMacroKey112.Size = New System.Drawing.Size(897, 25)
        UcfabMacroKey112.TabIndex = 174
        UcfabMacroKey112.Tag = "165"
        '
        'UcfabMacroKey113
        '
        UcfabMacroKey113.Location = New System.Drawing.Point(11, 53)
        UcfabMacroKey113.Name = "UcfabMacroKey113"
        UcfabMacroKey113.Size = New System.Drawing.Size(889, 23)
        UcfabMacroKey113.TabIndex = 173
        UcfabMacroKey113.Tag = "166"
        '
        'UcfabMacroKey114
        '
        UcfabMacroKey114.Location = New System.Drawing.Point(11, 29)
        UcfabMacroKey114.Name = "UcfabMacroKey114"
        UcfabMacroKey114.Size = New System.Drawing.Size(897, 24)
        UcfabMacroKey114.TabIndex = 172
        UcfabMacroKey114.Tag = "167"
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
        tpgMacroKeys5.Location = New System.Drawing.Point(4, 94)
        tpgMacroKeys5.Name = "tpgMacroKeys5"
        tpgMacroKeys5.Size = New System.Drawing.Size(192, 2)
        tpgMacroKeys5.TabIndex = 15
        tpgMacroKeys5.Text = "MacroFuncKey 5"
        tpgMacroKeys5.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Label23.Location = New System.Drawing.Point(679, 6)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(56, 23)
        Label23.TabIndex = 229
        Label23.Text = "4"
        Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Label24.Location = New System.Drawing.Point(564, 6)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(56, 23)
        Label24.TabIndex = 228
        Label24.Text = "3"
        Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Label25.Location = New System.Drawing.Point(458, 6)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(56, 23)
        Label25.TabIndex = 227
        Label25.Text = "2"
        Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Label26.Location = New System.Drawing.Point(346, 6)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(56, 23)
        Label26.TabIndex = 226
        Label26.Text = "1"
        Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Label27.Location = New System.Drawing.Point(231, 6)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(56, 23)
        Label27.TabIndex = 225
        Label27.Text = "0"
        Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UcfabMacroKey118
        '
        UcfabMacroKey118.Location = New System.Drawing.Point(11, 509)
        UcfabMacroKey118.Name = "UcfabMacroKey118"
        UcfabMacroKey118.Size = New System.Drawing.Size(897, 24)
        UcfabMacroKey118.TabIndex = 221
        UcfabMacroKey118.Tag = "124"
        '
        'UcfabMacroKey119
        '
        UcfabMacroKey119.Location = New System.Drawing.Point(11, 485)
        UcfabMacroKey119.Name = "UcfabMacroKey119"
        UcfabMacroKey119.Size = New System.Drawing.Size(889, 24)
        UcfabMacroKey119.TabIndex = 220
        UcfabMacroKey119.Tag = "125"
        '
        'UcfabMacroKey120
        '
        UcfabMacroKey120.Location = New System.Drawing.Point(11, 461)
        UcfabMacroKey120.Name = "UcfabMacroKey120"
        UcfabMacroKey120.Size = New System.Drawing.Size(889, 24)
        UcfabMacroKey120.TabIndex = 219
        UcfabMacroKey120.Tag = "126"
        '
        'UcfabMacroKey121
        '
        UcfabMacroKey121.Location = New System.Drawing.Point(11, 437)
        UcfabMacroKey121.Name = "UcfabMacroKey121"
        UcfabMacroKey121.Size = New System.Drawing.Size(889, 24)
        UcfabMacroKey121.TabIndex = 218
        UcfabMacroKey121.Tag = "127"
        '
        'UcfabMacroKey122
        '
        UcfabMacroKey122.Location = New System.Drawing.Point(11, 413)
        UcfabMacroKey122.Name = "UcfabMacroKey122"
        UcfabMacroKey122.Size = New System.Drawing.Size(889, 24)
        UcfabMacroKey122.TabIndex = 217
        UcfabMacroKey122.Tag = "128"
        '
        'UcfabMacroKey123
        '
        UcfabMacroKey123.Location = New System.Drawing.Point(11, 389)
        UcfabMacroKey123.Name = "UcfabMacroKey123"
        UcfabMacroKey123.Size = New System.Drawing.Size(889, 24)
        UcfabMacroKey123.TabIndex = 216
        UcfabMacroKey123.Tag = "129"
        '
        'UcfabMacroKey124
        '
        UcfabMacroKey124.Location = New System.Drawing.Point(11, 365)
        UcfabMacroKey124.Name = "UcfabMacroKey124"
        UcfabMacroKey124.Size = New System.Drawing.Size(889, 24)
        UcfabMacroKey124.TabIndex = 215
        UcfabMacroKey124.Tag = "130"
        '
        'UcfabMacroKey125
        '
        UcfabMacroKey125.Location = New System.Drawing.Point(11, 341)
        UcfabMacroKey125.Name = "UcfabMacroKey125"
        UcfabMacroKey125.Size = New System.Drawing.Size(889, 24)
        UcfabMacroKey125.TabIndex = 214
        UcfabMacroKey125.Tag = "131"
        '
        'UcfabMacroKey126
        '
        UcfabMacroKey126.Location = New System.Drawing.Point(11, 317)
        UcfabMacroKey126.Name = "UcfabMacroKey126"
        UcfabMacroKey126.Size = New System.Drawing.Size(889, 24)
        UcfabMacroKey126.TabIndex = 213
        UcfabMacroKey126.Tag = "132"
        '
        'UcfabMacroKey127
        '
        UcfabMacroKey127.Location = New System.Drawing.Point(11, 293)
        UcfabMacroKey127.Name = "UcfabMacroKey127"
        UcfabMacroKey127.Size = New System.Drawing.Size(889, 24)
        UcfabMacroKey127.TabIndex = 212
        UcfabMacroKey127.Tag = "133"
        '
        'UcfabMacroKey128
        '
        UcfabMacroKey128.Location = New System.Drawing.Point(11, 269)
        UcfabMacroKey128.Name = "UcfabMacroKey128"
        UcfabMacroKey128.Size = New System.Drawing.Size(889, 24)
        UcfabMacroKey128.TabIndex = 211
        UcfabMacroKey128.Tag = "134"
        '
        'UcfabMacroKey129
        '
        UcfabMacroKey129.Location = New System.Drawing.Point(11, 245)
        UcfabMacroKey129.Name = "UcfabMacroKey129"
        UcfabMacroKey129.Size = New System.Drawing.Size(889, 24)
        UcfabMacroKey129.TabIndex = 210
        UcfabMacroKey129.Tag = "135"
        '
        'UcfabMacroKey130
        '
        UcfabMacroKey130.Location = New System.Drawing.Point(11, 221)
        UcfabMacroKey130.Name = "UcfabMacroKey130"
        UcfabMacroKey130.Size = New System.Drawing.Size(889, 24)
        UcfabMacroKey130.TabIndex = 209
        UcfabMacroKey130.Tag = "136"
        '
        'UcfabMacroKey131
        '
        UcfabMacroKey131.Location = New System.Drawing.Point(11, 197)
        UcfabMacroKey131.Name = "UcfabMacroKey131"
        UcfabMacroKey131.Size = New System.Drawing.Size(897, 24)
        UcfabMacroKey131.TabIndex = 208
        UcfabMacroKey131.Tag = "137"
        '
        'UcfabMacroKey132
        '
        UcfabMacroKey132.Location = New System.Drawing.Point(11, 173)
        UcfabMacroKey132.Name = "UcfabMacroKey132"
        UcfabMacroKey132.Size = New System.Drawing.Size(889, 24)
        UcfabMacroKey132.TabIndex = 207
        UcfabMacroKey132.Tag = "138"
        '
        'UcfabMacroKey133
        '
        UcfabMacroKey133.Location = New System.Drawing.Point(11, 149)
        UcfabMacroKey133.Name = "UcfabMacroKey133"
        UcfabMacroKey133.Size = New System.Drawing.Size(889, 24)
        UcfabMacroKey133.TabIndex = 206
        UcfabMacroKey133.Tag = "138"
        '
        'UcfabMacroKey134
        '
        UcfabMacroKey134.Location = New System.Drawing.Point(11, 125)
        UcfabMacroKey134.Name = "UcfabMacroKey134"
        UcfabMacroKey134.Size = New System.Drawing.Size(889, 24)
        UcfabMacroKey134.TabIndex = 205
        UcfabMacroKey134.Tag = "139"
        '
        'UcfabMacroKey135
        '
        UcfabMacroKey135.Location = New System.Drawing.Point(11, 101)
        UcfabMacroKey135.Name = "UcfabMacroKey135"
        UcfabMacroKey135.Size = New System.Drawing.Size(897, 24)
        UcfabMacroKey135.TabIndex = 204
        UcfabMacroKey135.Tag = "140"
        '
        'UcfabMacroKey136
        '
        UcfabMacroKey136.Location = New System.Drawing.Point(11, 77)
        UcfabMacroKey136.Name = "UcfabMacroKey136"
        UcfabMacroKey136.Size = New System.Drawing.Size(897, 25)
        UcfabMacroKey136.TabIndex = 203
        UcfabMacroKey136.Tag = "141"
        '
        'UcfabMacroKey137
        '
        UcfabMacroKey137.Location = New System.Drawing.Point(11, 53)
        UcfabMacroKey137.Name = "UcfabMacroKey137"
        UcfabMacroKey137.Size = New System.Drawing.Size(889, 23)
        UcfabMacroKey137.TabIndex = 202
        UcfabMacroKey137.Tag = "142"
        '
        'UcfabMacroKey138
        '
        UcfabMacroKey138.Location = New System.Drawing.Point(11, 29)
        UcfabMacroKey138.Name = "UcfabMacroKey138"
        UcfabMacroKey138.Size = New System.Drawing.Size(897, 24)
        UcfabMacroKey138.TabIndex = 201
        UcfabMacroKey138.Tag = "143"
        '
        'MainMenu1
        '
        MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile, Me.mnuHelp})
        '
        'mnuFile
        '
        Me.mnuFile.Index = 0
        Me.mnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuNew, Me.mnuOpen, Me.mnuSave, Me.mnuSaveAs, Me.MenuItem3, Me.mnuImportMatrixFrom, Me.mnuClose, Me.mnuExit})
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
        'MenuItem3
        '
        Me.MenuItem3.Index = 4
        Me.MenuItem3.Text = "-"
        '
        'mnuImportMatrixFrom
        '
        Me.mnuImportMatrixFrom.Index = 5
        Me.mnuImportMatrixFrom.Text = "&Import Matrix0 to Matrix3 From..."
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
        Label204.Location = New System.Drawing.Point(224, 65)
        Label204.Name = "Label204"
        Label204.Size = New System.Drawing.Size(100, 23)
        Label204.TabIndex = 23
        Label204.Text = " (1 Hex)"
        Label204.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label205
        '
        Label205.Location = New System.Drawing.Point(8, 65)
        Label205.Name = "Label205"
        Label205.Size = New System.Drawing.Size(100, 32)
        Label205.TabIndex = 22
        Label205.Text = "Debounce Up Time (times)"
        '
        'Label206
        '
        Label206.Location = New System.Drawing.Point(224, 99)
        Label206.Name = "Label206"
        Label206.Size = New System.Drawing.Size(56, 23)
        Label206.TabIndex = 16
        Label206.Text = " (2 Hex)"
        Label206.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label207
        '
        Label207.Location = New System.Drawing.Point(224, 32)
        Label207.Name = "Label207"
        Label207.Size = New System.Drawing.Size(100, 23)
        Label207.TabIndex = 14
        Label207.Text = " (1 Hex)"
        Label207.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label210
        '
        Label210.Location = New System.Drawing.Point(8, 102)
        Label210.Name = "Label210"
        Label210.Size = New System.Drawing.Size(72, 23)
        Label210.TabIndex = 3
        Label210.Text = "Reserved:"
        '
        'Label211
        '
        Label211.Location = New System.Drawing.Point(8, 30)
        Label211.Name = "Label211"
        Label211.Size = New System.Drawing.Size(100, 32)
        Label211.TabIndex = 0
        Label211.Text = "Debounce Down Time (times)"
        '
        'UcHexTextBox31
        '
        UcHexTextBox31.Location = New System.Drawing.Point(136, 65)
        UcHexTextBox31.Name = "UcHexTextBox31"
        UcHexTextBox31.Size = New System.Drawing.Size(72, 24)
        UcHexTextBox31.TabIndex = 24
        UcHexTextBox31.Value = CType(0, Long)
        '
        'UcHexTextBox32
        '
        UcHexTextBox32.Location = New System.Drawing.Point(166, 100)
        UcHexTextBox32.Name = "UcHexTextBox32"
        UcHexTextBox32.Size = New System.Drawing.Size(24, 24)
        UcHexTextBox32.TabIndex = 20
        UcHexTextBox32.Value = CType(0, Long)
        '
        'UcHexTextBox33
        '
        UcHexTextBox33.Location = New System.Drawing.Point(136, 100)
        UcHexTextBox33.Name = "UcHexTextBox33"
        UcHexTextBox33.Size = New System.Drawing.Size(24, 24)
        UcHexTextBox33.TabIndex = 19
        UcHexTextBox33.Value = CType(0, Long)
        '
        'UcHexTextBox34
        '
        UcHexTextBox34.Location = New System.Drawing.Point(136, 32)
        UcHexTextBox34.Name = "UcHexTextBox34"
        UcHexTextBox34.Size = New System.Drawing.Size(72, 24)
        UcHexTextBox34.TabIndex = 17
        UcHexTextBox34.Value = CType(0, Long)
        '
        'FrmFormatAB
        '
        AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        ClientSize = New System.Drawing.Size(1015, 622)
        Me.Controls.Add(tabFAB)
        Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Menu = MainMenu1
        Me.Name = "FrmFormatAB"
        Me.Text = "FrmFormatAB"
        WindowState = System.Windows.Forms.FormWindowState.Maximized
        tabFAB.ResumeLayout(False)
        tpgHeader.ResumeLayout(False)
        CType(PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox4.ResumeLayout(False)
        GroupBox1.ResumeLayout(False)
        tpgSFunc.ResumeLayout(False)
        GroupBox6.ResumeLayout(False)
        GroupBox5.ResumeLayout(False)
        GroupBox5.PerformLayout()
        GroupBox3.ResumeLayout(False)
        GroupBox2.ResumeLayout(False)
        tpgMatrix0.ResumeLayout(False)
        tpgMatrix1.ResumeLayout(False)
        tpgMatrix2.ResumeLayout(False)
        tpgMatrix3.ResumeLayout(False)
        tpgMacroKeys0.ResumeLayout(False)
        tpgMacroKeys1.ResumeLayout(False)
        tpgMacroKeys2.ResumeLayout(False)
        tpgMacroKeys3.ResumeLayout(False)
        tpgMacroKeys4.ResumeLayout(False)
        tpgMacroKeys5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
