/*
 * Declares the native SLF file library's entry points as unsafe stubs. File names and descriptions
 * go as pointers to ANSI bytes the caller has already marshalled, and records, keys and public
 * keys go as raw byte pointers pinned for each call. An open file is then named by the ushort
 * handle SLFOpenFile writes through its last pointer, and the record calls work from that handle
 * and a key number. Each stub returns a byte status that the managed side casts to ReturnCode.
 */
using System;
using System.Runtime.InteropServices;

namespace ManagedSLF
{
    /// <summary>
    /// The entry points of the native SLF file library HSSLF32. Each returns a ReturnCode value.
    /// File names are ANSI strings; record buffers hold the file's record size.
    /// </summary>
    internal static unsafe class NativeMethods
    {
        private const string HSSLF = "HSSLF32.dll";

        [DllImport(HSSLF)] public static extern byte SLFBeginSession();
        [DllImport(HSSLF)] public static extern byte SLFEndSession();
        [DllImport(HSSLF)] public static extern byte SLFAbortSession();

        [DllImport(HSSLF)] public static extern byte SLFCreateFile(sbyte* fileName, ushort recSize, byte encrypted, byte* publicKey, sbyte* name, ushort fileID);
        [DllImport(HSSLF)] public static extern byte SLFCreateKey(sbyte* fileName, byte keyType, ushort keyOffset, ushort keySize, ushort* keyID);
        [DllImport(HSSLF)] public static extern byte SLFFinalizeCreate(sbyte* fileName);
        [DllImport(HSSLF)] public static extern byte SLFOpenFile(sbyte* fileName, byte access, ushort* fx);
        [DllImport(HSSLF)] public static extern byte SLFCloseFile(ushort fx);
        [DllImport(HSSLF)] public static extern byte SLFDeleteFile(sbyte* fileName);

        /// <summary>
        /// The struct is passed by ref, so it marshals in both directions, its 12-byte array and
        /// 41-char string included.
        /// </summary>
        [DllImport(HSSLF)] public static extern byte SLFFileInfo(ushort fx, ref SLFFileInformation info);
        [DllImport(HSSLF)] public static extern byte SLFKeyInfo(ushort fx, ushort key, ref SLFKeyInformation info);
        [DllImport(HSSLF)] public static extern byte SLFSetFileID(ushort fx, ushort fileID);
        [DllImport(HSSLF)] public static extern byte SLFSetFileName(ushort fx, sbyte* name);
        [DllImport(HSSLF)] public static extern byte SLFSetSafeWrites(ushort fx, byte safe);

        [DllImport(HSSLF)] public static extern byte SLFCreateRec(ushort fx, byte* rec);
        [DllImport(HSSLF)] public static extern byte SLFUpdateRec(ushort fx, byte* rec);
        [DllImport(HSSLF)] public static extern byte SLFDeleteRec(ushort fx);
        [DllImport(HSSLF)] public static extern byte SLFReadRec(ushort fx, byte* rec);
        /// <summary>
        /// Only the key number and a pointer to the key value are passed, with no value length.
        /// </summary>
        [DllImport(HSSLF)] public static extern byte SLFReadRecEQ(ushort fx, ushort key, byte* keyValue, byte* rec);
        [DllImport(HSSLF)] public static extern byte SLFReadRecLO(ushort fx, ushort key, byte* rec);
        [DllImport(HSSLF)] public static extern byte SLFReadRecNX(ushort fx, ushort key, byte* rec);
    }
}
