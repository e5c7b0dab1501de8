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
            var main = new frmMain();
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
    }

    public class MainFormTests
    {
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
            main.ConfigurationSave(false);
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
