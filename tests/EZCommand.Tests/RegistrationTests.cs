/*
 * Drives the main window's Registration pages against the register connection Ez.Lcr, an
 * LCRComm.LCRComm instance, with one test per page or feature. Each test opens a window and
 * connects, and some raise the security level with Unlock first. The test then fills named
 * controls and invokes private handlers or the page's Save and Clear, and checks the register's
 * fields, the status text or a saved XML file. Register fields are arranged directly with
 * LCPSetField and read back with LCPGetField to see what the page wrote. Several steps work
 * through the static clsVariables objects and flag fields by hand in FieldChanged before calling
 * Save.
 */
using System;
using System.Linq;
using System.Reflection;
using System.Threading;
using System.Windows.Forms;
using C1.Win.C1List;
using Xunit;
using LCL = LCRComm.clsLCPAPI;

namespace EZCommand.Tests
{
    // The Registration pages connected to the LCR stand-in: each page's own jobs, its Apply
    // (Save) and Restore (Clear), and what the register computes or refuses.
    public class RegistrationTests : IClassFixture<StoredSettings>, IDisposable
    {
        /// <summary>
        /// xUnit disposes the class instance after every test, so this closing step also runs when
        /// an assertion throws before a test reaches its own Ez.Close.
        /// </summary>
        public void Dispose()
        {
            Ez.Close(Ez.Opened);
        }

        private static Control Page(frmMain main, string strPage, string strTab)
        {
            // The tab is selected, then queued window messages are processed so the selection's
            // handlers have run before the page control is looked up; the page and its tab are
            // separate controls and are named separately.
            var tabs = Ez.Find<TabControl>(main, "tabRegistration");
            tabs.SelectedTab = Ez.Find<TabPage>(main, strTab);
            Application.DoEvents();
            return Ez.Find<Control>(main, strPage);
        }

        private static string Status(frmMain main)
        {
            return Ez.Find<TextBox>(main, "lblStatus").Text;
        }

        private static void Unlock(string strPassword)
        {
            // The password is written and then the security level is read again, both asserted to
            // succeed, so the register's new level is fetched before the test goes on.
            Assert.True(Ez.Lcr.LCPSetField(LCL.LCR_FIELDS.LCR_FIELD_PASSWORD, strPassword));
            Assert.True(Ez.Lcr.RetrieveSecurityLevel());
        }

        [Fact]
        public void PresetsFromGrossAndFromPriceWithAndWithoutPOS()
        {
            frmMain main = Ez.Open("presets");
            Ez.Connect(main);
            Control page = Page(main, "uclPresetAndDelivery1", "tbpPresetAndDelivery");

            // a key in the gross preset asks for the preset pair, written when it is left
            var gross = Ez.Find<TextBox>(page, "txtRegPDGrossPreset");
            gross.Text = "7";
            clsVariables._clsFields.ctlWalk_KeyDown(gross, new KeyEventArgs(Keys.D7));
            Ez.Call(page, "txtRegPDGrossPreset_Leave", gross, EventArgs.Empty);
            // Leaving the box writes both presets: the typed 7 comes back from the register as
            // 7.0, and net reads 0.0.
            Assert.Equal("7.0", Ez.Lcr.LCPGetField(LCL.LCR_FIELDS.GROSS_PRESET));
            Assert.Equal("0.0", Ez.Lcr.LCPGetField(LCL.LCR_FIELDS.NET_PRESET));

            // the product list summarises each product the register keeps; choosing one selects it
            var product = Ez.Find<C1Combo>(page, "cboRegPDProduct");
            Ez.Call(page, "cboRegPDProduct_BeforeOpen", product, new System.ComponentModel.CancelEventArgs());
            // Opening the list fills it from the register with 16 entries, and the last one, index
            // 15, holds PRODUCT in its third column.
            Assert.Equal(16, product.ListCount);
            Assert.Equal("PRODUCT", product.GetItemText(15, 2));
            product.SelectedIndex = 2;
            // Choosing index 2, the third entry, writes the register's product number field and
            // records product number 3 in the configuration, one above the index.
            Assert.Equal("\u0002", Ez.Lcr.LCPGetField(LCL.LCR_FIELDS.PRODUCT_NUMBER));
            Assert.Equal(3, clsVariables._clsConfiguration.ProductNumber);

            // Restore reads the register again
            gross.Text = "99";
            ((SystemFrameworkCS.ifcUserControl)page).Clear(true);
            // Clear(true) replaced the typed 99 with the register's gross preset, formatted as 7.0
            // rather than the 7 that was typed.
            Assert.Equal("7.0", gross.Text);

            // price 100 at 2.50 + 0.50 a unit and 10 % tax buys 30.3 units (truncated to the
            // register's one decimal): with POS the register works it out, without the program
            Unlock("1");
            // The register's price fields get the same values the page's boxes will hold. The
            // expected 30.3 matches 100 / ((2.5 + 0.5) × 1.10) = 30.30…, cut to one decimal.
            Assert.True(Ez.Lcr.LCPSetField(LCL.LCR_FIELDS.PER_UNIT_PRICE, "2.5"));
            Assert.True(Ez.Lcr.LCPSetField(LCL.LCR_FIELDS.PER_UNIT_TAX, "0.5"));
            Assert.True(Ez.Lcr.LCPSetField(LCL.LCR_FIELDS.PERCENT_TAX, "10"));
            foreach (bool blnPOS in new[] { true, false })
            {
                // _blnPOSInstalled is private, so reflection switches it to run the same check
                // down both paths.
                typeof(LCRComm.LCRComm).GetField("_blnPOSInstalled", BindingFlags.Instance | BindingFlags.NonPublic).SetValue(Ez.Lcr, blnPOS);
                Ez.Find<TextBox>(page, "txtRegPDPricePerUnit").Text = "2.5";
                Ez.Find<TextBox>(page, "txtRegPDTaxPerUnit").Text = "0.5";
                Ez.Find<TextBox>(page, "txtRegPDPercentTax").Text = "10";
                // Each pass resets the register's gross preset to 0 and refills the boxes, so the
                // second pass cannot succeed on the 30.3 left by the first.
                Assert.True(Ez.Lcr.LCPSetField(LCL.LCR_FIELDS.GROSS_PRESET, "0"));
                var price = Ez.Find<TextBox>(page, "txtRegPDPricePreset");
                price.Text = "100";
                // KeyDown is invoked before Leave, the order that typing and then leaving the box
                // would produce.
                Ez.Call(page, "txtRegPDPricePreset_KeyDown", price, EventArgs.Empty);
                Ez.Call(page, "txtRegPDPricePreset_Leave", price, EventArgs.Empty);
                Assert.Equal("30.3", gross.Text);
                Assert.Equal("30.3", Ez.Lcr.LCPGetField(LCL.LCR_FIELDS.GROSS_PRESET));
            }
            Ez.Close(main);
        }

        // Application events until the condition holds or the seconds run out
        private static bool PumpUntil(Func<bool> condition, int intSeconds)
        {
            // Polls every 20 ms on the wall clock while processing window messages. The condition
            // is evaluated once more after the loop, so a result that turned true on the last pass
            // is still reported, and false means the time ran out.
            DateTime dtmEnd = DateTime.Now.AddSeconds(intSeconds);
            while (!condition() && DateTime.Now < dtmEnd)
            {
                Application.DoEvents();
                Thread.Sleep(20);
            }
            return condition();
        }

        [Fact]
        public void GrossCountsUpOnPresetAndDeliveryWithRefreshEnabled()
        {
            frmMain main = Ez.Open("live");
            Ez.Connect(main);
            // The menu item is a private field of frmMain, reached by reflection; Checked is set
            // before its click handler is called directly, and the finally block reverses both.
            var refresh = (ToolStripMenuItem)typeof(frmMain).GetField("mimToolsRefreshEnabled", BindingFlags.Instance | BindingFlags.NonPublic).GetValue(main);
            refresh.Checked = true;
            Ez.Call(main, "mimToolsRefreshEnabled_Click", null, EventArgs.Empty);
            try
            {
                // A gross preset of 500 is written before Run is pressed.
                Assert.True(Ez.Lcr.LCPSetField(LCL.LCR_FIELDS.GROSS_PRESET, "500"));
                Control page = Page(main, "uclPresetAndDelivery1", "tbpPresetAndDelivery");
                var gross = Ez.Find<TextBox>(page, "txtRegPDGrossDelivery");

                Ez.Find<Button>(main, "btnRun").PerformClick();
                Assert.True(PumpUntil(() => gross.Text != "" && Convert.ToDouble(gross.Text) > 0, 10), gross.Text);
                double dblFirst = Convert.ToDouble(gross.Text);
                Assert.True(PumpUntil(() => Convert.ToDouble(gross.Text) > dblFirst, 10), gross.Text);

                // Stop and then Print are pressed after the run, before the finally block turns
                // the refresh setting back off.
                Ez.Find<Button>(main, "btnStop").PerformClick();
                Ez.Find<Button>(main, "btnPrint").PerformClick();
            }
            finally
            {
                // the setting is kept for the next start: the other tests start with it off
                refresh.Checked = false;
                Ez.Call(main, "mimToolsRefreshEnabled_Click", null, EventArgs.Empty);
                Ez.Close(main);
            }
        }

        [Fact]
        public void HeaderLinesWrittenAndReadBackAfterReconnecting()
        {
            frmMain main = Ez.Open("header");
            Ez.Connect(main);
            Unlock("2");
            Control page = Page(main, "uclGeneralSetup1", "tbpGeneralSetup");
            string[] lines = { "ACME FUEL", "12 MAIN ST", "SPRINGFIELD" };
            for (int i = 0; i < 3; i++)
            {
                var line = Ez.Find<TextBox>(page, "txtRegGSHeaderText" + (i + 1));
                line.Text = lines[i];
                // Each line goes through ctlWalk_Leave, as when a user leaves the box, before Save
                // writes the page.
                clsVariables._clsConfiguration.ctlWalk_Leave(line, EventArgs.Empty);
            }
            ((SystemFrameworkCS.ifcUserControl)page).Save();
            Assert.Equal("Successfully wrote General Setup fields to the LCR", Status(main));
            // each line is its own on the register: field 29 picks the line field 30 shows
            Assert.True(Ez.Lcr.LCPSetField((LCL.LCR_FIELDS)29, "2"));
            // Selecting 2 in field 29 returns the third line, so the selection is zero-based: 0, 1
            // and 2 for lines one to three.
            Assert.Equal("SPRINGFIELD", Ez.Lcr.LCPGetField(LCL.LCR_FIELDS.HEADER));

            Ez.Call(main, "mimFileDisconnectLCR_Click", null, EventArgs.Empty);
            foreach (int i in new[] { 1, 2 })
                Ez.Find<TextBox>(page, "txtRegGSHeaderText" + (i + 1)).Text = "";
            Ez.Connect(main);
            // Going to System Setup and back makes General Setup the newly selected tab again
            // before its boxes are compared.
            Page(main, "uclSystemSetup1", "tbpSystemSetup");
            Page(main, "uclGeneralSetup1", "tbpGeneralSetup");
            Assert.Equal(lines, Enumerable.Range(1, 3).Select(i => Ez.Find<TextBox>(page, "txtRegGSHeaderText" + i).Text).ToArray());
            // The fourth line was never written and stays empty.
            Assert.Equal("", Ez.Find<TextBox>(page, "txtRegGSHeaderText4").Text);

            // Save Configuration keeps each line; Update LCR - All puts each back on its own line
            string strXml = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "ezhdr-" + Guid.NewGuid() + ".xml");
            clsVariables._clsConfiguration.FQN = strXml;
            main.ConfigurationSave(false);
            var saved = new System.Data.DataSet();
            saved.ReadXml(strXml);
            // Each header line is stored in the GENERAL table under ID "30,n", meaning field 30
            // and the zero-based line index, with its text in the Value column.
            Assert.Equal(lines, new[] { "30,0", "30,1", "30,2" }.Select(id => saved.Tables["GENERAL"].Select("ID = '" + id + "'")[0]["Value"].ToString()).ToArray());
            Assert.True(Ez.Lcr.LCPSetField((LCL.LCR_FIELDS)29, "1"));
            Assert.True(Ez.Lcr.LCPSetField(LCL.LCR_FIELDS.HEADER, "OTHER"));
            using (Ez.CloseWhenShown<frmMessage>())
                Ez.Call(main, "mimFileUpdateLCRAll_Click", null, EventArgs.Empty);
            // Field 29 is set again before reading, so the check does not depend on which line the
            // update left selected.
            Assert.True(Ez.Lcr.LCPSetField((LCL.LCR_FIELDS)29, "1"));
            Assert.Equal("12 MAIN ST", Ez.Lcr.LCPGetField(LCL.LCR_FIELDS.HEADER));
            Ez.Close(main);
        }

        [Fact]
        public void SaveConfigurationWhileConnectedKeepsTheRegistersUnitID()
        {
            frmMain main = Ez.Open("unitid");
            Ez.Connect(main);
            Unlock("2");
            // The register holds U42 before the page is shown, so the saved file can be told apart
            // from the typed U77.
            Assert.True(Ez.Lcr.LCPSetField(LCL.LCR_FIELDS.UNIT_ID, "U42"));
            string strXml = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "ezunit-" + Guid.NewGuid() + ".xml");
            clsVariables._clsConfiguration.FQN = strXml;
            Control page = Page(main, "uclGeneralSetup1", "tbpGeneralSetup");

            // U77 typed and left, not applied: the page warns it cannot go to the file
            var unit = Ez.Find<TextBox>(page, "txtRegGSUnitID");
            unit.Text = "U77";
            bool blnWarned = false;
            // A Windows Forms timer ticks only while this thread processes messages, so it can
            // close the warning while ctlWalk_Leave is still running. Every 200 ms it closes each
            // open form titled Important Message and records that one appeared; the using block
            // stops the timer once Leave returns.
            using (var closer = new System.Windows.Forms.Timer { Interval = 200 })
            {
                closer.Tick += (o, e) =>
                {
                    foreach (Form frm in Application.OpenForms.Cast<Form>().Where(f => f.Text == "Important Message").ToArray())
                    {
                        blnWarned = true;
                        frm.Close();
                    }
                };
                closer.Start();
                clsVariables._clsConfiguration.ctlWalk_Leave(unit, EventArgs.Empty);
            }
            Assert.True(blnWarned);
            // The save runs while connected. The file's unit ID entry, keyed by the UNIT_ID enum's
            // number, holds the register's U42, while the box still shows the unapplied U77.
            Ez.Call(main, "mimFileSave_Click", null, EventArgs.Empty);
            var saved = new System.Data.DataSet();
            saved.ReadXml(strXml);
            Assert.Equal("U42", saved.Tables["GENERAL"].Select("ID = '" + (int)LCL.LCR_FIELDS.UNIT_ID + "'")[0]["Value"]);
            Assert.Equal("U77", unit.Text);
            Ez.Close(main);
        }

        [Fact]
        public void ProductInformationShowsTheRegistersPOSProduct()
        {
            frmMain main = Ez.Open("prodinfo");
            Ez.Connect(main);
            Unlock("1");
            // POS product 1 (the register's selected product) uses calibration 3 and tax category 2
            Assert.True(Ez.Lcr.LCPSetField(LCL.LCR_FIELDS.LCRF_POSProductCalibration, "2"));
            Assert.True(Ez.Lcr.LCPSetField(LCL.LCR_FIELDS.POS_PRODUCT_TAX_CATEGORY, "1"));
            Assert.True(Ez.Lcr.LCPSetField(LCL.LCR_FIELDS.FIELD_ntrans_POSProduct_u8_Name, "DIESEL"));
            // The calibration selection is set to 2 so that NAME writes ULSD to that calibration,
            // then set back to 0 so the register's selection is unchanged when the page reads it.
            Assert.True(Ez.Lcr.LCPSetField(LCL.LCR_FIELDS.LCRF_CalibrationNumber_NE, "2"));
            Assert.True(Ez.Lcr.LCPSetField(LCL.LCR_FIELDS.NAME, "ULSD"));
            Assert.True(Ez.Lcr.LCPSetField(LCL.LCR_FIELDS.LCRF_CalibrationNumber_NE, "0"));
            Assert.True(Ez.Lcr.LCPSetField(LCL.LCR_FIELDS.POS_TAX_CATEGORY_NUMBER, "1"));
            Assert.True(Ez.Lcr.LCPSetField(LCL.LCR_FIELDS.POS_TAX_CATEGORY_NAME, "STATE"));

            // connecting again shows them: Preset and Delivery is the page the window opens on
            Ez.Call(main, "mimFileDisconnectLCR_Click", null, EventArgs.Empty);
            Ez.Connect(main);
            Control page = Ez.Find<Control>(main, "uclPresetAndDelivery1");
            // Numbers appear one above the stored values: calibration 2 shows as 3 and tax
            // category 1 as 2.
            Assert.Equal(new[] { "DIESEL", "3", "ULSD", "2", "STATE" },
                         new[] { "txtRegPDProductName", "cboRegPDCalibrationNumber", "txtRegPDCalibrationName",
                                 "cboRegPDTaxCategoryNumber", "txtRegPDTaxCategoryName" }.Select(n => Ez.Find<Control>(page, n).Text).ToArray());
            // the lookups put back the calibration the register had selected
            Assert.Equal("\u0000", Ez.Lcr.LCPGetField(LCL.LCR_FIELDS.LCRF_CalibrationNumber_NE));
            Ez.Close(main);
        }

        [Fact]
        public void GeneralSetupSetsTheClockAndAWrongDateIsRefused()
        {
            frmMain main = Ez.Open("general");
            Ez.Connect(main);
            Control page = Page(main, "uclGeneralSetup1", "tbpGeneralSetup");
            // fields 20 and 21: the date and the time, which the page flags itself
            Ez.Find<Control>(page, "dtpRegGSTime").Text = "10:30:00";
            // FieldChanged[21] is set to 1 by hand so Save includes the time; the register then
            // reads back a value starting with 10:30.
            Ez.Lcr.FieldChanged[21] = 1;
            ((SystemFrameworkCS.ifcUserControl)page).Save();
            Assert.StartsWith("10:30", Ez.Lcr.LCPGetField((LCL.LCR_FIELDS)21));
            Assert.Equal("Successfully wrote General Setup fields to the LCR", Status(main));

            // the register refuses a 13th month: the page says so and keeps the change pending
            Ez.Find<Control>(page, "dtpRegGSDate").Text = "13/45/26";
            Ez.Lcr.FieldChanged[20] = 1;
            ((SystemFrameworkCS.ifcUserControl)page).Save();
            Assert.StartsWith("Red fields", Status(main));
            // The refused date leaves its FieldChanged entry at 1, so it is still pending for a
            // later Save.
            Assert.Equal(1, Ez.Lcr.FieldChanged[20]);
            Ez.Close(main);
        }

        [Fact]
        public void SystemSetupTemperatureOffsetAndNodeAddress()
        {
            frmMain main = Ez.Open("system");
            Ez.Connect(main);
            Control page = Page(main, "uclSystemSetup1", "tbpSystemSetup");
            Unlock("2");
            Ez.Find<TextBox>(page, "txtRegSSTemperature").Text = "70.0";
            Ez.Call(page, "btnRegSSSendTemperature_Click", null, EventArgs.Empty);
            // Sending a temperature of 70.0 leaves 10.0 in the page's offset box.
            Assert.Equal("10.0", Ez.Find<TextBox>(page, "txtRegSSTemperatureOffset").Text);

            Ez.Find<TextBox>(page, "txtNewNode").Text = "17";
            // Sending node 17 changes the connection's Node, and once pending messages run, the
            // status bar item ends with (Node 17).
            Ez.Call(page, "btnNewNode_Click", null, EventArgs.Empty);
            Application.DoEvents();
            Assert.Equal(17, Ez.Lcr.Node);
            Assert.EndsWith("(Node 17)", Ez.Find<StatusStrip>(main, "sbrMain").Items["sllStatus"].Text);
            Ez.Close(main);
        }

        [Fact]
        public void CalibrationSelectionCompensationProvingAndLinearization()
        {
            frmMain main = Ez.Open("calibration");
            Ez.Connect(main);
            Control page = Page(main, "uclCalibrationSetup1", "tbpCalibrationSetup");
            Unlock("2");

            // the calibration list is read from the register when it opens; choosing 3 loads it
            var calibration = Ez.Find<C1Combo>(page, "cboRegCSCalibrationNumber");
            // Opening the list reads 16 calibrations. Choosing index 2 writes the register's
            // calibration selection and records product number 3 in the configuration.
            Ez.Call(page, "cboRegCSCalibrationNumber_BeforeOpen", calibration, new System.ComponentModel.CancelEventArgs());
            Assert.Equal(16, calibration.ListCount);
            calibration.SelectedIndex = 2;
            Assert.Equal("\u0002", Ez.Lcr.LCPGetField(LCL.LCR_FIELDS.LCRF_CalibrationNumber_NE));
            Assert.Equal(3, clsVariables._clsConfiguration.ProductNumber);

            // the compensation type is a weights & measures field: it unlocks once the live
            // refresh has read the new security level
            var compensation = Ez.Find<C1Combo>(page, "cboRegCSCompensationType");
            // Waits up to 10 s for the refresh to enable the box; a false return fails the test.
            Assert.True(PumpUntil(() => compensation.Enabled, 10));
            compensation.SelectedIndex = 1;
            Assert.False(Ez.Lcr.LCPCalibrationCompensationIsNone());

            // a proving run: the register's K-factor follows the prover against its meter
            Ez.Call(page, "btnRegCSBeginCalibration_Click", null, EventArgs.Empty);
            // 1.5 s pass between beginning and ending the proving run.
            Thread.Sleep(1500);
            Ez.Call(page, "btnRegCSEndCalibration_Click", null, EventArgs.Empty);
            Ez.Find<TextBox>(page, "txtRegCSProverQuantity").Text = "1.00";
            Ez.Call(page, "btnRegCSSendProverQuantity_Click", null, EventArgs.Empty);
            // The register's calculated factor for a prover quantity of 1.00 is read back and must
            // lie between 0.5 and 0.8.
            double dblFactor = Convert.ToDouble(Ez.Lcr.LCPGetField(LCL.LCR_FIELDS.CALCULATED_METER_FACTOR));
            Assert.InRange(dblFactor, 0.5, 0.8);
            // the factor is read to its 4 places: the register's own lies within half of the 4th,
            // which moves 1 / factor by up to dblSpread; each figure, a float, is shown to its own
            // places, allowed a unit of the last
            double dblSpread = 0.00005 / (dblFactor * (dblFactor - 0.00005));
            // dblSpread equals 1/(f − 0.00005) − 1/f, so 100 / f may be off by 100 × dblSpread.
            // For f = 0.6 that is about 0.0139, plus 0.0001 for the last shown place.
            Assert.Equal(100 / dblFactor, Convert.ToDouble(Ez.Find<TextBox>(page, "txtRegCSPulsePerUnit").Text), 100 * dblSpread + 0.0001);

            // linearization point 3: its % error from the linear prover quantity
            Ez.Find<C1Combo>(page, "cboRegCSPointNumber").SelectedIndex = 2;
            // Index 2 is the third linearization point and is written to the register's selected
            // point number.
            Assert.Equal("\u0002", Ez.Lcr.LCPGetField(LCL.LCR_FIELDS.SELECTED_LINEARIZATION_POINT_NUMBER));
            Ez.Find<TextBox>(page, "txtRegCSLinearProverQuantity").Text = "2.00";
            Ez.Call(page, "btnRegCSSendLinearProverQuantity_Click", null, EventArgs.Empty);
            // (1/f − 2) / 2 × 100 moves 50 for each unit of 1/f, hence 50 × dblSpread. For f = 0.6
            // the expected error is (1.6667 − 2) / 2 × 100 ≈ −16.67 %.
            Assert.Equal((1 / dblFactor - 2) / 2 * 100, Convert.ToDouble(Ez.Find<TextBox>(page, "txtRegCSPercentError").Text), 50 * dblSpread + 0.001);
            Ez.Close(main);
        }

        [Fact]
        public void SecurityLevelsFactoryResetAndLeavingFactoryMode()
        {
            frmMain main = Ez.Open("security");
            Ez.Connect(main);
            // Run is pressed so that, once the delivery status is read, UpdateBitFields shows Yes
            // for flow active; Print is pressed after the check.
            Ez.Find<Button>(main, "btnRun").PerformClick();
            Control diagnostics = Page(main, "uclDiagnostics1", "tbpDiagnostics");
            Assert.True(Ez.Lcr.RetrieveDeliveryStatus());
            ((uclDiagnostics)diagnostics).UpdateBitFields();
            Assert.Equal("Yes", Ez.Find<TextBox>(diagnostics, "txtRegDiagFlowActive").Text);
            Ez.Find<Button>(main, "btnPrint").PerformClick();

            Control page = Page(main, "uclSecurity1", "tbpSecurity");
            Ez.Find<TextBox>(page, "txtRegSecUserKey").Text = "2";
            // User key 2 is typed and the password field is flagged in FieldChanged by its enum
            // number so Save writes it; the level read back is 3.
            Ez.Lcr.FieldChanged[(int)LCL.LCR_FIELDS.LCR_FIELD_PASSWORD] = 1;
            ((SystemFrameworkCS.ifcUserControl)page).Save();
            Assert.True(Ez.Lcr.RetrieveSecurityLevel());
            Assert.Equal(3, Ez.Lcr.CurrentSecurity);
            clsVariables._clsFields.CheckFieldSecurity(page.Controls);   // as the live refresh does

            // a reset leaves a new register in factory mode; leaving the page ends it
            Ez.Find<C1Combo>(page, "cboRegSecLCRReset").SelectedIndex = 0;
            // Reset index 0 is chosen and flagged. After Save the combo has moved to index 1 and
            // the level reads 4.
            Ez.Lcr.FieldChanged[(int)LCL.LCR_FIELDS.LCRF_LCRReset_FL] = 1;
            ((SystemFrameworkCS.ifcUserControl)page).Save();
            Assert.Equal(1, Ez.Find<C1Combo>(page, "cboRegSecLCRReset").SelectedIndex);
            Assert.True(Ez.Lcr.RetrieveSecurityLevel());
            Assert.Equal(4, Ez.Lcr.CurrentSecurity);
            // Selecting General Setup leaves the Security page, after which the level reads 1.
            Page(main, "uclGeneralSetup1", "tbpGeneralSetup");
            Assert.True(Ez.Lcr.RetrieveSecurityLevel());
            Assert.Equal(1, Ez.Lcr.CurrentSecurity);
            Ez.Close(main);
        }
    }
}
