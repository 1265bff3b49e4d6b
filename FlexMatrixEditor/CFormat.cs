/*
 * Loads, saves and checks a fixed-layout binary record of 16-bit key codes, and turns those codes
 * into readable names for editor lists. Load and GetBytes walk the same order: header block, SFunc
 * block, a 20-byte block, 160 Matrix words, 128 extended words, four HID blocks, then a
 * complemented checksum that IsValid compares with the stored one. A name comes from the
 * predefined list that Clear builds, or else from bit fields, some of which point into extended
 * slots and recurse. The tab lists are snapshots that only BuiltTabSKeyLists refreshes, and Load
 * calls it after reading the words.
 */
using System;
using System.IO;
using System.Windows.Forms;
using System.Runtime.InteropServices;
using System.Collections.Generic;
using System.Linq;


namespace FlexMatrixEditor
{
    /// <summary>
    /// Holds the parsed record and the derived lists in public mutable fields. Load replaces
    /// Header, SFunc, the 20-byte array and the HID blocks with new objects, but it overwrites
    /// Matrix and ExtendedMatrixData in place.
    /// </summary>
    class CFormat
    {
        /// <summary>
        /// Load accepts no stream shorter than this and returns false before reading anything.
        /// Longer input is not rejected, and any bytes after the checksum word are never read.
        /// </summary>
        public const int conFileSize = 752;
        /// <summary>
        /// IsValid requires Header.FormatID to equal this value.
        /// </summary>
        public const int conFormatID = 0xAD;
        /// <summary>
        /// Number of 16-bit words in Matrix (160), which take 320 bytes in the file.
        /// </summary>
        public const int conMatrixSize = 0xA0;
        /// <summary>
        /// Number of words in the extended table (128). SKeyValue2Name also uses this constant as
        /// the bit mask 0x80, which chooses an extended slot over a plain key code.
        /// </summary>
        public const int conExtendedDataSize = 0x80;

        public const int conPhysicalKeyNotInstalledByteSize = 20;
        public const int conNumOfPreDefined = 319;

        //----------------------------------------
        //           Variables of Bytes
        //----------------------------------------
        public CHidDeviceDescriptor HidDeviceDescriptor;
        public CHidLangID HidLangID;
        public CHidManufactureStr HidMfrStr;
        public CHidProductStr HidProductStr;
        /// <summary>
        /// Checksum word that Load reads from the end of the data. GetBytes and Save never change
        /// it, so after edits it still holds the loaded value.
        /// </summary>
        public UInt16 FileChecksum;
        /// <summary>
        /// Set as a side effect of every GetBytes call, and so of Checksum and Save. It holds the
        /// complemented value that is written to the file.
        /// </summary>
        public UInt16 CalculatedChecksum;

        //----------------------------------------
        //           Variables of Series
        //----------------------------------------
        public CHeader Header = new CHeader();
        public CSFunc SFunc = new CSFunc();
        public byte[] PhysicalKeyNotInstalledBytes = new byte[conPhysicalKeyNotInstalledByteSize];   //160bit/8=20byte
        /// <summary>
        /// Each word is stored as two bytes, low byte first, which is how BinaryReader and
        /// BinaryWriter handle UInt16.
        /// </summary>
        public UInt16[] Matrix = new UInt16[conMatrixSize];
        /// <summary>
        /// Slot numbers 0 to 127 in this table are what the slot fields inside key codes refer to.
        /// </summary>
        public UInt16[] ExtendedMatrixData = new UInt16[conExtendedDataSize];     // 128*16/8=256byte
        /// <summary>
        /// Rebuilt on every read, so changes made to the returned list do not reach
        /// ExtendedMatrixData. Each of the 128 entries pairs a slot's raw word with the name
        /// Key2NameByKeyNo gives that slot. For example, slot 5 holding 0x0005 yields value 5 named
        /// "EK5_B".
        /// </summary>
        public List<SKey> ExtendedMatrixSKeyList
        {
            get
            {
                var LList = new List<SKey>();
                LList.Clear();
                SKey LKey = new SKey("", 0);
                for (int i = 0; i < ExtendedMatrixData.Length; i++)
                {
                    LKey.Value = ExtendedMatrixData[i];
                    LKey.Name = Key2NameByKeyNo(i);
                    // One scratch key is reused on every pass. Adding a copy keeps each list entry
                    // from changing when the scratch key is overwritten on the next pass.
                    LList.Add(new SKey(LKey));
                }
                return LList;
            }
        }


        /// <summary>
        /// Fixed table built by GeneratePredefinedSKeyList. Codes 0 to 223 sit at the matching
        /// index, and the FindIndexByValue shortcuts depend on that.
        /// </summary>
        public List<SKey> PredefinedSKeyList = new List<SKey>();
        /// <summary>
        /// The predefined entries followed by names for Matrix and extended codes that are not
        /// predefined; built by BuiltTabSKeyLists.
        /// </summary>
        public List<SKey> MatrixTabSKeyList = new List<SKey>();
        /// <summary>
        /// Built from MatrixTabSKeyList without its FnImpacted entries, plus the FnImpacted
        /// extended codes.
        /// </summary>
        public List<SKey> Key2TableTabSKeyList = new List<SKey>();

        //----------------------------------------
        //         CFormat.Constructor
        //----------------------------------------
        public CFormat()
        {
            // Clear builds PredefinedSKeyList, which every name lookup needs. Without it even a
            // plain code such as 4 would be decoded by bit fields and named "ERR_0X4".
            Clear();    
        }

        //----------------------------------------
        //         CFormat.Clear
        //----------------------------------------
        public void Clear()
        {
            // Only the two word tables and the predefined list are reset. Header, SFunc, the
            // 20-byte array, the HID blocks, both checksums and the tab lists keep their values.
            Array.Clear(Matrix, 0, Matrix.Length);
            Array.Clear(ExtendedMatrixData, 0, ExtendedMatrixData.Length);
            // Rebuilding the table on every Clear never duplicates entries, because
            // GeneratePredefinedSKeyList empties the list first.
            GeneratePredefinedSKeyList();

        }
        /// <summary>
        /// Zeros only the Matrix words. Extended data, the predefined list and the tab lists are
        /// left alone, so the tab lists still show the old Matrix codes until BuiltTabSKeyLists
        /// runs again.
        /// </summary>
        public void ClearMatrix0()
        {
            Array.Clear(Matrix, 0, Matrix.Length);
        }

        //----------------------------------------
        //     CFormat.Equals()
        //----------------------------------------
        public override bool Equals(Object obj)
        {
            // Requires the exact same runtime type, so an instance of a derived type never equals
            // a CFormat.
            if ((obj == null) || !GetType().Equals(obj.GetType()))
            {
                return false;
            }
            else
            {
                CFormat p = (CFormat)obj;
                // Compares every block that GetBytes serializes, and the arrays are compared
                // element by element. FileChecksum, CalculatedChecksum and the three SKey lists
                // are not compared, so records loaded from data that differs only in the stored
                // checksum word are equal.
                if (!Header.Equals(p.Header)) return false;
                if (!SFunc.Equals (p.SFunc)) return false;
                if (!PhysicalKeyNotInstalledBytes.SequenceEqual(p.PhysicalKeyNotInstalledBytes)) return false;
                if (!Matrix.SequenceEqual(p.Matrix)) return false;
                if (!ExtendedMatrixData.SequenceEqual(p.ExtendedMatrixData)) return false;
                if (!HidDeviceDescriptor.Equals(p.HidDeviceDescriptor)) return false;
                if (!HidLangID.Equals(p.HidLangID)) return false;
                if (!HidMfrStr.Equals(p.HidMfrStr)) return false;
                if (!HidProductStr.Equals(p.HidProductStr)) return false;
                return true;
            }
        }

        //----------------------------------------
        //         CFormat.GetBytes()
        //----------------------------------------
        public byte[] GetBytes()
        {
            // The write order below is the file layout. It must stay in step with Load, which
            // reads the same blocks in the same order.
            MemoryStream LMs = new MemoryStream();
            BinaryWriter BW = new BinaryWriter(LMs);

            // Each structure is turned into raw bytes by Common.Serialize. Load reads it back
            // using the size Marshal.SizeOf gives, so if the two lengths differed every later
            // field would shift.
            BW.Write(Common.Serialize<CHeader>(Header));
            BW.Write(Common.Serialize<CSFunc>(SFunc));
            BW.Write(PhysicalKeyNotInstalledBytes);

            // Each UInt16 goes out as two bytes, low byte first, so Matrix takes 160 × 2 = 320
            // bytes and the extended table 128 × 2 = 256.
            for (int i = 0; i < Matrix.Length; i++) {
                BW.Write(Matrix[i]);
            }
            for (int i = 0; i < ExtendedMatrixData.Length; i++)
            {
                BW.Write(ExtendedMatrixData[i]);
            }

            BW.Write(Common.Serialize<CHidDeviceDescriptor>(HidDeviceDescriptor));
            BW.Write(Common.Serialize<CHidLangID>(HidLangID));
            BW.Write(Common.Serialize<CHidManufactureStr>(HidMfrStr));
            BW.Write(Common.Serialize<CHidProductStr>(HidProductStr));
            byte[] LBuf;
            // The checksum covers every byte written so far, that is, everything except the
            // checksum word itself.
            LBuf = LMs.ToArray();
            CalculatedChecksum = Common.CalculateChecksum(LBuf, LBuf.Length, false);
            // The sum is stored as its bitwise complement. For example, a sum of 0x1234 from
            // CalculateChecksum is written as 0xEDCB, low byte first.
            CalculatedChecksum ^= 0xFFFF;
            BW.Write(CalculatedChecksum);
            
            // Closing the writer also closes the MemoryStream. ToArray still works on a closed
            // MemoryStream, so the returned array includes the checksum word.
            BW.Close();
            LMs.Close();

            return LMs.ToArray();
        }
        public UInt16 Checksum
        {
            get
            {
                // The serialized bytes are thrown away. The call is made only to refresh
                // CalculatedChecksum, so each read of this property serializes the whole record.
                GetBytes();
                return CalculatedChecksum;
            }
        }

        //----------------------------------------
        //         CFormat.IsValid
        //----------------------------------------
        public Boolean IsValid()
        {
            // Both tests must pass. The checksum is recomputed from the current fields while
            // FileChecksum keeps the loaded word, so an edit after Load that changes the sum makes
            // IsValid false.
            if (Header.FormatID != conFormatID) return false;
            if (Checksum != FileChecksum) return false;
            return true;
        }

        public bool Load(string dataFileName)
        {
            // Unlike the stream overload, this one resets the word tables first. The reset happens
            // even when the file then proves too short, and the method then returns false with
            // Matrix and the extended table zeroed.
            Clear();

            bool Result;

            // File.OpenRead throws if the file is missing or cannot be opened, and that exception
            // reaches the caller.
            var LFs = File.OpenRead(dataFileName);
            Result = Load(LFs);
            // On the short-data path the stream overload returns without closing anything, so this
            // Close is what releases the file. On the normal path the BinaryReader has already
            // closed it, and a second Close does nothing.
            LFs.Close();

            return Result;
        }
        public bool Load(Stream dataStream)
        {
            // Stream.Length must be supported, so the stream has to be seekable. Short input
            // returns false with every field unchanged and the stream still open.
            if (dataStream.Length < conFileSize) return false;
            // Reading starts at the stream's current position, although the length test above uses
            // the whole stream length.
            var BR = new BinaryReader(dataStream);

            byte[] LBytes;

            // Each structured block is read with the byte count Marshal.SizeOf gives its type and
            // then passed to Common.Deserialize. The order must match GetBytes.
            LBytes = BR.ReadBytes(Marshal.SizeOf(typeof(CHeader)));
            Header = Common.Deserialize<CHeader>(LBytes);

            LBytes = BR.ReadBytes(Marshal.SizeOf(typeof(CSFunc)));
            SFunc = Common.Deserialize<CSFunc>(LBytes);

            // ReadBytes returns a new array, so this replaces the field rather than filling the
            // old array. Any other reference to the old array no longer follows the record.
            PhysicalKeyNotInstalledBytes = BR.ReadBytes(PhysicalKeyNotInstalledBytes.Length);

            // ReadUInt16 takes two bytes, low byte first, matching how GetBytes writes each word.
            for (int i = 0; i < Matrix.Length; i++)
            {
                Matrix[i] = BR.ReadUInt16();
            }
            for (int i = 0; i < ExtendedMatrixData.Length; i++) 
            {
                ExtendedMatrixData[i] = BR.ReadUInt16();
            }

            LBytes = BR.ReadBytes(Marshal.SizeOf(typeof(CHidDeviceDescriptor)));
            HidDeviceDescriptor = Common.Deserialize<CHidDeviceDescriptor>(LBytes);

            LBytes = BR.ReadBytes(Marshal.SizeOf(typeof(CHidLangID)));
            HidLangID = Common.Deserialize<CHidLangID>(LBytes);

            LBytes = BR.ReadBytes(Marshal.SizeOf(typeof(CHidManufactureStr)));
            HidMfrStr = Common.Deserialize<CHidManufactureStr>(LBytes);

            LBytes = BR.ReadBytes(Marshal.SizeOf(typeof(CHidProductStr)));
            HidProductStr = Common.Deserialize<CHidProductStr>(LBytes);

            // The stored checksum is only kept here and Load does not compare it. A caller that
            // wants the check must call IsValid.
            FileChecksum = BR.ReadUInt16();

            // Runs only after both word tables are filled, because the tab lists are built from
            // them and naming reads the extended table.
            BuiltTabSKeyLists();


            // Closing the reader also closes the stream that was passed in.
            BR.Close();

            // True means only that the stream was long enough. It says nothing about FormatID or
            // the checksum.
            return true;
        }




        //----------------------------------
        //   CFormat.BuiltTabSKeyLists
        //----------------------------------
        public void BuiltTabSKeyLists()
        {
            // One scratch key is reused for every Matrix word, and each entry added to the list is
            // a copy of it.
            SKey Key = new SKey("", 0);

            MatrixTabSKeyList.Clear();
            // The list begins with the whole predefined table, so indexes 0 to 223 equal codes 0
            // to 223. MatrixTabSKeyList_FindIndexByValue relies on this.
            MatrixTabSKeyList.AddRange(PredefinedSKeyList);

            List<SKey> LDuplicateExtList = new List<SKey>();
            LDuplicateExtList.Clear();

            for (int i = 0; i < Matrix.Length; i++)
            {
                Key.Value = Matrix[i];
                Key.Name = "";
                // Contains uses SKey's own equality, and the name is blanked first. Codes already
                // in the predefined table are not added a second time.
                if (!PredefinedSKeyList.Contains(Key))
                {
                    // Only codes missing from the predefined table reach SKeyValue2Name, so these
                    // names come from bit-field decoding. For example, 0x7404 becomes "Num_A_"
                    // followed by the name of extended slot 20.
                    Key.Name = SKeyValue2Name(Key.Value);
                    MatrixTabSKeyList.Add(new SKey(Key));
                }
            }

            for (int i = 0; i < ExtendedMatrixData.Length; i++)
            {
                SKey ExtKey = new SKey("", 0);
                ExtKey.Value = ExtendedMatrixData[i];
                ExtKey.Name = "";
                // FnImpacted extended codes are kept out of MatrixTabSKeyList. They are added only
                // to Key2TableTabSKeyList further down.
                if (ExtKey.KeyType != (SKeyType.FnImpacted))
                {
                    if (!PredefinedSKeyList.Contains(ExtKey)
                        && !LDuplicateExtList.Contains(ExtKey)
                        )
                    {
                        ExtKey.Name = SKeyValue2Name(ExtKey.Value);
                        MatrixTabSKeyList.Add(new SKey(ExtKey));
                    }
                }
            }

            //The Key2TableTabSKeyList, which a ComboBox in Key to Table Tab is delegated to
            Key2TableTabSKeyList.Clear();
            // Entries are copied rather than shared, so the two lists can be changed
            // independently.
            foreach(SKey value in MatrixTabSKeyList)
            {
                if (value.KeyType != (SKeyType.FnImpacted))
                {
                    Key2TableTabSKeyList.Add(new SKey(value));
                }
            }

            // A second pass over the extended table adds exactly the FnImpacted codes that the
            // first pass kept out of MatrixTabSKeyList.
            for (int i = 0; i < ExtendedMatrixData.Length; i++)
            {
                SKey ExtKey = new SKey("", 0);
                ExtKey.Value = ExtendedMatrixData[i];
                ExtKey.Name = "";
                if (ExtKey.KeyType == (SKeyType.FnImpacted))
                {
                    // Named through Key2NameByValue without a slot number, so the prefix reads
                    // "EKxx_". A code whose low 15 bits decode to "B" becomes "EKxx_B", and one
                    // with bit 15 set becomes "EKxx_Mac_" followed by modifier tags and a base
                    // key.
                    ExtKey.Name = Key2NameByValue(ExtendedMatrixData[i]);
                    Key2TableTabSKeyList.Add(new SKey(ExtKey));
                }
            }

        }
        /// <summary>
        /// Codes below 224 are returned as their own index, because the predefined prefix puts code
        /// n at index n; a negative input also comes back unchanged. For higher codes the first
        /// entry from index 224 onward with that value wins, and -1 means no match.
        /// </summary>
        public int MatrixTabSKeyList_FindIndexByValue(int value)
        {
            if (value < 224) return value;
            for (int i = 224; i < MatrixTabSKeyList.Count; i++)
            {
                if (MatrixTabSKeyList[i].Value == value)
                {
                    return i;
                }
            }
            return -1;
        }
        /// <summary>
        /// Uses the same shortcut as MatrixTabSKeyList_FindIndexByValue. Here the shortcut holds
        /// only while none of codes 0 to 223 counts as FnImpacted, since BuiltTabSKeyLists copies
        /// the entries in order but drops those.
        /// </summary>
        public int Key2TableTabSKeyList_FindIndexByValue(int value)
        {
            int LIdx;
            if (value < 224) return value;
            for (int i = 224; i < Key2TableTabSKeyList.Count; i++)
            {
                if (Key2TableTabSKeyList[i].Value == value)
                {
                    LIdx = i;
                    return LIdx;
                }
            }
            return -1;
        }

        //----------------------------------
        //   CFormat.Save
        //----------------------------------
        public void Save(Stream dataStream) 
        {

            // GetBytes also refreshes CalculatedChecksum but leaves FileChecksum as it is. Closing
            // the writer closes dataStream too, so the caller cannot write more to it afterwards.
            BinaryWriter BW = new BinaryWriter(dataStream);
            byte[] LBytes = GetBytes();
            BW.Write(LBytes);
            BW.Close();
        }


        /// <summary>
        /// A predefined match wins; otherwise bit 15 marks an Fn code and bits 12 to 14 choose the
        /// class. In the decoded branches bit 7 (0x80) picks whether the low 7 bits name a plain
        /// key, by recursing, or an extended slot through Key2NameByKeyNo, which can call back
        /// here.
        /// </summary>
        public string SKeyValue2Name(int keyValue)
        {
            string RetName = PreDefinedValue2Name(keyValue);
            // Code 0 has an empty predefined name, which looks the same as a miss, so it is caught
            // explicitly. Without that test it would decode as class 0 and come out as "ERR_0X0".
            if (keyValue == 0) RetName = "";

            // Every direct recursive call below passes keyValue & 127. Values 0 to 127 are all
            // predefined, so that recursion always stops one level down.
            if ((keyValue == 0) || (RetName != "")) return RetName;


            //Fn Key
            if ((keyValue & 0x8000) != 0)
            {
                RetName = "Fn_";
                // Fn layout: bits 8 to 14 hold an extended slot number from 0 to 127, always
                // inside the 128-slot table, and bits 0 to 7 give the base key. For example,
                // 0x8504 gives "Fn_A_" plus the name of slot 5. If slot 5 holds 0x0005, the full
                // name is "Fn_A_EK5_B".
                if ((keyValue & conExtendedDataSize) == 0)
                    RetName += SKeyValue2Name(keyValue & 127);
                else RetName += Key2NameByKeyNo(keyValue & 127);
                RetName = RetName + "_" + Key2NameByKeyNo((keyValue & 0x7F00) >> 8);
            }
            else   //Other key types
            {
                // Bits 12 to 14 pick the class. Classes 3, 4 and 5 have no case of their own, so
                // like class 0 they become "ERR_0X" plus the code in hex; for example, 0x0500
                // gives "ERR_0X500".
                switch ((keyValue & 0x7000) >> 12)
                {
                    // The Num slot field is bits 8 to 12, and its top bit 0x1000 overlaps the
                    // class field, so slots 16 to 31 turn class 6 into 7. That is why both classes
                    // are decoded alike. For example, 0x7404 is class 7 with slot (0x7404 &
                    // 0x1F00) >> 8 = 20 and base key 4 ("A").
                    case 6:
                    case 7:
                        RetName = "Num_";
                        if ((keyValue & conExtendedDataSize) == 0)
                            RetName += SKeyValue2Name(keyValue & 127);
                        else RetName += Key2NameByKeyNo(keyValue & 127);
                        // The slot mask 0x1F00 here is narrower than the Fn mask 0x7F00, so Num
                        // codes can reach only slots 0 to 31.
                        RetName = RetName + "_" + Key2NameByKeyNo((keyValue & 0x1F00) >> 8);
                        break;
                    case 0x2:
                        // Mac class: bits 8 to 11 are left-hand modifiers, tested in the order
                        // LCtrl, LAlt, LShft, LWin rather than in bit order. For example, 0x2304
                        // adds "LCtrl" and then "LShft" before base key "A". With bit 7 set no
                        // modifiers are read, and the low 7 bits name an extended slot instead.
                        RetName = "Mac_";
                        if ((keyValue & conExtendedDataSize) == 0){
                            if ((keyValue & 0x0100) != 0) RetName += "LCtrl";
                            if ((keyValue & 0x0400) != 0) RetName += "LAlt";
                            if ((keyValue & 0x0200) != 0) RetName += "LShft";
                            if ((keyValue & 0x0800) != 0) RetName += "LWin";
                            if (RetName.Right(1)!="_") RetName += "_";
                            RetName += SKeyValue2Name(keyValue & 127);
                        } else {
                            RetName += Key2NameByKeyNo(keyValue & 127);
                        }
                        break;
                    case 0x1:
                        // Function class: bits 0 to 3 are the make function, bits 4 to 7 the break
                        // function and bits 8 to 11 a parameter. For example, 0x1123 passes make
                        // 3, break 2 and parameter 1 to FuncName.
                        RetName = FuncName((keyValue & 0x0F), ((keyValue & 0xF0) >> 4), ((keyValue & 0x0F00) >> 8));
                        break;
                    case 0x0:
                    default:
                        RetName = "ERR_0X"+keyValue.ToString("X");
                        break;
                }
            }
            return RetName;
        }
 
        public string Key2NameByKeyNo(int keyNo)
        {
            // Callers in this class pass slot numbers already limited to 0 to 127, so this bound
            // matters only for outside callers, and 128 or more gives "ERR". A negative number
            // passes this test, and the array access below then throws IndexOutOfRangeException.
            if (keyNo >= ExtendedMatrixData.Length) return "ERR";
            // A slot already being named further up the call chain refers back to itself.
            if (KeyNosBeingNamed.Contains(keyNo)) return "ERR";
            var Value = ExtendedMatrixData[keyNo];
            // The slot is marked before its value is named and unmarked in finally, so the set
            // holds only the chain now being named. Each slot can be on that chain once, so a
            // chain is at most 128 deep. For example, slot 3 holding 0x2083 refers to itself: the
            // inner lookup of slot 3 returns "ERR", giving "EK3_Mac_ERR".
            KeyNosBeingNamed.Add(keyNo);
            try
            {
                return Key2NameByValue(Value, keyNo);
            }
            finally
            {
                KeyNosBeingNamed.Remove(keyNo);
            }
        }

        /// <summary>
        /// Slot numbers whose names are being built on the current call chain. It is instance
        /// state, so every naming call on the same object shares it.
        /// </summary>
        private HashSet<int> KeyNosBeingNamed = new HashSet<int>();

        /// <summary>
        /// Names the content of an extended slot. keyNo only sets the prefix, "EK5_" for slot 5 or
        /// "EKxx_" when left at -1. It does not mark the slot against self-reference;
        /// Key2NameByKeyNo does that.
        /// </summary>
        public string Key2NameByValue(int keyValue, int keyNo=-1)
        {
            var LName = "EK";
            if (keyNo != -1) LName += keyNo.ToString() + "_";
            else LName += "xx_";
            // In this encoding bit 15 means a modifier macro rather than an Fn code as in
            // SKeyValue2Name. Eight modifier bits are read, with bit 7 (0x80) used for RWin, so
            // only the low 7 bits remain for the base key. For example, 0x9104 adds "LCtrl" and
            // then "RCtrl" before base key 4 ("A").
            if ((keyValue & 0x8000) != 0)
            {
                LName += "Mac_";
                if ((keyValue & 0x0100) != 0) LName += "LCtrl";
                if ((keyValue & 0x0400) != 0) LName += "LAlt";
                if ((keyValue & 0x0200) != 0) LName += "LShft";
                if ((keyValue & 0x0800) != 0) LName += "LWin";
                if ((keyValue & 0x1000) != 0) LName += "RCtrl";
                if ((keyValue & 0x4000) != 0) LName += "RAlt";
                if ((keyValue & 0x2000) != 0) LName += "RShft";
                if ((keyValue & 0x0080) != 0) LName += "RWin";
                if (LName.Right(1) != "_") LName += "_";
                LName += SKeyValue2Name(keyValue & 127);
            } else 
            {
                // Without bit 15 the remaining 15 bits go to the full decoder. Predefined, Num,
                // Mac and function codes are all possible here, and bit 7 may again refer to
                // another slot.
                LName += SKeyValue2Name(keyValue & 0x7fff );
            }
            return LName;
        }

        public string PreDefinedValue2Name(int keyValue)
        {
            SKey LSKey;
            // Find returns the first entry with this value, so only the earlier name would be used
            // if two entries shared a value. No match gives an empty string.
            LSKey = PredefinedSKeyList.Find(x => x.Value == keyValue);
            if (LSKey != null)
                return LSKey.Name;
            return "";
        }

        public void GeneratePredefinedSKeyList()
        {
            // Emptying the list first keeps repeated calls from appending a second copy. Codes 0
            // to 223 must stay contiguous and in order at the front, because the FindIndexByValue
            // methods use the code as the list index.
            PredefinedSKeyList.Clear();
            PredefinedSKeyList.Add(new SKey("", 0));              //0
            PredefinedSKeyList.Add(new SKey("RollOver", 1));      //1
            PredefinedSKeyList.Add(new SKey("PostFail", 2));      //2
            PredefinedSKeyList.Add(new SKey("Undefined", 3));     //3
            PredefinedSKeyList.Add(new SKey("A", 4));       //4
            PredefinedSKeyList.Add(new SKey("B", 5));       //5
            PredefinedSKeyList.Add(new SKey("C", 6));       //6
            PredefinedSKeyList.Add(new SKey("D", 7));       //7
            PredefinedSKeyList.Add(new SKey("E", 8));       //8
            PredefinedSKeyList.Add(new SKey("F", 9));       //9
            PredefinedSKeyList.Add(new SKey("G", 10));      //10
            PredefinedSKeyList.Add(new SKey("H", 11));      //11
            PredefinedSKeyList.Add(new SKey("I", 12));      //12
            PredefinedSKeyList.Add(new SKey("J", 13));      //13
            PredefinedSKeyList.Add(new SKey("K", 14));      //14
            PredefinedSKeyList.Add(new SKey("L", 15));      //15
            PredefinedSKeyList.Add(new SKey("M", 16));      //16
            PredefinedSKeyList.Add(new SKey("N", 17));      //17
            PredefinedSKeyList.Add(new SKey("O", 18));      //18
            PredefinedSKeyList.Add(new SKey("P", 19));      //19
            PredefinedSKeyList.Add(new SKey("Q", 20));      //20
            PredefinedSKeyList.Add(new SKey("R", 21));      //21
            PredefinedSKeyList.Add(new SKey("S", 22));      //22
            PredefinedSKeyList.Add(new SKey("T", 23));      //23
            PredefinedSKeyList.Add(new SKey("U", 24));      //24
            PredefinedSKeyList.Add(new SKey("V", 25));      //25
            PredefinedSKeyList.Add(new SKey("W", 26));      //26
            PredefinedSKeyList.Add(new SKey("X", 27));      //27
            PredefinedSKeyList.Add(new SKey("Y", 28));      //28
            PredefinedSKeyList.Add(new SKey("Z", 29));      //29
            PredefinedSKeyList.Add(new SKey("1", 30));      //30
            PredefinedSKeyList.Add(new SKey("2", 31));      //31
            PredefinedSKeyList.Add(new SKey("3", 32));      //32
            PredefinedSKeyList.Add(new SKey("4", 33));      //33
            PredefinedSKeyList.Add(new SKey("5", 34));      //34
            PredefinedSKeyList.Add(new SKey("6", 35));      //35
            PredefinedSKeyList.Add(new SKey("7", 36));      //36
            PredefinedSKeyList.Add(new SKey("8", 37));      //37
            PredefinedSKeyList.Add(new SKey("9", 38));      //38
            PredefinedSKeyList.Add(new SKey("0", 39));      //39
            PredefinedSKeyList.Add(new SKey("Enter", 40));      //40
            PredefinedSKeyList.Add(new SKey("Escape", 41));      //41
            PredefinedSKeyList.Add(new SKey("BackSpace", 42));      //42
            PredefinedSKeyList.Add(new SKey("Tab", 43));      //43
            PredefinedSKeyList.Add(new SKey("Space", 44));      //44
            PredefinedSKeyList.Add(new SKey("-/_", 45));      //45
            PredefinedSKeyList.Add(new SKey("=/+", 46));      //46
            PredefinedSKeyList.Add(new SKey("[/{", 47));      //47
            PredefinedSKeyList.Add(new SKey("]/}", 48));      //48
            PredefinedSKeyList.Add(new SKey("\\/|(K29)", 49));      //49
            PredefinedSKeyList.Add(new SKey("Europe1(K42)", 50));      //50
            PredefinedSKeyList.Add(new SKey(";/:", 51));      //51
            PredefinedSKeyList.Add(new SKey("'/\"", 52));      //52
            PredefinedSKeyList.Add(new SKey("`/~", 53));      //53
            PredefinedSKeyList.Add(new SKey(",/<", 54));      //54
            PredefinedSKeyList.Add(new SKey("./>", 55));      //55
            PredefinedSKeyList.Add(new SKey("//?", 56));      //56
            PredefinedSKeyList.Add(new SKey("CapsLock", 57));      //57
            PredefinedSKeyList.Add(new SKey("F1", 58));      //58
            PredefinedSKeyList.Add(new SKey("F2", 59));      //59
            PredefinedSKeyList.Add(new SKey("F3", 60));      //60
            PredefinedSKeyList.Add(new SKey("F4", 61));      //61
            PredefinedSKeyList.Add(new SKey("F5", 62));      //62
            PredefinedSKeyList.Add(new SKey("F6", 63));      //63
            PredefinedSKeyList.Add(new SKey("F7", 64));      //64
            PredefinedSKeyList.Add(new SKey("F8", 65));      //65
            PredefinedSKeyList.Add(new SKey("F9", 66));      //66
            PredefinedSKeyList.Add(new SKey("F10", 67));      //67
            PredefinedSKeyList.Add(new SKey("F11", 68));      //68
            PredefinedSKeyList.Add(new SKey("F12", 69));      //69
            PredefinedSKeyList.Add(new SKey("PrintScreen", 70));      //70
            PredefinedSKeyList.Add(new SKey("ScrollLock", 71));      //71
            PredefinedSKeyList.Add(new SKey("Pause", 72));      //72
            PredefinedSKeyList.Add(new SKey("Insert", 73));      //73
            PredefinedSKeyList.Add(new SKey("Home", 74));      //74
            PredefinedSKeyList.Add(new SKey("PageUp", 75));      //75
            PredefinedSKeyList.Add(new SKey("Del", 76));      //76
            PredefinedSKeyList.Add(new SKey("End", 77));      //77
            PredefinedSKeyList.Add(new SKey("PageDown", 78));      //78
            PredefinedSKeyList.Add(new SKey("RightArrow", 79));      //79
            PredefinedSKeyList.Add(new SKey("LeftArrow", 80));      //80
            PredefinedSKeyList.Add(new SKey("DownArrow", 81));      //81
            PredefinedSKeyList.Add(new SKey("UpArrow", 82));      //82
            PredefinedSKeyList.Add(new SKey("NumLock", 83));      //83
            PredefinedSKeyList.Add(new SKey("N/", 84));      //84
            PredefinedSKeyList.Add(new SKey("N*", 85));      //85
            PredefinedSKeyList.Add(new SKey("N-", 86));      //86
            PredefinedSKeyList.Add(new SKey("N+", 87));      //87
            PredefinedSKeyList.Add(new SKey("NEnter", 88));      //88
            PredefinedSKeyList.Add(new SKey("N1", 89));      //89
            PredefinedSKeyList.Add(new SKey("N2", 90));      //90
            PredefinedSKeyList.Add(new SKey("N3", 91));      //91
            PredefinedSKeyList.Add(new SKey("N4", 92));      //92
            PredefinedSKeyList.Add(new SKey("N5", 93));      //93
            PredefinedSKeyList.Add(new SKey("N6", 94));      //94
            PredefinedSKeyList.Add(new SKey("N7", 95));      //95
            PredefinedSKeyList.Add(new SKey("N8", 96));      //96
            PredefinedSKeyList.Add(new SKey("N9", 97));      //97
            PredefinedSKeyList.Add(new SKey("N0", 98));      //98
            PredefinedSKeyList.Add(new SKey("N.", 99));      //99
            PredefinedSKeyList.Add(new SKey("Europe2(K45）", 100));      //100
            PredefinedSKeyList.Add(new SKey("APPL", 101));      //101
            PredefinedSKeyList.Add(new SKey("Power", 102));      //102
            PredefinedSKeyList.Add(new SKey("N=", 103));      //103
            PredefinedSKeyList.Add(new SKey("F13", 104));      //104
            PredefinedSKeyList.Add(new SKey("F14", 105));      //105
            PredefinedSKeyList.Add(new SKey("F15", 106));      //106
            PredefinedSKeyList.Add(new SKey("F16", 107));      //107
            PredefinedSKeyList.Add(new SKey("F17", 108));      //108
            PredefinedSKeyList.Add(new SKey("F18", 109));      //109
            PredefinedSKeyList.Add(new SKey("F19", 110));      //110
            PredefinedSKeyList.Add(new SKey("F20", 111));      //111
            PredefinedSKeyList.Add(new SKey("F21", 112));      //112
            PredefinedSKeyList.Add(new SKey("F22", 113));      //113
            PredefinedSKeyList.Add(new SKey("F23", 114));      //114
            PredefinedSKeyList.Add(new SKey("F24", 115));      //115
            PredefinedSKeyList.Add(new SKey("Keyboard Execute", 116));      //116
            PredefinedSKeyList.Add(new SKey("Keyboard Help", 117));      //117
            PredefinedSKeyList.Add(new SKey("Keyboard Menu", 118));      //118
            PredefinedSKeyList.Add(new SKey("Keyboard Select", 119));      //119
            PredefinedSKeyList.Add(new SKey("Keyboard Stop", 120));      //120
            PredefinedSKeyList.Add(new SKey("Keyboard Again", 121));      //121
            PredefinedSKeyList.Add(new SKey("Keyboard Undo", 122));      //122
            PredefinedSKeyList.Add(new SKey("Keyboard Cut", 123));      //123
            PredefinedSKeyList.Add(new SKey("Keyboard Copy", 124));      //124
            PredefinedSKeyList.Add(new SKey("Keyboard Paste", 125));      //125
            PredefinedSKeyList.Add(new SKey("Keyboard Find", 126));      //126
            PredefinedSKeyList.Add(new SKey("Keyboard Mute", 127));      //127
            PredefinedSKeyList.Add(new SKey("Keyboard Volume Up", 128));      //128
            PredefinedSKeyList.Add(new SKey("Keyboard Volume Down", 129));      //129
            PredefinedSKeyList.Add(new SKey("Locking CapsLock", 130));      //130
            PredefinedSKeyList.Add(new SKey("Locking NumLock", 131));      //131
            PredefinedSKeyList.Add(new SKey("Locking ScrlLock", 132));      //132
            PredefinedSKeyList.Add(new SKey("Keyboard Comma (K107 Brazilian Keypad .)", 133));      //133
            PredefinedSKeyList.Add(new SKey("Keyboard Equal Sign", 134));      //134
            PredefinedSKeyList.Add(new SKey("INTL1 (K56 Ro)", 135));      //135
            PredefinedSKeyList.Add(new SKey("INTL2 (K133 Katakana/Harigana)", 136));      //136
            PredefinedSKeyList.Add(new SKey("INTL3 (K14 Yen)", 137));      //137
            PredefinedSKeyList.Add(new SKey("INTL4 (K132 Henkan)", 138));      //138
            PredefinedSKeyList.Add(new SKey("INTL5 (K131 Muhenkan)", 139));      //139
            PredefinedSKeyList.Add(new SKey("INTL6", 140));      //140
            PredefinedSKeyList.Add(new SKey("INTL7", 141));      //141
            PredefinedSKeyList.Add(new SKey("INTL8", 142));      //142
            PredefinedSKeyList.Add(new SKey("INTL9", 143));      //143
            PredefinedSKeyList.Add(new SKey("LANG1 (K151 hanguel/English)", 144));      //144
            PredefinedSKeyList.Add(new SKey("LANG2 (K150 Hanja)", 145));      //145
            PredefinedSKeyList.Add(new SKey("LANG3", 146));      //146
            PredefinedSKeyList.Add(new SKey("LANG4", 147));      //147
            PredefinedSKeyList.Add(new SKey("LANG5", 148));      //148
            PredefinedSKeyList.Add(new SKey("LANG6", 149));      //149
            PredefinedSKeyList.Add(new SKey("LANG7", 150));      //150
            PredefinedSKeyList.Add(new SKey("LANG8", 151));      //151
            PredefinedSKeyList.Add(new SKey("LANG9", 152));      //152
            PredefinedSKeyList.Add(new SKey("Keyboard Alternate Erase", 153));      //153
            PredefinedSKeyList.Add(new SKey("Keyboard SysReq/Attention", 154));      //154
            PredefinedSKeyList.Add(new SKey("Keyboard Cancel", 155));      //155
            PredefinedSKeyList.Add(new SKey("Keyboard Clear", 156));      //156
            PredefinedSKeyList.Add(new SKey("Keyboard Prior", 157));      //157
            PredefinedSKeyList.Add(new SKey("Keyboard Return", 158));      //158
            PredefinedSKeyList.Add(new SKey("Keyboard Separator", 159));      //159
            PredefinedSKeyList.Add(new SKey("Keyboard Out", 160));      //160
            PredefinedSKeyList.Add(new SKey("Keyboard Oper", 161));      //161
            PredefinedSKeyList.Add(new SKey("Keyboard Clear/Again", 162));      //162
            PredefinedSKeyList.Add(new SKey("Keyboard CrSel/Props", 163));      //163
            PredefinedSKeyList.Add(new SKey("Keyboard ExSel", 164));      //164
//Reserved
            PredefinedSKeyList.Add(new SKey("SK165", 165));      //165
            // Placeholder names like this one keep the run from 0 to 223 unbroken, one entry per
            // code, which the index shortcuts need.
            PredefinedSKeyList.Add(new SKey("SK166", 166));      //166
            PredefinedSKeyList.Add(new SKey("SK167", 167));      //167
            PredefinedSKeyList.Add(new SKey("SK168", 168));      //168
            PredefinedSKeyList.Add(new SKey("SK169", 169));      //169
            PredefinedSKeyList.Add(new SKey("SK170", 170));      //170
            PredefinedSKeyList.Add(new SKey("SK171", 171));      //171
            PredefinedSKeyList.Add(new SKey("SK172", 172));      //172
            PredefinedSKeyList.Add(new SKey("SK173", 173));      //173
            PredefinedSKeyList.Add(new SKey("SK174", 174));      //174
            PredefinedSKeyList.Add(new SKey("SK175", 175));      //175
//Reserved
            PredefinedSKeyList.Add(new SKey("N00", 176));      //176
            PredefinedSKeyList.Add(new SKey("N000", 177));      //177
            PredefinedSKeyList.Add(new SKey("ThousandSeparator", 178));      //178
            PredefinedSKeyList.Add(new SKey("DecimalSeparator", 179));      //179
            PredefinedSKeyList.Add(new SKey("CurrencyUnit", 180));      //180
            PredefinedSKeyList.Add(new SKey("CurrencySub-Unit", 181));      //181
            PredefinedSKeyList.Add(new SKey("N(", 182));      //182
            PredefinedSKeyList.Add(new SKey("N)", 183));      //183
            PredefinedSKeyList.Add(new SKey("N{", 184));      //184
            PredefinedSKeyList.Add(new SKey("N}", 185));      //185
            PredefinedSKeyList.Add(new SKey("NTab", 186));      //186
            PredefinedSKeyList.Add(new SKey("NBackspace", 187));      //187
            PredefinedSKeyList.Add(new SKey("NA", 188));      //188
            PredefinedSKeyList.Add(new SKey("NB", 189));      //189
            PredefinedSKeyList.Add(new SKey("NC", 190));      //190
            PredefinedSKeyList.Add(new SKey("ND", 191));      //191
            PredefinedSKeyList.Add(new SKey("NE", 192));      //192
            PredefinedSKeyList.Add(new SKey("NF", 193));      //193
            PredefinedSKeyList.Add(new SKey("NXOR", 194));      //194
            PredefinedSKeyList.Add(new SKey("N^", 195));      //195
            PredefinedSKeyList.Add(new SKey("N%", 196));      //196
            PredefinedSKeyList.Add(new SKey("N<", 197));      //197
            PredefinedSKeyList.Add(new SKey("N>", 198));      //198
            PredefinedSKeyList.Add(new SKey("N&", 199));      //199
            PredefinedSKeyList.Add(new SKey("N&&", 200));      //200
            PredefinedSKeyList.Add(new SKey("N|", 201));      //201
            PredefinedSKeyList.Add(new SKey("N||", 202));      //202
            PredefinedSKeyList.Add(new SKey("N :", 203));      //203
            PredefinedSKeyList.Add(new SKey("N#", 204));      //204
            PredefinedSKeyList.Add(new SKey("NSpace", 205));      //205
            PredefinedSKeyList.Add(new SKey("N@", 206));      //206
            PredefinedSKeyList.Add(new SKey("N!", 207));      //207
            PredefinedSKeyList.Add(new SKey("NMemStore", 208));      //208
            PredefinedSKeyList.Add(new SKey("NMemRecall", 209));      //209
            PredefinedSKeyList.Add(new SKey("NMemClear", 210));      //210
            PredefinedSKeyList.Add(new SKey("NMemAdd", 211));      //211
            PredefinedSKeyList.Add(new SKey("NMemSub", 212));      //212
            PredefinedSKeyList.Add(new SKey("NMemMulti", 213));      //213
            PredefinedSKeyList.Add(new SKey("NMemDiv", 214));      //214
            PredefinedSKeyList.Add(new SKey("N+-", 215));      //215
            PredefinedSKeyList.Add(new SKey("NClear", 216));      //216
            PredefinedSKeyList.Add(new SKey("NClearEntry", 217));      //217
            PredefinedSKeyList.Add(new SKey("NBin", 218));      //218
            PredefinedSKeyList.Add(new SKey("NOct", 219));      //219
            PredefinedSKeyList.Add(new SKey("NDec", 220));      //220
            PredefinedSKeyList.Add(new SKey("NHex", 221));      //221
            //Reserved
            PredefinedSKeyList.Add(new SKey("SK222", 222));      //222
            PredefinedSKeyList.Add(new SKey("SK223", 223));      //223

            // Codes from here on are not aligned with their index, so looking them up falls back
            // to the linear search from index 224.
            PredefinedSKeyList.Add(new SKey("LCtrl", 256));      //256
            PredefinedSKeyList.Add(new SKey("LShft", 257));      //257
            PredefinedSKeyList.Add(new SKey("LAlt", 258));      //258
            PredefinedSKeyList.Add(new SKey("LWin", 259));      //259
            PredefinedSKeyList.Add(new SKey("RCtrl", 260));      //260
            PredefinedSKeyList.Add(new SKey("RShft", 261));      //261
            PredefinedSKeyList.Add(new SKey("RAlt", 262));      //262
            PredefinedSKeyList.Add(new SKey("Rwin", 263));      //263
            //Reserved
            PredefinedSKeyList.Add(new SKey("Power", 512));      //512
            PredefinedSKeyList.Add(new SKey("Sleep", 513));      //513
            PredefinedSKeyList.Add(new SKey("WakeUp", 514));      //514
            PredefinedSKeyList.Add(new SKey("WirelessButton", 515));      //515
            PredefinedSKeyList.Add(new SKey("SK236", 516));      //516
            PredefinedSKeyList.Add(new SKey("SK237", 517));      //517
            PredefinedSKeyList.Add(new SKey("SK238", 518));      //518
            PredefinedSKeyList.Add(new SKey("SK239", 519));      //519
            //Reserved
            PredefinedSKeyList.Add(new SKey("ScanNextTrack", 768));      //768
            PredefinedSKeyList.Add(new SKey("ScanPrevTrack", 769));      //769
            PredefinedSKeyList.Add(new SKey("Stop", 770));      //770
            PredefinedSKeyList.Add(new SKey("Eject", 771));      //771
            PredefinedSKeyList.Add(new SKey("PlayPause", 772));      //772
            PredefinedSKeyList.Add(new SKey("Mute", 773));      //773
            PredefinedSKeyList.Add(new SKey("VolUp", 774));      //774
            PredefinedSKeyList.Add(new SKey("VolDn", 775));      //775
            //Reserved
            PredefinedSKeyList.Add(new SKey("WSearch", 784));      //784
            PredefinedSKeyList.Add(new SKey("WGoTo", 785));      //785
            PredefinedSKeyList.Add(new SKey("WHome", 786));      //786
            PredefinedSKeyList.Add(new SKey("WBack", 787));      //787
            PredefinedSKeyList.Add(new SKey("WForward", 788));      //788
            PredefinedSKeyList.Add(new SKey("WStop", 789));      //789
            PredefinedSKeyList.Add(new SKey("WRefresh", 790));      //790
            PredefinedSKeyList.Add(new SKey("Wfaverites", 791));      //791
            //Reserved
            PredefinedSKeyList.Add(new SKey("WMedia", 800));      //800
            PredefinedSKeyList.Add(new SKey("Mail", 801));      //801
            PredefinedSKeyList.Add(new SKey("Calculator", 802));      //802
            PredefinedSKeyList.Add(new SKey("MyComputer", 803));      //803
            PredefinedSKeyList.Add(new SKey("DispBrightInc", 804));      //804
            PredefinedSKeyList.Add(new SKey("DispBrightDec", 805));      //805
            PredefinedSKeyList.Add(new SKey("SK262", 806));      //806
            PredefinedSKeyList.Add(new SKey("SK263", 807));      //807
            PredefinedSKeyList.Add(new SKey("SK264", 816));      //816
            PredefinedSKeyList.Add(new SKey("SK265", 817));      //817
            PredefinedSKeyList.Add(new SKey("SK266", 818));      //818
            PredefinedSKeyList.Add(new SKey("SK267", 819));      //819
            PredefinedSKeyList.Add(new SKey("SK268", 820));      //820
            PredefinedSKeyList.Add(new SKey("SK269", 821));      //821
            PredefinedSKeyList.Add(new SKey("SK270", 822));      //822
            PredefinedSKeyList.Add(new SKey("SK271", 823));      //823
            // The User entries jump from 1031 to 1040, so codes 1032 to 1039 are not predefined
            // and go through bit decoding. For example, 1032 (0x408) is class 0 and is named
            // "ERR_0X408".
            PredefinedSKeyList.Add(new SKey("User0", 1024));      //1024
            PredefinedSKeyList.Add(new SKey("User1", 1025));      //1025
            PredefinedSKeyList.Add(new SKey("User2", 1026));      //1026
            PredefinedSKeyList.Add(new SKey("User3", 1027));      //1027
            PredefinedSKeyList.Add(new SKey("User4", 1028));      //1028
            PredefinedSKeyList.Add(new SKey("User5", 1029));      //1029
            PredefinedSKeyList.Add(new SKey("User6", 1030));      //1030
            PredefinedSKeyList.Add(new SKey("User7", 1031));      //1031
            PredefinedSKeyList.Add(new SKey("User8", 1040));      //1040
            PredefinedSKeyList.Add(new SKey("User9", 1041));      //1041
            PredefinedSKeyList.Add(new SKey("UserA", 1042));      //1042
            PredefinedSKeyList.Add(new SKey("UserB", 1043));      //1043
            PredefinedSKeyList.Add(new SKey("UserC", 1044));      //1044
            PredefinedSKeyList.Add(new SKey("UserD", 1045));      //1045
            PredefinedSKeyList.Add(new SKey("UserE", 1046));      //1046
            PredefinedSKeyList.Add(new SKey("UserF", 1047));      //1047

            //Class 1:  Fun_Key
            PredefinedSKeyList.Add(new SKey("Fun_Fn",                        0x1000 + 0x0011));
            // Function-class entries use the layout SKeyValue2Name decodes, so a match here
            // replaces the generated name. For example, 0x1000 + 0x0102 = 0x1102 is make 2, break
            // 0, parameter 1.
            PredefinedSKeyList.Add(new SKey("Fun_FnLock", 0x1000 + 0x0102));
            PredefinedSKeyList.Add(new SKey("Fun_KbLock", 0x1000 + 0x0202));
            PredefinedSKeyList.Add(new SKey("Fun_BacklightOn",              0x1000 + 0x0003));
            PredefinedSKeyList.Add(new SKey("Fun_BacklightOff",             0x1000 + 0x0103));
            PredefinedSKeyList.Add(new SKey("Fun_BacklightToggle",                       0x1000 + 0x0203));
            PredefinedSKeyList.Add(new SKey("Fun_BacklightInc",             0x1000 + 0x0303));
            PredefinedSKeyList.Add(new SKey("Fun_BacklightDec",             0x1000 + 0x0403));
            PredefinedSKeyList.Add(new SKey("Fun_BacklightCycleInc",             0x1000 + 0x0503));
            PredefinedSKeyList.Add(new SKey("Fun_BacklightCycleDec",                     0x1000 + 0x0603));

            //Class 2: Mac_Key
            PredefinedSKeyList.Add(new SKey("Mac_Break",   0x2000 + 72 + 256));
            // Like Mac_Break above (0x2000 + 72 + 256 = 0x2148, class 2 with the LCtrl bit 0x100
            // over base key 72), this entry is 0x2000 + 70 + 1024: the LAlt bit 0x400 over base
            // key 70.
            PredefinedSKeyList.Add(new SKey("Mac_SysRq",   0x2000 + 70 + 1024));
            PredefinedSKeyList.Add(new SKey("Mac_Settings",       0x2000 + 12 + 2048));
            PredefinedSKeyList.Add(new SKey("Mac_Ctrl+Alt+Del",  0x2000 + 76 + 1024 + 256));
            PredefinedSKeyList.Add(new SKey("Mac_Lock",        0x2000 + 15 + 2048));
            PredefinedSKeyList.Add(new SKey("Mac_Shift_F1",       0x2000 + 58 + 512));
            PredefinedSKeyList.Add(new SKey("Mac_Shift_F2",       0x2000 + 59 + 512));
            PredefinedSKeyList.Add(new SKey("Mac_Shift_F3",       0x2000 + 60 + 512));
            PredefinedSKeyList.Add(new SKey("Mac_Shift_F4",       0x2000 + 61 + 512));

            //Class 6: Num_Key
            PredefinedSKeyList.Add(new SKey("Num_7_N7",       0x6000 + 36 + (0 << 8)));
            // 0x6000 + 37 + (1 << 8) = 0x6125, which is class 6 with base key 37 and extended slot
            // 1. Every slot used in these entries is below 16, so they all stay in class 6.
            PredefinedSKeyList.Add(new SKey("Num_8_N8",       0x6000 + 37 + (1 << 8)));
            PredefinedSKeyList.Add(new SKey("Num_9_N9",       0x6000 + 38 + (2 << 8)));
            PredefinedSKeyList.Add(new SKey("Num_0_N/",       0x6000 + 39 + (3 << 8)));

            
            PredefinedSKeyList.Add(new SKey("Num_U_N4",       0x6000 + 24 + (4 << 8)));
            PredefinedSKeyList.Add(new SKey("Num_I_N5",       0x6000 + 12 + (5 << 8)));
            PredefinedSKeyList.Add(new SKey("Num_O_N6",       0x6000 + 18 + (6 << 8)));
            PredefinedSKeyList.Add(new SKey("Num_P_N*",       0x6000 + 19 + (7 << 8)));
            
            
            PredefinedSKeyList.Add(new SKey("Num_J_N1",       0x6000 + 13 + (8 << 8)));
            PredefinedSKeyList.Add(new SKey("Num_K_N2",       0x6000 + 14 + (9 << 8)));
            PredefinedSKeyList.Add(new SKey("Num_L_N3",       0x6000 + 15 + (10 << 8)));
            PredefinedSKeyList.Add(new SKey("Num_;_N-",       0x6000 + 51 + (11 << 8)));

            PredefinedSKeyList.Add(new SKey("Num_M_N0",       0x6000 + 16 + (12 << 8)));
            PredefinedSKeyList.Add(new SKey("Num_._N.",       0x6000 + 55 + (13 << 8)));
            PredefinedSKeyList.Add(new SKey("Num_/_N+",       0x6000 + 56 + (14 << 8)));



            //Fn_Key
            PredefinedSKeyList.Add(new SKey("Fn_F1_Mute",                            0x8000 + 58 + (32 << 8)));
            // Fn entries put an extended slot in bits 8 to 14 over a base key. For example, 0x8000
            // + 59 + (33 << 8) = 0xA13B. The slot number keeps entries with the same base key
            // apart, such as F2 with slot 33 here and slot 45 further down.
            PredefinedSKeyList.Add(new SKey("Fn_F2_VolumeDown",                               0x8000 + 59 + (33 << 8)));
            PredefinedSKeyList.Add(new SKey("Fn_F3_VolumeUp",                                 0x8000 + 60 + (34 << 8)));
            PredefinedSKeyList.Add(new SKey("Fn_F4_User1",                                 0x8000 + 61 + (35 << 8)));
            PredefinedSKeyList.Add(new SKey("Fn_F5_DispBrightDec",                                 0x8000 + 62 + (36 << 8)));
            PredefinedSKeyList.Add(new SKey("Fn_F6_DispBrightInc",                                 0x8000 + 63 + (37 << 8)));
            PredefinedSKeyList.Add(new SKey("Fn_F7_User2",                                 0x8000 + 64 + (38 << 8)));
            PredefinedSKeyList.Add(new SKey("Fn_F8_WirelessButton",                                 0x8000 + 65 + (39 << 8)));
            PredefinedSKeyList.Add(new SKey("Fn_F9_Settings",                                 0x8000 + 66 + (40 << 8)));
            PredefinedSKeyList.Add(new SKey("Fn_F10_User3",                                 0x8000 + 67 + (41 << 8)));
            PredefinedSKeyList.Add(new SKey("Fn_F11_User4",                                  0x8000 + 68 + (42 << 8)));
            PredefinedSKeyList.Add(new SKey("Fn_F12_User5",                                 0x8000 + 69 + (43 << 8)));
            
            PredefinedSKeyList.Add(new SKey("Fn_Escape_FnLock",   0x8000 + 41 + (65 << 8)));
            PredefinedSKeyList.Add(new SKey("Fn_B_Break",     0x8000 + 5 + (66 << 8)));
            PredefinedSKeyList.Add(new SKey("Fn_K_ScrlLock",      0x8000 + 14 + (67 << 8)));
            PredefinedSKeyList.Add(new SKey("Fn_P_Pause",       0x8000 + 19 + (68 << 8)));
            PredefinedSKeyList.Add(new SKey("Fn_S_SysReq",        0x8000 + 22 + (69 << 8)));
            
            
            PredefinedSKeyList.Add(new SKey("Fn_4_Sleep",       0x8000 + 33 + (70 << 8)));
            PredefinedSKeyList.Add(new SKey("Fn_Space_Backlit",   0x8000 + 44 + (71 << 8)));
            
            
            PredefinedSKeyList.Add(new SKey("Fn_F1_Sleep",              0x8000 + 58 + (44 << 8)));
            PredefinedSKeyList.Add(new SKey("Fn_F2_Email",              0x8000 + 59 + (45 << 8)));
            PredefinedSKeyList.Add(new SKey("Fn_F3_W3Home",             0x8000 + 60 + (46 << 8)));
            PredefinedSKeyList.Add(new SKey("Fn_F4_W3Refresh",          0x8000 + 61 + (47 << 8)));
            PredefinedSKeyList.Add(new SKey("Fn_F5_W3Back",             0x8000 + 62 + (48 << 8)));
            PredefinedSKeyList.Add(new SKey("Fn_F6_W3Forward",          0x8000 + 63 + (49 << 8)));
            PredefinedSKeyList.Add(new SKey("Fn_F7_W3Favorites",        0x8000 + 64 + (50 << 8)));
            PredefinedSKeyList.Add(new SKey("Fn_F8_W3Search",           0x8000 + 65 + (51 << 8)));
            PredefinedSKeyList.Add(new SKey("Fn_F9_PrevTrack",          0x8000 + 66 + (52 << 8)));
            PredefinedSKeyList.Add(new SKey("Fn_F10_Stop",              0x8000 + 67 + (53 << 8)));
            PredefinedSKeyList.Add(new SKey("Fn_F11_PlayPause",         0x8000 + 68 + (54 << 8)));
            PredefinedSKeyList.Add(new SKey("Fn_F12_NextTrack",         0x8000 + 69 + (55 << 8)));

            PredefinedSKeyList.Add(new SKey("Fn_F11_KbLock",      0x8000 + 68 + (64 << 8)));

        }
        /// <summary>
        /// Both function numbers must be defined in SFuncID. The make number is checked first, so
        /// when both are undefined the error names the make number, as "ERR_Fun0X" followed by its
        /// hex. The parameter is not checked and is printed as unpadded uppercase hex, so 10
        /// appears as "A".
        /// </summary>
        public string FuncName(int MakeFuncNo, int BreakFuncNo, int FuncParam)
        {
            if (!Enum.IsDefined(typeof(SFuncID), MakeFuncNo))
            {
                return "ERR_Fun0X" + MakeFuncNo.ToString("X");
            }
            if (!Enum.IsDefined(typeof(SFuncID), BreakFuncNo))
            {
                return "ERR_Fun0X" + BreakFuncNo.ToString("X");
            }

            //Name of Function should be defined
            string ret;
            ret = "Fun_";
            ret += Enum.GetName(typeof(SFuncID), MakeFuncNo);
            ret += "_" + Enum.GetName(typeof(SFuncID), BreakFuncNo);
            ret += "_" + FuncParam.ToString("X");
            return ret;
        }
    }
}
