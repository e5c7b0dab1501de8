/*
 * Handles the main window's tab page lifecycle and the live-refresh callbacks from the LCR
 * communication object. The Deselecting handlers ask whether to save, discard or stay when the
 * page being left reports IsDirty. The Selected handlers prepare the new page and set which fields
 * the refresh reads. Page save and clear requests go through ucl_ConfigurationSave and
 * ucl_ConfigurationClear, which use the control's name to decide whether the form-wide
 * ConfigurationSave or DiscardChanges runs. Callbacks raised on other threads call themselves
 * again on the UI thread through Invoke before touching controls, and every handler catches and
 * logs its own exceptions.
 */
namespace EZCommand
{
    using System;
    using System.Drawing;
    using System.IO.Ports;
    using System.Security.Cryptography;
    using System.Windows.Forms;
    using LCRComm;
    using RectTracker;
    using SystemFrameworkCS;

    public partial class frmMain : Form
    {
        /// <summary>
        /// Runs before a registration sub-tab loses focus; e.TabPage is the page being left, not
        /// the one being entered. The five setup pages prompt only while no LCR is connected, the
        /// ticket page prompts whenever it is dirty, and the Security page never prompts.
        /// </summary>
        private void tabRegistration_Deselecting(object sender, TabControlCancelEventArgs e)
        {
            try
            {
                _log.Debug("START: tabRegistration_Deselecting");

                switch (e.TabPage.Name)
                {
                    case TAB_REGISTRATION_PRESET_AND_DELIVERY:
                        // While an LCR is connected the prompt is skipped, so dirty changes on
                        // this page stay in the control and the tab change goes ahead.
                        if (!clsVariablesCS._clsLCRComm.IsConnected && uclPresetAndDelivery1.IsDirty)
                        {
                            // The answer picks one of three outcomes: Yes saves, No discards, and
                            // Cancel blocks the tab change. No other result is possible with
                            // YesNoCancel.
                            switch (MessageBox.Show("Changes were made to the configuration, do you want to save?\nSelecting 'Yes' will save, 'No' will discard, 'Cancel' will return you to the current page", "EZCommand", MessageBoxButtons.YesNoCancel))
                            {
                                case DialogResult.Yes:
                                    // The control saves itself first. Then ucl_ConfigurationSave
                                    // calls ConfigurationSave(false), because this control's name
                                    // is in that method's list.
                                    uclPresetAndDelivery1.Save();
                                    ucl_ConfigurationSave(uclPresetAndDelivery1);
                                    break;
                                case DialogResult.No:
                                    // The three configuration pages discard through the form-wide
                                    // DiscardChanges(false). The calibration, delivery display and
                                    // ticket pages call their own Clear(false) instead.
                                    DiscardChanges(false);
                                    break;
                                case DialogResult.Cancel:
                                    // Setting Cancel keeps the user on this page. Yes and No both
                                    // let the tab change proceed once their action has run.
                                    e.Cancel = true;
                                    break;
                            }
                        }
                        break;

                    case TAB_REGISTRATION_GENERAL_SETUP:
                        if (!clsVariablesCS._clsLCRComm.IsConnected && uclGeneralSetup1.IsDirty)
                        {
                            switch (MessageBox.Show("Changes were made to the configuration, do you want to save?\nSelecting 'Yes' will save, 'No' will discard, 'Cancel' will return you to the current page", "EZCommand", MessageBoxButtons.YesNoCancel))
                            {
                                case DialogResult.Yes:
                                    uclGeneralSetup1.Save();
                                    ucl_ConfigurationSave(uclGeneralSetup1);
                                    break;
                                case DialogResult.No:
                                    DiscardChanges(false);
                                    break;
                                case DialogResult.Cancel:
                                    e.Cancel = true;
                                    break;
                            }
                        }
                        break;

                    case TAB_REGISTRATION_SYSTEM_SETUP:
                        if (!clsVariablesCS._clsLCRComm.IsConnected && uclSystemSetup1.IsDirty)
                        {
                            switch (MessageBox.Show("Changes were made to the configuration, do you want to save?\nSelecting 'Yes' will save, 'No' will discard, 'Cancel' will return you to the current page", "EZCommand", MessageBoxButtons.YesNoCancel))
                            {
                                case DialogResult.Yes:
                                    uclSystemSetup1.Save();
                                    ucl_ConfigurationSave(uclSystemSetup1);
                                    break;
                                case DialogResult.No:
                                    DiscardChanges(false);
                                    break;
                                case DialogResult.Cancel:
                                    e.Cancel = true;
                                    break;
                            }
                        }
                        break;

                    case TAB_REGISTRATION_CALIBRATION_SETUP:
                        if (!clsVariablesCS._clsLCRComm.IsConnected && uclCalibrationSetup1.IsDirty)
                        {
                            switch (MessageBox.Show("Changes were made to the calibration, do you want to save?\nSelecting 'Yes' will save, 'No' will discard, 'Cancel' will return you to the current page", "EZCommand", MessageBoxButtons.YesNoCancel))
                            {
                                case DialogResult.Yes:
                                    uclCalibrationSetup1.Save();
                                    ucl_ConfigurationSave(uclCalibrationSetup1);
                                    break;
                                case DialogResult.No:
                                    // The calibration page discards with its own Clear(false) and
                                    // does not go through DiscardChanges.
                                    uclCalibrationSetup1.Clear(false);
                                    break;
                                case DialogResult.Cancel:
                                    e.Cancel = true;
                                    break;
                            }
                        }
                        break;

                    case TAB_REGISTRATION_DELIVERY_DISPLAY:
                        if (!clsVariablesCS._clsLCRComm.IsConnected && uclDeliveryDisplay1.IsDirty)
                        {
                            switch (MessageBox.Show("Changes were made to the delivery display, do you want to save?\nSelecting 'Yes' will save, 'No' will discard, 'Cancel' will return you to the current page", "EZCommand", MessageBoxButtons.YesNoCancel))
                            {
                                case DialogResult.Yes:
                                    uclDeliveryDisplay1.Save();
                                    // uclDeliveryDisplay1 is not among the names
                                    // ucl_ConfigurationSave handles, so after the control's own
                                    // Save this call only writes its log lines.
                                    ucl_ConfigurationSave(uclDeliveryDisplay1);
                                    break;
                                case DialogResult.No:
                                    uclDeliveryDisplay1.Clear(false);
                                    break;
                                case DialogResult.Cancel:
                                    e.Cancel = true;
                                    break;
                            }
                        }
                        break;

                    case TAB_REGISTRATION_TICKET:
                        // The ticket page has no connection check. A Yes only calls the control's
                        // Save, and no form-wide ConfigurationSave follows.
                        if (uclTicket1.IsDirty)
                        {
                            switch (MessageBox.Show("Changes were made to the ticket, do you want to save?\nSelecting 'Yes' will save, 'No' will discard, 'Cancel' will return you to the current page", "EZCommand", MessageBoxButtons.YesNoCancel))
                            {
                                case DialogResult.Yes:
                                    uclTicket1.Save();
                                    break;
                                case DialogResult.No:
                                    uclTicket1.Clear(false);
                                    break;
                                case DialogResult.Cancel:
                                    e.Cancel = true;
                                    break;
                            }
                        }
                        break;

                    case TAB_REGISTRATION_SECURITY:
                        _log.Debug("Leaving Security tab");
                        // The password field is written only when CurrentSecurity equals 4 as the
                        // Security page is left. At any other level, leaving the page does nothing
                        // beyond the debug line.
                        if (clsVariablesCS._clsLCRComm.CurrentSecurity == 4)
                        {
                            _log.Debug("Security is at Factory level");
                            // The exit message is logged and shown only when LCPSetField returns
                            // false. A true return leaves the status label as it was.
                            if (!clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.LCR_FIELD_PASSWORD, ""))
                            {
                                _log.Debug("Exited Factory mode");
                                this.ucl_UpdateStatus("Exited Factory mode", false, false, false);
                                break;
                            }
                        }
                        break;
                }
            }
            catch (Exception exception)
            {
                // The exception is logged and swallowed. e.Cancel keeps the value it had at that
                // point, so the tab change still goes through unless Cancel was already set.
                _log.ErrorException(exception.Message, exception);
            }
            finally
            {
                _log.Debug("END: tabRegistration_Deselecting");
            }
        }

        /// <summary>
        /// Prepares the POS page that has just been shown. Each case clears old field error marks
        /// and activates the control. It then enables the control's apply-to-LCR action only while
        /// connected and reapplies field security for the current level.
        /// </summary>
        private void tabPOSSettings_Selected(object sender, TabControlEventArgs e)
        {
            try
            {
                _log.Debug("START: tabPOSSettings_Selected");

                // The refresh set is cleared before the page is rebuilt, so the refresh thread
                // reads no fields in the meantime. If a step below throws, the set stays null and
                // no fields refresh until the next selection.
                clsVariablesCS._clsLCRComm.RefreshSet = null;
                switch (tabPOSSettings.SelectedTab.Name)
                {
                    case TAB_POS_ALL_PRODUCT_SETTINGS:
                        clsVariables._clsFields.ClearFieldErrors(uclPOSAllProductSettings1.Controls);
                        uclPOSAllProductSettings1.Activate();
                        uclPOSAllProductSettings1.EnableApplyToLCR(clsVariablesCS._clsLCRComm.IsConnected);
                        clsVariables._clsFields.CheckFieldSecurity(uclPOSAllProductSettings1.Controls);
                        break;

                    case TAB_POS_PRODUCT_SETUP:
                        clsVariables._clsFields.ClearFieldErrors(uclPOSProductSetupDetail1.Controls);
                        // The product setup page also calls ActivateFields on the calibration
                        // setup control from the registration tab, before its own Activate.
                        uclCalibrationSetup1.ActivateFields();
                        uclPOSProductSetupDetail1.Activate();
                        uclPOSProductSetupDetail1.EnableApplyToLCR(clsVariablesCS._clsLCRComm.IsConnected);
                        clsVariables._clsFields.CheckFieldSecurity(uclPOSProductSetupDetail1.Controls);
                        break;

                    case TAB_POS_TAX:
                        clsVariables._clsFields.ClearFieldErrors(uclPOSTax1.Controls);
                        uclPOSTax1.Activate();
                        uclPOSTax1.EnableApplyToLCR(clsVariablesCS._clsLCRComm.IsConnected);
                        clsVariables._clsFields.CheckFieldSecurity(uclPOSTax1.Controls);
                        break;

                    case TAB_POS_VOLUME_DISCOUNT:
                        clsVariables._clsFields.ClearFieldErrors(uclPOSVolumeDiscount1.Controls);
                        uclPOSVolumeDiscount1.Activate();
                        uclPOSVolumeDiscount1.EnableApplyToLCR(clsVariablesCS._clsLCRComm.IsConnected);
                        clsVariables._clsFields.CheckFieldSecurity(uclPOSVolumeDiscount1.Controls);
                        break;

                    case TAB_POS_CASH_DISCOUNT:
                        clsVariables._clsFields.ClearFieldErrors(uclPOSCashDiscount1.Controls);
                        uclPOSCashDiscount1.Activate();
                        uclPOSCashDiscount1.EnableApplyToLCR(clsVariablesCS._clsLCRComm.IsConnected);
                        clsVariables._clsFields.CheckFieldSecurity(uclPOSCashDiscount1.Controls);
                        break;

                    case TAB_POS_MISCELLANEOUS_CHARGES:
                        clsVariables._clsFields.ClearFieldErrors(uclPOSMiscellaneousCharges1.Controls);
                        uclPOSMiscellaneousCharges1.Activate();
                        uclPOSMiscellaneousCharges1.EnableApplyToLCR(clsVariablesCS._clsLCRComm.IsConnected);
                        clsVariables._clsFields.CheckFieldSecurity(uclPOSMiscellaneousCharges1.Controls);
                        break;

                    case TAB_POS_PRICE_UPDATE:
                        clsVariables._clsFields.ClearFieldErrors(uclPOSPriceUpdate1.Controls);
                        uclPOSPriceUpdate1.Activate();
                        uclPOSPriceUpdate1.EnableApplyToLCR(clsVariablesCS._clsLCRComm.IsConnected);
                        clsVariables._clsFields.CheckFieldSecurity(uclPOSPriceUpdate1.Controls);
                        break;
                }
                // The live refresh reads the fields the page now shows.
                clsVariablesCS._clsLCRComm.RefreshSet = clsVariables._clsFields.FindRefreshFieldIDs(tabPOSSettings.SelectedTab.Controls);
            }
            catch (Exception exception)
            {
                // An exception here skips the RefreshSet assignment above, which leaves live
                // refresh off for this page.
                _log.ErrorException(exception.Message, exception);
            }
            finally
            {
                _log.Debug("END: tabPOSSettings_Selected");
            }
        }

        /// <summary>
        /// Uses the same save, discard or stay prompt as the registration pages, but without a
        /// connection check: a dirty POS page prompts whether or not an LCR is connected.
        /// </summary>
        private void tabPOSSettings_Deselecting(object sender, TabControlCancelEventArgs e)
        {
            try
            {
                _log.Debug("START: tabPOSSettings_Deselecting");

                switch (e.TabPage.Name)
                {
                    case TAB_POS_ALL_PRODUCT_SETTINGS:
                        if (uclPOSAllProductSettings1.IsDirty)
                        {
                            switch (MessageBox.Show("Changes were made to product settings, do you want to save?\nSelecting 'Yes' will save, 'No' will discard, 'Cancel' will return you to the current page", "EZCommand", MessageBoxButtons.YesNoCancel))
                            {
                                case DialogResult.Yes:
                                    uclPOSAllProductSettings1.Save();
                                    ucl_ConfigurationSave(uclPOSAllProductSettings1);
                                    break;
                                case DialogResult.No:
                                    // No discards through the control's own Clear(false), never
                                    // through the form-wide DiscardChanges.
                                    uclPOSAllProductSettings1.Clear(false);
                                    break;
                                case DialogResult.Cancel:
                                    e.Cancel = true;
                                    break;
                            }
                        }
                        break;

                    case TAB_POS_PRODUCT_SETUP:
                        if (uclPOSProductSetupDetail1.IsDirty)
                        {
                            switch (MessageBox.Show("Changes were made to the product configuration, do you want to save?\nSelecting 'Yes' will save, 'No' will discard, 'Cancel' will return you to the current page", "EZCommand", MessageBoxButtons.YesNoCancel))
                            {
                                case DialogResult.Yes:
                                    uclPOSProductSetupDetail1.Save();
                                    ucl_ConfigurationSave(uclPOSProductSetupDetail1);
                                    break;
                                case DialogResult.No:
                                    uclPOSProductSetupDetail1.Clear(false);
                                    break;
                                case DialogResult.Cancel:
                                    e.Cancel = true;
                                    break;
                            }
                        }
                        break;

                    case TAB_POS_TAX:
                        if (uclPOSTax1.IsDirty)
                        {
                            switch (MessageBox.Show("Changes were made to the tax category configuration, do you want to save?\nSelecting 'Yes' will save, 'No' will discard, 'Cancel' will return you to the current page", "EZCommand", MessageBoxButtons.YesNoCancel))
                            {
                                case DialogResult.Yes:
                                    uclPOSTax1.Save();
                                    ucl_ConfigurationSave(uclPOSTax1);
                                    break;
                                case DialogResult.No:
                                    uclPOSTax1.Clear(false);
                                    break;
                                case DialogResult.Cancel:
                                    e.Cancel = true;
                                    break;
                            }
                        }
                        break;

                    case TAB_POS_VOLUME_DISCOUNT:
                        if (uclPOSVolumeDiscount1.IsDirty)
                        {
                            switch (MessageBox.Show("Changes were made to the volume discount configuration, do you want to save?\nSelecting 'Yes' will save, 'No' will discard, 'Cancel' will return you to the current page", "EZCommand", MessageBoxButtons.YesNoCancel))
                            {
                                case DialogResult.Yes:
                                    uclPOSVolumeDiscount1.Save();
                                    ucl_ConfigurationSave(uclPOSVolumeDiscount1);
                                    break;
                                case DialogResult.No:
                                    uclPOSVolumeDiscount1.Clear(false);
                                    break;
                                case DialogResult.Cancel:
                                    e.Cancel = true;
                                    break;
                            }
                        }
                        break;

                    case TAB_POS_CASH_DISCOUNT:
                        if (uclPOSCashDiscount1.IsDirty)
                        {
                            switch (MessageBox.Show("Changes were made to the cash discount configuration, do you want to save?\nSelecting 'Yes' will save, 'No' will discard, 'Cancel' will return you to the current page", "EZCommand", MessageBoxButtons.YesNoCancel))
                            {
                                case DialogResult.Yes:
                                    uclPOSCashDiscount1.Save();
                                    ucl_ConfigurationSave(uclPOSCashDiscount1);
                                    break;
                                case DialogResult.No:
                                    uclPOSCashDiscount1.Clear(false);
                                    break;
                                case DialogResult.Cancel:
                                    e.Cancel = true;
                                    break;
                            }
                        }
                        break;

                    case TAB_POS_MISCELLANEOUS_CHARGES:
                        if (uclPOSMiscellaneousCharges1.IsDirty)
                        {
                            switch (MessageBox.Show("Changes were made to the miscellaneous charge configuration, do you want to save?\nSelecting 'Yes' will save, 'No' will discard, 'Cancel' will return you to the current page", "EZCommand", MessageBoxButtons.YesNoCancel))
                            {
                                case DialogResult.Yes:
                                    uclPOSMiscellaneousCharges1.Save();
                                    ucl_ConfigurationSave(uclPOSMiscellaneousCharges1);
                                    break;
                                case DialogResult.No:
                                    uclPOSMiscellaneousCharges1.Clear(false);
                                    break;
                                case DialogResult.Cancel:
                                    e.Cancel = true;
                                    break;
                            }
                        }
                        break;

                    case TAB_POS_PRICE_UPDATE:
                        if (uclPOSPriceUpdate1.IsDirty)
                        {
                            // The price update prompt has no No branch. Answering No neither saves
                            // nor clears, and the tab change proceeds with the changes still in
                            // the control.
                            switch (MessageBox.Show("Changes were made to the price update, do you want to save?\nSelecting 'Yes' will save, 'No' will discard, 'Cancel' will return you to the current page", "EZCommand", MessageBoxButtons.YesNoCancel))
                            {
                                case DialogResult.Yes:
                                    uclPOSPriceUpdate1.Save();
                                    ucl_ConfigurationSave(uclPOSPriceUpdate1);
                                    break;
                                case DialogResult.Cancel:
                                    e.Cancel = true;
                                    break;
                            }
                        }
                        break;
                }
            }
            catch (Exception exception)
            {
                _log.ErrorException(exception.Message, exception);
            }
            finally
            {
                _log.Debug("END: tabPOSSettings_Deselecting");
            }
        }

        /// <summary>
        /// Warns about communication settings that cannot be used for flashing, then activates the
        /// loader for the selected flash sub-tab.
        /// </summary>
        private void tabFlashSoftware_Selected(object sender, TabControlEventArgs e)
        {
            try
            {
                _log.Debug("START: tabFlashSoftware_Selected");

                // Only NOT_SET and IP_COMMUNICATION produce a warning, and any other type passes
                // silently. The warning does not stop the method, so the loader below is activated
                // either way.
                switch (clsVariablesCS._clsLCRComm.LCPGetCommTypeSetting())
                {
                    case LCRComm.COMMUNICATION_TYPE.NOT_SET:
                        _log.Info("LCRComm: Communication settings are not set.");
                        MessageBox.Show("The LCP communication settings are incomplete. Goto Tools->Setup Communication to configure settings.", "EZCommand");
                        // The last two arguments put the text on the status bar as well and colour
                        // the status label with the error colour.
                        this.ucl_UpdateStatus("The LCP communication settings are not set.", false, true, true);
                        break;

                    case LCRComm.COMMUNICATION_TYPE.IP_COMMUNICATION:
                        _log.Info("LCRComm: Communication setting type is incorrect.");
                        MessageBox.Show("The LCP communication settings need to be set to Serial instead of IP to flash. Goto Tools->Setup Communication to configure settings.", "EZCommand");
                        this.ucl_UpdateStatus("Goto Tools->Setup Communication to switch to serial communication.", false, true, true);
                        break;
                }

                // The sub-tab's Name picks one of three loaders. A name not listed activates
                // nothing.
                switch (tabFlashSoftware.SelectedTab.Name)
                {
                    case TAB_FLASH_LCR_PLUS_PLUS:
                        uclLCRLoader1.Activate();
                        break;

                    case TAB_FLASH_LCR:
                        uclOldLoader1.Activate();
                        break;

                    case TAB_FLASH_LCR600:
                        uclNewLoader1.Activate();
                        break;
                }
            }
            catch (Exception exception)
            {
                _log.ErrorException(exception.Message, exception);
            }
            finally
            {
                _log.Debug("END: tabFlashSoftware_Selected");
            }
        }

        /// <summary>
        /// Chooses by the control's Name string, so renaming a control in the designer silently
        /// drops it from the save. Listed names run ConfigurationSave(false). Any other name, such
        /// as uclTicket1 or uclDeliveryDisplay1, does nothing here.
        /// </summary>
        private void ucl_ConfigurationSave(UserControl ucl)
        {
            try
            {
                _log.Debug("START: ucl_ConfigurationSave");

                switch (ucl.Name)
                {
                    case "uclGeneralSetup1":
                    case "uclSystemSetup1":
                    case "uclPresetAndDelivery1":
                    case "uclCalibrationSetup1":
                    case "uclPOSAllProductSettings1":
                    case "uclPOSProductSetupDetail1":
                    case "uclPOSCashDiscount1":
                    case "uclPOSVolumeDiscount1":
                    case "uclPOSMiscellaneousCharges1":
                    case "uclPOSTax1":
                    case "uclPOSPriceUpdate1":
                        this.ConfigurationSave(false);
                        break;
                }
            }
            catch (Exception exception)
            {
                _log.ErrorException(exception.Message, exception);
            }
            finally
            {
                _log.Debug("END: ucl_ConfigurationSave");
            }
        }

        /// <summary>
        /// Wraps UpdateCurrentPage so that a failure triggered by a page callback is logged here
        /// rather than thrown back into the control that raised it.
        /// </summary>
        private void ucl_UpdateCurrentPage()
        {
            try
            {
                _log.Debug("START: ucl_UpdateCurrentPage");

                this.UpdateCurrentPage();
            }
            catch (Exception exception)
            {
                _log.ErrorException(exception.Message, exception);
            }
            finally
            {
                _log.Debug("END: ucl_UpdateCurrentPage");
            }
        }

        /// <summary>
        /// Uses the same name-based dispatch as ucl_ConfigurationSave, but uclPOSPriceUpdate1 is
        /// not listed, so a clear request from that page does nothing. Listed names run
        /// DiscardChanges, with blnUpdateForm passed through unchanged.
        /// </summary>
        private void ucl_ConfigurationClear(UserControl ucl, bool blnUpdateForm)
        {
            try
            {
                _log.Debug("START: ucl_ConfigurationClear");

                switch (ucl.Name)
                {
                    case "uclCalibrationSetup1":
                    case "uclGeneralSetup1":
                    case "uclPresetAndDelivery1":
                    case "uclSystemSetup1":
                    case "uclPOSAllProductSettings1":
                    case "uclPOSCashDiscount1":
                    case "uclPOSMiscellaneousCharges1":
                    case "uclPOSProductSetupDetail1":
                    case "uclPOSTax1":
                    case "uclPOSVolumeDiscount1":
                        this.DiscardChanges(blnUpdateForm);
                        break;
                }
            }
            catch (Exception exception)
            {
                _log.ErrorException(exception.Message, exception);
            }
            finally
            {
                _log.Debug("END: ucl_ConfigurationClear");
            }
        }

        /// <summary>
        /// Can be called from any thread. The text always goes to the status label, and the status
        /// bar gets it only when blnUpdateStatusBar is true.
        /// </summary>
        private void ucl_UpdateStatus(string strStatusText, bool blnWaitCursor, bool blnUpdateStatusBar, bool blnError)
        {
            try
            {
                if (this.InvokeRequired)
                {
                    // Invoke blocks the calling thread until the UI thread has run this method
                    // with the same four arguments. The finally block still runs on the caller, so
                    // a cross-thread call logs END twice and START once.
                    base.Invoke(new dlgStatus(this.ucl_UpdateStatus), new object[] { strStatusText, blnWaitCursor, blnUpdateStatusBar, blnError });
                }
                else
                {
                    _log.Debug("START: ucl_UpdateStatus");

                    this.lblStatus.Text = strStatusText;
                    if (blnWaitCursor)
                    {
                        this.Cursor = Cursors.WaitCursor;
                    }
                    else
                    {
                        this.Cursor = Cursors.Default;
                    }
                    if (blnUpdateStatusBar)
                    {
                        this.sllStatus.Text = strStatusText;
                    }
                    if (blnError)
                    {
                        // Both colours are read from the communication object, so the status
                        // label's error and good colours are set there, not in this form.
                        this.lblStatus.BackColor = clsVariablesCS._clsLCRComm._clrErrorColor;
                    }
                    else
                    {
                        this.lblStatus.BackColor = clsVariablesCS._clsLCRComm._clrGoodColor;
                    }
                    // Pumps pending messages so the new text and cursor paint at once, even when
                    // the caller carries on with long work on the UI thread.
                    Application.DoEvents();
                }
            }
            catch (Exception exception)
            {
                _log.ErrorException(exception.Message, exception);
            }
            finally
            {
                _log.Debug("END: ucl_UpdateStatus");
            }
        }

        /// <summary>
        /// Reacts to a failed exchange with the LCR by disconnecting, and can be raised from any
        /// thread.
        /// </summary>
        private void ucl_CommunicationFailed()
        {
            try
            {
                _log.Debug("START: ucl_CommunicationFailed");

                if (this.InvokeRequired)
                {
                    // The flag records that the failure arrived on another thread. It is set
                    // before Invoke so that the UI-thread pass can hand it to SerialDisconnect.
                    this._blnCommunicationFailedInvoke = true;
                    // An empty argument array matches the parameterless delegate.
                    base.Invoke(new LCRComm.dlgCommunicationFailed(this.ucl_CommunicationFailed), new object[0]);
                }
                else
                {
                    // Without a connection, no message is shown and the flag is not reset, so a
                    // true value from a cross-thread call stays until a later failure while
                    // connected.
                    if (clsVariablesCS._clsLCRComm.IsConnected)
                    {
                        MessageBox.Show("Could not communicate with the LCR, disconnecting", "EZCommand");
                        this.SerialDisconnect(0, _blnCommunicationFailedInvoke);
                        _blnCommunicationFailedInvoke = false;
                    }
                    // The cursor is reset on every UI-thread pass, which removes a wait cursor
                    // left by an operation that was cut short.
                    this.Cursor = Cursors.Default;
                }
            }
            catch (Exception exception)
            {
                _log.ErrorException(exception.Message, exception);
            }
            finally
            {
                _log.Debug("END: ucl_CommunicationFailed");
            }
        }

        private void uclSystemSetup1_NodeChange(int intNode)
        {
            try
            {
                _log.Debug("START: uclSystemSetup1_NodeChange");

                // Keeps the status bar text up to and including '(Node ', then appends the new
                // node and ')', dropping anything after the old number. Example: 'Connected (Node
                // 3) COM1' with node 5 becomes 'Connected (Node 5)'. Without the marker, IndexOf
                // returns -1, so the first five characters are kept. Shorter text throws, the
                // exception is caught, and txtLCRNode keeps its old value.
                this.sllStatus.Text = this.sllStatus.Text.Substring(0, this.sllStatus.Text.IndexOf("(Node ") + 6) + intNode.ToString() + ")";
                this.txtLCRNode.Text = intNode.ToString();
            }
            catch (Exception exception)
            {
                _log.ErrorException(exception.Message, exception);
            }
            finally
            {
                _log.Debug("END: uclSystemSetup1_NodeChange");
            }
        }

        /// <summary>
        /// Called when the communication object reports a found LCR. It fills in the found node and
        /// connects to it.
        /// </summary>
        private void _clsLCRComm_LCRFound()
        {
            try
            {
                _log.Debug("START: _clsLCRComm_LCRFound");

                if (this.InvokeRequired)
                {
                    // Re-enters on the UI thread because both steps below touch controls.
                    base.Invoke(new LCRComm.dlgLCRFound(this._clsLCRComm_LCRFound), new object[0]);
                }
                else
                {
                    // The node text is written first, then the Connect button's click handler runs
                    // with null sender and arguments, as if the user had clicked it.
                    this.txtLCRNode.Text = clsVariablesCS._clsLCRComm.Node.ToString();
                    this.btnLCRConnect_Click(null, null);
                }
            }
            catch (Exception exception)
            {
                _log.ErrorException(exception.Message, exception);
            }
            finally
            {
                _log.Debug("END: _clsLCRComm_LCRFound");
            }
        }

        /// <summary>
        /// The DoEvents that ends each live refresh update. A close of the window that comes while
        /// it runs is carried out once it has returned, and an update the refresh thread queued
        /// before the window closed runs none: under Mono, a DoEvents during or after the close
        /// takes the quit that ends the program, which then never ends.
        /// </summary>
        private void RefreshDoEvents()
        {
            // After disposal nothing is pumped and both flags are left untouched.
            if (IsDisposed) return;
            // _blnRefreshEvents is true only while DoEvents runs. It is cleared before
            // _blnCloseAsked is checked, so the Close below runs outside that window.
            _blnRefreshEvents = true;
            Application.DoEvents();
            _blnRefreshEvents = false;
            if (_blnCloseAsked)
            {
                // The request is cleared before Close so it is carried out only once.
                _blnCloseAsked = false;
                Close();
            }
        }

        /// <summary>
        /// Reapplies field security to the visible sub-page after the refresh reports a security
        /// change.
        /// </summary>
        private void _clsLCRComm_RefreshSecurity()
        {
            TabPage tpgSelected = null;

            try
            {
                if (this.InvokeRequired)
                {
                    // Invoke waits for the UI thread, so the refresh thread does not continue
                    // until this update and its message pump are done.
                    base.Invoke(new LCRComm.dlgRefreshSecurity(this._clsLCRComm_RefreshSecurity), new object[0]);
                }
                else
                {
                    _log.Debug("START: _clsLCRComm_RefreshSecurity");

                    // Only the registration and POS tabs pick a page, and the flash tab returns
                    // early while the finally block still logs END. Any other main tab leaves
                    // tpgSelected null, so the Name access throws and is caught, and
                    // RefreshDoEvents is skipped.
                    switch (tabMain.SelectedTab.Name)
                    {
                        case TAB_MAIN_REGISTRATION:
                            tpgSelected = tabRegistration.SelectedTab;
                            break;

                        case TAB_MAIN_POS_SETTINGS:
                            tpgSelected = tabPOSSettings.SelectedTab;
                            break;

                        case TAB_MAIN_FLASH_SOFTWARE:
                            return;
                    }
                    // The ticket page is excluded from the field security check; the messages are
                    // pumped either way.
                    if (tpgSelected.Name != TAB_REGISTRATION_TICKET)
                    {
                        clsVariables._clsFields.CheckFieldSecurity(tpgSelected.Controls);
                    }
                    RefreshDoEvents();
                }
            }
            catch (Exception exception)
            {
                _log.ErrorException(exception.Message, exception);
            }
            finally
            {
                _log.Debug("END: _clsLCRComm_RefreshSecurity");
            }
        }

        /// <summary>
        /// Shows the LCR's selector switch position and diagnostic bits after each status refresh.
        /// </summary>
        private void _clsLCRComm_RefreshStatusUpdate()
        {
            try
            {
                if (this.InvokeRequired)
                {
                    base.Invoke(new LCRComm.dlgRefreshStatusUpdate(this._clsLCRComm_RefreshStatusUpdate), new object[0]);
                }
                else
                {
                    _log.Debug("START: _clsLCRComm_RefreshStatusUpdate");

                    // RefreshEnabled first follows the Tools menu check, and the DeliveryCode test
                    // below may then force it on.
                    clsVariablesCS._clsLCRComm.RefreshEnabled = mimToolsRefreshEnabled.Checked;

                    // DeviceStatus is masked with the switch field so that only the switch
                    // position bits choose the picture. Each masked value matches at most one case
                    // across the two switch statements. A value matching none leaves the current
                    // picture in place.
                    switch (clsVariablesCS._clsLCRComm.DeviceStatus & (byte)clsLCPAPI.LCR_MACHINE_STATUS.LCRSm_SWITCH)
                    {
                        case (int)clsLCPAPI.LCR_MACHINE_STATUS.MS_SWITCH_POSITION_CALIBRATE:
                            // Pictures load from the Graphics folder under _strFQN. A missing file
                            // makes Load throw; the exception is caught, and the diagnostics
                            // update and RefreshDoEvents are then skipped.
                            this.pbxLCRSwitch.Load(_strFQN + @"/Graphics/Selector Switch Calibration.bmp");
                            break;

                        case (int)clsLCPAPI.LCR_MACHINE_STATUS.MS_SWITCH_POSITION_PRINT:
                            this.pbxLCRSwitch.Load(_strFQN + @"/Graphics/Selector Switch Print.bmp");
                            break;

                        case (int)clsLCPAPI.LCR_MACHINE_STATUS.MS_SWITCH_POSITION_RUN:
                            this.pbxLCRSwitch.Load(_strFQN + @"/Graphics/Selector Switch Run.bmp");
                            break;
                    }

                    // When bit value 8 of DeliveryCode is set, refreshing stays on even if the
                    // menu item is unchecked.
                    if ((clsVariablesCS._clsLCRComm.DeliveryCode & 8) > 0)
                    {
                        clsVariablesCS._clsLCRComm.RefreshEnabled = true;
                    }

                    switch (clsVariablesCS._clsLCRComm.DeviceStatus & (byte)clsLCPAPI.LCR_MACHINE_STATUS.LCRSm_SWITCH)
                    {
                        case (int)clsLCPAPI.LCR_MACHINE_STATUS.MS_SWITCH_POSITION_SPRINT:
                            this.pbxLCRSwitch.Load(_strFQN + @"/Graphics/Selector Switch Shift.bmp");
                            break;

                        case (int)clsLCPAPI.LCR_MACHINE_STATUS.MS_SWITCH_POSITION_STOP:
                            this.pbxLCRSwitch.Load(_strFQN + @"/Graphics/Selector Switch Stop.bmp");
                            break;
                    }

                    // The diagnostics bit fields update after the switch picture. RefreshDoEvents
                    // then pumps messages and carries out any close requested meanwhile.
                    this.uclDiagnostics1.UpdateBitFields();
                    RefreshDoEvents();
                }
            }
            catch (Exception exception)
            {
                _log.ErrorException(exception.Message, exception);
            }
            finally
            {
                _log.Debug("END: _clsLCRComm_RefreshStatusUpdate");
            }
        }

        /// <summary>
        /// Writes one refreshed field value into the visible sub-page. Unlike the other refresh
        /// handlers, it does not pump messages afterwards.
        /// </summary>
        private void _clsLCRComm_RefreshFieldUpdate(clsLCPAPI.LCR_FIELDS intFieldID, string strValue)
        {
            TabPage tpgSelected = null;

            try
            {
                if (this.InvokeRequired)
                {
                    // The field ID and value pass through Invoke unchanged, and the refresh thread
                    // waits until the UI thread has written them.
                    base.Invoke(new LCRComm.dlgRefreshFieldUpdate(this._clsLCRComm_RefreshFieldUpdate), new object[] { intFieldID, strValue });
                }
                else
                {
                    _log.Debug("START: _clsLCRComm_RefreshFieldUpdate");

                    // Uses the same page choice as the security refresh. The flash tab returns
                    // early, and any other main tab leaves tpgSelected null, which throws below
                    // and is caught.
                    switch (tabMain.SelectedTab.Name)
                    {
                        case TAB_MAIN_REGISTRATION:
                            tpgSelected = tabRegistration.SelectedTab;
                            break;

                        case TAB_MAIN_POS_SETTINGS:
                            tpgSelected = tabPOSSettings.SelectedTab;
                            break;

                        case TAB_MAIN_FLASH_SOFTWARE:
                            return;
                    }

                    // The search starts in the Controls of the page's first child rather than the
                    // page itself, so only fields under Controls[0] can be updated. A page with no
                    // child controls throws, and the exception is caught.
                    clsVariables._clsFields.UpdateFieldByID(tpgSelected.Controls[0].Controls, intFieldID, strValue);
                }
            }
            catch (Exception exception)
            {
                _log.ErrorException(exception.Message, exception);
            }
            finally
            {
                _log.Debug("END: _clsLCRComm_RefreshFieldUpdate");
            }
        }
    }
}
