/*
 * Builds a binary language file from a tab-separated text source. Each usable line becomes one
 * fixed-size record, and every record is written to a temporary ".new" file beside the target.
 * Only after all records are written and the file is closed does the temporary file replace the
 * target. If a record write fails, the program returns 1 and the target is left untouched.
 */
using System;
using System.IO;
using System.Runtime.InteropServices;
using ManagedSLF;

namespace MakeLanguageFile
{
    /// <summary>
    /// Writes a language file: one record per line of the text source ("ID TAB data TAB text"),
    /// keyed on the ID (offset 0, 2 bytes, duplicates allowed), as clsSLF.LoadLanguageFile reads it.
    /// Usage: MakeLanguageFile source.txt English.lng
    /// </summary>
    static class Program
    {
        /// <summary>
        /// Pack = 1 removes padding, so ID sits at offset 0 with its 2 bytes, which matches the key
        /// definition below.
        /// </summary>
        [StructLayout(LayoutKind.Sequential, Pack = 1)]
        private struct LanguageRecord
        {
            public ushort ID;
            public uint data;
            /// <summary>
            /// With the default ANSI marshaling, SizeConst 256 gives 256 bytes, so Marshal.SizeOf
            /// gives 2 + 4 + 256 = 262.
            /// </summary>
            [MarshalAs(UnmanagedType.ByValTStr, SizeConst = 256)]
            public string text;
        }

        static int Main(string[] args)
        {
            string strTarget = Path.GetFullPath(args[1]);
            string strTemporary = strTarget + ".new";
            SLFKeyDefinition[] keys = { new SLFKeyDefinition(KeyType.mSLFk_UInteger | KeyType.mSLFk_Duplicates, 0, 2) };

            // Clears a leftover temporary file so the create starts from an empty file.
            if (File.Exists(strTemporary)) File.Delete(strTemporary);
            using (SLFFile slfFile = new SLFFile(new SLFFileDefinition(strTemporary, (ushort)Marshal.SizeOf(typeof(LanguageRecord)), 1, keys, 0,
                new byte[12], null, "LCR Fields: English", 284, FileStartup.mSLF_FILE_CREATE)))
            {
                foreach (string strLine in File.ReadAllLines(args[0]))
                {
                    // Only a "#" in the first column marks a comment; an indented "#" line is
                    // parsed as a record.
                    if (strLine.Trim() == "" || strLine.StartsWith("#")) continue;

                    // A line with fewer than three tab-separated parts, or a non-numeric ID or
                    // data, throws here and ends the program uncaught.
                    string[] strParts = strLine.Split('\t');
                    LanguageRecord record;
                    record.ID = Convert.ToUInt16(strParts[0]);
                    record.data = Convert.ToUInt32(strParts[1]);
                    record.text = strParts[2];

                    ReturnCode rc = slfFile.CreateRec(SLFFile.Serialize(record));
                    if (rc != ReturnCode.mSLFr_OK)
                    {
                        Console.Error.WriteLine("MakeLanguageFile: record " + strParts[0] + ": " + rc);
                        return 1;
                    }
                }
                slfFile.Close();
            }

            // File.Move throws if the destination exists, so the old target is removed first.
            if (File.Exists(strTarget)) File.Delete(strTarget);
            File.Move(strTemporary, strTarget);
            return 0;
        }
    }
}
