/*
 * Wraps a native SLF record-file library for two kinds of file: language files of fixed 262-byte
 * text records, and ticket files of 11-byte layout records. LoadLanguageFile must succeed before
 * ReadIndexFromFile or LoadComboList, because it stores the reopened file in _slfFile, which both
 * readers share. Ticket files are not held by the instance: OpenSLFFile hands back an SLFFile that
 * the caller passes to WriteRecordToFile and then to CloseSLFFile. Every public method catches and
 * logs its own exceptions and reports failure as false or null instead of throwing.
 */
using System;
using System.Text;
using NLog;
using System.Runtime.InteropServices;
using ManagedSLF;

namespace SLF
{
    /// <summary>
    /// Holds at most one open language file. Call Dispose directly to close it, because the
    /// finalizer is empty and releases nothing.
    /// </summary>
    public class clsSLF
    {
        private Logger _log = LogManager.GetCurrentClassLogger();
        
        /// <summary>
        /// Passed unchanged into both file definitions built below; nothing here writes to it.
        /// </summary>
        private static byte[] _bytPublicKey = new byte[12];
        /// <summary>
        /// Static, so it is shared by all instances and rebuilt by every constructor call.
        /// </summary>
        private static SLFKeyDefinition[] _LCPFSNetKeys;
        
        private SLFFile _slfFile;
        /// <summary>
        /// Runtime type handed to SLFFile.DeSerialize so raw record bytes come back as
        /// LCPFSLanguageRecord.
        /// </summary>
        private Type _typLanguageRecord;

        public clsSLF()
        {

            try
            {
                _log.Debug("START: clsSLF");

                // Assembly-qualified name of the nested private struct. Type.GetType returns null
                // rather than throwing if the assembly is not named SLF.
                this._typLanguageRecord = Type.GetType(
                    "SLF.clsSLF+LCPFSLanguageRecord, SLF");

                // A single key that allows duplicates. Both the language and ticket file
                // definitions use this same array.
                _LCPFSNetKeys = new SLFKeyDefinition[]{
                    new SLFKeyDefinition(KeyType.mSLFk_Duplicates,0,2)
                };

            }
            catch (Exception exc)
            {
                _log.ErrorException(exc.Message, exc);
            }
            finally
            {
                _log.Debug("END: clsSLF");
            }
        }

        ~clsSLF()
        {
        }

        /// <summary>
        /// Close runs before Dispose. Calling this again is harmless only if the wrapper tolerates
        /// a second Close, since _slfFile is not set to null afterwards.
        /// </summary>
        public void Dispose()
        {
            if (this._slfFile != null)
            {
                this._slfFile.Close();                
                this._slfFile.Dispose();
            }

        }

        /// <summary>
        /// Contains only start and end logging.
        /// </summary>
        private void EventName()
        {
            try
            {
                _log.Debug("START: EventName");

            }
            catch (Exception exc)
            {
                _log.ErrorException(exc.Message, exc);
            }
            finally
            {
                _log.Debug("END: EventName");
            }
        }

        /// <summary>
        /// Opens the file once to check its record size, then reopens it with a full definition.
        /// Returns true only when that reopen succeeds and safe writes are switched on.
        /// </summary>
        public bool LoadLanguageFile(string strFile)
        {
            SLFFileDefinition fileOK;
            mSLFFileInformation fileInformation = null;
            
            try
            {
                _log.Debug("START: LoadLanguageFile");

                this._slfFile = new SLFFile(strFile);
                // If FileInfo leaves fileInformation null, the next line throws; the catch logs it
                // and the method returns false.
                this._slfFile.FileInfo(ref fileInformation);

                // With Pack = 1 and ANSI string marshaling, the struct measures 2 (ID) + 4 (data)
                // + 256 (text) = 262 bytes. That is why the readers below allocate 262-byte
                // buffers.
                if (fileInformation.recSize != (ushort)Marshal.SizeOf(typeof(LCPFSLanguageRecord)))
                {
                    return false;
                }

                fileOK = new SLFFileDefinition(
                    strFile,
                    (ushort)Marshal.SizeOf(typeof(LCPFSLanguageRecord)),
                    1,
                    _LCPFSNetKeys,
                    0,
                    _bytPublicKey,
                    null,
                    "LCR Fields: English",
                    284,
                    FileStartup.mSLF_FILE_DESIRED);

                // Closes the probe handle before the definition-based handle takes its place in
                // _slfFile.
                this._slfFile.Close();
                this._slfFile = new SLFFile(fileOK);
                if (this._slfFile.SetSafeWrites(1) == ReturnCode.mSLFr_OK)
                {
                    return true;
                }


            }
            catch (Exception exc)
            {
                _log.ErrorException(exc.Message, exc);
            }
            finally
            {
                _log.Debug("END: LoadLanguageFile");
            }
            return false;
        }

        /// <summary>
        /// Looks up one record by its integer key and returns its text. strReadValue is cleared
        /// first, so every failure path leaves it empty.
        /// </summary>
        public bool ReadIndexFromFile(ref string strReadValue, int intIndex)
        {
            byte[] bytRecordKey = null;
            byte[] bytRec = null;
            LCPFSLanguageRecord lngRecord;
            strReadValue = "";

            try
            {
                _log.Debug("START: ReadIndexFromFile");

                if (this._slfFile == null)
                {
                    return false;
                }

                // The key is the four bytes of intIndex in the machine's byte order, so index 5 on
                // a little-endian machine becomes 05 00 00 00.
                bytRecordKey = BitConverter.GetBytes(intIndex);
                bytRec = new byte[262];

                if (this._slfFile.ReadEQ(ref bytRecordKey, ref bytRec)
                   != ReturnCode.mSLFr_OK)
                {
                    _log.Error(@"SLF: ReadIndexFromFile: Record " + intIndex.ToString()
                        + " not found");
                    return false;
                }

                lngRecord = (LCPFSLanguageRecord)SLFFile.DeSerialize(ref bytRec,
                    this._typLanguageRecord);

                strReadValue = lngRecord.text.ToString();

                return true;
            }
            catch (Exception exc)
            {
                _log.ErrorException(exc.Message, exc);
            }
            finally
            {
                _log.Debug("END: ReadIndexFromFile");
            }

            return false;
        }

        /// <summary>
        /// Builds a '|'-separated list from a title record followed by the records that come after
        /// it in key order. An index of 0 is rejected before any read.
        /// </summary>
        public bool LoadComboList(ref string strList, int intIndex)
        {
            byte[] bytRecordKey = null;
            byte[] bytRec = null;

            ReturnCode drcReturnCode = ReturnCode.mSLFr_OK;
            LCPFSLanguageRecord lngRecord;

            uint intDataField;
            uint intRow;
            
            System.Text.StringBuilder stbText=null;

            strList = "";

            try
            {
                _log.Debug("START: LoadComboList");

                if (this._slfFile == null)
                {
                    return false;
                }

                if (intIndex == 0)
                {
                    return false;
                }

                bytRec = new byte[262];

                _log.Debug("LoadComboList: intIndex = " + intIndex);

                bytRecordKey = BitConverter.GetBytes(intIndex);

                drcReturnCode = this._slfFile.ReadEQ(ref bytRecordKey, ref bytRec);
                if(drcReturnCode!= ReturnCode.mSLFr_OK)
                {
                    _log.Debug("LoadComboList: Did not read title record successfully. Return code = " + drcReturnCode.ToString());
                    return false;
                }
                lngRecord = (LCPFSLanguageRecord)SLFFile.DeSerialize(ref bytRec,
                    this._typLanguageRecord);
                _log.Debug("LoadComboList: Deserialized successfully = " + lngRecord.text);

                // Only the low 16 bits of the title record's data count as the number of list
                // entries. For example, data 0x00030002 gives 2 entries.
                intDataField = lngRecord.data & 0x0000FFFF;
                
                // Each pass moves one record past the previous one, starting after the title
                // record. An unreadable record ends the loop, and the method still returns true
                // with whatever was collected so far.
                for (intRow = 0; intRow< intDataField; intRow++)
                {
                    //----read next record-----
                    drcReturnCode = this._slfFile.ReadNX(ref bytRec);
                    if (drcReturnCode != ReturnCode.mSLFr_OK)
                    {
                        _log.Debug("LoadComboList: Return code = " + drcReturnCode.ToString());
                        break;
                    }
                    _log.Debug("LoadComboList: Read record successfully");

                    lngRecord = (LCPFSLanguageRecord)SLFFile.DeSerialize(ref bytRec,
                        this._typLanguageRecord);
                    _log.Debug("LoadComboList: Deserialized successfully = " + lngRecord.text);

                    stbText = new System.Text.StringBuilder(lngRecord.text);

                    // Each entry gets a leading '|'. With entries "A" and "B" the result is "|A|B"
                    // until the trim below.
                    strList += "|" + stbText.ToString();

                    bytRecordKey = BitConverter.GetBytes(++intIndex);
                }

                if (strList.Length > 0)
                {
                    // Removes the first separator, so "|A|B" becomes "A|B". A list with no entries
                    // stays "".
                    strList = strList.Substring(1);
                }

                return true;
            }
            catch (Exception exc)
            {
                _log.ErrorException(exc.Message, exc);
            }
            finally
            {
                _log.Debug("END: LoadComboList");
            }

            return false;
        }
        
        /// <summary>
        /// Opens a ticket file sized for LCPFSTicketRecord (11 bytes). The caller owns the returned
        /// handle and must release it with CloseSLFFile. The return value of SetSafeWrites is not
        /// checked, so the handle comes back whether or not that call succeeds.
        /// </summary>
        public SLFFile OpenSLFFile(string strTicketFile)
        {
            SLFFile slfFile=null;
            try
            {
                _log.Debug("START: OpenSLFFile");

                SLFFileDefinition fileOK = new ManagedSLF.SLFFileDefinition(
                    strTicketFile,
                    (ushort)Marshal.SizeOf(typeof(clsSLF.LCPFSTicketRecord)),
                    1,
                    _LCPFSNetKeys,
                    0,
                    _bytPublicKey,
                    null,
                    "000:Deliv:LCR 600 Delivery",
                    512,
                    FileStartup.mSLF_FILE_DESIRED);

                slfFile = new SLFFile(fileOK);                                

                if (slfFile == null)
                {
                    return null;
                }

                slfFile.SetSafeWrites(1);

                return slfFile;
            }
            catch (Exception exc)
            {
                _log.ErrorException(exc.Message, exc);
            }
            finally
            {
                _log.Debug("END: OpenSLFFile");
            }

            return null;
        }

        /// <summary>
        /// Passing null throws a NullReferenceException, which is logged and reported as false.
        /// </summary>
        public bool CloseSLFFile(SLFFile slfFile)
        {
            try
            {
                _log.Debug("START: CloseSLFFile");

                slfFile.Close();

                return true;
            }
            catch (Exception exc)
            {
                _log.ErrorException(exc.Message, exc);
            }
            finally
            {
                _log.Debug("END: CloseSLFFile");
            }            
            return false;
        }

        /// <summary>
        /// Tries to insert the record first. If the key already exists, it finds the stored record
        /// by its line ordinal and overwrites it. Any other failure is logged and returns false.
        /// </summary>
        public bool WriteRecordToFile(SLFFile slfFile, LCPFSTicketRecord lnrRecord)
        {

            ReturnCode drcReturnCode = ReturnCode.mSLFr_RecordNotFound;
                        
            try
            {
                _log.Debug("START: WriteRecordToFile");

                // CreateRec is given only the serialized record, so the key is whatever the
                // record's own bytes hold.
                drcReturnCode = slfFile.CreateRec(SLFFile.Serialize(lnrRecord));

                if (drcReturnCode == ReturnCode.mSLFr_OK)
                {
                    return true;
                }

                switch (drcReturnCode)
                {
                    // The lookup key is the two bytes of the ushort shtLine_LineOrdinal.
                    case ReturnCode.mSLFr_DuplicateKey:
                        //*--record already exists--*/
                        byte[] bytRecordKey =
                            BitConverter.GetBytes(lnrRecord.shtLine_LineOrdinal);

                        byte[] bytRec = new byte[10];

                        drcReturnCode = slfFile.ReadEQ(ref bytRecordKey, ref bytRec);

                        if (drcReturnCode == ReturnCode.mSLFr_OK)
                        {
                            // UpdateRec takes no key, so it runs only after ReadEQ has found the
                            // existing record.
                            drcReturnCode =
                                slfFile.UpdateRec(SLFFile.Serialize(lnrRecord));
                            if (drcReturnCode == ReturnCode.mSLFr_OK)
                            {
                                return true;
                            }
                            _log.Error("(1) Could not write or update record in file, error is "
                                + drcReturnCode.ToString());
                            return false;
                        }

                        // Reached when ReadEQ fails after a duplicate. The log line below then
                        // reports the ReadEQ code, not DuplicateKey.
                        break;
                }
                _log.Error("(2) Could not write or update record in file, error is " + drcReturnCode.ToString());

            }
            catch (Exception exc)
            {
                _log.ErrorException(exc.Message, exc);
            }
            finally
            {
                _log.Debug("END: WriteRecordToFile");
            }

            return false;

        }


        /// <summary>
        /// With Pack = 1 there is no padding: three ushorts (6 bytes) plus five bytes make 11
        /// bytes, the record size OpenSLFFile declares.
        /// </summary>
        [StructLayout(LayoutKind.Sequential, Pack = 1)]  
        public struct LCPFSTicketRecord
        {
            public ushort shtLine_LineOrdinal;
            public ushort intFieldID;
            public ushort shtLanguageID;
            public byte bytLeft;
            public byte bytWidth;
            public byte bytJustify;
            public byte bytConditional;
            public byte bytFunction;

        }

        /// <summary>
        /// Marshals as a fixed 36-byte ANSI text field. Longer strings are truncated on
        /// serialization.
        /// </summary>
        [StructLayout(LayoutKind.Sequential, Pack = 1)]
        public struct ConfigHeaderRecord
        {
            [MarshalAs(UnmanagedType.ByValTStr, SizeConst = 36)]
            public string headerLine;


        }

        /// <summary>
        /// With ANSI strings and Pack = 1 this measures 12 + 40 + 40 + 16 + 20 + 6 + 6 + 19 = 159
        /// bytes.
        /// </summary>
        [StructLayout(LayoutKind.Sequential, Pack = 1)]
        public struct ConfigProductRecord
        {
            public float auxMult;
            public float baseTemp;
            public float compParam;
            /// <summary>
            /// ByValArray marshaling needs exactly SizeConst elements. The constructor below
            /// allocates both arrays at that length.
            /// </summary>
            [MarshalAs(UnmanagedType.ByValArray, SizeConst = 10)]
            public float[] flowRate;
            [MarshalAs(UnmanagedType.ByValArray, SizeConst = 10)]
            public float[] percentError;
            public float percentTax;
            public float pricePerUnit;
            public float pulsesPerUnit;
            public float taxPerUnit;
            public int grossPreset;
            public int grossTotal;
            public int netPreset;
            public int netTotal;
            public int s1Close;
            public byte aux1State;
            public byte aux2State;
            public byte auxUnit;
            public byte compType;
            public byte linearize;
            public byte type;
            [MarshalAs(UnmanagedType.ByValTStr, SizeConst = 6)]
            public string code;
            [MarshalAs(UnmanagedType.ByValTStr, SizeConst = 19)]
            public string name;


            /// <summary>
            /// The argument's value is never read. Calling this constructor instead of
            /// default(ConfigProductRecord) is what gives the arrays their length and the strings
            /// an empty value.
            /// </summary>
            public ConfigProductRecord(bool allocate)
            {
                this.auxMult = 0;
                this.baseTemp = 0.0f;
                this.compParam = 0.0f;
                this.flowRate = new float[10];
                this.code = "";
                this.name = "";
                this.percentError = new float[10];
                this.percentTax = 0.0f;
                this.pricePerUnit = 0.0f;
                this.pulsesPerUnit = 0;
                this.taxPerUnit = 0.0f;
                this.grossPreset = 0;
                this.grossTotal = 0;
                this.netPreset = 0;
                this.netTotal = 0;
                this.s1Close = 0;
                this.aux1State = 0;
                this.aux2State = 0;
                this.auxUnit = 0;
                this.compType = 0;
                this.linearize = 0;
                this.type = 0;

            }
        }

        /// <summary>
        /// With ANSI strings and Pack = 1 this measures 4 × 159 + 8 + 8 + 2 + 15 + 12 × 36 + 33 =
        /// 1134 bytes.
        /// </summary>
        [StructLayout(LayoutKind.Sequential, Pack = 1)]
        public struct ConfigSLFRecord
        {
            [MarshalAs(UnmanagedType.ByValArray, SizeConst = 4)]
            public ConfigProductRecord[] product;
            public float odometer;
            public float pulsesPerDistance;
            public int saleNumber;
            public int ticketNumber;
            public short noFlowTimer;
            public byte dateFormat;
            public byte decimals;
            public byte defaultProduct;
            public byte flowDirection;            
            public byte presetsAllowed;
            public byte presetType;
            public byte printerType;
            public byte printGross;
            public byte pulseOutputEdge;
            public byte quantityUnits;
            public byte rateUnit;
            public byte residual;
            public byte tempScale;
            public byte ticketRequired;
            public byte volCorrected;
            /// <summary>
            /// Twelve fixed 36-byte header lines embedded in the record.
            /// </summary>
            [MarshalAs(UnmanagedType.ByValArray, SizeConst = 12)]
            public ConfigHeaderRecord[] headerLine;
            
            [MarshalAs(UnmanagedType.ByValTStr, SizeConst = 11)]
            public string meterID;
            [MarshalAs(UnmanagedType.ByValTStr, SizeConst = 11)]
            public string unitID;
            [MarshalAs(UnmanagedType.ByValTStr, SizeConst = 11)]
            public string userSetKey;

            /// <summary>
            /// Fills product with four fully initialised ConfigProductRecord values, so their inner
            /// arrays exist. headerLine elements keep their default values, so their headerLine
            /// strings stay null.
            /// </summary>
            public ConfigSLFRecord(bool allocate)
            {
                product = new ConfigProductRecord[4];
                for (int i = 0; i < 4; i++)
                    product[i] = new ConfigProductRecord(true);

                this.odometer = 0.0f;
                this.pulsesPerDistance = 0.0f;
                this.saleNumber = 0;
                this.ticketNumber = 0;
                this.noFlowTimer = 0;
                this.dateFormat = 0;
                this.decimals = 0;
                this.defaultProduct = 0;
                this.flowDirection = 0;
                this.presetsAllowed = 0;
                this.presetType = 0;
                this.printerType = 0;
                this.printGross = 0;
                this.pulseOutputEdge = 0;
                this.quantityUnits = 0;
                this.rateUnit = 0;
                this.residual = 0;
                this.tempScale = 0;
                this.ticketRequired = 0;
                this.volCorrected = 0;
                this.headerLine = new ConfigHeaderRecord[12];

                this.meterID = "";
                this.unitID = "";
                this.userSetKey = "";

            }
        }

        /// <summary>
        /// Layout of a language-file record. Its marshaled size must equal the file's recSize, or
        /// LoadLanguageFile refuses the file.
        /// </summary>
        [StructLayout(LayoutKind.Sequential, Pack = 1)]
        private struct LCPFSLanguageRecord
        {
            public ushort ID;
            /// <summary>
            /// In a list title record, the low 16 bits hold how many entries follow.
            /// </summary>
            public uint data;
            [MarshalAs(UnmanagedType.ByValTStr, SizeConst = 256)]
            public string text;

        }
    }
}
