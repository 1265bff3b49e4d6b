''' <summary>
''' Edits a macro that is stored across up to five scan code entries and shows it as 29 key slots:
''' five slots from the first entry and six from each entry after it. The caller fills ScanCodeEntry
''' before showing the form. Load fills every slot with the key name list, decodes the first entry's
''' flag byte into a macro type and a key count, disables slots whose entry is absent, and copies
''' the stored codes into the slots. When the form closes with OK and the macro option selected,
''' FormClosed encodes the slots back into the same entry objects, so the caller reads the result
''' from the array it passed in. A slot's item index and its stored byte are the same number, and
''' this holds only because Load adds exactly one item per key name position.
''' </summary>
Public Class FrmEditMacroExt
    ''' <summary>
    ''' Filled by the caller before the form loads. Entries 0 to 4 map onto slots 0–4, 5–10, 11–16,
    ''' 17–22 and 23–28. A Nothing entry at 1 to 4 disables its six slots, and Nothing at 0 makes
    ''' Load cancel and close. Because the entries are objects, FormClosed updates them in place
    ''' rather than replacing them.
    ''' </summary>
    Public ScanCodeEntry(5) As CFormatAB.CScanCodeEntry
    ''' <summary>
    ''' Key count taken from the low nibble of the first entry's flag in Load and clamped to what
    ''' the present entries can hold; it is 0 when the first entry is not a macro. Values 1 to 11
    ''' count single slots, while 12, 13 and 14 mean entries 2, 3 and 4 are used as whole groups.
    ''' </summary>
    Private OriginalMacroKeyNumber As Byte

    Private Sub FrmEditMacroExt_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        ' Load closes the form with Cancel when there is no first entry, which also raises this
        ' event; exiting here keeps that path from touching a Nothing entry.
        If ScanCodeEntry(0) Is Nothing Then
            Exit Sub
        End If

        ' Entries are written back only on OK with the macro option selected; any other close
        ' leaves them exactly as the caller passed them.
        If Me.DialogResult = Windows.Forms.DialogResult.OK Then
            'save this entry
            If rbMacroKey.Checked Then
                ' Finds the macro length by scanning from the last slot down and stopping at the
                ' first slot that is not on item 0, which leaves KeyNumber as that slot's index
                ' plus one. Trailing blank slots are dropped, but blank slots before the last used
                ' one are kept. Starting at 29 covers a used cboKey28, and all slots blank gives
                ' 0.
                Dim KeyNumber As Integer = 29

                Do
                    If cboKey28.SelectedIndex <> 0 Then
                        Exit Do
                    End If
                    KeyNumber = 28

                    If cboKey27.SelectedIndex <> 0 Then
                        Exit Do
                    End If
                    KeyNumber = 27

                    If cboKey26.SelectedIndex <> 0 Then
                        Exit Do
                    End If
                    KeyNumber = 26

                    If cboKey25.SelectedIndex <> 0 Then
                        Exit Do
                    End If
                    KeyNumber = 25

                    If cboKey24.SelectedIndex <> 0 Then
                        Exit Do
                    End If
                    KeyNumber = 24

                    If cboKey23.SelectedIndex <> 0 Then
                        Exit Do
                    End If
                    KeyNumber = 23

                    If cboKey22.SelectedIndex <> 0 Then
                        Exit Do
                    End If
                    KeyNumber = 22

                    If cboKey21.SelectedIndex <> 0 Then
                        Exit Do
                    End If
                    KeyNumber = 21

                    If cboKey20.SelectedIndex <> 0 Then
                        Exit Do
                    End If
                    KeyNumber = 20

                    If cboKey19.SelectedIndex <> 0 Then
                        Exit Do
                    End If
                    KeyNumber = 19

                    If cboKey18.SelectedIndex <> 0 Then
                        Exit Do
                    End If
                    KeyNumber = 18

                    If cboKey17.SelectedIndex <> 0 Then
                        Exit Do
                    End If
                    KeyNumber = 17

                    If cboKey16.SelectedIndex <> 0 Then
                        Exit Do
                    End If
                    KeyNumber = 16

                    If cboKey15.SelectedIndex <> 0 Then
                        Exit Do
                    End If
                    KeyNumber = 15

                    If cboKey14.SelectedIndex <> 0 Then
                        Exit Do
                    End If
                    KeyNumber = 14

                    If cboKey13.SelectedIndex <> 0 Then
                        Exit Do
                    End If
                    KeyNumber = 13

                    If cboKey12.SelectedIndex <> 0 Then
                        Exit Do
                    End If
                    KeyNumber = 12

                    If cboKey11.SelectedIndex <> 0 Then
                        Exit Do
                    End If
                    KeyNumber = 11

                    If cboKey10.SelectedIndex <> 0 Then
                        Exit Do
                    End If
                    KeyNumber = 10

                    If cboKey9.SelectedIndex <> 0 Then
                        Exit Do
                    End If
                    KeyNumber = 9

                    If cboKey8.SelectedIndex <> 0 Then
                        Exit Do
                    End If
                    KeyNumber = 8

                    If cboKey7.SelectedIndex <> 0 Then
                        Exit Do
                    End If
                    KeyNumber = 7

                    If cboKey6.SelectedIndex <> 0 Then
                        Exit Do
                    End If
                    KeyNumber = 6

                    If cboKey5.SelectedIndex <> 0 Then
                        Exit Do
                    End If
                    KeyNumber = 5

                    If cboKey4.SelectedIndex <> 0 Then
                        Exit Do
                    End If
                    KeyNumber = 4

                    If cboKey3.SelectedIndex <> 0 Then
                        Exit Do
                    End If
                    KeyNumber = 3

                    If cboKey2.SelectedIndex <> 0 Then
                        Exit Do
                    End If
                    KeyNumber = 2

                    If cboKey1.SelectedIndex <> 0 Then
                        Exit Do
                    End If
                    KeyNumber = 1

                    If cboKey0.SelectedIndex <> 0 Then
                        Exit Do
                    End If
                    KeyNumber = 0

                    ' Reached only when every slot, cboKey0 included, is blank. The Do with its
                    ' always-true Loop While is there so each check can jump out with Exit Do.
                    Exit Do

                Loop While 1 = 1

                ' Squeezes the count into the four-bit field. Counts 0 to 11 stay as they are,
                ' 12–17 become 12, 18–23 become 13 and 24–29 become 14, so entries 2, 3 and 4 are
                ' recorded as whole groups of six. For example, a last used slot of cboKey20 gives
                ' 21, which becomes 13.
                If KeyNumber >= 24 Then
                    KeyNumber = 14
                ElseIf KeyNumber >= 18 Then
                    KeyNumber = 13
                ElseIf KeyNumber >= 12 Then
                    KeyNumber = 12
                End If
                'take care of the first entry
                Select Case cboMacroType.SelectedIndex
                    ' Bits 7–6 set to 10 mark the entry as a macro, bits 5–4 hold the macro type
                    ' index and bits 3–0 hold the count, matching how Load decodes the flag. With
                    ' type 1 and count 13 the flag is &H90 + 13 = &H9D. A type index other than 0
                    ' to 2 leaves the flag unchanged.
                    Case 0
                        ScanCodeEntry(0).Flag = CByte(&B10000000 + KeyNumber)
                    Case 1
                        ScanCodeEntry(0).Flag = CByte(&B10010000 + KeyNumber)
                    Case 2
                        ScanCodeEntry(0).Flag = CByte(&B10100000 + KeyNumber)
                End Select

                ' changed sequence
                ScanCodeEntry(0).USBCode1 = CByte(cboKey0.SelectedIndex)
                ' Each slot's item index is stored directly as the byte, in the order USBCode1,
                ' USBCode0 and then the three PS/2 codes, which is the order Load reads them back.
                ' All five fields of the first entry are written even when blank, and a blank slot
                ' stores 0. CByte raises OverflowException if an index exceeds 255.
                ScanCodeEntry(0).USBCode0 = CByte(cboKey1.SelectedIndex)
                ScanCodeEntry(0).PS2Set1Code = CByte(cboKey2.SelectedIndex)
                ScanCodeEntry(0).PS2Set2Code = CByte(cboKey3.SelectedIndex)
                ScanCodeEntry(0).PS2Set3Code = CByte(cboKey4.SelectedIndex)

                ' The second entry takes slots cboKey5–10, and cboKey5 goes into its Flag byte. It
                ' is written once the count reaches 6, that is, when any slot from cboKey5 onward
                ' is used, and only if the caller supplied that entry.
                If KeyNumber >= 6 And Not ScanCodeEntry(1) Is Nothing Then
                    ScanCodeEntry(1).Flag = CByte(cboKey5.SelectedIndex)
                    ' changed sequence
                    ScanCodeEntry(1).USBCode1 = CByte(cboKey6.SelectedIndex)
                    ScanCodeEntry(1).USBCode0 = CByte(cboKey7.SelectedIndex)
                    ScanCodeEntry(1).PS2Set1Code = CByte(cboKey8.SelectedIndex)
                    ScanCodeEntry(1).PS2Set2Code = CByte(cboKey9.SelectedIndex)
                    ScanCodeEntry(1).PS2Set3Code = CByte(cboKey10.SelectedIndex)
                    ' Entries 2, 3 and 4 are written when the compressed count reaches 12, 13 and
                    ' 14. Each one is nested inside the one before it, so a missing entry also
                    ' stops every later one.
                    If KeyNumber >= 12 And Not ScanCodeEntry(2) Is Nothing Then
                        ScanCodeEntry(2).Flag = CByte(cboKey11.SelectedIndex)
                        ' changed sequence
                        ScanCodeEntry(2).USBCode1 = CByte(cboKey12.SelectedIndex)
                        ScanCodeEntry(2).USBCode0 = CByte(cboKey13.SelectedIndex)
                        ScanCodeEntry(2).PS2Set1Code = CByte(cboKey14.SelectedIndex)
                        ScanCodeEntry(2).PS2Set2Code = CByte(cboKey15.SelectedIndex)
                        ScanCodeEntry(2).PS2Set3Code = CByte(cboKey16.SelectedIndex)
                        If KeyNumber >= 13 And Not ScanCodeEntry(3) Is Nothing Then
                            ScanCodeEntry(3).Flag = CByte(cboKey17.SelectedIndex)
                            ' changed sequence
                            ScanCodeEntry(3).USBCode1 = CByte(cboKey18.SelectedIndex)
                            ScanCodeEntry(3).USBCode0 = CByte(cboKey19.SelectedIndex)
                            ScanCodeEntry(3).PS2Set1Code = CByte(cboKey20.SelectedIndex)
                            ScanCodeEntry(3).PS2Set2Code = CByte(cboKey21.SelectedIndex)
                            ScanCodeEntry(3).PS2Set3Code = CByte(cboKey22.SelectedIndex)
                            If KeyNumber >= 14 And Not ScanCodeEntry(4) Is Nothing Then
                                ScanCodeEntry(4).Flag = CByte(cboKey23.SelectedIndex)
                                ' changed sequence
                                ScanCodeEntry(4).USBCode1 = CByte(cboKey24.SelectedIndex)
                                ScanCodeEntry(4).USBCode0 = CByte(cboKey25.SelectedIndex)
                                ScanCodeEntry(4).PS2Set1Code = CByte(cboKey26.SelectedIndex)
                                ScanCodeEntry(4).PS2Set2Code = CByte(cboKey27.SelectedIndex)
                                ScanCodeEntry(4).PS2Set3Code = CByte(cboKey28.SelectedIndex)
                            End If
                        End If
                    End If
                End If


            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills the slots, then decodes the first entry. The lists must be filled before any
    ''' SelectedIndex is set, and item positions must equal key code numbers because stored bytes
    ''' are used directly as indexes.
    ''' </summary>
    Private Sub FrmEditMacroExt_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim I As Integer

        ' Suspends repainting while the same items are added to every list; each call is paired
        ' with an EndUpdate further down.
        cboKey0.BeginUpdate()
        cboKey1.BeginUpdate()
        cboKey2.BeginUpdate()
        cboKey3.BeginUpdate()
        cboKey4.BeginUpdate()
        cboKey5.BeginUpdate()
        cboKey6.BeginUpdate()
        cboKey7.BeginUpdate()
        cboKey8.BeginUpdate()
        cboKey9.BeginUpdate()
        cboKey10.BeginUpdate()
        cboKey11.BeginUpdate()
        cboKey12.BeginUpdate()
        cboKey13.BeginUpdate()
        cboKey14.BeginUpdate()
        cboKey15.BeginUpdate()
        cboKey16.BeginUpdate()
        cboKey17.BeginUpdate()
        cboKey18.BeginUpdate()
        cboKey19.BeginUpdate()
        cboKey20.BeginUpdate()
        cboKey21.BeginUpdate()
        cboKey22.BeginUpdate()
        cboKey23.BeginUpdate()
        cboKey24.BeginUpdate()
        cboKey25.BeginUpdate()
        cboKey26.BeginUpdate()
        cboKey27.BeginUpdate()
        cboKey28.BeginUpdate()

        For I = 0 To Common.FormatABG.SKKeyName.Length - 1
            If Not Common.FormatABG.SKKeyName(I) Is Nothing Then
                cboKey0.Items.Add(Common.FormatABG.SKKeyName(I))
                cboKey1.Items.Add(Common.FormatABG.SKKeyName(I))
                cboKey2.Items.Add(Common.FormatABG.SKKeyName(I))
                cboKey3.Items.Add(Common.FormatABG.SKKeyName(I))
                cboKey4.Items.Add(Common.FormatABG.SKKeyName(I))
                cboKey5.Items.Add(Common.FormatABG.SKKeyName(I))
                cboKey6.Items.Add(Common.FormatABG.SKKeyName(I))
                cboKey7.Items.Add(Common.FormatABG.SKKeyName(I))
                cboKey8.Items.Add(Common.FormatABG.SKKeyName(I))
                cboKey9.Items.Add(Common.FormatABG.SKKeyName(I))
                cboKey10.Items.Add(Common.FormatABG.SKKeyName(I))
                cboKey11.Items.Add(Common.FormatABG.SKKeyName(I))
                cboKey12.Items.Add(Common.FormatABG.SKKeyName(I))
                cboKey13.Items.Add(Common.FormatABG.SKKeyName(I))
                cboKey14.Items.Add(Common.FormatABG.SKKeyName(I))
                cboKey15.Items.Add(Common.FormatABG.SKKeyName(I))
                cboKey16.Items.Add(Common.FormatABG.SKKeyName(I))
                cboKey17.Items.Add(Common.FormatABG.SKKeyName(I))
                cboKey18.Items.Add(Common.FormatABG.SKKeyName(I))
                cboKey19.Items.Add(Common.FormatABG.SKKeyName(I))
                cboKey20.Items.Add(Common.FormatABG.SKKeyName(I))
                cboKey21.Items.Add(Common.FormatABG.SKKeyName(I))
                cboKey22.Items.Add(Common.FormatABG.SKKeyName(I))
                cboKey23.Items.Add(Common.FormatABG.SKKeyName(I))
                cboKey24.Items.Add(Common.FormatABG.SKKeyName(I))
                cboKey25.Items.Add(Common.FormatABG.SKKeyName(I))
                cboKey26.Items.Add(Common.FormatABG.SKKeyName(I))
                cboKey27.Items.Add(Common.FormatABG.SKKeyName(I))
                cboKey28.Items.Add(Common.FormatABG.SKKeyName(I))

            Else
                cboKey0.Items.Add("SKKey" & Hex(I))
                cboKey1.Items.Add("SKKey" & Hex(I))
                cboKey2.Items.Add("SKKey" & Hex(I))
                cboKey3.Items.Add("SKKey" & Hex(I))
                cboKey4.Items.Add("SKKey" & Hex(I))
                cboKey5.Items.Add("SKKey" & Hex(I))
                cboKey6.Items.Add("SKKey" & Hex(I))
                cboKey7.Items.Add("SKKey" & Hex(I))
                cboKey8.Items.Add("SKKey" & Hex(I))
                cboKey9.Items.Add("SKKey" & Hex(I))
                cboKey10.Items.Add("SKKey" & Hex(I))
                cboKey11.Items.Add("SKKey" & Hex(I))
                cboKey12.Items.Add("SKKey" & Hex(I))
                cboKey13.Items.Add("SKKey" & Hex(I))
                cboKey14.Items.Add("SKKey" & Hex(I))
                cboKey15.Items.Add("SKKey" & Hex(I))
                cboKey16.Items.Add("SKKey" & Hex(I))
                cboKey17.Items.Add("SKKey" & Hex(I))
                cboKey18.Items.Add("SKKey" & Hex(I))
                cboKey19.Items.Add("SKKey" & Hex(I))
                cboKey20.Items.Add("SKKey" & Hex(I))
                cboKey21.Items.Add("SKKey" & Hex(I))
                cboKey22.Items.Add("SKKey" & Hex(I))
                cboKey23.Items.Add("SKKey" & Hex(I))
                cboKey24.Items.Add("SKKey" & Hex(I))
                cboKey25.Items.Add("SKKey" & Hex(I))
                cboKey26.Items.Add("SKKey" & Hex(I))
                cboKey27.Items.Add("SKKey" & Hex(I))
                cboKey28.Items.Add("SKKey" & Hex(I))
            End If
        Next

        ' Index 0 is the blank choice that FormClosed treats as an unused slot, so every slot
        ' starts empty before stored codes are loaded.
        cboMacroType.SelectedIndex = 0
        cboKey0.SelectedIndex = 0
        cboKey1.SelectedIndex = 0
        cboKey2.SelectedIndex = 0
        cboKey3.SelectedIndex = 0
        cboKey4.SelectedIndex = 0
        cboKey5.SelectedIndex = 0
        cboKey6.SelectedIndex = 0
        cboKey7.SelectedIndex = 0
        cboKey8.SelectedIndex = 0
        cboKey9.SelectedIndex = 0
        cboKey10.SelectedIndex = 0
        cboKey11.SelectedIndex = 0
        cboKey12.SelectedIndex = 0
        cboKey13.SelectedIndex = 0
        cboKey14.SelectedIndex = 0
        cboKey15.SelectedIndex = 0
        cboKey16.SelectedIndex = 0
        cboKey17.SelectedIndex = 0
        cboKey18.SelectedIndex = 0
        cboKey19.SelectedIndex = 0
        cboKey20.SelectedIndex = 0
        cboKey21.SelectedIndex = 0
        cboKey22.SelectedIndex = 0
        cboKey23.SelectedIndex = 0
        cboKey24.SelectedIndex = 0
        cboKey25.SelectedIndex = 0
        cboKey26.SelectedIndex = 0
        cboKey27.SelectedIndex = 0
        cboKey28.SelectedIndex = 0

        ' Ends the batch started above. The selections are already set, so each list repaints once
        ' showing its blank choice.
        cboKey0.EndUpdate()
        cboKey1.EndUpdate()
        cboKey2.EndUpdate()
        cboKey3.EndUpdate()
        cboKey4.EndUpdate()
        cboKey5.EndUpdate()
        cboKey6.EndUpdate()
        cboKey7.EndUpdate()
        cboKey8.EndUpdate()
        cboKey9.EndUpdate()
        cboKey10.EndUpdate()
        cboKey11.EndUpdate()
        cboKey12.EndUpdate()
        cboKey13.EndUpdate()
        cboKey14.EndUpdate()
        cboKey15.EndUpdate()
        cboKey16.EndUpdate()
        cboKey17.EndUpdate()
        cboKey18.EndUpdate()
        cboKey19.EndUpdate()
        cboKey20.EndUpdate()
        cboKey21.EndUpdate()
        cboKey22.EndUpdate()
        cboKey23.EndUpdate()
        cboKey24.EndUpdate()
        cboKey25.EndUpdate()
        cboKey26.EndUpdate()
        cboKey27.EndUpdate()
        cboKey28.EndUpdate()

        ' With no first entry there is nothing to edit, so the form closes with Cancel, and
        ' FormClosed exits early on the same check.
        If ScanCodeEntry(0) Is Nothing Then
            'no scan code entry to update
            Me.DialogResult = DialogResult.Cancel
            Me.Close()
            Exit Sub
        End If

        ' Only a flag whose top two bits are 10 is treated as a macro; bits 5–4 select the type,
        ' mirroring the encoding in FormClosed.
        If (ScanCodeEntry(0).Flag And &HC0) = &H80 Then
            Select Case ScanCodeEntry(0).Flag And &H30
                Case &H0
                    cboMacroType.SelectedIndex = 0
                Case &H10
                    cboMacroType.SelectedIndex = 1
                Case &H20
                    cboMacroType.SelectedIndex = 2
            End Select
            ' The low nibble is the stored count; for example, a flag of &H9D gives type 1 and
            ' count 13.
            OriginalMacroKeyNumber = CByte(ScanCodeEntry(0).Flag And &HF)
            'OriginalMacroKeyNumber variable contains zero based max key number
            'we update it based on next key being blank to go back the zero based max key number in a macro set
            If ScanCodeEntry(1) Is Nothing Then
                '5 max key number
                If OriginalMacroKeyNumber > 5 Then
                    OriginalMacroKeyNumber = 5
                End If
            ElseIf ScanCodeEntry(2) Is Nothing Then
                '11 max key number
                If OriginalMacroKeyNumber > 11 Then
                    OriginalMacroKeyNumber = 11
                End If
            ElseIf ScanCodeEntry(3) Is Nothing Then
                '12 max. our spreadsheet limits it to 12
                If OriginalMacroKeyNumber >= 13 Then
                    OriginalMacroKeyNumber = 12
                End If
            ElseIf ScanCodeEntry(4) Is Nothing Then
                ' Here entries 1 to 3 exist but entry 4 does not, so a stored 14 is lowered to 13
                ' and entry 4 is never read. With all entries present no clamping happens.
                If OriginalMacroKeyNumber = 14 Then
                    OriginalMacroKeyNumber = 13
                End If
            End If

            ' Slots whose entry is absent are disabled, so FormClosed cannot be given codes it has
            ' nowhere to store. The non-macro branch below repeats the same checks.
            If ScanCodeEntry(4) Is Nothing Then
                cboKey23.Enabled = False
                cboKey24.Enabled = False
                cboKey25.Enabled = False
                cboKey26.Enabled = False
                cboKey27.Enabled = False
                cboKey28.Enabled = False
            End If
            If ScanCodeEntry(3) Is Nothing Then
                cboKey17.Enabled = False
                cboKey18.Enabled = False
                cboKey19.Enabled = False
                cboKey20.Enabled = False
                cboKey21.Enabled = False
                cboKey22.Enabled = False
            End If
            If ScanCodeEntry(2) Is Nothing Then
                cboKey11.Enabled = False
                cboKey12.Enabled = False
                cboKey13.Enabled = False
                cboKey14.Enabled = False
                cboKey15.Enabled = False
                cboKey16.Enabled = False
            End If
            If ScanCodeEntry(1) Is Nothing Then
                cboKey5.Enabled = False
                cboKey6.Enabled = False
                cboKey7.Enabled = False
                cboKey8.Enabled = False
                cboKey9.Enabled = False
                cboKey10.Enabled = False
            End If

            ' Slots are loaded only up to the decoded count, so slots past it stay on the blank
            ' item; for a count of 3, cboKey0–2 are filled and cboKey3 onward stay blank. Each
            ' stored byte becomes the SelectedIndex directly, so a byte at or beyond the item
            ' count would raise ArgumentOutOfRangeException.
            If OriginalMacroKeyNumber >= 1 Then
                ' changed sequence
                cboKey0.SelectedIndex = ScanCodeEntry(0).USBCode1
            End If
            If OriginalMacroKeyNumber >= 2 Then
                ' changed sequence
                cboKey1.SelectedIndex = ScanCodeEntry(0).USBCode0
            End If

            If OriginalMacroKeyNumber >= 3 Then
                cboKey2.SelectedIndex = ScanCodeEntry(0).PS2Set1Code
            End If
            If OriginalMacroKeyNumber >= 4 Then
                cboKey3.SelectedIndex = ScanCodeEntry(0).PS2Set2Code
            End If
            If OriginalMacroKeyNumber >= 5 Then
                cboKey4.SelectedIndex = ScanCodeEntry(0).PS2Set3Code
            End If

            If OriginalMacroKeyNumber >= 6 Then
                ' The second entry's Flag byte is read here as an ordinary slot code, not as a
                ' macro header.
                cboKey5.SelectedIndex = ScanCodeEntry(1).Flag
            End If
            If OriginalMacroKeyNumber >= 7 Then
                ' changed sequence
                cboKey6.SelectedIndex = ScanCodeEntry(1).USBCode1
            End If
            If OriginalMacroKeyNumber >= 8 Then
                ' changed sequence
                cboKey7.SelectedIndex = ScanCodeEntry(1).USBCode0
            End If
            If OriginalMacroKeyNumber >= 9 Then
                cboKey8.SelectedIndex = ScanCodeEntry(1).PS2Set1Code
            End If
            If OriginalMacroKeyNumber >= 10 Then
                cboKey9.SelectedIndex = ScanCodeEntry(1).PS2Set2Code
            End If
            If OriginalMacroKeyNumber >= 11 Then
                cboKey10.SelectedIndex = ScanCodeEntry(1).PS2Set3Code
            End If
            ' From 12 on, the count stands for whole entries, so all six slots of entry 2 load at
            ' once; 13 adds entry 3 and 14 adds entry 4. The clamping above ensures each entry
            ' read here is present.
            If OriginalMacroKeyNumber >= 12 Then
                cboKey11.SelectedIndex = ScanCodeEntry(2).Flag
                ' changed sequence
                cboKey12.SelectedIndex = ScanCodeEntry(2).USBCode1
                cboKey13.SelectedIndex = ScanCodeEntry(2).USBCode0
                cboKey14.SelectedIndex = ScanCodeEntry(2).PS2Set1Code
                cboKey15.SelectedIndex = ScanCodeEntry(2).PS2Set2Code
                cboKey16.SelectedIndex = ScanCodeEntry(2).PS2Set3Code
                If OriginalMacroKeyNumber >= 13 Then
                    cboKey17.SelectedIndex = ScanCodeEntry(3).Flag
                    ' changed sequence
                    cboKey18.SelectedIndex = ScanCodeEntry(3).USBCode1
                    cboKey19.SelectedIndex = ScanCodeEntry(3).USBCode0
                    cboKey20.SelectedIndex = ScanCodeEntry(3).PS2Set1Code
                    cboKey21.SelectedIndex = ScanCodeEntry(3).PS2Set2Code
                    cboKey22.SelectedIndex = ScanCodeEntry(3).PS2Set3Code
                    ' Only an exact 14 loads entry 4, and FormClosed never writes a count above
                    ' 14.
                    If OriginalMacroKeyNumber = 14 Then
                        cboKey23.SelectedIndex = ScanCodeEntry(4).Flag
                        ' changed sequence
                        cboKey24.SelectedIndex = ScanCodeEntry(4).USBCode1
                        cboKey25.SelectedIndex = ScanCodeEntry(4).USBCode0
                        cboKey26.SelectedIndex = ScanCodeEntry(4).PS2Set1Code
                        cboKey27.SelectedIndex = ScanCodeEntry(4).PS2Set2Code
                        cboKey28.SelectedIndex = ScanCodeEntry(4).PS2Set3Code
                    End If
                End If
            End If

        Else
            ' Any other flag is not a macro, so nothing is loaded and every available slot stays
            ' blank. Saving with OK then rewrites the first entry as a macro header.
            OriginalMacroKeyNumber = 0
            If ScanCodeEntry(1) Is Nothing Then
                cboKey5.Enabled = False
                cboKey6.Enabled = False
                cboKey7.Enabled = False
                cboKey8.Enabled = False
                cboKey9.Enabled = False
                cboKey10.Enabled = False
            End If
            If ScanCodeEntry(2) Is Nothing Then
                cboKey11.Enabled = False
                cboKey12.Enabled = False
                cboKey13.Enabled = False
                cboKey14.Enabled = False
                cboKey15.Enabled = False
                cboKey16.Enabled = False
            End If
            If ScanCodeEntry(3) Is Nothing Then
                cboKey17.Enabled = False
                cboKey18.Enabled = False
                cboKey19.Enabled = False
                cboKey20.Enabled = False
                cboKey21.Enabled = False
                cboKey22.Enabled = False
            End If
            If ScanCodeEntry(4) Is Nothing Then
                cboKey23.Enabled = False
                cboKey24.Enabled = False
                cboKey25.Enabled = False
                cboKey26.Enabled = False
                cboKey27.Enabled = False
                cboKey28.Enabled = False
            End If

        End If

    End Sub

    ''' <summary>
    ''' Resets the type and every slot to item 0 without touching ScanCodeEntry. The entries change
    ''' only when the form closes with OK, and all-blank slots then give a count of 0 and zero codes
    ''' in the first entry.
    ''' </summary>
    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        cboMacroType.SelectedIndex = 0
        cboKey0.SelectedIndex = 0
        cboKey1.SelectedIndex = 0
        cboKey2.SelectedIndex = 0
        cboKey3.SelectedIndex = 0
        cboKey4.SelectedIndex = 0
        cboKey5.SelectedIndex = 0
        cboKey6.SelectedIndex = 0
        cboKey7.SelectedIndex = 0
        cboKey8.SelectedIndex = 0
        cboKey9.SelectedIndex = 0
        cboKey10.SelectedIndex = 0
        cboKey11.SelectedIndex = 0
        cboKey12.SelectedIndex = 0
        cboKey13.SelectedIndex = 0
        cboKey14.SelectedIndex = 0
        cboKey15.SelectedIndex = 0
        cboKey16.SelectedIndex = 0
        cboKey17.SelectedIndex = 0
        cboKey18.SelectedIndex = 0
        cboKey19.SelectedIndex = 0
        cboKey20.SelectedIndex = 0
        cboKey21.SelectedIndex = 0
        cboKey22.SelectedIndex = 0
        cboKey23.SelectedIndex = 0
        cboKey24.SelectedIndex = 0
        cboKey25.SelectedIndex = 0
        cboKey26.SelectedIndex = 0
        cboKey27.SelectedIndex = 0
        cboKey28.SelectedIndex = 0
    End Sub
End Class
