Partial Class FrmFormatAB
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.Label26.TabIndex = 223
        Me.Label26.Text = "1"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(277, 5)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(89, 34)
        Me.Label27.TabIndex = 222
        Me.Label27.Text = "0"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'hexCol19GhostDisabled
        '
        Me.hexCol19GhostDisabled.Location = New System.Drawing.Point(490, 218)
        Me.hexCol19GhostDisabled.Name = "hexCol19GhostDisabled"
        Me.hexCol19GhostDisabled.Size = New System.Drawing.Size(38, 35)
        Me.hexCol19GhostDisabled.TabIndex = 61
        Me.hexCol19GhostDisabled.Value = CType(0, Long)
        Me.hexCol19GhostDisabled.Visible = False
        '
        'hexCol18GhostDisabled
        '
        Me.hexCol18GhostDisabled.Location = New System.Drawing.Point(490, 180)
        Me.hexCol18GhostDisabled.Name = "hexCol18GhostDisabled"
        Me.hexCol18GhostDisabled.Size = New System.Drawing.Size(38, 35)
        Me.hexCol18GhostDisabled.TabIndex = 60
        Me.hexCol18GhostDisabled.Value = CType(0, Long)
        Me.hexCol18GhostDisabled.Visible = False
        '
        'hexCol17GhostDisabled
        '
        Me.hexCol17GhostDisabled.Location = New System.Drawing.Point(490, 145)
        Me.hexCol17GhostDisabled.Name = "hexCol17GhostDisabled"
        Me.hexCol17GhostDisabled.Size = New System.Drawing.Size(38, 35)
        Me.hexCol17GhostDisabled.TabIndex = 59
        Me.hexCol17GhostDisabled.Value = CType(0, Long)
        '
        'hexCol16GhostDisabled
        '
        Me.hexCol16GhostDisabled.Location = New System.Drawing.Point(490, 108)
        Me.hexCol16GhostDisabled.Name = "hexCol16GhostDisabled"
        Me.hexCol16GhostDisabled.Size = New System.Drawing.Size(38, 35)
        Me.hexCol16GhostDisabled.TabIndex = 58
        Me.hexCol16GhostDisabled.Value = CType(0, Long)
        '
        'hexCol15GhostDisabled
        '
        Me.hexCol15GhostDisabled.Location = New System.Drawing.Point(379, 218)
        Me.hexCol15GhostDisabled.Name = "hexCol15GhostDisabled"
        Me.hexCol15GhostDisabled.Size = New System.Drawing.Size(39, 35)
        Me.hexCol15GhostDisabled.TabIndex = 54
        Me.hexCol15GhostDisabled.Value = CType(0, Long)
        '
        'hexCol14GhostDisabled
        '
        Me.hexCol14GhostDisabled.Location = New System.Drawing.Point(379, 180)
        Me.hexCol14GhostDisabled.Name = "hexCol14GhostDisabled"
        Me.hexCol14GhostDisabled.Size = New System.Drawing.Size(39, 35)
        Me.hexCol14GhostDisabled.TabIndex = 53
        Me.hexCol14GhostDisabled.Value = CType(0, Long)
        '
        'hexCol13GhostDisabled
        '
        Me.hexCol13GhostDisabled.Location = New System.Drawing.Point(379, 145)
        Me.hexCol13GhostDisabled.Name = "hexCol13GhostDisabled"
        Me.hexCol13GhostDisabled.Size = New System.Drawing.Size(39, 35)
        Me.hexCol13GhostDisabled.TabIndex = 52
        Me.hexCol13GhostDisabled.Value = CType(0, Long)
        '
        'hexCol12GhostDisabled
        '
        Me.hexCol12GhostDisabled.Location = New System.Drawing.Point(379, 108)
        Me.hexCol12GhostDisabled.Name = "hexCol12GhostDisabled"
        Me.hexCol12GhostDisabled.Size = New System.Drawing.Size(39, 35)
        Me.hexCol12GhostDisabled.TabIndex = 51
        Me.hexCol12GhostDisabled.Value = CType(0, Long)
        '
        'hexCol11GhostDisabled
        '
        Me.hexCol11GhostDisabled.Location = New System.Drawing.Point(267, 218)
        Me.hexCol11GhostDisabled.Name = "hexCol11GhostDisabled"
        Me.hexCol11GhostDisabled.Size = New System.Drawing.Size(39, 35)
        Me.hexCol11GhostDisabled.TabIndex = 50
        Me.hexCol11GhostDisabled.Value = CType(0, Long)
        '
        'hexCol10GhostDisabled
        '
        Me.hexCol10GhostDisabled.Location = New System.Drawing.Point(267, 180)
        Me.hexCol10GhostDisabled.Name = "hexCol10GhostDisabled"
        Me.hexCol10GhostDisabled.Size = New System.Drawing.Size(39, 35)
        Me.hexCol10GhostDisabled.TabIndex = 49
        Me.hexCol10GhostDisabled.Value = CType(0, Long)
        '
        'hexCol09GhostDisabled
        '
        Me.hexCol09GhostDisabled.Location = New System.Drawing.Point(267, 145)
        Me.hexCol09GhostDisabled.Name = "hexCol09GhostDisabled"
        Me.hexCol09GhostDisabled.Size = New System.Drawing.Size(39, 35)
        Me.hexCol09GhostDisabled.TabIndex = 48
        Me.hexCol09GhostDisabled.Value = CType(0, Long)
        '
        'hexCol08GhostDisabled
        '
        Me.hexCol08GhostDisabled.Location = New System.Drawing.Point(267, 108)
        Me.hexCol08GhostDisabled.Name = "hexCol08GhostDisabled"
        Me.hexCol08GhostDisabled.Size = New System.Drawing.Size(39, 35)
        Me.hexCol08GhostDisabled.TabIndex = 47
        Me.hexCol08GhostDisabled.Value = CType(0, Long)
        '
        'hexCol07GhostDisabled
        '
        Me.hexCol07GhostDisabled.Location = New System.Drawing.Point(157, 218)
        Me.hexCol07GhostDisabled.Name = "hexCol07GhostDisabled"
        Me.hexCol07GhostDisabled.Size = New System.Drawing.Size(38, 35)
        Me.hexCol07GhostDisabled.TabIndex = 44
        Me.hexCol07GhostDisabled.Value = CType(0, Long)
        '
        'hexCol06GhostDisabled
        '
        Me.hexCol06GhostDisabled.Location = New System.Drawing.Point(157, 180)
        Me.hexCol06GhostDisabled.Name = "hexCol06GhostDisabled"
        Me.hexCol06GhostDisabled.Size = New System.Drawing.Size(38, 35)
        Me.hexCol06GhostDisabled.TabIndex = 43
        Me.hexCol06GhostDisabled.Value = CType(0, Long)
        '
        'hexCol05GhostDisabled
        '
        Me.hexCol05GhostDisabled.Location = New System.Drawing.Point(157, 145)
        Me.hexCol05GhostDisabled.Name = "hexCol05GhostDisabled"
        Me.hexCol05GhostDisabled.Size = New System.Drawing.Size(38, 35)
        Me.hexCol05GhostDisabled.TabIndex = 42
        Me.hexCol05GhostDisabled.Value = CType(0, Long)
        '
        'hexCol04GhostDisabled
        '
        Me.hexCol04GhostDisabled.Location = New System.Drawing.Point(157, 108)
        Me.hexCol04GhostDisabled.Name = "hexCol04GhostDisabled"
        Me.hexCol04GhostDisabled.Size = New System.Drawing.Size(38, 35)
        Me.hexCol04GhostDisabled.TabIndex = 41
        Me.hexCol04GhostDisabled.Value = CType(0, Long)
        '
        'hexCol03GhostDisabled
        '
        Me.hexCol03GhostDisabled.Location = New System.Drawing.Point(48, 218)
        Me.hexCol03GhostDisabled.Name = "hexCol03GhostDisabled"
        Me.hexCol03GhostDisabled.Size = New System.Drawing.Size(38, 35)
        Me.hexCol03GhostDisabled.TabIndex = 40
        Me.hexCol03GhostDisabled.Value = CType(0, Long)
        '
        'hexCol02GhostDisabled
        '
        Me.hexCol02GhostDisabled.Location = New System.Drawing.Point(48, 180)
        Me.hexCol02GhostDisabled.Name = "hexCol02GhostDisabled"
        Me.hexCol02GhostDisabled.Size = New System.Drawing.Size(38, 35)
        Me.hexCol02GhostDisabled.TabIndex = 39
        Me.hexCol02GhostDisabled.Value = CType(0, Long)
        '
        'hexCol01GhostDisabled
        '
        Me.hexCol01GhostDisabled.Location = New System.Drawing.Point(48, 145)
        Me.hexCol01GhostDisabled.Name = "hexCol01GhostDisabled"
        Me.hexCol01GhostDisabled.Size = New System.Drawing.Size(38, 35)
        Me.hexCol01GhostDisabled.TabIndex = 38
        Me.hexCol01GhostDisabled.Value = CType(0, Long)
        '
        'hexCol00GhostDisabled
        '
        Me.hexCol00GhostDisabled.Location = New System.Drawing.Point(48, 108)
        Me.hexCol00GhostDisabled.Name = "hexCol00GhostDisabled"
        Me.hexCol00GhostDisabled.Size = New System.Drawing.Size(38, 35)
        Me.hexCol00GhostDisabled.TabIndex = 37
        Me.hexCol00GhostDisabled.Value = CType(0, Long)
        '
        'hexDebounceUpTime
        '
        Me.hexDebounceUpTime.Location = New System.Drawing.Point(235, 175)
        Me.hexDebounceUpTime.Name = "hexDebounceUpTime"
        Me.hexDebounceUpTime.Size = New System.Drawing.Size(115, 35)
        Me.hexDebounceUpTime.TabIndex = 24
        Me.hexDebounceUpTime.Value = CType(0, Long)
        '
        'hexReserved15
        '
        Me.hexReserved15.Location = New System.Drawing.Point(494, 28)
        Me.hexReserved15.Name = "hexReserved15"
        Me.hexReserved15.Size = New System.Drawing.Size(39, 35)
        Me.hexReserved15.TabIndex = 60
        Me.hexReserved15.Value = CType(0, Long)
        '
        'hexReserved21
        '
        Me.hexReserved21.Location = New System.Drawing.Point(283, 227)
        Me.hexReserved21.Name = "hexReserved21"
        Me.hexReserved21.Size = New System.Drawing.Size(39, 35)
        Me.hexReserved21.TabIndex = 20
        Me.hexReserved21.Value = CType(0, Long)
        '
        'hexReserved20
        '
        Me.hexReserved20.Location = New System.Drawing.Point(235, 227)
        Me.hexReserved20.Name = "hexReserved20"
        Me.hexReserved20.Size = New System.Drawing.Size(39, 35)
        Me.hexReserved20.TabIndex = 19
        Me.hexReserved20.Value = CType(0, Long)
        '
        'hexReserved17
        '
        Me.hexReserved17.Location = New System.Drawing.Point(494, 72)
        Me.hexReserved17.Name = "hexReserved17"
        Me.hexReserved17.Size = New System.Drawing.Size(39, 35)
        Me.hexReserved17.TabIndex = 62
        Me.hexReserved17.Value = CType(0, Long)
        '
        'hexReserved16
        '
        Me.hexReserved16.Location = New System.Drawing.Point(235, 72)
        Me.hexReserved16.Name = "hexReserved16"
        Me.hexReserved16.Size = New System.Drawing.Size(39, 35)
        Me.hexReserved16.TabIndex = 61
        Me.hexReserved16.Value = CType(0, Long)
        '
        'hexReserved14
        '
        Me.hexReserved14.Location = New System.Drawing.Point(235, 28)
        Me.hexReserved14.Name = "hexReserved14"
        Me.hexReserved14.Size = New System.Drawing.Size(39, 35)
        Me.hexReserved14.TabIndex = 59
        Me.hexReserved14.Value = CType(0, Long)
        '
        'hexDebounceDownTime
        '
        Me.hexDebounceDownTime.Location = New System.Drawing.Point(235, 127)
        Me.hexDebounceDownTime.Name = "hexDebounceDownTime"
        Me.hexDebounceDownTime.Size = New System.Drawing.Size(115, 35)
        Me.hexDebounceDownTime.TabIndex = 17
        Me.hexDebounceDownTime.Value = CType(0, Long)
        '
        'hexMfrData15
        '
        Me.hexMfrData15.Location = New System.Drawing.Point(345, 213)
        Me.hexMfrData15.Name = "hexMfrData15"
        Me.hexMfrData15.Size = New System.Drawing.Size(39, 35)
        Me.hexMfrData15.TabIndex = 48
        Me.hexMfrData15.Value = CType(0, Long)
        '
        'hexMfrData14
        '
        Me.hexMfrData14.Location = New System.Drawing.Point(300, 213)
        Me.hexMfrData14.Name = "hexMfrData14"
        Me.hexMfrData14.Size = New System.Drawing.Size(38, 35)
        Me.hexMfrData14.TabIndex = 47
        Me.hexMfrData14.Value = CType(0, Long)
        '
        'hexMfrData13
        '
        Me.hexMfrData13.Location = New System.Drawing.Point(255, 213)
        Me.hexMfrData13.Name = "hexMfrData13"
        Me.hexMfrData13.Size = New System.Drawing.Size(38, 35)
        Me.hexMfrData13.TabIndex = 46
        Me.hexMfrData13.Value = CType(0, Long)
        '
        'hexMfrData12
        '
        Me.hexMfrData12.Location = New System.Drawing.Point(209, 213)
        Me.hexMfrData12.Name = "hexMfrData12"
        Me.hexMfrData12.Size = New System.Drawing.Size(39, 35)
        Me.hexMfrData12.TabIndex = 45
        Me.hexMfrData12.Value = CType(0, Long)
        '
        'hexReserved10
        '
        Me.hexReserved10.Location = New System.Drawing.Point(118, 257)
        Me.hexReserved10.Name = "hexReserved10"
        Me.hexReserved10.Size = New System.Drawing.Size(39, 35)
        Me.hexReserved10.TabIndex = 55
        Me.hexReserved10.Value = CType(0, Long)
        '
        'hexReserved12
        '
        Me.hexReserved12.Location = New System.Drawing.Point(209, 257)
        Me.hexReserved12.Name = "hexReserved12"
        Me.hexReserved12.Size = New System.Drawing.Size(39, 35)
        Me.hexReserved12.TabIndex = 57
        Me.hexReserved12.Value = CType(0, Long)
        '
        'hexReserved13
        '
        Me.hexReserved13.Location = New System.Drawing.Point(255, 257)
        Me.hexReserved13.Name = "hexReserved13"
        Me.hexReserved13.Size = New System.Drawing.Size(38, 35)
        Me.hexReserved13.TabIndex = 58
        Me.hexReserved13.Value = CType(0, Long)
        '
        'hexReserved11
        '
        Me.hexReserved11.Location = New System.Drawing.Point(164, 257)
        Me.hexReserved11.Name = "hexReserved11"
        Me.hexReserved11.Size = New System.Drawing.Size(39, 35)
        Me.hexReserved11.TabIndex = 56
        Me.hexReserved11.Value = CType(0, Long)
        '
        'hexMfrData19
        '
        Me.hexMfrData19.Location = New System.Drawing.Point(528, 213)
        Me.hexMfrData19.Name = "hexMfrData19"
        Me.hexMfrData19.Size = New System.Drawing.Size(38, 35)
        Me.hexMfrData19.TabIndex = 52
        Me.hexMfrData19.Value = CType(0, Long)
        '
        'hexMfrData11
        '
        Me.hexMfrData11.Location = New System.Drawing.Point(164, 213)
        Me.hexMfrData11.Name = "hexMfrData11"
        Me.hexMfrData11.Size = New System.Drawing.Size(38, 35)
        Me.hexMfrData11.TabIndex = 44
        Me.hexMfrData11.Value = CType(0, Long)
        '
        'hexMfrData10
        '
        Me.hexMfrData10.Location = New System.Drawing.Point(118, 213)
        Me.hexMfrData10.Name = "hexMfrData10"
        Me.hexMfrData10.Size = New System.Drawing.Size(39, 35)
        Me.hexMfrData10.TabIndex = 43
        Me.hexMfrData10.Value = CType(0, Long)
        '
        'hexMfrData18
        '
        Me.hexMfrData18.Location = New System.Drawing.Point(483, 213)
        Me.hexMfrData18.Name = "hexMfrData18"
        Me.hexMfrData18.Size = New System.Drawing.Size(38, 35)
        Me.hexMfrData18.TabIndex = 51
        Me.hexMfrData18.Value = CType(0, Long)
        '
        'hexMfrData9
        '
        Me.hexMfrData9.Location = New System.Drawing.Point(528, 178)
        Me.hexMfrData9.Name = "hexMfrData9"
        Me.hexMfrData9.Size = New System.Drawing.Size(38, 35)
        Me.hexMfrData9.TabIndex = 42
        Me.hexMfrData9.Value = CType(0, Long)
        '
        'hexMfrData17
        '
        Me.hexMfrData17.Location = New System.Drawing.Point(437, 213)
        Me.hexMfrData17.Name = "hexMfrData17"
        Me.hexMfrData17.Size = New System.Drawing.Size(39, 35)
        Me.hexMfrData17.TabIndex = 50
        Me.hexMfrData17.Value = CType(0, Long)
        '
        'hexMfrData8
        '
        Me.hexMfrData8.Location = New System.Drawing.Point(483, 178)
        Me.hexMfrData8.Name = "hexMfrData8"
        Me.hexMfrData8.Size = New System.Drawing.Size(38, 35)
        Me.hexMfrData8.TabIndex = 41
        Me.hexMfrData8.Value = CType(0, Long)
        '
        'hexMfrData7
        '
        Me.hexMfrData7.Location = New System.Drawing.Point(437, 178)
        Me.hexMfrData7.Name = "hexMfrData7"
        Me.hexMfrData7.Size = New System.Drawing.Size(39, 35)
        Me.hexMfrData7.TabIndex = 40
        Me.hexMfrData7.Value = CType(0, Long)
        '
        'hexMfrData16
        '
        Me.hexMfrData16.Location = New System.Drawing.Point(391, 213)
        Me.hexMfrData16.Name = "hexMfrData16"
        Me.hexMfrData16.Size = New System.Drawing.Size(39, 35)
        Me.hexMfrData16.TabIndex = 49
        Me.hexMfrData16.Value = CType(0, Long)
        '
        'hexMfrData6
        '
        Me.hexMfrData6.Location = New System.Drawing.Point(391, 178)
        Me.hexMfrData6.Name = "hexMfrData6"
        Me.hexMfrData6.Size = New System.Drawing.Size(38, 35)
        Me.hexMfrData6.TabIndex = 39
        Me.hexMfrData6.Value = CType(0, Long)
        '
        'hexMfrData5
        '
        Me.hexMfrData5.Location = New System.Drawing.Point(345, 178)
        Me.hexMfrData5.Name = "hexMfrData5"
        Me.hexMfrData5.Size = New System.Drawing.Size(39, 35)
        Me.hexMfrData5.TabIndex = 38
        Me.hexMfrData5.Value = CType(0, Long)
        '
        'hexMfrData4
        '
        Me.hexMfrData4.Location = New System.Drawing.Point(300, 178)
        Me.hexMfrData4.Name = "hexMfrData4"
        Me.hexMfrData4.Size = New System.Drawing.Size(38, 35)
        Me.hexMfrData4.TabIndex = 37
        Me.hexMfrData4.Value = CType(0, Long)
        '
        'hexMfrData3
        '
        Me.hexMfrData3.Location = New System.Drawing.Point(255, 178)
        Me.hexMfrData3.Name = "hexMfrData3"
        Me.hexMfrData3.Size = New System.Drawing.Size(38, 35)
        Me.hexMfrData3.TabIndex = 36
        Me.hexMfrData3.Value = CType(0, Long)
        '
        'hexMfrData2
        '
        Me.hexMfrData2.Location = New System.Drawing.Point(209, 178)
        Me.hexMfrData2.Name = "hexMfrData2"
        Me.hexMfrData2.Size = New System.Drawing.Size(39, 35)
        Me.hexMfrData2.TabIndex = 35
        Me.hexMfrData2.Value = CType(0, Long)
        '
        'hexReserved06
        '
        Me.hexReserved06.Location = New System.Drawing.Point(345, 129)
        Me.hexReserved06.Name = "hexReserved06"
        Me.hexReserved06.Size = New System.Drawing.Size(39, 37)
        Me.hexReserved06.TabIndex = 33
        Me.hexReserved06.Value = CType(0, Long)
        '
        'hexMfrData1
        '
        Me.hexMfrData1.Location = New System.Drawing.Point(164, 178)
        Me.hexMfrData1.Name = "hexMfrData1"
        Me.hexMfrData1.Size = New System.Drawing.Size(38, 35)
        Me.hexMfrData1.TabIndex = 34
        Me.hexMfrData1.Value = CType(0, Long)
        '
        'hexReserved05
        '
        Me.hexReserved05.Location = New System.Drawing.Point(300, 129)
        Me.hexReserved05.Name = "hexReserved05"
        Me.hexReserved05.Size = New System.Drawing.Size(38, 36)
        Me.hexReserved05.TabIndex = 32
        Me.hexReserved05.Value = CType(0, Long)
        '
        'hexReserved04
        '
        Me.hexReserved04.Location = New System.Drawing.Point(255, 130)
        Me.hexReserved04.Name = "hexReserved04"
        Me.hexReserved04.Size = New System.Drawing.Size(38, 35)
        Me.hexReserved04.TabIndex = 31
        Me.hexReserved04.Value = CType(0, Long)
        '
        'hexReserved03
        '
        Me.hexReserved03.Location = New System.Drawing.Point(209, 130)
        Me.hexReserved03.Name = "hexReserved03"
        Me.hexReserved03.Size = New System.Drawing.Size(39, 35)
        Me.hexReserved03.TabIndex = 30
        Me.hexReserved03.Value = CType(0, Long)
        '
        'hexReserved02
        '
        Me.hexReserved02.Location = New System.Drawing.Point(164, 130)
        Me.hexReserved02.Name = "hexReserved02"
        Me.hexReserved02.Size = New System.Drawing.Size(38, 35)
        Me.hexReserved02.TabIndex = 29
        Me.hexReserved02.Value = CType(0, Long)
        '
        'hexReserved01
        '
        Me.hexReserved01.Location = New System.Drawing.Point(118, 130)
        Me.hexReserved01.Name = "hexReserved01"
        Me.hexReserved01.Size = New System.Drawing.Size(39, 35)
        Me.hexReserved01.TabIndex = 28
        Me.hexReserved01.Value = CType(0, Long)
        '
        'hexReserved00
        '
        Me.hexReserved00.Enabled = False
        Me.hexReserved00.Location = New System.Drawing.Point(118, 85)
        Me.hexReserved00.Name = "hexReserved00"
        Me.hexReserved00.Size = New System.Drawing.Size(116, 35)
        Me.hexReserved00.TabIndex = 27
        Me.hexReserved00.Value = CType(0, Long)
        '
        'hexMfrData0
        '
        Me.hexMfrData0.Location = New System.Drawing.Point(118, 178)
        Me.hexMfrData0.Name = "hexMfrData0"
        Me.hexMfrData0.Size = New System.Drawing.Size(39, 35)
        Me.hexMfrData0.TabIndex = 26
        Me.hexMfrData0.Value = CType(0, Long)
        '
        'hexFormatID
        '
        Me.hexFormatID.Enabled = False
        Me.hexFormatID.Location = New System.Drawing.Point(118, 45)
        Me.hexFormatID.Name = "hexFormatID"
        Me.hexFormatID.Size = New System.Drawing.Size(116, 47)
        Me.hexFormatID.TabIndex = 21
        Me.hexFormatID.Value = CType(0, Long)
        '
        'hexSFuncReserved1_22
        '
        Me.hexSFuncReserved1_22.Location = New System.Drawing.Point(467, 396)
        Me.hexSFuncReserved1_22.Name = "hexSFuncReserved1_22"
        Me.hexSFuncReserved1_22.Size = New System.Drawing.Size(39, 35)
        Me.hexSFuncReserved1_22.TabIndex = 65
        Me.hexSFuncReserved1_22.Value = CType(0, Long)
        '
        'hexSFuncReserved1_13
        '
        Me.hexSFuncReserved1_13.Location = New System.Drawing.Point(421, 352)
        Me.hexSFuncReserved1_13.Name = "hexSFuncReserved1_13"
        Me.hexSFuncReserved1_13.Size = New System.Drawing.Size(40, 35)
        Me.hexSFuncReserved1_13.TabIndex = 90
        Me.hexSFuncReserved1_13.Value = CType(0, Long)
        '
        'hexSFuncReserved1_21
        '
        Me.hexSFuncReserved1_21.Location = New System.Drawing.Point(421, 396)
        Me.hexSFuncReserved1_21.Name = "hexSFuncReserved1_21"
        Me.hexSFuncReserved1_21.Size = New System.Drawing.Size(39, 35)
        Me.hexSFuncReserved1_21.TabIndex = 64
        Me.hexSFuncReserved1_21.Value = CType(0, Long)
        '
        'hexSFuncReserved1_14
        '
        Me.hexSFuncReserved1_14.Location = New System.Drawing.Point(467, 352)
        Me.hexSFuncReserved1_14.Name = "hexSFuncReserved1_14"
        Me.hexSFuncReserved1_14.Size = New System.Drawing.Size(39, 35)
        Me.hexSFuncReserved1_14.TabIndex = 89
        Me.hexSFuncReserved1_14.Value = CType(0, Long)
        '
        'hexSFuncReserved1_20
        '
        Me.hexSFuncReserved1_20.Location = New System.Drawing.Point(379, 396)
        Me.hexSFuncReserved1_20.Name = "hexSFuncReserved1_20"
        Me.hexSFuncReserved1_20.Size = New System.Drawing.Size(39, 35)
        Me.hexSFuncReserved1_20.TabIndex = 63
        Me.hexSFuncReserved1_20.Value = CType(0, Long)
        '
        'hexSFuncReserved1_15
        '
        Me.hexSFuncReserved1_15.Location = New System.Drawing.Point(514, 352)
        Me.hexSFuncReserved1_15.Name = "hexSFuncReserved1_15"
        Me.hexSFuncReserved1_15.Size = New System.Drawing.Size(38, 35)
        Me.hexSFuncReserved1_15.TabIndex = 88
        Me.hexSFuncReserved1_15.Value = CType(0, Long)
        '
        'hexSFuncReserved1_18
        '
        Me.hexSFuncReserved1_18.Location = New System.Drawing.Point(286, 396)
        Me.hexSFuncReserved1_18.Name = "hexSFuncReserved1_18"
        Me.hexSFuncReserved1_18.Size = New System.Drawing.Size(39, 35)
        Me.hexSFuncReserved1_18.TabIndex = 91
        Me.hexSFuncReserved1_18.Value = CType(0, Long)
        '
        'hexSFuncReserved1_25
        '
        Me.hexSFuncReserved1_25.Location = New System.Drawing.Point(238, 433)
        Me.hexSFuncReserved1_25.Name = "hexSFuncReserved1_25"
        Me.hexSFuncReserved1_25.Size = New System.Drawing.Size(39, 35)
        Me.hexSFuncReserved1_25.TabIndex = 68
        Me.hexSFuncReserved1_25.Value = CType(0, Long)
        '
        'hexSFuncReserved1_24
        '
        Me.hexSFuncReserved1_24.Location = New System.Drawing.Point(194, 433)
        Me.hexSFuncReserved1_24.Name = "hexSFuncReserved1_24"
        Me.hexSFuncReserved1_24.Size = New System.Drawing.Size(38, 35)
        Me.hexSFuncReserved1_24.TabIndex = 67
        Me.hexSFuncReserved1_24.Value = CType(0, Long)
        '
        'hexSFuncReserved1_23
        '
        Me.hexSFuncReserved1_23.Location = New System.Drawing.Point(514, 396)
        Me.hexSFuncReserved1_23.Name = "hexSFuncReserved1_23"
        Me.hexSFuncReserved1_23.Size = New System.Drawing.Size(38, 35)
        Me.hexSFuncReserved1_23.TabIndex = 66
        Me.hexSFuncReserved1_23.Value = CType(0, Long)
        '
        'hexPWMStep
        '
        Me.hexPWMStep.Location = New System.Drawing.Point(189, 167)
        Me.hexPWMStep.Name = "hexPWMStep"
        Me.hexPWMStep.Size = New System.Drawing.Size(40, 35)
        Me.hexPWMStep.TabIndex = 81
        Me.hexPWMStep.Value = CType(0, Long)
        '
        'hexSFuncReserved1_12
        '
        Me.hexSFuncReserved1_12.Location = New System.Drawing.Point(379, 353)
        Me.hexSFuncReserved1_12.Name = "hexSFuncReserved1_12"
        Me.hexSFuncReserved1_12.Size = New System.Drawing.Size(39, 33)
        Me.hexSFuncReserved1_12.TabIndex = 78
        Me.hexSFuncReserved1_12.Value = CType(0, Long)
        '
        'hexSFuncReserved1_19
        '
        Me.hexSFuncReserved1_19.Location = New System.Drawing.Point(334, 396)
        Me.hexSFuncReserved1_19.Name = "hexSFuncReserved1_19"
        Me.hexSFuncReserved1_19.Size = New System.Drawing.Size(39, 35)
        Me.hexSFuncReserved1_19.TabIndex = 83
        Me.hexSFuncReserved1_19.Value = CType(0, Long)
        '
        'hexSFuncReserved1_11
        '
        Me.hexSFuncReserved1_11.Location = New System.Drawing.Point(334, 353)
        Me.hexSFuncReserved1_11.Name = "hexSFuncReserved1_11"
        Me.hexSFuncReserved1_11.Size = New System.Drawing.Size(39, 33)
        Me.hexSFuncReserved1_11.TabIndex = 77
        Me.hexSFuncReserved1_11.Value = CType(0, Long)
        '
        'hexSFuncReserved1_10
        '
        Me.hexSFuncReserved1_10.Location = New System.Drawing.Point(286, 353)
        Me.hexSFuncReserved1_10.Name = "hexSFuncReserved1_10"
        Me.hexSFuncReserved1_10.Size = New System.Drawing.Size(39, 33)
        Me.hexSFuncReserved1_10.TabIndex = 76
        Me.hexSFuncReserved1_10.Value = CType(0, Long)
        '
        'hexSFuncReserved1_9
        '
        Me.hexSFuncReserved1_9.Location = New System.Drawing.Point(238, 353)
        Me.hexSFuncReserved1_9.Name = "hexSFuncReserved1_9"
        Me.hexSFuncReserved1_9.Size = New System.Drawing.Size(38, 33)
        Me.hexSFuncReserved1_9.TabIndex = 75
        Me.hexSFuncReserved1_9.Value = CType(0, Long)
        '
        'hexSFuncReserved1_8
        '
        Me.hexSFuncReserved1_8.Location = New System.Drawing.Point(194, 353)
        Me.hexSFuncReserved1_8.Name = "hexSFuncReserved1_8"
        Me.hexSFuncReserved1_8.Size = New System.Drawing.Size(38, 33)
        Me.hexSFuncReserved1_8.TabIndex = 74
        Me.hexSFuncReserved1_8.Value = CType(0, Long)
        '
        'hexSFuncReserved1_17
        '
        Me.hexSFuncReserved1_17.Location = New System.Drawing.Point(238, 396)
        Me.hexSFuncReserved1_17.Name = "hexSFuncReserved1_17"
        Me.hexSFuncReserved1_17.Size = New System.Drawing.Size(38, 35)
        Me.hexSFuncReserved1_17.TabIndex = 72
        Me.hexSFuncReserved1_17.Value = CType(0, Long)
        '
        'hexSFuncReserved1_7
        '
        Me.hexSFuncReserved1_7.Location = New System.Drawing.Point(514, 319)
        Me.hexSFuncReserved1_7.Name = "hexSFuncReserved1_7"
        Me.hexSFuncReserved1_7.Size = New System.Drawing.Size(38, 33)
        Me.hexSFuncReserved1_7.TabIndex = 73
        Me.hexSFuncReserved1_7.Value = CType(0, Long)
        '
        'hexSFuncReserved1_16
        '
        Me.hexSFuncReserved1_16.Location = New System.Drawing.Point(194, 396)
        Me.hexSFuncReserved1_16.Name = "hexSFuncReserved1_16"
        Me.hexSFuncReserved1_16.Size = New System.Drawing.Size(38, 35)
        Me.hexSFuncReserved1_16.TabIndex = 71
        Me.hexSFuncReserved1_16.Value = CType(0, Long)
        '
        'hexSFuncReserved1_6
        '
        Me.hexSFuncReserved1_6.Location = New System.Drawing.Point(467, 319)
        Me.hexSFuncReserved1_6.Name = "hexSFuncReserved1_6"
        Me.hexSFuncReserved1_6.Size = New System.Drawing.Size(39, 33)
        Me.hexSFuncReserved1_6.TabIndex = 72
        Me.hexSFuncReserved1_6.Value = CType(0, Long)
        '
        'hexSFuncReserved1_5
        '
        Me.hexSFuncReserved1_5.Location = New System.Drawing.Point(421, 319)
        Me.hexSFuncReserved1_5.Name = "hexSFuncReserved1_5"
        Me.hexSFuncReserved1_5.Size = New System.Drawing.Size(38, 33)
        Me.hexSFuncReserved1_5.TabIndex = 71
        Me.hexSFuncReserved1_5.Value = CType(0, Long)
        '
        'hexSFuncReserved1_4
        '
        Me.hexSFuncReserved1_4.Location = New System.Drawing.Point(379, 319)
        Me.hexSFuncReserved1_4.Name = "hexSFuncReserved1_4"
        Me.hexSFuncReserved1_4.Size = New System.Drawing.Size(39, 33)
        Me.hexSFuncReserved1_4.TabIndex = 70
        Me.hexSFuncReserved1_4.Value = CType(0, Long)
        '
        'hexSFuncReserved1_3
        '
        Me.hexSFuncReserved1_3.Location = New System.Drawing.Point(334, 319)
        Me.hexSFuncReserved1_3.Name = "hexSFuncReserved1_3"
        Me.hexSFuncReserved1_3.Size = New System.Drawing.Size(39, 33)
        Me.hexSFuncReserved1_3.TabIndex = 69
        Me.hexSFuncReserved1_3.Value = CType(0, Long)
        '
        'hexSFuncReserved1_2
        '
        Me.hexSFuncReserved1_2.Location = New System.Drawing.Point(286, 319)
        Me.hexSFuncReserved1_2.Name = "hexSFuncReserved1_2"
        Me.hexSFuncReserved1_2.Size = New System.Drawing.Size(39, 33)
        Me.hexSFuncReserved1_2.TabIndex = 68
        Me.hexSFuncReserved1_2.Value = CType(0, Long)
        '
        'hexSFuncReserved1_1
        '
        Me.hexSFuncReserved1_1.Location = New System.Drawing.Point(238, 319)
        Me.hexSFuncReserved1_1.Name = "hexSFuncReserved1_1"
        Me.hexSFuncReserved1_1.Size = New System.Drawing.Size(38, 33)
        Me.hexSFuncReserved1_1.TabIndex = 67
        Me.hexSFuncReserved1_1.Value = CType(0, Long)
        '
        'hexSFuncReserved1_0
        '
        Me.hexSFuncReserved1_0.Location = New System.Drawing.Point(194, 319)
        Me.hexSFuncReserved1_0.Name = "hexSFuncReserved1_0"
        Me.hexSFuncReserved1_0.Size = New System.Drawing.Size(38, 33)
        Me.hexSFuncReserved1_0.TabIndex = 66
        Me.hexSFuncReserved1_0.Value = CType(0, Long)
        '
        'hexPWMAutoOffTimeH
        '
        Me.hexPWMAutoOffTimeH.Location = New System.Drawing.Point(190, 257)
        Me.hexPWMAutoOffTimeH.Name = "hexPWMAutoOffTimeH"
        Me.hexPWMAutoOffTimeH.Size = New System.Drawing.Size(39, 34)
        Me.hexPWMAutoOffTimeH.TabIndex = 65
        Me.hexPWMAutoOffTimeH.Value = CType(0, Long)
        '
        'hexPWMAutoOffTimeL
        '
        Me.hexPWMAutoOffTimeL.Location = New System.Drawing.Point(235, 257)
        Me.hexPWMAutoOffTimeL.Name = "hexPWMAutoOffTimeL"
        Me.hexPWMAutoOffTimeL.Size = New System.Drawing.Size(39, 34)
        Me.hexPWMAutoOffTimeL.TabIndex = 64
        Me.hexPWMAutoOffTimeL.Value = CType(0, Long)
        '
        'hexPWMFlags
        '
        Me.hexPWMFlags.Location = New System.Drawing.Point(190, 210)
        Me.hexPWMFlags.Name = "hexPWMFlags"
        Me.hexPWMFlags.Size = New System.Drawing.Size(39, 34)
        Me.hexPWMFlags.TabIndex = 63
        Me.hexPWMFlags.Value = CType(0, Long)
        '
        'hexPWMPeriod
        '
        Me.hexPWMPeriod.Location = New System.Drawing.Point(187, 115)
        Me.hexPWMPeriod.Name = "hexPWMPeriod"
        Me.hexPWMPeriod.Size = New System.Drawing.Size(42, 36)
        Me.hexPWMPeriod.TabIndex = 34
        Me.hexPWMPeriod.Value = CType(0, Long)
        '
        'hexPWMOnDuty
        '
        Me.hexPWMOnDuty.Location = New System.Drawing.Point(187, 72)
        Me.hexPWMOnDuty.Name = "hexPWMOnDuty"
        Me.hexPWMOnDuty.Size = New System.Drawing.Size(42, 35)
        Me.hexPWMOnDuty.TabIndex = 31
        Me.hexPWMOnDuty.Value = CType(0, Long)
        '
        'hexSFuncReserved0_17
        '
        Me.hexSFuncReserved0_17.Location = New System.Drawing.Point(232, 326)
        Me.hexSFuncReserved0_17.Name = "hexSFuncReserved0_17"
        Me.hexSFuncReserved0_17.Size = New System.Drawing.Size(32, 35)
        Me.hexSFuncReserved0_17.TabIndex = 81
        Me.hexSFuncReserved0_17.Value = CType(0, Long)
        '
        'hexSFuncReserved0_16
        '
        Me.hexSFuncReserved0_16.Location = New System.Drawing.Point(186, 326)
        Me.hexSFuncReserved0_16.Name = "hexSFuncReserved0_16"
        Me.hexSFuncReserved0_16.Size = New System.Drawing.Size(38, 35)
        Me.hexSFuncReserved0_16.TabIndex = 78
        Me.hexSFuncReserved0_16.Value = CType(0, Long)
        '
        'hexSFuncReserved0_15
        '
        Me.hexSFuncReserved0_15.Location = New System.Drawing.Point(510, 284)
        Me.hexSFuncReserved0_15.Name = "hexSFuncReserved0_15"
        Me.hexSFuncReserved0_15.Size = New System.Drawing.Size(39, 35)
        Me.hexSFuncReserved0_15.TabIndex = 77
        Me.hexSFuncReserved0_15.Value = CType(0, Long)
        '
        'hexSFuncReserved0_14
        '
        Me.hexSFuncReserved0_14.Location = New System.Drawing.Point(466, 284)
        Me.hexSFuncReserved0_14.Name = "hexSFuncReserved0_14"
        Me.hexSFuncReserved0_14.Size = New System.Drawing.Size(38, 35)
        Me.hexSFuncReserved0_14.TabIndex = 76
        Me.hexSFuncReserved0_14.Value = CType(0, Long)
        '
        'hexSFuncReserved0_13
        '
        Me.hexSFuncReserved0_13.Location = New System.Drawing.Point(418, 284)
        Me.hexSFuncReserved0_13.Name = "hexSFuncReserved0_13"
        Me.hexSFuncReserved0_13.Size = New System.Drawing.Size(38, 35)
        Me.hexSFuncReserved0_13.TabIndex = 75
        Me.hexSFuncReserved0_13.Value = CType(0, Long)
        '
        'hexSFuncReserved0_12
        '
        Me.hexSFuncReserved0_12.Location = New System.Drawing.Point(371, 284)
        Me.hexSFuncReserved0_12.Name = "hexSFuncReserved0_12"
        Me.hexSFuncReserved0_12.Size = New System.Drawing.Size(39, 35)
        Me.hexSFuncReserved0_12.TabIndex = 74
        Me.hexSFuncReserved0_12.Value = CType(0, Long)
        '
        'hexSFuncReserved0_11
        '
        Me.hexSFuncReserved0_11.Location = New System.Drawing.Point(323, 284)
        Me.hexSFuncReserved0_11.Name = "hexSFuncReserved0_11"
        Me.hexSFuncReserved0_11.Size = New System.Drawing.Size(39, 35)
        Me.hexSFuncReserved0_11.TabIndex = 73
        Me.hexSFuncReserved0_11.Value = CType(0, Long)
        '
        'hexSFuncReserved0_10
        '
        Me.hexSFuncReserved0_10.Location = New System.Drawing.Point(280, 284)
        Me.hexSFuncReserved0_10.Name = "hexSFuncReserved0_10"
        Me.hexSFuncReserved0_10.Size = New System.Drawing.Size(38, 35)
        Me.hexSFuncReserved0_10.TabIndex = 72
        Me.hexSFuncReserved0_10.Value = CType(0, Long)
        '
        'hexSFuncReserved0_9
        '
        Me.hexSFuncReserved0_9.Location = New System.Drawing.Point(232, 284)
        Me.hexSFuncReserved0_9.Name = "hexSFuncReserved0_9"
        Me.hexSFuncReserved0_9.Size = New System.Drawing.Size(38, 35)
        Me.hexSFuncReserved0_9.TabIndex = 71
        Me.hexSFuncReserved0_9.Value = CType(0, Long)
        '
        'hexSFuncReserved0_8
        '
        Me.hexSFuncReserved0_8.Location = New System.Drawing.Point(186, 284)
        Me.hexSFuncReserved0_8.Name = "hexSFuncReserved0_8"
        Me.hexSFuncReserved0_8.Size = New System.Drawing.Size(38, 35)
        Me.hexSFuncReserved0_8.TabIndex = 70
        Me.hexSFuncReserved0_8.Value = CType(0, Long)
        '
        'hexSFuncReserved0_7
        '
        Me.hexSFuncReserved0_7.Location = New System.Drawing.Point(510, 246)
        Me.hexSFuncReserved0_7.Name = "hexSFuncReserved0_7"
        Me.hexSFuncReserved0_7.Size = New System.Drawing.Size(39, 35)
        Me.hexSFuncReserved0_7.TabIndex = 69
        Me.hexSFuncReserved0_7.Value = CType(0, Long)
        '
        'hexSFuncReserved0_6
        '
        Me.hexSFuncReserved0_6.Location = New System.Drawing.Point(466, 246)
        Me.hexSFuncReserved0_6.Name = "hexSFuncReserved0_6"
        Me.hexSFuncReserved0_6.Size = New System.Drawing.Size(38, 35)
        Me.hexSFuncReserved0_6.TabIndex = 68
        Me.hexSFuncReserved0_6.Value = CType(0, Long)
        '
        'hexSFuncReserved0_5
        '
        Me.hexSFuncReserved0_5.Location = New System.Drawing.Point(418, 246)
        Me.hexSFuncReserved0_5.Name = "hexSFuncReserved0_5"
        Me.hexSFuncReserved0_5.Size = New System.Drawing.Size(38, 35)
        Me.hexSFuncReserved0_5.TabIndex = 67
        Me.hexSFuncReserved0_5.Value = CType(0, Long)
        '
        'hexSFuncReserved0_4
        '
        Me.hexSFuncReserved0_4.Location = New System.Drawing.Point(371, 246)
        Me.hexSFuncReserved0_4.Name = "hexSFuncReserved0_4"
        Me.hexSFuncReserved0_4.Size = New System.Drawing.Size(39, 35)
        Me.hexSFuncReserved0_4.TabIndex = 66
        Me.hexSFuncReserved0_4.Value = CType(0, Long)
        '
        'hexSFuncReserved0_3
        '
        Me.hexSFuncReserved0_3.Location = New System.Drawing.Point(325, 246)
        Me.hexSFuncReserved0_3.Name = "hexSFuncReserved0_3"
        Me.hexSFuncReserved0_3.Size = New System.Drawing.Size(38, 35)
        Me.hexSFuncReserved0_3.TabIndex = 65
        Me.hexSFuncReserved0_3.Value = CType(0, Long)
        '
        'hexSFuncReserved0_2
        '
        Me.hexSFuncReserved0_2.Location = New System.Drawing.Point(280, 246)
        Me.hexSFuncReserved0_2.Name = "hexSFuncReserved0_2"
        Me.hexSFuncReserved0_2.Size = New System.Drawing.Size(38, 35)
        Me.hexSFuncReserved0_2.TabIndex = 64
        Me.hexSFuncReserved0_2.Value = CType(0, Long)
        '
        'hexSFuncReserved0_1
        '
        Me.hexSFuncReserved0_1.Location = New System.Drawing.Point(232, 246)
        Me.hexSFuncReserved0_1.Name = "hexSFuncReserved0_1"
        Me.hexSFuncReserved0_1.Size = New System.Drawing.Size(38, 35)
        Me.hexSFuncReserved0_1.TabIndex = 63
        Me.hexSFuncReserved0_1.Value = CType(0, Long)
        '
        'hexSFuncReserved0_0
        '
        Me.hexSFuncReserved0_0.Location = New System.Drawing.Point(186, 246)
        Me.hexSFuncReserved0_0.Name = "hexSFuncReserved0_0"
        Me.hexSFuncReserved0_0.Size = New System.Drawing.Size(32, 35)
        Me.hexSFuncReserved0_0.TabIndex = 34
        Me.hexSFuncReserved0_0.Value = CType(0, Long)
        '
        'hexI2cConfigH
        '
        Me.hexI2cConfigH.Location = New System.Drawing.Point(186, 183)
        Me.hexI2cConfigH.Name = "hexI2cConfigH"
        Me.hexI2cConfigH.Size = New System.Drawing.Size(115, 35)
        Me.hexI2cConfigH.TabIndex = 31
        Me.hexI2cConfigH.Value = CType(0, Long)
        '
        'hexI2cConfigL
        '
        Me.hexI2cConfigL.Location = New System.Drawing.Point(186, 139)
        Me.hexI2cConfigL.Name = "hexI2cConfigL"
        Me.hexI2cConfigL.Size = New System.Drawing.Size(115, 35)
        Me.hexI2cConfigL.TabIndex = 27
        Me.hexI2cConfigL.Value = CType(0, Long)
        '
        'hexLedSpecialEnH
        '
        Me.hexLedSpecialEnH.Location = New System.Drawing.Point(186, 95)
        Me.hexLedSpecialEnH.Name = "hexLedSpecialEnH"
        Me.hexLedSpecialEnH.Size = New System.Drawing.Size(115, 35)
        Me.hexLedSpecialEnH.TabIndex = 24
        Me.hexLedSpecialEnH.Value = CType(0, Long)
        '
        'hexLedSpecialEnL
        '
        Me.hexLedSpecialEnL.Location = New System.Drawing.Point(186, 47)
        Me.hexLedSpecialEnL.Name = "hexLedSpecialEnL"
        Me.hexLedSpecialEnL.Size = New System.Drawing.Size(115, 35)
        Me.hexLedSpecialEnL.TabIndex = 17
        Me.hexLedSpecialEnL.Value = CType(0, Long)
        '
        'UcfabMatrix0Key145
        '
        Me.UcfabMatrix0Key145.Location = New System.Drawing.Point(1370, 713)
        Me.UcfabMatrix0Key145.Name = "UcfabMatrix0Key145"
        Me.UcfabMatrix0Key145.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key145.TabIndex = 237
        Me.UcfabMatrix0Key145.Tag = "9F"
        '
        'UcfabMatrix0Key146
        '
        Me.UcfabMatrix0Key146.Location = New System.Drawing.Point(1190, 713)
        Me.UcfabMatrix0Key146.Name = "UcfabMatrix0Key146"
        Me.UcfabMatrix0Key146.Size = New System.Drawing.Size(180, 35)
        Me.UcfabMatrix0Key146.TabIndex = 236
        Me.UcfabMatrix0Key146.Tag = "9E"
        '
        'UcfabMatrix0Key147
        '
        Me.UcfabMatrix0Key147.Location = New System.Drawing.Point(1011, 713)
        Me.UcfabMatrix0Key147.Name = "UcfabMatrix0Key147"
        Me.UcfabMatrix0Key147.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key147.TabIndex = 235
        Me.UcfabMatrix0Key147.Tag = "9D"
        '
        'UcfabMatrix0Key148
        '
        Me.UcfabMatrix0Key148.Location = New System.Drawing.Point(832, 713)
        Me.UcfabMatrix0Key148.Name = "UcfabMatrix0Key148"
        Me.UcfabMatrix0Key148.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key148.TabIndex = 234
        Me.UcfabMatrix0Key148.Tag = "9C"
        '
        'UcfabMatrix0Key149
        '
        Me.UcfabMatrix0Key149.Location = New System.Drawing.Point(653, 713)
        Me.UcfabMatrix0Key149.Name = "UcfabMatrix0Key149"
        Me.UcfabMatrix0Key149.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key149.TabIndex = 233
        Me.UcfabMatrix0Key149.Tag = "9B"
        '
        'UcfabMatrix0Key150
        '
        Me.UcfabMatrix0Key150.Location = New System.Drawing.Point(474, 713)
        Me.UcfabMatrix0Key150.Name = "UcfabMatrix0Key150"
        Me.UcfabMatrix0Key150.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key150.TabIndex = 232
        Me.UcfabMatrix0Key150.Tag = "9A"
        '
        'UcfabMatrix0Key151
        '
        Me.UcfabMatrix0Key151.Location = New System.Drawing.Point(294, 713)
        Me.UcfabMatrix0Key151.Name = "UcfabMatrix0Key151"
        Me.UcfabMatrix0Key151.Size = New System.Drawing.Size(180, 35)
        Me.UcfabMatrix0Key151.TabIndex = 231
        Me.UcfabMatrix0Key151.Tag = "99"
        '
        'UcfabMatrix0Key152
        '
        Me.UcfabMatrix0Key152.Location = New System.Drawing.Point(115, 713)
        Me.UcfabMatrix0Key152.Name = "UcfabMatrix0Key152"
        Me.UcfabMatrix0Key152.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key152.TabIndex = 230
        Me.UcfabMatrix0Key152.Tag = "98"
        '
        'UcfabMatrix0Key153
        '
        Me.UcfabMatrix0Key153.Location = New System.Drawing.Point(1370, 678)
        Me.UcfabMatrix0Key153.Name = "UcfabMatrix0Key153"
        Me.UcfabMatrix0Key153.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key153.TabIndex = 228
        Me.UcfabMatrix0Key153.Tag = "97"
        '
        'UcfabMatrix0Key154
        '
        Me.UcfabMatrix0Key154.Location = New System.Drawing.Point(1190, 678)
        Me.UcfabMatrix0Key154.Name = "UcfabMatrix0Key154"
        Me.UcfabMatrix0Key154.Size = New System.Drawing.Size(180, 35)
        Me.UcfabMatrix0Key154.TabIndex = 227
        Me.UcfabMatrix0Key154.Tag = "96"
        '
        'UcfabMatrix0Key155
        '
        Me.UcfabMatrix0Key155.Location = New System.Drawing.Point(1011, 678)
        Me.UcfabMatrix0Key155.Name = "UcfabMatrix0Key155"
        Me.UcfabMatrix0Key155.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key155.TabIndex = 226
        Me.UcfabMatrix0Key155.Tag = "95"
        '
        'UcfabMatrix0Key156
        '
        Me.UcfabMatrix0Key156.Location = New System.Drawing.Point(832, 678)
        Me.UcfabMatrix0Key156.Name = "UcfabMatrix0Key156"
        Me.UcfabMatrix0Key156.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key156.TabIndex = 225
        Me.UcfabMatrix0Key156.Tag = "94"
        '
        'UcfabMatrix0Key157
        '
        Me.UcfabMatrix0Key157.Location = New System.Drawing.Point(653, 678)
        Me.UcfabMatrix0Key157.Name = "UcfabMatrix0Key157"
        Me.UcfabMatrix0Key157.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key157.TabIndex = 224
        Me.UcfabMatrix0Key157.Tag = "93"
        '
        'UcfabMatrix0Key158
        '
        Me.UcfabMatrix0Key158.Location = New System.Drawing.Point(474, 678)
        Me.UcfabMatrix0Key158.Name = "UcfabMatrix0Key158"
        Me.UcfabMatrix0Key158.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key158.TabIndex = 223
        Me.UcfabMatrix0Key158.Tag = "92"
        '
        'UcfabMatrix0Key159
        '
        Me.UcfabMatrix0Key159.Location = New System.Drawing.Point(294, 678)
        Me.UcfabMatrix0Key159.Name = "UcfabMatrix0Key159"
        Me.UcfabMatrix0Key159.Size = New System.Drawing.Size(180, 35)
        Me.UcfabMatrix0Key159.TabIndex = 222
        Me.UcfabMatrix0Key159.Tag = "91"
        '
        'UcfabMatrix0Key160
        '
        Me.UcfabMatrix0Key160.Location = New System.Drawing.Point(115, 678)
        Me.UcfabMatrix0Key160.Name = "UcfabMatrix0Key160"
        Me.UcfabMatrix0Key160.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key160.TabIndex = 221
        Me.UcfabMatrix0Key160.Tag = "90"
        '
        'UcfabMatrix0Key33
        '
        Me.UcfabMatrix0Key33.Location = New System.Drawing.Point(1370, 643)
        Me.UcfabMatrix0Key33.Name = "UcfabMatrix0Key33"
        Me.UcfabMatrix0Key33.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key33.TabIndex = 219
        Me.UcfabMatrix0Key33.Tag = "8F"
        '
        'UcfabMatrix0Key34
        '
        Me.UcfabMatrix0Key34.Location = New System.Drawing.Point(1190, 643)
        Me.UcfabMatrix0Key34.Name = "UcfabMatrix0Key34"
        Me.UcfabMatrix0Key34.Size = New System.Drawing.Size(180, 35)
        Me.UcfabMatrix0Key34.TabIndex = 218
        Me.UcfabMatrix0Key34.Tag = "8E"
        '
        'UcfabMatrix0Key35
        '
        Me.UcfabMatrix0Key35.Location = New System.Drawing.Point(1011, 643)
        Me.UcfabMatrix0Key35.Name = "UcfabMatrix0Key35"
        Me.UcfabMatrix0Key35.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key35.TabIndex = 217
        Me.UcfabMatrix0Key35.Tag = "8D"
        '
        'UcfabMatrix0Key36
        '
        Me.UcfabMatrix0Key36.Location = New System.Drawing.Point(832, 643)
        Me.UcfabMatrix0Key36.Name = "UcfabMatrix0Key36"
        Me.UcfabMatrix0Key36.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key36.TabIndex = 216
        Me.UcfabMatrix0Key36.Tag = "8C"
        '
        'UcfabMatrix0Key37
        '
        Me.UcfabMatrix0Key37.Location = New System.Drawing.Point(653, 643)
        Me.UcfabMatrix0Key37.Name = "UcfabMatrix0Key37"
        Me.UcfabMatrix0Key37.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key37.TabIndex = 215
        Me.UcfabMatrix0Key37.Tag = "8B"
        '
        'UcfabMatrix0Key38
        '
        Me.UcfabMatrix0Key38.Location = New System.Drawing.Point(474, 643)
        Me.UcfabMatrix0Key38.Name = "UcfabMatrix0Key38"
        Me.UcfabMatrix0Key38.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key38.TabIndex = 214
        Me.UcfabMatrix0Key38.Tag = "8A"
        '
        'UcfabMatrix0Key39
        '
        Me.UcfabMatrix0Key39.Location = New System.Drawing.Point(294, 643)
        Me.UcfabMatrix0Key39.Name = "UcfabMatrix0Key39"
        Me.UcfabMatrix0Key39.Size = New System.Drawing.Size(180, 35)
        Me.UcfabMatrix0Key39.TabIndex = 213
        Me.UcfabMatrix0Key39.Tag = "89"
        '
        'UcfabMatrix0Key40
        '
        Me.UcfabMatrix0Key40.Location = New System.Drawing.Point(115, 643)
        Me.UcfabMatrix0Key40.Name = "UcfabMatrix0Key40"
        Me.UcfabMatrix0Key40.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key40.TabIndex = 212
        Me.UcfabMatrix0Key40.Tag = "88"
        '
        'UcfabMatrix0Key137
        '
        Me.UcfabMatrix0Key137.Location = New System.Drawing.Point(1370, 608)
        Me.UcfabMatrix0Key137.Name = "UcfabMatrix0Key137"
        Me.UcfabMatrix0Key137.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key137.TabIndex = 210
        Me.UcfabMatrix0Key137.Tag = "87"
        '
        'UcfabMatrix0Key138
        '
        Me.UcfabMatrix0Key138.Location = New System.Drawing.Point(1190, 608)
        Me.UcfabMatrix0Key138.Name = "UcfabMatrix0Key138"
        Me.UcfabMatrix0Key138.Size = New System.Drawing.Size(180, 35)
        Me.UcfabMatrix0Key138.TabIndex = 209
        Me.UcfabMatrix0Key138.Tag = "86"
        '
        'UcfabMatrix0Key139
        '
        Me.UcfabMatrix0Key139.Location = New System.Drawing.Point(1011, 608)
        Me.UcfabMatrix0Key139.Name = "UcfabMatrix0Key139"
        Me.UcfabMatrix0Key139.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key139.TabIndex = 208
        Me.UcfabMatrix0Key139.Tag = "85"
        '
        'UcfabMatrix0Key140
        '
        Me.UcfabMatrix0Key140.Location = New System.Drawing.Point(832, 608)
        Me.UcfabMatrix0Key140.Name = "UcfabMatrix0Key140"
        Me.UcfabMatrix0Key140.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key140.TabIndex = 207
        Me.UcfabMatrix0Key140.Tag = "84"
        '
        'UcfabMatrix0Key141
        '
        Me.UcfabMatrix0Key141.Location = New System.Drawing.Point(653, 608)
        Me.UcfabMatrix0Key141.Name = "UcfabMatrix0Key141"
        Me.UcfabMatrix0Key141.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key141.TabIndex = 206
        Me.UcfabMatrix0Key141.Tag = "83"
        '
        'UcfabMatrix0Key142
        '
        Me.UcfabMatrix0Key142.Location = New System.Drawing.Point(474, 608)
        Me.UcfabMatrix0Key142.Name = "UcfabMatrix0Key142"
        Me.UcfabMatrix0Key142.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key142.TabIndex = 205
        Me.UcfabMatrix0Key142.Tag = "82"
        '
        'UcfabMatrix0Key143
        '
        Me.UcfabMatrix0Key143.Location = New System.Drawing.Point(294, 608)
        Me.UcfabMatrix0Key143.Name = "UcfabMatrix0Key143"
        Me.UcfabMatrix0Key143.Size = New System.Drawing.Size(180, 35)
        Me.UcfabMatrix0Key143.TabIndex = 204
        Me.UcfabMatrix0Key143.Tag = "81"
        '
        'UcfabMatrix0Key144
        '
        Me.UcfabMatrix0Key144.Location = New System.Drawing.Point(115, 608)
        Me.UcfabMatrix0Key144.Name = "UcfabMatrix0Key144"
        Me.UcfabMatrix0Key144.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key144.TabIndex = 203
        Me.UcfabMatrix0Key144.Tag = "80"
        '
        'UcfabMatrix0Key129
        '
        Me.UcfabMatrix0Key129.Location = New System.Drawing.Point(1370, 573)
        Me.UcfabMatrix0Key129.Name = "UcfabMatrix0Key129"
        Me.UcfabMatrix0Key129.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key129.TabIndex = 201
        Me.UcfabMatrix0Key129.Tag = "7F"
        '
        'UcfabMatrix0Key130
        '
        Me.UcfabMatrix0Key130.Location = New System.Drawing.Point(1190, 573)
        Me.UcfabMatrix0Key130.Name = "UcfabMatrix0Key130"
        Me.UcfabMatrix0Key130.Size = New System.Drawing.Size(180, 35)
        Me.UcfabMatrix0Key130.TabIndex = 200
        Me.UcfabMatrix0Key130.Tag = "7E"
        '
        'UcfabMatrix0Key131
        '
        Me.UcfabMatrix0Key131.Location = New System.Drawing.Point(1011, 573)
        Me.UcfabMatrix0Key131.Name = "UcfabMatrix0Key131"
        Me.UcfabMatrix0Key131.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key131.TabIndex = 199
        Me.UcfabMatrix0Key131.Tag = "7D"
        '
        'UcfabMatrix0Key132
        '
        Me.UcfabMatrix0Key132.Location = New System.Drawing.Point(832, 573)
        Me.UcfabMatrix0Key132.Name = "UcfabMatrix0Key132"
        Me.UcfabMatrix0Key132.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key132.TabIndex = 198
        Me.UcfabMatrix0Key132.Tag = "7C"
        '
        'UcfabMatrix0Key133
        '
        Me.UcfabMatrix0Key133.Location = New System.Drawing.Point(653, 573)
        Me.UcfabMatrix0Key133.Name = "UcfabMatrix0Key133"
        Me.UcfabMatrix0Key133.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key133.TabIndex = 197
        Me.UcfabMatrix0Key133.Tag = "7B"
        '
        'UcfabMatrix0Key134
        '
        Me.UcfabMatrix0Key134.Location = New System.Drawing.Point(474, 573)
        Me.UcfabMatrix0Key134.Name = "UcfabMatrix0Key134"
        Me.UcfabMatrix0Key134.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key134.TabIndex = 196
        Me.UcfabMatrix0Key134.Tag = "7A"
        '
        'UcfabMatrix0Key135
        '
        Me.UcfabMatrix0Key135.Location = New System.Drawing.Point(294, 573)
        Me.UcfabMatrix0Key135.Name = "UcfabMatrix0Key135"
        Me.UcfabMatrix0Key135.Size = New System.Drawing.Size(180, 35)
        Me.UcfabMatrix0Key135.TabIndex = 195
        Me.UcfabMatrix0Key135.Tag = "79"
        '
        'UcfabMatrix0Key136
        '
        Me.UcfabMatrix0Key136.Location = New System.Drawing.Point(115, 573)
        Me.UcfabMatrix0Key136.Name = "UcfabMatrix0Key136"
        Me.UcfabMatrix0Key136.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key136.TabIndex = 194
        Me.UcfabMatrix0Key136.Tag = "78"
        '
        'UcfabMatrix0Key121
        '
        Me.UcfabMatrix0Key121.Location = New System.Drawing.Point(1370, 538)
        Me.UcfabMatrix0Key121.Name = "UcfabMatrix0Key121"
        Me.UcfabMatrix0Key121.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key121.TabIndex = 192
        Me.UcfabMatrix0Key121.Tag = "77"
        '
        'UcfabMatrix0Key122
        '
        Me.UcfabMatrix0Key122.Location = New System.Drawing.Point(1190, 538)
        Me.UcfabMatrix0Key122.Name = "UcfabMatrix0Key122"
        Me.UcfabMatrix0Key122.Size = New System.Drawing.Size(180, 35)
        Me.UcfabMatrix0Key122.TabIndex = 191
        Me.UcfabMatrix0Key122.Tag = "76"
        '
        'UcfabMatrix0Key123
        '
        Me.UcfabMatrix0Key123.Location = New System.Drawing.Point(1011, 538)
        Me.UcfabMatrix0Key123.Name = "UcfabMatrix0Key123"
        Me.UcfabMatrix0Key123.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key123.TabIndex = 190
        Me.UcfabMatrix0Key123.Tag = "75"
        '
        'UcfabMatrix0Key124
        '
        Me.UcfabMatrix0Key124.Location = New System.Drawing.Point(832, 538)
        Me.UcfabMatrix0Key124.Name = "UcfabMatrix0Key124"
        Me.UcfabMatrix0Key124.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key124.TabIndex = 189
        Me.UcfabMatrix0Key124.Tag = "74"
        '
        'UcfabMatrix0Key125
        '
        Me.UcfabMatrix0Key125.Location = New System.Drawing.Point(653, 538)
        Me.UcfabMatrix0Key125.Name = "UcfabMatrix0Key125"
        Me.UcfabMatrix0Key125.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key125.TabIndex = 188
        Me.UcfabMatrix0Key125.Tag = "73"
        '
        'UcfabMatrix0Key126
        '
        Me.UcfabMatrix0Key126.Location = New System.Drawing.Point(474, 538)
        Me.UcfabMatrix0Key126.Name = "UcfabMatrix0Key126"
        Me.UcfabMatrix0Key126.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key126.TabIndex = 187
        Me.UcfabMatrix0Key126.Tag = "72"
        '
        'UcfabMatrix0Key127
        '
        Me.UcfabMatrix0Key127.Location = New System.Drawing.Point(294, 538)
        Me.UcfabMatrix0Key127.Name = "UcfabMatrix0Key127"
        Me.UcfabMatrix0Key127.Size = New System.Drawing.Size(180, 35)
        Me.UcfabMatrix0Key127.TabIndex = 186
        Me.UcfabMatrix0Key127.Tag = "71"
        '
        'UcfabMatrix0Key128
        '
        Me.UcfabMatrix0Key128.Location = New System.Drawing.Point(115, 538)
        Me.UcfabMatrix0Key128.Name = "UcfabMatrix0Key128"
        Me.UcfabMatrix0Key128.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key128.TabIndex = 185
        Me.UcfabMatrix0Key128.Tag = "70"
        '
        'UcfabMatrix0Key113
        '
        Me.UcfabMatrix0Key113.Location = New System.Drawing.Point(1370, 503)
        Me.UcfabMatrix0Key113.Name = "UcfabMatrix0Key113"
        Me.UcfabMatrix0Key113.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key113.TabIndex = 183
        Me.UcfabMatrix0Key113.Tag = "6F"
        '
        'UcfabMatrix0Key114
        '
        Me.UcfabMatrix0Key114.Location = New System.Drawing.Point(1190, 503)
        Me.UcfabMatrix0Key114.Name = "UcfabMatrix0Key114"
        Me.UcfabMatrix0Key114.Size = New System.Drawing.Size(180, 35)
        Me.UcfabMatrix0Key114.TabIndex = 182
        Me.UcfabMatrix0Key114.Tag = "6E"
        '
        'UcfabMatrix0Key115
        '
        Me.UcfabMatrix0Key115.Location = New System.Drawing.Point(1011, 503)
        Me.UcfabMatrix0Key115.Name = "UcfabMatrix0Key115"
        Me.UcfabMatrix0Key115.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key115.TabIndex = 181
        Me.UcfabMatrix0Key115.Tag = "6D"
        '
        'UcfabMatrix0Key116
        '
        Me.UcfabMatrix0Key116.Location = New System.Drawing.Point(832, 503)
        Me.UcfabMatrix0Key116.Name = "UcfabMatrix0Key116"
        Me.UcfabMatrix0Key116.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key116.TabIndex = 180
        Me.UcfabMatrix0Key116.Tag = "6C"
        '
        'UcfabMatrix0Key117
        '
        Me.UcfabMatrix0Key117.Location = New System.Drawing.Point(653, 503)
        Me.UcfabMatrix0Key117.Name = "UcfabMatrix0Key117"
        Me.UcfabMatrix0Key117.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key117.TabIndex = 179
        Me.UcfabMatrix0Key117.Tag = "6B"
        '
        'UcfabMatrix0Key118
        '
        Me.UcfabMatrix0Key118.Location = New System.Drawing.Point(474, 503)
        Me.UcfabMatrix0Key118.Name = "UcfabMatrix0Key118"
        Me.UcfabMatrix0Key118.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key118.TabIndex = 178
        Me.UcfabMatrix0Key118.Tag = "6A"
        '
        'UcfabMatrix0Key119
        '
        Me.UcfabMatrix0Key119.Location = New System.Drawing.Point(294, 503)
        Me.UcfabMatrix0Key119.Name = "UcfabMatrix0Key119"
        Me.UcfabMatrix0Key119.Size = New System.Drawing.Size(180, 35)
        Me.UcfabMatrix0Key119.TabIndex = 177
        Me.UcfabMatrix0Key119.Tag = "69"
        '
        'UcfabMatrix0Key120
        '
        Me.UcfabMatrix0Key120.Location = New System.Drawing.Point(115, 503)
        Me.UcfabMatrix0Key120.Name = "UcfabMatrix0Key120"
        Me.UcfabMatrix0Key120.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key120.TabIndex = 176
        Me.UcfabMatrix0Key120.Tag = "68"
        '
        'UcfabMatrix0Key105
        '
        Me.UcfabMatrix0Key105.Location = New System.Drawing.Point(1370, 468)
        Me.UcfabMatrix0Key105.Name = "UcfabMatrix0Key105"
        Me.UcfabMatrix0Key105.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key105.TabIndex = 174
        Me.UcfabMatrix0Key105.Tag = "67"
        '
        'UcfabMatrix0Key106
        '
        Me.UcfabMatrix0Key106.Location = New System.Drawing.Point(1190, 468)
        Me.UcfabMatrix0Key106.Name = "UcfabMatrix0Key106"
        Me.UcfabMatrix0Key106.Size = New System.Drawing.Size(180, 35)
        Me.UcfabMatrix0Key106.TabIndex = 173
        Me.UcfabMatrix0Key106.Tag = "66"
        '
        'UcfabMatrix0Key107
        '
        Me.UcfabMatrix0Key107.Location = New System.Drawing.Point(1011, 468)
        Me.UcfabMatrix0Key107.Name = "UcfabMatrix0Key107"
        Me.UcfabMatrix0Key107.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key107.TabIndex = 172
        Me.UcfabMatrix0Key107.Tag = "65"
        '
        'UcfabMatrix0Key108
        '
        Me.UcfabMatrix0Key108.Location = New System.Drawing.Point(832, 468)
        Me.UcfabMatrix0Key108.Name = "UcfabMatrix0Key108"
        Me.UcfabMatrix0Key108.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key108.TabIndex = 171
        Me.UcfabMatrix0Key108.Tag = "64"
        '
        'UcfabMatrix0Key109
        '
        Me.UcfabMatrix0Key109.Location = New System.Drawing.Point(653, 468)
        Me.UcfabMatrix0Key109.Name = "UcfabMatrix0Key109"
        Me.UcfabMatrix0Key109.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key109.TabIndex = 170
        Me.UcfabMatrix0Key109.Tag = "63"
        '
        'UcfabMatrix0Key110
        '
        Me.UcfabMatrix0Key110.Location = New System.Drawing.Point(474, 468)
        Me.UcfabMatrix0Key110.Name = "UcfabMatrix0Key110"
        Me.UcfabMatrix0Key110.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key110.TabIndex = 169
        Me.UcfabMatrix0Key110.Tag = "62"
        '
        'UcfabMatrix0Key111
        '
        Me.UcfabMatrix0Key111.Location = New System.Drawing.Point(294, 468)
        Me.UcfabMatrix0Key111.Name = "UcfabMatrix0Key111"
        Me.UcfabMatrix0Key111.Size = New System.Drawing.Size(180, 35)
        Me.UcfabMatrix0Key111.TabIndex = 168
        Me.UcfabMatrix0Key111.Tag = "61"
        '
        'UcfabMatrix0Key112
        '
        Me.UcfabMatrix0Key112.Location = New System.Drawing.Point(115, 468)
        Me.UcfabMatrix0Key112.Name = "UcfabMatrix0Key112"
        Me.UcfabMatrix0Key112.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key112.TabIndex = 167
        Me.UcfabMatrix0Key112.Tag = "60"
        '
        'UcfabMatrix0Key97
        '
        Me.UcfabMatrix0Key97.Location = New System.Drawing.Point(1370, 433)
        Me.UcfabMatrix0Key97.Name = "UcfabMatrix0Key97"
        Me.UcfabMatrix0Key97.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key97.TabIndex = 165
        Me.UcfabMatrix0Key97.Tag = "5F"
        '
        'UcfabMatrix0Key98
        '
        Me.UcfabMatrix0Key98.Location = New System.Drawing.Point(1190, 433)
        Me.UcfabMatrix0Key98.Name = "UcfabMatrix0Key98"
        Me.UcfabMatrix0Key98.Size = New System.Drawing.Size(180, 35)
        Me.UcfabMatrix0Key98.TabIndex = 164
        Me.UcfabMatrix0Key98.Tag = "5E"
        '
        'UcfabMatrix0Key99
        '
        Me.UcfabMatrix0Key99.Location = New System.Drawing.Point(1011, 433)
        Me.UcfabMatrix0Key99.Name = "UcfabMatrix0Key99"
        Me.UcfabMatrix0Key99.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key99.TabIndex = 163
        Me.UcfabMatrix0Key99.Tag = "5D"
        '
        'UcfabMatrix0Key100
        '
        Me.UcfabMatrix0Key100.Location = New System.Drawing.Point(832, 433)
        Me.UcfabMatrix0Key100.Name = "UcfabMatrix0Key100"
        Me.UcfabMatrix0Key100.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key100.TabIndex = 162
        Me.UcfabMatrix0Key100.Tag = "5C"
        '
        'UcfabMatrix0Key101
        '
        Me.UcfabMatrix0Key101.Location = New System.Drawing.Point(653, 433)
        Me.UcfabMatrix0Key101.Name = "UcfabMatrix0Key101"
        Me.UcfabMatrix0Key101.Size = New System.Drawing.Size(179, 35)
        Me.UcfabMatrix0Key101.TabIndex = 161
        Me.UcfabMatrix0Key101.Tag = "5B"
        '
    End Sub
End Class
