''' <summary>
''' The editing pages of FrmFormatAB: fields, matrices, copy and clear, macro keys.
''' </summary>
Public Class EditingTests

    ''' <summary>
    ''' The file's PWMPowerOnLevel of &amp;H80 shows as a checked auto-key box, so bit 7 of a
    ''' power-on level holds that flag: &amp;H85 saved with the box cleared becomes 5, and 5 saved
    ''' with the box set becomes &amp;H85.
    ''' </summary>
    <Fact>
    Public Sub PageFieldsReachTheSavedFile()
        Dim p = MakeBin(Sub(c) c.SFuncControl.PWMPowerOnLevel = &H80)
        Dim f = StartMain()
        OpenFile(f, p)
        Assert.True(f.chkPWMAutoKeyOn.Checked)
        f.hexMfrData19.Value = &H5A
        f.cboLFnMode.SelectedIndex = 2
        f.cboRFnMode.SelectedIndex = 3
        f.hexPWMPowerOnLevel.Value = &H85
        f.chkPWMAutoKeyOn.Checked = False
        f.hexPWM1_PowerOnLevel.Value = 5
        f.chkPWM1_AutoKeyOn.Checked = True
        f.hexVendorIDH.Value = &H12
        f.hexVendorIDL.Value = &H34
        f.txtSerialNumberString.Text = "SN42"
        f.mnuSave.PerformClick()

        Dim saved = LoadBin(p)
        Assert.Equal(&H5A, saved.Header.MfrData(19))
        Assert.Equal(2, saved.SFuncControl.LFnMode)
        Assert.Equal(3, saved.SFuncControl.RFnMode)
        Assert.Equal(5, saved.SFuncControl.PWMPowerOnLevel)
        Assert.Equal(&H85, saved.SFuncControl.PWM1_PowerOnLevel)
        ' The vendor ID is stored low byte first: &H34 at Extended(19), &H12 at Extended(20).
        Assert.Equal(New Byte() {&H34, &H12}, New Byte() {saved.Extended(19), saved.Extended(20)})
        Assert.Equal("SN42", saved.SerialNumberString)

        ' Reopening splits the saved &H85 back into a checked box and a level of 5.
        OpenFile(f, p)
        Assert.True(f.chkPWM1_AutoKeyOn.Checked)
        Assert.Equal(5, f.hexPWM1_PowerOnLevel.Value)
        Assert.Equal("SN42", f.txtSerialNumberString.Text)
        f.Close()
    End Sub

    ''' <summary>
    ''' Text that is not hex reverts to the last valid text, empty text gives 0, and a set Value is
    ''' shown with two digits.
    ''' </summary>
    <Fact>
    Public Sub HexTextBoxKeepsTheLastValidValue()
        Dim h As New UCHexTextBox
        h.txtInput.Text = "1F"
        Assert.Equal(&H1F, h.Value)
        h.txtInput.Text = "1G"
        Assert.Equal(&H1F, h.Value)
        Assert.Equal("1F", h.txtInput.Text)
        h.txtInput.Text = ""
        Assert.Equal(0, h.Value)
        h.Value = 5
        Assert.Equal("05", h.txtInput.Text)
    End Sub

    <Fact>
    Public Sub AKeyPickedInAMatrixCellIsStoredAtItsTag()
        Dim p = MakeBin(Sub(c) c.Matrix1(&H9F) = 0)
        Dim f = StartMain()
        OpenFile(f, p)
        f.tabFAB.SelectedIndex = 3
        ' A cell is found by its tag, the matrix index written in hex, so "9F" is Matrix1(&H9F).
        Dim picker = Cell(Of UCFABMatrix1Key)(f.tpgMatrix1, "9F")
        ' Focus moves only on a real click here (Xvfb has no window manager), so the entry into
        ' the list and the leaving of it are raised as a click would raise them.
        RaiseFocus(picker.cboKey, "OnEnter")
        picker.cboKey.SelectedIndex = 5
        RaiseFocus(picker.cboKey, "OnLeave")
        ' The picked list index is stored as the key code, 5, which the list shows as "B".
        Assert.Equal(5, FormatABG.Matrix1(&H9F))
        Assert.Equal("B", picker.cboKey.Text)
        f.mnuSave.PerformClick()
        Assert.Equal(5, LoadBin(p).Matrix1(&H9F))
        f.Close()
    End Sub

    ''' <summary>
    ''' Key codes 4, 5 and 6 show as "A", "B" and "C", so the copied 5 at &amp;H9F reads "B" on the
    ''' Matrix3 page.
    ''' </summary>
    <Fact>
    Public Sub CopyAndClearChangeTheMatricesAndTheirPages()
        Dim f = StartMain()
        FormatABG.Matrix0(0) = 4
        FormatABG.Matrix0(&H9F) = 5
        f.tabFAB.SelectedIndex = 2
        f.btnCopyToMatrix1.PerformClick()
        f.btnCopyToMatrix2.PerformClick()
        f.btnCopyToMatrix3.PerformClick()
        Assert.Equal(FormatABG.Matrix0, FormatABG.Matrix1)
        Assert.Equal(FormatABG.Matrix0, FormatABG.Matrix2)
        Assert.Equal(FormatABG.Matrix0, FormatABG.Matrix3)
        Assert.Equal("B", Cell(Of UCFABMatrix3Key)(f.tpgMatrix3, "9F").cboKey.Text)

        FormatABG.Matrix2(1) = 6
        f.tabFAB.SelectedIndex = 4
        ' Copying from Matrix2 to Matrix3 also redraws the Matrix3 page, which now shows "C" for
        ' the 6 at index 1.
        f.btnCopyMatrix2To3.PerformClick()
        Assert.Equal(6, FormatABG.Matrix3(1))
        Assert.Equal("C", Cell(Of UCFABMatrix3Key)(f.tpgMatrix3, "1").cboKey.Text)

        For Each b In {f.btnClearMatrix0, f.btnClearMatrix1, f.btnClearMatrix2, f.btnClearMatrix3}
            ' Each clear button is clicked with its own tab selected, the page that contains it.
            f.tabFAB.SelectedTab = CType(b.Parent, TabPage)
            b.PerformClick()
        Next
        For Each m In {FormatABG.Matrix0, FormatABG.Matrix1, FormatABG.Matrix2, FormatABG.Matrix3}
            Assert.All(m, Sub(v) Assert.Equal(0, v))
        Next
        ' After clearing, a key code of 0 shows as "No Key".
        Assert.Equal("No Key", f.tpgMatrix3.Controls.OfType(Of UCFABMatrix3Key).First().cboKey.Text)
        f.Close()
    End Sub

    ''' <summary>
    ''' The first list goes to USBCode1 and the second to USBCode0, so picks 4 and 5 give {&amp;H82,
    ''' 4, 5}, and lblKey0 shows USBCode1 as "A".
    ''' </summary>
    <Fact>
    Public Sub EditStoresAMacroKeyAndCancelStoresNothing()
        Dim f = StartMain()
        f.tabFAB.SelectedIndex = 6
        Dim row = Cell(Of UCFABMacroKey)(f.tpgMacroKeys0, "250")
        Answer(Sub(d)
                   With CType(d, FrmEditMacroFunc)
                       .rbMacroKey.Checked = True
                       .cboKey0.SelectedIndex = 4
                       .cboKey1.SelectedIndex = 5
                       .btnOK.PerformClick()
                   End With
               End Sub)
        row.btnEdit.PerformClick()
        Dim e = FormatABG.ScanCodeTable(250)
        Assert.Equal(New Byte() {&H82, 4, 5}, New Byte() {e.Flag, e.USBCode1, e.USBCode0})
        Assert.True(row.pnlMacro.Visible)
        Assert.Equal("A", row.lblKey0.Text)

        ' Cancel must leave the entry and the row as they were, even with a normal key chosen in
        ' the dialog.
        Answer(Sub(d)
                   With CType(d, FrmEditMacroFunc)
                       .rbNormalKey.Checked = True
                       .btnCancel.PerformClick()
                   End With
               End Sub)
        row.btnEdit.PerformClick()
        Assert.Equal(&H82, e.Flag)
        Assert.Equal(UCFABMacroKey.eKeyType.MacroKey, row.KeyType)
        f.Close()
    End Sub

    ''' <summary>
    ''' Macro type 1 gives Flag &amp;H98, and key 7 spills into entry 251's USBCode0, so row 251
    ''' becomes a continuation showing "B".
    ''' </summary>
    <Fact>
    Public Sub AnExtendedMacroRunsOverTheFollowingEntriesAndTheirRowsRedraw()
        Dim p = MakeBin(Sub(c) c.ScanCodeTable(250).Flag = 0)
        Dim f = StartMain()
        OpenFile(f, p)
        f.tabFAB.SelectedIndex = 6
        Answer(Sub(d)
                   With CType(d, FrmEditMacroExt)
                       .cboMacroType.SelectedIndex = 1
                       .cboKey0.SelectedIndex = 4
                       .cboKey7.SelectedIndex = 5
                       .btnOK.PerformClick()
                   End With
               End Sub)
        Cell(Of UCFABMacroKey)(f.tpgMacroKeys0, "250").btnExtMacro.PerformClick()
        Assert.Equal(&H98, FormatABG.ScanCodeTable(250).Flag)
        Assert.Equal(5, FormatABG.ScanCodeTable(251).USBCode0)
        Dim nextRow = Cell(Of UCFABMacroKey)(f.tpgMacroKeys0, "251")
        Assert.Equal(UCFABMacroKey.eKeyType.ExtMacroCont, nextRow.KeyType)
        Assert.Equal("B", nextRow.lblKey1.Text)

        ' The extended flag must also reach the saved file, not only the in-memory table.
        f.mnuSave.PerformClick()
        Assert.Equal(&H98, LoadBin(p).ScanCodeTable(250).Flag)
        f.Close()
    End Sub

    ''' <summary>
    ''' Flag &amp;HA2 reads as a release macro, where &amp;H82 reads as a plain "Macro".
    ''' </summary>
    <Fact>
    Public Sub AReleaseMacroRowReadsAsARelease()
        Dim p = MakeBin(Sub(c)
                            c.ScanCodeTable(232).Flag = &HA2
                            c.ScanCodeTable(232).USBCode1 = &H7A
                        End Sub)
        Dim f = StartMain()
        OpenFile(f, p)
        f.tabFAB.SelectedIndex = 6
        Assert.Equal("Macro(@Release)", Cell(Of UCFABMacroKey)(f.tpgMacroKeys0, "232").lblMacro.Text)
        f.Close()
    End Sub

    ''' <summary>
    ''' Flag &amp;H9E turns the four entries after 236, 237 to 240, into continuation rows.
    ''' </summary>
    <Fact>
    Public Sub AFourteenKeyMacroDrawsTheFourEntriesAfterItAsContinuations()
        Dim p = MakeBin(Sub(c) c.ScanCodeTable(236).Flag = &H9E)
        Dim f = StartMain()
        OpenFile(f, p)
        f.tabFAB.SelectedIndex = 6
        For Each tag In {"237", "238", "239", "240"}
            Assert.Equal(UCFABMacroKey.eKeyType.ExtMacroCont, Cell(Of UCFABMacroKey)(f.tpgMacroKeys0, tag).KeyType)
        Next
        f.Close()
    End Sub

    ''' <summary>
    ''' Flag &amp;H87 sends Edit to the extended-macro dialog, and OK without changes keeps both its
    ''' flag and the next entry's &amp;H1C.
    ''' </summary>
    <Fact>
    Public Sub EditOnAnExtendedMakeAllBreakAllMacroKeepsAllItsKeys()
        Dim p = MakeBin(Sub(c)
                            c.ScanCodeTable(247).Flag = &H87
                            c.ScanCodeTable(247).USBCode1 = &H1D
                            c.ScanCodeTable(248) = New CFormatAB.CScanCodeEntry With {.USBCode1 = &H1C}
                        End Sub)
        Dim f = StartMain()
        OpenFile(f, p)
        f.tabFAB.SelectedIndex = 6
        ' The answer callback keeps the dialog it was handed so its type can be checked once the
        ' click returns.
        Dim shown As Form = Nothing
        Answer(Sub(d)
                   shown = d
                   Click("OK")(d)
               End Sub)
        Cell(Of UCFABMacroKey)(f.tpgMacroKeys0, "247").btnEdit.PerformClick()
        Assert.IsType(Of FrmEditMacroExt)(shown)
        Assert.Equal(&H87, FormatABG.ScanCodeTable(247).Flag)
        Assert.Equal(&H1C, FormatABG.ScanCodeTable(248).USBCode1)
        f.Close()
    End Sub

    ''' <summary>
    ''' Switching tabs rebuilds the key names, so the renamed entry 4 is back to "A" and the
    ''' modified flag is cleared.
    ''' </summary>
    <Fact>
    Public Sub ChangingTheTabRegeneratesModifiedKeyNames()
        Dim f = StartMain()
        FormatABG.SKKeyName(4) = "Renamed"
        FormatABG.IsSKKeyModified = True
        f.tabFAB.SelectedIndex = 2
        Assert.Equal("A", FormatABG.SKKeyName(4))
        Assert.False(FormatABG.IsSKKeyModified)
        f.Close()
    End Sub
End Class
