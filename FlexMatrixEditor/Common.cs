using System;
using System.Runtime.InteropServices;

namespace FlexMatrixEditor
{
    /// <summary>
    /// Byte helpers of the 752-byte format: marshalled structures to and from bytes, and the
    /// 16-bit checksum.
    /// </summary>
    static class Common
    {
        public static byte[] Serialize<T>(T value)
        {
            byte[] LBytes = new byte[Marshal.SizeOf(typeof(T))];
            GCHandle LHandle = GCHandle.Alloc(LBytes, GCHandleType.Pinned);
            try
            {
                Marshal.StructureToPtr(value, LHandle.AddrOfPinnedObject(), false);
            }
            finally
            {
                LHandle.Free();
            }
            return LBytes;
        }

        public static T Deserialize<T>(byte[] bytes)
        {
            GCHandle LHandle = GCHandle.Alloc(bytes, GCHandleType.Pinned);
            try
            {
                return (T)Marshal.PtrToStructure(LHandle.AddrOfPinnedObject(), typeof(T));
            }
            finally
            {
                LHandle.Free();
            }
        }

        /// <summary>
        /// Sum of the first length bytes, kept to 16 bits; complemented when complement is set.
        /// </summary>
        public static UInt16 CalculateChecksum(byte[] buffer, int length, bool complement)
        {
            UInt16 LSum = 0;
            for (int i = 0; i < length; i++)
            {
                LSum += buffer[i];
            }
            return complement ? (UInt16)(LSum ^ 0xFFFF) : LSum;
        }

        /// <summary>
        /// The last length characters, or the whole string when it is shorter.
        /// </summary>
        public static string Right(this string value, int length)
        {
            return length >= value.Length ? value : value.Substring(value.Length - length);
        }
    }
}
