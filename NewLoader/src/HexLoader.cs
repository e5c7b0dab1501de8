/*
 * Parses a hex text file line by line. Each record's length, count and checksum are checked before
 * the code acts on its type, and data bytes are copied into a buffer that is refilled with 0xFF on
 * every call. Extended address records set a base that is added to the 16-bit address of each
 * later data record. The end-of-file record stops reading, so any lines after it are ignored. Each
 * failure returns at once with the code for the first problem, leaving the bytes already copied in
 * Buffer.
 */
using System;
using System.Globalization;
using System.IO;

namespace HexLoader
{
    /// <summary>
    /// Reads an Intel HEX file (data, end of file, extended segment and extended linear address
    /// records) into a flash image. Buffer holds one byte per char for the addresses
    /// intStartAddress .. intStartAddress + intSize - 1; bytes the file does not set read 0xFF,
    /// as erased flash. After a record, address or checksum error Message holds the line number.
    /// </summary>
    public class HexLoader : IDisposable
    {
        public enum READ_FILE_RETURN_CODES
        {
            READ_FILE_RETURN_CODES_SUCCESS,
            READ_FILE_RETURN_CODES_FILE_DOES_NOT_EXIST,
            READ_FILE_RETURN_CODES_FILE_OPEN_FAIL,
            READ_FILE_RETURN_CODES_FILE_NOT_BIG_ENOUGH,
            READ_FILE_RETURN_CODES_FILE_UNRECOGNIZED_DATA,
            READ_FILE_RETURN_CODES_FILE_READ_ERROR,
            READ_FILE_RETURN_CODES_FILE_RECORD_ERROR,
            READ_FILE_RETURN_CODES_FILE_INVALID_ADDRESS,
            READ_FILE_RETURN_CODES_FILE_CHECKSUM_ERROR,
        }

        private char[] _chrBuffer = null;
        private string _strMessage = "";

        public char[] Buffer
        {
            get { return _chrBuffer; }
        }

        public string Message
        {
            get { return _strMessage; }
        }

        public READ_FILE_RETURN_CODES ReadHexFile(string strFilename, int intStartAddress, int intSize)
        {
            StreamReader srdFile = null;
            string strLine = "";
            int intLine = 0;
            int intDataBytes = 0;
            // Base from the last extended address record; it stays 0 until one is read, so a file
            // without such records reaches only addresses 0 to 0xFFFF.
            long lngBaseAddress = 0;

            _strMessage = "";
            if (!File.Exists(strFilename))
                return READ_FILE_RETURN_CODES.READ_FILE_RETURN_CODES_FILE_DOES_NOT_EXIST;

            // Filled before the file is opened, so an open failure still leaves a fresh all-0xFF
            // buffer.
            _chrBuffer = new char[intSize];
            for (int intCount = 0; intCount < intSize; intCount++)
                _chrBuffer[intCount] = (char)0xFF;

            try
            {
                srdFile = new StreamReader(strFilename);
            }
            catch (Exception)
            {
                return READ_FILE_RETURN_CODES.READ_FILE_RETURN_CODES_FILE_OPEN_FAIL;
            }

            try
            {
                while ((strLine = srdFile.ReadLine()) != null)
                {
                    intLine++;
                    strLine = strLine.Trim();
                    if (strLine == "")
                        continue;

                    // Set before each check so that an early return names the failing line
                    // (1-based); blank lines are still counted.
                    _strMessage = intLine.ToString();
                    if (strLine[0] != ':')
                        return READ_FILE_RETURN_CODES.READ_FILE_RETURN_CODES_FILE_UNRECOGNIZED_DATA;

                    // Count, address (2), type, data and checksum as bytes.
                    if ((strLine.Length % 2) != 1 || strLine.Length < 11)
                        return READ_FILE_RETURN_CODES.READ_FILE_RETURN_CODES_FILE_RECORD_ERROR;
                    // A record with no data bytes is ':' plus 10 hex digits, 11 characters, and
                    // each data byte adds 2 more, so a valid length is odd. For example, 16 data
                    // bytes give 43 characters and 21 record bytes.
                    byte[] btaRecord = new byte[(strLine.Length - 1) / 2];
                    for (int intCount = 0; intCount < btaRecord.Length; intCount++)
                    {
                        if (!byte.TryParse(strLine.Substring(1 + intCount * 2, 2), NumberStyles.HexNumber, null, out btaRecord[intCount]))
                            return READ_FILE_RETURN_CODES.READ_FILE_RETURN_CODES_FILE_RECORD_ERROR;
                    }
                    // The count byte must equal the data bytes actually present: the record length
                    // minus the count, two address bytes, the type and the checksum.
                    if (btaRecord[0] != btaRecord.Length - 5)
                        return READ_FILE_RETURN_CODES.READ_FILE_RETURN_CODES_FILE_RECORD_ERROR;

                    int intSum = 0;
                    foreach (byte bytValue in btaRecord)
                        intSum += bytValue;
                    // The checksum byte is the two's complement of the others, so the low byte of
                    // the whole sum is 0. For example, the end record bytes 00 00 00 01 FF sum to
                    // 0x100.
                    if ((intSum & 0xFF) != 0)
                        return READ_FILE_RETURN_CODES.READ_FILE_RETURN_CODES_FILE_CHECKSUM_ERROR;

                    // Computed for every record but used only by type 0.
                    long lngAddress = lngBaseAddress + btaRecord[1] * 256 + btaRecord[2];
                    int intType = btaRecord[3];
                    if (intType == 1)
                        break;
                    if (intType == 2 || intType == 4)
                    {
                        if (btaRecord[0] != 2)
                            return READ_FILE_RETURN_CODES.READ_FILE_RETURN_CODES_FILE_RECORD_ERROR;
                        // Type 2 shifts its 16-bit value left by 4 and type 4 shifts it left by
                        // 16. A type 4 value of 0x0800 gives base 0x08000000, and a type 2 value
                        // of 0x1000 gives 0x10000.
                        lngBaseAddress = (long)(btaRecord[4] * 256 + btaRecord[5]) << (intType == 2 ? 4 : 16);
                        continue;
                    }
                    // Start address records put nothing into the image and are skipped.
                    if (intType == 3 || intType == 5)
                        continue;
                    if (intType != 0)
                        return READ_FILE_RETURN_CODES.READ_FILE_RETURN_CODES_FILE_RECORD_ERROR;

                    for (int intCount = 4; intCount < btaRecord.Length - 1; intCount++, lngAddress++)
                    {
                        // Each byte is checked on its own, so a record crossing the window's end
                        // has already written its in-range bytes when it fails.
                        if (lngAddress < intStartAddress || lngAddress >= (long)intStartAddress + intSize)
                            return READ_FILE_RETURN_CODES.READ_FILE_RETURN_CODES_FILE_INVALID_ADDRESS;
                        _chrBuffer[lngAddress - intStartAddress] = (char)btaRecord[intCount];
                        intDataBytes++;
                    }
                }
            }
            catch (IOException)
            {
                return READ_FILE_RETURN_CODES.READ_FILE_RETURN_CODES_FILE_READ_ERROR;
            }
            finally
            {
                // Runs on every exit from the read loop, including the early returns inside it.
                srdFile.Close();
            }

            _strMessage = "";
            // A well-formed file with no data records, or with only empty ones, ends up here.
            if (intDataBytes == 0)
                return READ_FILE_RETURN_CODES.READ_FILE_RETURN_CODES_FILE_NOT_BIG_ENOUGH;

            return READ_FILE_RETURN_CODES.READ_FILE_RETURN_CODES_SUCCESS;
        }

        public void Dispose()
        {
            _chrBuffer = null;
        }
    }
}
