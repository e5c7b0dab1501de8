/*
 * Finds an LCR device on a range of serial node numbers, disconnects it and resets the form, and
 * saves, reloads or discards the configuration. LCRSearch tries each node in turn through
 * SerialTestConnect, which reports a status string to frmMain_SearchProgress. ConfigurationSave
 * sizes a modal progress dialog from a field count, then starts a BackgroundWorker:
 * DoConfigurationSave has each setup control fill in configuration fields and then writes them to
 * disk, ConfigurationSaveProgressChanged steps the dialog and ConfigurationSaveCompleted closes
 * it. The tab methods pass an action to whichever sub-page is selected under the registration or
 * POS main tab. State is shared through _frmProgress, _bwWriteConfigurationToDisk, the global LCR
 * comm object and the global configuration object.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.Diagnostics;
using System.IO;
using System.Windows.Forms;
using System.Resources;

namespace EZCommand
{
    public partial class frmMain : Form
    {
        /// <summary>
        /// Tries one node and reports exactly one status through frmMain_SearchProgress. The status
        /// starts as LCR_NOT_FOUND. After a successful connect, an empty Version gives LCR_ERROR, a
        /// Version starting with "VERSION" gives LCR_FOUND_UNKNOWN, and any other Version gives
        /// LCR_FOUND. strNode must parse as an int; otherwise int.Parse throws, the catch only logs
        /// it and no status is reported. In the default unchecked context the byte cast keeps only
        /// the low 8 bits, so "300" becomes node 44.
        /// </summary>
        public void SerialTestConnect(string strNode)
        {
            bool blnNewThread = true;
            string strStatus = LCR_NOT_FOUND;

            try
            {
                _log.Debug("START: SerialTestConnect");
                // When the call comes from a thread other than the form's UI thread, LCRConnect is
                // passed false for its new-thread flag; on the UI thread it gets true.
                if (InvokeRequired)
                {
                    blnNewThread = false;
                }
                if (SystemFrameworkCS.clsVariablesCS._clsLCRComm.LCRConnect((byte)int.Parse(strNode), blnNewThread))
                {
                    if (SystemFrameworkCS.clsVariablesCS._clsLCRComm.Version == "")
                    {
                        strStatus = LCR_ERROR;
                    }
                    else if (SystemFrameworkCS.clsVariablesCS._clsLCRComm.Version.StartsWith("VERSION"))
                    {
                        strStatus = LCR_FOUND_UNKNOWN;
                    }
                    else
                    {
                        strStatus = LCR_FOUND;
                    }
                }

                // Off the UI thread, a node that did not answer is reported as LCR_PROGRESS
                // instead of LCR_NOT_FOUND.
                if (InvokeRequired && strStatus == LCR_NOT_FOUND)
                {
                    strStatus = LCR_PROGRESS;
                }

                // The status is wrapped in an object array because that is the argument shape
                // frmMain_SearchProgress takes.
                object[] args = { strStatus };
                frmMain_SearchProgress(args);
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: SerialTestConnect");
            }
        }
        /// <summary>
        /// objStartEnd must be an object array whose first two items are boxed ints: the first node
        /// and the last node, both inclusive. For example, {1, 3} tries nodes 1, 2 and 3. A wrong
        /// shape or type throws, and the catch only logs it. The loop has no exit for a found node;
        /// it leaves early only when _blnSearchCanceled is set.
        /// </summary>
        public void LCRSearch(object objStartEnd)
        {
            int lngCounter = 0;
            int lngStart = 0;
            int lngEnd = 0;

            try
            {
                _log.Debug("START: LCRSearch");
                lngStart = (int)((object[])objStartEnd)[0];
                lngEnd = (int)((object[])objStartEnd)[1];
                lngCounter = lngStart;
                for (lngCounter = lngStart; lngCounter <= lngEnd; lngCounter++)
                {
                    // The flag is checked before each node, so a cancel takes effect at the next
                    // node boundary, not in the middle of a connect attempt.
                    if (_blnSearchCanceled)
                    {
                        if (SystemFrameworkCS.clsVariablesCS._clsLCRComm.IsConnected)
                        {
                            break;
                        }
                        // On a cancel with no live connection, the LCP02 port is closed before
                        // leaving. An open connection is left as it is.
                        LCRComm.clsLCPAPI.LCP02Close();
                        break;
                    }
                    else
                    {
                        ucl_UpdateStatus("Connecting to Node " + lngCounter.ToString(), true, false, false);
                        SerialTestConnect(lngCounter.ToString());
                    }
                }
                ucl_UpdateStatus("Search complete", false, false, false);
                // lngCounter passes lngEnd only if the loop ran without a break; with {1, 3} it
                // ends at 4. If start is greater than end, the loop never runs and
                // LCR_ERROR_SEARCH is reported at once.
                if (lngCounter > lngEnd && !_blnSearchCanceled)
                {
                    object[] args = { LCR_ERROR_SEARCH };
                    frmMain_SearchProgress(args);
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: LCRSearch");
            }
        }

        /// <summary>
        /// Disconnects the node and puts the form back into its not-connected state. The method
        /// returns false on every path, including after an exception. When blnOverrideMessage is
        /// true it also triggers the pump-and-print call first and resets lblStatus; sllStatus is
        /// reset either way.
        /// </summary>
        public bool SerialDisconnect(byte bytNode, bool blnOverrideMessage)
        {
            try
            {
                _log.Debug("START: SerialDisconnect");
                if (blnOverrideMessage)
                {
                    // Runs before LCRDisconnect below, while the node is still connected.
                    SystemFrameworkCS.clsVariablesCS._clsLCRComm.LCPActivatePumpAndPrint();
                }
                SystemFrameworkCS.clsVariablesCS._clsLCRComm.LCRDisconnect(bytNode);
                btnLCRConnect.Text = "Co&nnect";
                if (blnOverrideMessage)
                {
                    lblStatus.Text = "No LCR Connected";
                    lblStatus.BackColor = BackColor;
                }
                sllStatus.Text = "No LCR Connected";
                sllStatus.ForeColor = Color.Black;
                // Passing false turns off the print, run and stop buttons and turns the search
                // button and the node range boxes back on.
                EnableDisable(false);
                DisableApplyToLCR();
                pbxLCRSwitch.Load(_strFQN + @"/Graphics/Selector Switch None.bmp");
                // Restores the default product count. Unless LCR6_PRODUCT_COUNT equals
                // LCR2_PRODUCT_COUNT, the next ConfigurationSave then takes its 16 * 18 and 16 *
                // 20 field-count branch.
                SystemFrameworkCS.clsVariablesCS._clsLCRComm.ProductCount = LCRComm.LCRComm.LCR6_PRODUCT_COUNT;
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: SerialDisconnect");
            }
            return false;
        }

        /// <summary>
        /// blnFlag true enables the device actions and locks the search inputs; false does the
        /// reverse. The two groups are therefore never enabled at the same time by this method.
        /// </summary>
        public void EnableDisable(bool blnFlag)
        {
            try
            {
                _log.Debug("START: EnableDisable");
                btnPrint.Enabled = blnFlag;
                btnRun.Enabled = blnFlag;
                btnStop.Enabled = blnFlag;
                btnSPrint.Enabled = blnFlag;
                btnSearch.Enabled = !blnFlag;
                txtLCRNodeFrom.Enabled = !blnFlag;
                txtLCRNodeTo.Enabled = !blnFlag;
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: EnableDisable");
            }
        }

        /// <summary>
        /// Prompts only when no LCR is connected and the configuration is dirty. It returns true
        /// when the user picks No, and it returns ConfigurationSave's result when the user picks
        /// Yes. It returns false for Cancel, when no prompt was needed and on an exception, so a
        /// caller cannot tell Cancel from "nothing to save" by the return value alone.
        /// </summary>
        public bool ConfigurationCheckDirtySave()
        {
            try
            {
                _log.Debug("START: ConfigurationCheckDirtySave");
                // NOTE: if LCR not connected then follow normal check save prompting via IsDirty
                if (!SystemFrameworkCS.clsVariablesCS._clsLCRComm.IsConnected && EZCommand.clsVariables._clsConfiguration.IsDirty)
                {
                    DialogResult result = MessageBox.Show("Current configuration has been changed.  Would you like to save first?", "EZCommand", MessageBoxButtons.YesNoCancel);

                    switch (result)
                    {
                        // Cancel leaves the switch and reaches the return false below, the same
                        // value as the no-prompt case.
                        case DialogResult.Cancel:
                            // Cancel operation
                            break;
                        case DialogResult.Yes:
                            return ConfigurationSave(false);
                        case DialogResult.No:
                            return true;
                    }
                }

                return false;
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: ConfigurationCheckDirtySave");
            }
            return false;
        }

        /// <summary>
        /// Blocks the caller in a modal progress dialog while a BackgroundWorker fills in and
        /// writes the fields. The dialog's step total is worked out from the product count, whether
        /// POS is installed and onlyPOS. For example, with LCR2_PRODUCT_COUNT, POS installed and
        /// onlyPOS false, the total is NON_POS_FIELD_COUNT + POS_FIELD_COUNT + 72 + 80. Without POS
        /// the total is NON_POS_FIELD_COUNT + 72 + 80, whatever onlyPOS is.
        /// </summary>
        public bool ConfigurationSave(bool onlyPOS)
        {
            int intTotalFields, intDispenserPresetFields, intDispenserCalibrationFields;

            try
            {
                _log.Debug("START: ConfigurationSave");

                // NOTE: if no configuration file name, then 1st time run:
                //  perform a save AS
                if (clsVariables._clsConfiguration.FQN.Trim() == "")
                {
                    // An empty or whitespace-only FQN goes to ConfigurationSaveAs. That method
                    // sets FQN and calls back here, so the second call passes this check and
                    // saves.
                    return ConfigurationSaveAs(onlyPOS);
                }

                ucl_UpdateStatus("Saving configuration to disk...", false, false, false);

                if (SystemFrameworkCS.clsVariablesCS._clsLCRComm.ProductCount == LCRComm.LCRComm.LCR2_PRODUCT_COUNT)
                {
                    intDispenserPresetFields = 4 * 18;
                    intDispenserCalibrationFields = 4 * 20;
                }
                else
                {
                    intDispenserPresetFields = 16 * 18;
                    intDispenserCalibrationFields = 16 * 20;
                }

                // With POS not installed, onlyPOS has no effect on the count.
                if (!SystemFrameworkCS.clsVariablesCS._clsLCRComm.POSInstalled)
                {
                    intTotalFields = NON_POS_FIELD_COUNT + intDispenserPresetFields + intDispenserCalibrationFields;
                }
                else if (onlyPOS)
                {
                    intTotalFields = POS_FIELD_COUNT + intDispenserPresetFields + intDispenserCalibrationFields;
                }
                else
                {
                    intTotalFields = NON_POS_FIELD_COUNT + POS_FIELD_COUNT + intDispenserPresetFields + intDispenserCalibrationFields;
                }

                // intTotalFields becomes the dialog's step total. Each ProgressChanged report from
                // the worker advances the dialog one step.
                _frmProgress = new SystemFrameworkCS.frmProgress(this, "EZCommand", "Saving configuration to disk", "Progress...", intTotalFields, true);
                // The cancel handler is hooked before the worker starts and unhooked after
                // ShowDialog returns.
                _frmProgress.EventUserCancel += new SystemFrameworkCS.frmProgress.dlgEventUserCancel(_frmProgress_EventUserCancel);
                lock (_frmProgress)
                {
                    // A new worker is created for every save. ConfigurationSaveCompleted disposes
                    // it, so between saves this field holds a disposed worker.
                    _bwWriteConfigurationToDisk = new BackgroundWorker();
                    _bwWriteConfigurationToDisk.WorkerReportsProgress = true;
                    _bwWriteConfigurationToDisk.WorkerSupportsCancellation = true;
                    _bwWriteConfigurationToDisk.DoWork +=
                        new DoWorkEventHandler(DoConfigurationSave);
                    _bwWriteConfigurationToDisk.ProgressChanged +=
                        new ProgressChangedEventHandler(ConfigurationSaveProgressChanged);
                    _bwWriteConfigurationToDisk.RunWorkerCompleted +=
                        new RunWorkerCompletedEventHandler(ConfigurationSaveCompleted);
                }

                // Update configuration from the current page when no LCR is connected
                if (!SystemFrameworkCS.clsVariablesCS._clsLCRComm.IsConnected)
                {
                    // This runs on this thread before RunWorkerAsync, so edits on the visible page
                    // are already in the configuration when the worker starts reading.
                    UpdateCurrentConfiguration();
                }

                if (!_bwWriteConfigurationToDisk.IsBusy)
                {
                    // onlyPOS travels as e.Argument, and DoConfigurationSave unboxes it as a bool.
                    _bwWriteConfigurationToDisk.RunWorkerAsync(onlyPOS); //Asynchronously begins writing to disk.
                }

                // Blocks here until the dialog closes. ConfigurationSaveCompleted calls
                // OperationComplete on the dialog when the worker ends.
                _frmProgress.ShowDialog(this);
                _frmProgress.EventUserCancel -= _frmProgress_EventUserCancel;
                // The dialog is disposed and the field set to null. Any later progress or
                // completion event finds _frmProgress null and skips the dialog.
                _frmProgress.Dispose();
                _frmProgress = null;
                // A save the user cancelled returns false, so the caller does not go on.
                return !_bwWriteConfigurationToDisk.CancellationPending;
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: ConfigurationSave");
            }
            return false;
        }

        // This is the method that does the actual work.
        void DoConfigurationSave(object sender, DoWorkEventArgs e)
        {
            // Runs on the worker thread. General setup is filled first, unless onlyPOS is set;
            // then system setup; then calibration; then the six POS controls, only when POS is
            // installed; and finally the fields are written to disk. Each control receives the
            // worker as sender. Cancellation is checked only between controls. Setting e.Cancel is
            // what makes RunWorkerCompleted report Cancelled.
            try
            {
                _log.Debug("START: DoConfigurationSave");
                BackgroundWorker worker = sender as BackgroundWorker;
                bool onlyPOS = (bool)e.Argument;

                if (!onlyPOS)
                {
                    uclGeneralSetup1.PopulateConfigFields(sender);

                    if (worker.CancellationPending)
                    {
                        e.Cancel = true;
                        return; //Returning exits this method.
                }
                }

                // System setup is filled on both full and POS-only saves and is also given
                // onlyPOS.
                uclSystemSetup1.PopulateConfigFields(sender, onlyPOS);

                if (worker.CancellationPending)
                {
                    e.Cancel = true;
                    return; //Returning exits this method.
                }

                uclCalibrationSetup1.PopulateConfigFields(sender);

                if (worker.CancellationPending)
                {
                    e.Cancel = true;
                    return; //Returning exits this method.
                }

                if (SystemFrameworkCS.clsVariablesCS._clsLCRComm.POSInstalled)
                {
                    uclPOSAllProductSettings1.PopulateConfigFields(sender);

                    if (worker.CancellationPending)
                    {
                        e.Cancel = true;
                        return; //Returning exits this method.
                    }

                    uclPOSProductSetupDetail1.PopulateConfigFields(sender);

                    if (worker.CancellationPending)
                    {
                        e.Cancel = true;
                        return; //Returning exits this method.
                    }

                    uclPOSCashDiscount1.PopulateConfigFields(sender);

                    if (worker.CancellationPending)
                    {
                        e.Cancel = true;
                        return; //Returning exits this method.
                    }

                    uclPOSTax1.PopulateConfigFields(sender);

                    if (worker.CancellationPending)
                    {
                        e.Cancel = true;
                        return; //Returning exits this method.
                    }

                    uclPOSVolumeDiscount1.PopulateConfigFields(sender);

                    if (worker.CancellationPending)
                    {
                        e.Cancel = true;
                        return; //Returning exits this method.
                    }

                    uclPOSMiscellaneousCharges1.PopulateConfigFields(sender);

                    if (worker.CancellationPending)
                    {
                        e.Cancel = true;
                        return; //Returning exits this method.
                    }
                }

                // The DMS configuration is written only on a full save and only after the field
                // write succeeded. A failed field write skips it and shows a failure status.
                if (clsVariables._clsConfiguration.SaveFieldsToDisk())
                {
                    if (!onlyPOS)
                    {
                        clsVariables._clsConfiguration.SaveDMSConfiguration();
                    }

                    ucl_UpdateStatus("Configuration save to disk successful", false, false, false);
                }
                else
                {
                    ucl_UpdateStatus("Configuration save to disk failed", false, false, true);
                }
            }
            catch (Exception ex)
            {
                // While _blnCancel is set, the exception is only logged and not shown in the
                // status bar.
                if (!_blnCancel)
                {
                    ucl_UpdateStatus("Configuration failed to download to disk. Error = " + ex.Message, false, false, true);
                }
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: ConfigurationSaveThread");
            }
        }

        /// <summary>
        /// Runs after the worker ends, whether it finished, was cancelled or threw. It closes the
        /// progress dialog and disposes the worker.
        /// </summary>
        void ConfigurationSaveCompleted(object sender, RunWorkerCompletedEventArgs e)
        {
            try
            {
                _log.Debug("START: ConfigurationSaveCompleted");
                BackgroundWorker worker = sender as BackgroundWorker;

                // Cancelled is true only when DoConfigurationSave set e.Cancel. Exceptions inside
                // it are caught there, so they arrive here as an ordinary completion.
                if (e.Cancelled)
                {
                    ucl_UpdateStatus("Configuration save to disk cancelled", false, false, true);
                }

                // Only closed here: ConfigurationSave releases the dialog once ShowDialog returns.
                // Disposed inside its own modal loop, it can leave Mono's ShowDialog waiting for good.
                if (_frmProgress != null)
                {
                    _frmProgress.OperationComplete();
                }

                // The worker is disposed here, but ConfigurationSave still reads its
                // CancellationPending after ShowDialog returns.
                worker.Dispose();

            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: ConfigurationSaveCompleted");
            }
        }

        /// <summary>
        /// Raised through the synchronization context captured by RunWorkerAsync. Each report
        /// advances the dialog by exactly one step, whatever percentage it carries.
        /// </summary>
        void ConfigurationSaveProgressChanged(object sender, ProgressChangedEventArgs e)
        {
            BackgroundWorker worker = sender as BackgroundWorker;

            if (worker.CancellationPending)
            {
                worker.CancelAsync();
            }
            // Reports that arrive after ConfigurationSave has released the dialog are dropped.
            if (_frmProgress != null)
            {
                _frmProgress.ProgressStep();
            }
        }

        /// <summary>
        /// Asks for a file name. An empty name, which PromptForFilename also returns on an error,
        /// gives false with FQN unchanged. Otherwise FQN is set before the nested
        /// ConfigurationSave, so that call saves instead of prompting again. The method then
        /// returns true whatever ConfigurationSave returned. Only the file name part of the path is
        /// shown in the status bar.
        /// </summary>
        public bool ConfigurationSaveAs(bool onlyPOS)
        {
            string StrFileName = "";
            try
            {
                _log.Debug("START: ConfigurationSaveAs");
                StrFileName = PromptForFilename(true);
                if (StrFileName != "")
                {
                    clsVariables._clsConfiguration.FQN = StrFileName;
                    // save to disk
                    ConfigurationSave(onlyPOS);
                    // update configuration file field
                    sllConfigurationFile.Text = new FileInfo(StrFileName).Name;
                    // update close configuration menu to be enabled
                    closeCurrentConfigurationToolStripMenuItem.Visible = true;
                    return true;
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: ConfigurationSaveAs");
            }
            return false;
        }

        /// <summary>
        /// blnSave true opens the save browser and false opens the open browser; both start in
        /// _strConfigurationPath and filter to *.xml. On an exception the method returns an empty
        /// string, which ConfigurationSaveAs treats as no file chosen.
        /// </summary>
        public string PromptForFilename(bool blnSave)
        {
            try
            {
                _log.Debug("START: PromptForFilename");
                if (blnSave)
                {
                    return SystemFrameworkCS.clsFunctions.ShowFileSaveBrowser("EZCommand: Save Configuration File", _strConfigurationPath, "Configuration (*.xml)|*.xml");
                }
                else
                {
                    return SystemFrameworkCS.clsFunctions.ShowFileOpenBrowser("EZCommand: Open Configuration File", _strConfigurationPath, "Configuration (*.xml)|*.xml");
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: PromptForFilename");
            }
            return "";
        }

        /// <summary>
        /// Copies the values on the one visible sub-page into the configuration; other pages are
        /// not touched. The price update page saves through its own Save call instead. A selected
        /// main or sub tab that matches none of these names changes nothing.
        /// </summary>
        public void UpdateCurrentConfiguration()
        {
            try
            {
                _log.Debug("START: UpdateCurrentConfiguration");
                switch (tabMain.SelectedTab.Name)
                {
                    case TAB_MAIN_REGISTRATION:
                        switch (tabRegistration.SelectedTab.Name)
                        {
                            case TAB_REGISTRATION_PRESET_AND_DELIVERY:
                                clsVariables._clsConfiguration.UpdateConfiguration(uclPresetAndDelivery1.Controls, false);
                                break;
                            case TAB_REGISTRATION_GENERAL_SETUP:
                                clsVariables._clsConfiguration.UpdateConfiguration(uclGeneralSetup1.Controls, false);
                                break;
                            case TAB_REGISTRATION_SYSTEM_SETUP:
                                clsVariables._clsConfiguration.UpdateConfiguration(uclSystemSetup1.Controls, false);
                                break;
                            case TAB_REGISTRATION_CALIBRATION_SETUP:
                                clsVariables._clsConfiguration.UpdateConfiguration(uclCalibrationSetup1.Controls, false);
                                break;
                        }
                        break;
                    case TAB_MAIN_POS_SETTINGS:
                        switch (tabPOSSettings.SelectedTab.Name)
                        {
                            case TAB_POS_ALL_PRODUCT_SETTINGS:
                                clsVariables._clsConfiguration.UpdateConfiguration(uclPOSAllProductSettings1.Controls, false);
                                break;
                            case TAB_POS_PRODUCT_SETUP:
                                clsVariables._clsConfiguration.UpdateConfiguration(uclPOSProductSetupDetail1.Controls, false);
                                break;
                            case TAB_POS_TAX:
                                clsVariables._clsConfiguration.UpdateConfiguration(uclPOSTax1.Controls, false);
                                break;
                            case TAB_POS_VOLUME_DISCOUNT:
                                clsVariables._clsConfiguration.UpdateConfiguration(uclPOSVolumeDiscount1.Controls, false);
                                break;
                            case TAB_POS_CASH_DISCOUNT:
                                clsVariables._clsConfiguration.UpdateConfiguration(uclPOSCashDiscount1.Controls, false);
                                break;
                            case TAB_POS_MISCELLANEOUS_CHARGES:
                                clsVariables._clsConfiguration.UpdateConfiguration(uclPOSMiscellaneousCharges1.Controls, false);
                                break;
                            case TAB_POS_PRICE_UPDATE:
                                uclPOSPriceUpdate1.Save();
                                break;
                        }
                        break;
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: UpdateCurrentConfiguration");
            }
        }

        /// <summary>
        /// Calls Activate on the visible sub-page only. DiscardChanges uses it so that the page on
        /// screen shows the configuration it has just reset or reloaded.
        /// </summary>
        public void UpdateCurrentPage()
        {
            try
            {
                _log.Debug("START: UpdateCurrentPage");
                switch (tabMain.SelectedTab.Name)
                {
                    case TAB_MAIN_REGISTRATION:
                        switch (tabRegistration.SelectedTab.Name)
                        {
                            case TAB_REGISTRATION_PRESET_AND_DELIVERY:
                                uclPresetAndDelivery1.Activate();
                                break;
                            case TAB_REGISTRATION_GENERAL_SETUP:
                                uclGeneralSetup1.Activate();
                                break;
                            case TAB_REGISTRATION_SYSTEM_SETUP:
                                uclSystemSetup1.Activate();
                                break;
                            case TAB_REGISTRATION_CALIBRATION_SETUP:
                                uclCalibrationSetup1.Activate();
                                break;
                        }
                        break;
                    case TAB_MAIN_POS_SETTINGS:
                        switch (tabPOSSettings.SelectedTab.Name)
                        {
                            case TAB_POS_ALL_PRODUCT_SETTINGS:
                                uclPOSAllProductSettings1.Activate();
                                break;
                            case TAB_POS_PRODUCT_SETUP:
                                uclPOSProductSetupDetail1.Activate();
                                break;
                            case TAB_POS_TAX:
                                uclPOSTax1.Activate();
                                break;
                            case TAB_POS_VOLUME_DISCOUNT:
                                uclPOSVolumeDiscount1.Activate();
                                break;
                            case TAB_POS_CASH_DISCOUNT:
                                uclPOSCashDiscount1.Activate();
                                break;
                            case TAB_POS_MISCELLANEOUS_CHARGES:
                                uclPOSMiscellaneousCharges1.Activate();
                                break;
                            case TAB_POS_PRICE_UPDATE:
                                uclPOSPriceUpdate1.Activate();
                                break;
                        }
                        break;
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: UpdateCurrentPage");
            }
        }

        /// <summary>
        /// An FQN that is exactly empty means no file is attached, so the configuration is reset to
        /// its initial values. Any other FQN, including whitespace only, reloads the fields from
        /// that file. ConfigurationSave trims FQN before its own check, so the two checks differ
        /// for whitespace-only names.
        /// </summary>
        public void DiscardChanges(bool blnUpdateCurrentPage)
        {
            try
            {
                _log.Debug("START: DiscardChanges");
                if (clsVariables._clsConfiguration.FQN == "")
                {
                    clsVariables._clsConfiguration.InitializeConfiguration();
                }
                else
                {
                    clsVariables._clsConfiguration.ReLoadFieldsFromDisk();
                }

                // Pass false when the caller refreshes or replaces the page itself.
                if (blnUpdateCurrentPage)
                {
                    UpdateCurrentPage(); // update current page with discard changes
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: DiscardChanges");
            }
        }

        /// <summary>
        /// Turns off the apply-to-LCR action on the visible sub-page only. SerialDisconnect calls
        /// it after the connection is closed. Pages that are not selected keep their current state
        /// until they are shown.
        /// </summary>
        public void DisableApplyToLCR()
        {
            try
            {
                _log.Debug("START: DisableApplyToLCR");
                switch (tabMain.SelectedTab.Name)
                {
                    case TAB_MAIN_REGISTRATION:
                        switch (tabRegistration.SelectedTab.Name)
                        {
                            case TAB_REGISTRATION_PRESET_AND_DELIVERY:
                                uclPresetAndDelivery1.EnableApplyToLCR(false);
                                break;
                            case TAB_REGISTRATION_GENERAL_SETUP:
                                uclGeneralSetup1.EnableApplyToLCR(false);
                                break;
                            case TAB_REGISTRATION_SYSTEM_SETUP:
                                uclSystemSetup1.EnableApplyToLCR(false);
                                break;
                            case TAB_REGISTRATION_CALIBRATION_SETUP:
                                uclCalibrationSetup1.EnableApplyToLCR(false);
                                break;
                            case TAB_REGISTRATION_SECURITY:
                                uclSecurity1.EnableApplyToLCR(false);
                                break;
                        }
                        break;
                    case TAB_MAIN_POS_SETTINGS:
                        switch (tabPOSSettings.SelectedTab.Name)
                        {
                            case TAB_POS_ALL_PRODUCT_SETTINGS:
                                uclPOSAllProductSettings1.EnableApplyToLCR(false);
                                break;
                            case TAB_POS_PRODUCT_SETUP:
                                uclPOSProductSetupDetail1.EnableApplyToLCR(false);
                                break;
                            case TAB_POS_TAX:
                                uclPOSTax1.EnableApplyToLCR(false);
                                break;
                            case TAB_POS_VOLUME_DISCOUNT:
                                uclPOSVolumeDiscount1.EnableApplyToLCR(false);
                                break;
                            case TAB_POS_CASH_DISCOUNT:
                                uclPOSCashDiscount1.EnableApplyToLCR(false);
                                break;
                            case TAB_POS_MISCELLANEOUS_CHARGES:
                                uclPOSMiscellaneousCharges1.EnableApplyToLCR(false);
                                break;
                            case TAB_POS_PRICE_UPDATE:
                                uclPOSPriceUpdate1.EnableApplyToLCR(false);
                                break;
                        }
                        break;
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: DisableApplyToLCR");
            }
        }
    }
}
