' Holds one 2560-byte key-matrix configuration image in memory and moves it to and from a stream.
' Load reads the fields through a BinaryReader in strict file order, and Save writes them back in
' the same order, so the order of statements in those two methods is the file layout. The layout
' is a 40-byte header, a 56-byte special-function block, four 160-byte matrices, 256 scan-code
' entries of 6 bytes each, and then smaller byte tables that end at offset 2560. CompareTo tests
' two images byte by byte for equality. The constructor must run before Load, because it creates
' the scan-code entries that Load fills, and it builds the key and function name tables.
Option Strict On

'///////////////////////////////////////////////////////////////////////////////
' Format AB File Type
Public Class CFormatAB
    Implements IComparable

    ' publc Constant
    Public Const conFileSize As Integer = &HA00          '   2560   Bytes
    ''' <summary>
    ''' Identifier for the first byte of the image; Load reads that byte into Header.FormatID and
    ''' Save writes it back from there.
    ''' </summary>
    Public Const conFormatID As Integer = &HAB           '    171   Bytes
    ''' <summary>
    ''' Length of each of Matrix0 to Matrix3; with four of them the matrices take 640 bytes, from
    ''' offset 96 to 735.
    ''' </summary>
    Public Const conMatrixSize As Integer = &HA0         '    160   Bytes
    ' Header
    Public Const conHeaderReserved0ByteNum As Integer = 7
    ''' <summary>
    ''' Header size is 1 FormatID + 7 + 20 + 8 + 2 debounce bytes + 2 = 40, which is the offset
    ''' where the special-function block starts.
    ''' </summary>
    Public Const conMfrDataByteNum As Integer = 20
    Public Const conHeaderReserved1ByteNum As Integer = 8
    Public Const conHeaderReserved2ByteNum As Integer = 2
    ' Special Function Control
    Public Const conSCOStateTableSize As Integer = 16
    Public Const conPWMLevelTableSize As Integer = 16

    ''' <summary>
    ''' Special-function block size is 6 single bytes + 18 reserved + 6 PWM bytes + 26 reserved =
    ''' 56, so that block ends at offset 96, where Matrix0 begins.
    ''' </summary>
    Public Const conSFuncControlReserved0ByteNum As Byte = 18
    Public Const conSFuncControlReserved1ByteNum As Byte = 26
    ' Function Key Matrix
    ' Scan Code
    Public Const conScanCodeTableSize As Integer = &H100
    ' PS2 Set3 Key Type
    Public Const conPS2Set3KeyTypeTableSize As Integer = 18
    ' ExtPS2 Code to SKey  Table
    Public Const conExtPS2CodeToSKeySize As Integer = 136
    ''' <summary>
    ''' These two tables are stored back to back, 136 + 92 = 228 bytes, at offsets 2308 to 2535,
    ''' right after the two set-3 key-type tables.
    ''' </summary>
    Public Const conExtPS2E0CodeToSKeySize As Integer = 92
    'Ghost Disabled Flag Byte
    Public Const conGhostDisabledFlagByteSize As Integer = 20
    ' Unused Byte
    Public Const conUnusedByteNum As Integer = 4
    ' SKey Function
    Public Const conSKKeyNum As Integer = &H100
    ''' <summary>
    ''' &amp;H81 gives SKFuncName 129 slots, indices 0 to &amp;H80, and GenerateFuncName fills only
    ''' some of them.
    ''' </summary>
    Public Const conSKFuncNum As Integer = &H81

    ''' <summary>
    ''' Members take the default values 0 for Level and 1 for Toggle.
    ''' </summary>
    Public Enum FnKeyMode
        Level
        Toggle
    End Enum

    ''' <summary>
    ''' Mirrors the first 40 bytes of the image in stream order. The constructor allocates the array
    ''' fields at their file sizes so that a new object can be saved or compared before any Load,
    ''' and Load later replaces those arrays with the ones ReadBytes returns.
    ''' </summary>
    Public Class CHeader
        Public FormatID As Byte
        Public Reserved0 As Byte()
        Public MfrData As Byte()
        Public Reserved1 As Byte()
        ''' <summary>
        ''' Each debounce time is one raw byte; nothing here applies a unit or range, and the value
        ''' passes through Load and Save unchanged.
        ''' </summary>
        Public DebounceDownTime As Byte
        Public DebounceUpTime As Byte
        Public Reserved2 As Byte()

        Public Sub New()
            Reserved0 = New Byte(conHeaderReserved0ByteNum - 1) {}
            MfrData = New Byte(conMfrDataByteNum - 1) {}
            Reserved1 = New Byte(conHeaderReserved1ByteNum - 1) {}
            Reserved2 = New Byte(conHeaderReserved2ByteNum - 1) {}
        End Sub
    End Class

    ''' <summary>
    ''' Mirrors the 56 bytes at offsets 40 to 95. Each L/H pair is kept as two separate fields, and
    ''' both Load and Save handle the L byte first, at the lower offset.
    ''' </summary>
    Public Class CSFuncControl
        Public FnModeL As Byte
        Public FnModeH As Byte
        Public LedSpecialEnL As Byte
        Public LedSpecialEnH As Byte
        Public I2cConfigL As Byte
        Public I2cConfigH As Byte
        Public Reserved0 As Byte()
        Public PWMOnDuty As Byte
        Public PWMPeriod As Byte
        Public PWMStep As Byte
        Public PWMFlags As Byte
        Public PWMAutoOffTimeHigh As Byte
        Public PWMAutoOffTimeLow As Byte
        Public Reserved1 As Byte()

        Public Sub New()
            ' Sized with conPS2Set3KeyTypeTableSize instead of conSFuncControlReserved0ByteNum.
            ' Both are 18, and Load reads the same constant, so the 56-byte block size holds only
            ' while those two values stay equal.
            Reserved0 = New Byte(conPS2Set3KeyTypeTableSize - 1) {}
            Reserved1 = New Byte(conSFuncControlReserved1ByteNum - 1) {}
        End Sub
    End Class

    ''' <summary>
    ''' One 6-byte entry of the scan-code table. Load and Save move the fields from Flag to
    ''' PS2Set3Code in declaration order, so the file layout depends on the order of the ReadByte
    ''' and Write calls, not on the order of these declarations.
    ''' </summary>
    Public Class CScanCodeEntry
        Public Flag As Byte
        Public USBCode1 As Byte
        Public USBCode0 As Byte
        Public PS2Set1Code As Byte
        Public PS2Set2Code As Byte
        Public PS2Set3Code As Byte

        Public Sub New()
        End Sub
    End Class

    ' Matrix0 / Matrix1 / Matrix2 / Matrix3
    Public Matrix0() As Byte = New Byte(conMatrixSize - 1) {}
    ''' <summary>
    ''' Field initializers give each matrix 160 zero bytes. Load assigns new arrays, so any
    ''' reference to a matrix array that was taken before Load still points at the old contents.
    ''' </summary>
    Public Matrix1() As Byte = New Byte(conMatrixSize - 1) {}
    Public Matrix2() As Byte = New Byte(conMatrixSize - 1) {}
    Public Matrix3() As Byte = New Byte(conMatrixSize - 1) {}

    ' Scan Code
    Public ScanCodeTable(conScanCodeTableSize - 1) As CScanCodeEntry    ' Scan Code

    ' PS2 Set3 Key Type
    Public PS2Set3KeyTypeTypematic() As Byte = New Byte(conPS2Set3KeyTypeTableSize - 1) {}
    ''' <summary>
    ''' Two 18-byte tables; Load and Save keep Typematic before MakeOnly, at offsets 2272 and 2290.
    ''' </summary>
    Public PS2Set3KeyTypeMakeOnly() As Byte = New Byte(conPS2Set3KeyTypeTableSize - 1) {}

    ' Ext PS2 Scan Code
    Public ExtPS2CodeToSKey() As Byte = New Byte(conExtPS2CodeToSKeySize - 1) {}
    Public ExtPS2E0CodeToSKey() As Byte = New Byte(conExtPS2E0CodeToSKeySize - 1) {}

    ' Ghost Disabled Flag Byte
    Public GhostDisabledFlagByte() As Byte = New Byte(conGhostDisabledFlagByteSize - 1) {}
    ' Unused
    Public Unused() As Byte = New Byte(conUnusedByteNum - 1) {}

    ' SK key function
    Public SKKeyName(conSKKeyNum - 1) As String
    ''' <summary>
    ''' Display-name tables indexed by code value. They are not part of the stream image, and
    ''' CompareTo does not look at them.
    ''' </summary>
    Public SKFuncName(conSKFuncNum - 1) As String

    ''' <summary>
    ''' Created once with the object. Load assigns into the fields of these same instances instead
    ''' of replacing them, so references to Header and SFuncControl stay valid across a Load.
    ''' </summary>
    Public Header As CHeader = New CHeader()                        ' Header
    Public SFuncControl As CSFuncControl = New CSFuncControl()      ' Special Function Control

    ' NOTE: True if SK key name is changed on AB format
    Public IsSKKeyModified As Boolean

    ''' <summary>
    ''' Creates all 256 scan-code entries before anything else, because Load, Save and CompareTo all
    ''' dereference ScanCodeTable(i), and an empty slot would raise a NullReferenceException. It
    ''' then fills both name tables.
    ''' </summary>
    Public Sub New()
        Dim i As Integer

        For i = 0 To conScanCodeTableSize - 1 Step 1
            ScanCodeTable(i) = New CScanCodeEntry()
        Next i

        ' Initialize SK Key Name
        GenerateSKKeyName()
        ' Initialize SK Function
        GenerateFuncName()
    End Sub

    ''' <summary>
    ''' Zeroes all 160 bytes, including the last 16 that the Copy methods leave untouched.
    ''' </summary>
    Public Sub ClearMatrix0()
        Dim i As Integer

        For i = 0 To conMatrixSize - 1 Step 1
            Matrix0(i) = &H0
        Next i
    End Sub

    ''' <summary>
    ''' Zeroes Matrix1 in full; unlike CopyMatrix0To1, it also clears the final 16 bytes.
    ''' </summary>
    Public Sub ClearMatrix1()
        Dim i As Integer

        For i = 0 To conMatrixSize - 1 Step 1
            Matrix1(i) = &H0
        Next i
    End Sub

    Public Sub ClearMatrix2()
        Dim i As Integer

        For i = 0 To conMatrixSize - 1 Step 1
            Matrix2(i) = &H0
        Next i
    End Sub

    Public Sub ClearMatrix3()
        Dim i As Integer

        For i = 0 To conMatrixSize - 1 Step 1
            Matrix3(i) = &H0
        Next i
    End Sub

    ''' <summary>
    ''' The upper bound is 160 - 1 - 16 = 143, so indices 0 to 143 are copied and Matrix1(144) to
    ''' Matrix1(159) keep their own values. For example, Matrix1(150) is unchanged. Element values
    ''' are copied, so later edits to Matrix0 do not reach Matrix1.
    ''' </summary>
    Public Sub CopyMatrix0To1()
        Dim i As Integer

        For i = 0 To conMatrixSize - 1 - conSCOStateTableSize Step 1
            Matrix1(i) = Matrix0(i)
        Next i
    End Sub

    ''' <summary>
    ''' Same 0-to-143 range as CopyMatrix0To1, with Matrix2 as the target.
    ''' </summary>
    Public Sub CopyMatrix0To2()
        Dim i As Integer

        For i = 0 To conMatrixSize - 1 - conSCOStateTableSize Step 1
            Matrix2(i) = Matrix0(i)
        Next i
    End Sub

    ''' <summary>
    ''' Same 0-to-143 range, with Matrix3 as the target; the last 16 bytes of Matrix3 are kept.
    ''' </summary>
    Public Sub CopyMatrix0To3()
        Dim i As Integer

        For i = 0 To conMatrixSize - 1 - conSCOStateTableSize Step 1
            Matrix3(i) = Matrix0(i)
        Next i
    End Sub

    ''' <summary>
    ''' Same 0-to-143 range, but Matrix2 is the source, so Matrix3 can be seeded from a matrix other
    ''' than Matrix0.
    ''' </summary>
    Public Sub CopyMatrix2To3()
        Dim i As Integer

        For i = 0 To conMatrixSize - 1 - conSCOStateTableSize Step 1
            Matrix3(i) = Matrix2(i)
        Next i
    End Sub

    ''' <summary>
    ''' Equality test over every field that Load and Save carry. It returns 1 at the first field
    ''' that differs and 0 only when all of them match; it never returns a negative value, so
    ''' callers can test for zero but cannot use it to sort. obj must be a CFormatAB, because CType
    ''' throws InvalidCastException for any other type. IsSKKeyModified and the name tables are not
    ''' compared.
    ''' </summary>
    Public Function CompareTo(obj As Object) As Integer Implements IComparable.CompareTo
        Dim fab As CFormatAB = CType(obj, CFormatAB)
        Dim i As Integer = 0

        ' The checks follow file order, and each returns as soon as it finds a difference, so
        ' later fields are not examined after the first mismatch.
        If Header.FormatID <> fab.Header.FormatID Then
            Return (1)
        End If
        For i = 0 To conHeaderReserved0ByteNum - 1 Step 1
            If Header.Reserved0(i) <> fab.Header.Reserved0(i) Then
                Return (1)
            End If
        Next i
        For i = 0 To conMfrDataByteNum - 1 Step 1
            If Header.MfrData(i) <> fab.Header.MfrData(i) Then
                Return (1)
            End If
        Next i
        For i = 0 To conHeaderReserved1ByteNum - 1 Step 1
            If Header.Reserved1(i) <> fab.Header.Reserved1(i) Then
                Return (1)
            End If
        Next i
        If Header.DebounceDownTime <> fab.Header.DebounceDownTime Then
            Return (1)
        End If
        If Header.DebounceUpTime <> fab.Header.DebounceUpTime Then
            Return (1)
        End If
        For i = 0 To conHeaderReserved2ByteNum - 1 Step 1
            If Header.Reserved2(i) <> fab.Header.Reserved2(i) Then
                Return (1)
            End If
        Next i
        ' Or evaluates both sides, unlike OrElse; here every operand is a plain byte comparison,
        ' so the result is the same either way.
        If SFuncControl.FnModeL <> fab.SFuncControl.FnModeL _
           Or SFuncControl.FnModeH <> fab.SFuncControl.FnModeH Then
            Return (1)
        End If
        If SFuncControl.LedSpecialEnL <> fab.SFuncControl.LedSpecialEnL _
           Or SFuncControl.LedSpecialEnH <> fab.SFuncControl.LedSpecialEnH Then
            Return (1)
        End If
        If SFuncControl.I2cConfigL <> fab.SFuncControl.I2cConfigL _
           Or SFuncControl.I2cConfigH <> fab.SFuncControl.I2cConfigH Then
            Return (1)
        End If
        ' Loops to this object's own array Length rather than to a constant, so after a Load it
        ' covers however many bytes ReadBytes returned, and fab's array must be at least that
        ' long.
        For i = 0 To SFuncControl.Reserved0.Length - 1 Step 1
            If SFuncControl.Reserved0(i) <> fab.SFuncControl.Reserved0(i) Then
                Return (1)
            End If
        Next i
        If SFuncControl.PWMOnDuty <> fab.SFuncControl.PWMOnDuty _
           Or SFuncControl.PWMPeriod <> fab.SFuncControl.PWMPeriod _
           Or SFuncControl.PWMStep <> fab.SFuncControl.PWMStep _
           Or SFuncControl.PWMFlags <> fab.SFuncControl.PWMFlags _
           Or SFuncControl.PWMAutoOffTimeHigh <> fab.SFuncControl.PWMAutoOffTimeHigh _
           Or SFuncControl.PWMAutoOffTimeLow <> fab.SFuncControl.PWMAutoOffTimeLow Then
            Return (1)
        End If
        For i = 0 To SFuncControl.Reserved1.Length - 1
            If SFuncControl.Reserved1(i) <> fab.SFuncControl.Reserved1(i) Then
                Return (1)
            End If
        Next i
        ' Matrix0
        For i = 0 To conMatrixSize - 1 Step 1
            If Matrix0(i) <> fab.Matrix0(i) Then
                Return (1)
            End If
        Next i
        ' Matrix1
        For i = 0 To conMatrixSize - 1 Step 1
            If Matrix1(i) <> fab.Matrix1(i) Then
                Return (1)
            End If
        Next i
        ' Matrix2
        For i = 0 To conMatrixSize - 1 Step 1
            If Matrix2(i) <> fab.Matrix2(i) Then
                Return (1)
            End If
        Next i
        ' Matrix3
        For i = 0 To conMatrixSize - 1 Step 1
            If Matrix3(i) <> fab.Matrix3(i) Then
                Return (1)
            End If
        Next i
        ' Scan Code Table
        For i = 0 To conScanCodeTableSize - 1 Step 1
            ' Compares all six fields of each entry, matched by index, so the same codes stored at
            ' different indices count as a difference.
            If ScanCodeTable(i).Flag <> fab.ScanCodeTable(i).Flag _
               Or ScanCodeTable(i).USBCode1 <> fab.ScanCodeTable(i).USBCode1 _
               Or ScanCodeTable(i).USBCode0 <> fab.ScanCodeTable(i).USBCode0 _
               Or ScanCodeTable(i).PS2Set1Code <> fab.ScanCodeTable(i).PS2Set1Code _
               Or ScanCodeTable(i).PS2Set2Code <> fab.ScanCodeTable(i).PS2Set2Code _
               Or ScanCodeTable(i).PS2Set3Code <> fab.ScanCodeTable(i).PS2Set3Code Then
                Return (1)
            End If
        Next i
        ' PS2 Set3 Key Type
        For i = 0 To conPS2Set3KeyTypeTableSize - 1 Step 1
            If PS2Set3KeyTypeTypematic(i) <> fab.PS2Set3KeyTypeTypematic(i) Then
                Return (1)
            End If
        Next i
        For i = 0 To conPS2Set3KeyTypeTableSize - 1 Step 1
            If PS2Set3KeyTypeMakeOnly(i) <> fab.PS2Set3KeyTypeMakeOnly(i) Then
                Return (1)
            End If
        Next i
        ' Ext PS2 Code to SKey
        For i = 0 To conExtPS2CodeToSKeySize - 1 Step 1
            If ExtPS2CodeToSKey(i) <> fab.ExtPS2CodeToSKey(i) Then
                Return (1)
            End If
        Next i
        For i = 0 To conExtPS2E0CodeToSKeySize - 1 Step 1
            If ExtPS2E0CodeToSKey(i) <> fab.ExtPS2E0CodeToSKey(i) Then
                Return (1)
            End If
        Next i
        ' Ghost Disabled Flag Byte
        For i = 0 To conGhostDisabledFlagByteSize - 1 Step 1
            If GhostDisabledFlagByte(i) <> fab.GhostDisabledFlagByte(i) Then
                Return (1)
            End If
        Next i
        ' Unused
        For i = 0 To conUnusedByteNum - 1 Step 1
            If Unused(i) <> fab.Unused(i) Then
                Return (1)
            End If
        Next i
        ' All of Byte
        Return (0)
    End Function

    ''' <summary>
    ''' Reads the image from the stream's current position in exact file order. ReadByte throws
    ''' EndOfStreamException if the stream runs out, while ReadBytes returns a shorter array, so the
    ''' array fields take the length of whatever was read. It then rebuilds SKKeyName and clears
    ''' IsSKKeyModified. Closing the reader at the end also closes dataStream.
    ''' </summary>
    Public Sub Load(dataStream As IO.Stream)
        Dim memBytes(0 To 1) As Byte

        If (dataStream.Length < CFormatAB.conFileSize) Then
        End If
        ' Only ReadByte and ReadBytes are used, so the reader's text encoding plays no part.
        Dim reader As New IO.BinaryReader((dataStream))

        ' Read Header
        Header.FormatID = reader.ReadByte()
        If Header.FormatID <> CFormatAB.conFormatID Then
        End If
        ' ReadBytes returns a new array, which replaces the one allocated by the CHeader
        ' constructor.
        Header.Reserved0 = reader.ReadBytes(conHeaderReserved0ByteNum)
        Header.MfrData = reader.ReadBytes(conMfrDataByteNum)
        Header.Reserved1 = reader.ReadBytes(conHeaderReserved1ByteNum)
        Header.DebounceDownTime = reader.ReadByte()
        Header.DebounceUpTime = reader.ReadByte()
        Header.Reserved2 = reader.ReadBytes(conHeaderReserved2ByteNum)

        ' Read Special Function Control
        SFuncControl.FnModeL = reader.ReadByte()
        SFuncControl.FnModeH = reader.ReadByte()
        SFuncControl.LedSpecialEnL = reader.ReadByte()
        SFuncControl.LedSpecialEnH = reader.ReadByte()
        SFuncControl.I2cConfigL = reader.ReadByte()
        SFuncControl.I2cConfigH = reader.ReadByte()
        SFuncControl.Reserved0 = reader.ReadBytes(conPS2Set3KeyTypeTableSize)
        SFuncControl.PWMOnDuty = reader.ReadByte()
        SFuncControl.PWMPeriod = reader.ReadByte()
        SFuncControl.PWMStep = reader.ReadByte()
        SFuncControl.PWMFlags = reader.ReadByte()
        SFuncControl.PWMAutoOffTimeHigh = reader.ReadByte()
        SFuncControl.PWMAutoOffTimeLow = reader.ReadByte()
        SFuncControl.Reserved1 = reader.ReadBytes(conSFuncControlReserved1ByteNum)

        ' Read Matrix0
        Matrix0 = reader.ReadBytes(conMatrixSize)

        ' Read Matrix1
        Matrix1 = reader.ReadBytes(conMatrixSize)

        ' Read Matrix2
        Matrix2 = reader.ReadBytes(conMatrixSize)

        ' Read Matrix3
        Matrix3 = reader.ReadBytes(conMatrixSize)

        ' Read Scan Code Table
        For i As Integer = 0 To conScanCodeTableSize - 1 Step 1
            ' Entry i starts at offset 736 + 6*i. For example, entry 2 starts at 748, and the last
            ' entry, 255, starts at 2266 and ends at 2271. The values go into the objects the
            ' constructor created.
            ScanCodeTable(i).Flag = reader.ReadByte()
            ScanCodeTable(i).USBCode1 = reader.ReadByte()
            ScanCodeTable(i).USBCode0 = reader.ReadByte()
            ScanCodeTable(i).PS2Set1Code = reader.ReadByte()
            ScanCodeTable(i).PS2Set2Code = reader.ReadByte()
            ScanCodeTable(i).PS2Set3Code = reader.ReadByte()
        Next i

        ' Read PS2 Set3 Key Type Table
        PS2Set3KeyTypeTypematic = reader.ReadBytes(conPS2Set3KeyTypeTableSize)
        ' The Typematic table ends at 2289, and MakeOnly occupies offsets 2290 to 2307.
        PS2Set3KeyTypeMakeOnly = reader.ReadBytes(conPS2Set3KeyTypeTableSize)

        ' Read Ext PS2 Code to SKey
        ExtPS2CodeToSKey = reader.ReadBytes(conExtPS2CodeToSKeySize)
        ' The ghost table follows at offsets 2536 to 2555, and the last 4 bytes, 2556 to 2559,
        ' bring the total to conFileSize.
        ExtPS2E0CodeToSKey = reader.ReadBytes(conExtPS2E0CodeToSKeySize)

        ' Read Ghost Disable Flag Byte
        GhostDisabledFlagByte = reader.ReadBytes(conGhostDisabledFlagByteSize)

        ' Read Unused
        Unused = reader.ReadBytes(conUnusedByteNum)

        ' SK key function
        GenerateSKKeyName()

        ' Close binary reader
        reader.Close()
    End Sub

    ''' <summary>
    ''' Writes every field in the same order Load reads them, so an image that is loaded and saved
    ''' unchanged comes out byte for byte the same. The output length is the sum of the current
    ''' array lengths, which is 2560 when every array has its declared size. Closing the writer
    ''' flushes it and also closes dataStream.
    ''' </summary>
    Public Sub Save(dataStream As IO.Stream)
        Dim writer As New IO.BinaryWriter((dataStream))
        Dim fOffset As Integer = CInt(dataStream.Position)

        ' Write Header
        writer.Write(Header.FormatID)
        ' Write with a Byte array emits the whole array with no length prefix, which is what lets
        ' Load read it back with a fixed count.
        writer.Write(Header.Reserved0)
        writer.Write(Header.MfrData)
        writer.Write(Header.Reserved1)
        writer.Write(Header.DebounceDownTime)
        writer.Write(Header.DebounceUpTime)
        writer.Write(Header.Reserved2)

        ' Write Special Function Control
        writer.Write(SFuncControl.FnModeL)
        writer.Write(SFuncControl.FnModeH)
        writer.Write(SFuncControl.LedSpecialEnL)
        writer.Write(SFuncControl.LedSpecialEnH)
        writer.Write(SFuncControl.I2cConfigL)
        writer.Write(SFuncControl.I2cConfigH)
        writer.Write(SFuncControl.Reserved0)
        writer.Write(SFuncControl.PWMOnDuty)
        writer.Write(SFuncControl.PWMPeriod)
        writer.Write(SFuncControl.PWMStep)
        writer.Write(SFuncControl.PWMFlags)
        writer.Write(SFuncControl.PWMAutoOffTimeHigh)
        writer.Write(SFuncControl.PWMAutoOffTimeLow)
        writer.Write(SFuncControl.Reserved1)

        ' Write Matrix0
        writer.Write(Matrix0)

        ' Write Matrix1
        writer.Write(Matrix1)

        ' Write Matrix2
        writer.Write(Matrix2)

        ' Write Matrix3
        writer.Write(Matrix3)

        ' Write Scan Code Table
        For i As Integer = 0 To conScanCodeTableSize - 1 Step 1
            ' Six bytes per entry, in the same field order Load uses, for 256 * 6 = 1536 bytes.
            writer.Write(ScanCodeTable(i).Flag)
            writer.Write(ScanCodeTable(i).USBCode1)
            writer.Write(ScanCodeTable(i).USBCode0)
            writer.Write(ScanCodeTable(i).PS2Set1Code)
            writer.Write(ScanCodeTable(i).PS2Set2Code)
            writer.Write(ScanCodeTable(i).PS2Set3Code)
        Next i

        ' Write PS2 Set3 Key Type Table
        writer.Write(PS2Set3KeyTypeTypematic)
        writer.Write(PS2Set3KeyTypeMakeOnly)

        ' Write Ext PS2 Code to SKey
        writer.Write(ExtPS2CodeToSKey)
        writer.Write(ExtPS2E0CodeToSKey)

        ' Write Ghost Disabled Flag Byte
        writer.Write(GhostDisabledFlagByte)

        ' Write Unused
        writer.Write(Unused)

        ' The data reaches dataStream only after the writer is flushed or closed, so this call
        ' must stay after the last Write.
        writer.Close()
    End Sub

    ' NOTE: Used to create name of SK key
    Public Sub GenerateSKKeyName()
        ' Reset modified flag as no key is modified
        IsSKKeyModified = False

        ' Every index from &H0 to &HFF receives a name, so all 256 slots are filled and any name
        ' changed elsewhere is overwritten. Together with the reset of IsSKKeyModified, each call
        ' from the constructor or from Load returns the table to these built-in names.
        SKKeyName(&H0) = "No Key"
        SKKeyName(&H1) = "ROLLOVER"
        SKKeyName(&H2) = "POSTFAIL"
        SKKeyName(&H3) = "UNDEFINED"
        SKKeyName(&H4) = "A"
        SKKeyName(&H5) = "B"
        SKKeyName(&H6) = "C"
        SKKeyName(&H7) = "D"
        SKKeyName(&H8) = "E"
        SKKeyName(&H9) = "F"
        SKKeyName(&HA) = "G"
        SKKeyName(&HB) = "H"
        SKKeyName(&HC) = "I"
        SKKeyName(&HD) = "J"
        SKKeyName(&HE) = "K"
        SKKeyName(&HF) = "L"
        SKKeyName(&H10) = "M"
        SKKeyName(&H11) = "N"
        SKKeyName(&H12) = "O"
        SKKeyName(&H13) = "P"
        SKKeyName(&H14) = "Q"
        SKKeyName(&H15) = "R"
        SKKeyName(&H16) = "S"
        SKKeyName(&H17) = "T"
        SKKeyName(&H18) = "U"
        SKKeyName(&H19) = "V"
        SKKeyName(&H1A) = "W"
        SKKeyName(&H1B) = "X"
        SKKeyName(&H1C) = "Y"
        SKKeyName(&H1D) = "Z"
        SKKeyName(&H1E) = "1"
        SKKeyName(&H1F) = "2"
        SKKeyName(&H20) = "3"
        SKKeyName(&H21) = "4"
        SKKeyName(&H22) = "5"
        SKKeyName(&H23) = "6"
        SKKeyName(&H24) = "7"
        SKKeyName(&H25) = "8"
        SKKeyName(&H26) = "9"
        SKKeyName(&H27) = "0"
        SKKeyName(&H28) = "ENTER"
        SKKeyName(&H29) = "ESC"
        SKKeyName(&H2A) = "BACKSPACE"
        SKKeyName(&H2B) = "TAB"
        SKKeyName(&H2C) = "SPACE"
        SKKeyName(&H2D) = "-/_"
        SKKeyName(&H2E) = "=/+"
        SKKeyName(&H2F) = "[/{"
        SKKeyName(&H30) = "]/}"
        ' VB strings have no backslash escapes, so these three characters are stored exactly as
        ' written.
        SKKeyName(&H31) = "\/|"
        SKKeyName(&H32) = "KEY42"
        SKKeyName(&H33) = ";/:"
        ' The doubled quote is VB's escape for one quote character, so the stored name is three
        ' characters long.
        SKKeyName(&H34) = "'/"""
        SKKeyName(&H35) = "`/~"
        SKKeyName(&H36) = ",/<"
        SKKeyName(&H37) = "./>"
        SKKeyName(&H38) = "//?"
        SKKeyName(&H39) = "CAPSLOCK"
        SKKeyName(&H3A) = "F1"
        SKKeyName(&H3B) = "F2"
        SKKeyName(&H3C) = "F3"
        SKKeyName(&H3D) = "F4"
        SKKeyName(&H3E) = "F5"
        SKKeyName(&H3F) = "F6"
        SKKeyName(&H40) = "F7"
        SKKeyName(&H41) = "F8"
        SKKeyName(&H42) = "F9"
        SKKeyName(&H43) = "F10"
        SKKeyName(&H44) = "F11"
        SKKeyName(&H45) = "F12"
        SKKeyName(&H46) = "PRINT SCRN"
        SKKeyName(&H47) = "SCROLLOCK"
        SKKeyName(&H48) = "PAUSE"
        SKKeyName(&H49) = "INSERT"
        SKKeyName(&H4A) = "HOME"
        SKKeyName(&H4B) = "PAGE UP"
        SKKeyName(&H4C) = "DELETE"
        SKKeyName(&H4D) = "END"
        SKKeyName(&H4E) = "PAGE DOWN"
        SKKeyName(&H4F) = "ARWR"
        SKKeyName(&H50) = "ARWL"
        SKKeyName(&H51) = "ARWDN"
        SKKeyName(&H52) = "ARWUP"
        SKKeyName(&H53) = "NUMLOCK"
        SKKeyName(&H54) = "N/"
        SKKeyName(&H55) = "N*"
        SKKeyName(&H56) = "N-"
        SKKeyName(&H57) = "N+"
        SKKeyName(&H58) = "NENTER"
        SKKeyName(&H59) = "N1"
        SKKeyName(&H5A) = "N2"
        SKKeyName(&H5B) = "N3"
        SKKeyName(&H5C) = "N4"
        SKKeyName(&H5D) = "N5"
        SKKeyName(&H5E) = "N6"
        SKKeyName(&H5F) = "N7"
        SKKeyName(&H60) = "N8"
        SKKeyName(&H61) = "N9"
        SKKeyName(&H62) = "N0"
        SKKeyName(&H63) = "N."
        SKKeyName(&H64) = "KEY45"
        SKKeyName(&H65) = "APPL"
        SKKeyName(&H66) = "POWER"
        SKKeyName(&H67) = "N="
        SKKeyName(&H68) = "F13"
        SKKeyName(&H69) = "F14"
        SKKeyName(&H6A) = "F15"
        SKKeyName(&H6B) = "F16"
        SKKeyName(&H6C) = "F17"
        SKKeyName(&H6D) = "F18"
        SKKeyName(&H6E) = "F19"
        SKKeyName(&H6F) = "F20"
        SKKeyName(&H70) = "F21"
        SKKeyName(&H71) = "F22"
        SKKeyName(&H72) = "F23"
        SKKeyName(&H73) = "F24"
        SKKeyName(&H74) = "LCTRL"
        SKKeyName(&H75) = "LSHIFT"
        SKKeyName(&H76) = "LALT"
        SKKeyName(&H77) = "LWIN"
        SKKeyName(&H78) = "RCTRL"
        SKKeyName(&H79) = "RSHIFT"
        SKKeyName(&H7A) = "RALT"
        SKKeyName(&H7B) = "RWIN"
        SKKeyName(&H7C) = "KBLOCK"
        SKKeyName(&H7D) = "EXTPS2LOCK"
        ' The SK names at &H7E to &H84 carry their decimal index; for example, &H7E is 126 and
        ' &H84 is 132.
        SKKeyName(&H7E) = "SK126"
        SKKeyName(&H7F) = "SK127"
        SKKeyName(&H80) = "SK128"
        SKKeyName(&H81) = "SK129"
        SKKeyName(&H82) = "SK130"
        SKKeyName(&H83) = "SK131"
        SKKeyName(&H84) = "SK132"
        SKKeyName(&H85) = "KEY107"
        SKKeyName(&H86) = "KEY="
        SKKeyName(&H87) = "INTL1"
        SKKeyName(&H88) = "INTL2"
        SKKeyName(&H89) = "INTL3"
        SKKeyName(&H8A) = "INTL4"
        SKKeyName(&H8B) = "INTL5"
        SKKeyName(&H8C) = "INTL6"
        SKKeyName(&H8D) = "INTL7"
        SKKeyName(&H8E) = "INTL8"
        SKKeyName(&H8F) = "INTL9"
        SKKeyName(&H90) = "LANG1"
        SKKeyName(&H91) = "LANG2"
        SKKeyName(&H92) = "LANG3"
        SKKeyName(&H93) = "LANG4"
        SKKeyName(&H94) = "LANG5"
        SKKeyName(&H95) = "LANG6"
        SKKeyName(&H96) = "LANG7"
        SKKeyName(&H97) = "LANG8"
        SKKeyName(&H98) = "LANG9"
        SKKeyName(&H99) = "PWR"
        SKKeyName(&H9A) = "SLEEP"
        SKKeyName(&H9B) = "WAKE"
        SKKeyName(&H9C) = "DELAY"
        SKKeyName(&H9D) = "EJECT"
        SKKeyName(&H9E) = "LFN"
        SKKeyName(&H9F) = "RFN"
        SKKeyName(&HA0) = "HELP"
        SKKeyName(&HA1) = "NXTRK"
        SKKeyName(&HA2) = "PVTRK"
        SKKeyName(&HA3) = "STOP"
        SKKeyName(&HA4) = "PLAY"
        SKKeyName(&HA5) = "VOL"
        SKKeyName(&HA6) = "MUTE"
        SKKeyName(&HA7) = "BASS"
        SKKeyName(&HA8) = "TREBLE"
        SKKeyName(&HA9) = "BASSBOOST"
        SKKeyName(&HAA) = "LOUDNESS"
        SKKeyName(&HAB) = "VOLUP"
        SKKeyName(&HAC) = "VOLDN"
        SKKeyName(&HAD) = "BASSUP"
        SKKeyName(&HAE) = "BASSDN"
        SKKeyName(&HAF) = "TREBUP"
        SKKeyName(&HB0) = "TREBDN"
        SKKeyName(&HB1) = "CCFG"
        SKKeyName(&HB2) = "WORD"
        SKKeyName(&HB3) = "SPRD"
        SKKeyName(&HB4) = "EMAIL"
        SKKeyName(&HB5) = "CALND"
        SKKeyName(&HB6) = "CALC"
        SKKeyName(&HB7) = "AV"
        SKKeyName(&HB8) = "LBRWS"
        SKKeyName(&HB9) = "WBRWS"
        SKKeyName(&HBA) = "CHAT"
        SKKeyName(&HBB) = "LGOFF"
        SKKeyName(&HBC) = "NXAPP"
        SKKeyName(&HBD) = "PVAPP"
        SKKeyName(&HBE) = "SPELL"
        SKKeyName(&HBF) = "FBRWS"
        SKKeyName(&HC0) = "NEW"
        SKKeyName(&HC1) = "OPEN"
        SKKeyName(&HC2) = "CLOSE"
        SKKeyName(&HC3) = "SAVE"
        SKKeyName(&HC4) = "PRINT"
        SKKeyName(&HC5) = "UNDO"
        SKKeyName(&HC6) = "COPY"
        SKKeyName(&HC7) = "CUT"
        SKKeyName(&HC8) = "PASTE"
        SKKeyName(&HC9) = "WSEARCH"
        SKKeyName(&HCA) = "WHOME"
        SKKeyName(&HCB) = "WBACK"
        SKKeyName(&HCC) = "WFWD"
        SKKeyName(&HCD) = "WSTOP"
        SKKeyName(&HCE) = "WRFSH"
        SKKeyName(&HCF) = "WBKMK"
        SKKeyName(&HD0) = "REDO"
        SKKeyName(&HD1) = "REPLY"
        SKKeyName(&HD2) = "MSFWD"
        SKKeyName(&HD3) = "SEND"
        SKKeyName(&HD4) = "OFFICE"
        SKKeyName(&HD5) = "TASK"
        ' The CUST_n names run from &HD6 (CUST_0) to &HFF (CUST_41), with n = index - &HD6. For
        ' example, &HE0 - &HD6 = 10 gives CUST_10.
        SKKeyName(&HD6) = "CUST_0"
        SKKeyName(&HD7) = "CUST_1"
        SKKeyName(&HD8) = "CUST_2"
        SKKeyName(&HD9) = "CUST_3"
        SKKeyName(&HDA) = "CUST_4"
        SKKeyName(&HDB) = "CUST_5"
        SKKeyName(&HDC) = "CUST_6"
        SKKeyName(&HDD) = "CUST_7"
        SKKeyName(&HDE) = "CUST_8"
        SKKeyName(&HDF) = "CUST_9"
        SKKeyName(&HE0) = "CUST_10"
        SKKeyName(&HE1) = "CUST_11"
        SKKeyName(&HE2) = "CUST_12"
        SKKeyName(&HE3) = "CUST_13"
        SKKeyName(&HE4) = "CUST_14"
        SKKeyName(&HE5) = "CUST_15"
        SKKeyName(&HE6) = "CUST_16"
        SKKeyName(&HE7) = "CUST_17"
        SKKeyName(&HE8) = "CUST_18"
        SKKeyName(&HE9) = "CUST_19"
        SKKeyName(&HEA) = "CUST_20"
        SKKeyName(&HEB) = "CUST_21"
        SKKeyName(&HEC) = "CUST_22"
        SKKeyName(&HED) = "CUST_23"
        SKKeyName(&HEE) = "CUST_24"
        SKKeyName(&HEF) = "CUST_25"
        SKKeyName(&HF0) = "CUST_26"
        SKKeyName(&HF1) = "CUST_27"
        SKKeyName(&HF2) = "CUST_28"
        SKKeyName(&HF3) = "CUST_29"
        SKKeyName(&HF4) = "CUST_30"
        SKKeyName(&HF5) = "CUST_31"
        SKKeyName(&HF6) = "CUST_32"
        SKKeyName(&HF7) = "CUST_33"
        SKKeyName(&HF8) = "CUST_34"
        SKKeyName(&HF9) = "CUST_35"
        SKKeyName(&HFA) = "CUST_36"
        SKKeyName(&HFB) = "CUST_37"
        SKKeyName(&HFC) = "CUST_38"
        SKKeyName(&HFD) = "CUST_39"
        SKKeyName(&HFE) = "CUST_40"
        SKKeyName(&HFF) = "CUST_41"

    End Sub

    ''' <summary>
    ''' Fills only indices 0 to 7 and &amp;HC to &amp;H13. Slots 8 to 11 and &amp;H14 to &amp;H80
    ''' stay Nothing, so code that reads SKFuncName must allow for missing names. It is called only
    ''' from the constructor here, and it does not touch IsSKKeyModified.
    ''' </summary>
    Public Sub GenerateFuncName()
        SKFuncName(&H0) = "Null"
        SKFuncName(&H1) = "LFn"
        SKFuncName(&H2) = "RFn"
        SKFuncName(&H3) = "Backlight On"
        SKFuncName(&H4) = "Backlight Off"
        SKFuncName(&H5) = "Backlight Toggle"
        SKFuncName(&H6) = "Backlight Inc"
        SKFuncName(&H7) = "Backlight Dec"
        ' Names ending in # keep the # as a literal character; nothing in this class replaces it
        ' with a value.
        SKFuncName(&HC) = "DelayMs #"
        SKFuncName(&HD) = "DelayUs #"
        SKFuncName(&HE) = "Flag Clear #"
        SKFuncName(&HF) = "Flag Set #"
        SKFuncName(&H10) = "Flag Toggle #"
        SKFuncName(&H11) = "GPO Low #"
        SKFuncName(&H12) = "GPO High #"
        SKFuncName(&H13) = "GPO Toggle #"
    End Sub

End Class
