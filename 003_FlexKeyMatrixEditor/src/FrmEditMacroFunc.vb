''' <summary>
''' Edits one scan-code entry in place. Load fills the macro and function combo boxes from the
''' FormatABG name tables, reads the top two bits of Flag to pick one of three modes (macro,
''' function, normal), and loads that mode's controls. When the form closes with OK, the close
''' handler encodes the checked mode's controls back into the same entry. The three radio buttons
''' switch which of three stacked panels is visible. The caller must assign ScanCodeEntry before
''' showing the form; if it is Nothing, Load cancels and closes the form, and the close handler
''' writes nothing.
''' </summary>
Public Class FrmEditMacroFunc
    ''' <summary>
    ''' The caller's entry object is read in Load and overwritten in FormClosed, so the caller sees
    ''' the edits without any copy being returned.
    ''' </summary>
    Public ScanCodeEntry As CFormatAB.CScanCodeEntry

    ''' <summary>
    ''' Writes only on OK; on Cancel the entry keeps every value it had when the form opened.
    ''' </summary>
    Private Sub FrmEditMacroFunc_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If ScanCodeEntry Is Nothing Then
            Return
        End If

        If DialogResult = Windows.Forms.DialogResult.OK Then
            If rbMacroKey.Checked Then
                ' Load sorts entries by Flag And &HC0, so 0x85 reads back as 0x80 (macro) and its
                ' low bits 0x05 are never decoded.
                ScanCodeEntry.Flag = &H85  '0x80 for Macro Key code
                ' A combo index is stored directly as the code byte. The cboKey0→USBCode1 and
                ' cboKey1→USBCode0 order must stay mirrored with the reads in Load.
                ScanCodeEntry.USBCode1 = cboKey0.SelectedIndex
                ScanCodeEntry.USBCode0 = cboKey1.SelectedIndex
                ScanCodeEntry.PS2Set1Code = cboKey2.SelectedIndex
                ScanCodeEntry.PS2Set2Code = cboKey3.SelectedIndex
                ScanCodeEntry.PS2Set3Code = cboKey4.SelectedIndex
            End If

            If rbFunctionKey.Checked Then
                ' Flag And &HC0 gives 0x40 here, which Load decodes as function mode.
                ScanCodeEntry.Flag = &H40  '0x40 for Function Key code
                ' USBCode1 is cleared and then rebuilt as a bitmask: make flags in bits 0–3 and
                ' break flags in bits 4–7. For example, chkMake0 plus chkBreak1 gives 0x01 Or 0x20
                ' = 0x21.
                ScanCodeEntry.USBCode1 = 0

                If chkMake0.Checked Then
                    ScanCodeEntry.USBCode1 = ScanCodeEntry.USBCode1 Or &H1
                End If

                If chkMake1.Checked Then
                    ScanCodeEntry.USBCode1 = ScanCodeEntry.USBCode1 Or &H2
                End If

                If chkMake2.Checked Then
                    ScanCodeEntry.USBCode1 = ScanCodeEntry.USBCode1 Or &H4
                End If

                If chkMake3.Checked Then
                    ScanCodeEntry.USBCode1 = ScanCodeEntry.USBCode1 Or &H8
                End If

                If chkBreak0.Checked Then
                    ScanCodeEntry.USBCode1 = ScanCodeEntry.USBCode1 Or &H10
                End If

                If chkBreak1.Checked Then
                    ScanCodeEntry.USBCode1 = ScanCodeEntry.USBCode1 Or &H20
                End If

                If chkBreak2.Checked Then
                    ScanCodeEntry.USBCode1 = ScanCodeEntry.USBCode1 Or &H40
                End If

                If chkBreak3.Checked Then
                    ScanCodeEntry.USBCode1 = ScanCodeEntry.USBCode1 Or &H80
                End If

                ' These four bytes are positions in SKFuncName, matching how Load fills the
                ' cboFunc lists.
                ScanCodeEntry.USBCode0 = cboFunc0.SelectedIndex
                ScanCodeEntry.PS2Set1Code = cboFunc1.SelectedIndex
                ScanCodeEntry.PS2Set2Code = cboFunc2.SelectedIndex
                ScanCodeEntry.PS2Set3Code = cboFunc3.SelectedIndex
            End If

            If rbNormalKey.Checked Then
                ScanCodeEntry.Flag = &H0  '0x00 for Normal Key code
                ' The flag bits below are ORed onto 0. USBCode1 stays 0 if no page radio button is
                ' checked.
                ScanCodeEntry.USBCode1 = &H0

                If chkPS2Set3E0.Checked Then
                    ' Both top bits are set here. In Load, 0xC0 And 0xC0 is neither 0x40 nor 0x80,
                    ' so the entry still decodes as normal, and Flag And &H40 restores this
                    ' checkbox.
                    ScanCodeEntry.Flag = ScanCodeEntry.Flag Or &HC0
                End If

                If chkPS2Set12E0.Checked Then
                    ScanCodeEntry.Flag = ScanCodeEntry.Flag Or &H8
                End If

                If chkPS2Set12NotTypematic.Checked Then
                    ScanCodeEntry.Flag = ScanCodeEntry.Flag Or &H4
                End If

                If chkPS2Set12ShiftNumlock.Checked Then
                    ScanCodeEntry.Flag = ScanCodeEntry.Flag Or &H1
                End If


                ' The top two bits of USBCode1 hold the USB page: 0x40 for page 1, 0x00 for page
                ' 7, 0x80 for page C. The low six bits come from hexUSBCodeHigh; for example, page
                ' C with 0x02 gives 0x82. Load reads back only the low six bits (And &H3F).
                If rbPage1.Checked Then
                    ScanCodeEntry.USBCode1 = &H40 Or CType(hexUSBCodeHigh.Value, Byte)
                End If

                If rbPage7.Checked Then
                    ScanCodeEntry.USBCode1 = CType(hexUSBCodeHigh.Value, Byte)
                End If

                If rbPageC.Checked Then
                    ScanCodeEntry.USBCode1 = &H80 Or CType(hexUSBCodeHigh.Value, Byte)
                End If

                ScanCodeEntry.USBCode0 = CType(hexUSBCodeLow.Value, Byte)
                ScanCodeEntry.PS2Set1Code = CType(hexPS2Set1.Value, Byte)
                ScanCodeEntry.PS2Set2Code = CType(hexPS2Set2.Value, Byte)
                ScanCodeEntry.PS2Set3Code = CType(hexPS2Set3.Value, Byte)
            End If

        End If
    End Sub

    Private Sub FrmEditMacroFunc_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Moves the other two panels onto pnlMacro's position so that whichever panel is visible
        ' appears in the same place.
        pnlFunction.Left = pnlMacro.Left
        pnlFunction.Top = pnlMacro.Top
        pnlNormal.Left = pnlMacro.Left
        pnlNormal.Top = pnlMacro.Top

        ' BeginUpdate holds off repainting while hundreds of items may be added, until EndUpdate
        ' below.
        cboKey0.BeginUpdate()
        cboKey1.BeginUpdate()
        cboKey2.BeginUpdate()
        cboKey3.BeginUpdate()
        cboKey4.BeginUpdate()

        ' An item is added for every table index, with placeholder text for Nothing entries, so an
        ' item's index always equals its table index. That is what lets SelectedIndex serve as the
        ' stored code byte. For example, a Nothing at ii = 10 shows as "SKKeyA".
        For ii = 0 To FormatABG.SKKeyName.Length - 1
            If FormatABG.SKKeyName(ii) IsNot Nothing Then
                cboKey0.Items.Add(FormatABG.SKKeyName(ii))
                cboKey1.Items.Add(FormatABG.SKKeyName(ii))
                cboKey2.Items.Add(FormatABG.SKKeyName(ii))
                cboKey3.Items.Add(FormatABG.SKKeyName(ii))
                cboKey4.Items.Add(FormatABG.SKKeyName(ii))
            Else
                cboKey0.Items.Add("SKKey" & Hex(ii))
                cboKey1.Items.Add("SKKey" & Hex(ii))
                cboKey2.Items.Add("SKKey" & Hex(ii))
                cboKey3.Items.Add("SKKey" & Hex(ii))
                cboKey4.Items.Add("SKKey" & Hex(ii))
            End If
        Next

        ' Index 0 is selected by default, so a mode that was not loaded still yields a valid byte
        ' when saved.
        cboKey0.SelectedIndex = 0
        cboKey1.SelectedIndex = 0
        cboKey2.SelectedIndex = 0
        cboKey3.SelectedIndex = 0
        cboKey4.SelectedIndex = 0

        cboKey0.EndUpdate()
        cboKey1.EndUpdate()
        cboKey2.EndUpdate()
        cboKey3.EndUpdate()
        cboKey4.EndUpdate()

        cboFunc0.BeginUpdate()
        cboFunc1.BeginUpdate()
        cboFunc2.BeginUpdate()
        cboFunc3.BeginUpdate()

        ' Filled the same way as the key lists, so cboFunc indices equal SKFuncName positions.
        For ii = 0 To FormatABG.SKFuncName.Length - 1
            If FormatABG.SKFuncName(ii) IsNot Nothing Then
                cboFunc0.Items.Add(FormatABG.SKFuncName(ii))
                cboFunc1.Items.Add(FormatABG.SKFuncName(ii))
                cboFunc2.Items.Add(FormatABG.SKFuncName(ii))
                cboFunc3.Items.Add(FormatABG.SKFuncName(ii))
            Else
                cboFunc0.Items.Add("null" & Hex(ii))
                cboFunc1.Items.Add("null" & Hex(ii))
                cboFunc2.Items.Add("null" & Hex(ii))
                cboFunc3.Items.Add("null" & Hex(ii))
            End If
        Next

        cboFunc0.SelectedIndex = 0
        cboFunc1.SelectedIndex = 0
        cboFunc2.SelectedIndex = 0
        cboFunc3.SelectedIndex = 0

        cboFunc0.EndUpdate()
        cboFunc1.EndUpdate()
        cboFunc2.EndUpdate()
        cboFunc3.EndUpdate()

        If ScanCodeEntry Is Nothing Then
            ' Setting Cancel before Close makes FormClosed skip the write; its own Nothing check
            ' also returns early.
            DialogResult = Windows.Forms.DialogResult.Cancel
            Close()
        Else

            ' The mode comes from the top two bits of Flag: 0x40 means function, 0x80 means macro,
            ' and anything else (0x00 or 0xC0) means normal.
            If (ScanCodeEntry.Flag And &HC0) = &H40 Then
                rbFunctionKey.Checked = True

                chkMake0.Checked = ((ScanCodeEntry.USBCode1 And &H1) = &H1)
                chkMake1.Checked = ((ScanCodeEntry.USBCode1 And &H2) = &H2)
                chkMake2.Checked = ((ScanCodeEntry.USBCode1 And &H4) = &H4)
                chkMake3.Checked = ((ScanCodeEntry.USBCode1 And &H8) = &H8)

                chkBreak0.Checked = ((ScanCodeEntry.USBCode1 And &H10) = &H10)
                chkBreak1.Checked = ((ScanCodeEntry.USBCode1 And &H20) = &H20)
                chkBreak2.Checked = ((ScanCodeEntry.USBCode1 And &H40) = &H40)
                chkBreak3.Checked = ((ScanCodeEntry.USBCode1 And &H80) = &H80)

                ' A stored byte must be less than the item count, or setting SelectedIndex throws
                ' ArgumentOutOfRangeException.
                cboFunc0.SelectedIndex = ScanCodeEntry.USBCode0
                cboFunc1.SelectedIndex = ScanCodeEntry.PS2Set1Code
                cboFunc2.SelectedIndex = ScanCodeEntry.PS2Set2Code
                cboFunc3.SelectedIndex = ScanCodeEntry.PS2Set3Code

            ElseIf (ScanCodeEntry.Flag And &HC0) = &H80 Then
                rbMacroKey.Checked = True
                cboKey0.SelectedIndex = ScanCodeEntry.USBCode1
                cboKey1.SelectedIndex = ScanCodeEntry.USBCode0
                cboKey2.SelectedIndex = ScanCodeEntry.PS2Set1Code
                cboKey3.SelectedIndex = ScanCodeEntry.PS2Set2Code
                cboKey4.SelectedIndex = ScanCodeEntry.PS2Set3Code

            Else
                rbNormalKey.Checked = True
                ' The result of And is an integer, and VB treats any nonzero value as True; for
                ' example, 0xC8 And &H40 = 0x40 gives True.
                If (ScanCodeEntry.Flag And &H40) Then
                    chkPS2Set3E0.Checked = True
                Else
                    chkPS2Set3E0.Checked = False
                End If

                If (ScanCodeEntry.Flag And &H8) Then
                    chkPS2Set12E0.Checked = True
                Else
                    chkPS2Set12E0.Checked = False
                End If

                If (ScanCodeEntry.Flag And &H4) Then
                    chkPS2Set12NotTypematic.Checked = True
                Else
                    chkPS2Set12NotTypematic.Checked = False
                End If

                If (ScanCodeEntry.Flag And &H1) Then
                    chkPS2Set12ShiftNumlock.Checked = True
                Else
                    chkPS2Set12ShiftNumlock.Checked = False
                End If

                ' Only the page bits are tested. The value 0xC0 matches no case, so no page radio
                ' button is set by this step.
                Select Case ScanCodeEntry.USBCode1 And &HC0
                    Case &H40
                        rbPage1.Checked = True
                    Case &H80
                        rbPageC.Checked = True
                    Case &H0
                        rbPage7.Checked = True
                End Select

                ' The page bits are masked off here and rebuilt from the radio buttons when the
                ' form is saved.
                hexUSBCodeHigh.Value = ScanCodeEntry.USBCode1 And &H3F
                hexUSBCodeLow.Value = ScanCodeEntry.USBCode0

                hexPS2Set1.Value = ScanCodeEntry.PS2Set1Code
                hexPS2Set2.Value = ScanCodeEntry.PS2Set2Code
                hexPS2Set3.Value = ScanCodeEntry.PS2Set3Code

            End If
        End If

        ' Called directly because CheckedChanged fires only on a change. If rbMacroKey was already
        ' checked, its panel would otherwise not be shown; the call does nothing when another mode
        ' is checked.
        rbMacroKey_CheckedChanged(sender, e)

    End Sub

    ''' <summary>
    ''' Each handler acts only when its button becomes checked. Unchecking is ignored because the
    ''' newly checked button's handler sets all three panels.
    ''' </summary>
    Private Sub rbMacroKey_CheckedChanged(sender As Object, e As EventArgs) Handles rbMacroKey.CheckedChanged
        If rbMacroKey.Checked Then
            pnlMacro.Visible = True
            pnlFunction.Visible = False
            pnlNormal.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Shows only the function panel, the one FormClosed reads when rbFunctionKey is checked.
    ''' </summary>
    Private Sub rbFunctionKey_CheckedChanged(sender As Object, e As EventArgs) Handles rbFunctionKey.CheckedChanged
        If rbFunctionKey.Checked Then
            pnlMacro.Visible = False
            pnlFunction.Visible = True
            pnlNormal.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Shows only the normal-key panel with the flag checkboxes, page buttons and hex code fields.
    ''' </summary>
    Private Sub rbNormalKey_CheckedChanged(sender As Object, e As EventArgs) Handles rbNormalKey.CheckedChanged
        If rbNormalKey.Checked Then
            pnlMacro.Visible = False
            pnlFunction.Visible = False
            pnlNormal.Visible = True
        End If
    End Sub
End Class
