''' <summary>
''' Edits one key-table entry in a dialog, in one of four modes chosen by radio buttons: macro,
''' function, numlock-shift or normal key. The caller sets ScanCodeEntry before showing the form.
''' Load fills the combo boxes, reads the top two bits of Flag to pick the mode, and copies the
''' entry's fields into that mode's controls; the CheckedChanged handlers then show only the
''' matching panel. FormClosed encodes the controls back into the same entry only when the dialog
''' result is OK, so cancelling leaves it untouched. The same five code fields (USBCode1, USBCode0,
''' PS2Set1Code, PS2Set2Code, PS2Set3Code) carry different meanings in each mode.
''' </summary>
Public Class FrmEditMacroFunc
    ''' <summary>
    ''' Entry shared with the caller and edited in place; when it is Nothing, Load cancels and
    ''' closes the form and FormClosed writes nothing.
    ''' </summary>
    Public ScanCodeEntry As CFormatAB.CScanCodeEntry

    Private Sub FrmEditMacroFunc_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim x As Integer

        If ScanCodeEntry Is Nothing Then Exit Sub

        ' Only one mode radio button can be checked, so only one of the four blocks below rewrites
        ' the entry; each block assigns Flag afresh, which clears bits left from the previous
        ' mode.
        If Me.DialogResult = Windows.Forms.DialogResult.OK Then
            '---------------------------
            ' Macro key
            '---------------------------
            If rbMacroKey.Checked = True Then
                ' Combo index equals the key code because Load adds one item per code in order;
                ' the five slots map to the code fields in the same order Load reads them back.
                ScanCodeEntry.USBCode1 = cboKey0.SelectedIndex
                ScanCodeEntry.USBCode0 = cboKey1.SelectedIndex
                ScanCodeEntry.PS2Set1Code = cboKey2.SelectedIndex
                ScanCodeEntry.PS2Set2Code = cboKey3.SelectedIndex
                ScanCodeEntry.PS2Set3Code = cboKey4.SelectedIndex
                ' x is the key count up to the last non-empty slot, found by checking backward
                ' from the fifth slot until a nonzero code appears. Example: codes 4, 7, 0, 0, 0
                ' give x = 2; a zero between keys still counts, so 4, 0, 9, 0, 0 gives x = 3.
                x = 5
                If ScanCodeEntry.PS2Set3Code = 0 Then
                    x = 4
                    If ScanCodeEntry.PS2Set2Code = 0 Then
                        x = 3
                        If ScanCodeEntry.PS2Set1Code = 0 Then
                            x = 2
                            If ScanCodeEntry.USBCode0 = 0 Then
                                x = 1
                                If ScanCodeEntry.USBCode1 = 0 Then
                                    x = 0
                                End If
                            End If
                        End If
                    End If
                End If

                ' Bit 0x80 marks a macro, bits 0x10 or 0x20 choose the macro type and the low bits
                ' hold the key count; sequential at press with three keys gives 128 + 16 + 3 = 147
                ' (0x93). An index outside 0-2 leaves Flag unchanged.
                Select Case cboMacroType.SelectedIndex
                    Case 0
                        'All keys break/make
                        ScanCodeEntry.Flag = 128 + x
                    Case 1
                        'Sequential at Press
                        ScanCodeEntry.Flag = 128 + &H10 + x
                    Case 2
                        'Sequential at Release
                        ScanCodeEntry.Flag = 128 + &H20 + x
                End Select



            End If
            '---------------------------
            ' Function key
            '---------------------------
            If rbFunctionKey.Checked = True Then
                ' Flag 0x40 marks a function key; USBCode1 is cleared first so that only the
                ' checked make/break boxes remain as bits, the same four bits Load decodes.
                ScanCodeEntry.Flag = 64
                ScanCodeEntry.USBCode1 = 0
                If chkMake0.Checked = True Then ScanCodeEntry.USBCode1 = ScanCodeEntry.USBCode1 Or &H1
                If chkMake2.Checked = True Then ScanCodeEntry.USBCode1 = ScanCodeEntry.USBCode1 Or &H4
                If chkBreak0.Checked = True Then ScanCodeEntry.USBCode1 = ScanCodeEntry.USBCode1 Or &H10
                If chkBreak2.Checked = True Then ScanCodeEntry.USBCode1 = ScanCodeEntry.USBCode1 Or &H40
                ' The two functions and their 0-255 parameters fill the remaining four fields; a
                ' parameter is stored even while its combo is hidden.
                ScanCodeEntry.USBCode0 = cboFunc0.SelectedIndex
                ScanCodeEntry.PS2Set1Code = cboFunc0Param.SelectedIndex
                ScanCodeEntry.PS2Set2Code = cboFunc2.SelectedIndex
                ScanCodeEntry.PS2Set3Code = cboFunc2Param.SelectedIndex

            End If
            '---------------------------
            ' Numlock-shift key
            '---------------------------
            If rbNumlockShift.Checked = True Then
                ' Both top bits set marks numlock-shift; only the two key codes are used, so the
                ' PS/2 fields are zeroed.
                ScanCodeEntry.Flag = &HC0 'c0h
                ScanCodeEntry.USBCode1 = cboNumlockShiftOffKey.SelectedIndex
                ScanCodeEntry.USBCode0 = cboNumlockShiftOnKey.SelectedIndex
                ScanCodeEntry.PS2Set1Code = 0
                ScanCodeEntry.PS2Set2Code = 0
                ScanCodeEntry.PS2Set3Code = 0
            End If
            '---------------------------
            ' Normal key
            '---------------------------
            If rbNormalKey.Checked = True Then
                ' Flag starts at 0, so the top bits 00 mark a normal key; the checkboxes then OR
                ' in 0x20, 0x08, 0x04 and 0x01, the same bits Load tests.
                ScanCodeEntry.Flag = 0
                ScanCodeEntry.USBCode1 = 0
                If chkPS2Set3E0.Checked = True Then ScanCodeEntry.Flag = ScanCodeEntry.Flag Or &H20
                If chkPS2Set12E0.Checked = True Then ScanCodeEntry.Flag = ScanCodeEntry.Flag Or &H8
                If chkPS2Set12NotTypematic.Checked = True Then ScanCodeEntry.Flag = ScanCodeEntry.Flag Or &H4
                If chkPS2Set12ShiftNumlock.Checked = True Then ScanCodeEntry.Flag = ScanCodeEntry.Flag Or &H1

                ' Keeps only the low nibble (0-15) of the high USB byte and writes it back to the
                ' control, so it cannot spill into the page bits ORed in below. Example: 0x23
                ' becomes 3.
                numUSBCodeHigh.Value = Convert.ToInt64(numUSBCodeHigh.Value) And &HF

                ' The usage page goes in the top bits of USBCode1: page 1 adds 0x40, page C adds
                ' 0x80, page 7 adds nothing. Example: page C with high nibble 2 stores 0x82.
                If rbPage1.Checked = True Then ScanCodeEntry.USBCode1 = &H40 Or Convert.ToInt64(numUSBCodeHigh.Value)
                If rbPage7.Checked = True Then ScanCodeEntry.USBCode1 = Convert.ToByte(numUSBCodeHigh.Value)
                If rbPageC.Checked = True Then ScanCodeEntry.USBCode1 = &H80 Or Convert.ToInt64(numUSBCodeHigh.Value)

                ' Each value must fit a byte (0-255), or Convert.ToByte raises OverflowException.
                ScanCodeEntry.USBCode0 = Convert.ToByte(numUSBCodeLow.Value)

                ScanCodeEntry.PS2Set1Code = Convert.ToByte(numPS2Set1.Value)
                ScanCodeEntry.PS2Set2Code = Convert.ToByte(numPS2Set2.Value)
                ScanCodeEntry.PS2Set3Code = Convert.ToByte(numPS2Set3.Value)

            End If


        End If

    End Sub


    Private Sub FrmEditMacroFunc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer

        ' All panels are moved onto pnlMacro's position so they share one spot and the mode
        ' handlers only switch visibility.
        pnlFunction.Left = pnlMacro.Left
        pnlFunction.Top = pnlMacro.Top
        pnlNormal.Left = pnlMacro.Left
        pnlNormal.Top = pnlMacro.Top
        pnlNumlockShift.Left = pnlMacro.Left
        pnlNumlockShift.Top = pnlMacro.Top


        '-------------------------------
        ' Macro Key
        '-------------------------------
        '  Item
        cboKey0.BeginUpdate()
        cboKey1.BeginUpdate()
        cboKey2.BeginUpdate()
        cboKey3.BeginUpdate()
        cboKey4.BeginUpdate()
        cboNumlockShiftOffKey.BeginUpdate()
        cboNumlockShiftOnKey.BeginUpdate()

        ' One item is added per index of SKKeyName, so the combo index is the key code itself;
        ' gaps get "SKKey" plus the hex index to keep positions aligned. Example: an empty slot 26
        ' appears as SKKey1A.
        For i = 0 To Common.FormatABG.SKKeyName.Length - 1
            If Common.FormatABG.SKKeyName(i) IsNot Nothing Then
                cboKey0.Items.Add(Common.FormatABG.SKKeyName(i))
                cboKey1.Items.Add(Common.FormatABG.SKKeyName(i))
                cboKey2.Items.Add(Common.FormatABG.SKKeyName(i))
                cboKey3.Items.Add(Common.FormatABG.SKKeyName(i))
                cboKey4.Items.Add(Common.FormatABG.SKKeyName(i))
                cboNumlockShiftOffKey.Items.Add(Common.FormatABG.SKKeyName(i))
                cboNumlockShiftOnKey.Items.Add(Common.FormatABG.SKKeyName(i))
            Else
                cboKey0.Items.Add("SKKey" & Hex(i))
                cboKey1.Items.Add("SKKey" & Hex(i))
                cboKey2.Items.Add("SKKey" & Hex(i))
                cboKey3.Items.Add("SKKey" & Hex(i))
                cboKey4.Items.Add("SKKey" & Hex(i))
                cboNumlockShiftOffKey.Items.Add("SKKey" & Hex(i))
                cboNumlockShiftOnKey.Items.Add("SKKey" & Hex(i))
            End If
        Next


        ' Defaults cover the modes the stored entry does not use; the decoding below overwrites
        ' them for the current mode.
        cboMacroType.SelectedIndex = 0
        cboKey0.SelectedIndex = 0
        cboKey1.SelectedIndex = 0
        cboKey2.SelectedIndex = 0
        cboKey3.SelectedIndex = 0
        cboKey4.SelectedIndex = 0
        cboNumlockShiftOffKey.SelectedIndex = 0
        cboNumlockShiftOnKey.SelectedIndex = 0
        cboKey0.EndUpdate()
        cboKey1.EndUpdate()
        cboKey2.EndUpdate()
        cboKey3.EndUpdate()
        cboKey4.EndUpdate()
        cboNumlockShiftOffKey.EndUpdate()
        cboNumlockShiftOnKey.EndUpdate()

        '-------------------------------
        ' Function Key
        '-------------------------------
        '  Item
        cboFunc0.BeginUpdate()
        cboFunc2.BeginUpdate()
        cboFunc0Param.BeginUpdate()
        cboFunc2Param.BeginUpdate()

        ' Same scheme as the key lists: index equals function code, with "null" plus the hex index
        ' for gaps.
        For i = 0 To Common.FormatABG.SKFuncName.Length - 1
            If Common.FormatABG.SKFuncName(i) IsNot Nothing Then
                cboFunc0.Items.Add(Common.FormatABG.SKFuncName(i))
                cboFunc2.Items.Add(Common.FormatABG.SKFuncName(i))
            Else
                cboFunc0.Items.Add("null" & Hex(i))
                cboFunc2.Items.Add("null" & Hex(i))
            End If
        Next

        cboFunc0.SelectedIndex = 0
        cboFunc2.SelectedIndex = 0

        ' Parameters are a plain 0-255 list, so the selected index equals the byte value.
        For i = 0 To 255
            cboFunc0Param.Items.Add(i.ToString)
            cboFunc2Param.Items.Add(i.ToString)
        Next
        cboFunc0Param.SelectedIndex = 0
        cboFunc2Param.SelectedIndex = 0
        cboFunc0.EndUpdate()
        cboFunc2.EndUpdate()
        cboFunc0Param.EndUpdate()
        cboFunc2Param.EndUpdate()

        '-------------------------------
        ' Normal Key
        '-------------------------------
        rbPage7.Checked = True
        numUSBCodeHigh.Value = 0
        numUSBCodeLow.Value = 0
        numPS2Set1.Value = 0
        numPS2Set2.Value = 0
        numPS2Set3.Value = 0
        chkPS2Set12E0.Checked = False
        chkPS2Set12NotTypematic.Checked = False
        chkPS2Set12ShiftNumlock.Checked = False
        chkPS2Set3E0.Checked = False

        ' With no entry, the form closes at once with Cancel. Otherwise the top two Flag bits pick
        ' the mode: 01 function, 10 macro, 11 numlock-shift, 00 normal, matching the values
        ' FormClosed writes.
        If ScanCodeEntry Is Nothing Then
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
        Else
            '--------------------------------------------
            ' Function Key
            '--------------------------------------------
            If (ScanCodeEntry.Flag And &HC0) = &H40 Then
                '  Function
                rbFunctionKey.Checked = True
                ' Each make/break checkbox mirrors one bit of USBCode1 as FormClosed writes it.
                chkMake0.Checked = ((ScanCodeEntry.USBCode1 And &H1) = &H1)
                chkMake2.Checked = ((ScanCodeEntry.USBCode1 And &H4) = &H4)
                chkBreak0.Checked = ((ScanCodeEntry.USBCode1 And &H10) = &H10)
                chkBreak2.Checked = ((ScanCodeEntry.USBCode1 And &H40) = &H40)
                ' SelectedIndex raises ArgumentOutOfRangeException for a value beyond the list, so
                ' stored codes must lie within SKFuncName's length and 0-255. Setting cboFunc0 and
                ' cboFunc2 fires their handlers, which show or hide the parameter combos.
                cboFunc0Param.SelectedIndex = ScanCodeEntry.PS2Set1Code
                cboFunc2Param.SelectedIndex = ScanCodeEntry.PS2Set3Code
                cboFunc0.SelectedIndex = ScanCodeEntry.USBCode0
                cboFunc2.SelectedIndex = ScanCodeEntry.PS2Set2Code

                '--------------------------------------------
                ' Macro Key
                '--------------------------------------------
            ElseIf (ScanCodeEntry.Flag And &HC0) = &H80 Then
                ' Bits 0x30 give the macro type; 0x30 matches no case and keeps the default index
                ' 0. The key count in the low bits is not read back, because FormClosed recomputes
                ' it from the five slots.
                Select Case ScanCodeEntry.Flag And &H30
                    Case &H0
                        'Make all key at press and Break all key at release
                        cboMacroType.SelectedIndex = 0
                    Case &H10
                        'Sequential macro
                        cboMacroType.SelectedIndex = 1
                    Case &H20
                        'Toggle macro’s on/off
                        cboMacroType.SelectedIndex = 2
                End Select

                ' Checking this radio button raises its CheckedChanged handler, which shows
                ' pnlMacro.
                rbMacroKey.Checked = True
                ' Slot order mirrors FormClosed: USBCode1 first, then USBCode0 and the three PS/2
                ' fields.
                cboKey0.SelectedIndex = CInt(ScanCodeEntry.USBCode1)
                cboKey1.SelectedIndex = CInt(ScanCodeEntry.USBCode0)
                cboKey2.SelectedIndex = CInt(ScanCodeEntry.PS2Set1Code)
                cboKey3.SelectedIndex = CInt(ScanCodeEntry.PS2Set2Code)
                cboKey4.SelectedIndex = CInt(ScanCodeEntry.PS2Set3Code)

                '--------------------------------------------
                ' Numlock-shift Key
                '--------------------------------------------
            ElseIf (ScanCodeEntry.Flag And &HC0) = &HC0 Then

                ' Only USBCode1 and USBCode0 carry the off and on keys; the PS/2 fields are not
                ' shown and are zeroed on save.
                rbNumlockShift.Checked = True
                cboNumlockShiftOffKey.SelectedIndex = CInt(ScanCodeEntry.USBCode1)
                cboNumlockShiftOnKey.SelectedIndex = CInt(ScanCodeEntry.USBCode0)

                '--------------------------------------------
                ' Normal Key
                '--------------------------------------------
            Else
                rbNormalKey.Checked = True
                ' Each checkbox mirrors one Flag bit, the same bit FormClosed ORs in when saving.
                If (ScanCodeEntry.Flag And &H20) <> 0 Then
                    chkPS2Set3E0.Checked = True
                Else
                    chkPS2Set3E0.Checked = False
                End If
                If (ScanCodeEntry.Flag And &H8) <> 0 Then
                    chkPS2Set12E0.Checked = True
                Else
                    chkPS2Set12E0.Checked = False
                End If
                If (ScanCodeEntry.Flag And &H4) <> 0 Then
                    chkPS2Set12NotTypematic.Checked = True
                Else
                    chkPS2Set12NotTypematic.Checked = False
                End If

                If (ScanCodeEntry.Flag And &H1) <> 0 Then
                    chkPS2Set12ShiftNumlock.Checked = True
                Else
                    chkPS2Set12ShiftNumlock.Checked = False
                End If

                ' The page lives in the top two bits of USBCode1; 0xC0 matches no case and leaves
                ' page 7 selected.
                Select Case ScanCodeEntry.USBCode1 And &HC0
                    Case &H40
                        rbPage1.Checked = True
                    Case &H80
                        rbPageC.Checked = True
                    Case &H0
                        rbPage7.Checked = True
                End Select

                ' Only the low nibble of USBCode1 is shown, since the radio buttons hold the page
                ' bits; bits 0x30 are not shown.
                numUSBCodeHigh.Value = ScanCodeEntry.USBCode1 And &HF
                numUSBCodeLow.Value = ScanCodeEntry.USBCode0
                numPS2Set1.Value = ScanCodeEntry.PS2Set1Code
                numPS2Set2.Value = ScanCodeEntry.PS2Set2Code
                numPS2Set3.Value = ScanCodeEntry.PS2Set3Code

            End If
        End If
        ' The handler acts only if rbMacroKey is checked. It covers the case where that radio was
        ' already checked, so its CheckedChanged never fired during load. For the other modes it
        ' does nothing, since their handlers already ran.
        rbMacroKey_CheckedChanged(sender, e)
    End Sub


    Private Sub rbMacroKey_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbMacroKey.CheckedChanged
        ' Each mode handler acts only for the button being checked, because the button being
        ' unchecked also raises CheckedChanged. The checked one shows its panel and hides the
        ' other three.
        If rbMacroKey.Checked = True Then
            pnlMacro.Visible = True
            pnlFunction.Visible = False
            pnlNumlockShift.Visible = False
            pnlNormal.Visible = False
        End If
    End Sub

    Private Sub rbFunctionKey_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbFunctionKey.CheckedChanged
        If rbFunctionKey.Checked = True Then
            pnlMacro.Visible = False
            pnlFunction.Visible = True
            pnlNumlockShift.Visible = False
            pnlNormal.Visible = False
        End If
    End Sub

    Private Sub rbNormalKey_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbNormalKey.CheckedChanged
        If rbNormalKey.Checked = True Then
            pnlMacro.Visible = False
            pnlFunction.Visible = False
            pnlNumlockShift.Visible = False
            pnlNormal.Visible = True
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

    End Sub

    Private Sub rbNumlockShift_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbNumlockShift.CheckedChanged
        If rbNumlockShift.Checked = True Then
            pnlMacro.Visible = False
            pnlFunction.Visible = False
            pnlNumlockShift.Visible = True
            pnlNormal.Visible = False
        End If
    End Sub

    Private Sub cboFunc0_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboFunc0.SelectedIndexChanged
        ' The parameter combo is shown only when the function name contains "#" after its first
        ' character; a leading "#" gives IndexOf 0 and counts as no parameter. The parameter
        ' selection is kept either way and still saved.
        If cboFunc0.SelectedItem.ToString.IndexOf("#") > 0 Then
            cboFunc0Param.Visible = True
        Else
            cboFunc0Param.Visible = False
        End If
    End Sub

    Private Sub cboFunc2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboFunc2.SelectedIndexChanged
        ' Same rule for the second function and its parameter combo.
        If cboFunc2.SelectedItem.ToString.IndexOf("#") > 0 Then
            cboFunc2Param.Visible = True
        Else
            cboFunc2Param.Visible = False
        End If
    End Sub
End Class
