using System;
using System.ComponentModel;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using C1.Win.C1List;
using Microsoft.Win32;
using SystemFrameworkCS;
using Xunit;
using LCL = LCRComm.clsLCPAPI;

namespace EZCommand.Tests
{
    // The POS Settings pages of EZCommand's main window, connected to the LCR stand-in (stubs/lcp,
    // an LCR600 with the POS feature) over a serial link as Setup Communication leaves it.
    public class POSTests : IDisposable
    {
        private readonly frmMain _main;

        static POSTests()
        {
            Environment.SetEnvironmentVariable("LCP_STATE", Path.Combine(Path.GetTempPath(), "lcr600-pos-" + Guid.NewGuid() + ".state"));
            using (RegistryKey key = Registry.CurrentUser.CreateSubKey(@"Software\MiveRix\LCP"))
                key.SetValue("IPConfig", 0);
            using (RegistryKey key = Registry.CurrentUser.CreateSubKey(@"Software\MiveRix\LCR\Environment"))
            {
                key.SetValue("PortName", "COM1");
                key.SetValue("Baud", 19200);
            }
        }

        // the window connected to node 250 and unlocked with the user key
        public POSTests()
        {
            clsFunctions.PreparePeristantSetting();
            _main = new frmMain();
            _main.Show();
            _main.SerialTestConnect("250");
            Assert.True(LCR.LCPSetField(LCL.LCR_FIELDS.LCR_FIELD_PASSWORD, "1"));
            LCR.RetrieveSecurityLevel();
        }

        public void Dispose()
        {
            LCR.LCRDisconnect(250);
            _main.Dispose();
        }

        private static LCRComm.LCRComm LCR { get { return clsVariablesCS._clsLCRComm; } }

        private T Find<T>(string name) where T : Control
        {
            return (T)_main.Controls.Find(name, true)[0];
        }

        // what the register holds in a field once the given selectors are set
        private static string Read(LCL.LCR_FIELDS field, params object[] selectors)
        {
            for (int i = 0; i < selectors.Length; i += 2)
                Assert.True(LCR.LCPSetField((LCL.LCR_FIELDS)selectors[i], selectors[i + 1].ToString()));
            return LCR.LCPGetField(field);
        }

        // a user's pick from a list the page fills when it opens
        private static void Pick(C1Combo combo, CancelEventHandler beforeOpen, int index)
        {
            beforeOpen(combo, new CancelEventArgs());
            combo.SelectedIndex = index;
        }

        // a user's edit: the box gets the text, then loses the focus
        private void Type(Control box, string text)
        {
            box.Text = text;
            clsVariables._clsConfiguration.ctlWalk_Leave(box, EventArgs.Empty);
        }

        [Fact]
        public void POSTabShowsForARegisterWithPOS()
        {
            Assert.True(LCR.POSInstalled);
            Assert.Equal(16, LCR.ProductCount);
            var tabs = Find<TabControl>("tabMain").TabPages.Cast<TabPage>().Select(p => p.Text).ToArray();
            Assert.Equal(new[] { "Registration", "POS Settings", "Flash Software" }, tabs);
        }

        [Fact]
        public void TaxWithTaxOnTax()
        {
            var tax = Find<uclPOSTax>("uclPOSTax1");
            tax.Activate();
            var category = Find<C1Combo>("cboPOSTaxTaxCategoryNumber");
            Pick(category, tax.cboPOSTaxTaxCategoryNumber_BeforeOpen, 2);

            // tax ID B charged on tax A
            Type(Find<TextBox>("txtPOSTaxTaxCategoryName"), "COUNTY");
            Find<TextBox>("txtPOSTaxTaxCategoryIDName0").Text = "STATE";
            Find<TextBox>("txtPOSTaxTaxCategoryIDTax0").Text = "6.25";
            Find<C1Combo>("cboPOSTaxTaxCategoryIDType0").SelectedIndex = 0;
            Find<TextBox>("txtPOSTaxTaxCategoryIDName1").Text = "LOCAL";
            Find<TextBox>("txtPOSTaxTaxCategoryIDTax1").Text = "1.5";
            Find<C1Combo>("cboPOSTaxTaxCategoryIDType1").SelectedIndex = 3;
            Assert.True(Find<Button>("btnPOSTaxOnTaxB").Enabled);
            using (var dialog = new frmTaxOnTax())
            {
                dialog._uclTaxOnTax.EnableForm = true;
                dialog._uclTaxOnTax.TaxIDIndex = 1;
                dialog.Show();
                ((CheckBox)dialog.Controls.Find("chkTaxOnTaxA", true)[0]).Checked = true;
                ((Button)dialog.Controls.Find("btnTaxOnTaxSave", true)[0]).PerformClick();
            }
            Assert.Equal(0x4u, LCR.GetTaxOnTax(1));
            tax.Save();

            Assert.Equal("COUNTY", Read(LCL.LCR_FIELDS.POS_TAX_CATEGORY_NAME, LCL.LCR_FIELDS.taxcategory, 2));
            Assert.Equal("STATE", Read(LCL.LCR_FIELDS.taxcategoryidname, LCL.LCR_FIELDS.taxcategoryidnumber, "A"));
            Assert.Equal("6.2500", LCR.LCPGetField(LCL.LCR_FIELDS.taxcategoryidtaxpercent));
            Assert.Equal("4", Read(LCL.LCR_FIELDS.taxcategoryidtaxtype, LCL.LCR_FIELDS.taxcategoryidnumber, "B"));

            // read back from the register, B shows as tax on tax with its mask
            LCR.SetTaxOnTax(1, 0);
            Find<TextBox>("txtPOSTaxTaxCategoryIDName1").Text = "";
            tax.Activate();
            Assert.Equal("3", category.Text);
            Assert.Equal("LOCAL", Find<TextBox>("txtPOSTaxTaxCategoryIDName1").Text);
            Assert.Equal(3, Find<C1Combo>("cboPOSTaxTaxCategoryIDType1").SelectedIndex);
            Assert.Equal(0x4u, LCR.GetTaxOnTax(1));
        }
    }
}
