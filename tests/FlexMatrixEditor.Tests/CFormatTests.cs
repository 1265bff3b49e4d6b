/*
 * Tests for CFormat, the 752-byte file model, built on byte images that MakeFile writes by hand in
 * the file's block order. Each test loads an image through Load, which also asserts that
 * CFormat.Load accepted the stream. The tests then check the parsed blocks, the IsValid check, the
 * byte-exact write-back, the key-name decoding and the tab key lists. No state is shared between
 * tests.
 */
using System;
using System.IO;
using System.Linq;
using Xunit;

namespace FlexMatrixEditor
{
    public class CFormatTests
    {
        /// <summary>
        /// A 752-byte file: format ID 0xAD, the given matrix and extended values, a product
        /// string, and the complemented byte sum as checksum.
        /// </summary>
        static byte[] MakeFile(ushort[] matrix, ushort[] extended, byte formatID = 0xAD)
        {
            var LMs = new MemoryStream();
            var BW = new BinaryWriter(LMs);
            // Format ID and revision, then the SFunc mode and reserved bytes, make up the first
            // four bytes.
            BW.Write(new byte[] { formatID, 1, 0, 0 });
            BW.Write(new byte[20]);
            // Matrix values start at offset 24 (4 + 20) and fill 160 slots of two bytes each,
            // written little-endian with unlisted slots as zero.
            for (int i = 0; i < 160; i++) BW.Write(i < matrix.Length ? matrix[i] : (ushort)0);
            // The 128 extended values follow at offset 344, so the descriptor begins at offset
            // 600.
            for (int i = 0; i < 128; i++) BW.Write(i < extended.Length ? extended[i] : (ushort)0);
            // VendorID 0x1234 and ProductID 0x5678 are stored low byte first, as the marshalled
            // UInt16 fields read them.
            BW.Write(new byte[] { 18, 1, 0, 2, 0, 0, 0, 8, 0x34, 0x12, 0x78, 0x56, 0, 1, 1, 2, 0, 1 });
            BW.Write(new byte[] { 4, 3, 0x09, 0x04 });
            BW.Write(new byte[64]);
            BW.Write(new byte[] { 8, 3, (byte)'P', 0, (byte)'a', 0, (byte)'d', 0 });
            // With the 64-byte manufacturer and product blocks the image is 750 bytes, leaving
            // exactly two bytes for the checksum to reach 752.
            BW.Write(new byte[56]);
            byte[] LBytes = LMs.ToArray();
            // In C# the & binds tighter than ^, so this is (sum & 0xFFFF) ^ 0xFFFF, the
            // complemented 16-bit sum.
            BW.Write((ushort)(LBytes.Sum(b => b) & 0xFFFF ^ 0xFFFF));
            return LMs.ToArray();
        }

        static CFormat Load(byte[] bytes)
        {
            var LFormat = new CFormat();
            Assert.True(LFormat.Load(new MemoryStream(bytes)));
            return LFormat;
        }

        [Fact]
        public void LoadRefusesAShortStreamAndReadsEveryBlock()
        {
            // One byte short of 752 makes Load return false.
            Assert.False(new CFormat().Load(new MemoryStream(new byte[751])));
            var LFormat = Load(MakeFile(new ushort[] { 4, 0x1102 }, new ushort[] { 0, 0x1234 }));
            Assert.Equal(new ushort[] { 4, 0x1102 }, LFormat.Matrix.Take(2));
            Assert.Equal(0x1234, LFormat.ExtendedMatrixData[1]);
            Assert.Equal(0x5678, LFormat.HidDeviceDescriptor.ProductID);
            Assert.Equal(0x0409, LFormat.HidLangID.LangID);
            Assert.Equal("Pad", LFormat.HidProductStr.Text);
        }

        [Fact]
        public void IsValidChecksTheFormatIDAndTheChecksum()
        {
            byte[] LBytes = MakeFile(new ushort[] { 4 }, new ushort[0]);
            Assert.True(Load(LBytes).IsValid());
            // Offset 30 is the low byte of matrix slot 3, so the stored checksum no longer matches
            // even though Load still succeeds.
            LBytes[30] ^= 1;
            Assert.False(Load(LBytes).IsValid());
            // An image that differs only in format ID 0xAB is rejected.
            Assert.False(Load(MakeFile(new ushort[] { 4 }, new ushort[0], 0xAB)).IsValid());
        }

        [Fact]
        public void GetBytesAndSaveWriteTheFileBackByteForByte()
        {
            // The second value has bit 15 set, so it is an Fn-impacted key that must also survive
            // the round trip.
            byte[] LBytes = MakeFile(new ushort[] { 5, 0x8000 + 58 + (32 << 8) }, new ushort[] { 7 });
            var LFormat = Load(LBytes);
            Assert.Equal(LBytes, LFormat.GetBytes());
            var LOut = new MemoryStream();
            LFormat.Save(LOut);
            Assert.Equal(LBytes, LOut.ToArray());

            // A changed field gets a fresh complemented checksum.
            LFormat.Matrix[0] = 6;
            byte[] LChanged = LFormat.GetBytes();
            int LSum = LChanged.Take(750).Sum(b => b);
            // The checksum sits at offset 750 and covers the 750 bytes before it.
            Assert.Equal((LSum & 0xFFFF) ^ 0xFFFF, BitConverter.ToUInt16(LChanged, 750));
        }

        [Fact]
        public void KeyNamesDecodeEachClass()
        {
            // Extended slot 1 holds 4, so names that refer to EK1 end in that key's name, as the
            // asserts show with "_A".
            var LFormat = Load(MakeFile(new ushort[0], new ushort[] { 0, 4 }));
            Assert.Equal("Fun_FnLock", LFormat.SKeyValue2Name(0x1102));
            Assert.Equal("Fun_Backlight_Fn_1", LFormat.SKeyValue2Name(0x1113));
            Assert.Equal("ERR_Fun0X9", LFormat.SKeyValue2Name(0x1009));
            Assert.Equal("Mac_LCtrlLShft_A", LFormat.SKeyValue2Name(0x2000 + 0x300 + 4));
            Assert.Equal("Mac_B", LFormat.SKeyValue2Name(0x2000 + 5));
            Assert.Equal("Mac_EK1_A", LFormat.SKeyValue2Name(0x2000 + 0x80 + 1));
            Assert.Equal("Num_B_EK17_", LFormat.SKeyValue2Name(0x7000 + 0x100 + 5));
            Assert.Equal("Fn_C_EK1_A", LFormat.SKeyValue2Name(0x8000 + 6 + (1 << 8)));
            Assert.Equal("ERR_0X4E00", LFormat.SKeyValue2Name(0x4E00));
            Assert.Equal("", LFormat.SKeyValue2Name(0));
            Assert.Equal("EKxx_Mac_LCtrlRAltRWin_B", LFormat.Key2NameByValue(0x8000 + 0x100 + 0x4000 + 0x80 + 5));
            // Key number 128 lies past the 128 extended slots, which are numbered 0 to 127, and
            // the test expects "ERR".
            Assert.Equal("ERR", LFormat.Key2NameByKeyNo(128));
            // A slot whose value names that same slot is named "ERR" the second time round.
            var LSelfNamed = Load(MakeFile(new ushort[] { 0x2082 }, new ushort[] { 0, 4, 0x2082 }));
            Assert.Equal("Mac_EK2_Mac_ERR", LSelfNamed.MatrixTabSKeyList.Last().Name);
        }

        [Fact]
        public void TabListsKeepPredefinedKeysAtTheirValueAndSplitFnKeys()
        {
            ushort LFn = 0x8000 + 6 + (1 << 8);
            var LFormat = Load(MakeFile(new ushort[] { 4, 0x2345, 0x1102 }, new ushort[] { 0x3456, LFn }));
            // The list grows by two over the predefined keys, and 0x3456 is found last.
            Assert.Equal(LFormat.PredefinedSKeyList.Count + 2, LFormat.MatrixTabSKeyList.Count);
            Assert.Equal(LFormat.MatrixTabSKeyList.Count - 1, LFormat.MatrixTabSKeyList_FindIndexByValue(0x3456));
            // The Fn-impacted value is absent from the matrix tab list but found last in the
            // Key2Table list.
            Assert.Equal(-1, LFormat.MatrixTabSKeyList_FindIndexByValue(LFn));
            Assert.Equal(LFormat.Key2TableTabSKeyList.Count - 1, LFormat.Key2TableTabSKeyList_FindIndexByValue(LFn));
            Assert.Equal("EKxx_Mac_LCtrl_C", LFormat.Key2TableTabSKeyList.Last().Name);
            // Below 224 the index is the value, without a search.
            Assert.Equal(200, LFormat.MatrixTabSKeyList_FindIndexByValue(200));
            Assert.Equal(200, LFormat.MatrixTabSKeyList[200].Value);
            Assert.Equal(0x1102, LFormat.MatrixTabSKeyList[LFormat.MatrixTabSKeyList_FindIndexByValue(0x1102)].Value);
        }
    }
}
