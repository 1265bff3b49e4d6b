' Copies the editor's controls into the shared FormatABG buffer and handles tab changes, the
' matrix clear and copy buttons, and the import menu. SaveGuiToBuf writes the header,
' special-function, USB ID and string fields from their controls into FormatABG, and mnuImport
' calls it first so that on-screen edits reach the buffer before the matrices are replaced. The
' page handlers share one order of steps: clear that page's IsLoaded flag, change FormatABG, then
' call LoadData with the page's name.
Imports System.IO

Partial Public Class FrmFormatAB
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes control values into FormatABG one field at a time. Each array index matches the
    ''' number in its control's name, except the Extended bytes near the end.
    ''' </summary>
    Private Sub SaveGuiToBuf()
        ' Validates the form so that a value still being typed into the focused control is
        ' committed before the controls are read below.
        Me.Validate()

        ' This line runs from buffer to control, the reverse of the other lines here, so FormatID
        ' in the buffer is left as it was and the control is refreshed from it.
        hexFormatID.Value = FormatABG.Header.FormatID


        FormatABG.Header.Reserved0(0) = hexReserved00.Value
        FormatABG.Header.Reserved0(1) = hexReserved01.Value
        FormatABG.Header.Reserved0(2) = hexReserved02.Value
        FormatABG.Header.Reserved0(3) = hexReserved03.Value
        FormatABG.Header.Reserved0(4) = hexReserved04.Value
        FormatABG.Header.Reserved0(5) = hexReserved05.Value
        FormatABG.Header.Reserved0(6) = hexReserved06.Value

        FormatABG.Header.MfrData(0) = hexMfrData0.Value
        FormatABG.Header.MfrData(1) = hexMfrData1.Value
        FormatABG.Header.MfrData(2) = hexMfrData2.Value
        FormatABG.Header.MfrData(3) = hexMfrData3.Value
        FormatABG.Header.MfrData(4) = hexMfrData4.Value
        FormatABG.Header.MfrData(5) = hexMfrData5.Value
        FormatABG.Header.MfrData(6) = hexMfrData6.Value

        FormatABG.Header.MfrData(7) = hexMfrData7.Value
        FormatABG.Header.MfrData(8) = hexMfrData8.Value
        FormatABG.Header.MfrData(9) = hexMfrData9.Value
        FormatABG.Header.MfrData(10) = hexMfrData10.Value
        FormatABG.Header.MfrData(11) = hexMfrData11.Value
        FormatABG.Header.MfrData(12) = hexMfrData12.Value
        FormatABG.Header.MfrData(13) = hexMfrData13.Value

        FormatABG.Header.MfrData(14) = hexMfrData14.Value
        FormatABG.Header.MfrData(15) = hexMfrData15.Value
        FormatABG.Header.MfrData(16) = hexMfrData16.Value
        FormatABG.Header.MfrData(17) = hexMfrData17.Value
        FormatABG.Header.MfrData(18) = hexMfrData18.Value
        FormatABG.Header.MfrData(19) = hexMfrData19.Value

        FormatABG.Header.Reserved1(0) = hexReserved10.Value
        FormatABG.Header.Reserved1(1) = hexReserved11.Value
        FormatABG.Header.Reserved1(2) = hexReserved12.Value
        FormatABG.Header.Reserved1(3) = hexReserved13.Value
        FormatABG.Header.Reserved1(4) = hexReserved14.Value
        FormatABG.Header.Reserved1(5) = hexReserved15.Value
        FormatABG.Header.Reserved1(6) = hexReserved16.Value
        FormatABG.Header.Reserved1(7) = hexReserved17.Value

        FormatABG.Header.DebounceDownTime = hexDebounceDownTime.Value
        FormatABG.Header.DebounceUpTime = hexDebounceUpTime.Value
        FormatABG.Header.Reserved2(0) = hexReserved20.Value
        FormatABG.Header.Reserved2(1) = hexReserved21.Value

        ' Special Function Control
        FormatABG.SFuncControl.LFnMode = cboLFnMode.SelectedIndex
        FormatABG.SFuncControl.RFnMode = cboRFnMode.SelectedIndex
        FormatABG.SFuncControl.GPOPowerOnState = hexGPOPowerOnState.Value
        FormatABG.SFuncControl.GPOConfig0 = hexGPOConfig0.Value
        FormatABG.SFuncControl.GPOConfig1 = hexGPOConfig1.Value
        FormatABG.SFuncControl.SCOStateNum = hexSCOStateNum.Value
        FormatABG.SFuncControl.SCOPowerOnState = hexSCOPowerOnState.Value
        FormatABG.SFuncControl.SCOStateTable(0) = hexSCOStateTable00.Value
        FormatABG.SFuncControl.SCOStateTable(1) = hexSCOStateTable01.Value
        FormatABG.SFuncControl.SCOStateTable(2) = hexSCOStateTable02.Value
        FormatABG.SFuncControl.SCOStateTable(3) = hexSCOStateTable03.Value
        FormatABG.SFuncControl.SCOStateTable(4) = hexSCOStateTable04.Value
        FormatABG.SFuncControl.SCOStateTable(5) = hexSCOStateTable05.Value
        FormatABG.SFuncControl.SCOStateTable(6) = hexSCOStateTable06.Value
        FormatABG.SFuncControl.SCOStateTable(7) = hexSCOStateTable07.Value
        FormatABG.SFuncControl.SCOStateTable(8) = hexSCOStateTable08.Value
        FormatABG.SFuncControl.SCOStateTable(9) = hexSCOStateTable09.Value
        FormatABG.SFuncControl.SCOStateTable(10) = hexSCOStateTable10.Value
        FormatABG.SFuncControl.SCOStateTable(11) = hexSCOStateTable11.Value
        FormatABG.SFuncControl.SCOStateTable(12) = hexSCOStateTable12.Value
        FormatABG.SFuncControl.SCOStateTable(13) = hexSCOStateTable13.Value
        FormatABG.SFuncControl.SCOStateTable(14) = hexSCOStateTable14.Value
        FormatABG.SFuncControl.SCOStateTable(15) = hexSCOStateTable15.Value
        FormatABG.SFuncControl.SCOGPOMask = hexSCOGPOMask.Value
        FormatABG.SFuncControl.PWMPeriod = hexPWMPeriod.Value
        FormatABG.SFuncControl.PWMLevelNum = hexPWMLevelNum.Value
        ' Bit 7 of the power-on level holds the auto key-on flag from the check box, and the low
        ' seven bits come from the hex control. For example, a control value of &H05 becomes &H85
        ' when checked, and a value of &H85 becomes &H05 when unchecked.
        If chkPWMAutoKeyOn.Checked Then
            FormatABG.SFuncControl.PWMPowerOnLevel = hexPWMPowerOnLevel.Value Or &H80
        Else
            FormatABG.SFuncControl.PWMPowerOnLevel = hexPWMPowerOnLevel.Value And &H7F
        End If
        FormatABG.SFuncControl.PWMLevelTable(0) = hexPWMLevelTable00.Value
        FormatABG.SFuncControl.PWMLevelTable(1) = hexPWMLevelTable01.Value
        FormatABG.SFuncControl.PWMLevelTable(2) = hexPWMLevelTable02.Value
        FormatABG.SFuncControl.PWMLevelTable(3) = hexPWMLevelTable03.Value
        FormatABG.SFuncControl.PWMLevelTable(4) = hexPWMLevelTable04.Value
        FormatABG.SFuncControl.PWMLevelTable(5) = hexPWMLevelTable05.Value
        FormatABG.SFuncControl.PWMLevelTable(6) = hexPWMLevelTable06.Value
        FormatABG.SFuncControl.PWMLevelTable(7) = hexPWMLevelTable07.Value
        FormatABG.SFuncControl.PWMLevelTable(8) = hexPWMLevelTable08.Value
        FormatABG.SFuncControl.PWMLevelTable(9) = hexPWMLevelTable09.Value
        FormatABG.SFuncControl.PWMLevelTable(10) = hexPWMLevelTable10.Value
        FormatABG.SFuncControl.PWMLevelTable(11) = hexPWMLevelTable11.Value
        FormatABG.SFuncControl.PWMLevelTable(12) = hexPWMLevelTable12.Value
        FormatABG.SFuncControl.PWMLevelTable(13) = hexPWMLevelTable13.Value
        FormatABG.SFuncControl.PWMLevelTable(14) = hexPWMLevelTable14.Value
        FormatABG.SFuncControl.PWMLevelTable(15) = hexPWMLevelTable15.Value

        FormatABG.SFuncControl.PWMAutoOffTime = hexPWMAutoOffTime.Value
        FormatABG.SFuncControl.PWMAutoOffTimeLow = hexPWMAutoOffTimeLow.Value
        FormatABG.SFuncControl.PWM1_Period = hexPWM1_Period.Value
        FormatABG.SFuncControl.PWM1_LevelNum = hexPWM1_LevelNum.Value
        ' Same bit 7 packing as PWMPowerOnLevel above, here for the second PWM channel and its own
        ' check box.
        If chkPWM1_AutoKeyOn.Checked Then
            FormatABG.SFuncControl.PWM1_PowerOnLevel = hexPWM1_PowerOnLevel.Value Or &H80
        Else
            FormatABG.SFuncControl.PWM1_PowerOnLevel = hexPWM1_PowerOnLevel.Value And &H7F
        End If
        FormatABG.SFuncControl.PWM1_LevelTable(0) = hexPWM1_LevelTable00.Value
        FormatABG.SFuncControl.PWM1_LevelTable(1) = hexPWM1_LevelTable01.Value
        FormatABG.SFuncControl.PWM1_LevelTable(2) = hexPWM1_LevelTable02.Value
        FormatABG.SFuncControl.PWM1_LevelTable(3) = hexPWM1_LevelTable03.Value
        FormatABG.SFuncControl.PWM1_LevelTable(4) = hexPWM1_LevelTable04.Value
        FormatABG.SFuncControl.PWM1_LevelTable(5) = hexPWM1_LevelTable05.Value
        FormatABG.SFuncControl.PWM1_LevelTable(6) = hexPWM1_LevelTable06.Value
        FormatABG.SFuncControl.PWM1_LevelTable(7) = hexPWM1_LevelTable07.Value
        FormatABG.SFuncControl.PWM1_LevelTable(8) = hexPWM1_LevelTable08.Value
        FormatABG.SFuncControl.PWM1_LevelTable(9) = hexPWM1_LevelTable09.Value
        FormatABG.SFuncControl.PWM1_LevelTable(10) = hexPWM1_LevelTable10.Value
        FormatABG.SFuncControl.PWM1_LevelTable(11) = hexPWM1_LevelTable11.Value
        FormatABG.SFuncControl.PWM1_LevelTable(12) = hexPWM1_LevelTable12.Value
        FormatABG.SFuncControl.PWM1_LevelTable(13) = hexPWM1_LevelTable13.Value
        FormatABG.SFuncControl.PWM1_LevelTable(14) = hexPWM1_LevelTable14.Value
        FormatABG.SFuncControl.PWM1_LevelTable(15) = hexPWM1_LevelTable15.Value

        FormatABG.SFuncControl.PWM1_AutoOffTime = hexPWM1_AutoOffTime.Value
        FormatABG.SFuncControl.PWM1_AutoOffTimeLow = hexPWM1_AutoOffTimeLow.Value
        FormatABG.SFuncControl.LEDInverted = hexLEDInverted.Value

        FormatABG.SFuncControl.Reserved0(0) = hexSFuncReserved00.Value
        FormatABG.SFuncControl.Reserved0(1) = hexSFuncReserved01.Value

        FormatABG.SFuncControl.SuspendControl = hexSuspendControl.Value
        FormatABG.SFuncControl.EmergencyLEDAutoOffTime = hexEmergencyLEDAutoOffTime.Value
        FormatABG.SFuncControl.Reserved1(0) = hexSFuncReserved10.Value
        FormatABG.SFuncControl.Reserved1(1) = hexSFuncReserved11.Value
        FormatABG.SFuncControl.Reserved1(2) = hexSFuncReserved12.Value
        FormatABG.SFuncControl.Reserved1(3) = hexSFuncReserved13.Value
        FormatABG.SFuncControl.Reserved1(4) = hexSFuncReserved14.Value
        FormatABG.SFuncControl.Reserved1(5) = hexSFuncReserved15.Value

        ' The 16-bit IDs are stored low byte first, at fixed offsets in Extended. A vendor ID of
        ' &H1234 gives Extended(19) = &H34 and Extended(20) = &H12; the product ID and version
        ' follow at 21-24, and the language ID at 64-65.
        FormatABG.Extended(20) = hexVendorIDH.Value
        FormatABG.Extended(19) = hexVendorIDL.Value
        FormatABG.Extended(22) = hexProductIDH.Value
        FormatABG.Extended(21) = hexProductIDL.Value
        FormatABG.Extended(24) = hexVersionH.Value
        FormatABG.Extended(23) = hexVersionL.Value
        FormatABG.Extended(65) = hexLangIDH.Value
        FormatABG.Extended(64) = hexLangIDL.Value

        ' The three strings are copied as typed. No length or character check is done here.
        FormatABG.ManufacturerString = txtManufacturerString.Text
        FormatABG.ProductString = txtProductString.Text
        FormatABG.SerialNumberString = txtSerialNumberString.Text
    End Sub


    ''' <summary>
    ''' Runs when the user switches tabs and loads the data for the newly selected page. It does
    ''' nothing while IsInInit is set, so tab changes made during setup do not trigger loads.
    ''' </summary>
    Private Sub tabFAB_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabFAB.SelectedIndexChanged
        If (IsInInit) Then Return
        ' When the SK keys have been modified, key names are regenerated first. The Basic, matrix
        ' and macro-key page flags are then all cleared, so no page is treated as already loaded
        ' with the old names. A single MacroKeysPage_IsLoaded flag covers all six macro-key tabs.
        If (FormatABG.IsSKKeyModified) Then
            FormatABG.GenerateSKKeyName()
            BasicPages_IsLoaded = False
            Matrix0Page_IsLoaded = False
            Matrix1Page_IsLoaded = False
            Matrix2Page_IsLoaded = False
            Matrix3Page_IsLoaded = False
            MacroKeysPage_IsLoaded = False
        End If

        ' Tabs 0 and 1 both load "Basic", and tabs 6 to 11 map to "MacroKeys0" to "MacroKeys5". An
        ' index outside 0-11 loads nothing.
        Select Case tabFAB.SelectedIndex
            Case 0 : LoadData("Basic")
            Case 1 : LoadData("Basic")
            Case 2 : LoadData("Matrix0")
            Case 3 : LoadData("Matrix1")
            Case 4 : LoadData("Matrix2")
            Case 5 : LoadData("Matrix3")
            Case 6 : LoadData("MacroKeys0")
            Case 7 : LoadData("MacroKeys1")
            Case 8 : LoadData("MacroKeys2")
            Case 9 : LoadData("MacroKeys3")
            Case 10 : LoadData("MacroKeys4")
            Case 11 : LoadData("MacroKeys5")
        End Select
    End Sub

    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        ' The About form is shown modally with this form as owner. It is disposed explicitly
        ' afterwards because a form shown with ShowDialog is only hidden, not disposed, when it
        ' closes.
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

    Private Sub FrmFormatAB_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Validated

    End Sub

    Private Sub FrmFormatAB_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Validating

    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearMatrix0.Click
        ' The flag is cleared before the buffer changes, so the LoadData call that follows does
        ' not see the page as already loaded.
        Matrix0Page_IsLoaded = False
        FormatABG.ClearMatrix0()
        LoadData("Matrix0")
    End Sub

    Private Sub btnCopyToMatrix1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyToMatrix1.Click
        ' Follows the same order as the clear handlers: clear the flag, change the buffer, then
        ' reload the page.
        Matrix1Page_IsLoaded = False
        ' the command copy matrix0 to 1,2,3
        FormatABG.CopyMatrix0To1()
        LoadData("Matrix1")
    End Sub

    Private Sub btnCopyToMatrix2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyToMatrix2.Click
        Matrix2Page_IsLoaded = False
        FormatABG.CopyMatrix0To2()
        LoadData("Matrix2")
    End Sub

    Private Sub btnCopyToMatrix3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyToMatrix3.Click
        Matrix3Page_IsLoaded = False
        FormatABG.CopyMatrix0To3()
        LoadData("Matrix3")
    End Sub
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

    Private Sub btnCopyMatrix2To3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyMatrix2To3.Click
        ' Copies from Matrix2 rather than Matrix0, and only the Matrix3 page is flagged and
        ' reloaded.
        Matrix3Page_IsLoaded = False
        FormatABG.CopyMatrix2To3()
        LoadData("Matrix3")
    End Sub

    Private Sub hexSFuncReserved17_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub hexSFuncReserved10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hexSFuncReserved10.Load

    End Sub

    Private Sub UcfabMacroKey48_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UcfabMacroKey48.Load

    End Sub

    Private Sub UcfabMacroKey1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UcfabMacroKey1.Load

    End Sub

    Private Sub mnuImport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuImport.Click
        ' A separate CFormatAB receives the imported file, so only its four matrices are copied
        ' into FormatABG and the rest of the buffer is kept.
        Dim f As New CFormatAB
        ' Saves the current control values into FormatABG before the import. This runs even if the
        ' user then cancels the file dialog.
        SaveGuiToBuf()
        ' Reopens the dialog until an existing file is chosen. Cancel leaves the method with the
        ' matrices unchanged.
        Do
            Dim res As DialogResult = ImportFileDialog1.ShowDialog()
            If res = Windows.Forms.DialogResult.Cancel Then Exit Sub
        Loop While Not IO.File.Exists(ImportFileDialog1.FileName)

        Dim fn As String = ImportFileDialog1.FileName
        ' The stream is closed in Finally, so it is released even if Load throws. In that case the
        ' exception propagates and the matrix copy below does not run.
        Dim IStream As FileStream = File.Open(fn, FileMode.Open, FileAccess.Read)
        Try
            f.Load(IStream)
        Finally
            IStream.Close()
        End Try
        ' Array.CopyTo writes into the existing FormatABG arrays starting at index 0. It throws if
        ' a source matrix is longer than its target, and if a source is shorter, the remaining
        ' target elements keep their old values.
        f.Matrix0.CopyTo(FormatABG.Matrix0, 0)
        f.Matrix1.CopyTo(FormatABG.Matrix1, 0)
        f.Matrix2.CopyTo(FormatABG.Matrix2, 0)
        f.Matrix3.CopyTo(FormatABG.Matrix3, 0)

        SetLoadFlags()

        ' Returns to the first tab and loads the Basic page after the loading flags are reset.
        ' When the selected index actually changes, tabFAB_SelectedIndexChanged also runs for tab
        ' 0 and loads "Basic" as well.
        tabFAB.SelectedIndex = 0
        LoadData("Basic")
        SetTitle()

    End Sub

End Class
