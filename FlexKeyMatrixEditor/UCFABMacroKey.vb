''' <summary>
''' Shows one entry of the shared scan-code table, chosen by using the control's Tag as an index,
''' and opens dialogs to edit it. LoadData reads the entry from Common.FormatABG and sorts it by the
''' top two bits of its Flag byte. It then fills the matching panel's labels and shows only that
''' panel, except that an entry lying inside a preceding long macro is shown as a continuation
''' instead. The two edit buttons hand table entries to FrmEditMacroFunc or FrmEditMacroExt, and on
''' OK the control reloads itself and raises DefinitionChanged. The Load handler stacks all four
''' panels at one position before the first LoadData, so switching panels is only a matter of
''' visibility.
''' </summary>
Public Class UCFABMacroKey
    Private IsInInit As Boolean

    ''' <summary>
    ''' All four panels take pnlMacro's position, so LoadData only has to toggle Visible to switch
    ''' between them. LoadData also runs here, so Tag must already be set when the control loads, or
    ''' the display stays empty until LoadData is called again.
    ''' </summary>
    Private Sub UCFABMacroKey_Load(sender As Object, e As EventArgs) Handles MyClass.Load
        pnlFunction.Left = pnlMacro.Left
        pnlFunction.Top = pnlMacro.Top
        pnlNormal.Left = pnlMacro.Left
        pnlNormal.Top = pnlMacro.Top
        pnlNumlockShift.Left = pnlMacro.Left
        pnlNumlockShift.Top = pnlMacro.Top
        LoadData()
    End Sub


    Public Enum eKeyType
        NormalKey
        MacroKey
        FunctionKey
        NumlockShiftKey
        ExtMacroKey
        ExtMacroCont
    End Enum

    ''' <summary>
    ''' Set by LoadData from the sorted entry. It keeps its earlier value when the macro subtype is
    ''' unknown or when LoadData exits early.
    ''' </summary>
    Public KeyType As eKeyType
    ''' <summary>
    ''' Raised only after an edit dialog returns OK, and only after LoadData has refreshed this
    ''' control.
    ''' </summary>
    Public Event DefinitionChanged As EventHandler

    ''' <summary>
    ''' Tag holds the entry's table index as an Object. It is used as a string in the caption and,
    ''' through CInt, as an index. When Tag is Nothing the control is left untouched.
    ''' </summary>
    Public Sub LoadData()
        If Me.Tag Is Nothing Then Return

        ' Any exception stops the filling partway through, leaving the labels and panels as far as
        ' they were set.
        Try
            ' The buttons are restored first because an earlier continuation display may have
            ' hidden them. When FormatABG is Nothing they stay visible and no label changes.
            btnEdit.Visible = True
            btnExtMacro.Visible = True
            If Common.FormatABG Is Nothing Then
                Exit Sub
            End If

            lblSKeyName.Text = "Key " + Me.Tag + " (" + Common.FormatABG.SKKeyName(Me.Tag) + ")"
            Dim ScanCodeEntry As CFormatAB.CScanCodeEntry = Common.FormatABG.ScanCodeTable(Me.Tag)
            ' A macro flag (top bits 10) one entry back with a count of 6 or more marks this entry
            ' as that macro's continuation. The later checks look two, three and four entries back
            ' with rising thresholds, and the first match wins.
            If CInt(Me.Tag) >= 1 Then
                Dim ScanCodeEntryPrev As CFormatAB.CScanCodeEntry = Common.FormatABG.ScanCodeTable(CInt(Me.Tag) - 1)
                ' check if prevous scancode is an ExtMacro
                If (ScanCodeEntryPrev.Flag And &HC0S) = &H80S Then
                    If (ScanCodeEntryPrev.Flag And &HFS) >= 6 Then
                        ' In a continuation every byte, the Flag included, is shown as a key name.
                        ' Both edit buttons are hidden, so this part can only be changed through
                        ' its starting macro.
                        lblMacro.Text = "Cont   " + Common.FormatABG.SKKeyName(ScanCodeEntry.Flag)
                        lblKey0.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.USBCode1)
                        lblKey1.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.USBCode0)
                        lblKey2.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.PS2Set1Code)
                        lblKey3.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.PS2Set2Code)
                        lblKey4.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.PS2Set3Code)
                        KeyType = eKeyType.ExtMacroCont
                        btnEdit.Visible = False
                        btnExtMacro.Visible = False
                        pnlFunction.Visible = False
                        pnlMacro.Visible = True
                        pnlNumlockShift.Visible = False
                        pnlNormal.Visible = False
                        Exit Sub
                    End If
                End If
            End If
            ' Two entries back, a count of 12 or more reaches this entry. For example, a macro at
            ' index 10 with count 12 marks both 11 and 12 as continuations, while with count 8 the
            ' two-back test fails for 12.
            If CInt(Me.Tag) >= 2 Then
                Dim ScanCodeEntryPrev As CFormatAB.CScanCodeEntry = Common.FormatABG.ScanCodeTable(CInt(Me.Tag) - 2)
                ' check if prevous scancode is an ExtMacro
                If (ScanCodeEntryPrev.Flag And &HC0S) = &H80S Then
                    If (ScanCodeEntryPrev.Flag And &HFS) >= 12 Then
                        lblMacro.Text = "Cont   " + Common.FormatABG.SKKeyName(ScanCodeEntry.Flag)
                        lblKey0.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.USBCode1)
                        lblKey1.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.USBCode0)
                        lblKey2.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.PS2Set1Code)
                        lblKey3.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.PS2Set2Code)
                        lblKey4.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.PS2Set3Code)
                        KeyType = eKeyType.ExtMacroCont
                        btnEdit.Visible = False
                        btnExtMacro.Visible = False
                        pnlFunction.Visible = False
                        pnlMacro.Visible = True
                        pnlNumlockShift.Visible = False
                        pnlNormal.Visible = False
                        Exit Sub
                    End If
                End If
            End If
            If CInt(Me.Tag) >= 3 Then
                Dim ScanCodeEntryPrev As CFormatAB.CScanCodeEntry = Common.FormatABG.ScanCodeTable(CInt(Me.Tag) - 3)
                If (ScanCodeEntryPrev.Flag And &HC0S) = &H80S Then
                    ' A count of 13 covers three entries, and 14 four.
                    If (ScanCodeEntryPrev.Flag And &HFS) >= 13 Then
                        lblMacro.Text = "Cont   " + Common.FormatABG.SKKeyName(ScanCodeEntry.Flag)
                        lblKey0.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.USBCode1)
                        lblKey1.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.USBCode0)
                        lblKey2.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.PS2Set1Code)
                        lblKey3.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.PS2Set2Code)
                        lblKey4.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.PS2Set3Code)
                        KeyType = eKeyType.ExtMacroCont
                        btnEdit.Visible = False
                        btnExtMacro.Visible = False
                        pnlFunction.Visible = False
                        pnlMacro.Visible = True
                        pnlNumlockShift.Visible = False
                        pnlNormal.Visible = False
                        Exit Sub
                    End If
                End If
            End If
            ' Four entries back is the farthest this method looks, which matches the four
            ' following entries that btnExtMacro_Click loads after the start.
            If CInt(Me.Tag) >= 4 Then
                Dim ScanCodeEntryPrev As CFormatAB.CScanCodeEntry = Common.FormatABG.ScanCodeTable(CInt(Me.Tag) - 4)
                If (ScanCodeEntryPrev.Flag And &HC0S) = &H80S Then
                    If (ScanCodeEntryPrev.Flag And &HFS) >= 14 Then
                        lblMacro.Text = "Cont   " + Common.FormatABG.SKKeyName(ScanCodeEntry.Flag)
                        lblKey0.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.USBCode1)
                        lblKey1.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.USBCode0)
                        lblKey2.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.PS2Set1Code)
                        lblKey3.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.PS2Set2Code)
                        lblKey4.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.PS2Set3Code)
                        KeyType = eKeyType.ExtMacroCont
                        btnEdit.Visible = False
                        btnExtMacro.Visible = False
                        pnlFunction.Visible = False
                        pnlMacro.Visible = True
                        pnlNumlockShift.Visible = False
                        pnlNormal.Visible = False
                        Exit Sub
                    End If
                End If
            End If
            ' This entry is not a continuation, so the top two Flag bits pick its kind: 01 is a
            ' function, 10 a macro, 11 a numlock shift and 00 a normal key.
            If (ScanCodeEntry.Flag And &HC0S) = &H40S Then
                KeyType = eKeyType.FunctionKey
                ' The control byte is shown in hex without padding, so 5 shows as 5, not 05.
                lblControl.Text = Hex(ScanCodeEntry.USBCode1)

                ' USBCode0 and PS2Set2Code are looked up as function names, with "null" plus the
                ' hex value as a fallback when SKFuncName has none. PS2Set1Code and PS2Set3Code
                ' are shown as plain decimal numbers.
                If Common.FormatABG.SKFuncName(ScanCodeEntry.USBCode0) IsNot Nothing Then
                    lblFunc0.Text = Common.FormatABG.SKFuncName(ScanCodeEntry.USBCode0)
                Else
                    lblFunc0.Text = "null" + Hex(ScanCodeEntry.USBCode0)
                End If

                lblFunc1.Text = ScanCodeEntry.PS2Set1Code.ToString

                If Common.FormatABG.SKFuncName(ScanCodeEntry.PS2Set2Code) IsNot Nothing Then
                    lblFunc2.Text = Common.FormatABG.SKFuncName(ScanCodeEntry.PS2Set2Code)
                Else
                    lblFunc2.Text = "null" + Hex(ScanCodeEntry.PS2Set2Code)
                End If
                lblFunc3.Text = ScanCodeEntry.PS2Set3Code.ToString

                pnlFunction.Visible = True
                pnlMacro.Visible = False
                pnlNumlockShift.Visible = False
                pnlNormal.Visible = False
            ElseIf (ScanCodeEntry.Flag And &HC0S) = &H80S Then
                ' Bits 4 and 5 pick the macro kind, and the value &H30 falls to Unknown without
                ' setting KeyType. The low nibble, the count, is not shown on this panel.
                Select Case (ScanCodeEntry.Flag And &H30S)
                    Case &H0S
                        KeyType = eKeyType.MacroKey
                        lblMacro.Text = "Macro"
                    Case &H10S
                        KeyType = eKeyType.MacroKey
                        lblMacro.Text = "SeqMacro"
                    Case &H20S
                        KeyType = eKeyType.MacroKey
                        lblMacro.Text = "Macro(@Release)"
                    Case Else
                        lblMacro.Text = "Unknown"
                End Select
                ' The five key slots are shown in this order, USBCode1 first, which is the same
                ' mapping the continuation display uses.
                lblKey0.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.USBCode1)
                lblKey1.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.USBCode0)
                lblKey2.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.PS2Set1Code)
                lblKey3.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.PS2Set2Code)
                lblKey4.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.PS2Set3Code)
                pnlFunction.Visible = False
                pnlMacro.Visible = True
                pnlNumlockShift.Visible = False
                pnlNormal.Visible = False
            ElseIf (ScanCodeEntry.Flag And &HC0S) = &HC0S Then
                KeyType = eKeyType.NumlockShiftKey
                ' Only the two USB bytes are shown for this kind; the three PS/2 bytes are not
                ' displayed.
                lblNumlockShiftOffKey.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.USBCode1)
                lblNumlockShiftOnKey.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.USBCode0)
                pnlFunction.Visible = False
                pnlMacro.Visible = False
                pnlNumlockShift.Visible = True
                pnlNormal.Visible = False
            Else
                KeyType = eKeyType.NormalKey
                lblNormalControl.Text = Hex(ScanCodeEntry.Flag)
                ' The top two bits of USBCode1 pick a page label, and its low nibble followed by
                ' USBCode0 padded to two digits gives the code. For example, USBCode1 &H47 and
                ' USBCode0 &H5 show as Pg1 - 705. Bits 4 and 5 of USBCode1 are not shown.
                Select Case ScanCodeEntry.USBCode1 And &HC0S
                    Case &H0S
                        lblUSBCode.Text = "Pg7"
                    Case &H40S
                        lblUSBCode.Text = "Pg1"
                    Case &H80S
                        lblUSBCode.Text = "PgC"
                    Case Else
                        lblUSBCode.Text = "Unknown"
                End Select
                lblUSBCode.Text = lblUSBCode.Text + " - " + Hex(ScanCodeEntry.USBCode1 And &HFS) + Hex(ScanCodeEntry.USBCode0).PadLeft(2, "0"c)
                ' Flag bit &H20 prefixes E0 to the set 3 code, and bit &H8 prefixes it to both the
                ' set 1 and set 2 codes.
                If (ScanCodeEntry.Flag And &H20S) <> 0 Then
                    lblPS2Set3Code.Text = "E0 " + Hex(ScanCodeEntry.PS2Set3Code)
                Else
                    lblPS2Set3Code.Text = Hex(ScanCodeEntry.PS2Set3Code)
                End If
                If (ScanCodeEntry.Flag And &H8S) <> 0 Then
                    lblPS2Set1Code.Text = "E0 " + Hex(ScanCodeEntry.PS2Set1Code)
                    lblPS2Set2Code.Text = "E0 " + Hex(ScanCodeEntry.PS2Set2Code)
                Else
                    lblPS2Set1Code.Text = Hex(ScanCodeEntry.PS2Set1Code)
                    lblPS2Set2Code.Text = Hex(ScanCodeEntry.PS2Set2Code)
                End If

                pnlFunction.Visible = False
                pnlMacro.Visible = False
                pnlNumlockShift.Visible = False
                pnlNormal.Visible = True
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        Dim Dlg As New FrmEditMacroFunc

        ' The entry is read fresh from the table rather than taken from the labels.
        Dlg.ScanCodeEntry = Common.FormatABG.ScanCodeTable(Me.Tag)

        ' For a macro of any type whose count is above 5, editing is sent to the extended-macro
        ' dialog instead. The loaded entry is not used and this dialog is never shown.
        If (Dlg.ScanCodeEntry.Flag And &HC0S) = &H80S Then
            If (Dlg.ScanCodeEntry.Flag And &HFS) > 5 Then
                Dlg.Dispose()
                btnExtMacro_Click(Nothing, Nothing)
                Exit Sub
            End If
        End If

        ' On OK the display is rebuilt before DefinitionChanged is raised, so handlers see the new
        ' KeyType and labels.
        If Dlg.ShowDialog() = DialogResult.OK Then
            LoadData()
            RaiseEvent DefinitionChanged(Me, EventArgs.Empty)
        End If
        Dlg.Dispose()
    End Sub

    Private Sub btnExtMacro_Click(sender As Object, e As EventArgs) Handles btnExtMacro.Click
        Dim Dlg As New FrmEditMacroExt
        ' Slot 0 is this entry and slots 1 to 4 are the next four, with each guard keeping the
        ' index at 255 or below. For example, Tag 253 fills slots 1 and 2 with entries 254 and 255
        ' and leaves slots 3 and 4 unset.
        Dlg.ScanCodeEntry(0) = Common.FormatABG.ScanCodeTable(Me.Tag)
        If CInt(Me.Tag) < 255 Then
            Dlg.ScanCodeEntry(1) = Common.FormatABG.ScanCodeTable(CInt(Me.Tag) + 1)
        End If
        If CInt(Me.Tag) < 254 Then
            Dlg.ScanCodeEntry(2) = Common.FormatABG.ScanCodeTable(CInt(Me.Tag) + 2)
        End If
        If CInt(Me.Tag) < 253 Then
            Dlg.ScanCodeEntry(3) = Common.FormatABG.ScanCodeTable(CInt(Me.Tag) + 3)
        End If
        If CInt(Me.Tag) < 252 Then
            Dlg.ScanCodeEntry(4) = Common.FormatABG.ScanCodeTable(CInt(Me.Tag) + 4)
        End If

        ' This uses the same refresh-then-notify order as btnEdit_Click, which also reaches this
        ' method for macros with a count above 5.
        If Dlg.ShowDialog() = DialogResult.OK Then
            LoadData()
            RaiseEvent DefinitionChanged(Me, EventArgs.Empty)
        End If
        Dlg.Dispose()
    End Sub
End Class
