/*
 * Exercises the flash tab's two loaders, the uclOldLoader wizard and uclNewLoader, plus frmMain's
 * LCRII++ tab, each against a bootloader process started per test on a fresh port path. Board
 * starts the process, waits for its link, points the serial settings in the registry at its port,
 * and exposes the flash it keeps in a state file. The tests build Intel HEX and S-record files
 * from byte images, click the controls' buttons, and compare the flash read back with the images
 * and the status texts collected in _status. Modal questions raised inside those clicks are
 * answered by a timer that each test instance starts and Dispose stops.
 */
using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.IO;
using System.Linq;
using System.Text;
using System.Windows.Forms;
using Microsoft.Win32;
using NewLoader;
using OldLoader;
using Xunit;

namespace EZCommand.Tests
{
    // The flash tab's loaders driven as a user drives them, flashing the board's bootloader stand-in
    // (stubs/bootloader) on a pseudo-terminal named by the link settings, with files the tests make.
    public class LoaderFlashTests : IDisposable, IClassFixture<StoredSettings>
    {
        /// <summary>
        /// Status texts from the loader's UpdateStatus; the new loader also adds
        /// "CommunicationFailed" here, so tests can assert the full order of events.
        /// </summary>
        private readonly List<string> _status = new List<string>();
        /// <summary>
        /// A Windows Forms timer, so its Tick still runs on the UI thread while a modal dialog's
        /// message loop is open inside a button click.
        /// </summary>
        private readonly Timer _answerer;

        public LoaderFlashTests()
        {
            _answerer = AnswerDialogs();
        }

        public void Dispose()
        {
            _answerer.Dispose();
        }

        /// <summary>
        /// Searches all descendants and takes the first match; an absent name throws from the [0]
        /// index.
        /// </summary>
        private static T Find<T>(Control parent, string name) where T : Control
        {
            return (T)parent.Controls.Find(name, true)[0];
        }

        // The board: its flash (256 KiB, erased FF) is kept in a file the test reads back.
        private sealed class Board : IDisposable
        {
            /// <summary>
            /// Each Board runs the bootloader on a port path of its own, so boards started in
            /// sequence never share one.
            /// </summary>
            private readonly Process _process;
            public readonly string State = Path.GetTempFileName();

            public Board(string options = "")
            {
                string port = Path.Combine(Path.GetTempPath(), "ttyLCR-" + Guid.NewGuid().ToString("N"));
                string dir = Path.GetDirectoryName(typeof(Board).Assembly.Location);
                _process = Process.Start(new ProcessStartInfo(Path.Combine(dir, "bootloader"), port + " " + State + " " + options)
                                         { UseShellExecute = false, RedirectStandardError = true });
                // ReadLine blocks until the process reports the link, so the port exists before
                // the registry points the program at it.
                _process.StandardError.ReadLine();   // the link is made
                using (RegistryKey key = Registry.CurrentUser.CreateSubKey(@"Software\MiveRix\LCP"))
                    key.SetValue("IPConfig", 0);
                using (RegistryKey key = Registry.CurrentUser.CreateSubKey(@"Software\MiveRix\LCR\Environment"))
                {
                    key.SetValue("PortName", port);
                    key.SetValue("Baud", 19200);
                    // Unlike LCRCommTests, the settings here also set TxEnable to 0 and name the
                    // board's port path instead of COM1.
                    key.SetValue("TxEnable", 0);
                }
            }

            /// <summary>
            /// Read from the state file on each access, so it reflects what the board holds at that
            /// moment.
            /// </summary>
            public byte[] Flash { get { return File.ReadAllBytes(State); } }

            public void Dispose()
            {
                // Kill and WaitForExit come before Delete, so the process has let go of the state
                // file before it is removed.
                _process.Kill();
                _process.WaitForExit();
                File.Delete(State);
            }
        }

        /// <summary>
        /// Each file gets its own new directory, so it keeps the given name (e.g. "English.lng")
        /// without clashing with another test's file.
        /// </summary>
        private static string TempFile(string name, IEnumerable<string> lines)
        {
            string dir = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"));
            Directory.CreateDirectory(dir);
            File.WriteAllLines(Path.Combine(dir, name), lines);
            return Path.Combine(dir, name);
        }

        // Intel HEX: 16-byte data records of the image's programmed (not FF) lines, then the end record.
        private static string HexFile(string name, byte[] image, int from, int to)
        {
            // Only two address bytes are written per record, so the range must lie below 0x10000;
            // e.g. the line at 0x0100 starts with 10 01 00 00.
            var lines = new List<string>();
            for (int a = from; a < to; a += 16)
                if (image.Skip(a).Take(16).Any(b => b != 0xFF))
                    lines.Add(Record(":", new[] { (byte)16, (byte)(a >> 8), (byte)a, (byte)0 }.Concat(image.Skip(a).Take(16)), s => -s));
            // Its checksum follows the same rule as the data lines: the sum 0x01, negated and cut
            // to a byte, gives FF.
            lines.Add(":00000001FF");
            return TempFile(name, lines);
        }

        // Motorola S-records (S2, 24-bit addresses).
        private static string S19File(string name, byte[] image, int from, int to)
        {
            // Unlike HexFile, every 32-byte block in the range is written, erased or not; 36
            // counts 3 address bytes, 32 data bytes and the checksum.
            var lines = new List<string> { "S0030000FC" };
            for (int a = from; a < to; a += 32)
                lines.Add(Record("S2", new[] { (byte)36, (byte)(a >> 16), (byte)(a >> 8), (byte)a }.Concat(image.Skip(a).Take(32)), s => ~s));
            // The S0 and S8 lines fit the one's-complement rule: 03+00+00 gives FC, 04+00+00+00
            // gives FB.
            lines.Add("S804000000FB");
            return TempFile(name, lines);
        }

        /// <summary>
        /// The checksum covers every byte after the start text, count included; check gets the
        /// plain sum and its result is cut to one byte.
        /// </summary>
        private static string Record(string start, IEnumerable<byte> bytes, Func<int, int> check)
        {
            var b = bytes.ToArray();
            return start + string.Concat(b.Select(x => x.ToString("X2"))) + ((byte)check(b.Sum(x => x))).ToString("X2");
        }

        private static byte[] Erased(int size)
        {
            return Enumerable.Repeat((byte)0xFF, size).ToArray();
        }

        // LCRII++ main board firmware: application 0x2000-0x3FFF, its end at 0x2004, the board name at 0x22D8.
        private static byte[] Firmware()
        {
            byte[] image = Erased(0x40000);
            for (int a = 0x2008; a < 0x4000; a++) image[a] = (byte)(a & 0x7F);
            // Bytes 0x2000-0x2003 stay zero in the image; LcrPlusPlusTabFlashesFirmware expects
            // the flash to hold something else there.
            new byte[] { 0, 0, 0, 0, 0, 0, 0x40, 0 }.CopyTo(image, 0x2000);
            Encoding.ASCII.GetBytes("LCRII++ MAIN BOARD").CopyTo(image, 0x22D8);
            return image;
        }

        // The modal questions and messages raised, answered as the user would: OK, and Yes to
        // replacing a file.
        private Timer AnswerDialogs()
        {
            var timer = new Timer { Interval = 100 };
            timer.Tick += (s, e) =>
            {
                // ToArray takes a copy of the open forms, since clicking or closing a dialog
                // changes Application.OpenForms while it is being walked.
                foreach (Form dialog in Application.OpenForms.Cast<Form>().ToArray())
                {
                    if (!dialog.Visible)
                        continue;
                    if (dialog is TRSDialogs.MemoryBox)
                    {
                        // A MemoryBox's buttons are looked for in its second child control, and
                        // only the one reading "Yes" is clicked.
                        foreach (Button b in dialog.Controls[1].Controls)
                            if (b.Text == "Yes") b.PerformClick();
                    }
                    else if (dialog.GetType().Name == "MessageBoxForm")
                    {
                        // Other message boxes are recognised by type name and closed, which is how
                        // the OK answer is given.
                        dialog.Close();
                    }
                }
            };
            timer.Start();
            return timer;
        }

        // The legacy firmware and ticket files to flash (null: unchecked); the loader restores the last run's.
        private static void Choose(uclNewLoader loader, string firmware, string ticket)
        {
            Find<CheckBox>(loader, "chkEnableFirmware").Checked = firmware != null;
            Find<TextBox>(loader, "txtFlashFirmware").Text = firmware ?? "";
            Find<CheckBox>(loader, "chkEnableTicket").Checked = ticket != null;
            Find<TextBox>(loader, "txtFlashTicket").Text = ticket ?? "";
        }

        private uclNewLoader NewLoaderOnForm(Form form)
        {
            // The shared LCRComm is replaced before each loader is built, so nothing set on the
            // object an earlier test used carries over.
            SystemFrameworkCS.clsVariablesCS._clsLCRComm = new LCRComm.LCRComm();
            var loader = new uclNewLoader();
            loader.UpdateStatus += (text, wait, bar, error) => { lock (_status) _status.Add(text); };
            loader.CommunicationFailed += () => _status.Add("CommunicationFailed");
            form.Controls.Add(loader);
            form.Show();
            // Activate is called only after the form is shown, as a user reaches the tab.
            loader.Activate();
            return loader;
        }

        private uclOldLoader OldLoaderOnForm(Form form)
        {
            SystemFrameworkCS.clsVariablesCS._clsLCRComm = new LCRComm.LCRComm();
            var wizard = new uclOldLoader();
            // Unlike the new loader, this wizard gets no CommunicationFailed handler, and its
            // texts are added without a lock.
            wizard.UpdateStatus += (text, wait, bar, error) => _status.Add(text);
            form.Controls.Add(wizard);
            form.Show();
            wizard.Activate();
            return wizard;
        }

        [Fact]
        public void WizardConnectsAndLoadsWithAndWithoutErase()
        {
            byte[] image = Erased(0x10000);
            for (int a = 0x100; a < 0x140; a++) image[a] = (byte)a;
            // Four HEX lines (0x100-0x130); the bytes there are 0x00-0x3F, each address's low
            // byte.
            string first = HexFile("LCR2.hex", image, 0, 0x10000);
            image = Erased(0x10000);
            image[0x8000] = 0x5A;
            // A single line holding 0x5A at 0x8000.
            string second = HexFile("EXTRA.hex", image, 0, 0x10000);

            // an LCR II (813902) board, whose loader runs at 57600: 115200 gets no prompt
            using (var board = new Board("-b 57600"))
            using (var form = new Form())
            {
                var wizard = OldLoaderOnForm(form);
                var next = Find<Button>(wizard, "btnNext");
                var page = Find<WebBrowser>(wizard, "wbrOldLoader");

                next.PerformClick();
                Assert.StartsWith("The LCR's loader answered.", page.Document.Body.InnerHtml);
                Find<TextBox>(wizard, "txtFileToFlash").Text = first;
                next.PerformClick();
                Assert.Contains("LCR update successful", _status);
                Assert.StartsWith("The firmware is loaded.", page.Document.Body.InnerHtml);
                Find<TextBox>(wizard, "txtFileToFlash").Text = second;
                next.PerformClick();

                byte[] flash = board.Flash;
                // The first file's bytes are still in place after the second file is loaded.
                Assert.Equal(Enumerable.Range(0x100, 0x40).Select(a => (byte)a), flash.Skip(0x100).Take(0x40));
                Assert.Equal(0x5A, flash[0x8000]);
                // Each of the two loads reported success once.
                Assert.Equal(2, _status.Count(s => s == "LCR update successful"));
                Assert.StartsWith("The file is loaded.", page.Document.Body.InnerHtml);
            }
        }

        [Fact]
        public void FlashNewConnectsTheNextBoardAtItsOwnSpeed()
        {
            byte[] image = Erased(0x10000);
            image[0x300] = 0x33;
            string file = HexFile("LCR.hex", image, 0, 0x10000);

            using (var form = new Form())
            {
                var wizard = OldLoaderOnForm(form);
                var next = Find<Button>(wizard, "btnNext");

                // an LCR (81547-1) board at 115200, then an LCR II at 57600 in the same session
                foreach (string options in new[] { "", "-b 57600" })
                    using (var board = new Board(options))
                    {
                        // btnFlashNew starts the wizard over for each board, so the second board's
                        // connect has to find its lower speed on its own.
                        Find<Button>(wizard, "btnFlashNew").PerformClick();
                        next.PerformClick();
                        Find<TextBox>(wizard, "txtFileToFlash").Text = file;
                        next.PerformClick();
                        Assert.Equal(0x33, board.Flash[0x300]);
                    }
                Assert.Equal(2, _status.Count(s => s == "LCR update successful"));
            }
        }

        [Fact]
        public void WizardStopsWhenTheBoardRefusesALine()
        {
            byte[] image = Erased(0x10000);
            image[0x200] = 1;
            string file = HexFile("BAD.hex", image, 0, 0x10000);
            // Every data line's checksum is replaced with 00; the one line at 0x200 should end in
            // FC (0x10+0x02+0x01+15×0xFF = 0xF04, negated and cut to a byte).
            File.WriteAllLines(file, File.ReadAllLines(file).Select(l => l == ":00000001FF" ? l : l.Substring(0, l.Length - 2) + "00"));

            using (new Board())
            using (var form = new Form())
            {
                var wizard = OldLoaderOnForm(form);
                var next = Find<Button>(wizard, "btnNext");
                next.PerformClick();
                Find<TextBox>(wizard, "txtFileToFlash").Text = file;
                next.PerformClick();

                // The board's error text reaches the status with its carriage return still on it.
                Assert.Contains("Loading LCR failed, error = E:CHECKSUM\r", _status);
                // the wizard stays at its download step
                Assert.StartsWith("The LCR's loader answered.", Find<WebBrowser>(wizard, "wbrOldLoader").Document.Body.InnerHtml);
                Assert.True(Find<TextBox>(wizard, "txtFileToFlash").Enabled);
            }
        }

        [Fact]
        public void LcrPlusPlusTabFlashesFirmware()
        {
            string file = S19File("SR00MAIN.s19", Firmware(), 0x2000, 0x4000);
            using (var board = new Board())
            {
                SystemFrameworkCS.clsFunctions.PreparePeristantSetting();
                var main = new frmMain();
                main.Show();
                var flashTabs = Find<TabControl>(main, "tabFlashSoftware");
                Find<TabControl>(main, "tabMain").SelectedTab = Find<TabPage>(main, "tbpFlashSoftware");
                // Moving to page 1 and back makes the choice of page 0 a change, which assigning
                // the page already shown would not be.
                flashTabs.SelectedIndex = 1;
                flashTabs.SelectedIndex = 0;

                var loader = Find<uclNewLoader>(main, "uclLCRLoader1");
                Choose(loader, file, null);
                Find<Button>(loader, "btnFlash").PerformClick();

                // The result is read from the main form's status box, named lblStatus though it is
                // a TextBox.
                Assert.Equal("Programming successful.", Find<TextBox>(main, "lblStatus").Text);
                byte[] flash = board.Flash;
                // 0x1FFC bytes from 0x2004 run up to 0x3FFF, the whole application after its first
                // four bytes.
                Assert.Equal(Firmware().Skip(0x2004).Take(0x1FFC), flash.Skip(0x2004).Take(0x1FFC));
                // the application's CRC, as the board checks it before starting it
                Assert.NotEqual(new byte[] { 0, 0, 0, 0 }, flash.Take(0x2004).Skip(0x2000));
                main.Dispose();
            }
        }

        [Fact]
        public void FirmwareBlockWithOnlyItsLastByteIsFlashedAndAnUnreadableFileStopsTheFlash()
        {
            // the application ends at 0xE000; its second block (0x8000-0xDFFF) holds its last byte only
            byte[] image = Firmware();
            // Bytes 0x2004-0x2007 now read 00 00 E0 00, an end of 0xE000.
            image[0x2006] = 0xE0;
            image[0xDFFF] = 0x5A;
            string file = S19File("SR00MAIN.s19", image, 0x2000, 0xE000);
            using (var board = new Board())
            using (var form = new Form())
            {
                var loader = NewLoaderOnForm(form);
                Choose(loader, file, null);
                var flash = Find<Button>(loader, "btnFlash");
                flash.PerformClick();
                // 0xDFFF is the last byte before that end.
                Assert.Equal(0x5A, board.Flash[0xDFFF]);
                Assert.DoesNotContain("Flash firmware failed", _status);

                Choose(loader, file + ".missing", null);
                flash.PerformClick();
                // The missing file leaves "Flash firmware failed" as the last status text.
                Assert.Equal("Flash firmware failed", _status.Last());
            }
        }

        [Fact]
        public void FirmwareAndTicketImageAreFlashed()
        {
            // a legacy ticket image: address table at 0xF800 (labels, delivery, shift, diagnostic
            // tables), print header, label strings, and the ticket revision at 0xFFF3
            byte[] ticket = Erased(0x10000);
            new byte[] { 0xF8, 0x10, 0xF8, 0x14, 0xF8, 0x20, 0xF8, 0x30, 0x01 }.CopyTo(ticket, 0xF800);
            new byte[] { 0xF8, 0x40, 0xF8, 0x48 }.CopyTo(ticket, 0xF810);
            new byte[] { 1, 2, 3, 0xFF, 0xFF, 0xFF }.CopyTo(ticket, 0xF830);
            Encoding.ASCII.GetBytes("GROSS\0").CopyTo(ticket, 0xF840);
            Encoding.ASCII.GetBytes("NET\0").CopyTo(ticket, 0xF848);
            Encoding.ASCII.GetBytes("REV 1\0").CopyTo(ticket, 0xFFF3);
            // Only 0xF800-0xFFFF goes into the file; erased lines there are left out.
            string ticketFile = HexFile("ST01.hex", ticket, 0xF800, 0x10000);
            string firmwareFile = S19File("84040MAIN.s19", Firmware(), 0x2000, 0x4000);

            using (var board = new Board())
            using (var form = new Form())
            {
                var loader = NewLoaderOnForm(form);
                Choose(loader, firmwareFile, ticketFile);
                Find<Button>(loader, "btnFlash").PerformClick();

                // The firmware and the ticket image each report success once.
                Assert.Equal(2, _status.Count(s => s == "Programming successful."));
                byte[] flash = board.Flash;
                Assert.Equal(0x7F, flash[0x3FFF]);
                // the labels table's first pointer leads to its first label
                int labels = flash[0x3E000] << 24 | flash[0x3E001] << 16 | flash[0x3E002] << 8 | flash[0x3E003];
                int label = flash[labels] << 24 | flash[labels + 1] << 16 | flash[labels + 2] << 8 | flash[labels + 3];
                Assert.Equal("GROSS", Encoding.ASCII.GetString(flash, label, 5));
                // The byte that followed the four pointers in the image comes right after four
                // four-byte pointers here.
                Assert.Equal(0x01, flash[0x3E010]);
                Assert.Equal("REV 1", Encoding.ASCII.GetString(flash, 0x3FFF5, 5));
            }
        }

        [Fact]
        public void SlfFilesAreUploadedAndOnePresentIsReplaced()
        {
            string dir = Path.GetDirectoryName(typeof(uclNewLoader).Assembly.Location);
            string config = Path.Combine(dir, "EZCommandFileConfiguration.xml");
            // The shipped configuration text is kept so the finally block can write it back,
            // whatever the flashes did to the file.
            string shipped = File.ReadAllText(config);
            string file = TempFile("English.lng", new string[0]);
            // The test's own copy of English.lng, placed in a fresh directory under its usual
            // name.
            File.Copy(Path.Combine(dir, "English.lng"), file, true);
            // a register of its own (stubs/lcp), on node 250
            Environment.SetEnvironmentVariable("LCP_STATE", Path.Combine(Path.GetTempPath(), "lcr600-flash-" + Guid.NewGuid() + ".state"));

            using (new Board())
            using (var form = new Form())
            {
                try
                {
                    var loader = NewLoaderOnForm(form);
                    Choose(loader, null, null);
                    var grid = Find<DataGridView>(loader, "dgwNewLoader");
                    // The first row of the grid is checked in column 1, and column 2 gets the path
                    // of the file to upload.
                    grid.Rows[0].Cells[1].Value = true;
                    grid.Rows[0].Cells[2].Value = file;
                    var flash = Find<Button>(loader, "btnFlash");
                    flash.PerformClick();
                    Assert.Equal("English.lng written to LCR successfully.", _status.Last());
                    // The status list is cleared, so the second flash's texts can be compared as
                    // an exact sequence.
                    _status.Clear();
                    flash.PerformClick();

                    // the second time the file is there: replaced on the answer Yes
                    Assert.Equal(new[] { "Deleting English.lng file...", "Writing English.lng file...",
                                         "English.lng written to LCR successfully." }, _status);
                }
                finally
                {
                    File.WriteAllText(config, shipped);
                }
            }
        }

        [Fact]
        public void FlashingStopsWhenTheBootloaderAnswersWrong()
        {
            string file = S19File("SR00MAIN.s19", Firmware(), 0x2000, 0x4000);
            // The -x option is passed to the bootloader for this test.
            using (var board = new Board("-x"))
            using (var form = new Form())
            {
                var loader = NewLoaderOnForm(form);
                Choose(loader, file, null);
                Find<Button>(loader, "btnFlash").PerformClick();

                // The exact order: connect attempt, the unrecognised answer, the failure event,
                // then the loader's own two messages.
                Assert.Equal(new[] { "Connecting to LCR, please wait...", "Unrecognized response from the LCR", "CommunicationFailed",
                                     "No LCR Connected", "Flash firmware failed" }, _status);
                // All 0x40000 bytes are still FF, so nothing was written before the flash stopped.
                Assert.Equal(Erased(0x40000), board.Flash);
            }
        }
    }
}
