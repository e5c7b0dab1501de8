using System;
using System.Data;
using System.Windows.Forms;
using System.ComponentModel;
using SystemFrameworkCS;
using NLog;

namespace EZCommand
{
    public partial class uclCalibrationSetup : UserControl, ifcUserControl
    {
        #region Delegates/Events

        /// <summary>
        /// These events are raised without null checks, so each needs a handler attached before the
        /// methods that raise it run. Otherwise the call throws and is only logged.
        /// </summary>
        public event dlgStatus UpdateStatus;
        public event dlgCommunicationFailed CommunicationFailed;
        public event dlgClear ConfigurationClear;
        public event dlgSave ConfigurationSave;

        #endregion

        #region Variables

        private Logger _log = LogManager.GetCurrentClassLogger();
        /// <summary>
        /// Set once Activate or ActivateFields has loaded the field configuration and attached
        /// field events.
        /// </summary>
        private bool _blnVisited = false;

        /// <summary>
        /// Flag used to determine if data is being retrieved from the LCR.
        /// Used to ensure that retrieveing data is not being stepped on.
        /// </summary>
        private bool _blnRetrievingData = false;

        /// <summary>
        /// If the configuration does not have the point that the user requested, we will not 
        /// pull out their changes.
        /// </summary>
        private bool _blnDoNotReload = false;

        #endregion

        #region Properties

        /// <summary>
        /// Indicates whether the configuration has unsaved changes.
        /// </summary>
        public bool IsDirty
        {
            get
            {
                // Reflects the shared configuration, not just this control's fields.
                return clsVariables._clsConfiguration.IsDirty;
            }
        }

        #endregion

        #region Setup

        public uclCalibrationSetup()
        {
            try
            {
                _log.Debug("START: uclCalibrationSetup");

                InitializeComponent();

                cboRegCSCalibrationNumber.DropDownWidth = 450;
                cboRegCSCalibrationNumber.DropdownPosition = C1.Win.C1List.DropdownPositionEnum.LeftCorner;

                // These handlers are wired here rather than in the designer. The point handler
                // runs on SelChange, before the combo commits the new item, which is why it reads
                // WillChangeToIndex and WillChangeToText.
                cboRegCSPointNumber.SelChange += new System.ComponentModel.CancelEventHandler(cboRegCSPointNumber_SelectedIndexChanged);
                cboRegCSCompensationType.SelChange += new System.ComponentModel.CancelEventHandler(cboRegCSCompensationType_SelChange);
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: uclCalibrationSetup");
            }
        }

        ~uclCalibrationSetup()
        {

        }

        /// <summary>
        /// Calls Windows.Forms.Dispose, a framework method.
        /// </summary>
        public void Dispose()
        {
            base.Dispose();
        }

        /// <summary>
        /// Sends the data change field value to the LCR
        /// </summary>
        /// <param name="sender"></param>
        /// <param name="e"></param>
        private void btnRegCSSendProverQuantity_Click(object sender, EventArgs e)
        {
            string strError = "";

            try
            {
                _log.Debug("START: btnRegCSSendProverQuantity_Click");

                if (!clsVariablesCS._clsLCRComm.LCPSetField(LCRComm.clsLCPAPI.LCR_FIELDS.PROVER_QUANTITY, txtRegCSProverQuantity.Text, out strError))
                {
                    UpdateStatus("Prover quantity set failed, error = " + strError, false, false, true);
                }
                else
                {
                    UpdateStatus("Prover quantity set succeeded", false, false, false);
                }
                
                //Load the values off the LCR in a regular order.
                //This will update the K-Factor that LCR has already calculated.
                txtRegCSPulsePerUnit.Text = clsVariables._clsConfiguration.CalibrationFieldLookup(cboRegCSCalibrationNumber.Text, LCRComm.clsLCPAPI.LCR_FIELDS.CAL_SUB_QUANTITY, false, false);

                //This will update the linearization prover quantity.
                txtRegCSLinearProverQuantity.Text = clsVariables._clsConfiguration.CalibrationFieldLookup(cboRegCSCalibrationNumber.Text, LCRComm.clsLCPAPI.LCR_FIELDS.LINEAR_PROVER_QUAN, false, false);
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: btnRegCSSendProverQuantity_Click");
            }
        }

        /// <summary>
        /// Sends the user changed linearization prover quantity to the LCR.
        /// </summary>
        /// <param name="sender"></param>
        /// <param name="e"></param>
        private void btnRegCSSendLinearProverQuantity_Click(object sender, EventArgs e)
        {
            string strError = "";

            try
            {
                _log.Debug("START: btnRegCSSendLinearProverQuantity_Click");

                if (!clsVariablesCS._clsLCRComm.LCPSetField(LCRComm.clsLCPAPI.LCR_FIELDS.LINEAR_PROVER_QUAN, txtRegCSLinearProverQuantity.Text, out strError))
                {
                    UpdateStatus("Linear prover quantity set failed, error = " + strError, false, false, true);
                }
                else
                {
                    UpdateStatus("Linear prover quantity set succeeded", false, false, false);
                }
               
                //This will load the percent error for the linearization point.
                //The LCR recalculates this points percent error after updating the linearization prover
                //quantity.
                cboRegCSPointNumber_SelectedIndexChanged(null, null);
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: btnRegCSSendLinearProverQuantity_Click");
            }
        }

        /// <summary>
        /// Begins the calibration of the currently selected product ID.
        /// </summary>
        /// <param name="sender"></param>
        /// <param name="e"></param>
        private void btnRegCSBeginCalibration_Click(object sender, EventArgs e)
        {
            try
            {
                _log.Debug("START: btnRegCSBeginCalibration_Click");

                // Sent without a connection check or status message. These buttons are enabled and
                // disabled together with Apply in EnableApplyToLCR.
                clsVariablesCS._clsLCRComm.LCPSendCommandCode(LCRComm.clsLCPAPI.LCP_COMMANDS.START_CAL);
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: btnRegCSBeginCalibration_Click");
            }
        }

        /// <summary>
        /// Sends the command to end the calibration.
        /// </summary>
        /// <param name="sender"></param>
        /// <param name="e"></param>
        private void btnRegCSEndCalibration_Click(object sender, EventArgs e)
        {
            try
            {
                _log.Debug("START: btnRegCSEndCalibration_Click");

                clsVariablesCS._clsLCRComm.LCPSendCommandCode(LCRComm.clsLCPAPI.LCP_COMMANDS.END_CAL);
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: btnRegCSEndCalibration_Click");
            }
        }

        private void btnRegCSDelete_Click(object sender, EventArgs e)
        {

        }

        /// <summary>
        /// Restores the fields, of the form that currently has focus, with the values in the configuration file.
        /// </summary>
        /// <param name="sender"></param>
        /// <param name="e"></param>
        private void btnRegCSClear_Click(object sender, EventArgs e)
        {
            try
            {
                _log.Debug("START: btnRegCSClear_Click");

                // Acts only when the button has focus. A Click raised while focus is elsewhere
                // does nothing.
                if (btnRegCSClear.Focused)
                {
                    Clear(true);
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: btnRegCSClear_Click");
            }
        }

        /// <summary>
        /// Writes the changed fields of this user control.
        /// </summary>
        /// <param name="sender"></param>
        /// <param name="e"></param>
        private void btnRegCSApply_Click(object sender, EventArgs e)
        {
            try
            {
                _log.Debug("START: btnPOSCSApply_Click");

                // Same focus rule as Restore: Save runs only when Apply holds focus.
                if (btnRegCSApply.Focused)
                {
                    Save();
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: btnPOSCSApply_Click");
            }
        }

        #endregion

        #region Events

        /// <summary>
        /// Populate the dropdown with the actual calibration types from the LCR.
        /// </summary>
        /// <param name="sender"></param>
        /// <param name="e"></param>
        public void cboRegCSCalibrationNumber_BeforeOpen(object sender, CancelEventArgs e)
        {
            byte bytCounter = 0;
            string strLCRFieldValue;
            string strLCRSummary = "";
            string strSelectedValue;
            C1.Win.C1List.C1Combo cboWalk;

            // sender must be a C1Combo. This cast sits outside the try block, so a failed cast is
            // not logged here and goes to the caller.
            cboWalk = (C1.Win.C1List.C1Combo)sender;

            try
            {
                _log.Debug("START: cboRegCSCalibrationNumber_BeforeOpen");

                if (clsVariablesCS._clsLCRComm.IsConnected)
                {
                    UpdateStatus("Retrieving calibration number summary...", true, false, false);
                }

                // The current text is kept because ClearItems empties the list. It is put back
                // further down.
                strSelectedValue = cboWalk.Text;

                //Clears the combo box.
                cboWalk.ClearItems();

                // Calibration numbers in the list count from one up to ProductCount, and a
                // ProductCount of zero leaves the list empty. After the loop, the LCR product ID
                // is set back to ProductNumber - 1, its zero-based form.
                for (bytCounter = 1; bytCounter <= clsVariablesCS._clsLCRComm.ProductCount; bytCounter++)
                {
                    // Each row is built as ";id;code;name;type;comp", and the leading separator is
                    // dropped when it is added. This gives five fields split on ';' for the five
                    // captioned columns, e.g. "1;code;name;type;comp".
                    strLCRSummary = "";

                    //Get the product ID.
                    strLCRSummary = strLCRSummary + ";" + bytCounter.ToString();

                    //Get the code.
                    strLCRFieldValue = clsVariables._clsConfiguration.CalibrationFieldLookup(bytCounter.ToString(), LCRComm.clsLCPAPI.LCR_FIELDS.CAL_CODE, true, false);
                    strLCRSummary = strLCRSummary + ";" + strLCRFieldValue;

                    //Get the name.
                    strLCRSummary = strLCRSummary + ";" + clsVariables._clsConfiguration.CalibrationFieldLookup(bytCounter.ToString(), LCRComm.clsLCPAPI.LCR_FIELDS.CAL_NAME, false, false);

                    //Get the type.
                    strLCRFieldValue = clsVariables._clsConfiguration.CalibrationFieldLookup(bytCounter.ToString(), LCRComm.clsLCPAPI.LCR_FIELDS.CALIB_TYPE, false, false);
                    // The separator is added before the range check, so a blank type still keeps
                    // the five columns aligned.
                    strLCRSummary = strLCRSummary + ";";
                    if (strLCRFieldValue != "")
                    {
                        // Codes 48 to 57 are the characters '0' to '9'. A value starting with a
                        // digit is parsed as decimal text, and any other value uses its first
                        // character's code as the list index. Either way the index must be below
                        // the calibration type list count, or the column is left blank.
                        if (Convert.ToByte(strLCRFieldValue.ToCharArray()[0]) > 47 && Convert.ToByte(strLCRFieldValue.ToCharArray()[0]) < 58)
                        {
                            if (Convert.ToByte(strLCRFieldValue) < cboRegCSCalibrationType.ListCount)
                            {
                                strLCRSummary += cboRegCSCalibrationType.GetItemText(Convert.ToInt32(strLCRFieldValue), 0).ToString();
                            }
                            else
                            {
                                _log.Debug("cboRegCSCalibrationNumber_BeforeOpen: Selection retrieved from LCR is outside the range of the field (" + LCRComm.clsLCPAPI.LCR_FIELDS.CALIB_TYPE.ToString() + ").  LCR sent " + Convert.ToByte(strLCRFieldValue.ToCharArray()[0]).ToString());
                            }
                        }
                        else
                        {
                            if (Convert.ToByte(strLCRFieldValue.ToCharArray()[0]) < cboRegCSCalibrationType.ListCount)
                            {
                                strLCRSummary += cboRegCSCalibrationType.GetItemText(Convert.ToInt32(strLCRFieldValue.ToCharArray()[0]), 0).ToString();
                            }
                            else
                            {
                                _log.Debug("cboRegCSCalibrationNumber_BeforeOpen: Selection retrieved from LCR is outside the range of the field (" + LCRComm.clsLCPAPI.LCR_FIELDS.CALIB_TYPE.ToString() + ").  LCR sent " + Convert.ToByte(strLCRFieldValue.ToCharArray()[0]).ToString());
                            }
                        }
                    }

                    //Get the compensation type.
                    strLCRFieldValue = clsVariables._clsConfiguration.CalibrationFieldLookup(bytCounter.ToString(), LCRComm.clsLCPAPI.LCR_FIELDS.COMP_TYPE, false, false);
                    strLCRSummary = strLCRSummary + ";";
                    if (strLCRFieldValue != "")
                    {
                        strLCRSummary = strLCRSummary + cboRegCSCompensationType.GetItemText((int)Convert.ToByte(strLCRFieldValue.ToCharArray()[0]), 0).ToString();
                    }


                    //Add tihs calibration summary to the combo box.
                    cboWalk.AddItem(strLCRSummary.Substring(1));
                }

                //Reset the product ID back to configured in the LCR.
                clsVariablesCS._clsLCRComm.LCPSetField(LCRComm.clsLCPAPI.LCR_FIELDS.PRODUCT_ID, (Convert.ToInt32(clsVariables._clsConfiguration.ProductNumber.ToString()) - 1).ToString());

                // The column widths below add up to 30 + 60 + 100 + 125 + 125 = 440 of the 450
                // width. ExtendRightColumn lets the last column take the rest.
                cboWalk.DropDownWidth = 450;
                cboWalk.ExtendRightColumn = true;
                cboWalk.MaxDropDownItems = 20;

                cboWalk.ColumnHeaders = true;

                cboWalk.Columns[0].Caption = "#";
                cboWalk.Splits[0].DisplayColumns[0].Width = 30;
                cboWalk.Splits[0].DisplayColumns[0].HeadingStyle.HorizontalAlignment = C1.Win.C1List.AlignHorzEnum.Center;
                cboWalk.Splits[0].DisplayColumns[0].Style.HorizontalAlignment = C1.Win.C1List.AlignHorzEnum.Near;

                cboWalk.Columns[1].Caption = "Code";
                cboWalk.Splits[0].DisplayColumns[1].Width = 60;
                cboWalk.Splits[0].DisplayColumns[1].HeadingStyle.HorizontalAlignment = C1.Win.C1List.AlignHorzEnum.Center;
                cboWalk.Splits[0].DisplayColumns[1].Style.HorizontalAlignment = C1.Win.C1List.AlignHorzEnum.Near;

                cboWalk.Columns[2].Caption = "Name";
                cboWalk.Splits[0].DisplayColumns[2].Width = 100;
                cboWalk.Splits[0].DisplayColumns[2].HeadingStyle.HorizontalAlignment = C1.Win.C1List.AlignHorzEnum.Center;
                cboWalk.Splits[0].DisplayColumns[2].Style.HorizontalAlignment = C1.Win.C1List.AlignHorzEnum.Near;

                cboWalk.Columns[3].Caption = "Calibration Type";
                cboWalk.Splits[0].DisplayColumns[3].Width = 125;
                cboWalk.Splits[0].DisplayColumns[3].HeadingStyle.HorizontalAlignment = C1.Win.C1List.AlignHorzEnum.Center;
                cboWalk.Splits[0].DisplayColumns[3].Style.HorizontalAlignment = C1.Win.C1List.AlignHorzEnum.Near;

                cboWalk.Columns[4].Caption = "Compensation Type";
                cboWalk.Splits[0].DisplayColumns[4].Width = 125;
                cboWalk.Splits[0].DisplayColumns[4].HeadingStyle.HorizontalAlignment = C1.Win.C1List.AlignHorzEnum.Center;
                cboWalk.Splits[0].DisplayColumns[4].Style.HorizontalAlignment = C1.Win.C1List.AlignHorzEnum.Near;

                // _blnDoNotReload makes the SelChange handlers return early, so restoring the text
                // does not switch the product or reload fields.
                _blnDoNotReload = true;

                cboWalk.Text = strSelectedValue;

                _blnDoNotReload = false;

                if (clsVariablesCS._clsLCRComm.IsConnected)
                {
                    UpdateStatus("Calibration number summary retrieved successfully", false, false, false);
                }
            }
            catch (Exception ex)
            {
                UpdateStatus("Failed to retrieve calibration summary", false, false, true);
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: cboRegCSCalibrationNumber_BeforeOpen");
            }
        }

        /// <summary>
        /// Updates the other fields when the user selects a different calibration id.
        /// </summary>
        /// <param name="sender"></param>
        /// <param name="e"></param>
        private void cboRegCSCalibrationNumber_SelChange(object sender, CancelEventArgs e)
        {
            string strEnteredValue = "";

            try
            {
                //Check if the active combobox was changed.
                C1.Win.C1List.C1Combo cboWalk = (C1.Win.C1List.C1Combo)sender;
                // SelChange is acted on only when the combo is enabled and the item is really
                // changing.
                if (cboWalk.Enabled && cboWalk.SelectedText != cboWalk.WillChangeToText)
                {
                    _log.Debug("START: cboRegCSCalibrationNumber_SelChange");

                    //If we should not reload the calibration data, break out of this method.
                    if (_blnDoNotReload)
                    {
                        return;
                    }

                    //If we don't have any records, exit this method.
                    if (cboRegCSCalibrationNumber.ListCount == 0)
                    {
                        return;
                    }

                    //If the user did not click the dropdown, use the typed value.
                    if (cboRegCSCalibrationNumber.WillChangeToText == "")
                    {
                        if (cboRegCSCalibrationNumber.Text == "")
                        {
                            return;
                        }
                        else
                        {
                            strEnteredValue = cboRegCSCalibrationNumber.Text;
                        }
                    }
                    else //Use the selected product id.
                    {
                        strEnteredValue = cboRegCSCalibrationNumber.WillChangeToText;
                    }

                    // Non-numeric text throws here and is logged before anything else changes.
                    clsVariables._clsConfiguration.ProductNumber = Convert.ToInt32(strEnteredValue);

                    //Clear the fields.
                    ClearFields(this.Controls);

                    if (clsVariablesCS._clsLCRComm.IsConnected)
                    {
                        // Skipped while RetrieveDataFromLCR is running, since refilling the
                        // controls during a read raises this event again.
                        if (!_blnRetrievingData)
                        {
                            // The LCR's product ID is zero-based, so calibration 3 is sent as 2.
                            // On failure, the fields cleared above stay blank.
                            if (!clsVariablesCS._clsLCRComm.LCPSetField(LCRComm.clsLCPAPI.LCR_FIELDS.PRODUCT_ID, (int.Parse(strEnteredValue) - 1).ToString()))
                            {
                                UpdateStatus("Could not set calibration ID in LCR", false, false, true);
                                return;
                            }
                            _blnDoNotReload = true;
                            cboRegCSCalibrationNumber.Text = strEnteredValue;
                            _blnDoNotReload = false;
                            RetrieveDataFromLCR(this.Controls);
                        }
                    }
                    else //Load the data from the configuration file.
                    {
                        _blnDoNotReload = true;
                        clsVariables._clsConfiguration.PopulateFieldData(this.Controls);
                        _blnDoNotReload = false;
                    }
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: cboRegCSCalibrationNumber_SelChange");
            }
        }

        /// <summary>
        /// Retrieve the updated field values for the field control labels.
        /// </summary>
        /// <param name="sender"></param>
        /// <param name="e"></param>
        private void cboRegCSCompensationType_SelChange(object sender, CancelEventArgs e)
        {
            int iCompenstionTypeSelectedIndex;

            try
            {
                C1.Win.C1List.C1Combo cboWalk = (C1.Win.C1List.C1Combo)sender;

                if (cboWalk.Enabled && cboWalk.SelectedText != cboWalk.WillChangeToText)
                {
                    // The list index is sent as the COMP_TYPE value, so the list order must match
                    // the LCR's compensation type codes. It is taken before the checks below.
                    iCompenstionTypeSelectedIndex = cboRegCSCompensationType.WillChangeToIndex;

                    _log.Debug("START: cboRegCSCompensationType_SelChange");

                    //Don't reload on certain attempts.
                    if (_blnDoNotReload)
                    {
                        return;
                    }

                    if (cboRegCSCompensationType.ListCount == 0)
                    {
                        return;
                    }

                    //Are we connected to an LCR?
                    if (clsVariablesCS._clsLCRComm.IsConnected)
                    {
                        //This check is here to avoid problems being triggered by 
                        //the SelChangeCommitted event being thrown becuase we switched
                        //the LCR to a different product ID.
                        if (!_blnRetrievingData)
                        {
                            //Before we pull in new fields we should save the current ones.
                            Save();

                            if (!clsVariablesCS._clsLCRComm.LCPSetField(LCRComm.clsLCPAPI.LCR_FIELDS.COMP_TYPE, iCompenstionTypeSelectedIndex.ToString()))
                            {
                                UpdateStatus("Could not set compensation type in LCR", false, false, true);
                                return;
                            }
                            RetrieveDataFromLCR(this.Controls);
                        }
                    }
                    else //Load from the configuration file.
                    {
                        _blnDoNotReload = true;
                        clsVariables._clsConfiguration.PopulateFieldData(this.Controls);
                        _blnDoNotReload = false;
                    }
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: cboRegCSCompensationType_SelChange");
            }
        }

        /// <summary>
        /// Updates the LCR percent error field based on the linearization point number selected.
        /// </summary>
        /// <param name="sender"></param>
        /// <param name="e"></param>
        private void cboRegCSPointNumber_SelectedIndexChanged(object sender, EventArgs e)
        {
            try
            {
                _log.Debug("START: cboRegCSPointNumber_SelectedIndexChanged");

                //Do not continue if there is an error with the selected index.
                if (cboRegCSPointNumber.WillChangeToIndex < 0)
                {
                    return;
                }

                //Make sure that when we alter the text, no prior background color sticks with it.
                if (txtRegCSFlowRate.Enabled)
                {
                    txtRegCSFlowRate.BackColor = System.Drawing.SystemColors.Window;
                }
                else
                {
                    txtRegCSFlowRate.BackColor = System.Drawing.SystemColors.Control;
                }
                if (txtRegCSPercentError.Enabled)
                {
                    txtRegCSPercentError.BackColor = System.Drawing.SystemColors.Window;
                }
                else
                {
                    txtRegCSPercentError.BackColor = System.Drawing.SystemColors.Control;
                }
                if (txtRegCSLinearProverQuantity.Enabled)
                {
                    txtRegCSLinearProverQuantity.BackColor = System.Drawing.SystemColors.Window;
                }
                else
                {
                    txtRegCSLinearProverQuantity.BackColor = System.Drawing.SystemColors.Control;
                }

                txtRegCSFlowRate.Text = clsVariables._clsConfiguration.LinearizationPointFieldLookup(cboRegCSCalibrationNumber.Text, cboRegCSPointNumber.WillChangeToText, LCRComm.clsLCPAPI.LCR_FIELDS.FLOW_RATE, true, false);
                txtRegCSPercentError.Text = clsVariables._clsConfiguration.LinearizationPointFieldLookup(cboRegCSCalibrationNumber.Text, cboRegCSPointNumber.WillChangeToText, LCRComm.clsLCPAPI.LCR_FIELDS.PCT_ERROR, false, false);

                //Update the active calibration point number.
                clsVariables._clsConfiguration.LinearizationPointNumber = cboRegCSPointNumber.WillChangeToIndex + 1;
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: cboRegCSPointNumber_SelectedIndexChanged");
            }
        }

        #endregion

        #region Methods

        /// <summary>
        /// Performs neccessary follow up once the user has provided a valid S/N.
        /// i.e. Transfering focus to next field.
        /// </summary>
        public void CommunicationCallback()
        {
            try
            {
                _log.Debug("START: CommunicationCallback");

                //Put the mouse in the first activate field.
                ((TextBox)txtRegCSProverQuantity).Focus();
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: CommunicationCallback");
            }
        }

        /// <summary>
        /// Iterates over the LCR in a particular order and populates the application configuration file with all
        /// pulled out fields.
        /// </summary>
        public void PopulateConfigFields(Object sender)
        {
            byte bytInitialProductID;
            byte bytProductID;
            byte bytCounter;

            string strLCRFieldValue;

            try
            {
                _log.Debug("START: PopulateConfigFields");

                if (clsVariablesCS._clsLCRComm.IsConnected)
                {
                    //Cast the passed sender as a BackgroundWorker.
                    //The CancellationPending member will be referenced from
                    //within the following loops.
                    BackgroundWorker myWorker = sender as BackgroundWorker;

                    // This loads the field configuration but leaves _blnVisited unset, so Activate
                    // or ActivateFields still runs its full one-time setup later.
                    if (!_blnVisited)
                    {
                        //Load the field configuration file information.
                        clsVariables._clsFields.LoadControlFieldConfiguration(this.Controls);
                    }

                    //Retrieve the initial product id set in the LCR.
                    //This is used to reset the LCR back to the active product id when we are done.
                    strLCRFieldValue = clsVariablesCS._clsLCRComm.LCPGetField(LCRComm.clsLCPAPI.LCR_FIELDS.PRODUCT_ID);
                    // The ID is the code of the first character of the field, not parsed digit
                    // text. The wrap and the stop test below compare against this value.
                    bytInitialProductID = Convert.ToByte(strLCRFieldValue.ToCharArray()[0]);

                    bytProductID = bytInitialProductID;
                    
                    //We will iterate over each product id in the LCR.
                    //Start off by advancing to the next product id.
                    while(true)
                    {
                        //Exit this method if the background thread wants to cancel this method.
                        if (myWorker.CancellationPending)
                        {
                            return;
                        }

                        // Product IDs on the LCR count from zero and wrap at ProductCount. With
                        // ProductCount 4 and an initial ID of 2, the loop visits 3, 0, 1 and then
                        // 2, so the active product is read last and the LCR is left on it.
                        bytProductID = (bytProductID + 1 == clsVariablesCS._clsLCRComm.ProductCount ? (byte)0 : (byte)(bytProductID + 1));

                        //Attempt to set the product ID.
                        if (clsVariablesCS._clsLCRComm.LCPSetField(LCRComm.clsLCPAPI.LCR_FIELDS.PRODUCT_ID, bytProductID.ToString()))
                        {
                            //Grab each linearization point for the productID.
                            for (bytCounter = 10; bytCounter > 0; bytCounter--)
                            {
                                // The LCR numbers linearization points from zero and the
                                // configuration from one, so counter 10 selects LCR point 9 and is
                                // stored as point 10. A point whose select fails is skipped.
                                if (clsVariablesCS._clsLCRComm.LCPSetField(LCRComm.clsLCPAPI.LCR_FIELDS.LINPOINT_NO, (bytCounter - 1).ToString()))
                                {
                                    // Product numbers passed to the configuration are one-based,
                                    // one above the LCR's product ID.
                                    clsVariables._clsConfiguration.PopulateLinearizationPointFields((bytProductID + 1).ToString(), bytCounter.ToString(), sender);
                                }
                            }

                            //Pull the data for the control fields.
                            clsVariables._clsConfiguration.PopulateCalibConfigFields(this.Controls, (byte)(bytProductID + 1), sender);
                            clsVariables._clsConfiguration.PopulateNotShownCalibFields((byte)(bytProductID + 1), sender);
                        }

                        //Test to see if we reached the active product ID.
                        if (bytProductID == bytInitialProductID)
                        {
                            // The loop ends here, once the initial product ID has been set and
                            // read or its set has failed, or on cancellation above. Any other ID
                            // whose set fails is stepped past without being read.
                            break;
                        }
                    }
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: PopulateConfigFields");
            }
        }

        /// <summary>
        /// Activate the field on this user control.
        /// </summary>
        public void Activate()
        {
            try
            {
                _log.Debug("START: Activate");

                // This setup runs once per control: field configuration first, then the field
                // events.
                if (!_blnVisited)
                {
                    //Load the field configuration file information.
                    clsVariables._clsFields.LoadControlFieldConfiguration(this.Controls);

                    //Setup lost focus, for all controls.
                    clsVariables._clsConfiguration.FieldEventSetup(this.Controls);

                    //Indicate that we have setup this form.
                    _blnVisited = true;
                }

                //If we are connected to an LCR, retrieve field values from the LCR.
                if (clsVariablesCS._clsLCRComm.IsConnected)
                {
                    ttpCalibrationSetup.SetToolTip(btnRegCSClear, "Restore field values from LCR");

                    // The toggle fields are shown or hidden on every activation, following
                    // HideLCR600Fields.
                    if (clsVariablesCS._clsLCRComm.HideLCR600Fields)
                    {
                        lblRegCSFlowRateToggle.Visible = false;
                        txtRegCSAux1FlowRateToggle.Visible = false;
                        lblRegCSAux2FlowRateToggle.Visible = false;
                        txtRegCSAux2FlowRateToggle.Visible = false;
                    }
                    else
                    { 
                        lblRegCSFlowRateToggle.Visible = true;
                        txtRegCSAux1FlowRateToggle.Visible = true;
                        lblRegCSAux2FlowRateToggle.Visible = true;
                        txtRegCSAux2FlowRateToggle.Visible = true;
                    }

                    RetrieveDataFromLCR(this.Controls);
                }
                else //Get the values from the configuration file.
                {
                    // An empty FQN means no configuration file is loaded, so Restore offers
                    // defaults.
                    if (clsVariables._clsConfiguration.FQN == "")
                    {
                        ttpCalibrationSetup.SetToolTip(btnRegCSClear, "Restore defaults");
                    }
                    else
                    {
                        ttpCalibrationSetup.SetToolTip(btnRegCSClear, "Restore field values from configuration file");
                    }

                    clsVariables._clsConfiguration.PopulateFieldData(this.Controls);
                    cboRegCSCalibrationNumber.Text = clsVariables._clsConfiguration.ProductNumber.ToString();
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
        /// Activates the fields of this user control only.
        /// </summary>
        public void ActivateFields()
        {
            try
            {
                _log.Debug("START: ActivateFields");

                if (!_blnVisited)
                {
                    //Load the field configuration file information.
                    clsVariables._clsFields.LoadControlFieldConfiguration(this.Controls);

                    //Setup lost focus, for all controls.
                    clsVariables._clsConfiguration.FieldEventSetup(this.Controls);

                    //Indicate that we have setup this form.
                    _blnVisited = true;
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: ActivateFields");
            }
        }
        
        /// <summary>
        /// Clears the values in this user control.
        /// </summary>
        /// <param name="blnUpdateForm"></param>
        public void Clear(bool blnUpdateForm)
        {
            try
            {
                _log.Debug("START: Clear");

                //Emit a Clear event.
                ConfigurationClear(this, blnUpdateForm);

                //Retrieve data from the configuration file if we are not connected 
                //to an LCR.
                if (!clsVariablesCS._clsLCRComm.IsConnected)
                {
                    clsVariables._clsConfiguration.PopulateFieldData(this.Controls);
                }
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
        /// Writes the changed values, on this user control, to the LCR.
        /// </summary>
        public void Save()
        {
            bool blnProductIdChanged = false;

            try
            {
                _log.Debug("START: Save");

                //If connected to an LCR, write the fields to the LCR.
                if (clsVariablesCS._clsLCRComm.IsConnected)
                {
                    UpdateStatus("Writing Product Calibration fields to the LCR, please wait...", true, false, false);

                    // These flags are read before WriteDataToLCR runs, so they reflect the edits
                    // about to be written.
                    if (clsVariablesCS._clsLCRComm.FieldChanged[(int)LCRComm.clsLCPAPI.LCR_FIELDS.COMP_TYPE] == 1 || clsVariablesCS._clsLCRComm.FieldChanged[(int)LCRComm.clsLCPAPI.LCR_FIELDS.COMP_PARAM] == 1 ||
                        clsVariablesCS._clsLCRComm.FieldChanged[(int)LCRComm.clsLCPAPI.LCR_FIELDS.BASE_TEMPERATURE] == 1)
                    {
                        blnProductIdChanged = true;
                    }

                    switch(clsVariablesCS._clsLCRComm.WriteDataToLCR(this.Controls))
                    {
                        case LCRComm.LCRComm.LCR_WRITE_STATUS.LW_FAIL:
                            // A read failure ends the save here, without the refresh below.
                            CommunicationFailed();
                            return;
                        case LCRComm.LCRComm.LCR_WRITE_STATUS.LW_SUCCEED:
                            UpdateStatus("Successfully wrote Calibration fields to the LCR", false, false, false);
                            break;
                        case LCRComm.LCRComm.LCR_WRITE_STATUS.LW_SUCCEED_WITH_ERRORS:
                            UpdateStatus("Red fields show errors writing Calibration fields to the LCR", false, false, false);
                            break;
                    }

                    //Only if we changed any of these fields did we possibly need
                    //to have their error states cleared.
                    if (blnProductIdChanged)
                    {
                        //The garbage values that may remain in these fields from
                        //writing to these fields from different compensation types
                        //can cause a problem, therefore get the latest values that
                        //and clear their old red background color.
                        //That way if the user switches compensation types, they will
                        //get the red error color again if need be.
                        SystemFrameworkCS.clsVariablesCS._clsLCRComm.ClearErrorBackground(txtRegCSCompensationParameter, false);
                        txtRegCSCompensationParameter.Text = clsVariables._clsConfiguration.CalibrationFieldLookup(cboRegCSCalibrationNumber.Text, LCRComm.clsLCPAPI.LCR_FIELDS.COMP_PARAM, false, false);

                        //Unused fields are shown as dashes, errors as blanks.
                        if (txtRegCSCompensationParameter.Text.Contains("NOT_USED"))
                        {
                            // A field reported as NOT_USED fills its box with dashes; with
                            // MaxLength 6 that is "------". A value starting with ERROR leaves the
                            // box blank.
                            txtRegCSCompensationParameter.Text = new string('-', txtRegCSCompensationParameter.MaxLength);
                        }
                        else if (txtRegCSCompensationParameter.Text.StartsWith("ERROR"))
                        {
                            txtRegCSCompensationParameter.Text = "";
                        }

                        SystemFrameworkCS.clsVariablesCS._clsLCRComm.ClearErrorBackground(txtRegCSBaseTemperature, false);
                        txtRegCSBaseTemperature.Text = clsVariables._clsConfiguration.CalibrationFieldLookup(cboRegCSCalibrationNumber.Text, LCRComm.clsLCPAPI.LCR_FIELDS.BASE_TEMPERATURE, false, false);

                        if (txtRegCSBaseTemperature.Text.Contains("NOT_USED"))
                        {
                            txtRegCSBaseTemperature.Text = new string('-', txtRegCSBaseTemperature.MaxLength);
                        }
                        else if (txtRegCSBaseTemperature.Text.StartsWith("ERROR"))
                        {
                            txtRegCSBaseTemperature.Text = "";
                        }

                        //Write the latest values to the configuration.
                        clsVariables._clsConfiguration.UpdateConfiguration(this.Controls, false);

                        //Indicate that the temp. and comp. fields have been synced up with the LCR and no
                        //longer need writing in any save actions.
                        clsVariablesCS._clsLCRComm.FieldChanged[(int)LCRComm.clsLCPAPI.LCR_FIELDS.COMP_PARAM] = 0;
                        clsVariablesCS._clsLCRComm.FieldChanged[(int)LCRComm.clsLCPAPI.LCR_FIELDS.BASE_TEMPERATURE] = 0;
                    }
                }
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
        /// Toggles the "apply to LCR" button, on this form.
        /// </summary>
        /// <param name="blnEnable"></param>
        public void EnableApplyToLCR(bool blnEnable)
        {
            try
            {
                _log.Debug("START: EnableApplyToLCR");

                btnRegCSApply.Enabled = blnEnable;
                btnRegCSBeginCalibration.Enabled = blnEnable;
                btnRegCSEndCalibration.Enabled = blnEnable;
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
        /// Retrieves data from the LCR and reports any errors that result.
        /// </summary>
        /// <param name="ccnControls"></param>
        /// <returns></returns>
        public bool RetrieveDataFromLCR(Control.ControlCollection ccnControls)
        {
            try
            {
                _log.Debug("START: RetrieveDataFromLCR");

                if (!clsVariablesCS._clsLCRComm.IsConnected)
                {
                    return false;
                }

                //Set the flag to indicate that we are currently retrieving data from
                //the LCR.
                _blnRetrievingData = true;

                UpdateStatus("Retrieving Calibration fields from the LCR, please wait...", true, false, false);

                switch (clsVariablesCS._clsLCRComm.RetrieveDataFromLCR(ccnControls))
                {
                    case LCRComm.LCRComm.LCR_READ_STATUS.LR_FAIL:
                        // On a read failure, the configuration is not updated.
                        CommunicationFailed();
                        break;
                    case LCRComm.LCRComm.LCR_READ_STATUS.LR_SUCCEED:
                        UpdateStatus("Successfully retrieved Calibration fields from the LCR", false, false, false);

                        //Possibility that the LCR product ID was changed below the level of EZCommand.
                        clsVariables._clsConfiguration.ProductNumber = Convert.ToInt32(cboRegCSCalibrationNumber.Text);

                        //Update the configuration data with the retrieved fields.
                        clsVariables._clsConfiguration.UpdateConfiguration(ccnControls, false);

                        break;
                    case LCRComm.LCRComm.LCR_READ_STATUS.LR_SUCCEED_WITH_ERRORS:
                        UpdateStatus("Red fields show errors retrieving Calibration fields from the LCR", false, false, false);

                        //Possibility that the LCR product ID was changed below the level of EZCommand.
                        clsVariables._clsConfiguration.ProductNumber = Convert.ToInt32(cboRegCSCalibrationNumber.Text);

                        //Update the configuration data with the retrieved fields.
                        clsVariables._clsConfiguration.UpdateConfiguration(ccnControls, false);

                        break;
                }

                //When the LCR-600 fields are hidden, remove the toggle selection
                //from the auxiliary output lists.
                if (clsVariablesCS._clsLCRComm.HideLCR600Fields)
                {
                    // The item text is checked before removal, so a repeat call does not remove a
                    // different item now at index 4. Both lists need at least five items.
                    if (cboRegCSAuxiliaryOutput1.GetItemText(4, 0).ToString().StartsWith("Toggle"))
                    {
                        cboRegCSAuxiliaryOutput1.RemoveItem(4);
                    }
                    if (cboRegCSAuxiliaryOutput2.GetItemText(4, 0).ToString().StartsWith("Toggle"))
                    {
                        cboRegCSAuxiliaryOutput2.RemoveItem(4);
                    }
                }

                // true means the retrieval ran without an exception, not that every field was
                // read.
                return true;
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _blnRetrievingData = false;

                _log.Debug("END: RetrieveDataFromLCR");
            }

            return false;
        }
        
        /// <summary>
        /// Clears the fields of this user control and any child user controls (if any).
        /// </summary>
        /// <param name="ccnWalk"></param>
        public void ClearFields(Control.ControlCollection ccnWalk)
        {
            try
            {
                _log.Debug("START: ClearFields");

                clsVariablesCS._clsLCRComm.ClearFields(ccnWalk);
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: ClearFields");
            }
        }

        #endregion
    }
}
