' Shows one entry of the shared scan-code table, chosen by the control's Tag, as a normal key, a
' function key, a macro key or the continuation of an extended macro, and opens the matching
' editor dialog. On load the three panels are stacked in one place, and LoadData picks which one
' is visible. It decides from the entry's Flag bits and, for continuations, from the Flag of up to
' four preceding entries. Both edit handlers show a modal dialog and call LoadData again when it
' returns OK, so the labels follow the table.
Imports VB = Microsoft.VisualBasic

Public Class UCFABMacroKey
    Dim IsInInit As Boolean
    ''' <summary>
    ''' Set only by LoadData from the entry's Flag bits; it keeps its previous value when LoadData
    ''' exits early or reaches the Unknown trigger case.
    ''' </summary>
    Public KeyType As eKeyType
    Public Enum eKeyType
        NormalKey
        MacroKey
        FunctionKey
        ExtMacroKey
        ExtMacroCont
    End Enum
    ''' <summary>
    ''' Putting the function and normal panels at the macro panel's position lets LoadData switch
    ''' views only by setting Visible.
    ''' </summary>
    Private Sub UCFABMacroKey_Load(sender As Object, e As EventArgs) Handles Me.Load
        pnlFunction.Left = pnlMacro.Left
        pnlFunction.Top = pnlMacro.Top
        pnlNormal.Left = pnlMacro.Left
        pnlNormal.Top = pnlMacro.Top
        LoadData()
    End Sub
    ''' <summary>
    ''' Rebuilds the labels for the entry at index Tag, doing nothing until both Tag and FormatABG
    ''' are set. Tag must convert to an Integer; any exception ends the update silently, so labels
    ''' set before it keep their new text.
    ''' </summary>
    Public Sub LoadData()
        If Me.Tag Is Nothing Then Exit Sub
        Try
            ' The buttons are shown again first because an earlier load of a continuation entry
            ' may have hidden them.
            btnEdit.Visible = True
            btnExtMacro.Visible = True
            If FormatABG Is Nothing Then Exit Sub
            lblSKeyName.Text = "Key " + Me.Tag + " (" + FormatABG.SKKeyName(CInt(Me.Tag)) + ")"
            Dim ScanCodeEntry As CFormatAB.CScanCodeEntry
            ScanCodeEntry = FormatABG.ScanCodeTable(CInt(Me.Tag))
            ' An entry is a continuation when one of the four entries before it is a macro (Flag
            ' bits 7-6 = 10) whose low nibble reaches far enough: one back needs 6 or more, two
            ' back 12, three back 13, four back 14. A nibble of 6 to 11 therefore claims one
            ' following entry, 12 claims two, 13 three, and 14 or 15 four. Example: Flag &H8C at
            ' index 10 has nibble 12, so entries 11 and 12 show as continuations, while entry 13
            ' fails the three-back test.
            If CInt(Me.Tag) >= 1 Then
                With FormatABG.ScanCodeTable(CInt(Me.Tag) - 1)
                    If (.Flag And &HC0S) = &H80S Then
                        If (.Flag And &HFS) >= 6 Then
                            ' In a continuation all six bytes, Flag included, are key codes, which
                            ' is why the Flag also goes through SKKeyName here.
                            lblMacro.Text = "Cont   " + FormatABG.SKKeyName(ScanCodeEntry.Flag)
                            lblKey0.Text = FormatABG.SKKeyName(ScanCodeEntry.USBCode1)
                            lblKey1.Text = FormatABG.SKKeyName(ScanCodeEntry.USBCode0)
                            lblKey2.Text = FormatABG.SKKeyName(ScanCodeEntry.PS2Set1Code)
                            lblKey3.Text = FormatABG.SKKeyName(ScanCodeEntry.PS2Set2Code)
                            lblKey4.Text = FormatABG.SKKeyName(ScanCodeEntry.PS2Set3Code)
                            KeyType = eKeyType.ExtMacroCont

                            ' Continuations are edited only through their head entry, so both edit
                            ' buttons are hidden.
                            btnEdit.Visible = False
                            btnExtMacro.Visible = False

                            pnlFunction.Visible = False
                            pnlMacro.Visible = True
                            pnlNormal.Visible = False
                            Exit Sub
                        End If
                    End If
                End With
            End If
            ' The nearest preceding macro is tested first, and each distance repeats the same
            ' continuation display.
            If CInt(Me.Tag) >= 2 Then
                With FormatABG.ScanCodeTable(CInt(Me.Tag) - 2)
                    If (.Flag And &HC0S) = &H80S Then
                        If (.Flag And &HFS) >= 12 Then
                            lblMacro.Text = "Cont   " + FormatABG.SKKeyName(ScanCodeEntry.Flag)
                            lblKey0.Text = FormatABG.SKKeyName(ScanCodeEntry.USBCode1)
                            lblKey1.Text = FormatABG.SKKeyName(ScanCodeEntry.USBCode0)
                            lblKey2.Text = FormatABG.SKKeyName(ScanCodeEntry.PS2Set1Code)
                            lblKey3.Text = FormatABG.SKKeyName(ScanCodeEntry.PS2Set2Code)
                            lblKey4.Text = FormatABG.SKKeyName(ScanCodeEntry.PS2Set3Code)
                            KeyType = eKeyType.ExtMacroCont

                            btnEdit.Visible = False
                            btnExtMacro.Visible = False

                            pnlFunction.Visible = False
                            pnlMacro.Visible = True
                            pnlNormal.Visible = False
                            Exit Sub
                        End If
                    End If
                End With
            End If
            If CInt(Me.Tag) >= 3 Then
                With FormatABG.ScanCodeTable(CInt(Me.Tag) - 3)
                    If (.Flag And &HC0S) = &H80S Then
                        If (.Flag And &HFS) >= 13 Then
                            lblMacro.Text = "Cont   " + FormatABG.SKKeyName(ScanCodeEntry.Flag)
                            lblKey0.Text = FormatABG.SKKeyName(ScanCodeEntry.USBCode1)
                            lblKey1.Text = FormatABG.SKKeyName(ScanCodeEntry.USBCode0)
                            lblKey2.Text = FormatABG.SKKeyName(ScanCodeEntry.PS2Set1Code)
                            lblKey3.Text = FormatABG.SKKeyName(ScanCodeEntry.PS2Set2Code)
                            lblKey4.Text = FormatABG.SKKeyName(ScanCodeEntry.PS2Set3Code)
                            KeyType = eKeyType.ExtMacroCont

                            btnEdit.Visible = False
                            btnExtMacro.Visible = False

                            pnlFunction.Visible = False
                            pnlMacro.Visible = True
                            pnlNormal.Visible = False
                            Exit Sub
                        End If
                    End If
                End With
            End If

            If CInt(Me.Tag) >= 4 Then
                With FormatABG.ScanCodeTable(CInt(Me.Tag) - 4)
                    If (.Flag And &HC0S) = &H80S Then
                        If (.Flag And &HFS) >= 14 Then
                            lblMacro.Text = "Cont   " + FormatABG.SKKeyName(ScanCodeEntry.Flag)
                            lblKey0.Text = FormatABG.SKKeyName(ScanCodeEntry.USBCode1)
                            lblKey1.Text = FormatABG.SKKeyName(ScanCodeEntry.USBCode0)
                            lblKey2.Text = FormatABG.SKKeyName(ScanCodeEntry.PS2Set1Code)
                            lblKey3.Text = FormatABG.SKKeyName(ScanCodeEntry.PS2Set2Code)
                            lblKey4.Text = FormatABG.SKKeyName(ScanCodeEntry.PS2Set3Code)
                            KeyType = eKeyType.ExtMacroCont

                            btnEdit.Visible = False
                            btnExtMacro.Visible = False

                            pnlFunction.Visible = False
                            pnlMacro.Visible = True
                            pnlNormal.Visible = False
                            Exit Sub
                        End If
                    End If
                End With
            End If


            ' Flag bits 7-6 pick the kind: 01 is a function key, 10 a macro, and 00 or 11 fall
            ' through to the normal-key branch.
            If (ScanCodeEntry.Flag And &HC0S) = &H40S Then
                KeyType = eKeyType.FunctionKey

                ' USBCode1 is shown as a raw hex control byte; the other four bytes are function
                ' numbers named by SKFuncName.
                lblControl.Text = Hex(ScanCodeEntry.USBCode1)
                lblFunc0.Text = FormatABG.SKFuncName(ScanCodeEntry.USBCode0)
                lblFunc1.Text = FormatABG.SKFuncName(ScanCodeEntry.PS2Set1Code)
                lblFunc2.Text = FormatABG.SKFuncName(ScanCodeEntry.PS2Set2Code)
                lblFunc3.Text = FormatABG.SKFuncName(ScanCodeEntry.PS2Set3Code)

                pnlFunction.Visible = True
                pnlMacro.Visible = False
                pnlNormal.Visible = False

            ElseIf (ScanCodeEntry.Flag And &HC0S) = &H80S Then
                ' Bits 5-4 choose when the macro fires: 00 plain, 01 on press, 10 on release; 11
                ' is shown as Unknown and leaves KeyType unchanged. The low nibble separates a
                ' short macro (0-5) from an extended one (6-15) that spills into the following
                ' entries. Example: Flag &H97 has bits 5-4 = 01 and nibble 7, giving
                ' ExtMacro(@Press).
                Select Case ScanCodeEntry.Flag And &H30S
                    Case 0
                        If (ScanCodeEntry.Flag And &HFS) <= 5 Then
                            KeyType = eKeyType.MacroKey
                            lblMacro.Text = "Macro"
                        Else
                            KeyType = eKeyType.ExtMacroKey
                            lblMacro.Text = "ExtMacro"
                        End If
                    Case &H10S
                        If (ScanCodeEntry.Flag And &HFS) <= 5 Then
                            KeyType = eKeyType.MacroKey
                            lblMacro.Text = "Macro(@Press)"
                        Else
                            KeyType = eKeyType.ExtMacroKey
                            lblMacro.Text = "ExtMacro(@Press)"
                        End If
                    Case &H20S
                        If (ScanCodeEntry.Flag And &HFS) <= 5 Then
                            KeyType = eKeyType.MacroKey
                            lblMacro.Text = "Macro(@Release)"
                        Else
                            KeyType = eKeyType.ExtMacroKey
                            lblMacro.Text = "ExtMacro(@Release)"
                        End If
                    Case Else
                        lblMacro.Text = "Unknown"
                End Select
                ' The five data bytes are each shown as a key name, in the order USBCode1,
                ' USBCode0, then PS/2 set 1, 2 and 3.
                lblKey0.Text = FormatABG.SKKeyName(ScanCodeEntry.USBCode1)
                lblKey1.Text = FormatABG.SKKeyName(ScanCodeEntry.USBCode0)
                lblKey2.Text = FormatABG.SKKeyName(ScanCodeEntry.PS2Set1Code)
                lblKey3.Text = FormatABG.SKKeyName(ScanCodeEntry.PS2Set2Code)
                lblKey4.Text = FormatABG.SKKeyName(ScanCodeEntry.PS2Set3Code)

                pnlFunction.Visible = False
                pnlMacro.Visible = True
                pnlNormal.Visible = False
            Else

                KeyType = eKeyType.NormalKey
                lblNormalControl.Text = Hex(ScanCodeEntry.Flag)
                ' The top two bits of USBCode1 select the page label, and its low six bits are
                ' joined with USBCode0 to form the code. Example: USBCode1 &H40 and USBCode0 &H4
                ' give "Pg1 - 004", since only USBCode0 is padded to two digits.
                Select Case ScanCodeEntry.USBCode1 And &HC0S
                    Case 0
                        lblUSBCode.Text = "Pg7"
                    Case &H40S
                        lblUSBCode.Text = "Pg1"
                    Case &H80S
                        lblUSBCode.Text = "PgC"
                    Case Else
                        lblUSBCode.Text = "Unknown"
                End Select
                lblUSBCode.Text = lblUSBCode.Text + " - " + Hex(ScanCodeEntry.USBCode1 And &H3FS) + Hex(ScanCodeEntry.USBCode0).PadLeft(2, "0"c)
                ' Flag bit 6 prefixes E0 to the set 3 code and bit 3 prefixes it to the set 1 and
                ' set 2 codes; a nonzero And result converts to True. In this branch bit 6 can
                ' only be set when bits 7-6 are both 1.
                If ScanCodeEntry.Flag And &H40S Then
                    lblPS2Set3Code.Text = "E0 " + Hex(ScanCodeEntry.PS2Set3Code)
                Else
                    lblPS2Set3Code.Text = Hex(ScanCodeEntry.PS2Set3Code)
                End If
                If ScanCodeEntry.Flag And &H8S Then
                    lblPS2Set1Code.Text = "E0 " + Hex(ScanCodeEntry.PS2Set1Code)
                    lblPS2Set2Code.Text = "E0 " + Hex(ScanCodeEntry.PS2Set2Code)
                Else
                    lblPS2Set1Code.Text = Hex(ScanCodeEntry.PS2Set1Code)
                    lblPS2Set2Code.Text = Hex(ScanCodeEntry.PS2Set2Code)
                End If
                pnlFunction.Visible = False
                pnlMacro.Visible = False
                pnlNormal.Visible = True

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens the short macro or function editor for this entry. An extended macro (bits 7-6 = 10,
    ''' nibble above 5) is handed to btnExtMacro_Click instead, after the unused form is disposed.
    ''' The two remaining branches behave the same: on OK, LoadData re-reads the table.
    ''' </summary>
    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        Dim FrmEditMacroFunc As New FrmEditMacroFunc
        FrmEditMacroFunc.ScanCodeEntry = FormatABG.ScanCodeTable(CInt(Me.Tag))
        If (FrmEditMacroFunc.ScanCodeEntry.Flag And &HC0S) = &H80S Then
            If (FrmEditMacroFunc.ScanCodeEntry.Flag And &HFS) > 5 Then
                FrmEditMacroFunc.Dispose()
                btnExtMacro_Click(Nothing, Nothing)
                Exit Sub
            End If
            If FrmEditMacroFunc.ShowDialog = DialogResult.OK Then
                LoadData()
            End If
        Else
            If FrmEditMacroFunc.ShowDialog = DialogResult.OK Then
                LoadData()
            End If
        End If
        FrmEditMacroFunc.Dispose()
    End Sub

    ''' <summary>
    ''' Passes the head entry and up to four following entries, the longest span the continuation
    ''' tests in LoadData allow, to the extended macro editor. The bounds keep every read index at
    ''' 255 or below; with Tag 253 only slots 0 to 2 are filled.
    ''' </summary>
    Private Sub btnExtMacro_Click(sender As Object, e As EventArgs) Handles btnExtMacro.Click
        Dim FrmEditMacroExt As New FrmEditMacroExt
        FrmEditMacroExt.ScanCodeEntry(0) = FormatABG.ScanCodeTable(CInt(Me.Tag))
        If CInt(Me.Tag) < 255 Then
            FrmEditMacroExt.ScanCodeEntry(1) = FormatABG.ScanCodeTable(CInt(Me.Tag) + 1)
        End If
        If CInt(Me.Tag) < 254 Then
            FrmEditMacroExt.ScanCodeEntry(2) = FormatABG.ScanCodeTable(CInt(Me.Tag) + 2)
        End If
        If CInt(Me.Tag) < 253 Then
            FrmEditMacroExt.ScanCodeEntry(3) = FormatABG.ScanCodeTable(CInt(Me.Tag) + 3)
        End If
        If CInt(Me.Tag) < 252 Then
            FrmEditMacroExt.ScanCodeEntry(4) = FormatABG.ScanCodeTable(CInt(Me.Tag) + 4)
        End If
        ' The form is disposed whether or not the user confirmed, and the labels are rebuilt only
        ' on OK.
        If FrmEditMacroExt.ShowDialog = DialogResult.OK Then
            LoadData()
        End If
        FrmEditMacroExt.Dispose()
    End Sub
End Class
