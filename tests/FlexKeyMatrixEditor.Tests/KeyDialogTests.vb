''' <summary>
''' The flag encodings of FrmEditMacroFunc and FrmEditMacroExt, and their decoding in
''' UCFABMacroKey.
''' </summary>
Public Class KeyDialogTests

    ''' <summary>
    ''' Opens the dialog on e and queues one answer that runs setUp on it and clicks OK. It returns
    ''' the same e, so the assertions read whatever the dialog wrote back into the entry it was
    ''' given.
    ''' </summary>
    Private Shared Function EditFunc(e As CFormatAB.CScanCodeEntry, setUp As Action(Of FrmEditMacroFunc)) As CFormatAB.CScanCodeEntry
        Dim d As New FrmEditMacroFunc With {.ScanCodeEntry = e}
        Answer(Sub(x)
                   setUp(d)
                   d.btnOK.PerformClick()
               End Sub)
        ' ShowDialog blocks until the UI module's timer finds this modal form and runs the queued
        ' answer, so Answer has to be called before this line.
        d.ShowDialog()
        Return e
    End Function

    Private Shared Sub EditExt(entries() As CFormatAB.CScanCodeEntry, setUp As Action(Of FrmEditMacroExt))
        Dim d As New FrmEditMacroExt
        ' The assertions read their results from entries itself after OK, so the dialog writes
        ' into the entries copied here, starting at index 0.
        entries.CopyTo(d.ScanCodeEntry, 0)
        Answer(Sub(x)
                   setUp(d)
                   d.btnOK.PerformClick()
               End Sub)
        d.ShowDialog()
    End Sub

    <Fact>
    Public Sub EditMacroFuncEncodesEachKindInTheFlag()
        ' A macro counts up to its last key, an empty slot in the middle included.
        Dim e = EditFunc(New CFormatAB.CScanCodeEntry, Sub(d)
                                                          d.rbMacroKey.Checked = True
                                                          d.cboMacroType.SelectedIndex = 1
                                                          d.cboKey0.SelectedIndex = 3
                                                          d.cboKey2.SelectedIndex = 7
                                                      End Sub)
        ' The three keys land in USBCode1, USBCode0 and PS2Set1Code in that order, and the empty
        ' middle key 1 gives 0 in USBCode0.
        Assert.Equal(New Byte() {&H93, 3, 0, 7}, New Byte() {e.Flag, e.USBCode1, e.USBCode0, e.PS2Set1Code})

        ' USBCode1 starts as &HFF but comes back as &H41, so the function-key encoding replaces
        ' the old byte instead of merging into it.
        e = EditFunc(New CFormatAB.CScanCodeEntry With {.USBCode1 = &HFF}, Sub(d)
                                                                               d.rbFunctionKey.Checked = True
                                                                               d.chkMake0.Checked = True
                                                                               d.chkBreak2.Checked = True
                                                                               d.cboFunc0.SelectedIndex = 9
                                                                               d.cboFunc0Param.SelectedIndex = 3
                                                                               d.cboFunc2.SelectedIndex = 10
                                                                           End Sub)
        ' The two function indices go to USBCode0 (9) and PS2Set2Code (10), and the parameter of
        ' function 0 goes to PS2Set1Code (3).
        Assert.Equal(New Byte() {&H40, &H41, 9, 3, 10}, New Byte() {e.Flag, e.USBCode1, e.USBCode0, e.PS2Set1Code, e.PS2Set2Code})

        ' The stale 9 in PS2Set1Code must come back as 0 once the entry becomes a NumLock shift.
        e = EditFunc(New CFormatAB.CScanCodeEntry With {.PS2Set1Code = 9}, Sub(d)
                                                                               d.rbNumlockShift.Checked = True
                                                                               d.cboNumlockShiftOffKey.SelectedIndex = 4
                                                                               d.cboNumlockShiftOnKey.SelectedIndex = 5
                                                                           End Sub)
        Assert.Equal(New Byte() {&HC0, 4, 5, 0}, New Byte() {e.Flag, e.USBCode1, e.USBCode0, e.PS2Set1Code})

        ' Page C keeps the high code's low nibble under its page bits.
        e = EditFunc(New CFormatAB.CScanCodeEntry With {.Flag = &H80}, Sub(d)
                                                                           d.rbNormalKey.Checked = True
                                                                           d.rbPageC.Checked = True
                                                                           d.numUSBCodeHigh.Value = &H1A
                                                                           d.numUSBCodeLow.Value = &H22
                                                                           d.chkPS2Set3E0.Checked = True
                                                                           d.chkPS2Set12E0.Checked = True
                                                                       End Sub)
        ' The old &H80 flag does not carry over, and the high code &H1A is stored as &H8A: page
        ' bits &H80 over its low nibble &HA.
        Assert.Equal(New Byte() {&H28, &H8A, &H22}, New Byte() {e.Flag, e.USBCode1, e.USBCode0})
    End Sub

    <Fact>
    Public Sub EditMacroFuncShowsTheStoredEntry()
        ' Filled from inside setUp while the dialog is still open; CInt(True) is -1 in VB, so each
        ' checked box shows as -1.
        Dim shown As Integer() = Nothing
        EditFunc(New CFormatAB.CScanCodeEntry With {.Flag = &H40, .USBCode1 = &H14, .USBCode0 = 11, .PS2Set3Code = 200},
                 Sub(d) shown = {CInt(d.rbFunctionKey.Checked), CInt(d.chkMake2.Checked), CInt(d.chkBreak0.Checked), d.cboFunc0.SelectedIndex, d.cboFunc2Param.SelectedIndex})
        ' cboFunc0 shows USBCode0 (11) and cboFunc2Param shows PS2Set3Code (200), while the two
        ' checkboxes come from USBCode1 &H14.
        Assert.Equal({-1, -1, -1, 11, 200}, shown)

        ' A macro that FrmEditMacroExt stored as Sequential at Release keeps its type.
        Dim e = EditFunc(New CFormatAB.CScanCodeEntry With {.Flag = &HA1, .USBCode1 = 4}, Sub(d) shown = {d.cboMacroType.SelectedIndex})
        Assert.Equal({2}, shown)
        ' Clicking OK without changes writes &HA1 back unchanged rather than re-encoding the macro
        ' type.
        Assert.Equal(&HA1, e.Flag)
    End Sub

    <Fact>
    Public Sub EditMacroExtRoundsTheCountToWholeEntries()
        Dim entries = Enumerable.Range(0, 5).Select(Function(i) New CFormatAB.CScanCodeEntry).ToArray()
        ' The &H55 flag is a marker: it must survive, to show that entry 4 lies beyond the rounded
        ' count.
        entries(4).Flag = &H55
        EditExt(entries, Sub(d)
                             d.cboMacroType.SelectedIndex = 2
                             ' Only key 20 is set, so it alone decides the count.
                             d.cboKey20.SelectedIndex = 7
                         End Sub)
        ' The last key is the 21st, which rounds to 13: entries 1 to 3 are written, 4 is not.
        Assert.Equal(&HA0 + 13, entries(0).Flag)
        ' Key 20 is stored in PS2Set1Code of entry 3.
        Assert.Equal(7, entries(3).PS2Set1Code)
        Assert.Equal(&H55, entries(4).Flag)

        Dim shown = -1
        ' Reopening the dialog on the same entries must read key 20 back from where it was
        ' written.
        EditExt(entries, Sub(d) shown = d.cboKey20.SelectedIndex)
        Assert.Equal(7, shown)

        ' Without entry 1 its keys are disabled and the stored count is clamped to entry 0.
        entries(0).PS2Set3Code = 9
        Dim enabled = True
        ' The array holds only entry 0 and a Nothing, so the dialog has nothing to load for entry
        ' 1.
        EditExt({entries(0), Nothing}, Sub(d) enabled = d.cboKey5.Enabled)
        Assert.False(enabled)
        ' The stored &HA0 + 13 is written back as &HA5, its count clamped to what entry 0 can
        ' hold.
        Assert.Equal(&HA5, entries(0).Flag)
    End Sub

    <Fact>
    Public Sub MacroKeyRowsDecodeTheFlag()
        ' UCFABMacroKey reads the shared FormatABG, so a fresh CFormatAB gives every row a clean
        ' table.
        FormatABG = New CFormatAB
        Dim t = FormatABG.ScanCodeTable
        ' Only row 10 gets this flag, yet rows 11 and 12 must load as continuation rows of its
        ' macro.
        t(10).Flag = &H8C
        t(13).Flag = &H40
        t(13).USBCode0 = 9
        t(14).Flag = &H29
        t(14).USBCode1 = &H47
        t(14).USBCode0 = &H1A
        t(14).PS2Set1Code = &H12
        t(14).PS2Set3Code = &H34
        Dim row As New UCFABMacroKey
        ' One row control is reused: LoadData reads the table row named by Tag.
        For Each tag In {"11", "12"}
            row.Tag = tag
            row.LoadData()
            Assert.Equal(UCFABMacroKey.eKeyType.ExtMacroCont, row.KeyType)
        Next
        row.Tag = "13"
        row.LoadData()
        Assert.Equal(UCFABMacroKey.eKeyType.FunctionKey, row.KeyType)
        ' Function index 9 in USBCode0 is shown as the name LFn.
        Assert.Equal("LFn", row.lblFunc0.Text)
        row.Tag = "14"
        row.LoadData()
        ' USBCode1 &H47 splits into page bits 01, shown as Pg1, and nibble 7, which comes before
        ' the low byte &H1A.
        Assert.Equal({"29", "Pg1 - 71A", "E0 12", "E0 34"}, {row.lblNormalControl.Text, row.lblUSBCode.Text, row.lblPS2Set1Code.Text, row.lblPS2Set3Code.Text})
        Assert.Equal(UCFABMacroKey.eKeyType.NormalKey, row.KeyType)

        ' Page bits 11 name no page, and a low byte below &H10 keeps its leading zero, on every reload.
        t(15).USBCode1 = &HC1
        t(15).USBCode0 = 5
        row.Tag = "15"
        row.LoadData()
        ' A second LoadData must rebuild the labels from scratch, not add to them.
        row.LoadData()
        ' Page bits 11 show as Unknown, and the low byte 5 is padded to 05 after the nibble 1.
        Assert.Equal("Unknown - 105", row.lblUSBCode.Text)
    End Sub
End Class
