''' <summary>
''' The rules of CFormatAB that File > Open, Save and the modified check rest on.
''' </summary>
Public Class CFormatABTests

    ''' <summary>
    ''' Save writes into a MemoryStream and ToArray returns every byte written, whatever the stream
    ''' position, so the array is exactly what Save produced.
    ''' </summary>
    Private Shared Function SaveBytes(c As CFormatAB) As Byte()
        Dim s As New MemoryStream
        c.Save(s)
        Return s.ToArray()
    End Function

    ''' <summary>
    ''' Each edit lands in a different region, and the offsets pin the layout: each matrix is
    ''' &amp;HA0 bytes, so Matrix3(&amp;H9F) is at &amp;H60 + 3 * &amp;HA0 + &amp;H9F = &amp;H2DF,
    ''' and Extended(&amp;H1FF) is the last byte, &amp;HBFF, of the &amp;HC00-byte file, so Extended
    ''' starts at &amp;HA00.
    ''' </summary>
    <Fact>
    Public Sub SaveWritesTheLayoutThatLoadReads()
        Dim c = LoadBin(TemplatePath)
        c.SFuncControl.RFnMode = 2
        c.SFuncControl.Reserved1(5) = &H22
        c.Matrix0(0) = &H11
        c.Matrix3(&H9F) = &H33
        c.ScanCodeTable(0).PS2Set3Code = &H44
        c.SFuncControl.PWM1_Period = &H55
        c.Extended(&H1FF) = &H66
        Dim b = SaveBytes(c)
        Assert.Equal(&HC00, b.Length)
        Assert.Equal(New Byte() {&HAB, 128, &H22, &H11, &H33, &H44, &H55, &H66},
                     New Byte() {b(0), b(&H29), b(&H5F), b(&H60), b(&H2DF), b(&H2E5), b(&H9EA), b(&HBFF)})

        ' RFnMode 2 is stored as 128 at &H29 yet reads back as 2, so Save and Load convert that
        ' field in both directions.
        Dim back As New CFormatAB
        back.Load(New MemoryStream(b))
        Assert.Equal(2, back.SFuncControl.RFnMode)
        ' A fresh object loaded from the bytes compares equal to the edited source, so no field is
        ' lost on the round trip.
        Assert.Equal(0, back.CompareTo(c))
    End Sub

    ''' <summary>
    ''' CompareTo gives 0 for equal documents and 1 after a single change anywhere, string fields
    ''' included.
    ''' </summary>
    <Fact>
    Public Sub CompareToCountsAnyChangeIncludingTheStrings()
        Dim b = LoadBin(TemplatePath)
        Dim a = LoadBin(TemplatePath)
        Assert.Equal(0, a.CompareTo(b))
        a.SFuncControl.PWM1_LevelTable(15) = 1
        Assert.Equal(1, a.CompareTo(b))
        ' Each check reloads a fresh copy so the two documents differ in one field only.
        a = LoadBin(TemplatePath)
        a.ProductString = "X"
        Assert.Equal(1, a.CompareTo(b))
        ' Each backlight's auto-off time low byte alone.
        a = LoadBin(TemplatePath)
        a.SFuncControl.PWMAutoOffTimeLow += 1
        Assert.Equal(1, a.CompareTo(b))
        a = LoadBin(TemplatePath)
        a.SFuncControl.PWM1_AutoOffTimeLow += 1
        Assert.Equal(1, a.CompareTo(b))
    End Sub

    ''' <summary>
    ''' "ABC" needs 2 + 2 * 3 = 8 bytes at &amp;H3E42, stored at Extended(&amp;H42), so Extended
    ''' index = address - &amp;H3E00; the empty product then takes 2 bytes at &amp;H3E4A and "9"
    ''' takes 4 bytes at &amp;H3E4C.
    ''' </summary>
    <Fact>
    Public Sub SyncStringDescriptorPacksTheStringsFromAddress3E42()
        Dim c As New CFormatAB With {.ManufacturerString = "ABC", .ProductString = "", .SerialNumberString = "9"}
        ' Index 267 lies just past the filler, so its 7 must survive the packing untouched.
        c.Extended(&H10B) = 7
        c.SyncStringDescriptor()
        Dim E = c.Extended
        ' Pointer table: size then address, high byte first.
        Assert.Equal(New Byte() {0, 8, &H3E, &H42}, New Byte() {E(&H27), E(&H28), E(&H29), E(&H2A)})
        ' Pointer entries sit 8 bytes apart, at &H27, &H2F and &H37.
        Assert.Equal(New Byte() {0, 2, &H3E, &H4A}, New Byte() {E(&H2F), E(&H30), E(&H31), E(&H32)})
        Assert.Equal(New Byte() {0, 4, &H3E, &H4C}, New Byte() {E(&H37), E(&H38), E(&H39), E(&H3A)})
        ' Descriptors: length, type 3, UTF-16LE text; then 48s up to index 266.
        Assert.Equal(New Byte() {8, 3, 65, 0, 66, 0, 67, 0, 2, 3, 4, 3, 57, 0, 48}, E.Skip(&H42).Take(15).ToArray())
        Assert.Equal(48, E(266))
        Assert.Equal(7, E(267))

        ' Load rebuilds the strings from the descriptors, so a 2-byte descriptor reads back as an
        ' empty string.
        Dim back As New CFormatAB
        back.Load(New MemoryStream(SaveBytes(c)))
        Assert.Equal("ABC", back.ManufacturerString)
        Assert.Equal("", back.ProductString)
        Assert.Equal("9", back.SerialNumberString)
    End Sub
End Class
