/*
 * Declares P/Invoke bindings into LCLCPF32.dll and HSSLF32.dll, with constant tables for open
 * flags, seek origins, permission bits and function codes. Callers marshal filenames, keys and
 * record buffers into unmanaged memory and pass them as IntPtr values, and each import returns a
 * byte status. Handles obtained from the library are passed back as ushort values to the
 * per-handle calls. The class keeps no instance state: the constructor only logs, and the
 * finalizer and Dispose have empty bodies.
 */
using System;
using System.Runtime.InteropServices;
using NLog;

namespace LCRComm
{
    public class LcpFileApi
    {
        /// <summary>
        /// One static logger, named after this class, is shared by every instance.
        /// </summary>
        private static Logger _log = LogManager.GetCurrentClassLogger();

        /// <summary>
        /// Seek origins use the C lseek numbering: from the start, from the current position, or
        /// from the end.
        /// </summary>
        public const short SEEK_SET = 0,
                           SEEK_CUR = 1,
                           SEEK_END = 2;

        /// <summary>
        /// These flags are combined with bitwise OR, and the three access modes sit in the low bits
        /// and exclude each other. For example, O_RDWR | O_CREAT | O_BINARY gives 0x8102.
        /// </summary>
        public const ushort O_RDONLY = 0,          // open for READ only
                            O_WRONLY = 1,          // open for WRITE only
                            O_RDWR = 2,            // open for READ/WRITE
                            O_CREAT = 0x0100,      // create file if doesn't exist
                            O_TRUNC = 0x0200,      // truncate file if it already exists
                            O_BINARY = 0x8000;     // open for binary mode

        /// <summary>
        /// Permission bits are combined the same way, so S_IREAD | S_IWRITE gives 0x0600.
        /// </summary>
        public const short S_IREAD = 0x0400,       // allow read
                           S_IWRITE = 0x0200;      // allow write

        /// <summary>
        /// DATA_SIZE_LIMIT equals byte.MaxValue.
        /// </summary>
        public const byte DATA_SIZE_LIMIT = 255,
                          LCP06_PID_LCPFS = 6;

        /// <summary>
        /// All sixteen bits are set, which is the largest ushort value.
        /// </summary>
        public const ushort LCP_LOCAL_DRIVE = 0xFFFF;

        private const byte LCPF_FNAME_LEN = 12,    // 8, then a ".", then 3
                           LCPF_LFNAME_LEN = 223;  // The LCPF long file name max width in chars

        /// <summary>
        /// These private codes lie in 220–223, below the public function codes that start at 229.
        /// </summary>
        private const uint LCPFR_AuthDeclined = 220,  // authorization was declined
                           LCPFR_AuthTimeout = 221,   // authorization has timed out
                           LCPFR_AuthRequired = 222,  // authorization is required
                           LCPFR_NoAuthRequired = 223; // No authorization is required


        // Internal Function values
        // Which means it MUST match the same value in the corresponding called LCL for it to work!!!
        public const byte
            LCPFR_GetOSDateTime = 229,
            LCPFR_SetOSDateTime = 230,
            LCPFR_SetEOFMarker = 231,
            LCPFR_GetFileAttributes = 232,
            LCPFR_SetFileAttributes = 233,
            LCPFR_GetFileDateTime = 234,
            LCPFR_SetFileDateTime = 235,
            LCPFR_MakeDirectory = 236,
            LCPFR_RemoveDirectory = 237,
            LCPFR_GetDirectory = 238,
            LCPFR_ChangeDirectory = 239,
            LCPFR_FindFirstFile = 240,
            LCPFR_FindNextFile = 241,
            LCPFR_OpenFile = 242,
            LCPFR_CloseFile = 243,
            LCPFR_CreateFile = 244,
            LCPFR_DeleteFile = 245,
            LCPFR_ReadFile = 246,
            LCPFR_WriteFile = 247,
            LCPFR_SeekFile = 248,
            LCPFR_GetPosition = 249,
            LCPFR_CheckForEOF = 250,
            LCPFR_CommitFile = 251,
            LCPFR_GetDiskInfo = 252,
            LCPFR_GetDefaultDrive = 253,
            LCPFR_SetDefaultDrive = 254,
            LCPFR_RenameFile = 255;
            
        /// <summary>
        /// Unlike the other LCPSLF imports, this one takes the node as a ushort rather than a byte.
        /// </summary>
        [DllImport("LCLCPF32.dll")]
           public static extern byte LCPSLFCloseFile(ushort shtNode, IntPtr nodeIPInfo, ushort shtFileHandle);

        /// <summary>
        /// Every IntPtr argument must point to unmanaged memory that stays allocated until the call
        /// returns.
        /// </summary>
        [DllImport("LCLCPF32.dll")]
        public static extern byte LCPSLFCreateFile(byte bytNode, IntPtr nodeIPInfo, IntPtr iprFilename, short shtType, ushort shtSize, byte bytEncrypt, IntPtr iprPublicKey, IntPtr iprDescription, ushort shtFileID);

        [DllImport("LCLCPF32.dll")]
        public static extern byte LCPSLFCreateKey(byte bytNode, IntPtr nodeIPInfo, IntPtr iprFilename, byte bytKeyType, ushort shtKeyOffset, ushort shtKeySize, IntPtr iprKeyID);

        [DllImport("LCLCPF32.dll")]
        public static extern byte LCPSLFCreateRec(byte bytNode, IntPtr nodeIPInfo, ushort shtFileHandle, IntPtr iprRecord);

        [DllImport("LCLCPF32.dll")]
        public static extern byte LCPSLFDeleteFile(byte bytNode, IntPtr nodeIPInfo, IntPtr iprFilename);

        /// <summary>
        /// The byte return value is a status code, and the existence result is a separate pointer
        /// argument.
        /// </summary>
        [DllImport("LCLCPF32.dll")]
        public static extern byte LCPSLFFileExists(byte bytNode, IntPtr nodeIPInfo, IntPtr iprFilename, IntPtr iprFileExits);

        [DllImport("LCLCPF32.dll")]
        public static extern byte LCPSLFFileInfo(byte bytNode, IntPtr nodeIPInfo, ushort shtFileHandle, IntPtr iprSLFFileInformation);

        [DllImport("LCLCPF32.dll")]
        public static extern byte LCPSLFFinalizeCreate(byte bytNode, IntPtr nodeIPInfo, IntPtr iprFilename);

        /// <summary>
        /// The handle written through iprFileHandle is what the per-handle calls, such as close,
        /// read and update, take as shtFileHandle.
        /// </summary>
        [DllImport("LCLCPF32.dll")]
        public static extern byte LCPSLFOpenFile(byte bytNode, IntPtr nodeIPInfo, IntPtr iprFilename, byte bytParam, IntPtr iprFileHandle);

        [DllImport("LCLCPF32.dll")]
        public static extern byte LCPSLFReadRecEQ(byte bytNode, IntPtr nodeIPInfo, ushort shtFileHandle, ushort shtUnknown, IntPtr iprKey, IntPtr iprRead);

        [DllImport("LCLCPF32.dll")]
        public static extern byte LCPSLFUpdateRec(byte bytNode, IntPtr nodeIPInfo, ushort shtFileHandle, IntPtr iprBuffer);

        [DllImport("LCLCPF32.dll")]
        public static extern byte LCPfsreq(byte bytNode, IntPtr nodeIPInfo);

        [DllImport("LCLCPF32.dll")]
        public static extern byte LCPabort(byte bytNode, IntPtr nodeIPInfo);

        /// <summary>
        /// This import comes from a separate DLL and takes only a filename, with no node or IP
        /// info.
        /// </summary>
        [DllImport("HSSLF32.dll")]
        public static extern byte SLFFileExists(IntPtr iprFilename);

        /// <summary>
        /// The END line is written in finally, so it is logged even after a caught exception.
        /// </summary>
        public LcpFileApi()
        {
            try
            {
                _log.Debug("START: clsLCPFAPI");

            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: clsLCPFAPI");
            }
        }

        /// <summary>
        /// Even though the body is empty, declaring a finalizer puts each instance on the
        /// finalization queue.
        /// </summary>
        ~LcpFileApi()
        {

        }
        /// <summary>
        /// The class holds no unmanaged memory of its own, so there is nothing here to release.
        /// </summary>
        public void Dispose()
        {
        }
    }
}
