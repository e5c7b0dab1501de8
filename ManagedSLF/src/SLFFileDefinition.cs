using System;
using System.Runtime.InteropServices;

namespace ManagedSLF
{
    /// <summary>
    /// What a new SLF file is made of: its record size, keys, file ID and name. startup says what
    /// SLFFile does with it: open the file, create it when missing, or create it anew.
    /// </summary>
    public class SLFFileDefinition
    {
        public string name;
        public ushort recSize;
        public ushort numKeys;
        public SLFKeyDefinition[] keys;
        public byte encrypted;
        public byte[] publicKey;
        public byte[] privateKey;
        public string description;
        public ushort fileID;
        public FileStartup startup;

        public SLFFileDefinition(string name, ushort recSize, ushort numKeys, SLFKeyDefinition[] keys,
            byte encrypted, byte[] publicKey, byte[] privateKey, string description, ushort fileID,
            FileStartup startup)
        {
            this.name = name;
            this.recSize = recSize;
            this.numKeys = numKeys;
            this.keys = keys;
            this.encrypted = encrypted;
            this.publicKey = publicKey;
            this.privateKey = privateKey;
            this.description = description;
            this.fileID = fileID;
            this.startup = startup;
        }

        public SLFFileDefinition(SLFFileDefinition FileDef)
            : this(FileDef.name, FileDef.recSize, FileDef.numKeys, FileDef.keys, FileDef.encrypted,
                   FileDef.publicKey, FileDef.privateKey, FileDef.description, FileDef.fileID,
                   FileDef.startup)
        {
        }
    }

    public class SLFKeyDefinition
    {
        public KeyType keyType;
        public ushort keyOffset;
        public ushort keySize;

        public SLFKeyDefinition(KeyType keyType, ushort keyOffset, ushort keySize)
        {
            this.keyType = keyType;
            this.keyOffset = keyOffset;
            this.keySize = keySize;
        }
    }

    /// <summary>
    /// The file information as HSSLF32 fills it in.
    /// </summary>
    [StructLayout(LayoutKind.Sequential, Pack = 1, CharSet = CharSet.Ansi)]
    public struct SLFFileInformation
    {
        public ushort version;
        public int totalRecords;
        public int numRecords;
        public ushort fileID;
        public ushort numKeys;
        public ushort recSize;
        public short fileType;
        public byte encrypted;
        [MarshalAs(UnmanagedType.ByValArray, SizeConst = 12)]
        public byte[] publicKey;
        [MarshalAs(UnmanagedType.ByValTStr, SizeConst = 41)]
        public string name;
    }

    /// <summary>
    /// One key's definition as HSSLF32 fills it in.
    /// </summary>
    [StructLayout(LayoutKind.Sequential, Pack = 1)]
    public struct SLFKeyInformation
    {
        public ushort keyOffset;
        public ushort keySize;
        public byte keyType;
    }
}
