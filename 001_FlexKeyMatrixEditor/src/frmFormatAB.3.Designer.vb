Partial Public Class FrmFormatAB
    Inherits System.Windows.Forms.Form

    Friend WithEvents hexMfrData14 As HexBox
    Friend WithEvents hexMfrData13 As HexBox
    Friend WithEvents hexMfrData12 As HexBox
    Friend WithEvents hexMfrData11 As HexBox
    Friend WithEvents hexMfrData10 As HexBox
    Friend WithEvents hexMfrData9 As HexBox
    Friend WithEvents hexMfrData8 As HexBox
    Friend WithEvents hexMfrData7 As HexBox
    Friend WithEvents hexMfrData6 As HexBox
    Friend WithEvents hexMfrData5 As HexBox
    Friend WithEvents hexMfrData4 As HexBox
    Friend WithEvents hexMfrData3 As HexBox
    Friend WithEvents hexMfrData2 As HexBox
    Friend WithEvents hexMfrData1 As HexBox
    Friend WithEvents hexReserved00 As HexBox
    Friend WithEvents hexMfrData0 As HexBox
    Friend WithEvents hexFormatID As HexBox
    Friend WithEvents hexSFuncReserved12 As HexBox
    Friend WithEvents hexSFuncReserved11 As HexBox
    Friend WithEvents hexSFuncReserved10 As HexBox
    Friend WithEvents hexSuspendControl As HexBox
    Friend WithEvents hexEmergencyLEDAutoOffTime As HexBox
    Friend WithEvents hexSFuncReserved01 As HexBox
    Friend WithEvents hexSFuncReserved00 As HexBox
    Friend WithEvents hexLEDInverted As HexBox
    Friend WithEvents hexSFuncReserved15 As HexBox
    Friend WithEvents hexSFuncReserved14 As HexBox
    Friend WithEvents hexSFuncReserved13 As HexBox
    Friend WithEvents hexPWMAutoOffTimeLow As HexBox
    Friend WithEvents hexPWMAutoOffTimeHigh As HexBox
    Friend WithEvents hexPWMPowerOnLevel As HexBox
    Friend WithEvents hexPWMLevelTable15 As HexBox
    Friend WithEvents hexPWMLevelTable14 As HexBox
    Friend WithEvents hexPWMLevelTable13 As HexBox
    Friend WithEvents hexPWMLevelTable12 As HexBox
    Friend WithEvents hexPWMLevelTable11 As HexBox
    Friend WithEvents hexPWMLevelTable10 As HexBox
    Friend WithEvents hexPWMLevelTable09 As HexBox
    Friend WithEvents hexPWMLevelTable08 As HexBox
    Friend WithEvents hexPWMLevelTable07 As HexBox
    Friend WithEvents hexPWMLevelTable06 As HexBox
    Friend WithEvents hexPWMLevelTable05 As HexBox
    Friend WithEvents hexPWMLevelTable04 As HexBox
    Friend WithEvents hexPWMLevelTable03 As HexBox
    Friend WithEvents hexPWMLevelTable02 As HexBox
    Friend WithEvents hexPWMLevelTable01 As HexBox
    Friend WithEvents hexPWMLevelTable00 As HexBox
    Friend WithEvents hexPWMLevelNum As HexBox
    Friend WithEvents hexPWMPeriod As HexBox
    Friend WithEvents hexSCOGPOMask As HexBox
    Friend WithEvents hexSCOStateTable15 As HexBox
    Friend WithEvents hexSCOStateTable14 As HexBox
    Friend WithEvents hexSCOStateTable13 As HexBox
    Friend WithEvents hexSCOStateTable12 As HexBox
    Friend WithEvents hexSCOStateTable11 As HexBox
    Friend WithEvents hexSCOStateTable10 As HexBox
    Friend WithEvents hexSCOStateTable09 As HexBox
    Friend WithEvents hexSCOStateTable08 As HexBox
    Friend WithEvents hexSCOStateTable07 As HexBox
    Friend WithEvents hexSCOStateTable06 As HexBox
    Friend WithEvents hexSCOStateTable05 As HexBox
    Friend WithEvents hexSCOStateTable04 As HexBox
    Friend WithEvents hexSCOStateTable03 As HexBox
    Friend WithEvents hexSCOStateTable02 As HexBox
    Friend WithEvents hexSCOStateTable01 As HexBox
    Friend WithEvents hexSCOStateTable00 As HexBox
    Friend WithEvents hexSCOPowerOnState As HexBox
    Friend WithEvents hexSCOStateNum As HexBox
    Friend WithEvents hexGPOConfig1 As HexBox
    Friend WithEvents hexGPOConfig0 As HexBox
    Friend WithEvents hexGPOPowerOnState As HexBox
    Friend WithEvents UcfabMatrix0Key145 As UcFatAB
    Friend WithEvents UcfabMatrix0Key146 As UcFatAB
    Friend WithEvents UcfabMatrix0Key147 As UcFatAB
    Friend WithEvents UcfabMatrix0Key148 As UcFatAB
    Friend WithEvents UcfabMatrix0Key149 As UcFatAB
    Friend WithEvents UcfabMatrix0Key150 As UcFatAB
    Friend WithEvents UcfabMatrix0Key151 As UcFatAB
    Friend WithEvents UcfabMatrix0Key152 As UcFatAB
    Friend WithEvents UcfabMatrix0Key153 As UcFatAB
    Friend WithEvents UcfabMatrix0Key154 As UcFatAB
    Friend WithEvents UcfabMatrix0Key155 As UcFatAB
    Friend WithEvents UcfabMatrix0Key156 As UcFatAB
    Friend WithEvents UcfabMatrix0Key157 As UcFatAB
    Friend WithEvents UcfabMatrix0Key158 As UcFatAB
    Friend WithEvents UcfabMatrix0Key159 As UcFatAB
    Friend WithEvents UcfabMatrix0Key160 As UcFatAB
    Friend WithEvents UcfabMatrix0Key33 As UcFatAB
    Friend WithEvents UcfabMatrix0Key34 As UcFatAB
    Friend WithEvents UcfabMatrix0Key35 As UcFatAB
    Friend WithEvents UcfabMatrix0Key36 As UcFatAB
    Friend WithEvents UcfabMatrix0Key37 As UcFatAB
    Friend WithEvents UcfabMatrix0Key38 As UcFatAB
    Friend WithEvents UcfabMatrix0Key39 As UcFatAB
    Friend WithEvents UcfabMatrix0Key40 As UcFatAB
    Friend WithEvents UcfabMatrix0Key137 As UcFatAB
    Friend WithEvents UcfabMatrix0Key138 As UcFatAB
    Friend WithEvents UcfabMatrix0Key139 As UcFatAB
    Friend WithEvents UcfabMatrix0Key140 As UcFatAB
    Friend WithEvents UcfabMatrix0Key141 As UcFatAB
    Friend WithEvents UcfabMatrix0Key142 As UcFatAB
    Friend WithEvents UcfabMatrix0Key143 As UcFatAB
    Friend WithEvents UcfabMatrix0Key144 As UcFatAB
    Friend WithEvents UcfabMatrix0Key129 As UcFatAB
    Friend WithEvents UcfabMatrix0Key130 As UcFatAB
    Friend WithEvents UcfabMatrix0Key131 As UcFatAB
    Friend WithEvents UcfabMatrix0Key132 As UcFatAB
    Friend WithEvents UcfabMatrix0Key133 As UcFatAB
    Friend WithEvents UcfabMatrix0Key134 As UcFatAB
    Friend WithEvents UcfabMatrix0Key135 As UcFatAB
    Friend WithEvents UcfabMatrix0Key136 As UcFatAB
    Friend WithEvents UcfabMatrix0Key121 As UcFatAB
    Friend WithEvents UcfabMatrix0Key122 As UcFatAB
    Friend WithEvents UcfabMatrix0Key123 As UcFatAB
    Friend WithEvents UcfabMatrix0Key124 As UcFatAB
    Friend WithEvents UcfabMatrix0Key125 As UcFatAB
    Friend WithEvents UcfabMatrix0Key126 As UcFatAB
    Friend WithEvents UcfabMatrix0Key127 As UcFatAB
    Friend WithEvents UcfabMatrix0Key128 As UcFatAB
    Friend WithEvents UcfabMatrix0Key113 As UcFatAB
    Friend WithEvents UcfabMatrix0Key114 As UcFatAB
    Friend WithEvents UcfabMatrix0Key115 As UcFatAB
    Friend WithEvents UcfabMatrix0Key116 As UcFatAB
    Friend WithEvents UcfabMatrix0Key117 As UcFatAB
    Friend WithEvents UcfabMatrix0Key118 As UcFatAB
    Friend WithEvents UcfabMatrix0Key119 As UcFatAB
    Friend WithEvents UcfabMatrix0Key120 As UcFatAB
    Friend WithEvents UcfabMatrix0Key105 As UcFatAB
    Friend WithEvents UcfabMatrix0Key106 As UcFatAB
    Friend WithEvents UcfabMatrix0Key107 As UcFatAB
    Friend WithEvents UcfabMatrix0Key108 As UcFatAB
    Friend WithEvents UcfabMatrix0Key109 As UcFatAB
    Friend WithEvents UcfabMatrix0Key110 As UcFatAB
    Friend WithEvents UcfabMatrix0Key111 As UcFatAB
    Friend WithEvents UcfabMatrix0Key112 As UcFatAB
    Friend WithEvents UcfabMatrix0Key97 As UcFatAB
    Friend WithEvents UcfabMatrix0Key98 As UcFatAB
    Friend WithEvents UcfabMatrix0Key99 As UcFatAB
    Friend WithEvents UcfabMatrix0Key100 As UcFatAB
    Friend WithEvents UcfabMatrix0Key101 As UcFatAB
    Friend WithEvents UcfabMatrix0Key102 As UcFatAB
    Friend WithEvents UcfabMatrix0Key103 As UcFatAB
    Friend WithEvents UcfabMatrix0Key104 As UcFatAB
    Friend WithEvents UcfabMatrix0Key89 As UcFatAB
    Friend WithEvents UcfabMatrix0Key90 As UcFatAB
    Friend WithEvents UcfabMatrix0Key91 As UcFatAB
    Friend WithEvents UcfabMatrix0Key92 As UcFatAB
    Friend WithEvents UcfabMatrix0Key93 As UcFatAB
    Friend WithEvents UcfabMatrix0Key94 As UcFatAB
    Friend WithEvents UcfabMatrix0Key95 As UcFatAB
    Friend WithEvents UcfabMatrix0Key96 As UcFatAB
    Friend WithEvents UcfabMatrix0Key81 As UcFatAB
    Friend WithEvents UcfabMatrix0Key82 As UcFatAB
    Friend WithEvents UcfabMatrix0Key83 As UcFatAB
    Friend WithEvents UcfabMatrix0Key84 As UcFatAB
    Friend WithEvents UcfabMatrix0Key85 As UcFatAB
    Friend WithEvents UcfabMatrix0Key86 As UcFatAB
    Friend WithEvents UcfabMatrix0Key87 As UcFatAB
    Friend WithEvents UcfabMatrix0Key88 As UcFatAB
    Friend WithEvents UcfabMatrix0Key73 As UcFatAB
    Friend WithEvents UcfabMatrix0Key74 As UcFatAB
    Friend WithEvents UcfabMatrix0Key75 As UcFatAB
    Friend WithEvents UcfabMatrix0Key76 As UcFatAB
    Friend WithEvents UcfabMatrix0Key77 As UcFatAB
    Friend WithEvents UcfabMatrix0Key78 As UcFatAB
    Friend WithEvents UcfabMatrix0Key79 As UcFatAB
    Friend WithEvents UcfabMatrix0Key80 As UcFatAB
    Friend WithEvents UcfabMatrix0Key65 As UcFatAB
    Friend WithEvents UcfabMatrix0Key66 As UcFatAB
    Friend WithEvents UcfabMatrix0Key67 As UcFatAB
    Friend WithEvents UcfabMatrix0Key68 As UcFatAB
    Friend WithEvents UcfabMatrix0Key69 As UcFatAB
    Friend WithEvents UcfabMatrix0Key70 As UcFatAB
    Friend WithEvents UcfabMatrix0Key71 As UcFatAB
    Friend WithEvents UcfabMatrix0Key72 As UcFatAB
    Friend WithEvents UcfabMatrix0Key57 As UcFatAB
    Friend WithEvents UcfabMatrix0Key58 As UcFatAB
    Friend WithEvents UcfabMatrix0Key59 As UcFatAB
    Friend WithEvents UcfabMatrix0Key60 As UcFatAB
    Friend WithEvents UcfabMatrix0Key61 As UcFatAB
    Friend WithEvents UcfabMatrix0Key62 As UcFatAB
    Friend WithEvents UcfabMatrix0Key63 As UcFatAB
    Friend WithEvents UcfabMatrix0Key64 As UcFatAB
    Friend WithEvents UcfabMatrix0Key49 As UcFatAB
    Friend WithEvents UcfabMatrix0Key50 As UcFatAB
    Friend WithEvents UcfabMatrix0Key51 As UcFatAB
    Friend WithEvents UcfabMatrix0Key52 As UcFatAB
    Friend WithEvents UcfabMatrix0Key53 As UcFatAB
    Friend WithEvents UcfabMatrix0Key54 As UcFatAB
    Friend WithEvents UcfabMatrix0Key55 As UcFatAB
    Friend WithEvents UcfabMatrix0Key56 As UcFatAB
    Friend WithEvents UcfabMatrix0Key41 As UcFatAB
    Friend WithEvents UcfabMatrix0Key42 As UcFatAB
    Friend WithEvents UcfabMatrix0Key43 As UcFatAB
    Friend WithEvents UcfabMatrix0Key44 As UcFatAB
    Friend WithEvents UcfabMatrix0Key45 As UcFatAB
    Friend WithEvents UcfabMatrix0Key46 As UcFatAB

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        hexMfrData14.Location = New System.Drawing.Point(188, 111)
        hexMfrData14.Name = "hexMfrData14"
        hexMfrData14.Size = New System.Drawing.Size(24, 24)
        hexMfrData14.TabIndex = 47
        hexMfrData14.Value = 0L
        hexMfrData13.Location = New System.Drawing.Point(159, 111)
        hexMfrData13.Name = "hexMfrData13"
        hexMfrData13.Size = New System.Drawing.Size(24, 24)
        hexMfrData13.TabIndex = 46
        hexMfrData13.Value = 0L
        hexMfrData12.Location = New System.Drawing.Point(130, 111)
        hexMfrData12.Name = "hexMfrData12"
        hexMfrData12.Size = New System.Drawing.Size(24, 24)
        hexMfrData12.TabIndex = 45
        hexMfrData12.Value = 0L
        hexMfrData11.Location = New System.Drawing.Point(102, 111)
        hexMfrData11.Name = "hexMfrData11"
        hexMfrData11.Size = New System.Drawing.Size(23, 24)
        hexMfrData11.TabIndex = 44
        hexMfrData11.Value = 0L
        hexMfrData10.Location = New System.Drawing.Point(72, 111)
        hexMfrData10.Name = "hexMfrData10"
        hexMfrData10.Size = New System.Drawing.Size(25, 24)
        hexMfrData10.TabIndex = 43
        hexMfrData10.Value = 0L
        hexMfrData9.Location = New System.Drawing.Point(333, 88)
        hexMfrData9.Name = "hexMfrData9"
        hexMfrData9.Size = New System.Drawing.Size(24, 23)
        hexMfrData9.TabIndex = 42
        hexMfrData9.Value = 0L
        hexMfrData8.Location = New System.Drawing.Point(304, 88)
        hexMfrData8.Name = "hexMfrData8"
        hexMfrData8.Size = New System.Drawing.Size(24, 23)
        hexMfrData8.TabIndex = 41
        hexMfrData8.Value = 0L
        hexMfrData7.Location = New System.Drawing.Point(275, 88)
        hexMfrData7.Name = "hexMfrData7"
        hexMfrData7.Size = New System.Drawing.Size(24, 23)
        hexMfrData7.TabIndex = 40
        hexMfrData7.Value = 0L
        hexMfrData6.Location = New System.Drawing.Point(247, 88)
        hexMfrData6.Name = "hexMfrData6"
        hexMfrData6.Size = New System.Drawing.Size(23, 23)
        hexMfrData6.TabIndex = 39
        hexMfrData6.Value = 0L
        hexMfrData5.Location = New System.Drawing.Point(217, 88)
        hexMfrData5.Name = "hexMfrData5"
        hexMfrData5.Size = New System.Drawing.Size(25, 23)
        hexMfrData5.TabIndex = 38
        hexMfrData5.Value = 0L
        hexMfrData4.Location = New System.Drawing.Point(188, 88)
        hexMfrData4.Name = "hexMfrData4"
        hexMfrData4.Size = New System.Drawing.Size(24, 23)
        hexMfrData4.TabIndex = 37
        hexMfrData4.Value = 0L
        hexMfrData3.Location = New System.Drawing.Point(159, 88)
        hexMfrData3.Name = "hexMfrData3"
        hexMfrData3.Size = New System.Drawing.Size(24, 23)
        hexMfrData3.TabIndex = 36
        hexMfrData3.Value = 0L
        hexMfrData2.Location = New System.Drawing.Point(130, 88)
        hexMfrData2.Name = "hexMfrData2"
        hexMfrData2.Size = New System.Drawing.Size(24, 23)
        hexMfrData2.TabIndex = 35
        hexMfrData2.Value = 0L
        hexMfrData1.Location = New System.Drawing.Point(102, 88)
        hexMfrData1.Name = "hexMfrData1"
        hexMfrData1.Size = New System.Drawing.Size(23, 23)
        hexMfrData1.TabIndex = 34
        hexMfrData1.Value = 0L
        hexReserved00.Enabled = False
        hexReserved00.Location = New System.Drawing.Point(74, 58)
        hexReserved00.Name = "hexReserved00"
        hexReserved00.Size = New System.Drawing.Size(72, 24)
        hexReserved00.TabIndex = 27
        hexReserved00.Value = 0L
        hexMfrData0.Location = New System.Drawing.Point(72, 88)
        hexMfrData0.Name = "hexMfrData0"
        hexMfrData0.Size = New System.Drawing.Size(25, 23)
        hexMfrData0.TabIndex = 26
        hexMfrData0.Value = 0L
        hexFormatID.Enabled = False
        hexFormatID.Location = New System.Drawing.Point(74, 31)
        hexFormatID.Name = "hexFormatID"
        hexFormatID.Size = New System.Drawing.Size(72, 32)
        hexFormatID.TabIndex = 21
        hexFormatID.Value = 0L
        hexSFuncReserved12.Location = New System.Drawing.Point(281, 212)
        hexSFuncReserved12.Name = "hexSFuncReserved12"
        hexSFuncReserved12.Size = New System.Drawing.Size(24, 24)
        hexSFuncReserved12.TabIndex = 65
        hexSFuncReserved12.Value = 0L
        hexSFuncReserved11.Location = New System.Drawing.Point(208, 212)
        hexSFuncReserved11.Name = "hexSFuncReserved11"
        hexSFuncReserved11.Size = New System.Drawing.Size(24, 24)
        hexSFuncReserved11.TabIndex = 64
        hexSFuncReserved11.Value = 0L
        hexSFuncReserved10.Location = New System.Drawing.Point(73, 212)
        hexSFuncReserved10.Name = "hexSFuncReserved10"
        hexSFuncReserved10.Size = New System.Drawing.Size(24, 24)
        hexSFuncReserved10.TabIndex = 63
        hexSFuncReserved10.Value = 0L
        hexSuspendControl.Location = New System.Drawing.Point(118, 68)
        hexSuspendControl.Name = "hexSuspendControl"
        hexSuspendControl.Size = New System.Drawing.Size(24, 24)
        hexSuspendControl.TabIndex = 91
        hexSuspendControl.Value = 0L
        hexEmergencyLEDAutoOffTime.Location = New System.Drawing.Point(118, 146)
        hexEmergencyLEDAutoOffTime.Name = "hexEmergencyLEDAutoOffTime"
        hexEmergencyLEDAutoOffTime.Size = New System.Drawing.Size(24, 24)
        hexEmergencyLEDAutoOffTime.TabIndex = 83
        hexEmergencyLEDAutoOffTime.Value = 0L
        hexSFuncReserved01.Location = New System.Drawing.Point(118, 103)
        hexSFuncReserved01.Name = "hexSFuncReserved01"
        hexSFuncReserved01.Size = New System.Drawing.Size(24, 24)
        hexSFuncReserved01.TabIndex = 73
        hexSFuncReserved01.Value = 0L
        hexSFuncReserved00.Location = New System.Drawing.Point(281, 38)
        hexSFuncReserved00.Name = "hexSFuncReserved00"
        hexSFuncReserved00.Size = New System.Drawing.Size(24, 24)
        hexSFuncReserved00.TabIndex = 72
        hexSFuncReserved00.Value = 0L
        hexLEDInverted.Location = New System.Drawing.Point(118, 38)
        hexLEDInverted.Name = "hexLEDInverted"
        hexLEDInverted.Size = New System.Drawing.Size(24, 24)
        hexLEDInverted.TabIndex = 71
        hexLEDInverted.Value = 0L
        hexSFuncReserved15.Location = New System.Drawing.Point(178, 251)
        hexSFuncReserved15.Name = "hexSFuncReserved15"
        hexSFuncReserved15.Size = New System.Drawing.Size(24, 24)
        hexSFuncReserved15.TabIndex = 68
        hexSFuncReserved15.Value = 0L
        hexSFuncReserved14.Location = New System.Drawing.Point(148, 251)
        hexSFuncReserved14.Name = "hexSFuncReserved14"
        hexSFuncReserved14.Size = New System.Drawing.Size(24, 24)
        hexSFuncReserved14.TabIndex = 67
        hexSFuncReserved14.Value = 0L
        hexSFuncReserved13.Location = New System.Drawing.Point(119, 251)
        hexSFuncReserved13.Name = "hexSFuncReserved13"
        hexSFuncReserved13.Size = New System.Drawing.Size(24, 24)
        hexSFuncReserved13.TabIndex = 66
        hexSFuncReserved13.Value = 0L
        hexPWMAutoOffTimeLow.Location = New System.Drawing.Point(150, 214)
        hexPWMAutoOffTimeLow.Name = "hexPWMAutoOffTimeLow"
        hexPWMAutoOffTimeLow.Size = New System.Drawing.Size(26, 24)
        hexPWMAutoOffTimeLow.TabIndex = 89
        hexPWMAutoOffTimeLow.Value = 0L
        hexPWMAutoOffTimeHigh.Location = New System.Drawing.Point(119, 214)
        hexPWMAutoOffTimeHigh.Name = "hexPWMAutoOffTimeHigh"
        hexPWMAutoOffTimeHigh.Size = New System.Drawing.Size(26, 24)
        hexPWMAutoOffTimeHigh.TabIndex = 85
        hexPWMAutoOffTimeHigh.Value = 0L
        hexPWMPowerOnLevel.Location = New System.Drawing.Point(120, 91)
        hexPWMPowerOnLevel.Name = "hexPWMPowerOnLevel"
        hexPWMPowerOnLevel.Size = New System.Drawing.Size(72, 24)
        hexPWMPowerOnLevel.TabIndex = 81
        hexPWMPowerOnLevel.Value = 0L
        hexPWMLevelTable15.Location = New System.Drawing.Point(121, 176)
        hexPWMLevelTable15.Name = "hexPWMLevelTable15"
        hexPWMLevelTable15.Size = New System.Drawing.Size(24, 23)
        hexPWMLevelTable15.TabIndex = 78
        hexPWMLevelTable15.Value = 0L
        hexPWMLevelTable14.Location = New System.Drawing.Point(296, 147)
        hexPWMLevelTable14.Name = "hexPWMLevelTable14"
        hexPWMLevelTable14.Size = New System.Drawing.Size(24, 24)
        hexPWMLevelTable14.TabIndex = 77
        hexPWMLevelTable14.Value = 0L
        hexPWMLevelTable13.Location = New System.Drawing.Point(266, 147)
        hexPWMLevelTable13.Name = "hexPWMLevelTable13"
        hexPWMLevelTable13.Size = New System.Drawing.Size(24, 24)
        hexPWMLevelTable13.TabIndex = 76
        hexPWMLevelTable13.Value = 0L
        hexPWMLevelTable12.Location = New System.Drawing.Point(237, 147)
        hexPWMLevelTable12.Name = "hexPWMLevelTable12"
        hexPWMLevelTable12.Size = New System.Drawing.Size(24, 24)
        hexPWMLevelTable12.TabIndex = 75
        hexPWMLevelTable12.Value = 0L
        hexPWMLevelTable11.Location = New System.Drawing.Point(207, 147)
        hexPWMLevelTable11.Name = "hexPWMLevelTable11"
        hexPWMLevelTable11.Size = New System.Drawing.Size(25, 24)
        hexPWMLevelTable11.TabIndex = 74
        hexPWMLevelTable11.Value = 0L
        hexPWMLevelTable10.Location = New System.Drawing.Point(178, 147)
        hexPWMLevelTable10.Name = "hexPWMLevelTable10"
        hexPWMLevelTable10.Size = New System.Drawing.Size(24, 24)
        hexPWMLevelTable10.TabIndex = 73
        hexPWMLevelTable10.Value = 0L
        hexPWMLevelTable09.Location = New System.Drawing.Point(150, 147)
        hexPWMLevelTable09.Name = "hexPWMLevelTable09"
        hexPWMLevelTable09.Size = New System.Drawing.Size(23, 24)
        hexPWMLevelTable09.TabIndex = 72
        hexPWMLevelTable09.Value = 0L
        hexPWMLevelTable08.Location = New System.Drawing.Point(121, 147)
        hexPWMLevelTable08.Name = "hexPWMLevelTable08"
        hexPWMLevelTable08.Size = New System.Drawing.Size(24, 24)
        hexPWMLevelTable08.TabIndex = 71
        hexPWMLevelTable08.Value = 0L
        hexPWMLevelTable07.Location = New System.Drawing.Point(323, 121)
        hexPWMLevelTable07.Name = "hexPWMLevelTable07"
        hexPWMLevelTable07.Size = New System.Drawing.Size(24, 24)
        hexPWMLevelTable07.TabIndex = 70
        hexPWMLevelTable07.Value = 0L
        hexPWMLevelTable06.Location = New System.Drawing.Point(296, 121)
        hexPWMLevelTable06.Name = "hexPWMLevelTable06"
        hexPWMLevelTable06.Size = New System.Drawing.Size(24, 24)
        hexPWMLevelTable06.TabIndex = 69
        hexPWMLevelTable06.Value = 0L
        hexPWMLevelTable05.Location = New System.Drawing.Point(266, 121)
        hexPWMLevelTable05.Name = "hexPWMLevelTable05"
        hexPWMLevelTable05.Size = New System.Drawing.Size(24, 24)
        hexPWMLevelTable05.TabIndex = 68
        hexPWMLevelTable05.Value = 0L
        hexPWMLevelTable04.Location = New System.Drawing.Point(237, 121)
        hexPWMLevelTable04.Name = "hexPWMLevelTable04"
        hexPWMLevelTable04.Size = New System.Drawing.Size(24, 24)
        hexPWMLevelTable04.TabIndex = 67
        hexPWMLevelTable04.Value = 0L
        hexPWMLevelTable03.Location = New System.Drawing.Point(207, 121)
        hexPWMLevelTable03.Name = "hexPWMLevelTable03"
        hexPWMLevelTable03.Size = New System.Drawing.Size(25, 24)
        hexPWMLevelTable03.TabIndex = 66
        hexPWMLevelTable03.Value = 0L
        hexPWMLevelTable02.Location = New System.Drawing.Point(178, 121)
        hexPWMLevelTable02.Name = "hexPWMLevelTable02"
        hexPWMLevelTable02.Size = New System.Drawing.Size(24, 24)
        hexPWMLevelTable02.TabIndex = 65
        hexPWMLevelTable02.Value = 0L
        hexPWMLevelTable01.Location = New System.Drawing.Point(150, 121)
        hexPWMLevelTable01.Name = "hexPWMLevelTable01"
        hexPWMLevelTable01.Size = New System.Drawing.Size(23, 24)
        hexPWMLevelTable01.TabIndex = 64
        hexPWMLevelTable01.Value = 0L
        hexPWMLevelTable00.Location = New System.Drawing.Point(121, 121)
        hexPWMLevelTable00.Name = "hexPWMLevelTable00"
        hexPWMLevelTable00.Size = New System.Drawing.Size(24, 24)
        hexPWMLevelTable00.TabIndex = 63
        hexPWMLevelTable00.Value = 0L
        hexPWMLevelNum.Location = New System.Drawing.Point(119, 59)
        hexPWMLevelNum.Name = "hexPWMLevelNum"
        hexPWMLevelNum.Size = New System.Drawing.Size(24, 24)
        hexPWMLevelNum.TabIndex = 34
        hexPWMLevelNum.Value = 0L
        hexPWMPeriod.Location = New System.Drawing.Point(119, 29)
        hexPWMPeriod.Name = "hexPWMPeriod"
        hexPWMPeriod.Size = New System.Drawing.Size(24, 24)
        hexPWMPeriod.TabIndex = 31
        hexPWMPeriod.Value = 0L
        hexSCOGPOMask.Location = New System.Drawing.Point(116, 256)
        hexSCOGPOMask.Name = "hexSCOGPOMask"
        hexSCOGPOMask.Size = New System.Drawing.Size(24, 24)
        hexSCOGPOMask.TabIndex = 81
        hexSCOGPOMask.Value = 0L
        hexSCOStateTable15.Location = New System.Drawing.Point(319, 224)
        hexSCOStateTable15.Name = "hexSCOStateTable15"
        hexSCOStateTable15.Size = New System.Drawing.Size(24, 24)
        hexSCOStateTable15.TabIndex = 78
        hexSCOStateTable15.Value = 0L
        hexSCOStateTable14.Location = New System.Drawing.Point(291, 224)
        hexSCOStateTable14.Name = "hexSCOStateTable14"
        hexSCOStateTable14.Size = New System.Drawing.Size(24, 24)
        hexSCOStateTable14.TabIndex = 77
        hexSCOStateTable14.Value = 0L
        hexSCOStateTable13.Location = New System.Drawing.Point(261, 224)
        hexSCOStateTable13.Name = "hexSCOStateTable13"
        hexSCOStateTable13.Size = New System.Drawing.Size(24, 24)
        hexSCOStateTable13.TabIndex = 76
        hexSCOStateTable13.Value = 0L
        hexSCOStateTable12.Location = New System.Drawing.Point(232, 224)
        hexSCOStateTable12.Name = "hexSCOStateTable12"
        hexSCOStateTable12.Size = New System.Drawing.Size(24, 24)
        hexSCOStateTable12.TabIndex = 75
        hexSCOStateTable12.Value = 0L
        hexSCOStateTable11.Location = New System.Drawing.Point(203, 224)
        hexSCOStateTable11.Name = "hexSCOStateTable11"
        hexSCOStateTable11.Size = New System.Drawing.Size(24, 24)
        hexSCOStateTable11.TabIndex = 74
        hexSCOStateTable11.Value = 0L
        hexSCOStateTable10.Location = New System.Drawing.Point(174, 224)
        hexSCOStateTable10.Name = "hexSCOStateTable10"
        hexSCOStateTable10.Size = New System.Drawing.Size(24, 24)
        hexSCOStateTable10.TabIndex = 73
        hexSCOStateTable10.Value = 0L
        hexSCOStateTable09.Location = New System.Drawing.Point(145, 224)
        hexSCOStateTable09.Name = "hexSCOStateTable09"
        hexSCOStateTable09.Size = New System.Drawing.Size(24, 24)
        hexSCOStateTable09.TabIndex = 72
        hexSCOStateTable09.Value = 0L
        hexSCOStateTable08.Location = New System.Drawing.Point(116, 224)
        hexSCOStateTable08.Name = "hexSCOStateTable08"
        hexSCOStateTable08.Size = New System.Drawing.Size(24, 24)
        hexSCOStateTable08.TabIndex = 71
        hexSCOStateTable08.Value = 0L
        hexSCOStateTable07.Location = New System.Drawing.Point(319, 198)
        hexSCOStateTable07.Name = "hexSCOStateTable07"
        hexSCOStateTable07.Size = New System.Drawing.Size(24, 24)
        hexSCOStateTable07.TabIndex = 70
        hexSCOStateTable07.Value = 0L
        hexSCOStateTable06.Location = New System.Drawing.Point(291, 198)
        hexSCOStateTable06.Name = "hexSCOStateTable06"
        hexSCOStateTable06.Size = New System.Drawing.Size(24, 24)
        hexSCOStateTable06.TabIndex = 69
        hexSCOStateTable06.Value = 0L
        hexSCOStateTable05.Location = New System.Drawing.Point(261, 198)
        hexSCOStateTable05.Name = "hexSCOStateTable05"
        hexSCOStateTable05.Size = New System.Drawing.Size(24, 24)
        hexSCOStateTable05.TabIndex = 68
        hexSCOStateTable05.Value = 0L
        hexSCOStateTable04.Location = New System.Drawing.Point(232, 198)
        hexSCOStateTable04.Name = "hexSCOStateTable04"
        hexSCOStateTable04.Size = New System.Drawing.Size(24, 24)
        hexSCOStateTable04.TabIndex = 67
        hexSCOStateTable04.Value = 0L
        hexSCOStateTable03.Location = New System.Drawing.Point(203, 198)
        hexSCOStateTable03.Name = "hexSCOStateTable03"
        hexSCOStateTable03.Size = New System.Drawing.Size(24, 24)
        hexSCOStateTable03.TabIndex = 66
        hexSCOStateTable03.Value = 0L
        hexSCOStateTable02.Location = New System.Drawing.Point(174, 198)
        hexSCOStateTable02.Name = "hexSCOStateTable02"
        hexSCOStateTable02.Size = New System.Drawing.Size(24, 24)
        hexSCOStateTable02.TabIndex = 65
        hexSCOStateTable02.Value = 0L
        hexSCOStateTable01.Location = New System.Drawing.Point(145, 198)
        hexSCOStateTable01.Name = "hexSCOStateTable01"
        hexSCOStateTable01.Size = New System.Drawing.Size(24, 24)
        hexSCOStateTable01.TabIndex = 64
        hexSCOStateTable01.Value = 0L
        hexSCOStateTable00.Location = New System.Drawing.Point(116, 198)
        hexSCOStateTable00.Name = "hexSCOStateTable00"
        hexSCOStateTable00.Size = New System.Drawing.Size(24, 24)
        hexSCOStateTable00.TabIndex = 63
        hexSCOStateTable00.Value = 0L
        hexSCOPowerOnState.Location = New System.Drawing.Point(116, 168)
        hexSCOPowerOnState.Name = "hexSCOPowerOnState"
        hexSCOPowerOnState.Size = New System.Drawing.Size(24, 24)
        hexSCOPowerOnState.TabIndex = 34
        hexSCOPowerOnState.Value = 0L
        hexSCOStateNum.Location = New System.Drawing.Point(116, 138)
        hexSCOStateNum.Name = "hexSCOStateNum"
        hexSCOStateNum.Size = New System.Drawing.Size(24, 24)
        hexSCOStateNum.TabIndex = 31
        hexSCOStateNum.Value = 0L
        hexGPOConfig1.Location = New System.Drawing.Point(116, 95)
        hexGPOConfig1.Name = "hexGPOConfig1"
        hexGPOConfig1.Size = New System.Drawing.Size(24, 24)
        hexGPOConfig1.TabIndex = 27
        hexGPOConfig1.Value = 0L
        hexGPOConfig0.Location = New System.Drawing.Point(116, 65)
        hexGPOConfig0.Name = "hexGPOConfig0"
        hexGPOConfig0.Size = New System.Drawing.Size(24, 24)
        hexGPOConfig0.TabIndex = 24
        hexGPOConfig0.Value = 0L
        hexGPOPowerOnState.Location = New System.Drawing.Point(116, 32)
        hexGPOPowerOnState.Name = "hexGPOPowerOnState"
        hexGPOPowerOnState.Size = New System.Drawing.Size(24, 24)
        hexGPOPowerOnState.TabIndex = 17
        hexGPOPowerOnState.Value = 0L
        UcfabMatrix0Key145.Location = New System.Drawing.Point(856, 488)
        UcfabMatrix0Key145.Name = "UcfabMatrix0Key145"
        UcfabMatrix0Key145.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key145.TabIndex = 237
        UcfabMatrix0Key145.Tag = "9F"
        UcfabMatrix0Key146.Location = New System.Drawing.Point(744, 488)
        UcfabMatrix0Key146.Name = "UcfabMatrix0Key146"
        UcfabMatrix0Key146.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key146.TabIndex = 236
        UcfabMatrix0Key146.Tag = "9E"
        UcfabMatrix0Key147.Location = New System.Drawing.Point(632, 488)
        UcfabMatrix0Key147.Name = "UcfabMatrix0Key147"
        UcfabMatrix0Key147.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key147.TabIndex = 235
        UcfabMatrix0Key147.Tag = "9D"
        UcfabMatrix0Key148.Location = New System.Drawing.Point(520, 488)
        UcfabMatrix0Key148.Name = "UcfabMatrix0Key148"
        UcfabMatrix0Key148.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key148.TabIndex = 234
        UcfabMatrix0Key148.Tag = "9C"
        UcfabMatrix0Key149.Location = New System.Drawing.Point(408, 488)
        UcfabMatrix0Key149.Name = "UcfabMatrix0Key149"
        UcfabMatrix0Key149.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key149.TabIndex = 233
        UcfabMatrix0Key149.Tag = "9B"
        UcfabMatrix0Key150.Location = New System.Drawing.Point(296, 488)
        UcfabMatrix0Key150.Name = "UcfabMatrix0Key150"
        UcfabMatrix0Key150.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key150.TabIndex = 232
        UcfabMatrix0Key150.Tag = "9A"
        UcfabMatrix0Key151.Location = New System.Drawing.Point(184, 488)
        UcfabMatrix0Key151.Name = "UcfabMatrix0Key151"
        UcfabMatrix0Key151.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key151.TabIndex = 231
        UcfabMatrix0Key151.Tag = "99"
        UcfabMatrix0Key152.Location = New System.Drawing.Point(72, 488)
        UcfabMatrix0Key152.Name = "UcfabMatrix0Key152"
        UcfabMatrix0Key152.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key152.TabIndex = 230
        UcfabMatrix0Key152.Tag = "98"
        UcfabMatrix0Key153.Location = New System.Drawing.Point(856, 464)
        UcfabMatrix0Key153.Name = "UcfabMatrix0Key153"
        UcfabMatrix0Key153.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key153.TabIndex = 228
        UcfabMatrix0Key153.Tag = "97"
        UcfabMatrix0Key154.Location = New System.Drawing.Point(744, 464)
        UcfabMatrix0Key154.Name = "UcfabMatrix0Key154"
        UcfabMatrix0Key154.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key154.TabIndex = 227
        UcfabMatrix0Key154.Tag = "96"
        UcfabMatrix0Key155.Location = New System.Drawing.Point(632, 464)
        UcfabMatrix0Key155.Name = "UcfabMatrix0Key155"
        UcfabMatrix0Key155.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key155.TabIndex = 226
        UcfabMatrix0Key155.Tag = "95"
        UcfabMatrix0Key156.Location = New System.Drawing.Point(520, 464)
        UcfabMatrix0Key156.Name = "UcfabMatrix0Key156"
        UcfabMatrix0Key156.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key156.TabIndex = 225
        UcfabMatrix0Key156.Tag = "94"
        UcfabMatrix0Key157.Location = New System.Drawing.Point(408, 464)
        UcfabMatrix0Key157.Name = "UcfabMatrix0Key157"
        UcfabMatrix0Key157.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key157.TabIndex = 224
        UcfabMatrix0Key157.Tag = "93"
        UcfabMatrix0Key158.Location = New System.Drawing.Point(296, 464)
        UcfabMatrix0Key158.Name = "UcfabMatrix0Key158"
        UcfabMatrix0Key158.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key158.TabIndex = 223
        UcfabMatrix0Key158.Tag = "92"
        UcfabMatrix0Key159.Location = New System.Drawing.Point(184, 464)
        UcfabMatrix0Key159.Name = "UcfabMatrix0Key159"
        UcfabMatrix0Key159.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key159.TabIndex = 222
        UcfabMatrix0Key159.Tag = "91"
        UcfabMatrix0Key160.Location = New System.Drawing.Point(72, 464)
        UcfabMatrix0Key160.Name = "UcfabMatrix0Key160"
        UcfabMatrix0Key160.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key160.TabIndex = 221
        UcfabMatrix0Key160.Tag = "90"
        UcfabMatrix0Key33.Location = New System.Drawing.Point(856, 440)
        UcfabMatrix0Key33.Name = "UcfabMatrix0Key33"
        UcfabMatrix0Key33.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key33.TabIndex = 219
        UcfabMatrix0Key33.Tag = "8F"
        UcfabMatrix0Key34.Location = New System.Drawing.Point(744, 440)
        UcfabMatrix0Key34.Name = "UcfabMatrix0Key34"
        UcfabMatrix0Key34.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key34.TabIndex = 218
        UcfabMatrix0Key34.Tag = "8E"
        UcfabMatrix0Key35.Location = New System.Drawing.Point(632, 440)
        UcfabMatrix0Key35.Name = "UcfabMatrix0Key35"
        UcfabMatrix0Key35.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key35.TabIndex = 217
        UcfabMatrix0Key35.Tag = "8D"
        UcfabMatrix0Key36.Location = New System.Drawing.Point(520, 440)
        UcfabMatrix0Key36.Name = "UcfabMatrix0Key36"
        UcfabMatrix0Key36.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key36.TabIndex = 216
        UcfabMatrix0Key36.Tag = "8C"
        UcfabMatrix0Key37.Location = New System.Drawing.Point(408, 440)
        UcfabMatrix0Key37.Name = "UcfabMatrix0Key37"
        UcfabMatrix0Key37.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key37.TabIndex = 215
        UcfabMatrix0Key37.Tag = "8B"
        UcfabMatrix0Key38.Location = New System.Drawing.Point(296, 440)
        UcfabMatrix0Key38.Name = "UcfabMatrix0Key38"
        UcfabMatrix0Key38.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key38.TabIndex = 214
        UcfabMatrix0Key38.Tag = "8A"
        UcfabMatrix0Key39.Location = New System.Drawing.Point(184, 440)
        UcfabMatrix0Key39.Name = "UcfabMatrix0Key39"
        UcfabMatrix0Key39.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key39.TabIndex = 213
        UcfabMatrix0Key39.Tag = "89"
        UcfabMatrix0Key40.Location = New System.Drawing.Point(72, 440)
        UcfabMatrix0Key40.Name = "UcfabMatrix0Key40"
        UcfabMatrix0Key40.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key40.TabIndex = 212
        UcfabMatrix0Key40.Tag = "88"
        UcfabMatrix0Key137.Location = New System.Drawing.Point(856, 416)
        UcfabMatrix0Key137.Name = "UcfabMatrix0Key137"
        UcfabMatrix0Key137.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key137.TabIndex = 210
        UcfabMatrix0Key137.Tag = "87"
        UcfabMatrix0Key138.Location = New System.Drawing.Point(744, 416)
        UcfabMatrix0Key138.Name = "UcfabMatrix0Key138"
        UcfabMatrix0Key138.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key138.TabIndex = 209
        UcfabMatrix0Key138.Tag = "86"
        UcfabMatrix0Key139.Location = New System.Drawing.Point(632, 416)
        UcfabMatrix0Key139.Name = "UcfabMatrix0Key139"
        UcfabMatrix0Key139.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key139.TabIndex = 208
        UcfabMatrix0Key139.Tag = "85"
        UcfabMatrix0Key140.Location = New System.Drawing.Point(520, 416)
        UcfabMatrix0Key140.Name = "UcfabMatrix0Key140"
        UcfabMatrix0Key140.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key140.TabIndex = 207
        UcfabMatrix0Key140.Tag = "84"
        UcfabMatrix0Key141.Location = New System.Drawing.Point(408, 416)
        UcfabMatrix0Key141.Name = "UcfabMatrix0Key141"
        UcfabMatrix0Key141.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key141.TabIndex = 206
        UcfabMatrix0Key141.Tag = "83"
        UcfabMatrix0Key142.Location = New System.Drawing.Point(296, 416)
        UcfabMatrix0Key142.Name = "UcfabMatrix0Key142"
        UcfabMatrix0Key142.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key142.TabIndex = 205
        UcfabMatrix0Key142.Tag = "82"
        UcfabMatrix0Key143.Location = New System.Drawing.Point(184, 416)
        UcfabMatrix0Key143.Name = "UcfabMatrix0Key143"
        UcfabMatrix0Key143.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key143.TabIndex = 204
        UcfabMatrix0Key143.Tag = "81"
        UcfabMatrix0Key144.Location = New System.Drawing.Point(72, 416)
        UcfabMatrix0Key144.Name = "UcfabMatrix0Key144"
        UcfabMatrix0Key144.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key144.TabIndex = 203
        UcfabMatrix0Key144.Tag = "80"
        UcfabMatrix0Key129.Location = New System.Drawing.Point(856, 392)
        UcfabMatrix0Key129.Name = "UcfabMatrix0Key129"
        UcfabMatrix0Key129.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key129.TabIndex = 201
        UcfabMatrix0Key129.Tag = "7F"
        UcfabMatrix0Key130.Location = New System.Drawing.Point(744, 392)
        UcfabMatrix0Key130.Name = "UcfabMatrix0Key130"
        UcfabMatrix0Key130.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key130.TabIndex = 200
        UcfabMatrix0Key130.Tag = "7E"
        UcfabMatrix0Key131.Location = New System.Drawing.Point(632, 392)
        UcfabMatrix0Key131.Name = "UcfabMatrix0Key131"
        UcfabMatrix0Key131.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key131.TabIndex = 199
        UcfabMatrix0Key131.Tag = "7D"
        UcfabMatrix0Key132.Location = New System.Drawing.Point(520, 392)
        UcfabMatrix0Key132.Name = "UcfabMatrix0Key132"
        UcfabMatrix0Key132.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key132.TabIndex = 198
        UcfabMatrix0Key132.Tag = "7C"
        UcfabMatrix0Key133.Location = New System.Drawing.Point(408, 392)
        UcfabMatrix0Key133.Name = "UcfabMatrix0Key133"
        UcfabMatrix0Key133.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key133.TabIndex = 197
        UcfabMatrix0Key133.Tag = "7B"
        UcfabMatrix0Key134.Location = New System.Drawing.Point(296, 392)
        UcfabMatrix0Key134.Name = "UcfabMatrix0Key134"
        UcfabMatrix0Key134.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key134.TabIndex = 196
        UcfabMatrix0Key134.Tag = "7A"
        UcfabMatrix0Key135.Location = New System.Drawing.Point(184, 392)
        UcfabMatrix0Key135.Name = "UcfabMatrix0Key135"
        UcfabMatrix0Key135.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key135.TabIndex = 195
        UcfabMatrix0Key135.Tag = "79"
        UcfabMatrix0Key136.Location = New System.Drawing.Point(72, 392)
        UcfabMatrix0Key136.Name = "UcfabMatrix0Key136"
        UcfabMatrix0Key136.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key136.TabIndex = 194
        UcfabMatrix0Key136.Tag = "78"
        UcfabMatrix0Key121.Location = New System.Drawing.Point(856, 368)
        UcfabMatrix0Key121.Name = "UcfabMatrix0Key121"
        UcfabMatrix0Key121.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key121.TabIndex = 192
        UcfabMatrix0Key121.Tag = "77"
        UcfabMatrix0Key122.Location = New System.Drawing.Point(744, 368)
        UcfabMatrix0Key122.Name = "UcfabMatrix0Key122"
        UcfabMatrix0Key122.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key122.TabIndex = 191
        UcfabMatrix0Key122.Tag = "76"
        UcfabMatrix0Key123.Location = New System.Drawing.Point(632, 368)
        UcfabMatrix0Key123.Name = "UcfabMatrix0Key123"
        UcfabMatrix0Key123.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key123.TabIndex = 190
        UcfabMatrix0Key123.Tag = "75"
        UcfabMatrix0Key124.Location = New System.Drawing.Point(520, 368)
        UcfabMatrix0Key124.Name = "UcfabMatrix0Key124"
        UcfabMatrix0Key124.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key124.TabIndex = 189
        UcfabMatrix0Key124.Tag = "74"
        UcfabMatrix0Key125.Location = New System.Drawing.Point(408, 368)
        UcfabMatrix0Key125.Name = "UcfabMatrix0Key125"
        UcfabMatrix0Key125.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key125.TabIndex = 188
        UcfabMatrix0Key125.Tag = "73"
        UcfabMatrix0Key126.Location = New System.Drawing.Point(296, 368)
        UcfabMatrix0Key126.Name = "UcfabMatrix0Key126"
        UcfabMatrix0Key126.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key126.TabIndex = 187
        UcfabMatrix0Key126.Tag = "72"
        UcfabMatrix0Key127.Location = New System.Drawing.Point(184, 368)
        UcfabMatrix0Key127.Name = "UcfabMatrix0Key127"
        UcfabMatrix0Key127.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key127.TabIndex = 186
        UcfabMatrix0Key127.Tag = "71"
        UcfabMatrix0Key128.Location = New System.Drawing.Point(72, 368)
        UcfabMatrix0Key128.Name = "UcfabMatrix0Key128"
        UcfabMatrix0Key128.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key128.TabIndex = 185
        UcfabMatrix0Key128.Tag = "70"
        UcfabMatrix0Key113.Location = New System.Drawing.Point(856, 344)
        UcfabMatrix0Key113.Name = "UcfabMatrix0Key113"
        UcfabMatrix0Key113.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key113.TabIndex = 183
        UcfabMatrix0Key113.Tag = "6F"
        UcfabMatrix0Key114.Location = New System.Drawing.Point(744, 344)
        UcfabMatrix0Key114.Name = "UcfabMatrix0Key114"
        UcfabMatrix0Key114.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key114.TabIndex = 182
        UcfabMatrix0Key114.Tag = "6E"
        UcfabMatrix0Key115.Location = New System.Drawing.Point(632, 344)
        UcfabMatrix0Key115.Name = "UcfabMatrix0Key115"
        UcfabMatrix0Key115.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key115.TabIndex = 181
        UcfabMatrix0Key115.Tag = "6D"
        UcfabMatrix0Key116.Location = New System.Drawing.Point(520, 344)
        UcfabMatrix0Key116.Name = "UcfabMatrix0Key116"
        UcfabMatrix0Key116.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key116.TabIndex = 180
        UcfabMatrix0Key116.Tag = "6C"
        UcfabMatrix0Key117.Location = New System.Drawing.Point(408, 344)
        UcfabMatrix0Key117.Name = "UcfabMatrix0Key117"
        UcfabMatrix0Key117.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key117.TabIndex = 179
        UcfabMatrix0Key117.Tag = "6B"
        UcfabMatrix0Key118.Location = New System.Drawing.Point(296, 344)
        UcfabMatrix0Key118.Name = "UcfabMatrix0Key118"
        UcfabMatrix0Key118.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key118.TabIndex = 178
        UcfabMatrix0Key118.Tag = "6A"
        UcfabMatrix0Key119.Location = New System.Drawing.Point(184, 344)
        UcfabMatrix0Key119.Name = "UcfabMatrix0Key119"
        UcfabMatrix0Key119.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key119.TabIndex = 177
        UcfabMatrix0Key119.Tag = "69"
        UcfabMatrix0Key120.Location = New System.Drawing.Point(72, 344)
        UcfabMatrix0Key120.Name = "UcfabMatrix0Key120"
        UcfabMatrix0Key120.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key120.TabIndex = 176
        UcfabMatrix0Key120.Tag = "68"
        UcfabMatrix0Key105.Location = New System.Drawing.Point(856, 320)
        UcfabMatrix0Key105.Name = "UcfabMatrix0Key105"
        UcfabMatrix0Key105.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key105.TabIndex = 174
        UcfabMatrix0Key105.Tag = "67"
        UcfabMatrix0Key106.Location = New System.Drawing.Point(744, 320)
        UcfabMatrix0Key106.Name = "UcfabMatrix0Key106"
        UcfabMatrix0Key106.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key106.TabIndex = 173
        UcfabMatrix0Key106.Tag = "66"
        UcfabMatrix0Key107.Location = New System.Drawing.Point(632, 320)
        UcfabMatrix0Key107.Name = "UcfabMatrix0Key107"
        UcfabMatrix0Key107.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key107.TabIndex = 172
        UcfabMatrix0Key107.Tag = "65"
        UcfabMatrix0Key108.Location = New System.Drawing.Point(520, 320)
        UcfabMatrix0Key108.Name = "UcfabMatrix0Key108"
        UcfabMatrix0Key108.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key108.TabIndex = 171
        UcfabMatrix0Key108.Tag = "64"
        UcfabMatrix0Key109.Location = New System.Drawing.Point(408, 320)
        UcfabMatrix0Key109.Name = "UcfabMatrix0Key109"
        UcfabMatrix0Key109.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key109.TabIndex = 170
        UcfabMatrix0Key109.Tag = "63"
        UcfabMatrix0Key110.Location = New System.Drawing.Point(296, 320)
        UcfabMatrix0Key110.Name = "UcfabMatrix0Key110"
        UcfabMatrix0Key110.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key110.TabIndex = 169
        UcfabMatrix0Key110.Tag = "62"
        UcfabMatrix0Key111.Location = New System.Drawing.Point(184, 320)
        UcfabMatrix0Key111.Name = "UcfabMatrix0Key111"
        UcfabMatrix0Key111.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key111.TabIndex = 168
        UcfabMatrix0Key111.Tag = "61"
        UcfabMatrix0Key112.Location = New System.Drawing.Point(72, 320)
        UcfabMatrix0Key112.Name = "UcfabMatrix0Key112"
        UcfabMatrix0Key112.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key112.TabIndex = 167
        UcfabMatrix0Key112.Tag = "60"
        UcfabMatrix0Key97.Location = New System.Drawing.Point(856, 296)
        UcfabMatrix0Key97.Name = "UcfabMatrix0Key97"
        UcfabMatrix0Key97.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key97.TabIndex = 165
        UcfabMatrix0Key97.Tag = "5F"
        UcfabMatrix0Key98.Location = New System.Drawing.Point(744, 296)
        UcfabMatrix0Key98.Name = "UcfabMatrix0Key98"
        UcfabMatrix0Key98.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key98.TabIndex = 164
        UcfabMatrix0Key98.Tag = "5E"
        UcfabMatrix0Key99.Location = New System.Drawing.Point(632, 296)
        UcfabMatrix0Key99.Name = "UcfabMatrix0Key99"
        UcfabMatrix0Key99.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key99.TabIndex = 163
        UcfabMatrix0Key99.Tag = "5D"
        UcfabMatrix0Key100.Location = New System.Drawing.Point(520, 296)
        UcfabMatrix0Key100.Name = "UcfabMatrix0Key100"
        UcfabMatrix0Key100.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key100.TabIndex = 162
        UcfabMatrix0Key100.Tag = "5C"
        UcfabMatrix0Key101.Location = New System.Drawing.Point(408, 296)
        UcfabMatrix0Key101.Name = "UcfabMatrix0Key101"
        UcfabMatrix0Key101.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key101.TabIndex = 161
        UcfabMatrix0Key101.Tag = "5B"
        UcfabMatrix0Key102.Location = New System.Drawing.Point(296, 296)
        UcfabMatrix0Key102.Name = "UcfabMatrix0Key102"
        UcfabMatrix0Key102.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key102.TabIndex = 160
        UcfabMatrix0Key102.Tag = "5A"
        UcfabMatrix0Key103.Location = New System.Drawing.Point(184, 296)
        UcfabMatrix0Key103.Name = "UcfabMatrix0Key103"
        UcfabMatrix0Key103.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key103.TabIndex = 159
        UcfabMatrix0Key103.Tag = "59"
        UcfabMatrix0Key104.Location = New System.Drawing.Point(72, 296)
        UcfabMatrix0Key104.Name = "UcfabMatrix0Key104"
        UcfabMatrix0Key104.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key104.TabIndex = 158
        UcfabMatrix0Key104.Tag = "58"
        UcfabMatrix0Key89.Location = New System.Drawing.Point(856, 272)
        UcfabMatrix0Key89.Name = "UcfabMatrix0Key89"
        UcfabMatrix0Key89.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key89.TabIndex = 156
        UcfabMatrix0Key89.Tag = "57"
        UcfabMatrix0Key90.Location = New System.Drawing.Point(744, 272)
        UcfabMatrix0Key90.Name = "UcfabMatrix0Key90"
        UcfabMatrix0Key90.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key90.TabIndex = 155
        UcfabMatrix0Key90.Tag = "56"
        UcfabMatrix0Key91.Location = New System.Drawing.Point(632, 272)
        UcfabMatrix0Key91.Name = "UcfabMatrix0Key91"
        UcfabMatrix0Key91.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key91.TabIndex = 154
        UcfabMatrix0Key91.Tag = "55"
        UcfabMatrix0Key92.Location = New System.Drawing.Point(520, 272)
        UcfabMatrix0Key92.Name = "UcfabMatrix0Key92"
        UcfabMatrix0Key92.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key92.TabIndex = 153
        UcfabMatrix0Key92.Tag = "54"
        UcfabMatrix0Key93.Location = New System.Drawing.Point(408, 272)
        UcfabMatrix0Key93.Name = "UcfabMatrix0Key93"
        UcfabMatrix0Key93.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key93.TabIndex = 152
        UcfabMatrix0Key93.Tag = "53"
        UcfabMatrix0Key94.Location = New System.Drawing.Point(296, 272)
        UcfabMatrix0Key94.Name = "UcfabMatrix0Key94"
        UcfabMatrix0Key94.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key94.TabIndex = 151
        UcfabMatrix0Key94.Tag = "52"
        UcfabMatrix0Key95.Location = New System.Drawing.Point(184, 272)
        UcfabMatrix0Key95.Name = "UcfabMatrix0Key95"
        UcfabMatrix0Key95.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key95.TabIndex = 150
        UcfabMatrix0Key95.Tag = "51"
        UcfabMatrix0Key96.Location = New System.Drawing.Point(72, 272)
        UcfabMatrix0Key96.Name = "UcfabMatrix0Key96"
        UcfabMatrix0Key96.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key96.TabIndex = 149
        UcfabMatrix0Key96.Tag = "50"
        UcfabMatrix0Key81.Location = New System.Drawing.Point(856, 248)
        UcfabMatrix0Key81.Name = "UcfabMatrix0Key81"
        UcfabMatrix0Key81.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key81.TabIndex = 147
        UcfabMatrix0Key81.Tag = "4F"
        UcfabMatrix0Key82.Location = New System.Drawing.Point(744, 248)
        UcfabMatrix0Key82.Name = "UcfabMatrix0Key82"
        UcfabMatrix0Key82.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key82.TabIndex = 146
        UcfabMatrix0Key82.Tag = "4E"
        UcfabMatrix0Key83.Location = New System.Drawing.Point(632, 248)
        UcfabMatrix0Key83.Name = "UcfabMatrix0Key83"
        UcfabMatrix0Key83.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key83.TabIndex = 145
        UcfabMatrix0Key83.Tag = "4D"
        UcfabMatrix0Key84.Location = New System.Drawing.Point(520, 248)
        UcfabMatrix0Key84.Name = "UcfabMatrix0Key84"
        UcfabMatrix0Key84.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key84.TabIndex = 144
        UcfabMatrix0Key84.Tag = "4C"
        UcfabMatrix0Key85.Location = New System.Drawing.Point(408, 248)
        UcfabMatrix0Key85.Name = "UcfabMatrix0Key85"
        UcfabMatrix0Key85.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key85.TabIndex = 143
        UcfabMatrix0Key85.Tag = "4B"
        UcfabMatrix0Key86.Location = New System.Drawing.Point(296, 248)
        UcfabMatrix0Key86.Name = "UcfabMatrix0Key86"
        UcfabMatrix0Key86.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key86.TabIndex = 142
        UcfabMatrix0Key86.Tag = "4A"
        UcfabMatrix0Key87.Location = New System.Drawing.Point(184, 248)
        UcfabMatrix0Key87.Name = "UcfabMatrix0Key87"
        UcfabMatrix0Key87.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key87.TabIndex = 141
        UcfabMatrix0Key87.Tag = "49"
        UcfabMatrix0Key88.Location = New System.Drawing.Point(72, 248)
        UcfabMatrix0Key88.Name = "UcfabMatrix0Key88"
        UcfabMatrix0Key88.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key88.TabIndex = 140
        UcfabMatrix0Key88.Tag = "48"
        UcfabMatrix0Key73.Location = New System.Drawing.Point(856, 224)
        UcfabMatrix0Key73.Name = "UcfabMatrix0Key73"
        UcfabMatrix0Key73.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key73.TabIndex = 138
        UcfabMatrix0Key73.Tag = "47"
        UcfabMatrix0Key74.Location = New System.Drawing.Point(744, 224)
        UcfabMatrix0Key74.Name = "UcfabMatrix0Key74"
        UcfabMatrix0Key74.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key74.TabIndex = 137
        UcfabMatrix0Key74.Tag = "46"
        UcfabMatrix0Key75.Location = New System.Drawing.Point(632, 224)
        UcfabMatrix0Key75.Name = "UcfabMatrix0Key75"
        UcfabMatrix0Key75.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key75.TabIndex = 136
        UcfabMatrix0Key75.Tag = "45"
        UcfabMatrix0Key76.Location = New System.Drawing.Point(520, 224)
        UcfabMatrix0Key76.Name = "UcfabMatrix0Key76"
        UcfabMatrix0Key76.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key76.TabIndex = 135
        UcfabMatrix0Key76.Tag = "44"
        UcfabMatrix0Key77.Location = New System.Drawing.Point(408, 224)
        UcfabMatrix0Key77.Name = "UcfabMatrix0Key77"
        UcfabMatrix0Key77.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key77.TabIndex = 134
        UcfabMatrix0Key77.Tag = "43"
        UcfabMatrix0Key78.Location = New System.Drawing.Point(296, 224)
        UcfabMatrix0Key78.Name = "UcfabMatrix0Key78"
        UcfabMatrix0Key78.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key78.TabIndex = 133
        UcfabMatrix0Key78.Tag = "42"
        UcfabMatrix0Key79.Location = New System.Drawing.Point(184, 224)
        UcfabMatrix0Key79.Name = "UcfabMatrix0Key79"
        UcfabMatrix0Key79.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key79.TabIndex = 132
        UcfabMatrix0Key79.Tag = "41"
        UcfabMatrix0Key80.Location = New System.Drawing.Point(72, 224)
        UcfabMatrix0Key80.Name = "UcfabMatrix0Key80"
        UcfabMatrix0Key80.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key80.TabIndex = 131
        UcfabMatrix0Key80.Tag = "40"
        UcfabMatrix0Key65.Location = New System.Drawing.Point(856, 200)
        UcfabMatrix0Key65.Name = "UcfabMatrix0Key65"
        UcfabMatrix0Key65.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key65.TabIndex = 129
        UcfabMatrix0Key65.Tag = "3F"
        UcfabMatrix0Key66.Location = New System.Drawing.Point(744, 200)
        UcfabMatrix0Key66.Name = "UcfabMatrix0Key66"
        UcfabMatrix0Key66.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key66.TabIndex = 128
        UcfabMatrix0Key66.Tag = "3E"
        UcfabMatrix0Key67.Location = New System.Drawing.Point(632, 200)
        UcfabMatrix0Key67.Name = "UcfabMatrix0Key67"
        UcfabMatrix0Key67.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key67.TabIndex = 127
        UcfabMatrix0Key67.Tag = "3D"
        UcfabMatrix0Key68.Location = New System.Drawing.Point(520, 200)
        UcfabMatrix0Key68.Name = "UcfabMatrix0Key68"
        UcfabMatrix0Key68.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key68.TabIndex = 126
        UcfabMatrix0Key68.Tag = "3C"
        UcfabMatrix0Key69.Location = New System.Drawing.Point(408, 200)
        UcfabMatrix0Key69.Name = "UcfabMatrix0Key69"
        UcfabMatrix0Key69.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key69.TabIndex = 125
        UcfabMatrix0Key69.Tag = "3B"
        UcfabMatrix0Key70.Location = New System.Drawing.Point(296, 200)
        UcfabMatrix0Key70.Name = "UcfabMatrix0Key70"
        UcfabMatrix0Key70.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key70.TabIndex = 124
        UcfabMatrix0Key70.Tag = "3A"
        UcfabMatrix0Key71.Location = New System.Drawing.Point(184, 200)
        UcfabMatrix0Key71.Name = "UcfabMatrix0Key71"
        UcfabMatrix0Key71.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key71.TabIndex = 123
        UcfabMatrix0Key71.Tag = "39"
        UcfabMatrix0Key72.Location = New System.Drawing.Point(72, 200)
        UcfabMatrix0Key72.Name = "UcfabMatrix0Key72"
        UcfabMatrix0Key72.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key72.TabIndex = 122
        UcfabMatrix0Key72.Tag = "38"
        UcfabMatrix0Key57.Location = New System.Drawing.Point(856, 176)
        UcfabMatrix0Key57.Name = "UcfabMatrix0Key57"
        UcfabMatrix0Key57.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key57.TabIndex = 120
        UcfabMatrix0Key57.Tag = "37"
        UcfabMatrix0Key58.Location = New System.Drawing.Point(744, 176)
        UcfabMatrix0Key58.Name = "UcfabMatrix0Key58"
        UcfabMatrix0Key58.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key58.TabIndex = 119
        UcfabMatrix0Key58.Tag = "36"
        UcfabMatrix0Key59.Location = New System.Drawing.Point(632, 176)
        UcfabMatrix0Key59.Name = "UcfabMatrix0Key59"
        UcfabMatrix0Key59.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key59.TabIndex = 118
        UcfabMatrix0Key59.Tag = "35"
        UcfabMatrix0Key60.Location = New System.Drawing.Point(520, 176)
        UcfabMatrix0Key60.Name = "UcfabMatrix0Key60"
        UcfabMatrix0Key60.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key60.TabIndex = 117
        UcfabMatrix0Key60.Tag = "34"
        UcfabMatrix0Key61.Location = New System.Drawing.Point(408, 176)
        UcfabMatrix0Key61.Name = "UcfabMatrix0Key61"
        UcfabMatrix0Key61.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key61.TabIndex = 116
        UcfabMatrix0Key61.Tag = "33"
        UcfabMatrix0Key62.Location = New System.Drawing.Point(296, 176)
        UcfabMatrix0Key62.Name = "UcfabMatrix0Key62"
        UcfabMatrix0Key62.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key62.TabIndex = 115
        UcfabMatrix0Key62.Tag = "32"
        UcfabMatrix0Key63.Location = New System.Drawing.Point(184, 176)
        UcfabMatrix0Key63.Name = "UcfabMatrix0Key63"
        UcfabMatrix0Key63.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key63.TabIndex = 114
        UcfabMatrix0Key63.Tag = "31"
        UcfabMatrix0Key64.Location = New System.Drawing.Point(72, 176)
        UcfabMatrix0Key64.Name = "UcfabMatrix0Key64"
        UcfabMatrix0Key64.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key64.TabIndex = 113
        UcfabMatrix0Key64.Tag = "30"
        UcfabMatrix0Key49.Location = New System.Drawing.Point(856, 152)
        UcfabMatrix0Key49.Name = "UcfabMatrix0Key49"
        UcfabMatrix0Key49.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key49.TabIndex = 111
        UcfabMatrix0Key49.Tag = "2F"
        UcfabMatrix0Key50.Location = New System.Drawing.Point(744, 152)
        UcfabMatrix0Key50.Name = "UcfabMatrix0Key50"
        UcfabMatrix0Key50.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key50.TabIndex = 110
        UcfabMatrix0Key50.Tag = "2E"
        UcfabMatrix0Key51.Location = New System.Drawing.Point(632, 152)
        UcfabMatrix0Key51.Name = "UcfabMatrix0Key51"
        UcfabMatrix0Key51.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key51.TabIndex = 109
        UcfabMatrix0Key51.Tag = "2D"
        UcfabMatrix0Key52.Location = New System.Drawing.Point(520, 152)
        UcfabMatrix0Key52.Name = "UcfabMatrix0Key52"
        UcfabMatrix0Key52.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key52.TabIndex = 108
        UcfabMatrix0Key52.Tag = "2C"
        UcfabMatrix0Key53.Location = New System.Drawing.Point(408, 152)
        UcfabMatrix0Key53.Name = "UcfabMatrix0Key53"
        UcfabMatrix0Key53.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key53.TabIndex = 107
        UcfabMatrix0Key53.Tag = "2B"
        UcfabMatrix0Key54.Location = New System.Drawing.Point(296, 152)
        UcfabMatrix0Key54.Name = "UcfabMatrix0Key54"
        UcfabMatrix0Key54.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key54.TabIndex = 106
        UcfabMatrix0Key54.Tag = "2A"
        UcfabMatrix0Key55.Location = New System.Drawing.Point(184, 152)
        UcfabMatrix0Key55.Name = "UcfabMatrix0Key55"
        UcfabMatrix0Key55.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key55.TabIndex = 105
        UcfabMatrix0Key55.Tag = "29"
        UcfabMatrix0Key56.Location = New System.Drawing.Point(72, 152)
        UcfabMatrix0Key56.Name = "UcfabMatrix0Key56"
        UcfabMatrix0Key56.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key56.TabIndex = 104
        UcfabMatrix0Key56.Tag = "28"
        UcfabMatrix0Key41.Location = New System.Drawing.Point(856, 128)
        UcfabMatrix0Key41.Name = "UcfabMatrix0Key41"
        UcfabMatrix0Key41.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key41.TabIndex = 102
        UcfabMatrix0Key41.Tag = "27"
        UcfabMatrix0Key42.Location = New System.Drawing.Point(744, 128)
        UcfabMatrix0Key42.Name = "UcfabMatrix0Key42"
        UcfabMatrix0Key42.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key42.TabIndex = 101
        UcfabMatrix0Key42.Tag = "26"
        UcfabMatrix0Key43.Location = New System.Drawing.Point(632, 128)
        UcfabMatrix0Key43.Name = "UcfabMatrix0Key43"
        UcfabMatrix0Key43.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key43.TabIndex = 100
        UcfabMatrix0Key43.Tag = "25"
        UcfabMatrix0Key44.Location = New System.Drawing.Point(520, 128)
        UcfabMatrix0Key44.Name = "UcfabMatrix0Key44"
        UcfabMatrix0Key44.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key44.TabIndex = 99
        UcfabMatrix0Key44.Tag = "24"
        UcfabMatrix0Key45.Location = New System.Drawing.Point(408, 128)
        UcfabMatrix0Key45.Name = "UcfabMatrix0Key45"
        UcfabMatrix0Key45.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key45.TabIndex = 98
        UcfabMatrix0Key45.Tag = "23"
        UcfabMatrix0Key46.Location = New System.Drawing.Point(296, 128)
        UcfabMatrix0Key46.Name = "UcfabMatrix0Key46"
        UcfabMatrix0Key46.Size = New System.Drawing.Size(112, 24)
        UcfabMatrix0Key46.TabIndex = 97
    End Sub
End Class
