/*
 * Gives SLFFile its open, create and record calls over the native SLF library. Each public call
 * takes the shared mutex, makes one native call with fx (the handle OpenFile stored), stores the
 * operation in applID and the result in rc, then releases the mutex, so rc and applID describe the
 * latest call. Opening reads the file information at once to learn recSize, and every later read
 * and write sizes its buffer from it, so those calls depend on a successful open. Creation runs
 * SLFCreateFile, then one SLFCreateKey per key, then SLFFinalizeCreate, and stops at the first
 * failure.
 */
using System;
using System.Runtime.InteropServices;

namespace ManagedSLF
{
    /// <summary>
    /// Opening, creating and reading/writing records of an SLF file. Reads fill a buffer of the
    /// file's record size, replacing the caller's array when its length differs.
    /// </summary>
    public partial class SLFFile
    {
        /// <summary>
        /// recSize is 0 until OpenFile succeeds and copies it from the file information; until then
        /// RecordBuffer and CopyRecord produce zero-length buffers.
        /// </summary>
        private ushort recSize;

        private void InitializeSLFFile(SLFFileDefinition FileDef, FileAccess access)
        {
            // When SetupNewFile does not return mSLFr_OK, the file is left unopened and nothing is
            // raised here.
            if (SetupNewFile(FileDef) == ReturnCode.mSLFr_OK)
            {
                Open(access);
            }
        }

        private void InitializeSLFFile(string fileName, FileAccess access)
        {
            SaveFileName(fileName);
            Open(access);
        }

        /// <summary>
        /// Opens the file, read only or read/write. With a FileDef, mSLF_FILE_CREATE makes the
        /// file anew and mSLF_FILE_DESIRED makes it only when it does not exist.
        /// </summary>
        public ReturnCode Open(FileAccess access)
        {
            // A Mutex lets its owning thread enter again, so the FileInfo call made inside
            // OpenFile can take it a second time; each WaitOne is matched by one ReleaseMutex.
            mutex.WaitOne();

            Close();

            // With mSLF_FILE_CREATE the file is made anew and then opened, and the open is skipped
            // if the create fails. With mSLF_FILE_DESIRED, an open that returns mSLFr_FileNotFound
            // is followed by a create and a second open; any other failure is returned unchanged.
            if (FileDef != null && FileDef.startup == FileStartup.mSLF_FILE_CREATE)
            {
                rc = CreateFile();
            }
            if (rc == ReturnCode.mSLFr_OK)
            {
                rc = OpenFile(access);
            }
            if (rc == ReturnCode.mSLFr_FileNotFound && FileDef != null && FileDef.startup == FileStartup.mSLF_FILE_DESIRED)
            {
                rc = CreateFile();
                if (rc == ReturnCode.mSLFr_OK)
                {
                    rc = OpenFile(access);
                }
            }

            mutex.ReleaseMutex();

            return rc;
        }

        private unsafe ReturnCode OpenFile(FileAccess access)
        {
            ushort handle = 0;
            IntPtr marshal = Marshal.StringToHGlobalAnsi(SLFFileName);

            applID = OperationId.mSLFCa_SLFOpenFile;
            rc = (ReturnCode)NativeMethods.SLFOpenFile((sbyte*)marshal.ToPointer(), (byte)access, &handle);
            Marshal.FreeHGlobal(marshal);

            // fx is overwritten even when the open fails, taking whatever value the call left in
            // handle, which starts at 0; the unmanaged copy of the name has already been freed.
            fx = handle;
            if (rc == ReturnCode.mSLFr_OK)
            {
                mSLFFileInformation info = null;
                // recSize is read here, once per successful open, and it sizes every later record
                // buffer.
                rc = FileInfo(ref info);
                recSize = info.recSize;
            }
            return rc;
        }

        // Creates the file of FileDef: the file, its keys, then finalizes it.
        private unsafe ReturnCode CreateFile()
        {
            IntPtr marshalName = Marshal.StringToHGlobalAnsi(FileDef.name);
            // StringToHGlobalAnsi returns IntPtr.Zero for null, so a missing description is sent
            // as an empty string instead of a null pointer.
            IntPtr marshalDescription = Marshal.StringToHGlobalAnsi(FileDef.description ?? "");
            // The buffer is a fixed 12 bytes, the size of the public key in SLFFileInformation. A
            // longer key is cut to its first 12 bytes, and a shorter one is padded with zeros.
            byte[] publicKey = new byte[12];

            if (FileDef.publicKey != null)
            {
                Array.Copy(FileDef.publicKey, publicKey, Math.Min(FileDef.publicKey.Length, publicKey.Length));
            }

            sbyte* name = (sbyte*)marshalName.ToPointer();
            fixed (byte* key = publicKey)
            {
                applID = OperationId.mSLFCa_SLFCreateFile;
                rc = (ReturnCode)NativeMethods.SLFCreateFile(name, FileDef.recSize, FileDef.encrypted, key,
                    (sbyte*)marshalDescription.ToPointer(), FileDef.fileID);
            }

            // The loop condition stops at the first key that fails, and the keyID each call writes
            // is not kept.
            for (int i = 0; i < FileDef.numKeys && rc == ReturnCode.mSLFr_OK; i++)
            {
                ushort keyID;
                applID = OperationId.mSLFCa_SLFCreateKey;
                rc = (ReturnCode)NativeMethods.SLFCreateKey(name, (byte)FileDef.keys[i].keyType,
                    FileDef.keys[i].keyOffset, FileDef.keys[i].keySize, &keyID);
            }

            if (rc == ReturnCode.mSLFr_OK)
            {
                applID = OperationId.mSLFCa_SLFFinalizeCreate;
                rc = (ReturnCode)NativeMethods.SLFFinalizeCreate(name);
            }

            // The name pointer stays allocated through the key and finalize calls, which reuse it,
            // and both strings are freed whichever step failed.
            Marshal.FreeHGlobal(marshalName);
            Marshal.FreeHGlobal(marshalDescription);
            return rc;
        }

        public ReturnCode FileInfo(ref mSLFFileInformation fileInfo)
        {
            SLFFileInformation info = new SLFFileInformation();

            mutex.WaitOne();

            applID = OperationId.mSLFCa_SLFFileInfo;
            rc = (ReturnCode)NativeMethods.SLFFileInfo(fx, ref info);
            fileInfo = new mSLFFileInformation(info);

            mutex.ReleaseMutex();

            return rc;
        }

        public ReturnCode KeyInfo(ushort key, ref mSLFKeyInformation keyInfo)
        {
            SLFKeyInformation info = new SLFKeyInformation();

            mutex.WaitOne();

            applID = OperationId.mSLFCa_SLFKeyInfo;
            rc = (ReturnCode)NativeMethods.SLFKeyInfo(fx, key, ref info);
            keyInfo = new mSLFKeyInformation(info);

            mutex.ReleaseMutex();

            return rc;
        }

        // Reads the current record.
        public unsafe ReturnCode Read(ref byte[] rec)
        {
            mutex.WaitOne();

            // RecordBuffer may hand back a new array, which the ref parameter passes on to the
            // caller; fixed pins that array for the native write.
            rec = RecordBuffer(rec);
            fixed (byte* buffer = rec)
            {
                applID = OperationId.mSLFCa_SLFReadRec;
                rc = (ReturnCode)NativeMethods.SLFReadRec(fx, buffer);
            }

            mutex.ReleaseMutex();

            return rc;
        }

        // Reads the record whose first key equals keyValue.
        public unsafe ReturnCode ReadEQ(ref byte[] keyValue, ref byte[] rec)
        {
            mutex.WaitOne();

            rec = RecordBuffer(rec);
            fixed (byte* key = keyValue, buffer = rec)
            {
                applID = OperationId.mSLFCa_SLFReadRecEQ;
                rc = (ReturnCode)NativeMethods.SLFReadRecEQ(fx, 0, key, buffer);
            }

            mutex.ReleaseMutex();

            return rc;
        }

        // Reads the record with the lowest value of the key.
        public unsafe ReturnCode ReadLO(ushort key, ref byte[] rec)
        {
            mutex.WaitOne();

            rec = RecordBuffer(rec);
            fixed (byte* buffer = rec)
            {
                applID = OperationId.mSLFCa_SLFReadRecLO;
                rc = (ReturnCode)NativeMethods.SLFReadRecLO(fx, key, buffer);
            }

            mutex.ReleaseMutex();

            return rc;
        }

        // Reads the record after the current one in the order of the key.
        public unsafe ReturnCode ReadNX(ushort key, ref byte[] rec)
        {
            mutex.WaitOne();

            rec = RecordBuffer(rec);
            fixed (byte* buffer = rec)
            {
                applID = OperationId.mSLFCa_SLFReadRecNX;
                rc = (ReturnCode)NativeMethods.SLFReadRecNX(fx, key, buffer);
            }

            mutex.ReleaseMutex();

            return rc;
        }

        public ReturnCode ReadNX(ref byte[] rec)
        {
            return ReadNX(0, ref rec);
        }

        public unsafe ReturnCode CreateRec(byte[] rec)
        {
            mutex.WaitOne();

            // The copy, not the caller's array, is pinned and handed over, so the native side
            // always receives exactly recSize bytes and rec is left untouched.
            fixed (byte* buffer = CopyRecord(rec))
            {
                applID = OperationId.mSLFCa_SLFCreateRec;
                rc = (ReturnCode)NativeMethods.SLFCreateRec(fx, buffer);
            }

            mutex.ReleaseMutex();

            return rc;
        }

        // Rewrites the current record.
        public unsafe ReturnCode UpdateRec(byte[] rec)
        {
            mutex.WaitOne();

            fixed (byte* buffer = CopyRecord(rec))
            {
                applID = OperationId.mSLFCa_SLFUpdateRec;
                rc = (ReturnCode)NativeMethods.SLFUpdateRec(fx, buffer);
            }

            mutex.ReleaseMutex();

            return rc;
        }

        private byte[] RecordBuffer(byte[] rec)
        {
            // The caller's array is reused only when its length is exactly recSize. With recSize
            // 64, a 64-byte array comes back as it is, while null or a 32-byte array is replaced
            // by a new zeroed 64-byte array.
            return (rec != null && rec.Length == recSize) ? rec : new byte[recSize];
        }

        // The record padded or cut to the file's record size.
        private byte[] CopyRecord(byte[] rec)
        {
            // With recSize 64, a 70-byte record is cut to its first 64 bytes, and a 10-byte record
            // is followed by 54 zero bytes.
            byte[] buffer = new byte[recSize];
            Array.Copy(rec, buffer, Math.Min(rec.Length, recSize));
            return buffer;
        }
    }
}
