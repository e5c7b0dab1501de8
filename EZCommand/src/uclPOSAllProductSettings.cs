/*
 * A settings page with four drop-down product settings and two buttons, backed by the shared
 * static objects clsVariables._clsConfiguration and clsVariablesCS._clsLCRComm. Activate prepares
 * the fields once per instance and then fills them, from the LCR when connected or from the
 * configuration otherwise. Restore raises ConfigurationClear, and Apply To LCR writes the controls
 * to the LCR through Save. Progress and failures go to the host through the UpdateStatus and
 * CommunicationFailed events. Invoking an event with no subscriber throws NullReferenceException,
 * which each method's catch only logs.
 */
using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Windows.Forms;
using C1.Win.C1List;
using SystemFrameworkCS;
using LCRComm;
using NLog;


namespace EZCommand
{
    public partial class uclPOSAllProductSettings : UserControl, ifcUserControl
    {

        private Logger _log = LogManager.GetCurrentClassLogger();

        /// <summary>
        /// Any exception from InitializeComponent is logged and not rethrown, so construction still
        /// completes even if the child controls were not all built.
        /// </summary>
        public uclPOSAllProductSettings()
        {
            try
            {
                _log.Debug("START: uclPOSAllProductSettings");

                // This call is required by the Windows Form Designer.
                InitializeComponent();
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: uclPOSAllProductSettings");
            }
        }

        ~uclPOSAllProductSettings()
        {
        }
        /// <summary>
        /// Hides the base parameterless Dispose only to forward to it. A call through the base type
        /// or IDisposable reaches the same base method, which ends in the Dispose(bool) override.
        /// </summary>
        public new void Dispose()
        {
            base.Dispose();
        }

        private void btnPOSAllProductCancel_Click(object sender, EventArgs e)
        {
            try
            {
                _log.Debug("START: btnPOSAllProductCancel_Click");

                // The Click is acted on only while this button holds focus, so a Click raised
                // while another control has focus does nothing.
                if (this.btnPOSAllProductCancel.Focused)
                {
                    // Passes true as blnUpdateForm to whoever handles ConfigurationClear; what
                    // restoring means is decided there.
                    this.Clear(true);
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: btnPOSAllProductCancel_Click");
            }
        }


        private void btnPOSAllApplyToLCR_Click(object sender, EventArgs e)
        {
            try
            {
                _log.Debug("START: btnPOSAllApplyToLCR_Click");

                if (this.btnPOSAllApplyToLCR.Focused)
                {
                    this.Save();
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: btnPOSAllApplyToLCR_Click");
            }

        }

        /// <summary>
        /// Does nothing while disconnected. Before Activate has run it loads the field
        /// configuration but leaves _blnVisited false, so each such call repeats the load until
        /// Activate sets the flag.
        /// </summary>
        public void PopulateConfigFields(object sender)
        {
            try
            {
                _log.Debug("START: PopulateConfigFields");

                if (clsVariablesCS._clsLCRComm.IsConnected)
                {
                    if (!_blnVisited)
                    {
                        clsVariables._clsFields.LoadControlFieldConfiguration(this.Controls);
                    }

                    clsVariables._clsConfiguration.PopulatePOSAllProdConfigFields(sender);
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

        public void Activate()
        {
            try
            {
                _log.Debug("START: Activate");

                // Field configuration and event setup run on the first activation only; later
                // activations just refill the values.
                if (!_blnVisited)
                {
                    clsVariables._clsFields.LoadControlFieldConfiguration(this.Controls);
                    clsVariables._clsConfiguration.FieldEventSetup(this.Controls);
                    _blnVisited = true;
                }

                if (clsVariablesCS._clsLCRComm.IsConnected)
                {
                    // The Restore tooltip names the same source the fields are about to be filled
                    // from. When disconnected, it mentions defaults if FQN is empty and the
                    // configuration file otherwise.
                    ttpPOSProductSettings.SetToolTip(this.btnPOSAllProductCancel, "Restore field values from LCR");
                    this.RetrieveDataFromLCR(this.Controls);
                }
                else
                {
                    if (clsVariables._clsConfiguration.FQN == "")
                        ttpPOSProductSettings.SetToolTip(this.btnPOSAllProductCancel, "Restore defaults");
                    else
                        ttpPOSProductSettings.SetToolTip(this.btnPOSAllProductCancel, "Restore field values from configuration file");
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

        public void Clear(bool blnUpdateForm)
        {
            try
            {
                _log.Debug("START: Clear");

                // Raised directly. With no subscriber the call throws, and the catch below logs
                // it.
                ConfigurationClear(this, blnUpdateForm);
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

        public void Save()
        {
            try
            {
                _log.Debug("START: Save");
                // When disconnected, Save returns without writing and without any status message.
                if (clsVariablesCS._clsLCRComm.IsConnected)
                {

                    // The first flag is true only for this in-progress message; the result
                    // messages below pass false.
                    UpdateStatus("Writing Product Setting fields to the LCR, please wait...", true, false, false);

                    // Exactly three write statuses are handled; any other value leaves the
                    // in-progress status showing.
                    switch (clsVariablesCS._clsLCRComm.WriteDataToLCR(this.Controls))
                    {
                        case LCRComm.LCRComm.LCR_WRITE_STATUS.LW_FAIL:
                            {
                                CommunicationFailed();
                                break;
                            }

                        case LCRComm.LCRComm.LCR_WRITE_STATUS.LW_SUCCEED:
                            {
                                UpdateStatus("Successfully wrote Product Setting fields to the LCR", false, false, false);
                                break;
                            }

                        case LCRComm.LCRComm.LCR_WRITE_STATUS.LW_SUCCEED_WITH_ERRORS:
                            {
                                // The red marking of failed fields is not done here; this only
                                // reports it.
                                UpdateStatus("Red fields show errors writing Product Setting fields to the LCR", false, false, false);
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
                _log.Debug("END: Save");
            }
        }

        public void EnableApplyToLCR(bool blnEnable)
        {
            try
            {
                _log.Debug("START: EnableApplyToLCR");

                btnPOSAllApplyToLCR.Enabled = blnEnable;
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
        /// Returns true once a read has been attempted, even when it ends in LR_FAIL. It returns
        /// false only when disconnected or when an exception is caught.
        /// </summary>
        public bool RetrieveDataFromLCR(System.Windows.Forms.Control.ControlCollection ccnControls)
        {
            try
            {
                _log.Debug("START: RetrieveDataFromLCR");

                if (!clsVariablesCS._clsLCRComm.IsConnected)
                {
                    return false;
                }

                UpdateStatus("Retrieving Product Setting fields from the LCR, please wait...", true, false, false);

                switch (clsVariablesCS._clsLCRComm.RetrieveDataFromLCR(ccnControls))
                {
                    case LCRComm.LCRComm.LCR_READ_STATUS.LR_FAIL:
                        {
                            CommunicationFailed();
                            break;
                        }

                    case LCRComm.LCRComm.LCR_READ_STATUS.LR_SUCCEED:
                        {
                            UpdateStatus("Successfully retrieved Product Setting fields from the LCR", false, false, false);
                            // The stored configuration is refreshed from the controls after a full
                            // or partial read, so an LR_FAIL leaves it as it was.
                            clsVariables._clsConfiguration.UpdateConfiguration(ccnControls, false);
                            break;
                        }

                    case LCRComm.LCRComm.LCR_READ_STATUS.LR_SUCCEED_WITH_ERRORS:
                        {
                            UpdateStatus("Red fields show errors retrieving Product Setting fields from the LCR", false, false, false);
                            clsVariables._clsConfiguration.UpdateConfiguration(ccnControls, false);
                            break;
                        }
                }

                return true;
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: RetrieveDataFromLCR");
            }
            // Reached only when an exception was caught, since every other path returns inside the
            // try.
            return false;

        }
    }
}
