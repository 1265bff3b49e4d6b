' Holds one 0xC00-byte configuration image in memory as typed fields and moves it to and from a
' stream. Load reads the sections in a fixed file order and Save writes them back in that same
' order, so the two must always change together. The last 0x200 bytes stay raw in Extended. Load
' parses three UTF-16 strings out of Extended, and SyncStringDescriptor writes them back into it;
' Save and CompareTo both call SyncStringDescriptor, so the three string fields must be set, by
' Load or by a caller, before either runs. The constructor builds two name tables, and the
' key-name table is rebuilt again after every Load.
Option Strict On

Imports System.IO

''' <summary>
''' The image runs, by file offset: header at 0x00–0x27, function-control block at 0x28–0x5F, four
''' 160-byte matrices from 0x60, scan-code table from 0x2E0, PS2Set3KeyType tables from 0x8E0,
''' ExtPS2CodeToSKey at 0x904, ExtPS2E0CodeToSKey at 0x98C, the PWM1_ block at 0x9EA, one unused
''' byte at 0x9FF and Extended from 0xA00 to 0xBFF.
''' </summary>
Public Class CFormatAB
    Implements IComparable

    ''' <summary>
    ''' Covers the first 40 bytes of the image: FormatID at 0, Reserved0 at 1–7, MfrData at 8–27,
    ''' Reserved1 at 28–35, the two debounce bytes at 36 and 37, and Reserved2 at 38–39. A declared
    ''' upper bound of n-1 gives n elements, so each array length matches its con*ByteNum constant
    ''' until Load replaces the array with what ReadBytes returns.
    ''' </summary>
    Public Class CHeader
        Public FormatID As Byte '            1 byte  format identifier
        Public Reserved0(6) As Byte '          7 bytes $00 for now, provided for future upgrade
        Public MfrData(conMfrDataByteNum - 1) As Byte '        20 bytes manufacturer data
        Public Reserved1(7) As Byte '          8 bytes $00 for now, provided for future upgrade
        Public DebounceDownTime As Byte '      1 byte  state change time from up to down
        Public DebounceUpTime As Byte '        1 byte  state change time from down to up
        Public Reserved2(1) As Byte '          2 bytes provided for future upgrade
    End Class

    ''' <summary>
    ''' Field order here is not file order. Everything except the PWM1_ fields forms the 56-byte
    ''' block at 0x28–0x5F. Load and Save handle the PWM1_ fields separately at 0x9EA–0x9FE, after
    ''' ExtPS2E0CodeToSKey.
    ''' </summary>
    Public Class CSFuncControl
        Public LFnMode As Byte
        ''' <summary>
        ''' In memory this holds 2 or 3 where the file holds 128 or 129; Load and Save translate
        ''' between the two, and all other values pass through unchanged. LFnMode gets no such
        ''' translation.
        ''' </summary>
        Public RFnMode As Byte
        Public GPOPowerOnState As Byte
        Public GPOConfig0 As Byte
        Public GPOConfig1 As Byte ' additional GPO Config Bits
        Public SCOStateNum As Byte
        Public SCOPowerOnState As Byte
        Public SCOStateTable() As Byte = New Byte(15) {}
        Public SCOGPOMask As Byte
        Public PWMPeriod As Byte '           PWM period for backlight
        Public PWMLevelNum As Byte '         maximum PWM level supported
        Public PWMPowerOnLevel As Byte '     backlight level at power on
        Public PWMLevelTable() As Byte = New Byte(15) {} '      PWM level table
        Public PWMAutoOffTime As Byte '      0 means the backlight is not auto-off
        Public PWMAutoOffTimeLow As Byte
        Public PWM1_Period As Byte '           PWM period for backlight 1
        Public PWM1_LevelNum As Byte '         maximum PWM level supported
        Public PWM1_PowerOnLevel As Byte '     backlight 1 level at power on
        Public PWM1_LevelTable() As Byte = New Byte(15) {} '      PWM level table
        Public PWM1_AutoOffTime As Byte '      0 means the backlight is not auto-off
        Public PWM1_AutoOffTimeLow As Byte
        Public LEDInverted As Byte '         LED inverted status at start up
        Public Reserved0(1) As Byte '           reserved for future upgrade
        Public SuspendControl As Byte
        Public EmergencyLEDAutoOffTime As Byte '           0 means the LED is not auto-off
        Public Reserved1(5) As Byte '           reserved for future upgrade
    End Class

    ''' <summary>
    ''' One 6-byte record of ScanCodeTable, stored with its bytes consecutive in field order, so
    ''' entry i starts at file offset 0x2E0 + 6*i (entry 1 at 0x2E6).
    ''' </summary>
    Public Class CScanCodeEntry
        Public Flag As Byte
        Public USBCode1 As Byte
        Public USBCode0 As Byte
        Public PS2Set1Code As Byte
        Public PS2Set2Code As Byte
        Public PS2Set3Code As Byte
    End Class

    ''' <summary>
    ''' The members take the default values Level = 0 and Toggle = 1.
    ''' </summary>
    Public Enum FnKeyMode
        Level
        Toggle
    End Enum

    ''' <summary>
    ''' 3072 bytes, the exact sum of what Load reads: 40 header + 56 control + 4*160 matrix + 256*6
    ''' scan-code + 2*18 + 136 + 94 table bytes + 21 PWM1_ bytes + 1 unused + 512 extended.
    ''' </summary>
    Public Const conFileSize As Integer = &HC00

    Public Const conFormatID As Integer = &HAB

    Public Const conMatrixSize As Integer = &HA0

    Public Const conHeaderReserved0ByteNum As Integer = &H7
    Public Const conMfrDataByteNum As Integer = &H14
    Public Const conHeaderReserved1ByteNum As Integer = &H8
    Public Const conHeaderReserved2ByteNum As Integer = &H2

    Public Const conSCOStateTableSize As Integer = &H10
    Public Const conPWMLevelTableSize As Integer = &H10

    Public Const conSFuncControlReserved0ByteNum As Byte = &H2
    Public Const conSFuncControlReserved1ByteNum As Byte = &H6

    Public Const conScanCodeTableSize As Integer = &H100

    Public Const conPS2Set3KeyTypeTableSize As Integer = &H12

    Public Const conExtPS2CodeToSKeySize As Integer = &H88

    Public Const conExtPS2E0CodeToSKeySize As Integer = &H5E

    Public Const conUnusedSize As Integer = &H1

    Public Const conExtendedSize As Integer = &H200

    Public Const conSKKeyNum As Integer = &H100
    Public Const conSKFuncNum As Integer = &H100
    ''' <summary>
    ''' Adding this to 66, the first descriptor index, gives 266, the last Extended index that
    ''' SyncStringDescriptor pads.
    ''' </summary>
    Public Const conStringDescriptorDataLen As Integer = &HC8

    ''' <summary>
    ''' Addresses stored inside the image are flash addresses, equal to file offset + 0x3400. The
    ''' string start pointers in Extended use this space, so a pointer of 0x3E42 means file offset
    ''' 0xA42.
    ''' </summary>
    Public Const conFlashDataStartAddress As Integer = &H3400
    ''' <summary>
    ''' The file offset where Extended begins: 2560, the total size of every section before it. The
    ''' con*Offset constants below are file offsets, and subtracting this value gives the Extended
    ''' index, e.g. 0xA27 - 0xA00 = 0x27 = 39.
    ''' </summary>
    Public Const conExtendedOffset As Integer = &HA00

    ''' <summary>
    ''' These three words are stored low byte first, the reverse of the string size and start fields
    ''' below, which are stored high byte first.
    ''' </summary>
    Public Const conVendorIDLOffset As Integer = &HA13
    Public Const conVendorIDHOffset As Integer = &HA14
    Public Const conProductIDLOffset As Integer = &HA15
    Public Const conProductIDHOffset As Integer = &HA16
    Public Const conVersionLOffset As Integer = &HA17
    Public Const conVersionHOffset As Integer = &HA18

    ''' <summary>
    ''' Each string slot holds a 2-byte size and a 2-byte flash start address, high byte first. The
    ''' three slots that Load and SyncStringDescriptor use sit at Extended indexes 0x27–0x2A,
    ''' 0x2F–0x32 and 0x37–0x3A.
    ''' </summary>
    Public Const conLangIDStringSizeHOffset As Integer = &HA1F
    Public Const conLangIDStringSizeLOffset As Integer = &HA20
    Public Const conLangIDStringStartHOffset As Integer = &HA21
    Public Const conLangIDStringStartLOffset As Integer = &HA22

    Public Const conManufacturerStringSizeHOffset As Integer = &HA27
    Public Const conManufacturerStringSizeLOffset As Integer = &HA28
    Public Const conManufacturerStringStartHOffset As Integer = &HA29
    Public Const conManufacturerStringStartLOffset As Integer = &HA2A

    Public Const conProductStringSizeHOffset As Integer = &HA2F
    Public Const conProductStringSizeLOffset As Integer = &HA30
    Public Const conProductStringStartHOffset As Integer = &HA31
    Public Const conProductStringStartLOffset As Integer = &HA32

    Public Const conSerialNumberStringSizeHOffset As Integer = &HA37
    Public Const conSerialNumberStringSizeLOffset As Integer = &HA38
    Public Const conSerialNumberStringStartHOffset As Integer = &HA39
    Public Const conSerialNumberStringStartLOffset As Integer = &HA3A

    ''' <summary>
    ''' Occupies Extended indexes 64–65, the two bytes just before the descriptor area that
    ''' SyncStringDescriptor rewrites from index 66.
    ''' </summary>
    Public Const conLangIDLOffset As Integer = &HA40
    Public Const conLangIDHOffset As Integer = &HA41

    Public Const conStringDescriptorDataSize As Integer = &HC3
    ''' <summary>
    ''' SyncStringDescriptor packs the three descriptors back to back from here: Extended index
    ''' 0xA42 - 0xA00 = 66, flash address 0x3400 + 0xA42 = 0x3E42.
    ''' </summary>
    Public Const conStringDescriptorsOffset As Integer = &HA42
    ''' <summary>
    ''' Written as the second byte of each descriptor, after its total length, as in a USB string
    ''' descriptor.
    ''' </summary>
    Public Const conStringDescriptorType As Integer = 3

    Public Header As New CHeader
    Public SFuncControl As New CSFuncControl
    ''' <summary>
    ''' The four matrices lie back to back from file offset 0x60: Matrix0 at 0x60, Matrix1 at 0x100,
    ''' Matrix2 at 0x1A0 and Matrix3 at 0x240.
    ''' </summary>
    Public Matrix0(conMatrixSize - 1) As Byte
    Public Matrix1(conMatrixSize - 1) As Byte
    Public Matrix2(conMatrixSize - 1) As Byte
    Public Matrix3(conMatrixSize - 1) As Byte
    ''' <summary>
    ''' Holds references. The constructor fills every slot, and Load depends on that, because it
    ''' assigns into the existing entries instead of replacing them.
    ''' </summary>
    Public ScanCodeTable(conScanCodeTableSize - 1) As CScanCodeEntry
    Public PS2Set3KeyTypeTypematic(conPS2Set3KeyTypeTableSize - 1) As Byte
    Public PS2Set3KeyTypeMakeOnly(conPS2Set3KeyTypeTableSize - 1) As Byte
    Public ExtPS2CodeToSKey(conExtPS2CodeToSKeySize - 1) As Byte
    Public ExtPS2E0CodeToSKey(conExtPS2E0CodeToSKeySize - 1) As Byte
    Public Unused(conUnusedSize - 1) As Byte
    ''' <summary>
    ''' SKKeyName and SKFuncName are not part of the image: Load, Save and CompareTo never read,
    ''' write or compare them, and the Generate methods rebuild them.
    ''' </summary>
    Public SKKeyName(conSKKeyNum - 1) As String
    Public SKFuncName(conSKFuncNum - 1) As String
    Public IsSKKeyModified As Boolean
    ''' <summary>
    ''' The raw final 512 bytes of the image (file offsets 0xA00–0xBFF), where index = file offset -
    ''' 0xA00. It holds the string pointer table and the descriptors that the three string fields
    ''' mirror.
    ''' </summary>
    Public Extended(conExtendedSize - 1) As Byte
    ''' <summary>
    ''' These stay Nothing until Load or a caller sets them. SyncStringDescriptor, and through it
    ''' Save and CompareTo, reads the Length of all three.
    ''' </summary>
    Public ManufacturerString As String
    Public ProductString As String
    Public SerialNumberString As String

    ''' <summary>
    ''' The entries must exist before Load, which assigns into the fields of ScanCodeTable(i). The
    ''' three strings stay Nothing here.
    ''' </summary>
    Public Sub New()
        For i As Integer = 0 To conScanCodeTableSize - 1
            Me.ScanCodeTable(i) = New CScanCodeEntry()
        Next

        Me.GenerateSKKeyName()
        Me.GenerateFuncName()
    End Sub 'New

    ''' <summary>
    ''' Zeros each of Matrix0's 160 bytes in place and keeps the same array object, unlike Load,
    ''' which substitutes new arrays.
    ''' </summary>
    Public Sub ClearMatrix0()
        For i As Integer = 0 To conMatrixSize - 1
            Me.Matrix0(i) = 0
        Next
    End Sub
    ''' <summary>
    ''' Maps a flash address to an Extended index by subtracting 0x3400 and 0xA00: 0x3E42 gives
    ''' 15938 - 13312 - 2560 = 66. Results outside 0–511 are not checked here.
    ''' </summary>
    Public Function ConvertAddressToExtendedOffset(address As Integer) As Integer
        Return address - conFlashDataStartAddress - conExtendedOffset
    End Function
    Public Sub ClearMatrix1()
        For i As Integer = 0 To conMatrixSize - 1
            Me.Matrix1(i) = 0
        Next
    End Sub
    Public Sub ClearMatrix2()
        For i As Integer = 0 To conMatrixSize - 1
            Me.Matrix2(i) = 0
        Next
    End Sub
    Public Sub ClearMatrix3()
        For i As Integer = 0 To conMatrixSize - 1
            Me.Matrix3(i) = 0
        Next
    End Sub
    ''' <summary>
    ''' Copies element by element, so Matrix1 keeps its own array instead of aliasing Matrix0, and
    ''' later edits to one do not show in the other.
    ''' </summary>
    Public Sub CopyMatrix0To1()
        For i As Integer = 0 To conMatrixSize - 1
            Me.Matrix1(i) = Me.Matrix0(i)
        Next
    End Sub
    Public Sub CopyMatrix0To2()
        For i As Integer = 0 To conMatrixSize - 1
            Me.Matrix2(i) = Me.Matrix0(i)
        Next
    End Sub
    Public Sub CopyMatrix0To3()
        For i As Integer = 0 To conMatrixSize - 1
            Me.Matrix3(i) = Me.Matrix0(i)
        Next
    End Sub
    ''' <summary>
    ''' Same element-wise copy, from Matrix2 into Matrix3's existing array.
    ''' </summary>
    Public Sub CopyMatrix2To3()
        For i As Integer = 0 To conMatrixSize - 1
            Me.Matrix3(i) = Me.Matrix2(i)
        Next
    End Sub

    ''' <summary>
    ''' Tests equality only. It returns 0 when every image field matches and 1 at the first
    ''' difference, and never returns a negative value, so sorting by it gives no meaningful order.
    ''' obj must be a CFormatAB, or CType throws InvalidCastException; Nothing leads to a
    ''' NullReferenceException at a.Header. SKKeyName, SKFuncName and IsSKKeyModified are not
    ''' compared.
    ''' </summary>
    Public Function CompareTo(ByVal obj As Object) As Integer Implements IComparable.CompareTo

        Dim a As CFormatAB = CType(obj, CFormatAB)
        Dim ret As Integer = 0

        If Me.Header.FormatID <> a.Header.FormatID Then
            Return 1
        End If

        For i As Integer = 0 To CFormatAB.conHeaderReserved0ByteNum - 1
            If Me.Header.Reserved0(i) <> a.Header.Reserved0(i) Then
                Return 1
            End If
        Next

        For i As Integer = 0 To CFormatAB.conMfrDataByteNum - 1
            If Me.Header.MfrData(i) <> a.Header.MfrData(i) Then
                Return 1
            End If
        Next

        For i As Integer = 0 To CFormatAB.conHeaderReserved1ByteNum - 1
            If Me.Header.Reserved1(i) <> a.Header.Reserved1(i) Then
                Return 1
            End If
        Next

        If Me.Header.DebounceDownTime <> a.Header.DebounceDownTime Then
            Return 1
        End If

        If Me.Header.DebounceUpTime <> a.Header.DebounceUpTime Then
            Return 1
        End If

        For i As Integer = 0 To CFormatAB.conHeaderReserved2ByteNum - 1
            If Me.Header.Reserved2(i) <> a.Header.Reserved2(i) Then
                Return 1
            End If
        Next

        ' Or, unlike OrElse, evaluates every operand; the outcome is the same, just without
        ' short-circuiting.
        If Me.SFuncControl.LFnMode <> a.SFuncControl.LFnMode Or _
           Me.SFuncControl.RFnMode <> a.SFuncControl.RFnMode Then
            Return 1
        End If

        If Me.SFuncControl.GPOPowerOnState <> a.SFuncControl.GPOPowerOnState Or _
           Me.SFuncControl.GPOConfig0 <> a.SFuncControl.GPOConfig0 Or _
           Me.SFuncControl.GPOConfig1 <> a.SFuncControl.GPOConfig1 Then
            Return 1
        End If

        If Me.SFuncControl.SCOStateNum <> a.SFuncControl.SCOStateNum Or _
           Me.SFuncControl.SCOPowerOnState <> a.SFuncControl.SCOPowerOnState Or _
           Me.SFuncControl.SCOGPOMask <> a.SFuncControl.SCOGPOMask Then
            Return 1
        End If

        For i As Integer = 0 To CFormatAB.conSCOStateTableSize - 1
            If Me.SFuncControl.SCOStateTable(i) <> a.SFuncControl.SCOStateTable(i) Then
                Return 1
            End If
        Next

        If Me.SFuncControl.PWMPeriod <> a.SFuncControl.PWMPeriod Or _
           Me.SFuncControl.PWMLevelNum <> a.SFuncControl.PWMLevelNum Or _
           Me.SFuncControl.PWMPowerOnLevel <> a.SFuncControl.PWMPowerOnLevel Or _
           Me.SFuncControl.PWMAutoOffTimeLow <> a.SFuncControl.PWMAutoOffTimeLow Or _
           Me.SFuncControl.PWMAutoOffTime <> a.SFuncControl.PWMAutoOffTime Then
            Return 1
        End If

        For i As Integer = 0 To CFormatAB.conPWMLevelTableSize - 1
            If Me.SFuncControl.PWMLevelTable(i) <> a.SFuncControl.PWMLevelTable(i) Then
                Return 1
            End If
        Next

        If Me.SFuncControl.LEDInverted <> a.SFuncControl.LEDInverted Then
            Return 1
        End If

        For i As Integer = 0 To CFormatAB.conSFuncControlReserved0ByteNum - 1
            If Me.SFuncControl.Reserved0(i) <> a.SFuncControl.Reserved0(i) Then
                Return 1
            End If
        Next

        If Me.SFuncControl.SuspendControl <> a.SFuncControl.SuspendControl Then
            Return 1
        End If

        If Me.SFuncControl.EmergencyLEDAutoOffTime <> a.SFuncControl.EmergencyLEDAutoOffTime Then
            Return 1
        End If

        For i As Integer = 0 To CFormatAB.conSFuncControlReserved1ByteNum - 1
            If Me.SFuncControl.Reserved1(i) <> a.SFuncControl.Reserved1(i) Then
                Return 1
            End If
        Next

        For i As Integer = 0 To CFormatAB.conMatrixSize - 1
            If Me.Matrix0(i) <> a.Matrix0(i) Then
                Return 1
            End If
        Next

        For i As Integer = 0 To CFormatAB.conMatrixSize - 1
            If Me.Matrix1(i) <> a.Matrix1(i) Then
                Return 1
            End If
        Next

        For i As Integer = 0 To CFormatAB.conMatrixSize - 1
            If Me.Matrix2(i) <> a.Matrix2(i) Then
                Return 1
            End If
        Next

        For i As Integer = 0 To CFormatAB.conMatrixSize - 1
            If Me.Matrix3(i) <> a.Matrix3(i) Then
                Return 1
            End If
        Next

        For i As Integer = 0 To CFormatAB.conScanCodeTableSize - 1
            If Me.ScanCodeTable(i).Flag <> a.ScanCodeTable(i).Flag Or _
               Me.ScanCodeTable(i).USBCode1 <> a.ScanCodeTable(i).USBCode1 Or _
               Me.ScanCodeTable(i).USBCode0 <> a.ScanCodeTable(i).USBCode0 Or _
               Me.ScanCodeTable(i).PS2Set1Code <> a.ScanCodeTable(i).PS2Set1Code Or _
               Me.ScanCodeTable(i).PS2Set2Code <> a.ScanCodeTable(i).PS2Set2Code Or _
               Me.ScanCodeTable(i).PS2Set3Code <> a.ScanCodeTable(i).PS2Set3Code Then
                Return 1
            End If
        Next

        For i As Integer = 0 To CFormatAB.conPS2Set3KeyTypeTableSize - 1
            If Me.PS2Set3KeyTypeTypematic(i) <> a.PS2Set3KeyTypeTypematic(i) Then
                Return 1
            End If
        Next

        For i As Integer = 0 To CFormatAB.conPS2Set3KeyTypeTableSize - 1
            If Me.PS2Set3KeyTypeMakeOnly(i) <> a.PS2Set3KeyTypeMakeOnly(i) Then
                Return 1
            End If
        Next

        For i As Integer = 0 To CFormatAB.conExtPS2CodeToSKeySize - 1
            If Me.ExtPS2CodeToSKey(i) <> a.ExtPS2CodeToSKey(i) Then
                Return 1
            End If
        Next

        For i As Integer = 0 To CFormatAB.conExtPS2E0CodeToSKeySize - 1
            If Me.ExtPS2E0CodeToSKey(i) <> a.ExtPS2E0CodeToSKey(i) Then
                Return 1
            End If
        Next

        ' The PWM1_ fields are checked here, after the tables, following their position in the
        ' file rather than their declaration order.
        If Me.SFuncControl.PWM1_Period <> a.SFuncControl.PWM1_Period Or _
       Me.SFuncControl.PWM1_LevelNum <> a.SFuncControl.PWM1_LevelNum Or _
       Me.SFuncControl.PWM1_PowerOnLevel <> a.SFuncControl.PWM1_PowerOnLevel Or _
       Me.SFuncControl.PWM1_AutoOffTimeLow <> a.SFuncControl.PWM1_AutoOffTimeLow Or _
       Me.SFuncControl.PWM1_AutoOffTime <> a.SFuncControl.PWM1_AutoOffTime Then
            Return 1
        End If

        For i As Integer = 0 To CFormatAB.conPWMLevelTableSize - 1
            If Me.SFuncControl.PWM1_LevelTable(i) <> a.SFuncControl.PWM1_LevelTable(i) Then
                Return 1
            End If
        Next

        For i As Integer = 0 To CFormatAB.conUnusedSize - 1
            If Me.Unused(i) <> a.Unused(i) Then
                Return 1
            End If
        Next

        ' Rewrites this object's Extended from its three strings, so string edits show up in the
        ' Extended comparison below. The other object's Extended is compared as it stands,
        ' reflecting its strings only as of its last Load, Save or sync. This call throws if any
        ' of this object's strings is Nothing.
        Me.SyncStringDescriptor()

        ' The three strings are compared only through these bytes.
        For i As Integer = 0 To CFormatAB.conExtendedSize - 1
            If Me.Extended(i) <> a.Extended(i) Then
                Return 1
            End If
        Next

        Return 0
    End Function 'CompareTo

    ''' <summary>
    ''' Reads the whole image in file order from the stream's current position. ReadBytes replaces
    ''' each existing array with a new one, so references to the old arrays stop tracking this
    ''' object, and near the end of the stream it returns fewer bytes than asked; ReadByte throws
    ''' EndOfStreamException there instead. Closing the reader at the end also closes dataStream.
    ''' </summary>
    Public Sub Load(ByVal dataStream As Stream)
        Dim reader As BinaryReader

        Dim i As Integer

        Dim StringPointer, StringLenOrType As Integer
        Dim encode As System.Text.Encoding


        If dataStream.Length < CFormatAB.conFileSize Then
        End If

        reader = New BinaryReader(dataStream)

        'Read Header
        Header.FormatID = reader.ReadByte
        If Header.FormatID <> CFormatAB.conFormatID Then
        End If

        Header.Reserved0 = reader.ReadBytes(CFormatAB.conHeaderReserved0ByteNum)

        Header.MfrData = reader.ReadBytes(CFormatAB.conMfrDataByteNum)

        Header.Reserved1 = reader.ReadBytes(CFormatAB.conHeaderReserved1ByteNum)

        Header.DebounceDownTime = reader.ReadByte
        Header.DebounceUpTime = reader.ReadByte
        Header.Reserved2 = reader.ReadBytes(CFormatAB.conHeaderReserved2ByteNum)

        'Read SFuncControl
        Me.SFuncControl.LFnMode = reader.ReadByte
        Dim modetemp As Byte = reader.ReadByte()

        ' File values 128 and 129 become 2 and 3 in memory, and Save maps them back. A file byte
        ' that is already 2 or 3 also loads as 2 or 3 and is therefore saved as 128 or 129.
        If modetemp = 128 Then
            modetemp = 2
        ElseIf modetemp = 129 Then
            modetemp = 3
        End If

        Me.SFuncControl.RFnMode = modetemp
        Me.SFuncControl.GPOPowerOnState = reader.ReadByte
        Me.SFuncControl.GPOConfig0 = reader.ReadByte
        Me.SFuncControl.GPOConfig1 = reader.ReadByte

        Me.SFuncControl.SCOStateNum = reader.ReadByte
        Me.SFuncControl.SCOPowerOnState = reader.ReadByte
        Me.SFuncControl.SCOStateTable = reader.ReadBytes(CFormatAB.conSCOStateTableSize)
        Me.SFuncControl.SCOGPOMask = reader.ReadByte

        Me.SFuncControl.PWMPeriod = reader.ReadByte()
        Me.SFuncControl.PWMLevelNum = reader.ReadByte()
        Me.SFuncControl.PWMPowerOnLevel = reader.ReadByte()
        Me.SFuncControl.PWMLevelTable = reader.ReadBytes(CFormatAB.conPWMLevelTableSize)
        Me.SFuncControl.PWMAutoOffTime = reader.ReadByte()
        Me.SFuncControl.PWMAutoOffTimeLow = reader.ReadByte()
        Me.SFuncControl.LEDInverted = reader.ReadByte()
        Me.SFuncControl.Reserved0 = reader.ReadBytes(CFormatAB.conSFuncControlReserved0ByteNum)


        Me.SFuncControl.SuspendControl = reader.ReadByte()
        Me.SFuncControl.EmergencyLEDAutoOffTime = reader.ReadByte()
        Me.SFuncControl.Reserved1 = reader.ReadBytes(CFormatAB.conSFuncControlReserved1ByteNum)

        ' The four matrices are read back to back, 160 bytes each, covering file offsets 0x60 to
        ' 0x2DF.
        Me.Matrix0 = reader.ReadBytes(CFormatAB.conMatrixSize)

        Me.Matrix1 = reader.ReadBytes(CFormatAB.conMatrixSize)

        Me.Matrix2 = reader.ReadBytes(CFormatAB.conMatrixSize)

        Me.Matrix3 = reader.ReadBytes(CFormatAB.conMatrixSize)

        ' Writes into the entries the constructor created, 6 bytes per entry and 1536 bytes in
        ' all.
        For i = 0 To CFormatAB.conScanCodeTableSize - 1
            Me.ScanCodeTable(i).Flag = reader.ReadByte()
            Me.ScanCodeTable(i).USBCode1 = reader.ReadByte()
            Me.ScanCodeTable(i).USBCode0 = reader.ReadByte()
            Me.ScanCodeTable(i).PS2Set1Code = reader.ReadByte()
            Me.ScanCodeTable(i).PS2Set2Code = reader.ReadByte()
            Me.ScanCodeTable(i).PS2Set3Code = reader.ReadByte()
        Next

        ' The PS2Set3KeyType tables sit at 0x8E0 and 0x8F2, 18 bytes each; the ExtPS2 tables
        ' follow at 0x904 (136 bytes) and 0x98C (94 bytes).
        Me.PS2Set3KeyTypeTypematic = reader.ReadBytes(CFormatAB.conPS2Set3KeyTypeTableSize)

        Me.PS2Set3KeyTypeMakeOnly = reader.ReadBytes(CFormatAB.conPS2Set3KeyTypeTableSize)

        Me.ExtPS2CodeToSKey = reader.ReadBytes(CFormatAB.conExtPS2CodeToSKeySize)

        Me.ExtPS2E0CodeToSKey = reader.ReadBytes(CFormatAB.conExtPS2E0CodeToSKeySize)

        ' The PWM1_ block, 21 bytes at 0x9EA–0x9FE, stored in the same field order as the first
        ' PWM block.
        Me.SFuncControl.PWM1_Period = reader.ReadByte()
        Me.SFuncControl.PWM1_LevelNum = reader.ReadByte()
        Me.SFuncControl.PWM1_PowerOnLevel = reader.ReadByte()
        Me.SFuncControl.PWM1_LevelTable = reader.ReadBytes(CFormatAB.conPWMLevelTableSize)
        Me.SFuncControl.PWM1_AutoOffTime = reader.ReadByte()
        Me.SFuncControl.PWM1_AutoOffTimeLow = reader.ReadByte()

        Me.Unused = reader.ReadBytes(CFormatAB.conUnusedSize)


        ' Extended must be read last, because the string parsing below indexes into it.
        Me.Extended = reader.ReadBytes(CFormatAB.conExtendedSize)

        ' Encoding.Unicode is UTF-16 little-endian, two bytes per character, the same encoding
        ' SyncStringDescriptor writes.
        encode = System.Text.Encoding.Unicode

        ' The start address is stored high byte first at Extended 0x29/0x2A and is converted from
        ' a flash address to an Extended index. The size at 0x27/0x28 counts the whole descriptor,
        ' so the text is read from pointer + 2 for size - 2 bytes, skipping the length and type
        ' bytes. Example: pointer 0x3E42 with size 8 gives GetString(Extended, 68, 6), three
        ' characters. A pointer or size that falls outside Extended, or a size below 2, makes
        ' GetString throw.
        StringPointer = (Me.Extended(CFormatAB.conManufacturerStringStartHOffset - CFormatAB.conExtendedOffset) * 256 + Me.Extended(CFormatAB.conManufacturerStringStartLOffset - CFormatAB.conExtendedOffset))
        StringPointer = ConvertAddressToExtendedOffset(StringPointer)
        StringLenOrType = (CInt(Me.Extended(CFormatAB.conManufacturerStringSizeHOffset - CFormatAB.conExtendedOffset)) * 256 + Me.Extended(CFormatAB.conManufacturerStringSizeLOffset - CFormatAB.conExtendedOffset))
        Me.ManufacturerString = encode.GetString(Me.Extended, StringPointer + 2, StringLenOrType - 2)

        ' Same decoding for the product string, through the slot at Extended 0x2F–0x32.
        StringPointer = (Me.Extended(CFormatAB.conProductStringStartHOffset - CFormatAB.conExtendedOffset) * 256 + Me.Extended(CFormatAB.conProductStringStartLOffset - CFormatAB.conExtendedOffset))
        StringPointer = ConvertAddressToExtendedOffset(StringPointer)
        StringLenOrType = (CInt(Me.Extended(CFormatAB.conProductStringSizeHOffset - CFormatAB.conExtendedOffset) * 256) + Me.Extended(CFormatAB.conProductStringSizeLOffset - CFormatAB.conExtendedOffset))
        Me.ProductString = encode.GetString(Me.Extended, StringPointer + 2, StringLenOrType - 2)

        ' Same decoding for the serial-number string, through the slot at Extended 0x37–0x3A.
        StringPointer = (Me.Extended(CFormatAB.conSerialNumberStringStartHOffset - CFormatAB.conExtendedOffset) * 256 + Me.Extended(CFormatAB.conSerialNumberStringStartLOffset - CFormatAB.conExtendedOffset))
        StringPointer = ConvertAddressToExtendedOffset(StringPointer)
        StringLenOrType = (CInt(Me.Extended(CFormatAB.conSerialNumberStringSizeHOffset - CFormatAB.conExtendedOffset)) * 256 + Me.Extended(CFormatAB.conSerialNumberStringSizeLOffset - CFormatAB.conExtendedOffset))
        Me.SerialNumberString = encode.GetString(Me.Extended, StringPointer + 2, StringLenOrType - 2)

        ' Resets every key name and IsSKKeyModified, discarding any names edited before this Load;
        ' SKFuncName is not regenerated.
        GenerateSKKeyName()

        reader.Close()
    End Sub
    ''' <summary>
    ''' Writes the image in exactly the order Load reads it, so any layout change must be mirrored
    ''' in both. Each array is written at whatever length it has, so the output is 0xC00 bytes only
    ''' while every array field keeps its declared length. Closing the writer also closes
    ''' dataStream.
    ''' </summary>
    Public Sub Save(ByVal dataStream As Stream)

        Dim writer As BinaryWriter
        Dim i As Integer

        writer = New BinaryWriter(dataStream)

        writer.Write(Me.Header.FormatID)
        writer.Write(Me.Header.Reserved0)
        writer.Write(Me.Header.MfrData)
        writer.Write(Me.Header.Reserved1)
        writer.Write(Me.Header.DebounceDownTime)
        writer.Write(Me.Header.DebounceUpTime)
        writer.Write(Me.Header.Reserved2)

        writer.Write(Me.SFuncControl.LFnMode)

        ' The inverse of Load's mapping: 2 and 3 are written as 128 and 129, and other values go
        ' out unchanged.
        Dim modetemp As Byte = Me.SFuncControl.RFnMode
        If modetemp = 2 Then
            modetemp = 128
        ElseIf modetemp = 3 Then
            modetemp = 129
        End If

        writer.Write(modetemp)

        writer.Write(Me.SFuncControl.GPOPowerOnState)
        writer.Write(Me.SFuncControl.GPOConfig0)
        writer.Write(Me.SFuncControl.GPOConfig1)
        writer.Write(Me.SFuncControl.SCOStateNum)
        writer.Write(Me.SFuncControl.SCOPowerOnState)
        writer.Write(Me.SFuncControl.SCOStateTable)
        writer.Write(Me.SFuncControl.SCOGPOMask)
        writer.Write(Me.SFuncControl.PWMPeriod)
        writer.Write(Me.SFuncControl.PWMLevelNum)
        writer.Write(Me.SFuncControl.PWMPowerOnLevel)
        writer.Write(Me.SFuncControl.PWMLevelTable)
        writer.Write(Me.SFuncControl.PWMAutoOffTime)
        writer.Write(Me.SFuncControl.PWMAutoOffTimeLow)
        writer.Write(Me.SFuncControl.LEDInverted)
        writer.Write(Me.SFuncControl.Reserved0)
        writer.Write(Me.SFuncControl.SuspendControl)
        writer.Write(Me.SFuncControl.EmergencyLEDAutoOffTime)
        writer.Write(Me.SFuncControl.Reserved1)

        writer.Write(Me.Matrix0)
        writer.Write(Me.Matrix1)
        writer.Write(Me.Matrix2)
        writer.Write(Me.Matrix3)

        For i = 0 To CFormatAB.conScanCodeTableSize - 1
            writer.Write(Me.ScanCodeTable(i).Flag)
            writer.Write(Me.ScanCodeTable(i).USBCode1)
            writer.Write(Me.ScanCodeTable(i).USBCode0)
            writer.Write(Me.ScanCodeTable(i).PS2Set1Code)
            writer.Write(Me.ScanCodeTable(i).PS2Set2Code)
            writer.Write(Me.ScanCodeTable(i).PS2Set3Code)
        Next

        writer.Write(Me.PS2Set3KeyTypeTypematic)
        writer.Write(Me.PS2Set3KeyTypeMakeOnly)
        writer.Write(Me.ExtPS2CodeToSKey)
        writer.Write(Me.ExtPS2E0CodeToSKey)

        writer.Write(Me.SFuncControl.PWM1_Period)
        writer.Write(Me.SFuncControl.PWM1_LevelNum)
        writer.Write(Me.SFuncControl.PWM1_PowerOnLevel)
        writer.Write(Me.SFuncControl.PWM1_LevelTable)
        writer.Write(Me.SFuncControl.PWM1_AutoOffTime)
        writer.Write(Me.SFuncControl.PWM1_AutoOffTimeLow)
        writer.Write(Me.Unused)


        ' Must run before Extended is written, so that the pointer table and descriptors match the
        ' current strings. If any string is Nothing it throws here, after everything up to Unused
        ' has already gone to the stream.
        SyncStringDescriptor()
        writer.Write(Me.Extended)
        writer.Close()

    End Sub
    ''' <summary>
    ''' Lays the manufacturer, product and serial strings back to back as descriptors from Extended
    ''' index 66 (flash 0x3E42). For each one it writes the flash start address and total size, high
    ''' byte first, into its slot in the pointer table. Each descriptor is one length byte, the type
    ''' byte 3, then the UTF-16LE text, so its size is 2 + 2 per character. Example: a manufacturer
    ''' string "ABC" gives size 8 at index 66, and the product then starts at index 74, address
    ''' 0x3E4A.
    ''' </summary>
    Public Sub SyncStringDescriptor()
        Dim encode As System.Text.Encoding = System.Text.Encoding.Unicode
        Dim StringData As Byte()
        Dim StringAddress, StringTotalLen As Integer
        ' The write cursor into Extended. StringAddress below tracks the same position in flash
        ' space, and both advance by each descriptor's size.
        Dim StringPointer As Integer = conStringDescriptorsOffset - CFormatAB.conExtendedOffset

        StringAddress = conFlashDataStartAddress + conStringDescriptorsOffset
        ' Size is 2 + 2 per character. The CByte conversions overflow once a string passes 126
        ' characters, since 127 characters give 256.
        StringTotalLen = Me.ManufacturerString.Length() * 2 + 2
        ' Address 15938 splits into high byte 62 (0x3E) and low byte 66 (0x42), which Load
        ' recombines as 62*256 + 66.
        Me.Extended(CFormatAB.conManufacturerStringStartHOffset - CFormatAB.conExtendedOffset) = CByte(StringAddress \ 256)
        Me.Extended(CFormatAB.conManufacturerStringStartLOffset - CFormatAB.conExtendedOffset) = CByte(StringAddress Mod 256)
        Me.Extended(CFormatAB.conManufacturerStringSizeHOffset - CFormatAB.conExtendedOffset) = CByte(StringTotalLen \ 256)
        Me.Extended(CFormatAB.conManufacturerStringSizeLOffset - CFormatAB.conExtendedOffset) = CByte(StringTotalLen Mod 256)
        ' Unlike the slot fields, the descriptor's own length is a single byte.
        Me.Extended(StringPointer) = CByte(StringTotalLen)
        Me.Extended(StringPointer + 1) = conStringDescriptorType
        StringData = encode.GetBytes(CType(Me.ManufacturerString, Char()), 0, Me.ManufacturerString.Length)
        ' Bytes past the string's end are left as they were; padding happens only after the serial
        ' string.
        StringData.CopyTo(Me.Extended, StringPointer + 2)

        StringPointer = StringPointer + StringTotalLen
        StringAddress = StringAddress + StringTotalLen
        StringTotalLen = Me.ProductString.Length() * 2 + 2
        Me.Extended(CFormatAB.conProductStringStartHOffset - CFormatAB.conExtendedOffset) = CByte(StringAddress \ 256)
        Me.Extended(CFormatAB.conProductStringStartLOffset - CFormatAB.conExtendedOffset) = CByte(StringAddress Mod 256)
        Me.Extended(CFormatAB.conProductStringSizeHOffset - CFormatAB.conExtendedOffset) = CByte(StringTotalLen \ 256)
        Me.Extended(CFormatAB.conProductStringSizeLOffset - CFormatAB.conExtendedOffset) = CByte(StringTotalLen Mod 256)
        Me.Extended(StringPointer) = CByte(StringTotalLen)
        Me.Extended(StringPointer + 1) = conStringDescriptorType
        StringData = encode.GetBytes(CType(Me.ProductString, Char()), 0, Me.ProductString.Length)
        StringData.CopyTo(Me.Extended, StringPointer + 2)

        StringPointer = StringPointer + StringTotalLen
        StringAddress = StringAddress + StringTotalLen
        StringTotalLen = Me.SerialNumberString.Length * 2 + 2
        Me.Extended(CFormatAB.conSerialNumberStringStartHOffset - CFormatAB.conExtendedOffset) = CByte(StringAddress \ 256)
        Me.Extended(CFormatAB.conSerialNumberStringStartLOffset - CFormatAB.conExtendedOffset) = CByte(StringAddress Mod 256)
        Me.Extended(CFormatAB.conSerialNumberStringSizeHOffset - CFormatAB.conExtendedOffset) = CByte(StringTotalLen \ 256)
        Me.Extended(CFormatAB.conSerialNumberStringSizeLOffset - CFormatAB.conExtendedOffset) = CByte(StringTotalLen Mod 256)
        Me.Extended(StringPointer) = CByte(StringTotalLen)
        Me.Extended(StringPointer + 1) = conStringDescriptorType
        StringData = encode.GetBytes(CType(Me.SerialNumberString, Char()), 0, Me.SerialNumberString.Length)
        StringData.CopyTo(Me.Extended, StringPointer + 2)

        StringPointer = StringPointer + StringTotalLen


        ' Sets each byte from the end of the serial descriptor through index 266 (66 +
        ' conStringDescriptorDataLen) to 48. When the strings already reach past 266 the loop body
        ' does not run, and indexes beyond 266 always keep their loaded values.
        For index As Integer = StringPointer To 266
            Me.Extended(index) = 48
        Next
    End Sub

    ''' <summary>
    ''' Fills all 256 slots with fixed names, using the index as the key number (for example 4 is
    ''' "A" and 116 is "LCTRL"), and clears IsSKKeyModified. It runs from the constructor and at the
    ''' end of each Load.
    ''' </summary>
    Public Sub GenerateSKKeyName()
        Me.IsSKKeyModified = False

        Me.SKKeyName(0) = "No Key"
        Me.SKKeyName(1) = "ROLLOVER"
        Me.SKKeyName(2) = "POSTFAIL"
        Me.SKKeyName(3) = "UNDEFINED"
        Me.SKKeyName(4) = "A"
        Me.SKKeyName(5) = "B"
        Me.SKKeyName(6) = "C"
        Me.SKKeyName(7) = "D"
        Me.SKKeyName(8) = "E"
        Me.SKKeyName(9) = "F"
        Me.SKKeyName(10) = "G"
        Me.SKKeyName(11) = "H"
        Me.SKKeyName(12) = "I"
        Me.SKKeyName(13) = "J"
        Me.SKKeyName(14) = "K"
        Me.SKKeyName(15) = "L"
        Me.SKKeyName(16) = "M"
        Me.SKKeyName(17) = "N"
        Me.SKKeyName(18) = "O"
        Me.SKKeyName(19) = "P"
        Me.SKKeyName(20) = "Q"
        Me.SKKeyName(21) = "R"
        Me.SKKeyName(22) = "S"
        Me.SKKeyName(23) = "T"
        Me.SKKeyName(24) = "U"
        Me.SKKeyName(25) = "V"
        Me.SKKeyName(26) = "W"
        Me.SKKeyName(27) = "X"
        Me.SKKeyName(28) = "Y"
        Me.SKKeyName(29) = "Z"
        Me.SKKeyName(30) = "1"
        Me.SKKeyName(31) = "2"
        Me.SKKeyName(32) = "3"
        Me.SKKeyName(33) = "4"
        Me.SKKeyName(34) = "5"
        Me.SKKeyName(35) = "6"
        Me.SKKeyName(36) = "7"
        Me.SKKeyName(37) = "8"
        Me.SKKeyName(38) = "9"
        Me.SKKeyName(39) = "0"
        Me.SKKeyName(40) = "ENTER"
        Me.SKKeyName(41) = "ESC"
        Me.SKKeyName(42) = "BACKSPACE"
        Me.SKKeyName(43) = "TAB"
        Me.SKKeyName(44) = "SPACE"
        Me.SKKeyName(45) = "-/_"
        Me.SKKeyName(46) = "=/+"
        Me.SKKeyName(47) = "[/{"
        Me.SKKeyName(48) = "]/}"
        Me.SKKeyName(49) = "\/|"
        Me.SKKeyName(50) = "KEY42"
        Me.SKKeyName(51) = ";/:"
        Me.SKKeyName(52) = "'/"""
        Me.SKKeyName(53) = "`/~"
        Me.SKKeyName(54) = ",/<"
        Me.SKKeyName(55) = "./>"
        Me.SKKeyName(56) = "//?"
        Me.SKKeyName(57) = "CAPSLOCK"
        Me.SKKeyName(58) = "F1"
        Me.SKKeyName(59) = "F2"
        Me.SKKeyName(60) = "F3"
        Me.SKKeyName(61) = "F4"
        Me.SKKeyName(62) = "F5"
        Me.SKKeyName(63) = "F6"
        Me.SKKeyName(64) = "F7"
        Me.SKKeyName(65) = "F8"
        Me.SKKeyName(66) = "F9"
        Me.SKKeyName(67) = "F10"
        Me.SKKeyName(68) = "F11"
        Me.SKKeyName(69) = "F12"
        Me.SKKeyName(70) = "PRINT SCRN"
        Me.SKKeyName(71) = "SCROLLOCK"
        Me.SKKeyName(72) = "PAUSE"
        Me.SKKeyName(73) = "INSERT"
        Me.SKKeyName(74) = "HOME"
        Me.SKKeyName(75) = "PAGE UP"
        Me.SKKeyName(76) = "DELETE"
        Me.SKKeyName(77) = "END"
        Me.SKKeyName(78) = "PAGE DOWN"
        Me.SKKeyName(79) = "ARWR"
        Me.SKKeyName(80) = "ARWL"
        Me.SKKeyName(81) = "ARWDN"
        Me.SKKeyName(82) = "ARWUP"
        Me.SKKeyName(83) = "NUMLOCK"
        Me.SKKeyName(84) = "N/"
        Me.SKKeyName(85) = "N*"
        Me.SKKeyName(86) = "N-"
        Me.SKKeyName(87) = "N+"
        Me.SKKeyName(88) = "NENTER"
        Me.SKKeyName(89) = "N1"
        Me.SKKeyName(90) = "N2"
        Me.SKKeyName(91) = "N3"
        Me.SKKeyName(92) = "N4"
        Me.SKKeyName(93) = "N5"
        Me.SKKeyName(94) = "N6"
        Me.SKKeyName(95) = "N7"
        Me.SKKeyName(96) = "N8"
        Me.SKKeyName(97) = "N9"
        Me.SKKeyName(98) = "N0"
        Me.SKKeyName(99) = "N."
        Me.SKKeyName(100) = "KEY45"
        Me.SKKeyName(101) = "APPL"
        Me.SKKeyName(102) = "POWER"
        Me.SKKeyName(103) = "N="
        Me.SKKeyName(104) = "F13"
        Me.SKKeyName(105) = "F14"
        Me.SKKeyName(106) = "F15"
        Me.SKKeyName(107) = "F16"
        Me.SKKeyName(108) = "F17"
        Me.SKKeyName(109) = "F18"
        Me.SKKeyName(110) = "F19"
        Me.SKKeyName(111) = "F20"
        Me.SKKeyName(112) = "F21"
        Me.SKKeyName(113) = "F22"
        Me.SKKeyName(114) = "F23"
        Me.SKKeyName(115) = "F24"
        Me.SKKeyName(116) = "LCTRL"
        Me.SKKeyName(117) = "LSHIFT"
        Me.SKKeyName(118) = "LALT"
        Me.SKKeyName(119) = "LWIN"
        Me.SKKeyName(120) = "RCTRL"
        Me.SKKeyName(121) = "RSHIFT"
        Me.SKKeyName(122) = "RALT"
        Me.SKKeyName(123) = "RWIN"
        Me.SKKeyName(124) = "SK124"
        Me.SKKeyName(125) = "SK125"
        Me.SKKeyName(126) = "SK126"
        Me.SKKeyName(127) = "SK127"
        Me.SKKeyName(128) = "SK128"
        Me.SKKeyName(129) = "SK129"
        Me.SKKeyName(130) = "SK130"
        Me.SKKeyName(131) = "SK131"
        Me.SKKeyName(132) = "SK132"
        Me.SKKeyName(133) = "KEY107"
        Me.SKKeyName(134) = "KEY="
        Me.SKKeyName(135) = "INTL1"
        Me.SKKeyName(136) = "INTL2"
        Me.SKKeyName(137) = "INTL3"
        Me.SKKeyName(138) = "INTL4"
        Me.SKKeyName(139) = "INTL5"
        Me.SKKeyName(140) = "INTL6"
        Me.SKKeyName(141) = "INTL7"
        Me.SKKeyName(142) = "INTL8"
        Me.SKKeyName(143) = "INTL9"
        Me.SKKeyName(144) = "LANG1"
        Me.SKKeyName(145) = "LANG2"
        Me.SKKeyName(146) = "LANG3"
        Me.SKKeyName(147) = "LANG4"
        Me.SKKeyName(148) = "LANG5"
        Me.SKKeyName(149) = "LANG6"
        Me.SKKeyName(150) = "LANG7"
        Me.SKKeyName(151) = "LANG8"
        Me.SKKeyName(152) = "LANG9"
        Me.SKKeyName(153) = "PWR"
        Me.SKKeyName(154) = "SLEEP"
        Me.SKKeyName(155) = "WAKE"
        Me.SKKeyName(156) = "DELAY"
        Me.SKKeyName(157) = "EJECT"
        Me.SKKeyName(158) = "LFN"
        Me.SKKeyName(159) = "RFN"
        Me.SKKeyName(160) = "HELP"
        Me.SKKeyName(161) = "NXTRK"
        Me.SKKeyName(162) = "PVTRK"
        Me.SKKeyName(163) = "STOP"
        Me.SKKeyName(164) = "PLAY"
        Me.SKKeyName(165) = "VOL"
        Me.SKKeyName(166) = "MUTE"
        Me.SKKeyName(167) = "BASS"
        Me.SKKeyName(168) = "TREBLE"
        Me.SKKeyName(169) = "BASSBOOST"
        Me.SKKeyName(170) = "LOUDNESS"
        Me.SKKeyName(171) = "VOLUP"
        Me.SKKeyName(172) = "VOLDN"
        Me.SKKeyName(173) = "BASSUP"
        Me.SKKeyName(174) = "BASSDN"
        Me.SKKeyName(175) = "TREBUP"
        Me.SKKeyName(176) = "TREBDN"
        Me.SKKeyName(177) = "CCFG"
        Me.SKKeyName(178) = "WORD"
        Me.SKKeyName(179) = "SPRD"
        Me.SKKeyName(180) = "EMAIL"
        Me.SKKeyName(181) = "CALND"
        Me.SKKeyName(182) = "CALC"
        Me.SKKeyName(183) = "AV"
        Me.SKKeyName(184) = "LBRWS"
        Me.SKKeyName(185) = "WBRWS"
        Me.SKKeyName(186) = "CHAT"
        Me.SKKeyName(187) = "LGOFF"
        Me.SKKeyName(188) = "NXAPP"
        Me.SKKeyName(189) = "PVAPP"
        Me.SKKeyName(190) = "SPELL"
        Me.SKKeyName(191) = "FBRWS"
        Me.SKKeyName(192) = "NEW"
        Me.SKKeyName(193) = "OPEN"
        Me.SKKeyName(194) = "CLOSE"
        Me.SKKeyName(195) = "SAVE"
        Me.SKKeyName(196) = "PRINT"
        Me.SKKeyName(197) = "UNDO"
        Me.SKKeyName(198) = "COPY"
        Me.SKKeyName(199) = "CUT"
        Me.SKKeyName(200) = "PASTE"
        Me.SKKeyName(201) = "WSEARCH"
        Me.SKKeyName(202) = "WHOME"
        Me.SKKeyName(203) = "WBACK"
        Me.SKKeyName(204) = "WFWD"
        Me.SKKeyName(205) = "WSTOP"
        Me.SKKeyName(206) = "WRFSH"
        Me.SKKeyName(207) = "WBKMK"
        Me.SKKeyName(208) = "REDO"
        Me.SKKeyName(209) = "REPLY"
        Me.SKKeyName(210) = "MSFWD"
        Me.SKKeyName(211) = "SEND"
        Me.SKKeyName(212) = "OFFICE"
        Me.SKKeyName(213) = "TASK"
        Me.SKKeyName(214) = "CUST_0"
        Me.SKKeyName(215) = "CUST_1"
        Me.SKKeyName(216) = "CUST_2"
        Me.SKKeyName(217) = "CUST_3"
        Me.SKKeyName(218) = "CUST_4"
        Me.SKKeyName(219) = "CUST_5"
        Me.SKKeyName(220) = "CUST_6"
        Me.SKKeyName(221) = "CUST_7"
        Me.SKKeyName(222) = "CUST_8"
        Me.SKKeyName(223) = "CUST_9"
        Me.SKKeyName(224) = "CUST_10"
        Me.SKKeyName(225) = "CUST_11"
        Me.SKKeyName(226) = "CUST_12"
        Me.SKKeyName(227) = "CUST_13"
        Me.SKKeyName(228) = "CUST_14"
        Me.SKKeyName(229) = "CUST_15"
        Me.SKKeyName(230) = "CUST_16"
        Me.SKKeyName(231) = "CUST_17"
        Me.SKKeyName(232) = "CUST_18"
        Me.SKKeyName(233) = "CUST_19"
        Me.SKKeyName(234) = "CUST_20"
        Me.SKKeyName(235) = "CUST_21"
        Me.SKKeyName(236) = "CUST_22"
        Me.SKKeyName(237) = "CUST_23"
        Me.SKKeyName(238) = "CUST_24"
        Me.SKKeyName(239) = "CUST_25"
        Me.SKKeyName(240) = "CUST_26"
        Me.SKKeyName(241) = "CUST_27"
        Me.SKKeyName(242) = "CUST_28"
        Me.SKKeyName(243) = "CUST_29"
        Me.SKKeyName(244) = "CUST_30"
        Me.SKKeyName(245) = "CUST_31"
        Me.SKKeyName(246) = "CUST_32"
        Me.SKKeyName(247) = "CUST_33"
        Me.SKKeyName(248) = "CUST_34"
        Me.SKKeyName(249) = "CUST_35"
        Me.SKKeyName(250) = "CUST_36"
        Me.SKKeyName(251) = "CUST_37"
        Me.SKKeyName(252) = "CUST_38"
        Me.SKKeyName(253) = "CUST_39"
        Me.SKKeyName(254) = "CUST_40"
        Me.SKKeyName(255) = "CUST_41"
    End Sub

    ''' <summary>
    ''' Names the 256 function numbers: fixed names for 0–167, and "SFunc" plus the decimal number
    ''' for 168–255, so 200 gives "SFunc200". In this class it is called only from the constructor,
    ''' so the names survive Load.
    ''' </summary>
    Public Sub GenerateFuncName()
        Me.SKFuncName(0) = "Null"
        Me.SKFuncName(1) = "Backlight 1 Cycle Inc"
        Me.SKFuncName(2) = "Backlight 1 Cycle Dec"
        Me.SKFuncName(3) = "Backlight 1 Inc"
        Me.SKFuncName(4) = "Backlight 1 Dec"
        Me.SKFuncName(5) = "Backlight 1 Toggle"
        Me.SKFuncName(6) = "Backlight 1 Off"
        Me.SKFuncName(7) = "Backlight 1 On"
        Me.SKFuncName(8) = "SFunc8"
        Me.SKFuncName(9) = "LFn"
        Me.SKFuncName(10) = "RFn"
        Me.SKFuncName(11) = "Backlight Cycle Inc"
        Me.SKFuncName(12) = "Backlight Cycle Dec"
        Me.SKFuncName(13) = "Backlight Inc"
        Me.SKFuncName(14) = "Backlight Dec"
        Me.SKFuncName(15) = "Backlight Toggle"
        Me.SKFuncName(16) = "Backlight Off"
        Me.SKFuncName(17) = "Backlight On"
        Me.SKFuncName(18) = "SOC Cycle Inc"
        Me.SKFuncName(19) = "SOC Cycle Dec"
        Me.SKFuncName(20) = "SOC Inc"
        Me.SKFuncName(21) = "SOC Dec"
        Me.SKFuncName(22) = "SFunc22"
        Me.SKFuncName(23) = "Delay"
        ' Function numbers 24–143 form five groups of 24 starting at 24, 48, 72, 96 and 120. Each
        ' group holds eight Low, then eight High, then eight Toggle entries for the same eight
        ' outputs.
        Me.SKFuncName(24) = "GPO 0 Low"
        Me.SKFuncName(25) = "GPO 1 Low"
        Me.SKFuncName(26) = "GPO 2 Low"
        Me.SKFuncName(27) = "GPO 3 Low"
        Me.SKFuncName(28) = "GPO 4 Low - Reserved"
        Me.SKFuncName(29) = "GPO 5 Low - Reserved"
        Me.SKFuncName(30) = "GPO 6 Low - Reserved"
        Me.SKFuncName(31) = "GPO 7 Low - Reserved"
        Me.SKFuncName(32) = "GPO 0 High"
        Me.SKFuncName(33) = "GPO 1 High"
        Me.SKFuncName(34) = "GPO 2 High"
        Me.SKFuncName(35) = "GPO 3 High"
        Me.SKFuncName(36) = "GPO 4 High - Reserved"
        Me.SKFuncName(37) = "GPO 5 High - Reserved"
        Me.SKFuncName(38) = "GPO 6 High - Reserved"
        Me.SKFuncName(39) = "GPO 7 High - Reserved"
        Me.SKFuncName(40) = "GPO 0 Toggle"
        Me.SKFuncName(41) = "GPO 1 Toggle"
        Me.SKFuncName(42) = "GPO 2 Toggle"
        Me.SKFuncName(43) = "GPO 3 Toggle"
        Me.SKFuncName(44) = "GPO 4 Toggle - Reserved"
        Me.SKFuncName(45) = "GPO 5 Toggle - Reserved"
        Me.SKFuncName(46) = "GPO 6 Toggle - Reserved"
        Me.SKFuncName(47) = "GPO 7 Toggle - Reserved"
        Me.SKFuncName(48) = "GPO10 Low"
        Me.SKFuncName(49) = "GPO11 Low"
        Me.SKFuncName(50) = "GPO12 Low"
        Me.SKFuncName(51) = "GPO13 Low"
        Me.SKFuncName(52) = "GPO14 Low"
        Me.SKFuncName(53) = "GPO15 Low"
        Me.SKFuncName(54) = "GPO16 Low"
        Me.SKFuncName(55) = "GPO17 Low"
        Me.SKFuncName(56) = "GPO10 High"
        Me.SKFuncName(57) = "GPO11 High"
        Me.SKFuncName(58) = "GPO12 High"
        Me.SKFuncName(59) = "GPO13 High"
        Me.SKFuncName(60) = "GPO14 High"
        Me.SKFuncName(61) = "GPO15 High"
        Me.SKFuncName(62) = "GPO16 High"
        Me.SKFuncName(63) = "GPO17 High"
        Me.SKFuncName(64) = "GPO10 Toggle"
        Me.SKFuncName(65) = "GPO11 Toggle"
        Me.SKFuncName(66) = "GPO12 Toggle"
        Me.SKFuncName(67) = "GPO13 Toggle"
        Me.SKFuncName(68) = "GPO14 Toggle"
        Me.SKFuncName(69) = "GPO15 Toggle"
        Me.SKFuncName(70) = "GPO16 Toggle"
        Me.SKFuncName(71) = "GPO17 Toggle"
        Me.SKFuncName(72) = "GPO20 Low"
        Me.SKFuncName(73) = "GPO21 Low"
        Me.SKFuncName(74) = "GPO22 Low"
        Me.SKFuncName(75) = "GPO23 Low"
        Me.SKFuncName(76) = "GPO24 Low"
        Me.SKFuncName(77) = "GPO25 Low"
        Me.SKFuncName(78) = "GPO26 Low"
        Me.SKFuncName(79) = "GPO27 Low"
        Me.SKFuncName(80) = "GPO20 High"
        Me.SKFuncName(81) = "GPO21 High"
        Me.SKFuncName(82) = "GPO22 High"
        Me.SKFuncName(83) = "GPO23 High"
        Me.SKFuncName(84) = "GPO24 High"
        Me.SKFuncName(85) = "GPO25 High"
        Me.SKFuncName(86) = "GPO26 High"
        Me.SKFuncName(87) = "GPO27 High"
        Me.SKFuncName(88) = "GPO20 Toggle"
        Me.SKFuncName(89) = "GPO21 Toggle"
        Me.SKFuncName(90) = "GPO22 Toggle"
        Me.SKFuncName(91) = "GPO23 Toggle"
        Me.SKFuncName(92) = "GPO24 Toggle"
        Me.SKFuncName(93) = "GPO25 Toggle"
        Me.SKFuncName(94) = "GPO26 Toggle"
        Me.SKFuncName(95) = "GPO27 Toggle"
        Me.SKFuncName(96) = "GPO30 Low"
        Me.SKFuncName(97) = "GPO31 Low"
        Me.SKFuncName(98) = "GPO32 Low"
        Me.SKFuncName(99) = "GPO33 Low"
        Me.SKFuncName(100) = "GPO34 Low"
        Me.SKFuncName(101) = "GPO35 Low"
        Me.SKFuncName(102) = "GPO36 Low"
        Me.SKFuncName(103) = "GPO37 Low"
        Me.SKFuncName(104) = "GPO30 High"
        Me.SKFuncName(105) = "GPO31 High"
        Me.SKFuncName(106) = "GPO32 High"
        Me.SKFuncName(107) = "GPO33 High"
        Me.SKFuncName(108) = "GPO34 High"
        Me.SKFuncName(109) = "GPO35 High"
        Me.SKFuncName(110) = "GPO36 High"
        Me.SKFuncName(111) = "GPO37 High"
        Me.SKFuncName(112) = "GPO30 Toggle"
        Me.SKFuncName(113) = "GPO31 Toggle"
        Me.SKFuncName(114) = "GPO32 Toggle"
        Me.SKFuncName(115) = "GPO33 Toggle"
        Me.SKFuncName(116) = "GPO34 Toggle"
        Me.SKFuncName(117) = "GPO35 Toggle"
        Me.SKFuncName(118) = "GPO36 Toggle"
        Me.SKFuncName(119) = "GPO37 Toggle"
        Me.SKFuncName(120) = "GPO40 Low"
        Me.SKFuncName(121) = "GPO41 Low"
        Me.SKFuncName(122) = "GPO42 Low"
        Me.SKFuncName(123) = "GPO43 Low"
        Me.SKFuncName(124) = "GPO44 Low"
        Me.SKFuncName(125) = "GPO45 Low"
        Me.SKFuncName(126) = "GPO46 Low"
        Me.SKFuncName(127) = "GPO47 Low"
        Me.SKFuncName(128) = "GPO40 High"
        Me.SKFuncName(129) = "GPO41 High"
        Me.SKFuncName(130) = "GPO42 High"
        Me.SKFuncName(131) = "GPO43 High"
        Me.SKFuncName(132) = "GPO44 High"
        Me.SKFuncName(133) = "GPO45 High"
        Me.SKFuncName(134) = "GPO46 High"
        Me.SKFuncName(135) = "GPO47 High"
        Me.SKFuncName(136) = "GPO40 Toggle"
        Me.SKFuncName(137) = "GPO41 Toggle"
        Me.SKFuncName(138) = "GPO42 Toggle"
        Me.SKFuncName(139) = "GPO43 Toggle"
        Me.SKFuncName(140) = "GPO44 Toggle"
        Me.SKFuncName(141) = "GPO45 Toggle"
        Me.SKFuncName(142) = "GPO46 Toggle"
        Me.SKFuncName(143) = "GPO47 Toggle"
        ' Numbers 144–167 follow the same Low, High, Toggle pattern for eight PLogicBit entries.
        Me.SKFuncName(144) = "PLogicBit0 Low"
        Me.SKFuncName(145) = "PLogicBit1 Low"
        Me.SKFuncName(146) = "PLogicBit2 Low"
        Me.SKFuncName(147) = "PLogicBit3 Low"
        Me.SKFuncName(148) = "PLogicBit4 Low"
        Me.SKFuncName(149) = "PLogicBit5 Low"
        Me.SKFuncName(150) = "PLogicBit6 Low"
        Me.SKFuncName(151) = "PLogicBit7 Low"
        Me.SKFuncName(152) = "PLogicBit0 High"
        Me.SKFuncName(153) = "PLogicBit1 High"
        Me.SKFuncName(154) = "PLogicBit2 High"
        Me.SKFuncName(155) = "PLogicBit3 High"
        Me.SKFuncName(156) = "PLogicBit4 High"
        Me.SKFuncName(157) = "PLogicBit5 High"
        Me.SKFuncName(158) = "PLogicBit6 High"
        Me.SKFuncName(159) = "PLogicBit7 High"
        Me.SKFuncName(160) = "PLogicBit0 Toggle"
        Me.SKFuncName(161) = "PLogicBit1 Toggle"
        Me.SKFuncName(162) = "PLogicBit2 Toggle"
        Me.SKFuncName(163) = "PLogicBit3 Toggle"
        Me.SKFuncName(164) = "PLogicBit4 Toggle"
        Me.SKFuncName(165) = "PLogicBit5 Toggle"
        Me.SKFuncName(166) = "PLogicBit6 Toggle"
        Me.SKFuncName(167) = "PLogicBit7 Toggle"

        ' Under Option Strict, + joins the strings here because both operands are String.
        For i As Integer = 168 To 255
            Me.SKFuncName(i) = "SFunc" + System.Convert.ToString(i)
        Next
    End Sub
End Class
