' Implements the editor window's file handling and the filling of its tabs for a key-matrix
' configuration held in the FormatABG object. New, Open, Save, Save As and Exit all follow the
' same route: SaveGuiToBuf runs first, CheckModified compares FormatABG against a copy freshly
' read from disk, and then the file is read into or written from FormatABG. After a load,
' SetLoadFlags clears the per-page flags and LoadData("Basic") refills the first tab. The other
' tabs are filled later, page by page, and each filled page sets its own flag. SetTitle shows the
' current FileName, which is empty for an untitled document.
Imports FlexKeyMatrixEditor.Common

Partial Public Class FrmFormatAB
    Inherits Form

    ''' <summary>
    ''' Startup order matters here. mnuNew_Click runs while IsInInit is still set, so it loads the
    ''' template without asking to save. IsInInit is cleared only after the dialogs are set up. The
    ''' earlier LoadData("Basic") call fills the Basic tab from whatever FormatABG holds at that
    ''' moment, and mnuNew_Click then reloads the template and fills it again.
    ''' </summary>
    Private Sub FrmFormatAB_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        tabFAB.Dock = DockStyle.Fill
        tabFAB.SelectedIndex = 0
        LoadData("Basic")
        mnuAbout.Text = "About " + Application.ProductName + "..."
        SetTitle()
        ' Both arguments are Nothing because the handler reads neither sender nor e.
        mnuNew_Click(Nothing, Nothing)

        SaveFileDialog1.AddExtension = True
        SaveFileDialog1.DefaultExt = "bin"
        SaveFileDialog1.Filter = "BIN files |*.bin|All files (*.*)|*.*"
        OpenFileDialog1.AddExtension = True
        OpenFileDialog1.DefaultExt = "bin"
        OpenFileDialog1.Filter = "BIN files |*.bin|All files (*.*)|*.*"
        OpenFileDialog1.FileName = ""

        ImportFileDialog1.Title = "Import Matrix0 to Matrix3 From"
        ImportFileDialog1.AddExtension = True
        ImportFileDialog1.DefaultExt = "bin"
        ImportFileDialog1.Filter = "BIN files |*.bin|All files (*.*)|*.*"
        ImportFileDialog1.FileName = ""
        ' From here on, mnuNew_Click asks about unsaved changes before it discards them.
        IsInInit = False
        Dim NewForm As New FrmLogo
        ' The logo form is modal, so the size change and the handler wiring below run only after
        ' the user closes it.
        NewForm.ShowDialog()

        Me.Height = 700
        Me.Width = 1000
        AddUcfabMacroKeyEventHandlerDefinitionChanged()
    End Sub

    Private Sub SetTitle()
        Dim i As Integer
        Dim j As Integer

        i = Application.ProductVersion.IndexOf(".")
        j = Application.ProductVersion.IndexOf(".", i + 1)
        If FileName = "" Then
            Me.Text = Application.ProductName + " V" + String.Format("{0}", Application.ProductVersion) & "  [New]"
        Else
            Me.Text = Application.ProductName + " V" + String.Format("{0}", Application.ProductVersion) & "  [" + FileName & "]"
        End If
    End Sub

    Private Sub hexBacklightAutoOffTime_Validated(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Starts an untitled document from the template file in the startup folder. The save prompt is
    ''' skipped while IsInInit is True, so the first call from Load never blocks.
    ''' </summary>
    Private Sub mnuNew_Click(sender As Object, e As EventArgs) Handles mnuNew.Click
        SaveGuiToBuf()
        If (Not IsInInit) And CheckModified() Then
            ' Yes saves first and aborts if that save is cancelled. Cancel aborts. No falls
            ' through and discards the changes.
            Select Case MsgBox("Save changes to the document?", vbYesNoCancel + vbCritical + vbQuestion)
                Case vbYes
                    If Not Save() Then Exit Sub
                Case vbCancel
                    Exit Sub
            End Select
        End If
        ' FileName is cleared before the template is read, so a later Save opens the Save dialog
        ' instead of overwriting the template.
        FileName = ""
        Dim fs As IO.FileStream = IO.File.Open(Application.StartupPath + "\FormatABTpl-SK5216.bin", IO.FileMode.Open, IO.FileAccess.Read)
        FormatABG.Load(fs)
        fs.Close()
        ' Every page flag is cleared so that each tab is filled again from the new buffer the next
        ' time it is shown. Only the Basic tab is filled at once.
        SetLoadFlags()
        tabFAB.SelectedIndex = 0
        LoadData("Basic")
        SetTitle()
    End Sub

    ''' <summary>
    ''' Save prompts for a name when FileName is empty, so the title is refreshed afterwards to show
    ''' the chosen path.
    ''' </summary>
    Private Sub mnuSave_Click(sender As Object, e As EventArgs) Handles mnuSave.Click
        SaveGuiToBuf()
        Save()
        SetTitle()
    End Sub

    ''' <summary>
    ''' Uses the same save-prompt rules as mnuNew_Click before a file is replaced.
    ''' </summary>
    Private Sub mnuOpen_Click(sender As Object, e As EventArgs) Handles mnuOpen.Click
        SaveGuiToBuf()
        If CheckModified() Then
            Select Case MsgBox("Save changes to the document?", vbYesNoCancel + vbCritical + vbQuestion)
                Case vbYes
                    If Not Save() Then Exit Sub
                Case vbCancel
                    Exit Sub
            End Select
        End If
        ' Shows the dialog again until the chosen path exists. Only Cancel leaves without changing
        ' FileName or the buffer.
        Do While 1
            If OpenFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.Cancel Then Exit Sub
            If IO.File.Exists(OpenFileDialog1.FileName) Then Exit Do
        Loop

        FileName = OpenFileDialog1.FileName
        Dim fs As IO.FileStream = IO.File.Open(FileName, IO.FileMode.Open, IO.FileAccess.Read)
        ' The Finally block closes the stream even when Load throws. In that case the exception
        ' passes on and the lines below it do not run.
        Try
            FormatABG.Load(fs)
        Finally
            fs.Close()
        End Try
        SetLoadFlags()
        tabFAB.SelectedIndex = 0
        LoadData("Basic")
        SetTitle()
    End Sub

    ''' <summary>
    ''' Always prompts for a path. If the user cancels, FileName and the buffer are left as they
    ''' were and only the title is refreshed.
    ''' </summary>
    Private Sub mnuSaveAs_Click(sender As Object, e As EventArgs) Handles mnuSaveAs.Click
        SaveGuiToBuf()
        If SaveFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            FileName = SaveFileDialog1.FileName
            ' OpenOrCreate opens an existing file without truncating it, so FormatABG.Save starts
            ' writing at offset 0 of that file.
            Dim fs As IO.FileStream = IO.File.Open(FileName, IO.FileMode.OpenOrCreate, IO.FileAccess.ReadWrite)
            FormatABG.Save(fs)
            fs.Close()
        End If
        SetTitle()
    End Sub

    ''' <summary>
    ''' Closes the form only on No, on Yes after a successful save, or when nothing is modified.
    ''' Cancel, or a cancelled save, leaves the window open.
    ''' </summary>
    Private Sub mnuExit_Click(sender As Object, e As EventArgs) Handles mnuExit.Click
        SaveGuiToBuf()
        If CheckModified() Then
            Select Case MsgBox("Save changes to the document?", vbYesNoCancel + vbCritical + vbQuestion)
                Case vbYes
                    If Save() Then
                        Close()
                    End If
                Case vbNo
                    Close()
                Case vbCancel
            End Select
        Else
            Close()
        End If
        SetTitle()
    End Sub

    ''' <summary>
    ''' Resets the lazy-fill flags for the Basic, Matrix0 to Matrix3 and MacroKeys pages. LoadData
    ''' checks these flags, so the next visit to each tab reads the current FormatABG. The
    ''' MacroKeys0 to MacroKeys5 pages in LoadData do not test the MacroKeys flag.
    ''' </summary>
    Private Function SetLoadFlags() As Boolean
        BasicPages_IsLoaded = False
        Matrix0Page_IsLoaded = False
        Matrix1Page_IsLoaded = False
        Matrix2Page_IsLoaded = False
        Matrix3Page_IsLoaded = False
        MacroKeysPage_IsLoaded = False
    End Function

    ''' <summary>
    ''' Builds a fresh CFormatAB from the file the current document came from, or from the template
    ''' when it is untitled, and returns FormatABG.CompareTo of that copy. Every caller treats True
    ''' as "there are unsaved changes" and shows the save prompt.
    ''' </summary>
    Private Function CheckModified() As Boolean
        Dim NewFormatAB As New CFormatAB
        Dim fs As IO.FileStream
        If FileName = "" Then
            fs = IO.File.Open(Application.StartupPath + "\FormatABTpl-SK5216.bin", IO.FileMode.Open, IO.FileAccess.Read)
        Else
            fs = IO.File.Open(FileName, IO.FileMode.Open, IO.FileAccess.Read)
        End If
        ' The stream is closed in Finally, so a failed read does not leave the file open.
        Try
            NewFormatAB.Load(fs)
        Finally
            fs.Close()
        End Try
        Return FormatABG.CompareTo(NewFormatAB)
    End Function

    ''' <summary>
    ''' Returns False only when an untitled document's Save dialog is cancelled. Callers use this to
    ''' abort New, Open or Exit. SaveGuiToBuf runs again here because Save can be reached from the
    ''' prompts without a prior call.
    ''' </summary>
    Private Function Save() As Boolean
        SaveGuiToBuf()
        If FileName = "" Then
            If SaveFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                ' FileName is set before writing, so later saves of this document go straight to
                ' this path.
                FileName = SaveFileDialog1.FileName
                Dim fs As IO.FileStream = IO.File.Open(FileName, IO.FileMode.OpenOrCreate, IO.FileAccess.ReadWrite)
                FormatABG.Save(fs)
                fs.Close()
            Else
                Return False
            End If
        Else
            Dim fs As IO.FileStream = IO.File.Open(FileName, IO.FileMode.OpenOrCreate, IO.FileAccess.ReadWrite)
            FormatABG.Save(fs)
            fs.Close()
        End If
        Return True
    End Function

    ''' <summary>
    ''' Fills the controls of one tab from FormatABG. The page argument must match one of the
    ''' literal names tested below exactly. Any other string does nothing.
    ''' </summary>
    Private Sub LoadData(page As String)
        Dim ctrl As Control
        ' The Basic and Matrix pages are filled once per load. Their flag blocks a second fill
        ' that would overwrite edits made on the tab since it was first shown.
        If page = "Basic" And (Not BasicPages_IsLoaded) Then
            hexFormatID.Value = FormatABG.Header.FormatID
            hexReserved00.Value = FormatABG.Header.Reserved0(0)
            hexReserved01.Value = FormatABG.Header.Reserved0(1)
            hexReserved02.Value = FormatABG.Header.Reserved0(2)
            hexReserved03.Value = FormatABG.Header.Reserved0(3)
            hexReserved04.Value = FormatABG.Header.Reserved0(4)
            hexReserved05.Value = FormatABG.Header.Reserved0(5)
            hexReserved06.Value = FormatABG.Header.Reserved0(6)
            hexMfrData0.Value = FormatABG.Header.MfrData(0)
            hexMfrData1.Value = FormatABG.Header.MfrData(1)
            hexMfrData2.Value = FormatABG.Header.MfrData(2)
            hexMfrData3.Value = FormatABG.Header.MfrData(3)
            hexMfrData4.Value = FormatABG.Header.MfrData(4)
            hexMfrData5.Value = FormatABG.Header.MfrData(5)
            hexMfrData6.Value = FormatABG.Header.MfrData(6)
            hexMfrData7.Value = FormatABG.Header.MfrData(7)
            hexMfrData8.Value = FormatABG.Header.MfrData(8)
            hexMfrData9.Value = FormatABG.Header.MfrData(9)
            hexMfrData10.Value = FormatABG.Header.MfrData(10)
            hexMfrData11.Value = FormatABG.Header.MfrData(11)
            hexMfrData12.Value = FormatABG.Header.MfrData(12)
            hexMfrData13.Value = FormatABG.Header.MfrData(13)
            hexMfrData14.Value = FormatABG.Header.MfrData(14)
            hexMfrData15.Value = FormatABG.Header.MfrData(15)
            hexMfrData16.Value = FormatABG.Header.MfrData(16)
            hexMfrData17.Value = FormatABG.Header.MfrData(17)
            hexMfrData18.Value = FormatABG.Header.MfrData(18)
            hexMfrData19.Value = FormatABG.Header.MfrData(19)
            hexReserved10.Value = FormatABG.Header.Reserved1(0)
            hexReserved11.Value = FormatABG.Header.Reserved1(1)
            hexReserved12.Value = FormatABG.Header.Reserved1(2)
            hexReserved13.Value = FormatABG.Header.Reserved1(3)
            hexReserved14.Value = FormatABG.Header.Reserved1(4)
            hexReserved15.Value = FormatABG.Header.Reserved1(5)
            hexReserved16.Value = FormatABG.Header.Reserved1(6)
            hexReserved17.Value = FormatABG.Header.Reserved1(7)
            hexDebounceDownTime.Value = FormatABG.Header.DebounceDownTime
            hexDebounceUpTime.Value = FormatABG.Header.DebounceUpTime
            hexReserved20.Value = FormatABG.Header.Reserved2(0)
            hexReserved21.Value = FormatABG.Header.Reserved2(1)
            hexCol00GhostDisabled.Value = FormatABG.GhostDisabledFlagByte(0)
            hexCol01GhostDisabled.Value = FormatABG.GhostDisabledFlagByte(1)
            hexCol02GhostDisabled.Value = FormatABG.GhostDisabledFlagByte(2)
            hexCol03GhostDisabled.Value = FormatABG.GhostDisabledFlagByte(3)
            hexCol04GhostDisabled.Value = FormatABG.GhostDisabledFlagByte(4)
            hexCol05GhostDisabled.Value = FormatABG.GhostDisabledFlagByte(5)
            hexCol06GhostDisabled.Value = FormatABG.GhostDisabledFlagByte(6)
            hexCol07GhostDisabled.Value = FormatABG.GhostDisabledFlagByte(7)
            hexCol08GhostDisabled.Value = FormatABG.GhostDisabledFlagByte(8)
            hexCol09GhostDisabled.Value = FormatABG.GhostDisabledFlagByte(9)
            hexCol10GhostDisabled.Value = FormatABG.GhostDisabledFlagByte(10)
            hexCol11GhostDisabled.Value = FormatABG.GhostDisabledFlagByte(11)
            hexCol12GhostDisabled.Value = FormatABG.GhostDisabledFlagByte(12)
            hexCol13GhostDisabled.Value = FormatABG.GhostDisabledFlagByte(13)
            hexCol14GhostDisabled.Value = FormatABG.GhostDisabledFlagByte(14)
            hexCol15GhostDisabled.Value = FormatABG.GhostDisabledFlagByte(15)
            hexCol16GhostDisabled.Value = FormatABG.GhostDisabledFlagByte(16)
            hexCol17GhostDisabled.Value = FormatABG.GhostDisabledFlagByte(17)
            hexCol18GhostDisabled.Value = FormatABG.GhostDisabledFlagByte(18)
            hexCol19GhostDisabled.Value = FormatABG.GhostDisabledFlagByte(19)
            ' FnModeL packs four settings into its low bits. Bit 0 sets the left power-on box, bit
            ' 1 the right power-on box, bit 2 picks combo index 1 for the left mode and bit 3 does
            ' the same for the right mode. For example, FnModeL = 6 leaves left power-on
            ' unchecked, checks right power-on, sets the left mode to index 1 and the right mode
            ' to index 0.
            If (FormatABG.SFuncControl.FnModeL And 1) <> 0 Then
                chkLfnPowerOn.Checked = True
            Else
                chkLfnPowerOn.Checked = False
            End If
            If (FormatABG.SFuncControl.FnModeL And 2) <> 0 Then
                chkRfnPowerOn.Checked = True
            Else
                chkRfnPowerOn.Checked = False
            End If
            If (FormatABG.SFuncControl.FnModeL And 4) <> 0 Then
                cboLFnMode.SelectedIndex = 1
            Else
                cboLFnMode.SelectedIndex = 0
            End If
            If (FormatABG.SFuncControl.FnModeL And 8) <> 0 Then
                cboRFnMode.SelectedIndex = 1
            Else
                cboRFnMode.SelectedIndex = 0
            End If
            hexLedSpecialEnL.Value = FormatABG.SFuncControl.LedSpecialEnL
            hexLedSpecialEnH.Value = FormatABG.SFuncControl.LedSpecialEnH
            hexI2cConfigL.Value = FormatABG.SFuncControl.I2cConfigL
            hexI2cConfigH.Value = FormatABG.SFuncControl.I2cConfigH
            hexSFuncReserved0_0.Value = FormatABG.SFuncControl.Reserved0(0)
            hexSFuncReserved0_1.Value = FormatABG.SFuncControl.Reserved0(1)
            hexSFuncReserved0_2.Value = FormatABG.SFuncControl.Reserved0(2)
            hexSFuncReserved0_3.Value = FormatABG.SFuncControl.Reserved0(3)
            hexSFuncReserved0_4.Value = FormatABG.SFuncControl.Reserved0(4)
            hexSFuncReserved0_5.Value = FormatABG.SFuncControl.Reserved0(5)
            hexSFuncReserved0_6.Value = FormatABG.SFuncControl.Reserved0(6)
            hexSFuncReserved0_7.Value = FormatABG.SFuncControl.Reserved0(7)
            hexSFuncReserved0_8.Value = FormatABG.SFuncControl.Reserved0(8)
            hexSFuncReserved0_9.Value = FormatABG.SFuncControl.Reserved0(9)
            hexSFuncReserved0_10.Value = FormatABG.SFuncControl.Reserved0(10)
            hexSFuncReserved0_11.Value = FormatABG.SFuncControl.Reserved0(11)
            hexSFuncReserved0_12.Value = FormatABG.SFuncControl.Reserved0(12)
            hexSFuncReserved0_13.Value = FormatABG.SFuncControl.Reserved0(13)
            hexSFuncReserved0_14.Value = FormatABG.SFuncControl.Reserved0(14)
            hexSFuncReserved0_15.Value = FormatABG.SFuncControl.Reserved0(15)
            hexSFuncReserved0_16.Value = FormatABG.SFuncControl.Reserved0(16)
            hexSFuncReserved0_17.Value = FormatABG.SFuncControl.Reserved0(17)
            hexPWMOnDuty.Value = FormatABG.SFuncControl.PWMOnDuty
            hexPWMPeriod.Value = FormatABG.SFuncControl.PWMPeriod
            hexPWMStep.Value = FormatABG.SFuncControl.PWMStep
            ' Each masked bit becomes an Integer that is converted to Boolean, so any non-zero
            ' result checks the box.
            chkPWMAutoPorOn.Checked = FormatABG.SFuncControl.PWMFlags And 1
            chkPWMAutoKeyOn.Checked = FormatABG.SFuncControl.PWMFlags And 2
            chkPWMAutoOffEn.Checked = FormatABG.SFuncControl.PWMFlags And 4
            chkPWM_PWMInverted.Checked = FormatABG.SFuncControl.PWMFlags And 8
            ' Only the upper four bits are shown in the hex box, because the lower four already
            ' appear as check boxes. For example, PWMFlags = &H35 checks AutoPorOn and AutoOffEn
            ' and shows &H30.
            hexPWMFlags.Value = FormatABG.SFuncControl.PWMFlags And &HF0
            hexPWMAutoOffTimeL.Value = FormatABG.SFuncControl.PWMAutoOffTimeLow
            hexPWMAutoOffTimeH.Value = FormatABG.SFuncControl.PWMAutoOffTimeHigh
            hexSFuncReserved1_0.Value = FormatABG.SFuncControl.Reserved1(0)
            hexSFuncReserved1_1.Value = FormatABG.SFuncControl.Reserved1(1)
            hexSFuncReserved1_2.Value = FormatABG.SFuncControl.Reserved1(2)
            hexSFuncReserved1_3.Value = FormatABG.SFuncControl.Reserved1(3)
            hexSFuncReserved1_4.Value = FormatABG.SFuncControl.Reserved1(4)
            hexSFuncReserved1_5.Value = FormatABG.SFuncControl.Reserved1(5)
            hexSFuncReserved1_6.Value = FormatABG.SFuncControl.Reserved1(6)
            hexSFuncReserved1_7.Value = FormatABG.SFuncControl.Reserved1(7)
            hexSFuncReserved1_8.Value = FormatABG.SFuncControl.Reserved1(8)
            hexSFuncReserved1_9.Value = FormatABG.SFuncControl.Reserved1(9)
            hexSFuncReserved1_10.Value = FormatABG.SFuncControl.Reserved1(10)
            hexSFuncReserved1_11.Value = FormatABG.SFuncControl.Reserved1(11)
            hexSFuncReserved1_12.Value = FormatABG.SFuncControl.Reserved1(12)
            hexSFuncReserved1_13.Value = FormatABG.SFuncControl.Reserved1(13)
            hexSFuncReserved1_14.Value = FormatABG.SFuncControl.Reserved1(14)
            hexSFuncReserved1_15.Value = FormatABG.SFuncControl.Reserved1(15)
            hexSFuncReserved1_16.Value = FormatABG.SFuncControl.Reserved1(16)
            hexSFuncReserved1_17.Value = FormatABG.SFuncControl.Reserved1(17)
            hexSFuncReserved1_18.Value = FormatABG.SFuncControl.Reserved1(18)
            hexSFuncReserved1_19.Value = FormatABG.SFuncControl.Reserved1(19)
            hexSFuncReserved1_20.Value = FormatABG.SFuncControl.Reserved1(20)
            hexSFuncReserved1_21.Value = FormatABG.SFuncControl.Reserved1(21)
            hexSFuncReserved1_22.Value = FormatABG.SFuncControl.Reserved1(22)
            hexSFuncReserved1_23.Value = FormatABG.SFuncControl.Reserved1(23)
            hexSFuncReserved1_24.Value = FormatABG.SFuncControl.Reserved1(24)
            hexSFuncReserved1_25.Value = FormatABG.SFuncControl.Reserved1(25)
            ' Set only after every Basic control is filled.
            BasicPages_IsLoaded = True
        End If
        If page = "Matrix0" And (Not Matrix0Page_IsLoaded) Then
            ' The new instance is used only for its runtime type. The match is exact, so controls
            ' of a type derived from UCFABMatrix0Key are skipped.
            Dim label As New UCFABMatrix0Key
            For Each ctrl In tpgMatrix0.Controls
                ' Every control on the tab page is checked, but only key controls read their own
                ' data from the buffer.
                If ctrl.GetType Is label.GetType Then
                    DirectCast(ctrl, UCFABMatrix0Key).LoadData()
                End If
            Next
            Matrix0Page_IsLoaded = True
        End If
        If page = "Matrix1" And (Not Matrix1Page_IsLoaded) Then
            Dim label As New UCFABMatrix1Key
            For Each ctrl In tpgMatrix1.Controls
                If ctrl.GetType Is label.GetType Then
                    DirectCast(ctrl, UCFABMatrix1Key).LoadData()
                End If
            Next
            Matrix1Page_IsLoaded = True
        End If
        If page = "Matrix2" And (Not Matrix2Page_IsLoaded) Then
            Dim label As New UCFABMatrix2Key
            For Each ctrl In tpgMatrix2.Controls
                If ctrl.GetType Is label.GetType Then
                    DirectCast(ctrl, UCFABMatrix2Key).LoadData()
                End If
            Next
            Matrix2Page_IsLoaded = True
        End If
        If page = "Matrix3" And (Not Matrix3Page_IsLoaded) Then
            Dim label As New UCFABMatrix3Key
            For Each ctrl In tpgMatrix3.Controls
                If ctrl.GetType Is label.GetType Then
                    DirectCast(ctrl, UCFABMatrix3Key).LoadData()
                End If
            Next
            Matrix3Page_IsLoaded = True
        End If
        ' The MacroKeys pages have no loaded flag, so each call refreshes their key controls from
        ' FormatABG again.
        If page = "MacroKeys0" Then
            Dim label As New UCFABMacroKey
            For Each ctrl In tpgMacroKeys0.Controls
                If ctrl.GetType Is label.GetType Then
                    DirectCast(ctrl, UCFABMacroKey).LoadData()
                End If
            Next
        End If
        If page = "MacroKeys1" Then
            Dim label As New UCFABMacroKey
            For Each ctrl In tpgMacroKeys1.Controls
                If ctrl.GetType Is label.GetType Then
                    DirectCast(ctrl, UCFABMacroKey).LoadData()
                End If
            Next
        End If
        If page = "MacroKeys2" Then
            Dim label As New UCFABMacroKey
            For Each ctrl In tpgMacroKeys2.Controls
                If ctrl.GetType Is label.GetType Then
                    DirectCast(ctrl, UCFABMacroKey).LoadData()
                End If
            Next
        End If
        If page = "MacroKeys3" Then
            Dim label As New UCFABMacroKey
            For Each ctrl In tpgMacroKeys3.Controls
                If ctrl.GetType Is label.GetType Then
                    DirectCast(ctrl, UCFABMacroKey).LoadData()
                End If
            Next
        End If
        If page = "MacroKeys4" Then
            Dim label As New UCFABMacroKey
            For Each ctrl In tpgMacroKeys4.Controls
                If ctrl.GetType Is label.GetType Then
                    DirectCast(ctrl, UCFABMacroKey).LoadData()
                End If
            Next
        End If
        ' MacroKeys5 is the last page name handled. Any larger index would fill nothing.
        If page = "MacroKeys5" Then
            Dim label As New UCFABMacroKey
            For Each ctrl In tpgMacroKeys5.Controls
                If ctrl.GetType Is label.GetType Then
                    DirectCast(ctrl, UCFABMacroKey).LoadData()
                End If
            Next
        End If
    End Sub

End Class
