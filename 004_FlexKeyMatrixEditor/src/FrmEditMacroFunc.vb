' A dialog that edits one scan-code entry as a macro key, a function key or a normal key. Load
' reads the top two bits of the entry's Flag to pick the mode, then unpacks the entry's five byte
' fields into that mode's controls. FormClosed packs the controls back into the same fields, but
' only when the dialog ends with OK. The three mode panels are stacked at one spot, and the mode
' radio buttons decide which one shows. The caller must set ScanCodeEntry before showing the
' dialog; without it the dialog cancels itself.
Imports FlexKeyMatrixEditor.CFormatAB
Imports FlexKeyMatrixEditor.Common
Public Class FrmEditMacroFunc
    ''' <summary>
    ''' The entry is edited in place: Load reads from this object and FormClosed writes its results
    ''' back into the same object.
    ''' </summary>
    Public ScanCodeEntry As CScanCodeEntry
    ''' <summary>
    ''' Encodes the chosen mode into Flag and the four code fields, so Load can decode them again
    ''' from Flag's top two bits (0x80 macro, 0x40 function, otherwise normal).
    ''' </summary>
    Private Sub FrmEditMacroFunc_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If Me.ScanCodeEntry Is Nothing Then
            Return
        End If

        ' Any other result, such as Cancel, leaves the entry unchanged.
        If Me.DialogResult = Windows.Forms.DialogResult.OK Then
            If rbMacroKey.Checked Then
                ' Macro slots reuse the byte fields in this order: USBCode1, USBCode0,
                ' PS2Set1Code, PS2Set2Code, PS2Set3Code. Each combo index is stored as the key
                ' number.
                ScanCodeEntry.USBCode1 = Me.cboKey0.SelectedIndex
                ScanCodeEntry.USBCode0 = Me.cboKey1.SelectedIndex
                ScanCodeEntry.PS2Set1Code = Me.cboKey2.SelectedIndex
                ScanCodeEntry.PS2Set2Code = Me.cboKey3.SelectedIndex
                ScanCodeEntry.PS2Set3Code = Me.cboKey4.SelectedIndex
                ' KeyCount is the number of slots that remain after trailing zero slots are
                ' dropped. For keys 5,7,0,0,0 it is 2. For 5,0,7,0,0 it is 3, because a zero in
                ' the middle is still counted.
                Dim KeyCount As Integer = 5
                If ScanCodeEntry.PS2Set3Code = 0 Then
                    KeyCount = 4
                    If ScanCodeEntry.PS2Set2Code = 0 Then
                        KeyCount = 3
                        If ScanCodeEntry.PS2Set1Code = 0 Then
                            KeyCount = 2
                            If ScanCodeEntry.USBCode0 = 0 Then
                                KeyCount = 1
                                If ScanCodeEntry.USBCode1 = 0 Then
                                    KeyCount = 0
                                End If
                            End If
                        End If
                    End If
                End If
                ' Flag is 0x80 plus the type in bits 4–5 (0x00, 0x10 or 0x20) plus KeyCount in the
                ' low bits. For example, Sequential at Press with 2 keys gives 144 + 2 = 146
                ' (0x92).
                Select Case Me.cboMacroType.SelectedIndex
                    Case 0
                        'Make All Break All
                        ScanCodeEntry.Flag = 128 + KeyCount
                    Case 1
                        'Sequential at Press
                        ScanCodeEntry.Flag = 144 + KeyCount
                    Case 2
                        'Sequential at Release
                        ScanCodeEntry.Flag = 160 + KeyCount
                End Select
            End If
            ' Function mode sets Flag to exactly 0x40. USBCode1 becomes a bit mask: the Make boxes
            ' fill bits 0–3 and the Break boxes fill bits 4–7.
            If rbFunctionKey.Checked Then
                ScanCodeEntry.Flag = 64
                ScanCodeEntry.USBCode1 = 0
                ' Example: with Make0 and Break2 checked, USBCode1 = 1 Or 64 = 65.
                If chkMake0.Checked Then
                    ScanCodeEntry.USBCode1 = ScanCodeEntry.USBCode1 Or 1
                End If
                If chkMake1.Checked Then
                    ScanCodeEntry.USBCode1 = ScanCodeEntry.USBCode1 Or 2
                End If
                If chkMake2.Checked Then
                    ScanCodeEntry.USBCode1 = ScanCodeEntry.USBCode1 Or 4
                End If
                If chkMake3.Checked Then
                    ScanCodeEntry.USBCode1 = ScanCodeEntry.USBCode1 Or 8
                End If
                If chkBreak0.Checked Then
                    ScanCodeEntry.USBCode1 = ScanCodeEntry.USBCode1 Or 16
                End If
                If chkBreak1.Checked Then
                    ScanCodeEntry.USBCode1 = ScanCodeEntry.USBCode1 Or 32
                End If
                If chkBreak2.Checked Then
                    ScanCodeEntry.USBCode1 = ScanCodeEntry.USBCode1 Or 64
                End If
                If chkBreak3.Checked Then
                    ScanCodeEntry.USBCode1 = ScanCodeEntry.USBCode1 Or 128
                End If

                ' The other three fields hold the indexes from the four function lists.
                ScanCodeEntry.USBCode0 = Me.cboFunc0.SelectedIndex
                ScanCodeEntry.PS2Set1Code = Me.cboFunc1.SelectedIndex
                ScanCodeEntry.PS2Set2Code = Me.cboFunc2.SelectedIndex
                ScanCodeEntry.PS2Set3Code = Me.cboFunc3.SelectedIndex
            End If
            If rbNormalKey.Checked Then
                ' Normal mode rebuilds Flag and USBCode1 from zero, so no bits from an earlier
                ' mode survive.
                ScanCodeEntry.Flag = 0
                ScanCodeEntry.USBCode1 = 0
                ' This option sets both top bits (0xC0) and not just 0x40, so the Flag cannot be
                ' read as a function key (0x40) or a macro (0x80). Load then tests bit 0x40 alone
                ' to restore it.
                If chkPS2Set3E0.Checked Then
                    ScanCodeEntry.Flag = ScanCodeEntry.Flag Or 192
                End If
                ' The other options are single bits: 8, 4 and 1. For example, E0 with
                ' Shift/Numlock gives Flag 9.
                If chkPS2Set12E0.Checked Then
                    ScanCodeEntry.Flag = ScanCodeEntry.Flag Or 8
                End If
                If chkPS2Set12NotTypematic.Checked Then
                    ScanCodeEntry.Flag = ScanCodeEntry.Flag Or 4
                End If
                If chkPS2Set12ShiftNumlock.Checked Then
                    ScanCodeEntry.Flag = ScanCodeEntry.Flag Or 1
                End If
                ' The top two bits of USBCode1 hold the usage page (0x40 page 1, 0x00 page 7, 0x80
                ' page C), and hexUSBCodeHigh supplies the rest. For example, page C with a high
                ' value of 2 gives 0x82.
                If rbPage1.Checked Then
                    ScanCodeEntry.USBCode1 = 64 Or hexUSBCodeHigh.Value
                End If
                If rbPage7.Checked Then
                    ScanCodeEntry.USBCode1 = hexUSBCodeHigh.Value
                End If
                If rbPageC.Checked Then
                    ScanCodeEntry.USBCode1 = 128 Or hexUSBCodeHigh.Value
                End If
                ScanCodeEntry.USBCode0 = hexUSBCodeLow.Value
                ScanCodeEntry.PS2Set1Code = hexPS2Set1.Value
                ScanCodeEntry.PS2Set2Code = hexPS2Set2.Value
                ScanCodeEntry.PS2Set3Code = hexPS2Set3.Value
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills the pick lists, resets every control to a default, and then decodes ScanCodeEntry over
    ''' those defaults.
    ''' </summary>
    Private Sub FrmEditMacroFunc_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The function and normal panels are moved onto the macro panel's position, so switching
        ' modes only changes which panel is visible.
        Me.pnlFunction.Left = Me.pnlMacro.Left
        Me.pnlFunction.Top = Me.pnlMacro.Top

        Me.pnlNormal.Left = Me.pnlMacro.Left
        Me.pnlNormal.Top = Me.pnlMacro.Top

        Me.cboKey0.BeginUpdate()
        Me.cboKey1.BeginUpdate()
        Me.cboKey2.BeginUpdate()
        Me.cboKey3.BeginUpdate()
        Me.cboKey4.BeginUpdate()
        ' List position equals key number, which is why FormClosed can store SelectedIndex
        ' directly. A null name still takes its slot, shown as "SKKey" plus the hex index, so the
        ' positions stay aligned.
        For i = 0 To FormatABG.SKKeyName.Length - 1
            If FormatABG.SKKeyName(i) Is vbNullString Then
                Me.cboKey0.Items.Add("SKKey" & Hex(i))
                Me.cboKey1.Items.Add("SKKey" & Hex(i))
                Me.cboKey2.Items.Add("SKKey" & Hex(i))
                Me.cboKey3.Items.Add("SKKey" & Hex(i))
                Me.cboKey4.Items.Add("SKKey" & Hex(i))
            Else
                Me.cboKey0.Items.Add(FormatABG.SKKeyName(i))
                Me.cboKey1.Items.Add(FormatABG.SKKeyName(i))
                Me.cboKey2.Items.Add(FormatABG.SKKeyName(i))
                Me.cboKey3.Items.Add(FormatABG.SKKeyName(i))
                Me.cboKey4.Items.Add(FormatABG.SKKeyName(i))
            End If
        Next
        ' These defaults remain in effect whenever the decoding below matches no case.
        Me.cboMacroType.SelectedIndex = 0
        Me.cboKey0.SelectedIndex = 0
        Me.cboKey1.SelectedIndex = 0
        Me.cboKey2.SelectedIndex = 0
        Me.cboKey3.SelectedIndex = 0
        Me.cboKey4.SelectedIndex = 0
        Me.cboKey0.EndUpdate()
        Me.cboKey1.EndUpdate()
        Me.cboKey2.EndUpdate()
        Me.cboKey3.EndUpdate()
        Me.cboKey4.EndUpdate()

        Me.cboFunc0.BeginUpdate()
        Me.cboFunc1.BeginUpdate()
        Me.cboFunc2.BeginUpdate()
        Me.cboFunc3.BeginUpdate()

        ' Built the same way as the key lists, with "null" plus the hex index standing in for null
        ' names.
        For i = 0 To FormatABG.SKFuncName.Length - 1
            If FormatABG.SKFuncName(i) Is vbNullString Then
                Me.cboFunc0.Items.Add("null" & Hex(i))
                Me.cboFunc1.Items.Add("null" & Hex(i))
                Me.cboFunc2.Items.Add("null" & Hex(i))
                Me.cboFunc3.Items.Add("null" & Hex(i))
            Else
                Me.cboFunc0.Items.Add(FormatABG.SKFuncName(i))
                Me.cboFunc1.Items.Add(FormatABG.SKFuncName(i))
                Me.cboFunc2.Items.Add(FormatABG.SKFuncName(i))
                Me.cboFunc3.Items.Add(FormatABG.SKFuncName(i))
            End If
        Next
        Me.cboFunc0.SelectedIndex = 0
        Me.cboFunc1.SelectedIndex = 0
        Me.cboFunc2.SelectedIndex = 0
        Me.cboFunc3.SelectedIndex = 0
        Me.cboFunc0.EndUpdate()
        Me.cboFunc1.EndUpdate()
        Me.cboFunc2.EndUpdate()
        Me.cboFunc3.EndUpdate()

        ' Page 7 is the default, and it stays selected when a normal entry's page bits are 0xC0,
        ' which matches no page case below.
        Me.rbPage7.Checked = True

        hexUSBCodeHigh.Value = 0
        hexUSBCodeLow.Value = 0
        hexPS2Set1.Value = 0
        hexPS2Set2.Value = 0
        hexPS2Set3.Value = 0

        chkPS2Set12E0.Checked = False
        chkPS2Set12NotTypematic.Checked = False
        chkPS2Set12ShiftNumlock.Checked = False
        chkPS2Set3E0.Checked = False
        ' With no entry there is nothing to edit, so the dialog closes as Cancel, and FormClosed
        ' returns early for the same reason.
        If ScanCodeEntry Is Nothing Then
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
        Else
            ' Only the top two bits decide the mode. Both 0x00 and 0xC0 fall through to the
            ' normal-key branch.
            If (ScanCodeEntry.Flag And &HC0) = &H40 Then
                'Function Key
                rbFunctionKey.Checked = True
                ' Each box is restored from the same mask bit that FormClosed sets: the Make boxes
                ' from bits 0–3, the Break boxes from bits 4–7.
                chkMake0.Checked = (ScanCodeEntry.USBCode1 And 1) = 1
                chkMake1.Checked = (ScanCodeEntry.USBCode1 And 2) = 2
                chkMake2.Checked = (ScanCodeEntry.USBCode1 And 4) = 4
                chkMake3.Checked = (ScanCodeEntry.USBCode1 And 8) = 8
                chkBreak0.Checked = (ScanCodeEntry.USBCode1 And 16) = 16
                chkBreak1.Checked = (ScanCodeEntry.USBCode1 And 32) = 32
                chkBreak2.Checked = (ScanCodeEntry.USBCode1 And 64) = 64
                chkBreak3.Checked = (ScanCodeEntry.USBCode1 And 128) = 128
                ' Assigning SelectedIndex outside a list's item range throws, so the stored codes
                ' must be below the length of the name table.
                Me.cboFunc0.SelectedIndex = ScanCodeEntry.USBCode0
                Me.cboFunc1.SelectedIndex = ScanCodeEntry.PS2Set1Code
                Me.cboFunc2.SelectedIndex = ScanCodeEntry.PS2Set2Code
                Me.cboFunc3.SelectedIndex = ScanCodeEntry.PS2Set3Code
            ElseIf (ScanCodeEntry.Flag And &HC0) = &H80 Then
                'Macro Key
                Select Case ScanCodeEntry.Flag And &H30
                    Case 0
                        Me.cboMacroType.SelectedIndex = 0
                    Case 0 + &H10
                        Me.cboMacroType.SelectedIndex = 1
                    Case 0 + &H20
                        Me.cboMacroType.SelectedIndex = 2
                End Select
                ' A type field of 0x30 matches no case and leaves the default type. The low count
                ' bits are not read back, because the five slots are loaded directly.
                rbMacroKey.Checked = True
                Me.cboKey0.SelectedIndex = ScanCodeEntry.USBCode1
                Me.cboKey1.SelectedIndex = ScanCodeEntry.USBCode0
                Me.cboKey2.SelectedIndex = ScanCodeEntry.PS2Set1Code
                Me.cboKey3.SelectedIndex = ScanCodeEntry.PS2Set2Code
                Me.cboKey4.SelectedIndex = ScanCodeEntry.PS2Set3Code
            Else
                ' Testing bit 0x40 alone picks up the 0xC0 pattern that FormClosed writes for the
                ' Set 3 E0 option.
                rbNormalKey.Checked = True
                If (ScanCodeEntry.Flag And &H40) <> 0 Then
                    chkPS2Set3E0.Checked = True
                Else
                    chkPS2Set3E0.Checked = False
                End If
                If (ScanCodeEntry.Flag And 8) <> 0 Then
                    chkPS2Set12E0.Checked = True
                Else
                    chkPS2Set12E0.Checked = False
                End If
                If (ScanCodeEntry.Flag And 4) <> 0 Then
                    chkPS2Set12NotTypematic.Checked = True
                Else
                    chkPS2Set12NotTypematic.Checked = False
                End If
                If (ScanCodeEntry.Flag And 1) <> 0 Then
                    chkPS2Set12ShiftNumlock.Checked = True
                Else
                    chkPS2Set12ShiftNumlock.Checked = False
                End If
                Select Case ScanCodeEntry.USBCode1 And &HC0
                    Case &H40
                        rbPage1.Checked = True
                    Case &H80
                        rbPageC.Checked = True
                    Case 0
                        rbPage7.Checked = True
                End Select
                ' The page bits are masked off here, so the numeric field holds only the low six
                ' bits of USBCode1.
                hexUSBCodeHigh.Value = ScanCodeEntry.USBCode1 And &H3F
                hexUSBCodeLow.Value = ScanCodeEntry.USBCode0
                hexPS2Set1.Value = ScanCodeEntry.PS2Set1Code
                hexPS2Set2.Value = ScanCodeEntry.PS2Set2Code
                hexPS2Set3.Value = ScanCodeEntry.PS2Set3Code
            End If
        End If
        ' Setting the other mode buttons already fires their own handlers. If rbMacroKey was
        ' already checked, though, assigning True raises no change, so this call makes the macro
        ' panel visible in that case.
        rbMacroKey_CheckedChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Each mode handler acts only when its own button becomes checked. The unchecking event of the
    ''' previous button does nothing, so exactly one panel is left visible.
    ''' </summary>
    Private Sub rbMacroKey_CheckedChanged(sender As Object, e As EventArgs) Handles rbMacroKey.CheckedChanged
        If Me.rbMacroKey.Checked Then
            Me.pnlMacro.Visible = True
            Me.pnlFunction.Visible = False
            Me.pnlNormal.Visible = False
        End If
    End Sub

    Private Sub rbFunctionKey_CheckedChanged(sender As Object, e As EventArgs) Handles rbFunctionKey.CheckedChanged
        If Me.rbFunctionKey.Checked Then
            Me.pnlMacro.Visible = False
            Me.pnlFunction.Visible = True
            Me.pnlNormal.Visible = False
        End If
    End Sub

    Private Sub rbNormalKey_CheckedChanged(sender As Object, e As EventArgs) Handles rbNormalKey.CheckedChanged
        If Me.rbNormalKey.Checked Then
            Me.pnlMacro.Visible = False
            Me.pnlFunction.Visible = False
            Me.pnlNormal.Visible = True
        End If
    End Sub

End Class
