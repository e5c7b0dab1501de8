/*
 * Drives LCRComm through a connection, field writes and reads, run, stop and print commands, and
 * failed connections, all against a register reached over the serial link that the registry
 * describes. The static constructor writes that link and sets LCP_STATE once for the class, before
 * any test builds an object. Each test makes its own LCRComm through NewLCRComm, whose handlers
 * record every UpdateStatus text in _status and count CommunicationFailed raises in _failures. A
 * test can therefore check both the reported messages and that no communication failure happened.
 * Tests whose connection succeeds call LCRDisconnect before they end.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Windows.Forms;
using Microsoft.Win32;
using Xunit;
using LCL = LCRComm.clsLCPAPI;

namespace EZCommand.Tests
{
    // LCRComm as EZCommand drives it, talking to the LCR stand-in (stubs/lcp) over a serial link
    // set up in the registry as Setup Communication leaves it.
    public class LCRCommTests : IClassFixture<StoredSettings>
    {
        /// <summary>
        /// Every UpdateStatus text in arrival order, so tests can assert on exact messages; the
        /// handler adds to it under a lock on the list itself.
        /// </summary>
        private readonly List<string> _status = new List<string>();
        /// <summary>
        /// Raised count of CommunicationFailed; a test whose connection succeeds expects it to stay
        /// 0 through all its calls.
        /// </summary>
        private int _failures;

        /// <summary>
        /// Runs once, before the class's first test, so all its tests share one LCP_STATE file
        /// name; the GUID makes that name new on each run of the class.
        /// </summary>
        static LCRCommTests()
        {
            Environment.SetEnvironmentVariable("LCP_STATE", Path.Combine(Path.GetTempPath(), "lcr600-" + Guid.NewGuid() + ".state"));
            // IPConfig 0 here and the serial port and speed below are the only link settings these
            // tests give.
            using (RegistryKey key = Registry.CurrentUser.CreateSubKey(@"Software\MiveRix\LCP"))
                key.SetValue("IPConfig", 0);
            using (RegistryKey key = Registry.CurrentUser.CreateSubKey(@"Software\MiveRix\LCR\Environment"))
            {
                key.SetValue("PortName", "COM1");
                key.SetValue("Baud", 19200);
            }
        }

        private LCRComm.LCRComm NewLCRComm()
        {
            var lcr = new LCRComm.LCRComm();
            // The other three arguments of UpdateStatus are ignored; only the text is kept.
            lcr.UpdateStatus += (text, wait, bar, error) => { lock (_status) _status.Add(text); };
            lcr.CommunicationFailed += () => _failures++;
            // These events get empty handlers, since the tests check nothing they carry.
            lcr.LCRFound += () => { };
            lcr.RefreshStatusUpdate += () => { };
            lcr.RefreshSecurity += () => { };
            lcr.RefreshFieldUpdate += (field, value) => { };
            lcr.NodeChange += node => { };
            // EZCommandFields.xml gives text fields 18 characters
            lcr.FieldLength[(int)LCL.LCR_FIELDS.LCRF_Software_NE] = 18;
            lcr.FieldLength[(int)LCL.LCR_FIELDS.METER_ID] = 18;
            // The features field gets a length of 4, unlike the 18 of the text fields above.
            lcr.FieldLength[(int)LCL.LCR_FIELDS.LCRF_FeaturesActivated] = 4;
            return lcr;
        }

        [Fact]
        public void ConnectWriteRunStopAndDisconnect()
        {
            var lcr = NewLCRComm();
            // Node 250 is the one the register answers on; the tests connect with a second
            // argument of true or false and both succeed there.
            Assert.True(lcr.LCRConnect(250, true));
            Assert.Equal("600", lcr.Product);
            Assert.Equal(16, lcr.ProductCount);

            // a page with the meter ID: a level 2 field, refused until the unlock password is
            // given, so the change stays pending
            int id = (int)LCL.LCR_FIELDS.METER_ID;
            // The Tag carries the field number, its kind and its group separated by "|", e.g.
            // METER_ID's number followed by "|TEXT|GENERAL".
            var box = new TextBox { Name = "txtMeterID", Tag = id + "|TEXT|GENERAL", Text = "TRUCK 7" };
            var page = new Panel();
            page.Controls.Add(box);
            // Marking the field changed is what makes WriteDataToLCR send this box's text; 0 later
            // means the write went through.
            lcr.FieldChanged[id] = 1;
            // The security level is read before writing, and the first write is still refused for
            // the meter ID.
            Assert.True(lcr.RetrieveSecurityLevel());
            Assert.Equal(LCRComm.LCRComm.LCR_WRITE_STATUS.LW_SUCCEED, lcr.WriteDataToLCR(page.Controls));
            Assert.Equal(1, lcr.FieldChanged[id]);
            // After the password "1" is set, the same write clears the pending mark.
            Assert.True(lcr.LCPSetField(LCL.LCR_FIELDS.LCR_FIELD_PASSWORD, "1"));
            Assert.Equal(LCRComm.LCRComm.LCR_WRITE_STATUS.LW_SUCCEED, lcr.WriteDataToLCR(page.Controls));
            Assert.Equal(0, lcr.FieldChanged[id]);
            // The box is emptied first so that "TRUCK 7" can only come back from the register.
            box.Text = "";
            Assert.Equal(LCRComm.LCRComm.LCR_READ_STATUS.LR_SUCCEED, lcr.RetrieveDataFromLCR(page.Controls));
            Assert.Equal("TRUCK 7", box.Text);

            Assert.True(lcr.LCPSendCommandCode(LCL.LCP_COMMANDS.LCRC_RUN));
            Assert.True(lcr.RetrieveDeliveryStatus());
            // After RUN, both bits of the 0x0408 mask must be set in the delivery code.
            Assert.Equal(0x0408, lcr.DeliveryCode & 0x0408);

            Assert.True(lcr.LCPSendCommandCode(LCL.LCP_COMMANDS.LCRC_STOP));
            Assert.True(lcr.RetrieveDeliveryStatus());
            // After STOP, only 0x0400 of the mask remains, and the state part of DeviceStatus
            // reads MS_STATE_STOP.
            Assert.Equal(0x0400, lcr.DeliveryCode & 0x0408);
            Assert.Equal((int)LCL.LCR_MACHINE_STATUS.MS_STATE_STOP, lcr.DeviceStatus & (int)LCL.LCR_MACHINE_STATUS.LCRSm_STATE);

            Assert.True(lcr.LCPSendCommandCode(LCL.LCP_COMMANDS.LCRC_PRINT));
            Assert.True(lcr.RetrieveDeliveryStatus());
            // After PRINT, neither bit of the mask is left.
            Assert.Equal(0, lcr.DeliveryCode & 0x0408);

            lcr.LCRDisconnect(250);
            Assert.False(lcr.IsConnected);
            // No CommunicationFailed was raised anywhere in the whole sequence.
            Assert.Equal(0, _failures);
        }

        [Fact]
        public void FieldsAskedForByTheMeterInterfaceNumbers()
        {
            var lcr = NewLCRComm();
            // Numeric fields this test writes need lengths too, here 10 each.
            lcr.FieldLength[(int)LCL.LCR_FIELDS.ODOMETER] = 10;
            lcr.FieldLength[(int)LCL.LCR_FIELDS.TICKET_NUMBER] = 10;
            Assert.True(lcr.LCRConnect(250, false));
            // The password comes first so the level 2 writes that follow are accepted.
            Assert.True(lcr.LCPSetField(LCL.LCR_FIELDS.LCR_FIELD_PASSWORD, "1"));
            Assert.True(lcr.LCPSetField(LCL.LCR_FIELDS.ODOMETER, "4711"));
            Assert.True(lcr.LCPSetField(LCL.LCR_FIELDS.TICKET_NUMBER, "38"));
            Assert.True(lcr.LCPSetField(LCL.LCR_FIELDS.METER_ID, "TRUCK 12"));
            Assert.True(lcr.LCPSetField(LCL.LCR_FIELDS.DATE_FORMAT, "1"));
            // text that is no number is refused, and the register keeps its value
            Assert.False(lcr.LCPSetField(LCL.LCR_FIELDS.ODOMETER, "47x1", out string error));
            Assert.Equal("ERROR: Invalid value", error);

            // RenroRia's clsMeterInterface asks by its LCRF_ numbers: LCRF_Odometer_UL = 12,
            // LCRF_TicketNumber_WM = 23, LCRF_MeterID_WM = 36, LCRF_DateFormat_UL = 19, LCRF_Software_NE = 60
            Assert.Equal("4711", lcr.LCPGetField((LCL.LCR_FIELDS)12));
            Assert.Equal("38", lcr.LCPGetField((LCL.LCR_FIELDS)23));
            Assert.Equal("TRUCK 12", lcr.LCPGetField((LCL.LCR_FIELDS)36));
            // The format was set as the text "1" and reads back as the single character U+0001.
            Assert.Equal("\u0001", lcr.LCPGetField((LCL.LCR_FIELDS)19));
            // This version text was never written by the test; it comes from the register itself.
            Assert.Equal("SR600V2.14", lcr.LCPGetField((LCL.LCR_FIELDS)60));
            Assert.Equal(0, _failures);
            // All tests of this class share one state file, so the password is set back to empty
            // before leaving.
            Assert.True(lcr.LCPSetField(LCL.LCR_FIELDS.LCR_FIELD_PASSWORD, ""));
            lcr.LCRDisconnect(250);
        }

        [Fact]
        public void NotConnected()
        {
            var lcr = NewLCRComm();
            // Without a connection, a read returns an error text rather than a value, and a write
            // of even an empty page fails.
            Assert.Equal("ERROR: 94", lcr.LCPGetField(LCL.LCR_FIELDS.METER_ID));
            Assert.Equal(LCRComm.LCRComm.LCR_WRITE_STATUS.LW_FAIL, lcr.WriteDataToLCR(new Panel().Controls));

            // no LCR answers on node 7
            Assert.False(lcr.LCRConnect(7, true));
            Assert.False(lcr.IsConnected);
            // The failed connect reports through UpdateStatus; the status list must hold this
            // exact text.
            Assert.Contains("LCR connection failed.  LCR Error = 88", _status);

            // a register whose version can't be read is not left connected
            lcr.FieldLength[(int)LCL.LCR_FIELDS.LCRF_Software_NE] = 0;
            Assert.False(lcr.LCRConnect(250, false));
            Assert.False(lcr.IsConnected);
        }

        [Fact]
        public void FieldTheLCRDoesNotUse()
        {
            var lcr = NewLCRComm();
            Assert.True(lcr.LCRConnect(250, false));
            // The register reports this field as "NOT_USED"; writing that same text back succeeds,
            // while any other value fails with "ERROR: 118".
            Assert.Equal("NOT_USED", lcr.LCPGetField(LCL.LCR_FIELDS.LCR_FIELD_PH1710_IPADDRESS));
            Assert.True(lcr.LCPSetField(LCL.LCR_FIELDS.LCR_FIELD_PH1710_IPADDRESS, "NOT_USED"));
            Assert.False(lcr.LCPSetField(LCL.LCR_FIELDS.LCR_FIELD_PH1710_IPADDRESS, "1", out string error));
            Assert.Equal("ERROR: 118", error);
            Assert.Equal(0, _failures);
            lcr.LCRDisconnect(250);
        }
    }
}
