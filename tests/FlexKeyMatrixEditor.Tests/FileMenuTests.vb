''' <summary>
''' The start and the File and Help menus of FrmFormatAB.
''' </summary>
Public Class FileMenuTests

    ''' <summary>
    ''' A start with no edits opens the template as an unnamed document whose format ID box shows
    ''' "AB", and Exit then closes the form without any queued answer.
    ''' </summary>
    <Fact>
    Public Sub StartShowsTheTemplateAsANewDocumentAndExitClosesIt()
        Dim f = StartMain()
        Assert.EndsWith("[New]", f.Text)
        Assert.Equal(0, FormatABG.CompareTo(LoadBin(TemplatePath)))
        Assert.Equal("AB", f.hexFormatID.txtInput.Text)
        f.mnuExit.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    ''' <summary>
    ''' Answers are used in prompt order, the save question first and then the Save dialog; only Yes
    ''' followed by Save writes the file and resets to the template's DebounceDownTime of 0.
    ''' </summary>
    <Fact>
    Public Sub NewAsksToSaveAChangedDocument()
        Dim f = StartMain()
        Dim saved = TempPath()
        f.hexDebounceDownTime.Value = 5
        Answer(Click("Cancel"))
        f.mnuNew.PerformClick()
        Assert.Equal(5, FormatABG.Header.DebounceDownTime)
        ' Cancel in the Save dialog keeps the document too.
        Answer(Click("Yes"), Click("Cancel"))
        f.mnuNew.PerformClick()
        Assert.Equal(5, f.hexDebounceDownTime.Value)

        ' With the dialog's file name preset, clicking Save writes to that temporary path.
        f.SaveFileDialog1.FileName = saved
        Answer(Click("Yes"), Click("Save"))
        f.mnuNew.PerformClick()
        Assert.Equal(5, LoadBin(saved).Header.DebounceDownTime)
        Assert.Equal(0, FormatABG.Header.DebounceDownTime)
        Assert.EndsWith("[New]", f.Text)

        f.hexDebounceDownTime.Value = 6
        ' No drops the edit and reloads the template without writing anything.
        Answer(Click("No"))
        f.mnuNew.PerformClick()
        Assert.Equal(0, f.hexDebounceDownTime.Value)
        Assert.Equal(0, FormatABG.CompareTo(LoadBin(TemplatePath)))
        f.Close()
    End Sub

    ''' <summary>
    ''' Opening fills every page: RFnMode 3 shows "NumLock Toggle", Matrix0(&amp;H10) = 4 shows "A",
    ''' and flag &amp;H82 with USBCode1 5 shows "Macro" with "B" in lblKey0.
    ''' </summary>
    <Fact>
    Public Sub OpenShowsTheFilesValuesOnEveryPage()
        Dim p = MakeBin(Sub(c)
                            c.Header.DebounceUpTime = 7
                            c.SFuncControl.RFnMode = 3
                            c.Extended(19) = &H34
                            c.ManufacturerString = "Acme"
                            c.Matrix0(&H10) = 4
                            c.ScanCodeTable(255).Flag = &H82
                            c.ScanCodeTable(255).USBCode1 = 5
                        End Sub)
        Dim f = StartMain()
        OpenFile(f, p)
        Assert.Contains(p, f.Text)
        Assert.Equal(7, f.hexDebounceUpTime.Value)
        Assert.Equal("NumLock Toggle", f.cboRFnMode.Text)
        Assert.Equal(&H34, f.hexVendorIDL.Value)
        Assert.Equal("Acme", f.txtManufacturerString.Text)
        f.tabFAB.SelectedIndex = 2
        Assert.Equal("A", Cell(Of UCFABMatrix0Key)(f.tpgMatrix0, "10").cboKey.Text)
        f.tabFAB.SelectedIndex = 6
        Dim row = Cell(Of UCFABMacroKey)(f.tpgMacroKeys0, "255")
        Assert.Equal("Macro", row.lblMacro.Text)
        Assert.Equal("B", row.lblKey0.Text)
        f.Close()
    End Sub

    ''' <summary>
    ''' Save writes exactly conFileSize bytes, after which the in-memory document equals the file.
    ''' </summary>
    <Fact>
    Public Sub SaveAndSaveAsWriteTheEditedDocument()
        Dim p = MakeBin(Sub(c) c.ProductString = "Pad")
        Dim f = StartMain()
        OpenFile(f, p)
        f.hexDebounceUpTime.Value = 9
        f.txtProductString.Text = "Keypad"
        f.mnuSave.PerformClick()
        Assert.Equal(CLng(CFormatAB.conFileSize), New FileInfo(p).Length)
        Dim saved = LoadBin(p)
        Assert.Equal(9, saved.Header.DebounceUpTime)
        Assert.Equal("Keypad", saved.ProductString)
        Assert.Equal(0, FormatABG.CompareTo(saved))

        Dim copy = TempPath()
        f.SaveFileDialog1.FileName = copy
        Answer(Click("Save"))
        ' Save As writes the same bytes under the new name, and the title follows the new path.
        f.mnuSaveAs.PerformClick()
        Assert.Equal(File.ReadAllBytes(p), File.ReadAllBytes(copy))
        Assert.Contains(copy, f.Text)
        f.Close()
    End Sub

    ''' <summary>
    ''' Save on an unnamed document opens the Save dialog, and Cancel writes no file and leaves the
    ''' document unnamed.
    ''' </summary>
    <Fact>
    Public Sub SaveOnANewDocumentAsksForANameAndCancelWritesNothing()
        Dim f = StartMain()
        Dim p = TempPath()
        f.SaveFileDialog1.FileName = p
        Answer(Click("Cancel"))
        f.mnuSave.PerformClick()
        Assert.False(File.Exists(p))
        Assert.EndsWith("[New]", f.Text)
        f.Close()
    End Sub

    ''' <summary>
    ''' Import copies only the four matrices from b, so a's header, scan code entry 7 and serial
    ''' string stay as they were.
    ''' </summary>
    <Fact>
    Public Sub ImportTakesOnlyTheMatrices()
        Dim a = MakeBin(Sub(c)
                            c.Header.DebounceDownTime = 3
                            c.ScanCodeTable(7).Flag = &H40
                            c.SerialNumberString = "A1"
                        End Sub)
        Dim b = MakeBin(Sub(c)
                            c.Matrix0(0) = 4
                            c.Matrix3(&H9F) = 5
                            c.Header.DebounceDownTime = 8
                            c.ScanCodeTable(7).Flag = &H80
                        End Sub)
        Dim f = StartMain()
        OpenFile(f, a)
        f.ImportFileDialog1.FileName = b
        Answer(Click("Open"))
        f.mnuImport.PerformClick()
        Assert.Equal(4, FormatABG.Matrix0(0))
        Assert.Equal(5, FormatABG.Matrix3(&H9F))
        Assert.Equal(3, FormatABG.Header.DebounceDownTime)
        Assert.Equal(&H40, FormatABG.ScanCodeTable(7).Flag)
        Assert.Equal("A1", FormatABG.SerialNumberString)
        f.Close()
    End Sub

    ''' <summary>
    ''' A changed string field alone triggers the prompt; Cancel keeps the form open and No closes
    ''' it without saving.
    ''' </summary>
    <Fact>
    Public Sub ExitAsksWhenTheDocumentWasChanged()
        Dim f = StartMain()
        f.txtSerialNumberString.Text = "changed"
        Answer(Click("Cancel"))
        f.mnuExit.PerformClick()
        Assert.False(f.IsDisposed)
        Answer(Click("No"))
        f.mnuExit.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    ''' <summary>
    ''' The About dialog is shown modally and is disposed once OK closes it.
    ''' </summary>
    <Fact>
    Public Sub AboutOpensTheAboutDialog()
        Dim f = StartMain()
        Dim shown As Form = Nothing
        Answer(Sub(d)
                   shown = d
                   Click("OK")(d)
               End Sub)
        f.mnuAbout.PerformClick()
        Assert.IsType(Of FrmAbout)(shown)
        Assert.True(shown.IsDisposed)
        f.Close()
    End Sub
End Class
