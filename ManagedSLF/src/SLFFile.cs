/*
 * Wraps a native SLF record-file library for managed callers. The enums give managed names to the
 * library's numeric codes, and the two information classes copy native info structures into
 * managed objects. SLFFile holds one native file handle in fx and routes each handle-based call
 * through a named system mutex. Before most native calls it records which operation is running in
 * applID and keeps the result in rc, so LastError can report both afterwards. A file is opened or
 * created by a constructor, used, and then released by Close, Dispose or, as a fallback, the
 * finalizer.
 */
using System;
using System.Threading;
using System.Runtime.InteropServices;
    
namespace ManagedSLF
{
    public enum FileStartup : byte
    {
        mSLF_FILE_CREATE = 3,
        mSLF_FILE_DESIRED = 1,
        mSLF_FILE_IGNORE = 2,
        mSLF_FILE_REQUIRED = 0,
    }

    /// <summary>
    /// Each underscore-prefixed name has the same value as its plain twin, so either spelling gives
    /// the same bit. S_IFMT (0xF000) masks the file-type bits: for example, a mode of 0x8180 masked
    /// with 0xF000 gives 0x8000, S_IFREG.
    /// </summary>
    public enum FilePermissions
    {
        S_IEXEC = 0x0040,
        S_IWRITE = 0x0080,
        S_IREAD = 0x0100,
        S_IFREG = 0x8000,
        S_IFCHR = 0x2000,
        S_IFDIR = 0x4000,
        S_IFMT = 0xF000,
        _S_IEXEC = 0x0040,
        _S_IWRITE = 0x0080,
        _S_IREAD = 0x0100,
        _S_IFREG = 0x8000,
        _S_IFIFO = 0x1000,
        _S_IFCHR = 0x2000,
        _S_IFDIR = 0x4000,
        _S_IFMT = 0xF000,
    }

    public enum FileAccess : byte
    {
        mSLFa_READONLY = 0,
        mSLFa_READWRITE,
    }

    /// <summary>
    /// The base key types use the values 0–4, while IgnoreCase (0x40) and Duplicates (0x80) sit in
    /// separate high bits. They can therefore be OR-ed onto a base type: Duplicates | IgnoreCase |
    /// ASCIIZ gives 0xC0.
    /// </summary>
    public enum KeyType : byte
	{
        /// <summary>
        /// Duplicate keys allowed
        /// </summary>
        mSLFk_Duplicates = 0x80,

        mSLFk_IgnoreCase = 0x40,
        mSLFk_Float = 4,
        mSLFk_SInteger = 3,
        mSLFk_UInteger = 2,
        mSLFk_Binary = 1,
        mSLFk_ASCIIZ = 0,
	}

    public enum EncryptionType : byte
    {
        mSLFe_Decrypted = 0,
        mSLFe_Encrypted = 1,
    }

    /// <summary>
    /// The fields are laid out sequentially with 1-byte packing, so they follow declaration order
    /// with no padding.
    /// </summary>
    [StructLayout(LayoutKind.Sequential, Pack = 1)]
    public class mSLFFileInformation 
    {
        public ushort version;			/* E.g. 1 */
        public int totalRecords;		/* Includes deleted and freed records */
        public int numRecords;		/* Total number of undeleted records in file */
        public ushort fileID;			/* User defined file ID number */
        public ushort numKeys;			/* The number of keys in the file */
        public ushort recSize;			/* The record size (including key,marker and extend overhead */
        public short fileType;		/* The type of file (BTREE or SLF) */
        public byte encrypted;		/* Shows if file is encrypted */
        public string publicKey;		/* The public key in use on file */

        public string name;

        public mSLFFileInformation()
        {
        }

        public mSLFFileInformation(SLFFileInformation info)
        {
            version = info.version;
            totalRecords = info.totalRecords;
            numRecords = info.numRecords;
            fileID = info.fileID;
            numKeys = info.numKeys;
            recSize = info.recSize;
            fileType = info.fileType;
            encrypted = info.encrypted;
            // A null key becomes an empty string. Otherwise the bytes are read as ASCII and
            // trailing NULs are cut, so the bytes 'A','B',0,0 give "AB".
            publicKey = info.publicKey == null ? "" : System.Text.Encoding.ASCII.GetString(info.publicKey).TrimEnd('\0');
            name = info.name;
        }
    }

    [StructLayout(LayoutKind.Sequential, Pack = 1)]
    public class mSLFKeyInformation
    {
        public ushort keyOffset;      /* offset from 0 for this key */
        public ushort keySize;        /* max size of this key */
        public byte keyType;          /* Type of key (Binary, Text, ...) */

        public mSLFKeyInformation()
        {
        }

        public mSLFKeyInformation(SLFKeyInformation info)
        {
            keyOffset = info.keyOffset;
            keySize = info.keySize;
            keyType = info.keyType;
        }
    }

    /// <summary>
    /// mSLFr_OK (0) is the only success value, and each nonzero code names a failure kind.
    /// </summary>
    public enum ReturnCode : byte 
    {
        mSLFr_NotEncrypted = 39,
        mSLFr_Encrypted = 38,
        mSLFr_Finalized = 37,
        mSLFr_NotFinalized = 36,
        mSLFr_HW_Unknown = 35,
        mSLFr_HW_GeneralFailure = 34,
        mSLFr_HW_ReadFault = 33,
        mSLFr_HW_WriteFault = 32,
        mSLFr_HW_SectorNotFound = 31,
        mSLFr_HW_UnknownMedia = 30,
        mSLFr_HW_SeekError = 29,
        mSLFr_HW_BadRequest = 28,
        mSLFr_HW_CRCError = 27,
        mSLFr_HW_UnknownCommand = 26,
        mSLFr_HW_DriveNotReady = 25,
        mSLFr_HW_UnknownUnit = 24,
        mSLFr_HW_WriteProtect = 23,
        mSLFr_DiskFull = 22,
        mSLFr_FileFull = 21,
        mSLFr_NotSLFFile = 20,
        mSLFr_EndOfFile = 19,
        mSLFr_KeyChange = 18,
        mSLFr_WrongFileType = 17,
        mSLFr_NoCurrentRecord = 16,
        mSLFr_DuplicateKey =15,
        mSLFr_NoKeysAvailable = 14,
        mSLFr_NoHandles = 13,
        mSLFr_Memory = 12,
        mSLFr_Corrupt = 11,
        mSLFr_RecordNotFound = 10,
        mSLFr_FileNotFound = 9,
        mSLFr_Unlink = 8,
        mSLFr_Close = 7,
        mSLFr_Write = 6,
        mSLFr_Read = 5,
        mSLFr_Tell = 4,
        mSLFr_Seek = 3,
        mSLFr_Open = 2,
        mSLFr_Parameter = 1,
        mSLFr_OK = 0
    };

    /// <summary>
    /// SLFFile stores one of these in applID just before the matching native call, so LastError can
    /// tell which operation produced the stored return code.
    /// </summary>
    public enum OperationId : byte
    {
        mSLFCa_OpenFile = 36,
        mSLFCa_LastError = 35,
        mSLFCa_AddFile = 34,
        mSLFCa_SLFUpdateRec = 33,
        mSLFCa_SLFSetSafeWrites = 32,
        mSLFCa_SLFSetKey = 31,
        mSLFCa_SLFSetFileName = 30,
        mSLFCa_SLFSetFileID = 29,
        mSLFCa_SLFReadRecPR = 28,
        mSLFCa_SLFReadRecNX = 27,
        mSLFCa_SLFReadRecLT = 26,
        mSLFCa_SLFReadRecLO = 25,
        mSLFCa_SLFReadRecLE = 24,
        mSLFCa_SLFReadRecIX = 23,
        mSLFCa_SLFReadRecHI = 22,
        mSLFCa_SLFReadRecGT = 21,
        mSLFCa_SLFReadRecGE = 20,
        mSLFCa_SLFReadRecEQ = 19,
        mSLFCa_SLFReadRec = 18,
        mSLFCa_SLFOpenFile = 17,
        mSLFCa_SLFNumRecords = 16,
        mSLFCa_SLFKeyInfo = 15,
        mSLFCa_SLFGetSafeWrites = 14,
        mSLFCa_SLFGetRecIX = 13,
        mSLFCa_SLFFinalizeCreate = 12,
        mSLFCa_SLFFileInfo = 11,
        mSLFCa_SLFFileExists = 10,
        mSLFCa_SLFEndSession = 9,
        mSLFCa_SLFDeleteRec = 8,
        mSLFCa_SLFDeleteFile = 7,
        mSLFCa_SLFCreateRec = 6,
        mSLFCa_SLFCreateKey = 5,
        mSLFCa_SLFCreateFile = 4,
        mSLFCa_SLFCreateBTreeRec = 3,
        mSLFCa_SLFCloseFile = 2,
        mSLFCa_SLFBeginSession = 1,
        mSLFCa_SLFAbortSession = 0
    }

	public partial class SLFFile : System.IDisposable 
	{
        /// <summary>
        /// The mutex is named and static, so every SLFFile instance, and any process opening the
        /// same name, waits on one lock. System.Threading.Mutex can be re-entered by the thread
        /// that owns it, as long as each WaitOne is matched by one ReleaseMutex.
        /// </summary>
        private static System.Threading.Mutex mutex = new System.Threading.Mutex(false, "MANAGED_SLF");
        private static string version = "v1.01";
        private SLFFileDefinition FileDef;
		/// <summary>
		/// This is the native file handle; 0 means no file is open. Close, Opened and every
		/// per-record call depend on it.
		/// </summary>
		private ushort fx;
        private string SLFFileName;
        private OperationId applID;
        /// <summary>
        /// Holds the result of the most recent operation on this instance and is returned by
        /// LastError.
        /// </summary>
        private ReturnCode rc;

        /// <summary>
        /// Copies a layout-declared object into a new byte array exactly Marshal.SizeOf bytes long.
        /// The data goes through a temporary unmanaged buffer, which is freed before the method
        /// returns.
        /// </summary>
        public static byte[] Serialize(object anything)
        {
            int rawsize = Marshal.SizeOf(anything);    //get the size of our strangly defined structure
            IntPtr buffer = Marshal.AllocHGlobal(rawsize);        //reserve that amount of space in unmanaged enviornment
            Marshal.StructureToPtr(anything, buffer, false);       //copy the data intro that space in one easy step!
            byte[] rawdatas = new byte[rawsize];        //create a managed byte array withthe same amount of allocation
            Marshal.Copy(buffer, rawdatas, 0, rawsize);  //copy the data from unmanaged to the managed bytes, one easy step!!
            Marshal.FreeHGlobal(buffer);     //cleanup, we no longer need this buffer
            return rawdatas;      //voila!
        }
		
		/// <summary>
		/// The array is pinned while PtrToStructure reads from it, so the garbage collector cannot
		/// move it mid-read. The buffer must hold at least as many bytes as the layout of t.
		/// </summary>
		public static object DeSerialize(ref byte[] buffer, Type t)
        {
            GCHandle handle = GCHandle.Alloc(buffer, GCHandleType.Pinned);      //we need to ensure not garbage collected durning pointer ops
            object structure = Marshal.PtrToStructure(handle.AddrOfPinnedObject(), t);      //do our stuff
            handle.Free();      //intptr now invalid, we need to release it's reserved space 
            return structure;
        }

        public static ReturnCode DeleteFile(string FileName)
        {
            // The default ReturnCode is 0 (mSLFr_OK). A null or empty name skips the native call,
            // so it returns OK.
            ReturnCode rc = new ReturnCode();

            mutex.WaitOne();

            if (!string.IsNullOrEmpty(FileName))
            {
                // The name is converted to a NUL-terminated ANSI copy in unmanaged memory, because
                // the native call takes an sbyte pointer. The copy is freed right after the call.
                IntPtr marshal = System.Runtime.InteropServices.Marshal.StringToHGlobalAnsi(FileName);
                unsafe
                {
                    sbyte* unmanagedFileName = (sbyte*)(marshal.ToPointer());
                    rc = (ReturnCode)NativeMethods.SLFDeleteFile(unmanagedFileName);
                    System.Runtime.InteropServices.Marshal.FreeHGlobal(new IntPtr((void*)unmanagedFileName));
                }
            }

            mutex.ReleaseMutex();
            return rc;
        }

        /// <summary>
        /// These session calls pass the native result straight through, cast to ReturnCode, and do
        /// not take the mutex.
        /// </summary>
        public static ReturnCode AbortSession()
        {
            return (ReturnCode)NativeMethods.SLFAbortSession();
        }
        
        public static ReturnCode BeginSession()
        {
            return (ReturnCode)NativeMethods.SLFBeginSession();
        }
        
        public static ReturnCode EndSession()
        {
            return (ReturnCode)NativeMethods.SLFEndSession();
        }
        
        public static string GetVersion()
        {
            return version;
        }
        
        /// <summary>
        /// Returns the same string as GetVersion.
        /// </summary>
        public static string GetHSSLFVersion()
        {
            return version;
        }

        /// <summary>
        /// A null or empty name is ignored, so the previously stored name is kept.
        /// </summary>
        private void SaveFileName(string fileName)
        {
            mutex.WaitOne();

            if (!string.IsNullOrEmpty(fileName))
            {
                SLFFileName = fileName;
            }

            mutex.ReleaseMutex();
        }

        /// <summary>
        /// Stores a new SLFFileDefinition built from the argument rather than the argument itself,
        /// then records its name as the file name. An empty name gives mSLFr_Parameter, leaving
        /// FileDef and SLFFileName unchanged.
        /// </summary>
        private ReturnCode SetupNewFile(SLFFileDefinition FileDef)
        {
            mutex.WaitOne();

            if (!string.IsNullOrEmpty(FileDef.name))
            {
                SLFFileDefinition fileDefCopy = new SLFFileDefinition(FileDef);

                this.FileDef = fileDefCopy;

                if (fileDefCopy != null) 
                {
                    string fileName = fileDefCopy.name;
            
                    // This nested WaitOne re-enters the mutex already held by this thread, and the
                    // matching ReleaseMutex below keeps the ownership count balanced.
                    mutex.WaitOne();

                    if (!string.IsNullOrEmpty(fileName))
                    {
                        SLFFileName = fileName;
                    }

                    mutex.ReleaseMutex();
                    rc = ReturnCode.mSLFr_OK;
                }
                else 
                {
                    rc = ReturnCode.mSLFr_Memory;
                }
            }
            else 
            {
                rc = ReturnCode.mSLFr_Parameter;
            } 
            
            mutex.ReleaseMutex();
            
            return rc;
        }

		// with FileDef
		public SLFFile(SLFFileDefinition FileDef, FileAccess access) 
		{
            // Both definition-based constructors hand the definition to InitializeSLFFile; the
            // one-argument form uses read-write access.
            InitializeSLFFile(FileDef, access);
		}
		public SLFFile(SLFFileDefinition FileDef) 
		{
            InitializeSLFFile(FileDef, FileAccess.mSLFa_READWRITE);
		}

		// with filename for an existing file
		public SLFFile(string fileName, FileAccess access) 
		{
            // Both name-based constructors hand the name to InitializeSLFFile; the one-argument
            // form uses read-write access.
            InitializeSLFFile(fileName, access);
		}

		public SLFFile(string fileName) 
		{
			InitializeSLFFile(fileName, FileAccess.mSLFa_READWRITE);
		}

		// Desctructor does the close operation and performs finalization
		// if needed
		~SLFFile() 
		{
			// The finalizer calls Close directly; a handle that is already 0 makes this a no-op.
			rc = Close();
		}

		/// <summary>
		/// Closes only when a handle is open, then resets fx to 0. Repeated calls therefore return
		/// mSLFr_OK without calling the native library. rc is overwritten either way.
		/// </summary>
		public ReturnCode Close() 
		{
            mutex.WaitOne();

            rc = ReturnCode.mSLFr_OK;
            
            if (fx != 0) 
            {
                applID = OperationId.mSLFCa_SLFCloseFile;
                rc = (ReturnCode)NativeMethods.SLFCloseFile(fx);
                fx = 0;
            }
            
            mutex.ReleaseMutex();

			return rc;
		}

		/// <summary>
		/// Gives back the stored name both through the ref argument and as the return value, which
		/// is null if no name has been stored.
		/// </summary>
		public string FileName(ref string fileName) 
		{
            mutex.WaitOne();
            
            fileName = SLFFileName;
            
            mutex.ReleaseMutex();

			return fileName;
        }

		/// <summary>
		/// Returns the stored rc and, through the ref argument, the stored operation id. Close and
		/// SetupNewFile also overwrite rc, so LastError reflects whichever call ran last.
		/// </summary>
		public ReturnCode LastError(ref OperationId applID) 
		{
            mutex.WaitOne();

            applID = this.applID;

            mutex.ReleaseMutex();

			return rc;
		}

		// With no FileDef, this is the same as the constructor SLFFile(filename,
		// access mode) and will open an existing file.
		public ReturnCode Open() 
		{
			// Calls the overload with read-write access.
			return Open(FileAccess.mSLFa_READWRITE);
		}		

		// Return 0 if not open, otherwise return 1
		public int Opened() 
		{
			// fx is unsigned, so "> 0" is the same test as "!= 0".
			return fx > 0 ? 1 : 0;
		}		
		
		/// <summary>
		/// Hands the current handle to the native delete; no managed check is made that a file is
		/// open.
		/// </summary>
		public ReturnCode DeleteRec() 
		{
            mutex.WaitOne();
            applID = OperationId.mSLFCa_SLFDeleteRec;
            rc = (ReturnCode)NativeMethods.SLFDeleteRec(fx);
            mutex.ReleaseMutex();
            return rc;
		}	

		public ReturnCode SetFileID(ushort fileID) 
		{
            mutex.WaitOne();
            
            applID = OperationId.mSLFCa_SLFSetFileID;
                // Passes the handle and the new ID through; the native result becomes rc.
                rc = (ReturnCode)NativeMethods.SLFSetFileID(fx, fileID);

            mutex.ReleaseMutex();

            return rc;
		}		

		/// <summary>
		/// An empty name is rejected with mSLFr_Parameter before any native call. Otherwise an ANSI
		/// copy is passed to the native call and freed right after it.
		/// </summary>
		public ReturnCode SetFileName(string FileName) 
		{
            mutex.WaitOne();

            if (!string.IsNullOrEmpty(FileName))
            {
                IntPtr marshal = System.Runtime.InteropServices.Marshal.StringToHGlobalAnsi(FileName);
                unsafe
                {
                    sbyte* unmanagedFileName = (sbyte*)(marshal.ToPointer());

                    applID = OperationId.mSLFCa_SLFSetFileName;
                    rc = (ReturnCode)NativeMethods.SLFSetFileName(fx, unmanagedFileName);

                    System.Runtime.InteropServices.Marshal.FreeHGlobal(new IntPtr((void*)unmanagedFileName));
                }
            }
            else
            {
                rc = ReturnCode.mSLFr_Parameter;
            }

            mutex.ReleaseMutex();

            return rc;
        }		

		/// <summary>
		/// Passes the flag byte through to the native library unchanged.
		/// </summary>
		public ReturnCode SetSafeWrites(byte safe) 
		{
            mutex.WaitOne();

            applID = OperationId.mSLFCa_SLFSetSafeWrites;
            rc = (ReturnCode)NativeMethods.SLFSetSafeWrites(fx, safe);
            
            mutex.ReleaseMutex();
            
            return rc;
        }
		
        /// <summary>
        /// Same as SetSafeWrites(1).
        /// </summary>
        public ReturnCode SetSafeWrites() 
		{
            mutex.WaitOne();
            
            applID = OperationId.mSLFCa_SLFSetSafeWrites;
            rc = (ReturnCode)NativeMethods.SLFSetSafeWrites(fx, 1);
            
            mutex.ReleaseMutex();

            return rc;
        }

		// Use the C# Dispose design pattern
		protected virtual void Dispose([MarshalAs(UnmanagedType.U1)] bool disposing) 
		{
			if (disposing == true) 
			{
				rc = Close();
			} 
		}
  
		// These methods in the Dispose design pattern should be left alone
		public void Dispose() 
		{
			Dispose(true);
			// Stops the finalizer from running later, because Close has already released the
			// handle.
			System.GC.SuppressFinalize(this);
		}

    }
}
