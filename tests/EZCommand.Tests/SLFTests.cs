/*
 * Tests the managed SLF record files and the clsSLF wrapper, each test in its own temporary
 * folder. The language test writes fixed-size records through SLFFile with a two-byte numeric key,
 * then reads them through clsSLF by key and as a pipe-joined list. It also loads and disposes that
 * file many times in a row. The ticket test writes records across two openings, reads them back in
 * order and checks that clsSLF refuses the file as a language file.
 */
using System;
using System.IO;
using System.Text;
using ManagedSLF;
using SLF;
using Xunit;

namespace EZCommand.Tests
{
    public class SLFTests : IDisposable
    {
        /// <summary>
        /// xUnit makes a new instance for each test, so each test gets a fresh folder that Dispose
        /// removes with everything in it.
        /// </summary>
        private readonly string _folder = Path.Combine(Path.GetTempPath(), "slf" + Guid.NewGuid().ToString("N"));

        public SLFTests() { Directory.CreateDirectory(_folder); }

        public void Dispose() { Directory.Delete(_folder, true); }

        // A language file record: ID, data, then the text in 256 characters.
        private static byte[] LanguageRecord(ushort id, uint data, string text)
        {
            // 262 = 2 (ID) + 4 (data) + 256 (text), matching the record length given to
            // SLFFileDefinition; unused text bytes stay zero, and text over 256 bytes would make
            // CopyTo throw.
            byte[] rec = new byte[262];
            BitConverter.GetBytes(id).CopyTo(rec, 0);
            BitConverter.GetBytes(data).CopyTo(rec, 2);
            Encoding.ASCII.GetBytes(text).CopyTo(rec, 6);
            return rec;
        }

        [Fact]
        public void LanguageFileGivesTextsByKeyAndListsInKeyOrder()
        {
            string path = Path.Combine(_folder, "Language.slf");
            // The only key is the ushort ID: an unsigned integer at offset 0, two bytes long.
            var keys = new[] { new SLFKeyDefinition(KeyType.mSLFk_UInteger, 0, 2) };
            using (var file = new SLFFile(new SLFFileDefinition(path, 262, 1, keys, 0, null, null,
                "LCR Fields: English", 284, FileStartup.mSLF_FILE_CREATE)))
            {
                // Written out of key order; the title's count is its low 16 bits. 266 (bytes 0A 01)
                // comes after 13 only when keys are compared as numbers.
                file.CreateRec(LanguageRecord(12, 0, "Medium"));
                // 0x00020003 & 0xFFFF = 3, so the list for key 10 takes the next three keys, 11,
                // 12 and 13, giving Low|Medium|High, while 266 is left out.
                file.CreateRec(LanguageRecord(10, 0x00020003, "Level"));
                file.CreateRec(LanguageRecord(13, 0, "High"));
                file.CreateRec(LanguageRecord(11, 0, "Low"));
                file.CreateRec(LanguageRecord(266, 0, "Other"));
            }

            var language = new clsSLF();
            Assert.True(language.LoadLanguageFile(path));
            string text = null, list = null;
            Assert.True(language.ReadIndexFromFile(ref text, 12));
            Assert.Equal("Medium", text);
            Assert.True(language.LoadComboList(ref list, 10));
            Assert.Equal("Low|Medium|High", list);
            // A missing key gives false and sets the text to "", not to the earlier "Medium".
            Assert.False(language.ReadIndexFromFile(ref text, 14));
            Assert.Equal("", text);
            language.Dispose();

            // Each group box of a tab loads and disposes it again (clsFields), more often than
            // the library has file handles.
            for (int i = 0; i < 64; i++)
            {
                language = new clsSLF();
                Assert.True(language.LoadLanguageFile(path));
                language.Dispose();
            }
        }

        [Fact]
        public void TicketFileKeepsItsRecordsWhenOpenedAgain()
        {
            string path = Path.Combine(_folder, "ticket.tkt");
            var tickets = new clsSLF();
            SLFFile file = tickets.OpenSLFFile(path);
            Assert.True(tickets.WriteRecordToFile(file, new clsSLF.LCPFSTicketRecord { shtLine_LineOrdinal = 2, intFieldID = 20 }));
            // Ordinal 2 is written before ordinal 1, so the ordered read below shows records come
            // back in ascending order, not write order.
            Assert.True(tickets.WriteRecordToFile(file, new clsSLF.LCPFSTicketRecord { shtLine_LineOrdinal = 1, intFieldID = 10 }));
            Assert.True(tickets.CloseSLFFile(file));

            // Reopening must keep the first two records; the third is added to them.
            file = tickets.OpenSLFFile(path);
            Assert.True(tickets.WriteRecordToFile(file, new clsSLF.LCPFSTicketRecord { shtLine_LineOrdinal = 3, intFieldID = 30 }));
            byte[] rec = null;
            ReturnCode rc = file.ReadLO(0, ref rec);
            // ReadLO(0) starts at the lowest record, and ReadNX runs after each pass, including
            // the third, so rc then holds the end-of-file result checked below.
            for (ushort ordinal = 1; ordinal <= 3; ordinal++, rc = file.ReadNX(ref rec))
            {
                Assert.Equal(ReturnCode.mSLFr_OK, rc);
                var ticket = (clsSLF.LCPFSTicketRecord)SLFFile.DeSerialize(ref rec, typeof(clsSLF.LCPFSTicketRecord));
                Assert.Equal(ordinal, ticket.shtLine_LineOrdinal);
                Assert.Equal(ordinal * 10, ticket.intFieldID);
            }
            Assert.Equal(ReturnCode.mSLFr_EndOfFile, rc);
            tickets.CloseSLFFile(file);

            // Its records are not language records, so it is refused as a language file.
            Assert.False(new clsSLF().LoadLanguageFile(path));
        }
    }
}
