' A form for editing a key-matrix configuration held in FormatABG: SaveGuiToBuf copies the form's
' controls into FormatABG's Header, ghost-flag and SFuncControl fields, and LoadData(pageName)
' repaints a tab page from FormatABG. Per-page IsLoaded flags control whether a page is rebuilt,
' so each handler that changes FormatABG outside the GUI clears the flag for that page before
' calling LoadData. Changing tabs, clearing or copying a matrix, importing a file and editing a
' macro key all end in a LoadData call for the page whose data changed. The macro-key controls
' report edits through DefinitionChanged handlers, which
' AddUcfabMacroKeyEventHandlerDefinitionChanged attaches.
Partial Public Class FrmFormatAB
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies every editable field on the form into FormatABG, so that the buffer holds the user's
    ''' latest input before another step works on it. mnuImport_Click calls it before LoadData
    ''' repaints pages from the buffer, which would otherwise discard edits made on the form. Each
    ''' CByte throws OverflowException if a control's Value falls outside 0..255, so every hex
    ''' control must keep its value within one byte.
    ''' </summary>
    Private Sub SaveGuiToBuf()

        ' Validate makes the focused control raise its validation events, so a value that has been
        ' typed but not yet committed is in place before the controls are read below.
        Validate()

        ' The format ID is the one field copied the other way, from the buffer to the control, so
        ' any edit in hexFormatID is not saved to FormatABG.
        hexFormatID.Value = FormatABG.Header.FormatID
        ' Reserved0 takes seven bytes, indexes 0 to 6, one control per byte in order.
        FormatABG.Header.Reserved0(0) = CByte(hexReserved00.Value)
        FormatABG.Header.Reserved0(1) = CByte(hexReserved01.Value)
        FormatABG.Header.Reserved0(2) = CByte(hexReserved02.Value)
        FormatABG.Header.Reserved0(3) = CByte(hexReserved03.Value)
        FormatABG.Header.Reserved0(4) = CByte(hexReserved04.Value)
        FormatABG.Header.Reserved0(5) = CByte(hexReserved05.Value)
        FormatABG.Header.Reserved0(6) = CByte(hexReserved06.Value)
        ' MfrData is filled from twenty controls, indexes 0 to 19, so index n comes from
        ' hexMfrDatan.
        FormatABG.Header.MfrData(0) = CByte(hexMfrData0.Value)
        FormatABG.Header.MfrData(1) = CByte(hexMfrData1.Value)
        FormatABG.Header.MfrData(2) = CByte(hexMfrData2.Value)
        FormatABG.Header.MfrData(3) = CByte(hexMfrData3.Value)
        FormatABG.Header.MfrData(4) = CByte(hexMfrData4.Value)
        FormatABG.Header.MfrData(5) = CByte(hexMfrData5.Value)
        FormatABG.Header.MfrData(6) = CByte(hexMfrData6.Value)
        FormatABG.Header.MfrData(7) = CByte(hexMfrData7.Value)
        FormatABG.Header.MfrData(8) = CByte(hexMfrData8.Value)
        FormatABG.Header.MfrData(9) = CByte(hexMfrData9.Value)
        FormatABG.Header.MfrData(10) = CByte(hexMfrData10.Value)
        FormatABG.Header.MfrData(11) = CByte(hexMfrData11.Value)
        FormatABG.Header.MfrData(12) = CByte(hexMfrData12.Value)
        FormatABG.Header.MfrData(13) = CByte(hexMfrData13.Value)
        FormatABG.Header.MfrData(14) = CByte(hexMfrData14.Value)
        FormatABG.Header.MfrData(15) = CByte(hexMfrData15.Value)
        FormatABG.Header.MfrData(16) = CByte(hexMfrData16.Value)
        FormatABG.Header.MfrData(17) = CByte(hexMfrData17.Value)
        FormatABG.Header.MfrData(18) = CByte(hexMfrData18.Value)
        FormatABG.Header.MfrData(19) = CByte(hexMfrData19.Value)
        ' Reserved1 in the header takes eight bytes, indexes 0 to 7, from the hexReserved1x
        ' controls. Those are a separate set of controls from hexReserved0x above.
        FormatABG.Header.Reserved1(0) = CByte(hexReserved10.Value)
        FormatABG.Header.Reserved1(1) = CByte(hexReserved11.Value)
        FormatABG.Header.Reserved1(2) = CByte(hexReserved12.Value)
        FormatABG.Header.Reserved1(3) = CByte(hexReserved13.Value)
        FormatABG.Header.Reserved1(4) = CByte(hexReserved14.Value)
        FormatABG.Header.Reserved1(5) = CByte(hexReserved15.Value)
        FormatABG.Header.Reserved1(6) = CByte(hexReserved16.Value)
        FormatABG.Header.Reserved1(7) = CByte(hexReserved17.Value)
        ' Each debounce time is stored as a single byte, so the value must fit in 0..255.
        FormatABG.Header.DebounceDownTime = CByte(hexDebounceDownTime.Value)
        FormatABG.Header.DebounceUpTime = CByte(hexDebounceUpTime.Value)
        FormatABG.Header.Reserved2(0) = CByte(hexReserved20.Value)
        FormatABG.Header.Reserved2(1) = CByte(hexReserved21.Value)

        ' Stores one ghost-disabled flag byte per matrix column, columns 0 to 19. The byte is
        ' copied exactly as the control holds it.
        FormatABG.GhostDisabledFlagByte(0) = CByte(hexCol00GhostDisabled.Value)
        FormatABG.GhostDisabledFlagByte(1) = CByte(hexCol01GhostDisabled.Value)
        FormatABG.GhostDisabledFlagByte(2) = CByte(hexCol02GhostDisabled.Value)
        FormatABG.GhostDisabledFlagByte(3) = CByte(hexCol03GhostDisabled.Value)
        FormatABG.GhostDisabledFlagByte(4) = CByte(hexCol04GhostDisabled.Value)
        FormatABG.GhostDisabledFlagByte(5) = CByte(hexCol05GhostDisabled.Value)
        FormatABG.GhostDisabledFlagByte(6) = CByte(hexCol06GhostDisabled.Value)
        FormatABG.GhostDisabledFlagByte(7) = CByte(hexCol07GhostDisabled.Value)
        FormatABG.GhostDisabledFlagByte(8) = CByte(hexCol08GhostDisabled.Value)
        FormatABG.GhostDisabledFlagByte(9) = CByte(hexCol09GhostDisabled.Value)
        FormatABG.GhostDisabledFlagByte(10) = CByte(hexCol10GhostDisabled.Value)
        FormatABG.GhostDisabledFlagByte(11) = CByte(hexCol11GhostDisabled.Value)
        FormatABG.GhostDisabledFlagByte(12) = CByte(hexCol12GhostDisabled.Value)
        FormatABG.GhostDisabledFlagByte(13) = CByte(hexCol13GhostDisabled.Value)
        FormatABG.GhostDisabledFlagByte(14) = CByte(hexCol14GhostDisabled.Value)
        FormatABG.GhostDisabledFlagByte(15) = CByte(hexCol15GhostDisabled.Value)
        FormatABG.GhostDisabledFlagByte(16) = CByte(hexCol16GhostDisabled.Value)
        FormatABG.GhostDisabledFlagByte(17) = CByte(hexCol17GhostDisabled.Value)
        FormatABG.GhostDisabledFlagByte(18) = CByte(hexCol18GhostDisabled.Value)
        FormatABG.GhostDisabledFlagByte(19) = CByte(hexCol19GhostDisabled.Value)

        ' compose mode
        FormatABG.SFuncControl.FnModeL = 0
        ' FnModeL has just been reset to zero and is built up bit by bit: bit 0 for left power-on,
        ' bit 1 for right power-on, bit 2 when the left mode combo is at index 1, and bit 3 when
        ' the right mode combo is at index 1. The upper four bits stay zero. For example, left
        ' power-on checked with the right combo at index 1 gives &H01 Or &H08 = &H09. Index 0, or
        ' no selection (-1), leaves the mode bit clear.
        If (chkLfnPowerOn.Checked = True) Then
            FormatABG.SFuncControl.FnModeL = CByte(FormatABG.SFuncControl.FnModeL Or &H1)
        End If
        If (chkRfnPowerOn.Checked = True) Then
            FormatABG.SFuncControl.FnModeL = CByte(FormatABG.SFuncControl.FnModeL Or &H2)
        End If
        If (cboLFnMode.SelectedIndex = 1) Then
            FormatABG.SFuncControl.FnModeL = CByte(FormatABG.SFuncControl.FnModeL Or &H4)
        End If
        If (cboRFnMode.SelectedIndex = 1) Then
            FormatABG.SFuncControl.FnModeL = CByte(FormatABG.SFuncControl.FnModeL Or &H8)
        End If
        ' The LED special-enable value is split into a low byte and a high byte, each edited in
        ' its own control.
        FormatABG.SFuncControl.LedSpecialEnL = CByte(hexLedSpecialEnL.Value)
        FormatABG.SFuncControl.LedSpecialEnH = CByte(hexLedSpecialEnH.Value)
        ' The I2C configuration is split into low and high bytes in the same way.
        FormatABG.SFuncControl.I2cConfigL = CByte(hexI2cConfigL.Value)
        FormatABG.SFuncControl.I2cConfigH = CByte(hexI2cConfigH.Value)
        ' SFuncControl.Reserved0 takes eighteen bytes, indexes 0 to 17.
        FormatABG.SFuncControl.Reserved0(0) = CByte(hexSFuncReserved0_0.Value)
        FormatABG.SFuncControl.Reserved0(1) = CByte(hexSFuncReserved0_1.Value)
        FormatABG.SFuncControl.Reserved0(2) = CByte(hexSFuncReserved0_2.Value)
        FormatABG.SFuncControl.Reserved0(3) = CByte(hexSFuncReserved0_3.Value)
        FormatABG.SFuncControl.Reserved0(4) = CByte(hexSFuncReserved0_4.Value)
        FormatABG.SFuncControl.Reserved0(5) = CByte(hexSFuncReserved0_5.Value)
        FormatABG.SFuncControl.Reserved0(6) = CByte(hexSFuncReserved0_6.Value)
        FormatABG.SFuncControl.Reserved0(7) = CByte(hexSFuncReserved0_7.Value)
        FormatABG.SFuncControl.Reserved0(8) = CByte(hexSFuncReserved0_8.Value)
        FormatABG.SFuncControl.Reserved0(9) = CByte(hexSFuncReserved0_9.Value)
        FormatABG.SFuncControl.Reserved0(10) = CByte(hexSFuncReserved0_10.Value)
        FormatABG.SFuncControl.Reserved0(11) = CByte(hexSFuncReserved0_11.Value)
        FormatABG.SFuncControl.Reserved0(12) = CByte(hexSFuncReserved0_12.Value)
        FormatABG.SFuncControl.Reserved0(13) = CByte(hexSFuncReserved0_13.Value)
        FormatABG.SFuncControl.Reserved0(14) = CByte(hexSFuncReserved0_14.Value)
        FormatABG.SFuncControl.Reserved0(15) = CByte(hexSFuncReserved0_15.Value)
        FormatABG.SFuncControl.Reserved0(16) = CByte(hexSFuncReserved0_16.Value)
        FormatABG.SFuncControl.Reserved0(17) = CByte(hexSFuncReserved0_17.Value)
        ' Duty, period and step for the PWM are each copied as a single raw byte.
        FormatABG.SFuncControl.PWMOnDuty = CByte(hexPWMOnDuty.Value)
        FormatABG.SFuncControl.PWMPeriod = CByte(hexPWMPeriod.Value)
        FormatABG.SFuncControl.PWMStep = CByte(hexPWMStep.Value)
        ' Only the upper nibble of PWMFlags comes from the hex control; the low four bits are set
        ' by the check boxes below. For example, with the control at &H3F and only auto-POR-on and
        ' inverted checked: &H3F And &HF0 = &H30, and &H30 Or &H01 Or &H08 = &H39. Any low bits
        ' typed into the control are dropped.
        FormatABG.SFuncControl.PWMFlags = CByte(hexPWMFlags.Value And &HF0)
        ' Bit 0 of PWMFlags comes from the auto-on-at-power-on check box.
        If (chkPWMAutoPorOn.Checked = True) Then
            FormatABG.SFuncControl.PWMFlags = CByte(FormatABG.SFuncControl.PWMFlags Or &H1)
        End If
        ' Bit 1 comes from the auto-on-at-key-press check box.
        If (chkPWMAutoKeyOn.Checked = True) Then
            FormatABG.SFuncControl.PWMFlags = CByte(FormatABG.SFuncControl.PWMFlags Or &H2)
        End If
        ' Bit 2 comes from the auto-off-enable check box.
        If (chkPWMAutoOffEn.Checked = True) Then
            FormatABG.SFuncControl.PWMFlags = CByte(FormatABG.SFuncControl.PWMFlags Or &H4)
        End If
        ' Bit 3 comes from the inverted-output check box.
        If (chkPWM_PWMInverted.Checked = True) Then
            FormatABG.SFuncControl.PWMFlags = CByte(FormatABG.SFuncControl.PWMFlags Or &H8)
        End If
        ' The auto-off time is kept as two bytes, low then high, each taken from its own control.
        FormatABG.SFuncControl.PWMAutoOffTimeLow = CByte(hexPWMAutoOffTimeL.Value)
        FormatABG.SFuncControl.PWMAutoOffTimeHigh = CByte(hexPWMAutoOffTimeH.Value)
        ' SFuncControl.Reserved1 takes twenty-six bytes, indexes 0 to 25.
        FormatABG.SFuncControl.Reserved1(0) = CByte(hexSFuncReserved1_0.Value)
        FormatABG.SFuncControl.Reserved1(1) = CByte(hexSFuncReserved1_1.Value)
        FormatABG.SFuncControl.Reserved1(2) = CByte(hexSFuncReserved1_2.Value)
        FormatABG.SFuncControl.Reserved1(3) = CByte(hexSFuncReserved1_3.Value)
        FormatABG.SFuncControl.Reserved1(4) = CByte(hexSFuncReserved1_4.Value)
        FormatABG.SFuncControl.Reserved1(5) = CByte(hexSFuncReserved1_5.Value)
        FormatABG.SFuncControl.Reserved1(6) = CByte(hexSFuncReserved1_6.Value)
        FormatABG.SFuncControl.Reserved1(7) = CByte(hexSFuncReserved1_7.Value)
        FormatABG.SFuncControl.Reserved1(8) = CByte(hexSFuncReserved1_8.Value)
        FormatABG.SFuncControl.Reserved1(9) = CByte(hexSFuncReserved1_9.Value)
        FormatABG.SFuncControl.Reserved1(10) = CByte(hexSFuncReserved1_10.Value)
        FormatABG.SFuncControl.Reserved1(11) = CByte(hexSFuncReserved1_11.Value)
        FormatABG.SFuncControl.Reserved1(12) = CByte(hexSFuncReserved1_12.Value)
        FormatABG.SFuncControl.Reserved1(13) = CByte(hexSFuncReserved1_13.Value)
        FormatABG.SFuncControl.Reserved1(14) = CByte(hexSFuncReserved1_14.Value)
        FormatABG.SFuncControl.Reserved1(15) = CByte(hexSFuncReserved1_15.Value)
        FormatABG.SFuncControl.Reserved1(16) = CByte(hexSFuncReserved1_16.Value)
        FormatABG.SFuncControl.Reserved1(17) = CByte(hexSFuncReserved1_17.Value)
        FormatABG.SFuncControl.Reserved1(18) = CByte(hexSFuncReserved1_18.Value)
        FormatABG.SFuncControl.Reserved1(19) = CByte(hexSFuncReserved1_19.Value)
        FormatABG.SFuncControl.Reserved1(20) = CByte(hexSFuncReserved1_20.Value)
        FormatABG.SFuncControl.Reserved1(21) = CByte(hexSFuncReserved1_21.Value)
        FormatABG.SFuncControl.Reserved1(22) = CByte(hexSFuncReserved1_22.Value)
        FormatABG.SFuncControl.Reserved1(23) = CByte(hexSFuncReserved1_23.Value)
        FormatABG.SFuncControl.Reserved1(24) = CByte(hexSFuncReserved1_24.Value)
        FormatABG.SFuncControl.Reserved1(25) = CByte(hexSFuncReserved1_25.Value)

    End Sub

    ''' <summary>
    ''' Loads the page for the newly chosen tab. Nothing happens while IsInInit is True, so tab
    ''' changes made during setup do not trigger loads.
    ''' </summary>
    Private Sub tabFAB_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabFAB.SelectedIndexChanged
        If (IsInInit = False) Then
            ' When the SK key data has been modified, the key names are generated again and the
            ' loaded flags for the basic, matrix and macro pages are cleared. The next LoadData
            ' then treats those pages as not loaded.
            If (FormatABG.IsSKKeyModified = True) Then
                FormatABG.GenerateSKKeyName()
                BasicPages_IsLoaded = False
                Matrix0Page_IsLoaded = False
                Matrix1Page_IsLoaded = False
                Matrix2Page_IsLoaded = False
                Matrix3Page_IsLoaded = False
                MacroKeysPage_IsLoaded = False
            End If

            ' Tab indexes 0 and 1 both load "Basic", indexes 2 to 5 load Matrix0 to Matrix3, and
            ' indexes 6 to 11 load MacroKeys0 to MacroKeys5. Any other index loads nothing.
            Select Case tabFAB.SelectedIndex
                Case 0
                    LoadData("Basic")
                Case 1
                    LoadData("Basic")
                Case 2
                    LoadData("Matrix0")
                Case 3
                    LoadData("Matrix1")
                Case 4
                    LoadData("Matrix2")
                Case 5
                    LoadData("Matrix3")
                Case 6
                    LoadData("MacroKeys0")
                Case 7
                    LoadData("MacroKeys1")
                Case 8
                    LoadData("MacroKeys2")
                Case 9
                    LoadData("MacroKeys3")
                Case 10
                    LoadData("MacroKeys4")
                Case 11
                    LoadData("MacroKeys5")
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Shows the About form as a modal dialog owned by this form. A form shown with ShowDialog is
    ''' not disposed when it closes, so Dispose is called once the dialog returns.
    ''' </summary>
    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        Dim f As New FrmAbout
        f.Owner = Me

        f.ShowDialog()
        f.Dispose()

    End Sub

    Private Sub tpgHeader_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tpgHeader.Click

    End Sub

    Private Sub hexReserved1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hexReserved01.Load

    End Sub

    Private Sub UcfabMacroKey7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UcfabMacroKey7.Load

    End Sub

    Private Sub FrmFormatAB_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Validated

    End Sub

    Private Sub FrmFormatAB_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Validating

    End Sub

    ''' <summary>
    ''' Clears the loaded flag before changing the buffer, so that the LoadData call that follows
    ''' treats Matrix0 as not loaded. Each clear and copy handler below uses the same order: flag,
    ''' then buffer change, then reload.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearMatrix0.Click
        Matrix0Page_IsLoaded = False
        FormatABG.ClearMatrix0()
        LoadData("Matrix0")
    End Sub

    ''' <summary>
    ''' Copies Matrix0 into Matrix1 and reloads only Matrix1, because the source matrix does not
    ''' change.
    ''' </summary>
    Private Sub btnCopyToMatrix1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyToMatrix1.Click
        Matrix1Page_IsLoaded = False
        FormatABG.CopyMatrix0To1()
        LoadData("Matrix1")
    End Sub

    ''' <summary>
    ''' Works the same way as the Matrix1 copy, but the target is Matrix2.
    ''' </summary>
    Private Sub btnCopyToMatrix2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyToMatrix2.Click
        Matrix2Page_IsLoaded = False
        FormatABG.CopyMatrix0To2()
        LoadData("Matrix2")
    End Sub

    ''' <summary>
    ''' Works the same way, but the target is Matrix3.
    ''' </summary>
    Private Sub btnCopyToMatrix3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyToMatrix3.Click
        Matrix3Page_IsLoaded = False
        FormatABG.CopyMatrix0To3()
        LoadData("Matrix3")
    End Sub

    ''' <summary>
    ''' Clears Matrix1 in the buffer and then rebuilds its page.
    ''' </summary>
    Private Sub btnClearMatrix1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearMatrix1.Click
        Matrix1Page_IsLoaded = False
        FormatABG.ClearMatrix1()
        LoadData("Matrix1")
    End Sub

    Private Sub btnClearMatrix2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearMatrix2.Click
        Matrix2Page_IsLoaded = False
        FormatABG.ClearMatrix2()
        LoadData("Matrix2")
    End Sub

    Private Sub btnClearMatrix3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearMatrix3.Click
        Matrix3Page_IsLoaded = False
        FormatABG.ClearMatrix3()
        LoadData("Matrix3")
    End Sub

    Private Sub UcfabMatrix2Key150_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UcfabMatrix2Key150.Load

    End Sub

    Private Sub UcfabMacroKey65_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UcfabMacroKey65.Load

    End Sub

    Private Sub UcsKeyNameLabel5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub UcfabMacroKey88_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UcfabMacroKey88.Load

    End Sub

    Private Sub UcfabMacroKey113_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UcfabMacroKey113.Load

    End Sub

    Private Sub UcfabMacroKey137_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UcfabMacroKey137.Load

    End Sub

    ''' <summary>
    ''' Copies Matrix2 into Matrix3, not Matrix0, and reloads only the Matrix3 page.
    ''' </summary>
    Private Sub btnCopyMatrix2To3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyMatrix2To3.Click
        Matrix3Page_IsLoaded = False
        FormatABG.CopyMatrix2To3()
        LoadData("Matrix3")
    End Sub

    Private Sub hexSFuncReserved17_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub hexSFuncReserved10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub UcfabMacroKey48_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UcfabMacroKey48.Load

    End Sub

    Private Sub UcfabMacroKey1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UcfabMacroKey1.Load

    End Sub

    ''' <summary>
    ''' Replaces the four key matrices in FormatABG with those from a file the user chooses.
    ''' Everything else in FormatABG is left unchanged.
    ''' </summary>
    Private Sub mnuImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuImport.Click

        Dim fab As New CFormatAB
        Dim fs As IO.FileStream
        Dim fName As String

        ' Commits the form's pending edits to the buffer first, because the LoadData call at the
        ' end repaints the page from the buffer. If the user cancels, the buffer has still been
        ' updated from the form.
        SaveGuiToBuf()
        ' The dialog is shown again until it returns a file that exists. Cancel returns without
        ' changing any matrix.
        Do
            If (ImportFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel) Then
                Return
            End If
        Loop While IO.File.Exists(ImportFileDialog1.FileName) = False

        fName = ImportFileDialog1.FileName

        ' The file is opened read-only. Finally closes it even if Load throws. In that case the
        ' exception propagates before any matrix is copied, so FormatABG is left unchanged.
        fs = IO.File.Open(fName, IO.FileMode.Open, IO.FileAccess.Read)
        Try
            fab.Load(fs)
        Finally
            fs.Close()
        End Try

        ' Only Matrix0 to Matrix3 are taken from the imported data. Each is copied into the
        ' existing FormatABG array from index 0. Array.CopyTo throws if the destination array is
        ' shorter than the source.
        fab.Matrix0.CopyTo(FormatABG.Matrix0, 0)
        fab.Matrix1.CopyTo(FormatABG.Matrix1, 0)
        fab.Matrix2.CopyTo(FormatABG.Matrix2, 0)
        fab.Matrix3.CopyTo(FormatABG.Matrix3, 0)

        ' SetLoadFlags runs before the pages are reloaded. Setting SelectedIndex raises
        ' SelectedIndexChanged only when the index actually changes, so the explicit
        ' LoadData("Basic") also refreshes the page when tab 0 was already selected.
        SetLoadFlags()
        tabFAB.SelectedIndex = 0
        LoadData("Basic")
        SetTitle()

    End Sub

    ''' <summary>
    ''' Loops over the direct child controls of each of the six macro tab pages and finds those
    ''' whose exact type is UCFABMacroKey. For each one it calls LoadData and attaches that tab's
    ''' DefinitionChanged handler. aInit is created only to supply the type for comparison, so
    ''' subclasses and controls nested inside containers are not matched. AddHandler adds a new
    ''' subscription on every call, so calling this method twice makes each handler run twice per
    ''' change.
    ''' </summary>
    Private Sub AddUcfabMacroKeyEventHandlerDefinitionChanged()


        Dim aInit As New UCFABMacroKey

        For Each aCtrl As Control In tpgMacroKeys0.Controls
            If (aCtrl.GetType Is aInit.GetType) Then
                CType(aCtrl, UCFABMacroKey).LoadData()
                AddHandler CType(aCtrl, UCFABMacroKey).DefinitionChanged, AddressOf UcfabMacroKeyInMacroTab0_DefinitionChanged
            End If
        Next

        For Each aCtrl As Control In tpgMacroKeys1.Controls
            If (aCtrl.GetType Is aInit.GetType) Then
                CType(aCtrl, UCFABMacroKey).LoadData()
                AddHandler CType(aCtrl, UCFABMacroKey).DefinitionChanged, AddressOf UcfabMacroKeyInMacroTab1_DefinitionChanged
            End If
        Next

        For Each aCtrl As Control In tpgMacroKeys2.Controls
            If (aCtrl.GetType Is aInit.GetType) Then
                CType(aCtrl, UCFABMacroKey).LoadData()
                AddHandler CType(aCtrl, UCFABMacroKey).DefinitionChanged, AddressOf UcfabMacroKeyInMacroTab2_DefinitionChanged
            End If
        Next

        For Each aCtrl As Control In tpgMacroKeys3.Controls
            If (aCtrl.GetType Is aInit.GetType) Then
                CType(aCtrl, UCFABMacroKey).LoadData()
                AddHandler CType(aCtrl, UCFABMacroKey).DefinitionChanged, AddressOf UcfabMacroKeyInMacroTab3_DefinitionChanged
            End If
        Next

        For Each aCtrl As Control In tpgMacroKeys4.Controls
            If (aCtrl.GetType Is aInit.GetType) Then
                CType(aCtrl, UCFABMacroKey).LoadData()
                AddHandler CType(aCtrl, UCFABMacroKey).DefinitionChanged, AddressOf UcfabMacroKeyInMacroTab4_DefinitionChanged
            End If
        Next

        For Each aCtrl As Control In tpgMacroKeys5.Controls
            If (aCtrl.GetType Is aInit.GetType) Then
                CType(aCtrl, UCFABMacroKey).LoadData()
                AddHandler CType(aCtrl, UCFABMacroKey).DefinitionChanged, AddressOf UcfabMacroKeyInMacroTab5_DefinitionChanged
            End If
        Next


    End Sub

    ''' <summary>
    ''' Reloads the MacroKeys0 page when any key on the first macro tab changes its definition. The
    ''' other five handlers do the same for their own tab.
    ''' </summary>
    Private Sub UcfabMacroKeyInMacroTab0_DefinitionChanged(sender As System.Object, e As System.EventArgs)
        LoadData("MacroKeys0")
    End Sub

    Private Sub UcfabMacroKeyInMacroTab1_DefinitionChanged(sender As System.Object, e As System.EventArgs)
        LoadData("MacroKeys1")
    End Sub

    Private Sub UcfabMacroKeyInMacroTab2_DefinitionChanged(sender As System.Object, e As System.EventArgs)
        LoadData("MacroKeys2")
    End Sub

    Private Sub UcfabMacroKeyInMacroTab3_DefinitionChanged(sender As System.Object, e As System.EventArgs)
        LoadData("MacroKeys3")
    End Sub

    Private Sub UcfabMacroKeyInMacroTab4_DefinitionChanged(sender As System.Object, e As System.EventArgs)
        LoadData("MacroKeys4")
    End Sub

    Private Sub UcfabMacroKeyInMacroTab5_DefinitionChanged(sender As System.Object, e As System.EventArgs)
        LoadData("MacroKeys5")
    End Sub


End Class
