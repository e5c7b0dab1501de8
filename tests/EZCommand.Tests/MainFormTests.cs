using System;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;
using Microsoft.Win32;
using SystemFrameworkCS;
using Xunit;
using LCL = LCRComm.clsLCPAPI;

namespace EZCommand.Tests
{
    // The main window as a user drives it, on the LCR stand-in reached over the serial link that
    // Setup Communication leaves in the registry; each test class has a register of its own.
    internal static class Ez
    {
        public static T Find<T>(Control parent, string name) where T : Control
        {
            return (T)parent.Controls.Find(name, true)[0];
        }

        public static object Call(object target, string method, params object[] args)
        {
            return target.GetType().GetMethod(method, BindingFlags.Instance | BindingFlags.Public | BindingFlags.NonPublic).Invoke(target, args);
        }

        public static LCRComm.LCRComm Lcr { get { return clsVariablesCS._clsLCRComm; } }

        // the window the test opened, closed by its class's Dispose if the test stopped before closing it
        public static frmMain Opened;

        public static frmMain Open(string strState)
        {
            Environment.SetEnvironmentVariable("LCP_STATE", Path.Combine(Path.GetTempPath(), strState + "-" + Guid.NewGuid() + ".state"));
            using (RegistryKey key = Registry.CurrentUser.CreateSubKey(@"Software\MiveRix\LCP"))
                key.SetValue("IPConfig", 0);
            using (RegistryKey key = Registry.CurrentUser.CreateSubKey(@"Software\MiveRix\LCR\Environment"))
            {
                key.SetValue("PortName", "COM1");
                key.SetValue("Baud", 19200);
            }
            clsFunctions.PreparePeristantSetting();
            var main = Opened = new frmMain();
            main.Show();
            Application.DoEvents();
            return main;
        }

        public static void Connect(frmMain main, int intNode = 250)
        {
            Find<TextBox>(main, "txtLCRNode").Text = intNode.ToString();
            Find<Button>(main, "btnLCRConnect").PerformClick();
            Application.DoEvents();
        }

        public static void Close(frmMain main)
        {
            if (main == null || main.IsDisposed) return;
            Lcr.LCRDisconnect(Lcr.Node);
            main.Dispose();
        }

        // closes the first form of type T the program shows modally, once it is up
        public static Timer CloseWhenShown<T>() where T : Form
        {
            var tmr = new Timer { Interval = 200 };
            tmr.Tick += (s, e) =>
            {
                Form frm = Application.OpenForms.OfType<T>().FirstOrDefault();
                if (frm != null) { tmr.Stop(); frm.Close(); }
            };
            tmr.Start();
            return tmr;
        }

        // answers every message box the program shows with the named button, while it runs
        public static Timer ClickWhenMessageShown(string strButton)
        {
            var tmr = new Timer { Interval = 200 };
            tmr.Tick += (s, e) =>
            {
                foreach (Form f in Application.OpenForms.Cast<Form>().Where(f => f.GetType().Name == "MessageBoxForm").ToArray())
                    ((Button)f.Controls.Cast<Control>().First(b => b.Text == strButton)).PerformClick();
            };
            tmr.Start();
            return tmr;
        }
    }

    public class MainFormTests : IClassFixture<StoredSettings>, IDisposable
    {
        public void Dispose()
        {
            Ez.Close(Ez.Opened);
        }

        private static string Status(frmMain main)
        {
            return Ez.Find<StatusStrip>(main, "sbrMain").Items["sllStatus"].Text;
        }

        [Fact]
        public void ConnectRunStopPrintShiftPrintAndDisconnect()
        {
            frmMain main = Ez.Open("main");
            Ez.Connect(main);
            Assert.Equal("SR600V2.14 Connected (Node 250)", Status(main));
            Assert.True(Ez.Lcr.LCPSetField(LCL.LCR_FIELDS.GROSS_PRESET, "50"));

            Ez.Find<Button>(main, "btnRun").PerformClick();
            Assert.True(Ez.Lcr.RetrieveDeliveryStatus());
            Assert.Equal(0x0408, Ez.Lcr.DeliveryCode & 0x0408);
            Ez.Find<Button>(main, "btnStop").PerformClick();
            Assert.True(Ez.Lcr.RetrieveDeliveryStatus());
            Assert.Equal(0x0400, Ez.Lcr.DeliveryCode & 0x0408);
            Ez.Find<Button>(main, "btnPrint").PerformClick();
            Assert.True(Ez.Lcr.RetrieveDeliveryStatus());
            Assert.Equal(0, Ez.Lcr.DeliveryCode & 0x0408);
            Assert.Equal("1", Ez.Lcr.LCPGetField(LCL.LCR_FIELDS.SALE_NUMBER));

            // shift print: the register prints the shift ticket; live status shows the switch
            Ez.Find<Button>(main, "btnSPrint").PerformClick();
            Assert.True(Ez.Lcr.RetrieveDeliveryStatus());
            Assert.Equal(0x82, Ez.Lcr.PrinterStatus);
            Ez.Call(main, "_clsLCRComm_RefreshStatusUpdate");
            Assert.EndsWith("Selector Switch Shift.bmp", Ez.Find<PictureBox>(main, "pbxLCRSwitch").ImageLocation);

            Ez.Call(main, "mimFileDisconnectLCR_Click", null, EventArgs.Empty);
            Assert.False(Ez.Lcr.IsConnected);
            Assert.Equal("No LCR Connected", Status(main));
            main.Dispose();
        }

        // File > Exit, and the user closing the window while its live refresh runs the DoEvents at
        // the end of an update, or with an update still queued (closed in there, or before it,
        // Mono's DoEvents took the quit that ends the loop)
        [Theory]
        [InlineData("exit")]
        [InlineData("close")]
        [InlineData("queued")]
        public void FileExitOrClosingTheWindowDisconnectsTheRegisterAndEndsTheMessageLoop(string strHow)
        {
            frmMain main = Ez.Open(strHow);
            // the live refresh shows the selector switch from the program's folder, which the
            // program takes from its entry assembly; here that is the test host
            typeof(frmMain).GetField("_strFQN", BindingFlags.Instance | BindingFlags.NonPublic).SetValue(main, Path.GetDirectoryName(typeof(frmMain).Assembly.Location));
            Ez.Connect(main);
            // a close asked for again and again from within the window's close (which would recurse
            // until the stack overflows; closing the window asks Exit's close once) is stopped by a
            // handler of the test's own, run first, throwing out of it
            var handler = (FormClosingEventHandler)Delegate.CreateDelegate(typeof(FormClosingEventHandler), main, "frmMain_FormClosing");
            int intDepth = 0;
            main.FormClosing -= handler;
            main.FormClosing += (s, e) => { if (++intDepth > 2) throw new InvalidOperationException("closed again from within its close"); };
            main.FormClosing += handler;
            main.FormClosing += (s, e) => intDepth--;
            // from the window's own message loop, as Program.Main runs it; a loop the close leaves
            // running is ended at the deadline, so the test cannot keep the run waiting
            bool blnLate = false;
            using (var context = new ApplicationContext(main))
            using (var tmrExit = new Timer { Interval = 500 })
            using (var tmrDeadline = new Timer { Interval = 30000 })
            {
                tmrExit.Tick += (s, e) =>
                {
                    tmrExit.Stop();
                    TextBox txtCode = Ez.Find<TextBox>(main, "txtRegDiagDeliveryTicketCode");
                    switch (strHow)
                    {
                        case "exit":
                            Ez.Call(main, "mimFileExit_Click", null, EventArgs.Empty);
                            break;
                        case "close":
                            // the next refresh writes this field again; the close comes while it runs
                            txtCode.Text = "";
                            txtCode.TextChanged += (s2, e2) => main.BeginInvoke(new Action(main.Close));
                            break;
                        default:
                            // an update the refresh thread queued just before the close runs after it
                            main.BeginInvoke((Action)Delegate.CreateDelegate(typeof(Action), main, "_clsLCRComm_RefreshStatusUpdate"));
                            main.Close();
                            break;
                    }
                };
                tmrDeadline.Tick += (s, e) => { tmrDeadline.Stop(); blnLate = true; Ez.Close(main); context.MainForm = null; Application.Exit(); };
                tmrExit.Start();
                tmrDeadline.Start();
                Application.Run(context);
            }
            Assert.False(blnLate);
            Assert.True(main.IsDisposed);
            Assert.False(Ez.Lcr.IsConnected);
        }

        // the close taken back at a page's save question leaves the window as it was
        [Fact]
        public void CloseCancelledAtAPagesSaveQuestionKeepsTheWindowConnected()
        {
            frmMain main = Ez.Open("cancel");
            Ez.Connect(main);
            Ez.Find<TabControl>(main, "tabMain").SelectedTab = Ez.Find<TabPage>(main, "tbpPOSSettings");
            var lockPrice = Ez.Find<C1.Win.C1List.C1Combo>(main, "cboPOSAllLockPrice");
            lockPrice.SelectedIndex = 1;
            clsVariables._clsConfiguration.ctlWalk_Leave(lockPrice, EventArgs.Empty);
            var loader = Ez.Find<UserControl>(main, "uclOldLoader1");
            using (Ez.ClickWhenMessageShown("Cancel"))
                main.Close();
            Assert.False(main.IsDisposed);
            Assert.True(Ez.Lcr.IsConnected);
            Assert.False(loader.IsDisposed);
        }

        [Fact]
        public void SearchFindsTheNodeTheRegisterMovedTo()
        {
            frmMain main = Ez.Open("search");
            Ez.Connect(main);
            Assert.True(Ez.Lcr.LCPSetDeviceAddress(17));
            Ez.Call(main, "mimFileDisconnectLCR_Click", null, EventArgs.Empty);

            Ez.Find<TextBox>(main, "txtLCRNodeFrom").Text = "10";
            Ez.Find<TextBox>(main, "txtLCRNodeTo").Text = "20";
            Ez.Find<Button>(main, "btnSearch").PerformClick();
            for (int i = 0; i < 100 && !Status(main).EndsWith("(Node 17)"); i++)
            {
                Application.DoEvents();
                System.Threading.Thread.Sleep(100);
            }
            Assert.Equal(17, Ez.Lcr.Node);
            Assert.Equal("SR600V2.14 Connected (Node 17)", Status(main));
            Ez.Close(main);
        }

        [Fact]
        public void ConfigurationSavedLoadedSentToTheLCRNewAndClosed()
        {
            frmMain main = Ez.Open("config");
            Ez.Connect(main);
            Assert.True(Ez.Lcr.LCPSetField(LCL.LCR_FIELDS.LCR_FIELD_PASSWORD, "2"));
            Assert.True(Ez.Lcr.LCPSetField(LCL.LCR_FIELDS.METER_ID, "TRUCK 9"));
            string strXml = Path.Combine(Path.GetTempPath(), "ezcfg-" + Guid.NewGuid() + ".xml");
            clsVariables._clsConfiguration.FQN = strXml;

            // connected, the save reads every page's fields from the register, then exports .lcr
            Assert.True(main.ConfigurationSave(false));
            Assert.Contains("<Value>TRUCK 9</Value>", File.ReadAllText(strXml));
            // its one record closes the file: list fields go in as their numbers
            byte[] bytFile = File.ReadAllBytes(Path.ChangeExtension(strXml, ".lcr"));
            byte[] bytRecord = bytFile.Skip(bytFile.Length - System.Runtime.InteropServices.Marshal.SizeOf(typeof(SLF.clsSLF.ConfigSLFRecord))).ToArray();
            var record = (SLF.clsSLF.ConfigSLFRecord)ManagedSLF.SLFFile.DeSerialize(ref bytRecord, typeof(SLF.clsSLF.ConfigSLFRecord));
            Assert.Equal(1, record.decimals);

            // the register changes; Update LCR - All puts the saved configuration back
            Assert.True(Ez.Lcr.LCPSetField(LCL.LCR_FIELDS.METER_ID, "OTHER"));
            Assert.True(clsVariables._clsConfiguration.LoadFieldsFromDisk(strXml));
            using (Ez.CloseWhenShown<frmMessage>())
                Ez.Call(main, "mimFileUpdateLCRAll_Click", null, EventArgs.Empty);
            Assert.Equal("TRUCK 9", Ez.Lcr.LCPGetField(LCL.LCR_FIELDS.METER_ID));

            Ez.Call(main, "mimFileNew_Click", null, EventArgs.Empty);
            Assert.Equal("", clsVariables._clsConfiguration.FQN);
            clsVariables._clsConfiguration.FQN = strXml;
            Ez.Call(main, "closeCurrentConfigurationToolStripMenuItem_Click", null, EventArgs.Empty);
            Assert.Equal("", clsVariables._clsConfiguration.FQN);

            // offline, closing an edited file asks first, and Cancel keeps it open
            Ez.Call(main, "mimFileDisconnectLCR_Click", null, EventArgs.Empty);
            Assert.True(clsVariables._clsConfiguration.LoadFieldsFromDisk(strXml));
            var unitId = Ez.Find<TextBox>(main, "txtRegGSUnitID");
            unitId.Text = "TRUCK 10";
            clsVariables._clsConfiguration.ctlWalk_Leave(unitId, EventArgs.Empty);
            using (Ez.ClickWhenMessageShown("Cancel"))
                Ez.Call(main, "closeCurrentConfigurationToolStripMenuItem_Click", null, EventArgs.Empty);
            Assert.Equal(strXml, clsVariables._clsConfiguration.FQN);
            Ez.Close(main);
        }

        [Fact]
        public void ConfigurationExportTakesEachFieldFromItsOwnRow()
        {
            frmMain main = Ez.Open("export");
            Ez.Connect(main);
            Assert.True(Ez.Lcr.LCPSetField(LCL.LCR_FIELDS.LCR_FIELD_PASSWORD, "2"));
            var values = new[]
            {
                Tuple.Create(LCL.LCR_FIELDS.DATE_FORMAT, "1"), Tuple.Create(LCL.LCR_FIELDS.DECIMAL_POINT, "2"),
                Tuple.Create(LCL.LCR_FIELDS.TICKET_NUMBER, "41"), Tuple.Create(LCL.LCR_FIELDS.SALE_NUMBER, "52"),
                Tuple.Create(LCL.LCR_FIELDS.ODOMETER, "12345"), Tuple.Create(LCL.LCR_FIELDS.LCRF_PresetsAllowed_DL, "2"),
                Tuple.Create(LCL.LCR_FIELDS.PRESET_TYPE, "1"), Tuple.Create(LCL.LCR_FIELDS.CODE, "7"),
                Tuple.Create(LCL.LCR_FIELDS.NAME, "DIESEL"), Tuple.Create(LCL.LCR_FIELDS.TYPE, "1"),
                Tuple.Create(LCL.LCR_FIELDS.COMP_TYPE, "3"), Tuple.Create(LCL.LCR_FIELDS.COMP_PARAM, "0.5"),
                Tuple.Create(LCL.LCR_FIELDS.BASE_TEMP, "15"), Tuple.Create(LCL.LCR_FIELDS.PULSES_UNIT, "123.5"),
                Tuple.Create(LCL.LCR_FIELDS.AUX_MULTIPLIER, "2.5"), Tuple.Create(LCL.LCR_FIELDS.S1_CLOSE_POINT, "9"),
                Tuple.Create(LCL.LCR_FIELDS.AUX_UNITS_TYPE, "4"), Tuple.Create(LCL.LCR_FIELDS.AUX_PULSE_OUT, "1"),
                Tuple.Create(LCL.LCR_FIELDS.AUX2_PULSE_OUT, "2"), Tuple.Create(LCL.LCR_FIELDS.LINEARIZE_TYPE, "1"),
                Tuple.Create(LCL.LCR_FIELDS.PER_UNIT_PRICE, "3.25"), Tuple.Create(LCL.LCR_FIELDS.PER_UNIT_TAX, "0.75"),
                Tuple.Create(LCL.LCR_FIELDS.PERCENT_TAX, "6.5"),
            };
            foreach (var value in values)
                Assert.True(Ez.Lcr.LCPSetField(value.Item1, value.Item2), value.Item1.ToString());
            // the product's price and taxes come into the configuration as the Preset and Delivery page reads them
            ((ifcUserControl)Ez.Find<Control>(main, "uclPresetAndDelivery1")).Clear(true);
            string strXml = Path.Combine(Path.GetTempPath(), "ezexp-" + Guid.NewGuid() + ".xml");
            clsVariables._clsConfiguration.FQN = strXml;

            main.ConfigurationSave(false);
            byte[] bytFile = File.ReadAllBytes(Path.ChangeExtension(strXml, ".lcr"));
            byte[] bytRecord = bytFile.Skip(bytFile.Length - System.Runtime.InteropServices.Marshal.SizeOf(typeof(SLF.clsSLF.ConfigSLFRecord))).ToArray();
            var record = (SLF.clsSLF.ConfigSLFRecord)ManagedSLF.SLFFile.DeSerialize(ref bytRecord, typeof(SLF.clsSLF.ConfigSLFRecord));
            Assert.Equal(new object[] { 1, 2, 41, 52, 12345f, 2, 1 },
                         new object[] { (int)record.dateFormat, (int)record.decimals, record.ticketNumber, record.saleNumber,
                                        record.odometer, (int)record.presetsAllowed, (int)record.presetType });
            // a volume goes in as the saved value times 10 ^ (2 - decimals)
            var saved = new System.Data.DataSet();
            saved.ReadXml(strXml);
            int s1Close = (int)double.Parse(saved.Tables["CALIBRATION"].Select("Group = '1' AND ID = '" + (int)LCL.LCR_FIELDS.S1_CLOSE_POINT + "'")[0]["Value"].ToString());
            SLF.clsSLF.ConfigProductRecord product = record.product[0];
            Assert.Equal(new object[] { "7", "DIESEL", 1, 3, 0.5f, 15f, 123.5f, 2.5f, s1Close, 4, 1, 2, 1, 3.25f, 0.75f, 6.5f },
                         new object[] { product.code, product.name, (int)product.type, (int)product.compType, product.compParam,
                                        product.baseTemp, product.pulsesPerUnit, product.auxMult, product.s1Close,
                                        (int)product.auxUnit, (int)product.aux1State, (int)product.aux2State,
                                        (int)product.linearize, product.pricePerUnit, product.taxPerUnit, product.percentTax });
            Ez.Close(main);
        }

        [Fact]
        public void EditMenuCutPasteUndoAndTheToolsSettings()
        {
            frmMain main = Ez.Open("edit");
            var box = Ez.Find<TextBox>(main, "txtLCRNode");
            box.Text = "1";
            box.Focus();
            box.SelectAll();
            Ez.Call(main, "mimEditCut_Click", null, EventArgs.Empty);
            Assert.Equal("", box.Text);
            Ez.Call(main, "mimEditPaste_Click", null, EventArgs.Empty);
            Ez.Call(main, "mimEditPaste_Click", null, EventArgs.Empty);
            Assert.Equal("11", box.Text);
            Ez.Call(main, "mimEditUndo_Click", null, EventArgs.Empty);
            Assert.NotEqual("11", box.Text);

            // Help > About, and Tools > Setup Communication, which first drops the link
            using (Ez.CloseWhenShown<frmAbout>())
                Ez.Call(main, "mimHelpAbout_Click", null, EventArgs.Empty);
            Ez.Connect(main);
            Ez.Call(main, "mimToolsConfigureCommPort_Click", null, EventArgs.Empty);
            Assert.False(Ez.Lcr.IsConnected);
            Application.OpenForms.OfType<frmSetupCommunication>().Single().Close();

            // Tools: Diagnostic Logging and Refresh Enabled keep their state for the next start
            foreach (string strItem in new[] { "mimToolsOptions", "mimToolsRefreshEnabled" })
            {
                var item = (ToolStripMenuItem)typeof(frmMain).GetField(strItem, BindingFlags.Instance | BindingFlags.NonPublic).GetValue(main);
                string strSetting = strItem == "mimToolsOptions" ? "LoggingEnabled" : "RefreshEnabled";
                for (int i = 0; i < 2; i++)
                {
                    item.PerformClick();
                    Assert.Equal(item.Checked.ToString(), clsFunctions.ReadPeristantSetting("EZCommand", "Configuration", strSetting));
                }
            }
            main.Dispose();
        }

        [Fact]
        public void EncryptedFieldFileReadsAsThePlainOneAndAPlainFileIsNoSecret()
        {
            string strPlain = Path.Combine(Path.GetDirectoryName(typeof(frmMain).Assembly.Location), "EZCommandFields.xml");
            string strSecret = Path.Combine(Path.GetTempPath(), "ezfields-" + Guid.NewGuid());
            var security = new clsSecurity();
            Assert.True(security.EncryptFile(strPlain, strSecret));
            Assert.False(File.ReadAllText(strSecret).StartsWith("<?xml"));
            StringReader srdText = null;
            Assert.True(security.DecryptFile(strSecret, ref srdText));
            Assert.Equal(File.ReadAllText(strPlain), srdText.ReadToEnd());
            Assert.False(security.DecryptFile(strPlain, ref srdText));
        }
    }
}
