/*
 * Drives the POS Settings pages of the main window as a user would, then checks the register
 * through the shared LCRComm object. The static constructor runs once for the class: it points
 * LCP_STATE at a new file name and writes the port settings to the registry. Each test then gets a
 * fresh window from the instance constructor, which connects it to node 250 and sets the password
 * field. Dispose disconnects node 250 and disposes the window. Type, Pick and Read stand in for a
 * user's edit, a list pick and a look at the register.
 */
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
    public class POSTests : IDisposable, IClassFixture<StoredSettings>
    {
        /// <summary>
        /// xUnit makes a new instance of the class for every test, so each test builds, connects
        /// and disposes a window of its own.
        /// </summary>
        private readonly frmMain _main;

        /// <summary>
        /// The static constructor runs before the first instance constructor, so the environment
        /// variable and registry values are in place before any window is built or connected.
        /// </summary>
        static POSTests()
        {
            // The GUID in the name gives this run a state file no earlier run has used.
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
            // Node 250 is the node that Dispose disconnects, so the two must stay the same.
            _main.SerialTestConnect("250");
            // Each password change in these tests is followed by RetrieveSecurityLevel, so the
            // comm object's security level is read again after the password field changes.
            Assert.True(LCR.LCPSetField(LCL.LCR_FIELDS.LCR_FIELD_PASSWORD, "1"));
            LCR.RetrieveSecurityLevel();
        }

        public void Dispose()
        {
            // The disconnect runs before the window is disposed; in
            // PriceUpdateKeepsThePricesItReadsForTheConfiguration the test has already
            // disconnected, and this call runs again.
            LCR.LCRDisconnect(250);
            _main.Dispose();
        }

        /// <summary>
        /// Every check in the class reads and writes the register through this one static object in
        /// clsVariablesCS.
        /// </summary>
        private static LCRComm.LCRComm LCR { get { return clsVariablesCS._clsLCRComm; } }

        /// <summary>
        /// Controls.Find searches every nested child; if no control has the name, indexing the
        /// empty array throws IndexOutOfRangeException and the test fails there.
        /// </summary>
        private T Find<T>(string name) where T : Control
        {
            return (T)_main.Controls.Find(name, true)[0];
        }

        // what the register holds in a field once the given selectors are set
        private static string Read(LCL.LCR_FIELDS field, params object[] selectors)
        {
            // The selectors come in pairs, field then value, each value sent as its ToString text.
            // For example, Read(POS_VOL_NAME, POS_VOL_NUMBER, 4) sets POS_VOL_NUMBER to "4" and
            // then reads POS_VOL_NAME. An odd count throws at selectors[i + 1], and a refused
            // selector fails the assert.
            for (int i = 0; i < selectors.Length; i += 2)
                Assert.True(LCR.LCPSetField((LCL.LCR_FIELDS)selectors[i], selectors[i + 1].ToString()));
            // Later LCPGetField calls made without Read still answer for the record these
            // selectors left selected.
            return LCR.LCPGetField(field);
        }

        // a user's pick from a list the page fills when it opens
        private static void Pick(C1Combo combo, CancelEventHandler beforeOpen, int index)
        {
            // The BeforeOpen handler is called directly rather than by dropping the list down. The
            // CancelEventArgs it gets is never checked, so setting Cancel would not stop the pick.
            beforeOpen(combo, new CancelEventArgs());
            combo.SelectedIndex = index;
        }

        // a user's edit: the box gets the text, then loses the focus
        private void Type(Control box, string text)
        {
            // Setting Text raises no Leave, because the box never held the focus. The
            // configuration's ctlWalk_Leave is therefore called by hand.
            box.Text = text;
            // This call is what marks the field as changed. WriteTheRegisterRefusesStaysPending
            // sees FieldChanged set to 1 after a Type and a refused Save.
            clsVariables._clsConfiguration.ctlWalk_Leave(box, EventArgs.Empty);
        }

        [Fact]
        public void POSTabShowsForARegisterWithPOS()
        {
            Assert.True(LCR.POSInstalled);
            // The register reports 16 products here, while the Product Setup list holds 100
            // entries and the price grid has 100 rows.
            Assert.Equal(16, LCR.ProductCount);
            var tabs = Find<TabControl>("tabMain").TabPages.Cast<TabPage>().Select(p => p.Text).ToArray();
            Assert.Equal(new[] { "Registration", "POS Settings", "Flash Software" }, tabs);
        }

        [Fact]
        public void ProductSetup()
        {
            // the page shown as a user opens it
            Find<TabControl>("tabMain").SelectedTab = Find<TabPage>("tbpPOSSettings");
            // Selecting the outer tab and then the inner one matches the order a user clicks them.
            Find<TabControl>("tabPOSSettings").SelectedTab = Find<TabPage>("tbpProductSetup");
            var setup = Find<uclPOSProductSetupDetail>("uclPOSProductSetupDetail1");
            var product = Find<C1Combo>("cboPOSProductNumber");
            // Opening and closing the list is the user's step before the 100-entry check. The pick
            // that follows relies on the list being filled.
            product.DroppedDown = true;
            product.DroppedDown = false;
            Assert.Equal(100, product.ListCount);
            // The index is one below the product number. Index 6 is product 7, which Read selects
            // at the first assert and product.Text shows after Clear.
            product.SelectedIndex = 6;
            Type(Find<TextBox>("txtPOSPSProductName"), "DIESEL");
            Type(Find<TextBox>("txtPOSPSProductCode"), "42");
            Type(Find<TextBox>("txtPOSPSPricePerUnit"), "3.129");
            var tax = Find<C1Combo>("cboPOSPSTaxCategoryNumber");
            tax.SelectedIndex = 2;
            // A combo box gets the same manual leave as a text box, so its pick is recorded too.
            clsVariables._clsConfiguration.ctlWalk_Leave(tax, EventArgs.Empty);
            setup.Save();

            Assert.Equal("DIESEL", Read(LCL.LCR_FIELDS.FIELD_ntrans_POSProduct_u8_Name, LCL.LCR_FIELDS.FIELD_ntrans_POSProduct_u16_ID, 7));
            // These reads select nothing themselves and rely on Read having left product ID 7
            // selected.
            Assert.Equal("42", LCR.LCPGetField(LCL.LCR_FIELDS.FIELD_ntrans_POSProduct_u32_ProductCode));
            Assert.Equal("3.129", LCR.LCPGetField(LCL.LCR_FIELDS.f_Val_Unit));
            Assert.Equal("\u0002", LCR.LCPGetField(LCL.LCR_FIELDS.POS_PRODUCT_TAX_CATEGORY));

            // Restore reads product 7 back from the register
            Find<TextBox>("txtPOSPSProductName").Text = "GASOLINE";
            setup.Clear(true);
            Assert.Equal("7", product.Text);
            Assert.Equal("DIESEL", Find<TextBox>("txtPOSPSProductName").Text);
            Assert.Equal("3", tax.Text);
        }

        [Fact]
        public void VolumeAndCashDiscounts()
        {
            var volume = Find<uclPOSVolumeDiscount>("uclPOSVolumeDiscount1");
            volume.Activate();
            // For volume discounts the index and the number match: index 4 selects POS_VOL_NUMBER
            // 4.
            Pick(Find<C1Combo>("cboPOSVolVolumeDiscountNumber"), volume.cboPOSVolVolumeDiscountNumber_BeforeOpen, 4);
            Type(Find<TextBox>("txtPOSVolVolumeDiscountName"), "FLEET");
            // The amount and percent boxes get only their Text, with no leave, and Save still
            // writes them. The number suffix 1 in their names is the interval that Read selects
            // later.
            Find<TextBox>("txtPOSVolVolumeDiscountAmount1").Text = "500";
            Find<TextBox>("txtPOSVolVolumeDiscountPercent1").Text = "2.5";
            volume.Save();
            Assert.Equal("FLEET", Read(LCL.LCR_FIELDS.POS_VOL_NAME, LCL.LCR_FIELDS.POS_VOL_NUMBER, 4));
            // The register formats the amount with one decimal ("500" reads "500.0") and the
            // percent with two ("2.5" reads "2.50"); the percent read keeps number 4 and interval
            // 1 selected.
            Assert.Equal("500.0", Read(LCL.LCR_FIELDS.POS_VOL_AMOUNT, LCL.LCR_FIELDS.POS_VOL_INTERVAL, 1));
            Assert.Equal("2.50", LCR.LCPGetField(LCL.LCR_FIELDS.POS_VOL_PERCENT));

            var cash = Find<uclPOSCashDiscount>("uclPOSCashDiscount1");
            cash.Activate();
            Pick(Find<C1Combo>("cboPOSCashCashDiscountNumber"), cash.cboPOSCashCashDiscountNumber_BeforeOpen, 1);
            Type(Find<TextBox>("txtPOSCashCashDiscountName"), "NET 10");
            // Days0 and Days2 are intervals 0 and 2. Only interval 0 gets a percent, which is read
            // back as "2.00".
            Find<TextBox>("txtPOSCashCashDiscountDays0").Text = "10";
            Find<TextBox>("txtPOSCashCashDiscountPercent0").Text = "2";
            Find<TextBox>("txtPOSCashCashDiscountDays2").Text = "30";
            cash.Save();
            Assert.Equal("NET 10", Read(LCL.LCR_FIELDS.POSCashName, LCL.LCR_FIELDS.POSCashNumber, 1));
            Assert.Equal("10", Read(LCL.LCR_FIELDS.POSCashDays, LCL.LCR_FIELDS.POSCashInterval, 0));
            Assert.Equal("2.00", LCR.LCPGetField(LCL.LCR_FIELDS.POSCashPercent));
            Assert.Equal("30", Read(LCL.LCR_FIELDS.POSCashDays, LCL.LCR_FIELDS.POSCashInterval, 2));

            // shown again from the register
            cash.Activate();
            Assert.Equal("10", Find<TextBox>("txtPOSCashCashDiscountDays0").Text);
            Assert.Equal("30", Find<TextBox>("txtPOSCashCashDiscountDays2").Text);
        }

        [Fact]
        public void MiscellaneousCharge()
        {
            var misc = Find<uclPOSMiscellaneousCharges>("uclPOSMiscellaneousCharges1");
            misc.Activate();
            var number = Find<C1Combo>("cboPOSMiscMiscellaneousChargeNumber");
            number.DroppedDown = true;
            number.DroppedDown = false;
            // Misc charge index 3 selects charge ID 3, the same number Read uses below.
            number.SelectedIndex = 3;
            Type(Find<TextBox>("txtPOSMiscMiscellaneousChargeName"), "HAZMAT");
            Type(Find<TextBox>("txtPOSMiscMiscellaneousChargeAmount"), "12.5");
            var tax = Find<C1Combo>("cboPOSMiscTaxCategoryNumber");
            tax.SelectedIndex = 1;
            clsVariables._clsConfiguration.ctlWalk_Leave(tax, EventArgs.Empty);
            misc.Save();

            Assert.Equal("HAZMAT", Read(LCL.LCR_FIELDS.LCR_FIELD_MISC_CHARGE_NAME, LCL.LCR_FIELDS.LCR_FIELD_MISC_CHARGE_ID, 3));
            Assert.Equal("12.5000", LCR.LCPGetField(LCL.LCR_FIELDS.LCR_FIELD_MISC_CHARGE_UNIT_PRICE));
            Assert.Equal("\u0001", LCR.LCPGetField(LCL.LCR_FIELDS.LCR_FIELD_MISC_CHARGE_TAX_GROUP));

            // a field id with a part after a comma, as the header lines' ids have, is checked and formatted too
            var amount = Find<TextBox>("txtPOSMiscMiscellaneousChargeAmount");
            // A tag reads as id|type|group, as in "5|VOLUME|NONE". Turning "134|" into "134,0|"
            // gives the amount box an id with a comma part, and typing "7.5" must still be
            // formatted to "7.5000".
            amount.Tag = amount.Tag.ToString().Replace("134|", "134,0|");
            Type(amount, "7.5");
            Assert.Equal("7.5000", amount.Text);
        }

        [Fact]
        public void AllProductSettingsAndPriceUpdate()
        {
            var all = Find<uclPOSAllProductSettings>("uclPOSAllProductSettings1");
            all.Activate();
            var lockPrice = Find<C1Combo>("cboPOSAllLockPrice");
            lockPrice.SelectedIndex = 1;
            clsVariables._clsConfiguration.ctlWalk_Leave(lockPrice, EventArgs.Empty);
            all.Save();
            // The field number is the tag's part before the first '|'. Index 1 is written as value
            // 1.
            Assert.Equal("\u0001", LCR.LCPGetField((LCL.LCR_FIELDS)Convert.ToInt32(lockPrice.Tag.ToString().Split('|')[0])));
            // a list whose field id has a part after a comma (in its tag and its row) is sent as changed too
            lockPrice.Tag = "141,0|LIST|POS";
            clsVariables._clsConfiguration.Configuration.Tables["POS"].Select("ID = '141'")[0]["ID"] = "141,0";
            lockPrice.SelectedIndex = 0;
            clsVariables._clsConfiguration.ctlWalk_Leave(lockPrice, EventArgs.Empty);
            all.Save();
            // Field 141 is read plainly. The write drops the ",0" part, and index 0 arrives as
            // value 0.
            Assert.Equal("\u0000", LCR.LCPGetField((LCL.LCR_FIELDS)141));

            // a named product shows with its calibration, and the list goes on past it
            Assert.True(LCR.LCPSetField(LCL.LCR_FIELDS.PRODUCT, "2"));
            Assert.True(LCR.LCPSetField(LCL.LCR_FIELDS.f_PLU_Remote, "GAS"));
            var prices = Find<uclPOSPriceUpdate>("uclPOSPriceUpdate1");
            prices.Activate();
            var grid = Find<DataGridView>("dgdPOSPU");
            Assert.Equal(100, grid.Rows.Count);
            Assert.Equal("GAS", grid[2, 1].Value);
            Assert.Equal("PRODUCT", grid[3, 1].Value);
            // Column 0 holds the price. Row 4 is product 5, whose price reads back with three
            // decimals as "2.500".
            grid[0, 4].Value = "2.5";
            prices.Save();
            Assert.Equal("2.500", Read(LCL.LCR_FIELDS.f_Val_Unit, LCL.LCR_FIELDS.PRODUCT, 5));

            // a price that is no number, below another changed one: nothing is written
            grid[0, 4].Value = "3.5";
            grid[0, 6].Value = "abc";
            prices.Save();
            Assert.Equal("2.500", Read(LCL.LCR_FIELDS.f_Val_Unit, LCL.LCR_FIELDS.PRODUCT, 5));
        }

        [Fact]
        public void PriceUpdateKeepsThePricesItReadsForTheConfiguration()
        {
            // Product 2's price is set on the register before the page first opens, so the
            // connected Activate reads 3.25.
            Assert.True(LCR.LCPSetField(LCL.LCR_FIELDS.PRODUCT, "2"));
            Assert.True(LCR.LCPSetField(LCL.LCR_FIELDS.f_Val_Unit, "3.25"));
            var prices = Find<uclPOSPriceUpdate>("uclPOSPriceUpdate1");
            prices.Activate();
            // offline the page shows the configuration's prices
            LCR.LCRDisconnect(250);
            // Only this second, offline Activate follows the disconnect. It can show "3.250" only
            // from what the first Activate kept.
            prices.Activate();
            Assert.Equal("3.250", Find<DataGridView>("dgdPOSPU")[0, 1].Value);
        }

        [Fact]
        public void SaveConfigurationKeepsEachPOSProductsDetailsAndUpdateSendsThemBack()
        {
            // product 7's input source on the register; the register stays on product 3
            Assert.True(LCR.LCPSetField(LCL.LCR_FIELDS.PRODUCT, "7"));
            // The input source is set while product 7 is selected. Moving the selector back to 3
            // lets the test check that the save leaves the register on the product it found.
            Assert.True(LCR.LCPSetField(LCL.LCR_FIELDS.LCR_FIELD_CONFIG_POS_PROD_INPUTSOURCE, "2"));
            Assert.True(LCR.LCPSetField(LCL.LCR_FIELDS.PRODUCT, "3"));
            string file = Path.Combine(Path.GetTempPath(), "posprod-" + Guid.NewGuid() + ".xml");
            clsVariables._clsConfiguration.FQN = file;
            // The true argument here makes the save that writes the POSPRODUCT and POS tables
            // checked below; MainFormTests calls it with false.
            _main.ConfigurationSave(true);
            var saved = new System.Data.DataSet();
            saved.ReadXml(file);
            int input = (int)LCL.LCR_FIELDS.LCR_FIELD_CONFIG_POS_PROD_INPUTSOURCE;
            // In POSPRODUCT the group is the product number. Product 7 keeps the 2 set above, and
            // product 8, never set, holds "0".
            Assert.Equal("2", saved.Tables["POSPRODUCT"].Select("Group = '7' AND ID = '" + input + "'")[0]["Value"]);
            Assert.Equal("0", saved.Tables["POSPRODUCT"].Select("Group = '8' AND ID = '" + input + "'")[0]["Value"]);
            // After the save walks the products, the PRODUCT selector reads back as two
            // characters, codes 3 and 0, so the save leaves product 3 selected.
            Assert.Equal("\u0003\u0000", LCR.LCPGetField(LCL.LCR_FIELDS.PRODUCT));

            // the register changed since; Update LCR - POS puts the saved details back
            Assert.True(LCR.LCPSetField(LCL.LCR_FIELDS.PRODUCT, "7"));
            Assert.True(LCR.LCPSetField(LCL.LCR_FIELDS.LCR_FIELD_CONFIG_POS_PROD_INPUTSOURCE, "0"));
            // Disposing the Timer at the end of the using block stops it, so it can close only the
            // report shown during this write.
            using (Ez.CloseWhenShown<frmMessage>())
                Assert.True(clsVariables._clsConfiguration.WriteConfigurationToLCR(_main, true, false));
            Assert.Equal("\u0002", Read(LCL.LCR_FIELDS.LCR_FIELD_CONFIG_POS_PROD_INPUTSOURCE, LCL.LCR_FIELDS.PRODUCT, 7));
            File.Delete(file);
        }

        [Fact]
        public void SavePOSThenUpdateLCRPOS()
        {
            // a misc charge on the register, saved with the POS settings to a configuration file
            Assert.True(LCR.LCPSetField(LCL.LCR_FIELDS.LCR_FIELD_MISC_CHARGE_ID, "5"));
            Assert.True(LCR.LCPSetField(LCL.LCR_FIELDS.LCR_FIELD_MISC_CHARGE_NAME, "FREIGHT"));
            Assert.True(LCR.LCPSetField(LCL.LCR_FIELDS.LCR_FIELD_MISC_CHARGE_TAX_GROUP, "4"));
            // POSMISC groups sit one above the charge ID: charge 5 is saved as group 6. Its IDs
            // sort so that 133 holds the name and 135 the tax group, which the file keeps as the
            // text "4".
            Assert.True(LCR.LCPSetField((LCL.LCR_FIELDS)141, "1"));     // Lock Price, as the field file tags it
            // Cash discount 0 has no name, yet the later write puts its percent back to "2.00", so
            // the save keeps an unnamed discount's percentages too.
            Assert.Equal("", Read(LCL.LCR_FIELDS.POSCashName, LCL.LCR_FIELDS.POSCashNumber, 0));   // cash discount 1, unnamed
            Assert.True(LCR.LCPSetField(LCL.LCR_FIELDS.POSCashInterval, "0"));
            Assert.True(LCR.LCPSetField(LCL.LCR_FIELDS.POSCashPercent, "2"));
            string file = Path.Combine(Path.GetTempPath(), "pos-" + Guid.NewGuid() + ".xml");
            clsVariables._clsConfiguration.FQN = file;
            _main.ConfigurationSave(true);
            var saved = new System.Data.DataSet();
            saved.ReadXml(file);
            Assert.Equal("1", saved.Tables["POS"].Select("ID = '141'")[0]["Value"]);
            Assert.Equal(new[] { "FREIGHT", "4" }, saved.Tables["POSMISC"].Select("Group = '6' AND ID IN ('133', '135')", "ID").Select(r => r["Value"]).ToArray());

            // the register changed since, then the file is sent back: POS settings only
            Assert.True(LCR.LCPSetField(LCL.LCR_FIELDS.LCR_FIELD_MISC_CHARGE_ID, "5"));
            Assert.True(LCR.LCPSetField(LCL.LCR_FIELDS.LCR_FIELD_MISC_CHARGE_NAME, "OTHER"));
            Assert.True(LCR.LCPSetField(LCL.LCR_FIELDS.POSCashNumber, "0"));
            Assert.True(LCR.LCPSetField(LCL.LCR_FIELDS.POSCashInterval, "0"));
            Assert.True(LCR.LCPSetField(LCL.LCR_FIELDS.POSCashPercent, "9"));
            string[] results = null;
            // The timer copies the report's list lines into results and closes the report.
            // Controls[0] is taken to be the ListBox, and the timer runs through both writes until
            // it is disposed.
            var closer = new Timer { Interval = 200 };
            closer.Tick += (o, e) =>
            {
                foreach (Form f in Application.OpenForms.Cast<Form>().ToArray())
                    if (f is frmMessage)
                    {
                        results = ((ListBox)f.Controls[0]).Items.Cast<string>().ToArray();
                        f.Close();
                    }
            };
            closer.Start();
            // This write runs unlocked; the asserts that follow read the misc charge and the cash
            // percent as the file holds them.
            Assert.True(clsVariables._clsConfiguration.WriteConfigurationToLCR(_main, true, false));
            Assert.Equal("FREIGHT", Read(LCL.LCR_FIELDS.LCR_FIELD_MISC_CHARGE_NAME, LCL.LCR_FIELDS.LCR_FIELD_MISC_CHARGE_ID, 5));
            Assert.Equal("\u0004", LCR.LCPGetField(LCL.LCR_FIELDS.LCR_FIELD_MISC_CHARGE_TAX_GROUP));
            Assert.Equal("2.00", Read(LCL.LCR_FIELDS.POSCashPercent, LCL.LCR_FIELDS.POSCashNumber, 0, LCL.LCR_FIELDS.POSCashInterval, 0));
            // what the user unlocked may be written; the weights and measures fields are refused
            Assert.Contains(results, r => r.Contains("ERROR: 35") && r.Contains("linearization point"));
            Assert.DoesNotContain(results, r => r.Contains("POS") || r.Contains("MISC") || r.Contains("113"));

            // locked, the register refuses the POS settings: one whose id has a part after a comma is listed too
            File.WriteAllText(file, File.ReadAllText(file).Replace("<ID>141</ID>", "<ID>141,0</ID>"));
            Assert.True(LCR.LCPSetField(LCL.LCR_FIELDS.LCR_FIELD_PASSWORD, ""));
            LCR.RetrieveSecurityLevel();
            // The write still returns true while the register refuses it; the refusals show only
            // in the report that results now holds.
            Assert.True(clsVariables._clsConfiguration.WriteConfigurationToLCR(_main, true, false));
            closer.Dispose();
            // The refused line names the field by its LCR_FIELDS enum name, with the comma part
            // dropped, and the value it tried.
            Assert.Contains(results, r => r.Contains("setting " + (LCL.LCR_FIELDS)141 + " to '1'"));
            File.Delete(file);
        }

        [Fact]
        public void TaxWithTaxOnTax()
        {
            var tax = Find<uclPOSTax>("uclPOSTax1");
            tax.Activate();
            var category = Find<C1Combo>("cboPOSTaxTaxCategoryNumber");
            // Category index 2 shows as "3" once the page reloads.
            Pick(category, tax.cboPOSTaxTaxCategoryNumber_BeforeOpen, 2);

            // tax ID B charged on tax A
            Type(Find<TextBox>("txtPOSTaxTaxCategoryName"), "COUNTY");
            Find<TextBox>("txtPOSTaxTaxCategoryIDName0").Text = "STATE";
            Find<TextBox>("txtPOSTaxTaxCategoryIDTax0").Text = "6.25";
            // The tax ID boxes with suffixes 0 and 1 are IDs A and B. Type index 3 on B is what
            // enables B's tax-on-tax button, and B's type reads back as "4", one above the index.
            Find<C1Combo>("cboPOSTaxTaxCategoryIDType0").SelectedIndex = 0;
            Find<TextBox>("txtPOSTaxTaxCategoryIDName1").Text = "LOCAL";
            Find<TextBox>("txtPOSTaxTaxCategoryIDTax1").Text = "1.5";
            Find<C1Combo>("cboPOSTaxTaxCategoryIDType1").SelectedIndex = 3;
            Assert.True(Find<Button>("btnPOSTaxOnTaxB").Enabled);
            // The dialog is built directly and configured before Show. TaxIDIndex 1 is ID B.
            using (var dialog = new frmTaxOnTax())
            {
                dialog._uclTaxOnTax.EnableForm = true;
                dialog._uclTaxOnTax.TaxIDIndex = 1;
                dialog.Show();
                ((CheckBox)dialog.Controls.Find("chkTaxOnTaxA", true)[0]).Checked = true;
                ((Button)dialog.Controls.Find("btnTaxOnTaxSave", true)[0]).PerformClick();
            }
            // The mask bit for ID letter n, counting A as 0, is 0x4 shifted left n places: A is
            // 0x4. The dialog's Save sets the mask before tax.Save runs.
            Assert.Equal(0x4u, LCR.GetTaxOnTax(1));
            tax.Save();

            Assert.Equal("COUNTY", Read(LCL.LCR_FIELDS.POS_TAX_CATEGORY_NAME, LCL.LCR_FIELDS.taxcategory, 2));
            // Tax ID selectors take the letter as text. The percent read that follows keeps A
            // selected, and "6.25" reads back with four decimals as "6.2500".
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

        // the rules the pages rest on

        [Fact]
        public void WriteTheRegisterRefusesStaysPending()
        {
            var misc = Find<uclPOSMiscellaneousCharges>("uclPOSMiscellaneousCharges1");
            misc.Activate();
            var number = Find<C1Combo>("cboPOSMiscMiscellaneousChargeNumber");
            // Charge index 0 is charge ID 0, the record Read selects below.
            number.SelectedIndex = 0;
            Assert.True(LCR.LCPSetField(LCL.LCR_FIELDS.LCR_FIELD_PASSWORD, ""));
            LCR.RetrieveSecurityLevel();
            Type(Find<TextBox>("txtPOSMiscMiscellaneousChargeName"), "DELIVERY");
            // The name stays empty on the register and its FieldChanged entry, indexed by field
            // number, stays 1.
            misc.Save();
            int name = (int)LCL.LCR_FIELDS.LCR_FIELD_MISC_CHARGE_NAME;
            Assert.Equal("", Read(LCL.LCR_FIELDS.LCR_FIELD_MISC_CHARGE_NAME, LCL.LCR_FIELDS.LCR_FIELD_MISC_CHARGE_ID, 0));
            Assert.Equal(1, LCR.FieldChanged[name]);

            // once unlocked, the next Apply writes it
            Assert.True(LCR.LCPSetField(LCL.LCR_FIELDS.LCR_FIELD_PASSWORD, "1"));
            LCR.RetrieveSecurityLevel();
            // This Save follows no new edit. It writes only what is still pending, after which the
            // entry drops to 0.
            misc.Save();
            Assert.Equal("DELIVERY", Read(LCL.LCR_FIELDS.LCR_FIELD_MISC_CHARGE_NAME, LCL.LCR_FIELDS.LCR_FIELD_MISC_CHARGE_ID, 0));
            Assert.Equal(0, LCR.FieldChanged[name]);
        }

        [Fact]
        public void TaxOnTaxNeitherOnItselfNorInACircle()
        {
            // C is ID index 2, so its bit is 0x4 << 2 = 0x10. A charged on C means C cannot be
            // charged on A, and neither can be charged on itself.
            LCR.SetTaxOnTax(0, 0x10);   // A is charged on C
            using (var dialog = new frmTaxOnTax())
            {
                dialog._uclTaxOnTax.EnableForm = true;
                dialog._uclTaxOnTax.TaxIDIndex = 2;
                dialog.Show();
                Func<string, CheckBox> box = n => (CheckBox)dialog.Controls.Find("chkTaxOnTax" + n, true)[0];
                Assert.False(box("C").Enabled);
                Assert.False(box("A").Enabled);
                Assert.True(box("B").Enabled);
                box("B").Checked = true;
                box("J").Checked = true;
                ((Button)dialog.Controls.Find("btnTaxOnTaxSave", true)[0]).PerformClick();
            }
            // B gives 0x4 << 1 = 0x8 and J (index 9) gives 0x4 << 9 = 0x800, so C's mask is 0x808.
            Assert.Equal(0x8u | 0x800u, LCR.GetTaxOnTax(2));
        }
    }
}
