/*
 * Shows an LCR device's diagnostic registers as read-only Yes/No and text fields and refreshes
 * them from the shared object clsVariablesCS._clsLCRComm. Activate is the entry point: on the
 * first visit it loads field configuration and wires field events, then reads live values when a
 * device is connected or fills fields from stored configuration otherwise. UpdateBitFields decodes
 * the DeliveryCode, DeliveryStatus, DeviceStatus and PrinterStatus values already held by that
 * object into individual text boxes and shows each raw value in hex in its group title. Progress
 * and failure reach the host through the UpdateStatus and CommunicationFailed events.
 */
using System;
using System.Data;
using System.Windows.Forms;

using LCRComm;

using NLog;

using SystemFrameworkCS;

namespace EZCommand
{
    public partial class uclDiagnostics : UserControl, SystemFrameworkCS.ifcUserControl
    {

        #region class EventHandlers

        /// <summary>
        /// Raised by RetrieveDataFromLCR with a message and three flags; the read-start call passes
        /// true as the first flag and the completion calls pass false, so a host can tell an
        /// in-progress message from a final one.
        /// </summary>
        public event SystemFrameworkCS.dlgStatus UpdateStatus;
        /// <summary>
        /// Raised with no arguments only when the device read returns LR_FAIL, leaving the host to
        /// decide how to react to the lost link.
        /// </summary>
        public event SystemFrameworkCS.dlgCommunicationFailed CommunicationFailed;
        /// <summary>
        /// Declared so the host can subscribe; no method shown here raises it.
        /// </summary>
        public event SystemFrameworkCS.dlgClear ConfigurationClear;
        /// <summary>
        /// Declared so the host can subscribe; no method shown here raises it.
        /// </summary>
        public event SystemFrameworkCS.dlgSave ConfigurationSave;

        #endregion class EventHandlers

        #region class Variables

        /// <summary>Indicates if the control was visited earlier.</summary>
        private bool _blnVisited = false;

        /// <summary>Logger variable for utilizing NLog .</summary>
        private Logger _log = LogManager.GetCurrentClassLogger();

        #endregion class Variables

        #region constructor/destructors

        /// <summary>
        /// Builds the designer layout; every text box is created read-only with TabStop off, so
        /// this control only displays values and never takes input.
        /// </summary>
        public uclDiagnostics()
        {
            try
            {
                _log.Debug("START: uclDiagnostics");

                // If this throws, the exception is logged and swallowed, so the control is still
                // constructed but any field not yet assigned stays null and later methods will
                // fail inside their own catch blocks.
                InitializeComponent();
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: uclDiagnostics");
            }
        }

        /// <summary>
        /// Empty finalizer; it releases nothing and only adds the object to the finalization queue.
        /// </summary>
        ~uclDiagnostics()
        {
        }

        /// <summary>
        /// The new modifier hides the inherited Dispose() only for calls made through a
        /// uclDiagnostics reference; either way base.Dispose() ends up running the Dispose(bool)
        /// override at the bottom of the class.
        /// </summary>
        public new void Dispose()
        {
            base.Dispose();
        }

        #endregion constructor/destructors

        #region public Methods

        /// <summary>
        /// Called each time the control is shown; it decides between a live read from the device
        /// and a fill from stored configuration data.
        /// </summary>
        public void Activate()
        {
            try
            {
                _log.Debug("START: Activate");

                // The one-time setup runs only on the first visit, so field configuration is not
                // reloaded and field event handlers are not attached again on later activations.
                if (_blnVisited == false)
                {
                    // Loading the field configuration comes before FieldEventSetup so that the
                    // events are wired against controls that have already been configured.
                    clsVariables._clsFields.LoadControlFieldConfiguration(this.Controls);
                    clsVariables._clsConfiguration.FieldEventSetup(this.Controls);
                    // The flag is set only after both setup calls return; if either throws, the
                    // catch below skips this line and the setup is attempted again on the next
                    // activation.
                    _blnVisited = true;
                }

                // Connection state comes from the shared communication object, so the same
                // Activate call shows device values in one session and stored values in another.
                if (clsVariablesCS._clsLCRComm.IsConnected)
                {
                    // The boolean result is ignored here; success or failure is reported through
                    // the status events raised inside RetrieveDataFromLCR.
                    RetrieveDataFromLCR(this.Controls);
                }
                else
                {
                    // Without a device, fields are filled from the configuration held in
                    // clsVariables, so the screen shows saved data rather than staying blank.
                    clsVariables._clsConfiguration.PopulateFieldData(this.Controls);
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: Activate");
            }
        }

        /// <summary>
        /// Only logs its entry and exit; no field on this control is written anywhere.
        /// </summary>
        public void Save()
        {
            try
            {
                _log.Debug("START: Save");


            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: Save");
            }
        }

        /// <summary>
        /// Only logs its entry and exit; blnUpdateForm is not read.
        /// </summary>
        public void Clear(bool blnUpdateForm)
        {
            try
            {
                _log.Debug("START: Clear");

            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: Clear");
            }
        }

        /// <summary>
        /// Only logs its entry and exit; blnEnable is not read.
        /// </summary>
        public void EnableApplyToLCR(bool blnEnable)
        {
            try
            {
                _log.Debug("START: EnableApplyToLCR");

            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: EnableApplyToLCR");
            }
        }

        /// <summary>
        /// Decodes the four status values already stored on the communication object into the text
        /// boxes; it does not check IsConnected or read the device itself, so it shows whatever
        /// values were last stored there.
        /// </summary>
        public void UpdateBitFields()
        {
            // Shared by both machine-status switches below; it starts empty and is not reset
            // between them.
            string strState = "";

            try
            {
                _log.Debug("START: UpdateBitFields");

                #region Retrieve Delivery Code

                #region Delivery Code - Delivery Ticket Code (Bit 0)
                // Each delivery-code bit is tested by masking and checking for a nonzero result,
                // giving "Yes" when set and "No" when clear. For example DeliveryCode 0x4105 sets
                // bits 0, 8 and 14, so Delivery Ticket, VCF Active and Calibration Event show Yes
                // and the other twelve boxes show No.
                if ((clsVariablesCS._clsLCRComm.DeliveryCode & 0x1) > 0)
                    txtRegDiagDeliveryTicketCode.Text = "Yes";
                else
                    txtRegDiagDeliveryTicketCode.Text = "No";
                #endregion Delivery Code - Delivery Ticket Code (Bit 0)

                #region Delivery Code - Shift Ticket Code (Bit 1)
                if ((clsVariablesCS._clsLCRComm.DeliveryCode & 0x2) > 0)
                    txtRegDiagShiftTicketCode.Text = "Yes";
                else
                    txtRegDiagShiftTicketCode.Text = "No";
                #endregion Delivery Code - Shift Ticket Code (Bit 1)

                #region Delivery Code - Flow Active (Bit 2)
                if ((clsVariablesCS._clsLCRComm.DeliveryCode & 0x4) > 0)
                    txtRegDiagFlowActive.Text = "Yes";
                else
                    txtRegDiagFlowActive.Text = "No";
                #endregion Delivery Code - Flow Active (Bit 2)

                #region Delivery Code - Delivery Active (Bit 3)
                if ((clsVariablesCS._clsLCRComm.DeliveryCode & 0x8) > 0)
                    txtRegDiagDeliveryActive.Text = "Yes";
                else
                    txtRegDiagDeliveryActive.Text = "No";
                #endregion Delivery Code - Delivery Active (Bit 3)

                #region Delivery Code - Gross Presets Active (Bit 4)
                if ((clsVariablesCS._clsLCRComm.DeliveryCode & 0x10) > 0)
                    txtRegDiagGrossPresetsActive.Text = "Yes";
                else
                    txtRegDiagGrossPresetsActive.Text = "No";
                #endregion Delivery Code - Gross Presets Active (Bit 4)

                #region Delivery Code - Net Preset Active (Bit 5)
                if ((clsVariablesCS._clsLCRComm.DeliveryCode & 0x20) > 0)
                    txtRegDiagNetPresetActive.Text = "Yes";
                else
                    txtRegDiagNetPresetActive.Text = "No";
                #endregion Delivery Code - Net Preset Active (Bit 5)

                #region Delivery Code - Stop Gross Preset (Bit 6)
                if ((clsVariablesCS._clsLCRComm.DeliveryCode & 0x40) > 0)
                    txtRegDiagStopGrossPreset.Text = "Yes";
                else
                    txtRegDiagStopGrossPreset.Text = "No";
                #endregion Delivery Code - Stop Gross Preset (Bit 6)

                #region Delivery Code - Stop Net Preset (Bit 7)
                if ((clsVariablesCS._clsLCRComm.DeliveryCode & 0x80) > 0)
                    txtRegDiagStopNetPreset.Text = "Yes";
                else
                    txtRegDiagStopNetPreset.Text = "No";
                #endregion Delivery Code - Stop Net Preset (Bit 7)

                #region Delivery Code - VCF Active (Bit 8)
                if ((clsVariablesCS._clsLCRComm.DeliveryCode & 0x100) > 0)
                    txtRegDiagVCFActive.Text = "Yes";
                else
                    txtRegDiagVCFActive.Text = "No";
                #endregion Delivery Code - VCF Active (Bit 8)

                #region Delivery Code - S1 Closed (Bit 9)
                if ((clsVariablesCS._clsLCRComm.DeliveryCode & 0x200) > 0)
                    txtRegDiagS1Closed.Text = "Yes";
                else
                    txtRegDiagS1Closed.Text = "No";
                #endregion Delivery Code - S1 Closed (Bit 9)

                #region Delivery Code - Delivery Beginning (Bit 10)
                // Bits 9 to 14 are tested in the same way; bit 15 (0x8000) of DeliveryCode has no
                // box on this screen.
                if ((clsVariablesCS._clsLCRComm.DeliveryCode & 0x400) > 0)
                    txtRegDiagDeliveryBeginning.Text = "Yes";
                else
                    txtRegDiagDeliveryBeginning.Text = "No";
                #endregion Delivery Code - Delivery Beginning (Bit 10)

                #region Delivery Code - New Delivery Queued (Bit 11)
                if ((clsVariablesCS._clsLCRComm.DeliveryCode & 0x800) > 0)
                    txtRegDiagNewDeliveryQueue.Text = "Yes";
                else
                    txtRegDiagNewDeliveryQueue.Text = "No";
                #endregion Delivery Code - New Delivery Queued (Bit 11)

                #region Delivery Code - Init Warning (Bit 12)
                if ((clsVariablesCS._clsLCRComm.DeliveryCode & 0x1000) > 0)
                    txtRegDiagInitWarning.Text = "Yes";
                else
                    txtRegDiagInitWarning.Text = "No";
                #endregion Delivery Code - Init Warning (Bit 12)

                #region Delivery Code - Configuration Event (Bit 13)
                if ((clsVariablesCS._clsLCRComm.DeliveryCode & 0x2000) > 0)
                    txtRegDiagConfigurationEvent.Text = "Yes";
                else
                    txtRegDiagConfigurationEvent.Text = "No";
                #endregion Delivery Code - Configuration Event (Bit 13)

                #region Delivery Code - Calibration Event (Bit 14)
                if ((clsVariablesCS._clsLCRComm.DeliveryCode & 0x4000) > 0)
                    txtRegDiagCalibrationEvent.Text = "Yes";
                else
                    txtRegDiagCalibrationEvent.Text = "No";
                #endregion Delivery Code - Calibration Event (Bit 14)

                #region Delivery Code - Text
                // The raw value is appended in four-digit uppercase hex, so 0x4105 gives "Delivery
                // Code (4105)" and 0x2A gives "Delivery Code (002A)", letting a user compare the
                // boxes with the raw register.
                gbxRegDiagDeliveryCode.Text = "Delivery Code" + " (" + String.Format("{0:X4}", clsVariablesCS._clsLCRComm.DeliveryCode) + ")";
                #endregion Delivery Code - Text

                #endregion Retrieve Delivery Code

                #region Retrieve Delivery Status

                #region Delivery Status - ROM Check Error (Bit 0)
                // Same mask-and-test pattern as the delivery code, but all sixteen bits 0 to 15 of
                // DeliveryStatus have a box; for example 0x8001 marks ROM Check and Data Access as
                // Yes.
                if ((clsVariablesCS._clsLCRComm.DeliveryStatus & 0x1) > 0)
                    txtRegDiagROMCheck.Text = "Yes";
                else
                    txtRegDiagROMCheck.Text = "No";
                #endregion Delivery Status - ROM Check Error (Bit 0)

                #region Delivery Status - Temperature Error (Bit 1)
                if ((clsVariablesCS._clsLCRComm.DeliveryStatus & 0x2) > 0)
                    txtRegDiagTemperature.Text = "Yes";
                else
                    txtRegDiagTemperature.Text = "No";
                #endregion Delivery Status - Temperature Error (Bit 1)

                #region Delivery Status - Watchdog Error (Bit 2)
                if ((clsVariablesCS._clsLCRComm.DeliveryStatus & 0x4) > 0)
                    txtRegDiagWatchdog.Text = "Yes";
                else
                    txtRegDiagWatchdog.Text = "No";
                #endregion Delivery Status - Watchdog Error (Bit 2)

                #region Delivery Status - VCF Setup Error (Bit 3)
                if ((clsVariablesCS._clsLCRComm.DeliveryStatus & 0x8) > 0)
                    txtRegDiagVCFSetup.Text = "Yes";
                else
                    txtRegDiagVCFSetup.Text = "No";
                #endregion Delivery Status - VCF Setup Error (Bit 3)

                #region Delivery Status - VCF Domain Error (Bit 4)
                if ((clsVariablesCS._clsLCRComm.DeliveryStatus & 0x10) > 0)
                    txtRegDiagVCFDomain.Text = "Yes";
                else
                    txtRegDiagVCFDomain.Text = "No";
                #endregion Delivery Status - VCF Domain Error (Bit 4)

                #region Delivery Status - Meter Calibration Error (Bit 5)
                if ((clsVariablesCS._clsLCRComm.DeliveryStatus & 0x20) > 0)
                    txtRegDiagMeterCalibration.Text = "Yes";
                else
                    txtRegDiagMeterCalibration.Text = "No";
                #endregion Delivery Status - Meter Calibration Error (Bit 5)

                #region Delivery Status - Pulser Failure Error (Bit 6)
                if ((clsVariablesCS._clsLCRComm.DeliveryStatus & 0x40) > 0)
                    txtRegDiagPulserFailure.Text = "Yes";
                else
                    txtRegDiagPulserFailure.Text = "No";
                #endregion Delivery Status - Pulser Failure Error (Bit 6)

                #region Delivery Status - Preset Stop Error (Bit 7)
                if ((clsVariablesCS._clsLCRComm.DeliveryStatus & 0x80) > 0)
                    txtRegDiagPresetStop.Text = "Yes";
                else
                    txtRegDiagPresetStop.Text = "No";
                #endregion Delivery Status - Preset Stop Error (Bit 7)

                #region Delivery Status - No-Flow Stop Error (Bit 8)
                if ((clsVariablesCS._clsLCRComm.DeliveryStatus & 0x100) > 0)
                    txtRegDiagNoFlowStop.Text = "Yes";
                else
                    txtRegDiagNoFlowStop.Text = "No";
                #endregion Delivery Status - No-Flow Stop Error (Bit 8)

                #region Delivery Status - Stop/Pause Request (Bit 9)
                if ((clsVariablesCS._clsLCRComm.DeliveryStatus & 0x200) > 0)
                    txtRegDiagStopPause.Text = "Yes";
                else
                    txtRegDiagStopPause.Text = "No";
                #endregion Delivery Status - Stop/Pause Request (Bit 9)

                #region Delivery Status - Print/End Request (Bit 10)
                if ((clsVariablesCS._clsLCRComm.DeliveryStatus & 0x400) > 0)
                    txtRegDiagPrintEnd.Text = "Yes";
                else
                    txtRegDiagPrintEnd.Text = "No";
                #endregion Delivery Status - Print/End Request (Bit 10)

                #region Delivery Status - Power Failure Error (Bit 11)
                if ((clsVariablesCS._clsLCRComm.DeliveryStatus & 0x800) > 0)
                    txtRegDiagPowerFailure.Text = "Yes";
                else
                    txtRegDiagPowerFailure.Text = "No";
                #endregion Delivery Status - Power Failure Error (Bit 11)

                #region Delivery Status - Preset Error (Bit 12)
                if ((clsVariablesCS._clsLCRComm.DeliveryStatus & 0x1000) > 0)
                    txtRegDiagPresetError.Text = "Yes";
                else
                    txtRegDiagPresetError.Text = "No";
                #endregion Delivery Status - Preset Error (Bit 12)

                #region Delivery Status - RS232 LapPad Error (Bit 13)
                if ((clsVariablesCS._clsLCRComm.DeliveryStatus & 0x2000) > 0)
                    txtRegDiagRS232LapPad.Text = "Yes";
                else
                    txtRegDiagRS232LapPad.Text = "No";
                #endregion Delivery Status - RS232 LapPad Error (Bit 13)

                #region Delivery Status - Printer Error (Bit 14)
                if ((clsVariablesCS._clsLCRComm.DeliveryStatus & 0x4000) > 0)
                    txtRegDiagPrinter.Text = "Yes";
                else
                    txtRegDiagPrinter.Text = "No";
                #endregion Delivery Status - Printer Error (Bit 14)

                #region Delivery Status - Data Access Error (Bit 15)
                // 0x8000 is the top bit of a 16-bit value and the last bit decoded for
                // DeliveryStatus.
                if ((clsVariablesCS._clsLCRComm.DeliveryStatus & 0x8000) > 0)
                    txtRegDiagDataAccess.Text = "Yes";
                else
                    txtRegDiagDataAccess.Text = "No";
                #endregion Delivery Status - Data Access Error (Bit 15)

                #region Delivery Status - Text
                // Formatted with four hex digits like the delivery code, so 0x0841 becomes
                // "Delivery Status (0841)".
                gbxRegDiagDeliveryStatus.Text = "Delivery Status" + " (" + String.Format("{0:X4}", clsVariablesCS._clsLCRComm.DeliveryStatus) + ")";
                #endregion Delivery Status - Text

                #endregion Retrieve Delivery Status

                #region Retrieve Machine Status

                #region Machine Status - Switch Position (#0, #1, #2)
                // DeviceStatus packs several fields: this masks out only the switch-position bits
                // with LCRSm_SWITCH and compares the result with the enum members, so the other
                // bits in the byte cannot change which case matches.
                switch ((LCRComm.clsLCPAPI.LCR_MACHINE_STATUS)((clsVariablesCS._clsLCRComm.DeviceStatus & (byte)LCRComm.clsLCPAPI.LCR_MACHINE_STATUS.LCRSm_SWITCH)))
                {
                    case LCRComm.clsLCPAPI.LCR_MACHINE_STATUS.MS_SWITCH_POSITION_BETWEEN:
                        strState = "Between";
                        break;
                    case LCRComm.clsLCPAPI.LCR_MACHINE_STATUS.MS_SWITCH_POSITION_RUN:
                        strState = "Run";
                        break;
                    case LCRComm.clsLCPAPI.LCR_MACHINE_STATUS.MS_SWITCH_POSITION_STOP:
                        strState = "Stop";
                        break;
                    case LCRComm.clsLCPAPI.LCR_MACHINE_STATUS.MS_SWITCH_POSITION_PRINT:
                        strState = "Print";
                        break;
                    case LCRComm.clsLCPAPI.LCR_MACHINE_STATUS.MS_SWITCH_POSITION_SPRINT:
                        strState = "S/Print";
                        break;
                    case LCRComm.clsLCPAPI.LCR_MACHINE_STATUS.MS_SWITCH_POSITION_CALIBRATE:
                        strState = "Calibrate";
                        break;
                    // If the masked value matches none of the cases, strState stays empty and the
                    // Switch box is cleared.
                    case LCRComm.clsLCPAPI.LCR_MACHINE_STATUS.MS_SWITCH_POSITION_UNKNOWN:
                        strState = "Unknown";
                        break;
                }
                // Written after the switch so that every matched case fills the same box.
                txtRegDiagSwitch.Text = strState;
                #endregion Machine Status - Switch Position (#0, #1, #2)

                #region Machine Status - LCR State (#4, #5, #6)
                // Masks out only the state bits with LCRSm_STATE before comparing, independently
                // of the switch-position bits read above.
                switch ((LCRComm.clsLCPAPI.LCR_MACHINE_STATUS)((clsVariablesCS._clsLCRComm.DeviceStatus & (byte)LCRComm.clsLCPAPI.LCR_MACHINE_STATUS.LCRSm_STATE)))
                {
                    case LCRComm.clsLCPAPI.LCR_MACHINE_STATUS.MS_STATE_RUN:
                        strState = "Run";
                        break;
                    case LCRComm.clsLCPAPI.LCR_MACHINE_STATUS.MS_STATE_STOP:
                        strState = "Stop";
                        break;
                    case LCRComm.clsLCPAPI.LCR_MACHINE_STATUS.MS_STATE_END_DELIVERY:
                        strState = "End Delivery";
                        break;
                    case LCRComm.clsLCPAPI.LCR_MACHINE_STATUS.MS_STATE_AUX:
                        strState = "Aux";
                        break;
                    case LCRComm.clsLCPAPI.LCR_MACHINE_STATUS.MS_STATE_SHIFT:
                        strState = "Shift";
                        break;
                    case LCRComm.clsLCPAPI.LCR_MACHINE_STATUS.MS_STATE_CALIBRATE:
                        strState = "Calibrate";
                        break;
                    case LCRComm.clsLCPAPI.LCR_MACHINE_STATUS.MS_STATE_WAIT_NO_FLOW:
                        strState = "Wait - No Flow";
                        break;
                    // An unmatched state leaves strState holding the switch-position text from the
                    // previous switch, since the variable is not cleared in between.
                    case LCRComm.clsLCPAPI.LCR_MACHINE_STATUS.MS_STATE_UNKNOWN:
                        strState = "Unknown";
                        break;
                }
                txtRegDiagLCRState.Text = strState;
                #endregion Machine Status - LCR State (#4, #5, #6)

                #region Machine Status - Printing (#3)
                // Bit 3 (0x8) of DeviceStatus is tested directly rather than through the enum
                // masks used for the switch position and state fields.
                if ((clsVariablesCS._clsLCRComm.DeviceStatus & 0x8) > 0)
                    txtRegDiagPrinting.Text = "Yes";
                else
                    txtRegDiagPrinting.Text = "No";
                #endregion Machine Status - Printing (#3)

                #region Machine Status - Other Errors (#7)
                // Bit 7 (0x80) of DeviceStatus is a single flag of its own, separate from the
                // masked switch and state fields.
                if ((clsVariablesCS._clsLCRComm.DeviceStatus & 0x80) > 0)
                    txtRegDiagOtherError.Text = "Yes";
                else
                    txtRegDiagOtherError.Text = "No";
                #endregion Machine Status - Other Errors (#7)

                #region Machine Status - Text
                // DeviceStatus is shown with two hex digits, so a value of 0x88 gives "Machine
                // Status (88)".
                gbxRegDiagMachineStatus.Text = "Machine Status" + " (" + String.Format("{0:X2}", clsVariablesCS._clsLCRComm.DeviceStatus) + ")";
                #endregion Machine Status - Text

                #endregion Retrieve Machine Status

                #region Retrieve Printer Status

                #region Printer Status - Delivery Ticket (Bit 0)
                // PrinterStatus bits 0 to 3 flag the ticket types; bits 4 and 5 have no box on
                // this screen.
                if ((clsVariablesCS._clsLCRComm.PrinterStatus & 0x1) > 0)
                    txtRegDiagDeliveryTicket.Text = "Yes";
                else
                    txtRegDiagDeliveryTicket.Text = "No";
                #endregion Printer Status - Delivery Ticket (Bit 0)

                #region Printer Status - Shift Ticket (Bit 1)
                if ((clsVariablesCS._clsLCRComm.PrinterStatus & 0x2) > 0)
                    txtRegDiagShiftTicket.Text = "Yes";
                else
                    txtRegDiagShiftTicket.Text = "No";
                #endregion Printer Status - Shift Ticket (Bit 1)

                #region Printer Status - Diagnostic Ticket (Bit 2)
                if ((clsVariablesCS._clsLCRComm.PrinterStatus & 0x4) > 0)
                    txtRegDiagDiagnosticTicket.Text = "Yes";
                else
                    txtRegDiagDiagnosticTicket.Text = "No";
                #endregion Printer Status - Diagnostic Ticket (Bit 2)

                #region Printer Status - Pass-Through Ticket (Bit 3)
                if ((clsVariablesCS._clsLCRComm.PrinterStatus & 0x8) > 0)
                    txtRegDiagPassThroughTicket.Text = "Yes";
                else
                    txtRegDiagPassThroughTicket.Text = "No";
                #endregion Printer Status - Pass-Through Ticket (Bit 3)

                #region Printer Status - Printer Error (Bit 6)
                // Bit 6 (0x40) marks a printer error; it is decoded by the same mask-and-test
                // pattern as the ticket bits.
                if ((clsVariablesCS._clsLCRComm.PrinterStatus & 0x40) > 0)
                    txtRegDiagPrinterError.Text = "Yes";
                else
                    txtRegDiagPrinterError.Text = "No";
                #endregion Printer Status - Printer Error (Bit 6)

                #region Printer Status - Printer Busy (Bit 7)
                if ((clsVariablesCS._clsLCRComm.PrinterStatus & 0x80) > 0)
                    txtRegDiagPrinterBusy.Text = "Yes";
                else
                    txtRegDiagPrinterBusy.Text = "No";
                #endregion Printer Status - Printer Busy (Bit 7)

                #region Printer Status - Text
                // Two hex digits as for the machine status, so 0xC1 gives "Printer Status (C1)"
                // with Delivery Ticket, Printer Error and Printer Busy all showing Yes.
                gbxRegDiagPrinterStatus.Text = "Printer Status" + " (" + String.Format("{0:X2}", clsVariablesCS._clsLCRComm.PrinterStatus) + ")";
                #endregion Printer Status - Text

                #endregion Retrieve Printer Status
            }
            catch (Exception ex)
            {
                // Any exception, for example from a field left null by a failed
                // InitializeComponent, stops the decoding, leaves later boxes and titles with
                // their earlier text, and is only logged.
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: UpdateBitFields");
            }
        }

        /// <summary>
        /// Asks the communication object to read every field in ccnControls, reports the outcome
        /// through the status events, then shows or hides the bootloader fields for the device
        /// type. Every path ends in returning false, so the outcome is reported through the events
        /// rather than through the return value.
        /// </summary>
        public bool RetrieveDataFromLCR(Control.ControlCollection ccnControls)
        {
            try
            {
                _log.Debug("START: RetrieveDataFromLCR");

                // Returns early when no device is connected, so no status message is sent and the
                // fields keep their current values.
                if (clsVariablesCS._clsLCRComm.IsConnected == false)
                    return false;

                // Invokes the event directly, so the host must have subscribed to UpdateStatus
                // before this runs; with no handler the call throws and the exception is caught
                // and logged below.
                UpdateStatus("Retrieving Diagnostic fields from the LCR, please wait...", true, false, false);

                // The communication object fills the controls in ccnControls itself; this method
                // only reacts to the three result codes it returns.
                switch (clsVariablesCS._clsLCRComm.RetrieveDataFromLCR(ccnControls))
                {
                    case LCRComm.LCRComm.LCR_READ_STATUS.LR_FAIL:
                        // Likewise needs a subscriber, or the call throws into the catch block.
                        CommunicationFailed();
                        break;
                    case LCRComm.LCRComm.LCR_READ_STATUS.LR_SUCCEED:
                        UpdateStatus("Successfully retrieved Diagnostic fields from the LCR", false, false, false);
                        break;
                    case LCRComm.LCRComm.LCR_READ_STATUS.LR_SUCCEED_WITH_ERRORS:
                        // The message points at red fields; marking those fields is left to the
                        // communication object, since nothing here changes any field colour.
                        UpdateStatus("Red fields show errors retrieving Diagnostic fields from the LCR", false, false, false);
                        break;
                }

                //hide LCR-600 fields
                if (clsVariablesCS._clsLCRComm.HideLCR600Fields)
                {
                    //hide the readback values for the bootloader version
                    lblRegDiagBootLoader.Visible = false;
                    // The bootloader label and text box are hidden together whenever
                    // HideLCR600Fields is true, keeping label and value in step.
                    txtRegDiagBootLoader.Visible = false;
                }
                else
                {
                    // Visibility is set back to true explicitly, so connecting later to a device
                    // that does not hide these fields shows them again after an earlier hide.
                    lblRegDiagBootLoader.Visible = true;
                    txtRegDiagBootLoader.Visible = true;
                }
            }
            catch (Exception ex)
            {
                // Logged only; the method then falls through to return false, the same value as on
                // every other path.
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: RetrieveDataFromLCR");
            }
            // Reached after success, after a failed read and after an exception alike.
            return false;
        }

        #endregion Methods

        #region Methods - override

        /// <summary>
        /// Called with disposing true from Dispose(); it releases the designer components
        /// container, if one was created, before the base class releases the child controls.
        /// </summary>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }
        #endregion Methods - override
    }
}
