/*
 * Sets up the main form of this partial class and tears it down. InitializeForm hides some tab
 * pages, starts a one-second clock timer, creates the shared LCRComm instance and wires its events
 * to form handlers. It then applies persisted refresh, logging, configuration-path and node
 * settings, and builds the field and configuration objects. Finally it routes the user controls'
 * status, communication-failure, save and clear events into shared form handlers. Setup returns
 * true only if every step completes; an exception is logged, skips the remaining steps and yields
 * false. Dispose releases designer components and logs instead of rethrowing any error.
 */
using System;
using System.IO;
using System.Data;
using System.Windows.Forms;
using System.IO.Ports;
using System.Reflection;
using System.Diagnostics;
using System.Threading;

namespace EZCommand
{
    public partial class frmMain : System.Windows.Forms.Form
    {
        /// <summary>
        /// Steps run strictly in order with no rollback. If one throws, the subscriptions and
        /// settings already applied stay in place, later steps never run, and the method returns
        /// false. The finally block writes the END log line on both paths.
        /// </summary>
        public bool InitializeForm()
        {
            string strTemp = "";

            try
            {
                _log.Debug("START: InitializeForm");            
                // Appended before the version text further down, so a title of "EZCommand" ends up
                // as "EZCommand Lite - Version: X.Y".
                Text += " Lite";

                #region "TabControls"

                // The page object is kept in _tpgPOS before it is removed, so it stays reachable
                // after it leaves tabMain.
                _tpgPOS = tabMain.TabPages[TAB_MAIN_POS_SETTINGS];
                tabMain.TabPages.Remove(tabMain.TabPages[TAB_MAIN_POS_SETTINGS]);

                tabRegistration.TabPages.Remove(tabRegistration.TabPages[TAB_REGISTRATION_TICKET]);

                // System.Threading.Timer invokes DateTimeTimer on a thread-pool thread rather than
                // the UI thread. Change(0, 1000) fires it at once and then every 1000 ms. Holding
                // it in a field keeps it from being garbage-collected.
                _tmrDateTime = new System.Threading.Timer(this.DateTimeTimer);
                _tmrDateTime.Change(0,1000);

                #endregion

                #region "LCRComm"

                // The instance is stored in a shared static so other code reaches the same
                // connection. Handlers are attached right after construction so notifications
                // raised from then on reach this form.
                SystemFrameworkCS.clsVariablesCS._clsLCRComm = new LCRComm.LCRComm();
                SystemFrameworkCS.clsVariablesCS._clsLCRComm.UpdateStatus += new LCRComm.LCRComm.dlgStatus(ucl_UpdateStatus);
                SystemFrameworkCS.clsVariablesCS._clsLCRComm.CommunicationFailed += new LCRComm.LCRComm.dlgCommunicationFailed(ucl_CommunicationFailed);
                SystemFrameworkCS.clsVariablesCS._clsLCRComm.RefreshFieldUpdate += new LCRComm.LCRComm.dlgRefreshFieldUpdate(_clsLCRComm_RefreshFieldUpdate);
                SystemFrameworkCS.clsVariablesCS._clsLCRComm.RefreshStatusUpdate += new LCRComm.LCRComm.dlgRefreshStatusUpdate(_clsLCRComm_RefreshStatusUpdate);
                SystemFrameworkCS.clsVariablesCS._clsLCRComm.RefreshSecurity += new LCRComm.LCRComm.dlgRefreshSecurity(_clsLCRComm_RefreshSecurity);
                SystemFrameworkCS.clsVariablesCS._clsLCRComm.LCRFound += new LCRComm.LCRComm.dlgLCRFound(_clsLCRComm_LCRFound);
                SystemFrameworkCS.clsVariablesCS._clsLCRComm.NodeChange += new LCRComm.LCRComm.dlgNodeChange(uclSystemSetup1_NodeChange);

                // Pumps pending window messages so the form can repaint during the long setup.
                // Queued input and other event handlers may also run here, in the middle of
                // initialization.
                Application.DoEvents();

                // An empty setting leaves RefreshEnabled and the menu check at their defaults.
                // "-1" means false. Any other text goes through Convert.ToBoolean, which accepts
                // "True" or "False" in any letter case and throws on anything else, aborting
                // setup. For example, "True" sets RefreshEnabled and checks the menu item.
                strTemp = SystemFrameworkCS.clsFunctions.ReadPeristantSetting("EZCommand", "Configuration", "RefreshEnabled");
                if (strTemp != "")
                {
                    if (strTemp == "-1")
                    {
                        SystemFrameworkCS.clsVariablesCS._clsLCRComm.RefreshEnabled = false;
                    }
                    else
                    {
                        SystemFrameworkCS.clsVariablesCS._clsLCRComm.RefreshEnabled = System.Convert.ToBoolean(strTemp);
                    }

                    if (SystemFrameworkCS.clsVariablesCS._clsLCRComm.RefreshEnabled == true)
                    {
                        this.mimToolsRefreshEnabled.Checked = true;
                    }
                }
                Application.DoEvents();

                // Calls the click handler directly with null sender and args, so that handler must
                // not dereference either argument.
                this.mimToolsRefreshEnabled_Click(null, null);

                #endregion

                #region "Logging"
                
                Application.DoEvents();
                // Unlike the refresh setting, "-1" here means enabled and checks the menu item. An
                // empty setting leaves logging on and the menu unchanged. A false value turns
                // logging off through the log factory.
                strTemp = SystemFrameworkCS.clsFunctions.ReadPeristantSetting("EZCommand", "Configuration", "LoggingEnabled");

                if (strTemp != "")
                {
                    if (strTemp == "-1")
                    {
                        this.mimToolsOptions.Checked = true;
                    }
                    else
                    {
                        this.mimToolsOptions.Checked = System.Convert.ToBoolean(strTemp);
                    }

                    if (this.mimToolsOptions.Checked == false)
                    {
                        _log.Factory.DisableLogging();
                    }
                }

                #endregion

                #region "Configuration"
                Application.DoEvents();
                this.FormClosing += new FormClosingEventHandler(frmMain_FormClosing);

                // Directory of the running executable, derived from the entry assembly's file
                // location.
                _strFQN = new FileInfo(Assembly.GetEntryAssembly().Location).DirectoryName;

                // A value of "-1" or an empty value means no saved path, so a directory is created
                // under the common application data folder. An empty result counts as failure: it
                // is logged and shown to the user, but setup continues with an empty path. Nothing
                // is saved in that case, so the next start tries again. A successful path is
                // persisted for later runs.
                _strConfigurationPath = SystemFrameworkCS.clsFunctions.ReadPeristantSetting("EZCommand", "Configuration", "ConfigurationPath");
                if (_strConfigurationPath == "-1" ||
                    _strConfigurationPath == "")
                {
                    _strConfigurationPath = SystemFrameworkCS.clsFunctions.CreateDirectory("", "EZCommand\\Configuration", Environment.SpecialFolder.CommonApplicationData);
                    
                    if (_strConfigurationPath == "")
                    {
                        _log.Error("Could not create configuration directory.");

                        MessageBox.Show("Could not create configuration directory.", "EZCommand");
                    }
                    else
                    {
                        SystemFrameworkCS.clsFunctions.SavePeristantSetting("EZCommand", "Configuration", "ConfigurationPath", _strConfigurationPath);
                    }
                }

                Application.DoEvents(); 
                
                // Both objects are stored in shared statics on clsVariables. The configuration
                // object's status and page-change events are routed to the same handlers the
                // controls use.
                clsVariables._clsFields = new clsFields();
                clsVariables._clsFields.LoadFieldsFromDisk();

                clsVariables._clsConfiguration = new clsConfigurationLCR();
                clsVariables._clsConfiguration.UpdateStatus += new SystemFrameworkCS.dlgStatus(ucl_UpdateStatus);
                clsVariables._clsConfiguration.UpdateCurrentPage += new clsConfigurationLCR.dlgUpdateCurrentPage(ucl_UpdateCurrentPage);
                Text += " - Version: " +
                        Application.ProductVersion.Split('.')[0] + "." +
                        Application.ProductVersion.Split('.')[1];
                #endregion

                #region "Tabs"

                Application.DoEvents();

                // Selected and Deselecting handlers are attached to the tab controls. Deselecting
                // uses the cancelable event type, so those handlers can stop a tab switch.
                // tabFlashSoftware gets only Selected.
                tabRegistration.Selected += new TabControlEventHandler(tabRegistration_Selected);
                tabRegistration.Deselecting += new TabControlCancelEventHandler(tabRegistration_Deselecting);

                tabPOSSettings.Selected += new TabControlEventHandler(tabPOSSettings_Selected);
                tabPOSSettings.Deselecting += new TabControlCancelEventHandler(tabPOSSettings_Deselecting);

                tabMain.Selected += new TabControlEventHandler(tabMain_Selected);
                tabMain.Deselecting += new TabControlCancelEventHandler(tabMain_Deselecting);

                tabFlashSoftware.Selected += new TabControlEventHandler(tabFlashSoftware_Selected);

                Application.DoEvents();

                this.uclPresetAndDelivery1.Activate();
                // The freshly created LCRComm instance sets the starting state of the apply-to-LCR
                // control. This line must run after the LCRComm region, or the shared instance
                // would not exist yet.
                this.uclPresetAndDelivery1.EnableApplyToLCR(SystemFrameworkCS.clsVariablesCS._clsLCRComm.IsConnected);
                this.uclPOSAllProductSettings1.Activate();

                #endregion

                #region "Configuration Save/Clear Events"

                Application.DoEvents();

                // Every control's clear and save requests funnel into the same two form handlers.
                // The preset, general and system setup controls raise only clear, and the price
                // update control raises only save.
                uclPresetAndDelivery1.ConfigurationClear += new SystemFrameworkCS.dlgClear(ucl_ConfigurationClear);

                uclGeneralSetup1.ConfigurationClear += new SystemFrameworkCS.dlgClear(ucl_ConfigurationClear);

                uclSystemSetup1.ConfigurationClear += new SystemFrameworkCS.dlgClear(ucl_ConfigurationClear);

                uclCalibrationSetup1.ConfigurationClear += new SystemFrameworkCS.dlgClear(ucl_ConfigurationClear);
                uclCalibrationSetup1.ConfigurationSave += new SystemFrameworkCS.dlgSave(ucl_ConfigurationSave);

                uclPOSAllProductSettings1.ConfigurationClear += new SystemFrameworkCS.dlgClear(ucl_ConfigurationClear);
                uclPOSAllProductSettings1.ConfigurationSave += new SystemFrameworkCS.dlgSave(ucl_ConfigurationSave);

                uclPOSCashDiscount1.ConfigurationClear += new SystemFrameworkCS.dlgClear(ucl_ConfigurationClear);
                uclPOSCashDiscount1.ConfigurationSave += new SystemFrameworkCS.dlgSave(ucl_ConfigurationSave);

                uclPOSMiscellaneousCharges1.ConfigurationClear += new SystemFrameworkCS.dlgClear(ucl_ConfigurationClear);
                uclPOSMiscellaneousCharges1.ConfigurationSave += new SystemFrameworkCS.dlgSave(ucl_ConfigurationSave);

                uclPOSProductSetupDetail1.ConfigurationClear += new SystemFrameworkCS.dlgClear(ucl_ConfigurationClear);
                uclPOSProductSetupDetail1.ConfigurationSave += new SystemFrameworkCS.dlgSave(ucl_ConfigurationSave);

                uclPOSTax1.ConfigurationClear += new SystemFrameworkCS.dlgClear(ucl_ConfigurationClear);
                uclPOSTax1.ConfigurationSave += new SystemFrameworkCS.dlgSave(ucl_ConfigurationSave);

                uclPOSVolumeDiscount1.ConfigurationClear += new SystemFrameworkCS.dlgClear(ucl_ConfigurationClear);
                uclPOSVolumeDiscount1.ConfigurationSave += new SystemFrameworkCS.dlgSave(ucl_ConfigurationSave);

                uclPOSPriceUpdate1.ConfigurationSave += new SystemFrameworkCS.dlgSave(ucl_ConfigurationSave);

                #endregion

                #region "UpdateStatus"

                Application.DoEvents();

                #region "Flash Software"
                // The loaders declare their own delegate types, yet every one of them is bound to
                // the same ucl_UpdateStatus method. The loader, the old loader and the new
                // loader's status events all share that single method.
                uclLCRLoader1.UpdateStatus += new NewLoader.uclNewLoader.dlgStatus(ucl_UpdateStatus);
                uclOldLoader1.UpdateStatus += new SystemFrameworkCS.dlgStatus(ucl_UpdateStatus);                
                uclNewLoader1.UpdateStatus += new NewLoader.uclNewLoader.dlgStatus(ucl_UpdateStatus);
                uclNewLoader1.CommunicationFailed += new NewLoader.uclNewLoader.dlgCommunicationFailed(ucl_CommunicationFailed);
                #endregion

                #region "Registration"
                // Each registration control reports status and communication failures through the
                // same form-level handlers that LCRComm itself uses.
                uclPresetAndDelivery1.UpdateStatus += new SystemFrameworkCS.dlgStatus(ucl_UpdateStatus);
                uclPresetAndDelivery1.CommunicationFailed += new SystemFrameworkCS.dlgCommunicationFailed(ucl_CommunicationFailed);

                uclGeneralSetup1.UpdateStatus += new SystemFrameworkCS.dlgStatus(ucl_UpdateStatus);
                uclGeneralSetup1.CommunicationFailed += new SystemFrameworkCS.dlgCommunicationFailed(ucl_CommunicationFailed);

                uclSystemSetup1.UpdateStatus += new SystemFrameworkCS.dlgStatus(ucl_UpdateStatus);
                uclSystemSetup1.CommunicationFailed += new SystemFrameworkCS.dlgCommunicationFailed(ucl_CommunicationFailed);

                uclCalibrationSetup1.UpdateStatus += new SystemFrameworkCS.dlgStatus(ucl_UpdateStatus);
                uclCalibrationSetup1.CommunicationFailed += new SystemFrameworkCS.dlgCommunicationFailed(ucl_CommunicationFailed);

                uclDiagnostics1.UpdateStatus += new SystemFrameworkCS.dlgStatus(ucl_UpdateStatus);
                uclDiagnostics1.CommunicationFailed += new SystemFrameworkCS.dlgCommunicationFailed(ucl_CommunicationFailed);

                uclSecurity1.UpdateStatus += new SystemFrameworkCS.dlgStatus(ucl_UpdateStatus);
                uclSecurity1.CommunicationFailed += new SystemFrameworkCS.dlgCommunicationFailed(ucl_CommunicationFailed);

                // The ticket control is wired for status only, even though its tab page was
                // removed above.
                uclTicket1.UpdateStatus += new SystemFrameworkCS.dlgStatus(ucl_UpdateStatus);
                #endregion

                #region "POS Settings"
                uclPOSAllProductSettings1.UpdateStatus += new SystemFrameworkCS.dlgStatus(ucl_UpdateStatus);
                uclPOSAllProductSettings1.CommunicationFailed += new SystemFrameworkCS.dlgCommunicationFailed(ucl_CommunicationFailed);

                uclPOSCashDiscount1.UpdateStatus += new SystemFrameworkCS.dlgStatus(ucl_UpdateStatus);
                uclPOSCashDiscount1.CommunicationFailed += new SystemFrameworkCS.dlgCommunicationFailed(ucl_CommunicationFailed);

                uclPOSMiscellaneousCharges1.UpdateStatus += new SystemFrameworkCS.dlgStatus(ucl_UpdateStatus);
                uclPOSMiscellaneousCharges1.CommunicationFailed += new SystemFrameworkCS.dlgCommunicationFailed(ucl_CommunicationFailed);

                uclPOSProductSetupDetail1.UpdateStatus += new SystemFrameworkCS.dlgStatus(ucl_UpdateStatus);
                uclPOSProductSetupDetail1.CommunicationFailed += new SystemFrameworkCS.dlgCommunicationFailed(ucl_CommunicationFailed);

                uclPOSTax1.UpdateStatus += new SystemFrameworkCS.dlgStatus(ucl_UpdateStatus);
                uclPOSTax1.CommunicationFailed += new SystemFrameworkCS.dlgCommunicationFailed(ucl_CommunicationFailed);

                uclPOSVolumeDiscount1.UpdateStatus += new SystemFrameworkCS.dlgStatus(ucl_UpdateStatus);
                uclPOSVolumeDiscount1.CommunicationFailed += new SystemFrameworkCS.dlgCommunicationFailed(ucl_CommunicationFailed);
                uclPOSVolumeDiscount1.UpdateStatus += new SystemFrameworkCS.dlgStatus(ucl_UpdateStatus);

                uclPOSPriceUpdate1.UpdateStatus += new SystemFrameworkCS.dlgStatus(ucl_UpdateStatus);
                #endregion
                #endregion

                #region "Node Change"

                Application.DoEvents();
                // Node changes from the system setup control and from LCRComm both reach
                // uclSystemSetup1_NodeChange.
                uclSystemSetup1.NodeChange += new uclSystemSetup.dlgNodeChange(uclSystemSetup1_NodeChange);

                #endregion

                #region "Delivery Display & LCR Refresh"

                Application.DoEvents();
                // Like the ticket and POS pages, this page is removed from its tab control during
                // setup.
                this.tabRegistration.TabPages.Remove(this.tabRegistration.TabPages[TAB_REGISTRATION_DELIVERY_DISPLAY]);

                #endregion

                Application.DoEvents();
                // The From and To boxes share one handler, while the single-node box has its own.
                this.txtLCRNode.KeyDown += new KeyEventHandler(txtLCRNode_KeyDown);
                this.txtLCRNodeFrom.KeyDown += new KeyEventHandler(txtLCRNodeRange_KeyDown);
                this.txtLCRNodeTo.KeyDown += new KeyEventHandler(txtLCRNodeRange_KeyDown);

                strTemp = SystemFrameworkCS.clsFunctions.ReadPeristantSetting("EZCommand", "Configuration", "LCRNode");
                // "-1" or empty text keeps SpecifiedNode at its default. Any other value must be a
                // whole number from 0 to 255; other text or an out-of-range number throws, and the
                // setup aborts.
                if (strTemp != "-1" && strTemp != "")
                {
                    SystemFrameworkCS.clsVariablesCS._clsLCRComm.SpecifiedNode = System.Convert.ToByte(strTemp);
                }

                // Shows the node in use: the persisted value if one was loaded, otherwise the
                // LCRComm default.
                this.txtLCRNode.Text = SystemFrameworkCS.clsVariablesCS._clsLCRComm.SpecifiedNode.ToString();
                Application.DoEvents();

                return true;
            }
            catch (Exception e)
            {
                // The exception is logged and swallowed, so callers learn of failure only from the
                // false return.
                _log.ErrorException(e.Message, e);
            }
            finally
            {
                _log.Debug("END: InitializeForm");
            }

            return false;
        }

        /// <summary>
        /// Designer components are disposed only when called through Dispose(true). base.Dispose
        /// runs inside the try, so any failure in either step is logged and not propagated to the
        /// caller.
        /// </summary>
        protected override void Dispose(bool disposing)
        {
            try
            {
                if (disposing && components != null)
                {
                    components.Dispose();
                }

                base.Dispose(disposing);
            }
            catch (Exception e)
            {
                _log.ErrorException(e.Message, e);
            }
        }
    }
}
