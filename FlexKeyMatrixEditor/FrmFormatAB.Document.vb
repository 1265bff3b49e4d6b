' Handles the document side of the editor: it starts a new document from a template in the startup
' folder, opens, saves and exits, and fills the tab pages from the shared FormatABG buffer. Before
' any modified-check or save, the current control values are pushed into FormatABG with
' SaveGuiToBuf. CheckModified then compares that buffer with the copy on disk. Loading a file
' replaces FormatABG, clears the per-page loaded flags and refills the Basic page. LoadData fills
' a page by its name: the Basic and matrix pages fill once per loaded document, while macro pages
' refill on every call. FileName is shared state: it is empty for a new, unsaved document, and it
' decides both the title text and where Save writes.
Imports System.IO

Partial Public Class FrmFormatAB
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The order matters here. The template document is loaded and the Basic page filled before
    ''' IsInInit is cleared, so the startup call to mnuNew_Click does not ask about saving.
    ''' </summary>
    Private Sub FrmFormatAB_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        tabFAB.Dock = DockStyle.Fill
        tabFAB.SelectedIndex = 0
        ' This fill is superseded: mnuNew_Click below clears BasicPages_IsLoaded and loads the
        ' Basic page again from the template.
        LoadData("Basic")

        mnuAbout.Text = "About " & Application.ProductName & "..."
        SetTitle()
        ' Called with Nothing arguments as a plain method. IsInInit is still set at this point, so
        ' the save prompt is skipped and the template becomes the starting document.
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

        ' From here on, New, Open and Exit prompt to save whenever the buffer differs from the
        ' file on disk.
        IsInInit = False
        Dim f As New FrmLogo
        ' ShowDialog blocks until the logo form closes, so the main window is resized and the
        ' macro handlers are wired only after that.
        f.ShowDialog()
        Me.Height = 700
        Me.Width = 1000
        ' An edited macro key reloads its whole page, so the entries an extended macro runs over
        ' are redrawn too.
        For Each aPage As TabPage In New TabPage() {tpgMacroKeys0, tpgMacroKeys1, tpgMacroKeys2, tpgMacroKeys3, tpgMacroKeys4, tpgMacroKeys5}
            For Each aCtrl As Control In aPage.Controls
                ' Only the direct child controls of each macro page are wired, and this happens
                ' once, at load.
                If TypeOf aCtrl Is UCFABMacroKey Then AddHandler CType(aCtrl, UCFABMacroKey).DefinitionChanged, AddressOf tabFAB_SelectedIndexChanged
            Next
        Next
    End Sub

    ''' <summary>
    ''' The title reads "[New]" while FileName is empty, and shows the full path once a file has
    ''' been opened or saved.
    ''' </summary>
    Private Sub SetTitle()
        If FileName = "" Then
            Me.Text = Application.ProductName & " V" & String.Format("{0}", Application.ProductVersion) & "  [New]"
        Else
            Me.Text = Application.ProductName & " V" & String.Format("{0}", Application.ProductVersion) & "  [" & FileName & "]"
        End If
    End Sub


    Private Sub hexBacklightAutoOffTime_Validated(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' SaveGuiToBuf runs first so that CheckModified compares the values on screen, not stale
    ''' buffer contents, against the disk copy.
    ''' </summary>
    Private Sub mnuNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuNew.Click
        Dim F As FileStream
        SaveGuiToBuf()
        If IsInInit = False And CheckModified() Then
            Select Case MsgBox("Save changes to the document?", MsgBoxStyle.Exclamation Or MsgBoxStyle.YesNoCancel)
                Case MsgBoxResult.Yes
                    ' If the user cancels the Save dialog, Save returns False and the current
                    ' document stays open unchanged.
                    If Not Save() Then Exit Sub
                Case MsgBoxResult.Cancel
                    Exit Sub
                Case MsgBoxResult.No
            End Select
        End If
        ' Clearing FileName marks the document as new. From now on CheckModified compares against
        ' the template and Save asks for a path.
        FileName = ""
        F = File.Open(Application.StartupPath & "\FormatABTpl-SK5103e.bin", FileMode.Open, FileAccess.Read)
        ' The template replaces the whole buffer, so every lazily filled page must be marked
        ' unloaded before it is shown again.
        FormatABG.Load(F)
        F.Close()
        SetLoadFlags()
        ' Selecting the first tab and filling Basic directly means the visible page shows the new
        ' data even if the tab index did not change.
        tabFAB.SelectedIndex = 0
        LoadData("Basic")
        SetTitle()
    End Sub

    ''' <summary>
    ''' FileName is updated by Save only when the user picks a path. SetTitle therefore still shows
    ''' "[New]" if the Save dialog was cancelled.
    ''' </summary>
    Private Sub mnuSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSave.Click

        SaveGuiToBuf()
        ' The result is ignored here; a cancelled dialog simply leaves the document unsaved.
        Save()
        SetTitle()
    End Sub

    ''' <summary>
    ''' This method follows the same prompt-then-replace sequence as mnuNew_Click, except that the
    ''' source is a file chosen by the user.
    ''' </summary>
    Private Sub mnuOpen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuOpen.Click
        Dim F As FileStream

        SaveGuiToBuf()
        If CheckModified() Then
            Select Case MsgBox("Save changes to the document?", MsgBoxStyle.Exclamation Or MsgBoxStyle.YesNoCancel)
                Case MsgBoxResult.Yes
                    If Not Save() Then Exit Sub
                Case MsgBoxResult.Cancel
                    Exit Sub
                Case MsgBoxResult.No
            End Select
        End If
        ' The dialog is shown again until the chosen path exists, and Cancel leaves the current
        ' document in place. For example, a typed name that does not exist reopens the dialog.
        Do
            If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                Exit Sub
            End If
        Loop While Not File.Exists(OpenFileDialog1.FileName)

        FileName = OpenFileDialog1.FileName
        F = File.Open(FileName, FileMode.Open, FileAccess.Read)
        ' The Finally block closes the stream even if Load throws on a malformed file. The
        ' exception still propagates to the caller.
        Try
            FormatABG.Load(F)
        Finally
            F.Close()
        End Try
        ' This resets the flags so that each matrix page re-reads the newly loaded buffer the next
        ' time it is filled.
        SetLoadFlags()
        tabFAB.SelectedIndex = 0
        LoadData("Basic")

        SetTitle()
    End Sub

    Private Sub mnuSaveAs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSaveAs.Click
        Dim F As FileStream

        SaveGuiToBuf()
        ' If the dialog is cancelled, FileName and the buffer stay as they were. The title is
        ' refreshed in either case.
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            FileName = SaveFileDialog1.FileName
            F = File.Open(FileName, FileMode.OpenOrCreate, FileAccess.ReadWrite)
            FormatABG.Save(F)
            F.Close()
        End If
        SetTitle()
    End Sub

    ''' <summary>
    ''' Me.Close runs only after a successful save or an explicit No. Cancel, or a cancelled Save
    ''' dialog, keeps the form open.
    ''' </summary>
    Private Sub mnuExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        SaveGuiToBuf()
        If CheckModified() Then
            Select Case MsgBox("Save changes to the document?", MsgBoxStyle.Exclamation Or MsgBoxStyle.YesNoCancel)
                Case MsgBoxResult.Yes
                    If Save() Then
                        Me.Close()
                    End If
                Case MsgBoxResult.No
                    Me.Close()
                Case MsgBoxResult.Cancel
            End Select
        Else
            Me.Close()
        End If
        ' This also runs after Me.Close. If the form stayed open, the title reflects any path
        ' chosen during Save.
        SetTitle()
    End Sub

    ''' <summary>
    ''' Clears the lazy-load flags. LoadData tests the Basic and matrix flags; macro pages are
    ''' refilled on every LoadData call regardless of MacroKeysPage_IsLoaded.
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
    ''' Reports a change by content, not by edit history: the disk copy is loaded into a fresh
    ''' CFormatAB and compared with FormatABG. The caller must run SaveGuiToBuf first so the buffer
    ''' holds the on-screen values.
    ''' </summary>
    Private Function CheckModified() As Boolean
        Dim F As FileStream, FMod As New CFormatAB
        ' A new document is compared with the template. So a fresh document that still matches the
        ' template counts as unmodified, and New or Exit will not prompt.
        If FileName = "" Then
            F = File.Open(Application.StartupPath & "\FormatABTpl-SK5103e.bin", FileMode.Open, FileAccess.Read)
        Else
            F = File.Open(FileName, FileMode.Open, FileAccess.Read)
        End If
        Try
            FMod.Load(F)
        Finally
            F.Close()
        End Try
        ' CompareTo returns zero for equal content. Any nonzero result, in either direction, means
        ' the buffer differs from the file. For example, an edit that is later typed back to its
        ' old value counts as unmodified.
        Return FormatABG.CompareTo(FMod) <> 0
    End Function

    ''' <summary>
    ''' Returns False only when a new document has no path and the user cancels the Save dialog.
    ''' Callers use this to abort New, Open or Exit.
    ''' </summary>
    Private Function Save() As Boolean
        SaveGuiToBuf()
        If FileName = "" Then
            If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                ' FileName is set before writing, so later saves go straight to this path without
                ' asking again.
                FileName = SaveFileDialog1.FileName
                Dim F As FileStream
                F = File.Open(FileName, FileMode.OpenOrCreate, FileAccess.ReadWrite)
                FormatABG.Save(F)
                F.Close()
            Else
                Return False
            End If
        Else
            Dim F As FileStream
            ' An already named document is written back to its own path with no dialog.
            F = File.Open(FileName, FileMode.OpenOrCreate, FileAccess.ReadWrite)
            FormatABG.Save(F)
            F.Close()
        End If
        Return True
    End Function


    ''' <summary>
    ''' Copies buffer values into the controls of the page named by the page argument. A name that
    ''' matches none of the branches does nothing.
    ''' </summary>
    Private Sub LoadData(ByVal page As String)

        ' The Basic page is filled only once per loaded document. SetLoadFlags clears the flag
        ' after New or Open, so a later call copies the new values.
        If page = "Basic" And Not BasicPages_IsLoaded Then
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
            ' The combo index is the mode value itself, so each stored mode must have a matching
            ' item position in the list.
            cboLFnMode.SelectedIndex = FormatABG.SFuncControl.LFnMode
            cboRFnMode.SelectedIndex = FormatABG.SFuncControl.RFnMode
            hexGPOPowerOnState.Value = FormatABG.SFuncControl.GPOPowerOnState
            hexGPOConfig0.Value = FormatABG.SFuncControl.GPOConfig0
            hexGPOConfig1.Value = FormatABG.SFuncControl.GPOConfig1
            hexSCOStateNum.Value = FormatABG.SFuncControl.SCOStateNum
            hexSCOPowerOnState.Value = FormatABG.SFuncControl.SCOPowerOnState
            hexSCOStateTable00.Value = FormatABG.SFuncControl.SCOStateTable(0)
            hexSCOStateTable01.Value = FormatABG.SFuncControl.SCOStateTable(1)
            hexSCOStateTable02.Value = FormatABG.SFuncControl.SCOStateTable(2)
            hexSCOStateTable03.Value = FormatABG.SFuncControl.SCOStateTable(3)
            hexSCOStateTable04.Value = FormatABG.SFuncControl.SCOStateTable(4)
            hexSCOStateTable05.Value = FormatABG.SFuncControl.SCOStateTable(5)
            hexSCOStateTable06.Value = FormatABG.SFuncControl.SCOStateTable(6)
            hexSCOStateTable07.Value = FormatABG.SFuncControl.SCOStateTable(7)
            hexSCOStateTable08.Value = FormatABG.SFuncControl.SCOStateTable(8)
            hexSCOStateTable09.Value = FormatABG.SFuncControl.SCOStateTable(9)
            hexSCOStateTable10.Value = FormatABG.SFuncControl.SCOStateTable(10)
            hexSCOStateTable11.Value = FormatABG.SFuncControl.SCOStateTable(11)
            hexSCOStateTable12.Value = FormatABG.SFuncControl.SCOStateTable(12)
            hexSCOStateTable13.Value = FormatABG.SFuncControl.SCOStateTable(13)
            hexSCOStateTable14.Value = FormatABG.SFuncControl.SCOStateTable(14)
            hexSCOStateTable15.Value = FormatABG.SFuncControl.SCOStateTable(15)
            hexSCOGPOMask.Value = FormatABG.SFuncControl.SCOGPOMask
            hexPWMPeriod.Value = FormatABG.SFuncControl.PWMPeriod
            hexPWMLevelNum.Value = FormatABG.SFuncControl.PWMLevelNum
            ' Bit 7 of the power-on level is shown as a separate checkbox, and the low 7 bits are
            ' the level. For example, 0x85 gives a checked box and a level of 5.
            chkPWMAutoKeyOn.Checked = (FormatABG.SFuncControl.PWMPowerOnLevel And &H80) = &H80
            ' Masking with 0x7F keeps bit 7 out of the level box, so the level and the checkbox
            ' never overlap.
            hexPWMPowerOnLevel.Value = FormatABG.SFuncControl.PWMPowerOnLevel And &H7F
            hexPWMLevelTable00.Value = FormatABG.SFuncControl.PWMLevelTable(0)
            hexPWMLevelTable01.Value = FormatABG.SFuncControl.PWMLevelTable(1)
            hexPWMLevelTable02.Value = FormatABG.SFuncControl.PWMLevelTable(2)
            hexPWMLevelTable03.Value = FormatABG.SFuncControl.PWMLevelTable(3)
            hexPWMLevelTable04.Value = FormatABG.SFuncControl.PWMLevelTable(4)
            hexPWMLevelTable05.Value = FormatABG.SFuncControl.PWMLevelTable(5)
            hexPWMLevelTable06.Value = FormatABG.SFuncControl.PWMLevelTable(6)
            hexPWMLevelTable07.Value = FormatABG.SFuncControl.PWMLevelTable(7)
            hexPWMLevelTable08.Value = FormatABG.SFuncControl.PWMLevelTable(8)
            hexPWMLevelTable09.Value = FormatABG.SFuncControl.PWMLevelTable(9)
            hexPWMLevelTable10.Value = FormatABG.SFuncControl.PWMLevelTable(10)
            hexPWMLevelTable11.Value = FormatABG.SFuncControl.PWMLevelTable(11)
            hexPWMLevelTable12.Value = FormatABG.SFuncControl.PWMLevelTable(12)
            hexPWMLevelTable13.Value = FormatABG.SFuncControl.PWMLevelTable(13)
            hexPWMLevelTable14.Value = FormatABG.SFuncControl.PWMLevelTable(14)
            hexPWMLevelTable15.Value = FormatABG.SFuncControl.PWMLevelTable(15)
            hexPWMAutoOffTime.Value = FormatABG.SFuncControl.PWMAutoOffTime
            hexPWMAutoOffTimeLow.Value = FormatABG.SFuncControl.PWMAutoOffTimeLow
            hexPWM1_Period.Value = FormatABG.SFuncControl.PWM1_Period
            hexPWM1_LevelNum.Value = FormatABG.SFuncControl.PWM1_LevelNum
            ' The second PWM channel uses the same split: bit 7 goes to the checkbox and the low 7
            ' bits to the level.
            chkPWM1_AutoKeyOn.Checked = (FormatABG.SFuncControl.PWM1_PowerOnLevel And &H80) = &H80
            hexPWM1_PowerOnLevel.Value = FormatABG.SFuncControl.PWM1_PowerOnLevel And &H7F
            hexPWM1_LevelTable00.Value = FormatABG.SFuncControl.PWM1_LevelTable(0)
            hexPWM1_LevelTable01.Value = FormatABG.SFuncControl.PWM1_LevelTable(1)
            hexPWM1_LevelTable02.Value = FormatABG.SFuncControl.PWM1_LevelTable(2)
            hexPWM1_LevelTable03.Value = FormatABG.SFuncControl.PWM1_LevelTable(3)
            hexPWM1_LevelTable04.Value = FormatABG.SFuncControl.PWM1_LevelTable(4)
            hexPWM1_LevelTable05.Value = FormatABG.SFuncControl.PWM1_LevelTable(5)
            hexPWM1_LevelTable06.Value = FormatABG.SFuncControl.PWM1_LevelTable(6)
            hexPWM1_LevelTable07.Value = FormatABG.SFuncControl.PWM1_LevelTable(7)
            hexPWM1_LevelTable08.Value = FormatABG.SFuncControl.PWM1_LevelTable(8)
            hexPWM1_LevelTable09.Value = FormatABG.SFuncControl.PWM1_LevelTable(9)
            hexPWM1_LevelTable10.Value = FormatABG.SFuncControl.PWM1_LevelTable(10)
            hexPWM1_LevelTable11.Value = FormatABG.SFuncControl.PWM1_LevelTable(11)
            hexPWM1_LevelTable12.Value = FormatABG.SFuncControl.PWM1_LevelTable(12)
            hexPWM1_LevelTable13.Value = FormatABG.SFuncControl.PWM1_LevelTable(13)
            hexPWM1_LevelTable14.Value = FormatABG.SFuncControl.PWM1_LevelTable(14)
            hexPWM1_LevelTable15.Value = FormatABG.SFuncControl.PWM1_LevelTable(15)
            hexPWM1_AutoOffTime.Value = FormatABG.SFuncControl.PWM1_AutoOffTime
            hexPWM1_AutoOffTimeLow.Value = FormatABG.SFuncControl.PWM1_AutoOffTimeLow
            hexLEDInverted.Value = FormatABG.SFuncControl.LEDInverted
            hexSFuncReserved00.Value = FormatABG.SFuncControl.Reserved0(0)
            hexSFuncReserved01.Value = FormatABG.SFuncControl.Reserved0(1)
            hexSuspendControl.Value = FormatABG.SFuncControl.SuspendControl
            hexEmergencyLEDAutoOffTime.Value = FormatABG.SFuncControl.EmergencyLEDAutoOffTime
            hexSFuncReserved10.Value = FormatABG.SFuncControl.Reserved1(0)
            hexSFuncReserved11.Value = FormatABG.SFuncControl.Reserved1(1)
            hexSFuncReserved12.Value = FormatABG.SFuncControl.Reserved1(2)
            hexSFuncReserved13.Value = FormatABG.SFuncControl.Reserved1(3)
            hexSFuncReserved14.Value = FormatABG.SFuncControl.Reserved1(4)
            hexSFuncReserved15.Value = FormatABG.SFuncControl.Reserved1(5)
            ' Each 16-bit value is stored in Extended as a low byte followed by a high byte. For
            ' example, a value of 0x1234 is held as 0x34 at index 19 and 0x12 at index 20.
            hexVendorIDH.Value = FormatABG.Extended(20)
            hexVendorIDL.Value = FormatABG.Extended(19)
            hexProductIDH.Value = FormatABG.Extended(22)
            hexProductIDL.Value = FormatABG.Extended(21)
            hexVersionH.Value = FormatABG.Extended(24)
            hexVersionL.Value = FormatABG.Extended(23)
            ' The language ID pair follows the same low-then-high order, at indexes 64 and 65.
            hexLangIDH.Value = FormatABG.Extended(65)
            hexLangIDL.Value = FormatABG.Extended(64)
            ' The three strings come from FormatABG properties rather than from raw Extended
            ' bytes.
            txtManufacturerString.Text = FormatABG.ManufacturerString
            txtProductString.Text = FormatABG.ProductString
            txtSerialNumberString.Text = FormatABG.SerialNumberString


            ' Set last, so a page left unfilled by an exception is tried again on the next call.
            BasicPages_IsLoaded = True
        End If

        ' Each matrix page is filled once per document: every key control of that page's type
        ' reads its own entry through its LoadData method.
        If page = "Matrix0" And Not Matrix0Page_IsLoaded Then
            ' The exact-type test below leaves out controls of a derived type.
            Dim O As Control
            For Each O In tpgMatrix0.Controls
                If O.GetType Is GetType(UCFABMatrix0Key) Then
                    CType(O, UCFABMatrix0Key).LoadData()
                End If
            Next
            Matrix0Page_IsLoaded = True
        End If

        ' Same once-only fill as Matrix0, using the key type for Matrix1.
        If page = "Matrix1" And Not Matrix1Page_IsLoaded Then
            Dim O As Control
            For Each O In tpgMatrix1.Controls
                If O.GetType Is GetType(UCFABMatrix1Key) Then
                    CType(O, UCFABMatrix1Key).LoadData()
                End If
            Next
            Matrix1Page_IsLoaded = True
        End If

        ' Same once-only fill as Matrix0, using the key type for Matrix2.
        If page = "Matrix2" And Not Matrix2Page_IsLoaded Then
            Dim O As Control
            For Each O In tpgMatrix2.Controls
                If O.GetType Is GetType(UCFABMatrix2Key) Then
                    CType(O, UCFABMatrix2Key).LoadData()
                End If
            Next
            Matrix2Page_IsLoaded = True
        End If


        ' Same once-only fill as Matrix0, using the key type for Matrix3.
        If page = "Matrix3" And Not Matrix3Page_IsLoaded Then
            Dim O As Control
            For Each O In tpgMatrix3.Controls
                If O.GetType Is GetType(UCFABMatrix3Key) Then
                    CType(O, UCFABMatrix3Key).LoadData()
                End If
            Next
            Matrix3Page_IsLoaded = True
        End If

        ' Macro pages have no loaded flag, so each call refills every macro key on the page. This
        ' is how the DefinitionChanged handler redraws a page after one key changes.
        If page = "MacroKeys0" Then
            Dim O As Control
            For Each O In tpgMacroKeys0.Controls
                If O.GetType Is GetType(UCFABMacroKey) Then
                    CType(O, UCFABMacroKey).LoadData()
                End If
            Next
        End If

        ' Same unconditional refill as MacroKeys0, for the second macro page.
        If page = "MacroKeys1" Then
            Dim O As Control
            For Each O In tpgMacroKeys1.Controls
                If O.GetType Is GetType(UCFABMacroKey) Then
                    CType(O, UCFABMacroKey).LoadData()
                End If
            Next
        End If

        If page = "MacroKeys2" Then
            Dim O As Control
            For Each O In tpgMacroKeys2.Controls
                If O.GetType Is GetType(UCFABMacroKey) Then
                    CType(O, UCFABMacroKey).LoadData()
                End If
            Next
        End If

        If page = "MacroKeys3" Then
            Dim O As Control
            For Each O In tpgMacroKeys3.Controls
                If O.GetType Is GetType(UCFABMacroKey) Then
                    CType(O, UCFABMacroKey).LoadData()
                End If
            Next
        End If

        If page = "MacroKeys4" Then
            Dim O As Control
            For Each O In tpgMacroKeys4.Controls
                If O.GetType Is GetType(UCFABMacroKey) Then
                    CType(O, UCFABMacroKey).LoadData()
                End If
            Next
        End If

        ' Same unconditional refill, for the last macro page.
        If page = "MacroKeys5" Then
            Dim O As Control
            For Each O In tpgMacroKeys5.Controls
                If O.GetType Is GetType(UCFABMacroKey) Then
                    CType(O, UCFABMacroKey).LoadData()
                End If
            Next
        End If

    End Sub
End Class
