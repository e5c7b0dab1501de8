/*
 * Parses an S-record text file line by line. Each line becomes a byte record, which is checked for
 * length, count and checksum and then dispatched on its type digit. Each data record carries its
 * own big-endian address of 2, 3 or 4 bytes, so no address state carries between lines. A
 * termination record stops reading, and any lines after it are ignored. Buffer is reallocated and
 * set to 0xFF on every call, and it keeps whatever was copied before an error.
 */
using System;
using System.Globalization;
using System.IO;

namespace S19Loader
{
    /// <summary>
    /// Reads a Motorola S-record file (S1/S2/S3 data records) into a flash image. Buffer holds
    /// one byte per char for the addresses intStartAddress .. intStartAddress + intSize - 1;
    /// bytes the file does not set read 0xFF, as erased flash. After a record, address or
    /// checksum error Message holds the line number, or the address that is out of range.
    /// </summary>
    public class S19Loader : IDisposable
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

        public READ_FILE_RETURN_CODES ReadS19File(string strFilename, int intStartAddress, int intSize)
        {
            StreamReader srdFile = null;
            string strLine = "";
            int intLine = 0;
            int intDataBytes = 0;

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

                    // Set before each check so that a failing line reports its 1-based number;
                    // blank lines are still counted.
                    _strMessage = intLine.ToString();
                    // Four characters is the shortest line that holds a count byte after the type.
                    if (strLine.Length < 4 || strLine[0] != 'S' || !Char.IsDigit(strLine[1]))
                        return READ_FILE_RETURN_CODES.READ_FILE_RETURN_CODES_FILE_UNRECOGNIZED_DATA;

                    // Count, address, data and checksum as bytes; the count covers all but itself.
                    byte[] btaRecord = new byte[(strLine.Length - 2) / 2];
                    // After the two type characters, each byte is two hex digits, so a valid line
                    // has an even length. For example, an S1 line with 16 data bytes is 2 + 2 × 20
                    // = 42 characters.
                    if ((strLine.Length % 2) != 0)
                        return READ_FILE_RETURN_CODES.READ_FILE_RETURN_CODES_FILE_RECORD_ERROR;
                    for (int intCount = 0; intCount < btaRecord.Length; intCount++)
                    {
                        if (!byte.TryParse(strLine.Substring(2 + intCount * 2, 2), NumberStyles.HexNumber, null, out btaRecord[intCount]))
                            return READ_FILE_RETURN_CODES.READ_FILE_RETURN_CODES_FILE_RECORD_ERROR;
                    }
                    // A count of 0x13 (19) means 19 bytes follow the count. For S1 these are 2
                    // address bytes, 16 data bytes and the checksum, 20 record bytes in all.
                    if (btaRecord[0] != btaRecord.Length - 1)
                        return READ_FILE_RETURN_CODES.READ_FILE_RETURN_CODES_FILE_RECORD_ERROR;

                    int intSum = 0;
                    foreach (byte bytValue in btaRecord)
                        intSum += bytValue;
                    // The checksum byte is the ones' complement of the low byte of the other
                    // bytes' sum, so adding it makes the low byte 0xFF. For example, count 03,
                    // address 00 00 and checksum FC sum to 0xFF.
                    if ((intSum & 0xFF) != 0xFF)
                        return READ_FILE_RETURN_CODES.READ_FILE_RETURN_CODES_FILE_CHECKSUM_ERROR;

                    // S1/S2/S3 carry data at 2, 3 or 4 address bytes; S7/S8/S9 end the data;
                    // S0 (header) and S5/S6 (record count) are skipped.
                    int intAddressLength = 0;
                    switch (strLine[1])
                    {
                        case '1': intAddressLength = 2; break;
                        case '2': intAddressLength = 3; break;
                        case '3': intAddressLength = 4; break;
                        case '0': case '5': case '6': intAddressLength = 0; break;
                        case '7': case '8': case '9': intAddressLength = -1; break;
                        // Type digit 4 and any digit not listed above are rejected.
                        default: return READ_FILE_RETURN_CODES.READ_FILE_RETURN_CODES_FILE_RECORD_ERROR;
                    }
                    if (intAddressLength < 0)
                        break;
                    if (intAddressLength == 0)
                        continue;
                    // The record needs the count, the address and the checksum; one with no data
                    // bytes passes and writes nothing.
                    if (btaRecord.Length < intAddressLength + 2)
                        return READ_FILE_RETURN_CODES.READ_FILE_RETURN_CODES_FILE_RECORD_ERROR;

                    long lngAddress = 0;
                    // Most significant byte first: address bytes 01 23 45 give 0x012345.
                    for (int intCount = 1; intCount <= intAddressLength; intCount++)
                        lngAddress = (lngAddress << 8) + btaRecord[intCount];

                    for (int intCount = intAddressLength + 1; intCount < btaRecord.Length - 1; intCount++, lngAddress++)
                    {
                        // Each byte is checked on its own, so a record crossing the window's end
                        // has already written its in-range bytes when it fails.
                        if (lngAddress < intStartAddress || lngAddress >= (long)intStartAddress + intSize)
                        {
                            // Replaces the line number with the failing address in hex, for
                            // example "0x10000".
                            _strMessage = "0x" + lngAddress.ToString("X");
                            return READ_FILE_RETURN_CODES.READ_FILE_RETURN_CODES_FILE_INVALID_ADDRESS;
                        }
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
                srdFile.Close();
            }

            _strMessage = "";
            // A well-formed file with no data bytes ends up here.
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
