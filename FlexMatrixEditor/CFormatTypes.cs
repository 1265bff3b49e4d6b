using System;
using System.Runtime.InteropServices;

namespace FlexMatrixEditor
{
    // The marshalled blocks of the 752-byte file, in file order around the fixed parts:
    // header 2, SFunc 2, device descriptor 18, language ID 4, manufacturer and product strings
    // 64 each, 154 bytes in all.

    [StructLayout(LayoutKind.Sequential, Pack = 1)]
    struct CHeader
    {
        public byte FormatID;
        public byte Revision;
    }

    [StructLayout(LayoutKind.Sequential, Pack = 1)]
    struct CSFunc
    {
        public byte FnMode;
        public byte Reserved;
    }

    /// <summary>
    /// The 18-byte USB device descriptor.
    /// </summary>
    [StructLayout(LayoutKind.Sequential, Pack = 1)]
    struct CHidDeviceDescriptor
    {
        public byte Length;
        public byte DescriptorType;
        public UInt16 USBVersion;
        public byte DeviceClass;
        public byte DeviceSubClass;
        public byte DeviceProtocol;
        public byte MaxPacketSize0;
        public UInt16 VendorID;
        public UInt16 ProductID;
        public UInt16 DeviceVersion;
        public byte ManufacturerIndex;
        public byte ProductIndex;
        public byte SerialNumberIndex;
        public byte NumConfigurations;
    }

    /// <summary>
    /// String descriptor 0: its one language ID.
    /// </summary>
    [StructLayout(LayoutKind.Sequential, Pack = 1)]
    struct CHidLangID
    {
        public byte Length;
        public byte DescriptorType;
        public UInt16 LangID;
    }

    /// <summary>
    /// A USB string descriptor of up to 30 UTF-16 characters, zero padded.
    /// </summary>
    [StructLayout(LayoutKind.Sequential, Pack = 1, CharSet = CharSet.Unicode)]
    struct CHidManufactureStr
    {
        public byte Length;
        public byte DescriptorType;
        [MarshalAs(UnmanagedType.ByValTStr, SizeConst = 31)]
        public string Text;
    }

    [StructLayout(LayoutKind.Sequential, Pack = 1, CharSet = CharSet.Unicode)]
    struct CHidProductStr
    {
        public byte Length;
        public byte DescriptorType;
        [MarshalAs(UnmanagedType.ByValTStr, SizeConst = 31)]
        public string Text;
    }

    /// <summary>
    /// Make and break function numbers of a class 1 key value.
    /// </summary>
    enum SFuncID
    {
        Null = 0,
        Fn = 1,
        Lock = 2,
        Backlight = 3
    }
}
