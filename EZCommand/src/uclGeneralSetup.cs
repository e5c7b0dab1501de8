/*
 * Shows and edits the register general setup fields, moving values between the on-screen controls,
 * the LCR and the shared configuration. Activate prepares the page each time it is shown. It
 * clears the fields, runs one-time field configuration and event wiring, reapplies the stored date
 * format, and then reads from the LCR when connected or fills from the configuration otherwise.
 * The Apply and Restore buttons lead to Save and Clear, which report to the host only through the
 * UpdateStatus, CommunicationFailed and ConfigurationClear events. The date and time editors
 * compare each complete text with a baseline to set edit flags in the shared FieldChanged array,
 * and RetrieveDataFromLCR resets those flags and baselines after every read.
 */
using System;
using System.Windows.Forms;
using System.Drawing;
using System.Data;
using System.Text;

using SystemFrameworkCS;

namespace EZCommand
{
    /// <summary>
    /// Settings page for the register's general setup. State lives in the shared clsVariables and
    /// clsVariablesCS objects, not in this control, apart from the date and time baselines and the
    /// first-visit flag.
    /// </summary>
    public class uclGeneralSetup : System.Windows.Forms.UserControl, SystemFrameworkCS.ifcUserControl
    {
        #region Public Events
        /// <summary>
        /// Raised with a message and three flags. The first flag is true while a read or write is
        /// under way ("please wait") and false once it finishes. Save and RetrieveDataFromLCR
        /// invoke it without a null check, so the host must subscribe first, or the call ends in
        /// the caller's catch and is only logged.
        /// </summary>
        public event SystemFrameworkCS.dlgStatus UpdateStatus;
        /// <summary>
        /// Raised with no arguments when a read or write reports LR_FAIL or LW_FAIL. No completion
        /// UpdateStatus follows in that case, so the host handles the end of the operation.
        /// </summary>
        public event SystemFrameworkCS.dlgCommunicationFailed CommunicationFailed;
        /// <summary>
        /// Raised only by Clear, with this control and the caller's flag. The restoring itself is
        /// done by whoever handles this event.
        /// </summary>
        public event SystemFrameworkCS.dlgClear ConfigurationClear;
        #endregion

        #region Public Properties
        /// <summary>
        /// Reflects the shared configuration, so edits made on other pages also make this true.
        /// </summary>
        public bool IsDirty
        {
            // No dirty state is kept locally, so this value can change without any action on this
            // page.
            get { return clsVariables._clsConfiguration.IsDirty; }
        }
        #endregion
	
	#region Logger definition
	/// <summary>
	/// Most methods log START and END at Debug level and log any caught exception at Error level
	/// through this logger, then carry on.
	/// </summary>
	private NLog.Logger _log = 
  NLog.LogManager.GetCurrentClassLogger();
        #endregion
	
        #region Private mVariables
        /// <summary>
        /// Set once by the first Activate. It guards the one-time field configuration and event
        /// setup.
        /// </summary>
        private bool _blnVisited = false;
        #endregion

        #region Private mVariables
        /// <summary>
        /// Last complete date and time texts. An empty string means no baseline since the last LCR
        /// read.
        /// </summary>
        private string savedDate = "";
        /// <summary>
        /// Unlike savedDate, an empty savedTime is treated as a first-change case by the time
        /// handler.
        /// </summary>
        private string savedTime = "";
        #endregion

        #region Constructor/Destructor
        /// <summary>
        /// Wiring done here runs once per instance, even though Activate may run many times.
        /// </summary>
        public uclGeneralSetup()
        {
            try
            {
                this._log.Debug("START: uclGeneralSetup");
                // Creates every child control and wires the Click and TextChanged handlers. The
                // handler hookups below must come after it, because the editor and combo fields
                // are null until it runs.
                InitializeComponent();

                // Both editors share one colour handler, which tells them apart by the sender's
                // Name.
                dtpRegGSDate.BackColorChanged += new EventHandler(dtpRegGSDateTime_BackColorChanged);
                dtpRegGSTime.BackColorChanged += new EventHandler(dtpRegGSDateTime_BackColorChanged);
                // Routes ReadOnly changes into the same colour logic, so toggling read-only
                // updates the background without a separate colour change.
                dtpRegGSDate.ReadOnlyChanged += new EventHandler(dtpRegGSDate_ReadOnlyChanged);
                dtpRegGSTime.ReadOnlyChanged += new EventHandler(dtpRegGSTime_ReadOnlyChanged);

                // SelChange takes a CancelEventHandler, and the EventArgs-typed handler binds to
                // it because CancelEventArgs derives from EventArgs. The handler never sets
                // Cancel, so no selection is refused.
                cboRegGSDateFormat.SelChange += new System.ComponentModel.CancelEventHandler(this.cboRegGSDateFormat_SelectedIndexChanged);
            }
            catch (Exception e2)
            {
                // A failure here is only logged. The control is still constructed, but it may be
                // missing the handlers added after the point of failure.
                this._log.ErrorException(e2.Message, e2);
            }
            finally
            {
                this._log.Debug("END: uclGeneralSetup");
            }
        }

        /// <summary>
        /// ReadOnly changes go through the colour handler so the background follows the read-only
        /// state. The handler never reads e, so null is passed.
        /// </summary>
        private void dtpRegGSTime_ReadOnlyChanged(object sender, EventArgs e)
        {
            dtpRegGSDateTime_BackColorChanged(sender, null);
        }
        /// <summary>
        /// Same routing as the time editor, for the date editor.
        /// </summary>
        private void dtpRegGSDate_ReadOnlyChanged(object sender, EventArgs e)
        {
            dtpRegGSDateTime_BackColorChanged(sender, null);
        }

        /// <summary>
        /// The finalizer has no body. Resource cleanup happens only through Dispose.
        /// </summary>
        ~uclGeneralSetup()
        {
        }

        /// <summary>
        /// Hides the inherited Dispose. Both this call and a call through IDisposable end in
        /// Dispose(bool) below.
        /// </summary>
        public new void Dispose()
        {
            base.Dispose();
        }
        #endregion

        #region User Events
        #region Button Events
        /// <summary>
        /// Restores a field set to the value that has been stored in LCR during this 
        /// session or if there is no connection the values loaded from the configuration file.
        /// </summary>
        private void btnRegGSCancel_Click(object sender, System.EventArgs e)
        {
            try
            {
                this._log.Debug("START: btnRegGSCancel_Click");

                // Acts only when the button has focus, so a Click raised while focus is elsewhere
                // does nothing.
                if (this.btnRegGSCancel.Focused)
                {
                    // Passing true forwards the update-form flag to the ConfigurationClear
                    // subscriber, which decides what "restore" means.
                    Clear(true);
                }
            }
            catch (Exception ex)
            {
                this._log.ErrorException(ex.Message, ex);
            }
            finally
            {
                this._log.Debug("END: btnRegGSCancel_Click");
            }
        }

        /// <summary>
        /// Read the Register General Setup fields from this form and write them to the LCR
        /// </summary>
        private void btnPOSGSApplyToLCR_Click(object sender, System.EventArgs e)
        {
            try
            {
                this._log.Debug("START: btnPOSGSApplyToLCR_Click");

                // Same focus rule as Restore: Save runs only when the Apply button has focus.
                if (this.btnPOSGSApplyToLCR.Focused)
                {
                    // When no LCR is connected, Save returns silently, so pressing Apply offline
                    // has no visible effect.
                    Save();
                }
            }
            catch (Exception ex)
            {
                this._log.ErrorException(ex.Message, ex);
            }
            finally
            {
                this._log.Debug("END: btnPOSGSApplyToLCR_Click");
            }
        }
        #endregion

        /// <summary>
        /// changes the date display on the register tab(main tab) of the LCR app based on drop down
        /// selection
        /// </summary>
        private void cboRegGSDateFormat_SelectedIndexChanged(object sender, System.EventArgs e)
        {
            try
            {
                this._log.Debug("START: cboRegGSDateFormat_SelectedIndexChanged");

                // An empty pending text leaves the stored format unchanged. The call then only
                // reapplies the current format to the date editor, which is how Activate uses it.
                if (this.cboRegGSDateFormat.WillChangeToText != "")
                {
                    // The new format is kept on the shared LCR comm object rather than on this
                    // control. That is why the parameterless call from Activate can reapply it
                    // later.
                    clsVariablesCS._clsLCRComm.DateFormat = this.cboRegGSDateFormat.WillChangeToText;
                }

                // The stored format uses upper-case day and year, which .NET custom formats would
                // not read as day and year. For example, "DD/MM/YY" becomes "dd/MM/yy". MM must
                // stay upper-case because lower-case mm means minutes.
                this.dtpRegGSDate.CustomFormat = clsVariablesCS._clsLCRComm.DateFormat.Replace("DD", "dd").Replace("YY", "yy");
            }
            catch (Exception ex)
            {
                // For example, if DateFormat were null, Replace would throw here. The exception is
                // logged and CustomFormat keeps its previous value.
                this._log.ErrorException(ex.Message, ex);
            }
            finally
            {
                this._log.Debug("END: cboRegGSDateFormat_SelectedIndexChanged");
            }
        }

        /// <summary>
        /// Sets the background of the date or time editor from its error marker, enabled state and
        /// read-only state.
        /// </summary>
        private void dtpRegGSDateTime_BackColorChanged(object sender, EventArgs e)
        {
            try
            {
                // Shared by both date editors. The sender's Name picks the branch, so renaming
                // dtpRegGSTime sends it down the date branch. AllowDrop is read here as the error
                // marker: when set, the field gets the error colour. Otherwise an editable field
                // gets the window colour and a read-only or disabled field gets the control
                // colour. Setting BackColor again raises this handler once more, but the second
                // pass assigns the same colour, so it stops there.
                if (((Control)sender).Name== "dtpRegGSTime")
                {
                    if (this.dtpRegGSTime.AllowDrop)
                    {
                        this.dtpRegGSTime.BackColor = clsVariablesCS._clsLCRComm._clrErrorColor;
                    }
                    else if (this.dtpRegGSTime.Enabled && !this.dtpRegGSTime.ReadOnly)
                    {
                        this.dtpRegGSTime.BackColor = SystemColors.Window;
                    }
                    else
                    {
                        this.dtpRegGSTime.BackColor = SystemColors.Control;
                    }
                }
                else
                {
                    if (this.dtpRegGSDate.AllowDrop)
                    {
                        this.dtpRegGSDate.BackColor = clsVariablesCS._clsLCRComm._clrErrorColor;
                    }
                    else if (this.dtpRegGSDate.Enabled && !this.dtpRegGSDate.ReadOnly)
                    {
                        this.dtpRegGSDate.BackColor = SystemColors.Window;
                    }
                    else
                    {
                        this.dtpRegGSDate.BackColor = SystemColors.Control;
                    }
                }
            }
            catch (Exception e1)
            {
                this._log.ErrorException(e1.Message, e1);
            }
            finally
            {
                // Only the END entry is logged here, with no START entry.
                this._log.Debug("END: dtpRegGSDateTime_BackColorChanged");
            }
        }

        private void dtpRegGSDate_TextChanged(object sender, System.EventArgs e)
        {
            try
            {
                this._log.Debug("START: dtpRegGSDate_TextChanged");
                
                // The cast assumes the sender is a C1DateEdit. Only dtpRegGSDate is wired to this
                // handler.
                C1.Win.C1Input.C1DateEdit dtpTxtBox = (C1.Win.C1Input.C1DateEdit)sender;
                // The mask shows "_" in unfilled positions. Partial entries are ignored, so the
                // baseline and the change flag only move on a complete value.
                if (dtpTxtBox.Text.Contains("_"))
                {
                    return;
                }
                // Example: with the baseline "01/02/03", typing "01/02/04" stores the new baseline
                // and sets slot 20 to 1. Changing the text back to "01/02/03" leaves the slot at
                // 1, because nothing here clears it.
                if (dtpTxtBox.Text != savedDate)
                {
                    //txt box has been edited
                    savedDate = dtpTxtBox.Text;
                    // Slot 20 of FieldChanged marks the date as edited and slot 21 the time. Both
                    // are reset in RetrieveDataFromLCR. This handler has no first-change case, so
                    // the first complete date text after a reset sets the flag to 1.
                    clsVariablesCS._clsLCRComm.FieldChanged[20] = 1;
                }
            }
            catch (Exception e1)
            {
                this._log.ErrorException(e1.Message, e1);
            }
            finally
            {
                this._log.Debug("END: dtpRegGSDate_TextChanged");
            }
        }

        private void dtpRegGSTime_TextChanged(object sender, System.EventArgs e)
        {
            try
            {
                this._log.Debug("START: dtpRegGSTime_TextChanged");
                
                C1.Win.C1Input.C1DateEdit dtpTxtBox = (C1.Win.C1Input.C1DateEdit)sender;
                // For example, "12:3_:__" is still partial under the "00:00:00" mask, so it is
                // ignored until all six digits are present.
                if (dtpTxtBox.Text.Contains("_"))
                {
                    return;
                }
                // An empty baseline means this is the first complete time text since a reset. It
                // may come from loading, so it becomes the baseline and the flag stays 0.
                if (savedTime == "")
                {
                    //very first text change - might have happened as a result of loading
                    savedTime = dtpTxtBox.Text;
                    // Example: after a read resets savedTime, the first complete text "12:30:00"
                    // becomes the baseline and slot 21 stays 0. A later "12:31:00" then sets slot
                    // 21 to 1.
                    clsVariablesCS._clsLCRComm.FieldChanged[21] = 0;
                }
                else if (dtpTxtBox.Text != savedTime)
                {
                    //txt box has been edited
                    savedTime = dtpTxtBox.Text;
                    clsVariablesCS._clsLCRComm.FieldChanged[21] = 1;
                }
            }
            catch (Exception e1)
            {
                this._log.ErrorException(e1.Message, e1);
            }
            finally
            {
                this._log.Debug("END: dtpRegGSTime_TextChanged");
            }
        }
        #endregion

        #region Supported Methods
        /// <summary>
        /// Updates the form configuration based on the sender (form, file, LCR)
        /// </summary>
        /// <param name="sender"></param>
        public void PopulateConfigFields(object sender)
        {
            try
            {
                this._log.Debug("START: PopulateConfigFields");
                
                // Loads the field configuration only before the first Activate. The
                // configuration's own populate step decides the source from sender.
                if (!_blnVisited) clsVariables._clsFields.LoadControlFieldConfiguration(this.Controls);
                // Always runs, whether or not the field configuration was loaded, and passes
                // sender through unchanged.
                clsVariables._clsConfiguration.PopulateGeneralConfigFields(this.Controls, sender);
            }
            catch (Exception e)
            {
                _log.ErrorException(e.Message, e);
            }
            finally
            {
                this._log.Debug("END: PopulateConfigFields");
            }
        }

        /// <summary>
        /// Activates and displays data in this user control
        /// </summary>
        public void Activate()
        {
            try
            {
                this._log.Debug("START: Activate");
                
                // Order matters: the fields are cleared first, then the one-time setup runs, then
                // the date format is reapplied, and only then is data loaded from the LCR or the
                // configuration.
                this.ClearFields(this.Controls);

                // One-time setup for this instance. _blnVisited is set only here, so
                // PopulateConfigFields reloads the field configuration on every call made before
                // the first Activate.
                if (!_blnVisited)
                {
                    // Loads the field configuration again, even if PopulateConfigFields already
                    // did so before this first visit.
                    clsVariables._clsFields.LoadControlFieldConfiguration(this.Controls);
                    // Guarded by _blnVisited, so field events are set up once per instance,
                    // however often the page is shown.
                    clsVariables._clsConfiguration.FieldEventSetup(this.Controls);
                    this._blnVisited = true;
                }

                //fix date display issues
                cboRegGSDateFormat_SelectedIndexChanged(null, null);

                // The connection state decides both where the data comes from and what the Restore
                // tooltip says.
                if (clsVariablesCS._clsLCRComm.IsConnected)
                {
                    // The tooltip names the source that Restore will use while the LCR is
                    // connected.
                    this.ttpGeneralSetup.SetToolTip(this.btnRegGSCancel, "Restore field values from LCR");

                    //hide the fields that do not exist on the LCR665
                    if (clsVariablesCS._clsLCRComm.HideLCR600Fields == true)
                    {
                        // Visibility is set on every Activate in both directions, so the pulse-out
                        // frequency row follows the current LCR's setting.
                        this.lblRegGSPulseOutFreq.Visible = false;
                        this.txtRegGSPulseOutFreq.Visible = false;
                    }
                    else
                    {
                        this.lblRegGSPulseOutFreq.Visible = true;
                        this.txtRegGSPulseOutFreq.Visible = true;
                    }

                    // The bool result is not checked here. Success and failure are reported only
                    // through the events raised inside.
                    RetrieveDataFromLCR(this.Controls);
                }
                else
                {
                    //puts defaults into the tag values of each field.  does not write anything to the form.
                    if (clsVariables._clsConfiguration.FQN == "") this.ttpGeneralSetup.SetToolTip(this.btnRegGSCancel, "Restore defaults");
                    else this.ttpGeneralSetup.SetToolTip(this.btnRegGSCancel, "Restore field values from configuration file");
                    clsVariables._clsConfiguration.PopulateFieldData(this.Controls);

                    //restores fields depending on if there was a file or not...
                    clsVariables._clsConfiguration.PopulateFieldData(this.Controls);
                }
            }
            catch (Exception e)
            {
                _log.ErrorException(e.Message, e);
            }
            finally
            {
                this._log.Debug("END: Activate");
            }
        }

        /// <summary>
        /// Saves value to the LCR or configuration file.
        /// </summary>
        public void Save()
        {
            try
            {
                this._log.Debug("START: Save");
                
                // When not connected, Save does nothing and raises no status.
                if (clsVariablesCS._clsLCRComm.IsConnected)
                {
                    // A status is shown before the write starts, so the host can display progress
                    // while WriteDataToLCR runs.
                    UpdateStatus("Writing General Setup fields to the LCR, please wait...", true, false, false);

                    // The write takes its values from the controls on this page. The switch has no
                    // default, so any status outside the three cases raises no completion event.
                    switch (clsVariablesCS._clsLCRComm.WriteDataToLCR(this.Controls))
                    {
                        case LCRComm.LCRComm.LCR_WRITE_STATUS.LW_FAIL:
                            // After this, no completion UpdateStatus is raised to replace the
                            // "please wait" message.
                            CommunicationFailed();
                            break;

                        case LCRComm.LCRComm.LCR_WRITE_STATUS.LW_SUCCEED:
                            UpdateStatus("Successfully wrote General Setup fields to the LCR", false, false, false);
                            break;

                        case LCRComm.LCRComm.LCR_WRITE_STATUS.LW_SUCCEED_WITH_ERRORS:
                            // A partial success still counts as finished, and the third flag is
                            // false as in the full-success case.
                            UpdateStatus("Red fields show errors writing General Setup fields to the LCR", false, false, false);
                            break;
                    }
                }
            }
            catch (Exception e)
            {
                this._log.ErrorException(e.Message, e);
            }
            finally
            {
                this._log.Debug("END: Save");
            }
        }

        /// <summary>
        /// Changes all fields values to the default
        /// </summary>
        public void Clear(bool blnUpdateForm)
        {
            // Clear changes no field itself. All work happens in the ConfigurationClear handler,
            // so without a subscriber the invocation throws and is logged below.
            try
            {
                this._log.Debug("START: Clear");
                
                // Raises ConfigurationClear with this control and the caller's flag. The Restore
                // button passes true.
                ConfigurationClear(this, blnUpdateForm);
            }
            catch (Exception e)
            {
                this._log.ErrorException(e.Message, e);
            }
            finally
            {
                this._log.Debug("END: Clear");
            }
        }

        public void EnableApplyToLCR(bool blnEnable)
        {
            try
            {
                this._log.Debug("START: EnableApplyToLCR");
                
                // Enables or disables the button only. Save through the button still needs it to
                // be enabled and to have focus.
                this.btnPOSGSApplyToLCR.Enabled = blnEnable;
            }
            catch (Exception e)
            {
                this._log.ErrorException(e.Message, e);
            }
            finally
            {
                this._log.Debug("END: EnableApplyToLCR");
            }
        }
        #endregion

        #region Private Methods
        /// <summary>
        /// Reads values from the LCR to populate fields
        /// </summary>
        public bool RetrieveDataFromLCR(Control.ControlCollection ccnControls)
        {
            try
            {
                this._log.Debug("START: RetrieveDataFromLCR");
                
                // Returns false when not connected or when an exception is caught. Returns true
                // after any read outcome, including a communication failure.
                if (!clsVariablesCS._clsLCRComm.IsConnected) return (false);

                // The status is raised before the read, and the read's result picks which
                // completion event follows.
                UpdateStatus("Retrieving General Setup fields from the LCR, please wait...", true, false, false);

                // Success and Error both copy the control values into the configuration.
                // Communication_Failed does not, and only raises CommunicationFailed.
                switch (clsVariablesCS._clsLCRComm.RetrieveDataFromLCR(ccnControls))
                {
                    case LCRComm.LCRComm.LCR_READ_STATUS.LR_FAIL:
                        CommunicationFailed();
                        // The controls may hold partly read values here, and they are not copied
                        // into the configuration.
                        break;

                    case LCRComm.LCRComm.LCR_READ_STATUS.LR_SUCCEED:
                        UpdateStatus("Successfully retrieved General Setup fields from the LCR", false, false, false);
                        // The configuration is updated from the controls only after a successful
                        // read, so the configuration follows what the LCR returned.
                        clsVariables._clsConfiguration.UpdateConfiguration(ccnControls, false);
                        break;

                    case LCRComm.LCRComm.LCR_READ_STATUS.LR_SUCCEED_WITH_ERRORS:
                        UpdateStatus("Red fields show errors retrieving General Setup fields from the LCR", false, false, false);
                        clsVariables._clsConfiguration.UpdateConfiguration(ccnControls, false);
                        break;
                }
                // The reset runs after the read has filled the fields, so texts written by the
                // read are not counted as edits. It runs for every read outcome, including a
                // communication failure.
                savedDate = "";
                clsVariablesCS._clsLCRComm.FieldChanged[21] = 0;
                savedTime = "";
                // Because savedDate is now empty and the date handler has no first-change case,
                // any later complete date text different from "" sets slot 20 to 1. The time
                // editor instead takes its next complete text as a fresh baseline.
                clsVariablesCS._clsLCRComm.FieldChanged[20] = 0;

                // Returned for every read outcome, so callers cannot use it to detect LR_FAIL.
                return (true);
            }
            catch (Exception e)
            {
                this._log.ErrorException(e.Message, e);
            }
            finally
            {
                this._log.Debug("END: RetrieveDataFromLCR");
            }

            // Reached only when an exception was caught above.
            return (false);
        }


        /// <summary>
        /// Sets all form fields to a "default" state
        /// </summary>
        public void ClearFields(Control.ControlCollection ccnWalk)
        {
            try
            {
                this._log.Debug("START: ClearFields");
                
                // Clearing is delegated entirely to the shared comm object, using whichever
                // control collection the caller passes.
                clsVariablesCS._clsLCRComm.ClearFields(ccnWalk);
            }
            catch (Exception e)
            {
                this._log.ErrorException(e.Message, e);
            }
            finally
            {
                this._log.Debug("END: ClearFields");
            }
        }
        #endregion
        #region Component Designer generated code

        /// <summary>
        /// MaxLength limits entry to three characters. The same limit applies to the sale number
        /// and no-flow timer boxes.
        /// </summary>
        private System.Windows.Forms.TextBox txtRegGSTicketNumber;
        private System.Windows.Forms.TextBox txtRegGSSaleNumber;
        /// <summary>
        /// MaxLength is 8, so up to eight characters can be entered here.
        /// </summary>
        private System.Windows.Forms.TextBox txtRegGSUnitID;
        /// <summary>
        /// Each of the twelve header text boxes accepts up to 35 characters and sits inside
        /// gbxRegGSHeaderText, not directly in this control's Controls.
        /// </summary>
        private System.Windows.Forms.TextBox txtRegGSHeaderText2;
        private System.Windows.Forms.TextBox txtRegGSHeaderText3;
        private System.Windows.Forms.TextBox txtRegGSHeaderText4;
        private System.Windows.Forms.TextBox txtRegGSHeaderText5;
        private System.Windows.Forms.TextBox txtRegGSHeaderText6;
        private System.Windows.Forms.TextBox txtRegGSHeaderText7;
        private System.Windows.Forms.TextBox txtRegGSHeaderText8;
        private System.Windows.Forms.TextBox txtRegGSHeaderText9;
        private System.Windows.Forms.TextBox txtRegGSHeaderText10;
        private System.Windows.Forms.TextBox txtRegGSHeaderText11;
        private System.Windows.Forms.TextBox txtRegGSHeaderText12;
        private System.Windows.Forms.Label lblRegGSHeaderText12;
        private System.Windows.Forms.Label lblRegGSHeaderText11;
        private System.Windows.Forms.Label lblRegGSHeaderText10;
        private System.Windows.Forms.Label lblRegGSHeaderText9;
        private System.Windows.Forms.Label lblRegGSHeaderText8;
        private System.Windows.Forms.Label lblRegGSHeaderText7;
        private System.Windows.Forms.Label lblRegGSHeaderText6;
        private System.Windows.Forms.Label lblRegGSHeaderText5;
        private System.Windows.Forms.Label lblRegGSHeaderText4;
        private System.Windows.Forms.Label lblRegGSHeaderText3;
        private System.Windows.Forms.Label lblRegGSHeaderText2;
        private System.Windows.Forms.Label lblRegGSPulseOutEdge;
        private System.Windows.Forms.Label lblRegGSDateFormat;
        private System.Windows.Forms.Label lblRegGSDate;
        private System.Windows.Forms.Label lblRegGSTime;
        private System.Windows.Forms.Label lblRegGSPresetsAllowed;
        private System.Windows.Forms.Label lblRegGSSaleNumber;
        private System.Windows.Forms.Label lblRegGSTicketNumber;
        private System.Windows.Forms.Label lblRegGSHeaderText1;
        private System.Windows.Forms.Label lblRegGSUnitID;
        private System.Windows.Forms.TextBox txtRegGSHeaderText1;
        private System.Windows.Forms.Label lblRegGSPrintGrossAndParameter;
        private System.Windows.Forms.Label lblRegGSVolumeCorrectedToMessage;
        private System.Windows.Forms.Label lblRegGSNoFlowTimer;
        private System.Windows.Forms.Label lblRegGSPresetType;
        private System.Windows.Forms.TextBox txtRegGSNoFlowTimer;
        /// <summary>
        /// Shown as "Restore". Its click raises ConfigurationClear through Clear(true).
        /// </summary>
        private System.Windows.Forms.Button btnRegGSCancel;
        private System.Windows.Forms.GroupBox gbxRegGSHeaderText;
        /// <summary>
        /// Shown as "Apply To LCR". Its click runs Save, and EnableApplyToLCR toggles whether it
        /// can be used.
        /// </summary>
        private System.Windows.Forms.Button btnPOSGSApplyToLCR;
        /// <summary>
        /// The only combo with a handler attached in this class. Its SelChange updates the stored
        /// date format and the date editor's CustomFormat.
        /// </summary>
        private C1.Win.C1List.C1Combo cboRegGSDateFormat;
        private C1.Win.C1List.C1Combo cboRegGSPresetsAllowed;
        private C1.Win.C1List.C1Combo cboRegGSPresetType;
        private C1.Win.C1List.C1Combo cboRegGSPulseOutEdge;
        private C1.Win.C1List.C1Combo cboRegGSPrintGrossAndParameter;
        private C1.Win.C1List.C1Combo cboRegGSVolumeCorrectedToMessage;
        /// <summary>
        /// Created in the components container, so it is disposed with it. Activate changes the
        /// Restore tooltip to match the data source.
        /// </summary>
        private System.Windows.Forms.ToolTip ttpGeneralSetup;
        /// <summary>
        /// EditMask "##/##/##" allows exactly six digits in three pairs. The designer's "MM/dd/yy"
        /// is replaced by the stored format on every Activate.
        /// </summary>
        private C1.Win.C1Input.C1DateEdit dtpRegGSDate;
        /// <summary>
        /// EditMask "00:00:00" requires all six digits. Until then the text holds "_" and the
        /// change handler ignores it.
        /// </summary>
        private C1.Win.C1Input.C1DateEdit dtpRegGSTime;
        /// <summary>
        /// Holds the tooltip created in InitializeComponent and is disposed in Dispose(bool).
        /// </summary>
        private System.ComponentModel.IContainer components;
        /// <summary>
        /// Shown and hidden together with txtRegGSPulseOutFreq in Activate.
        /// </summary>
        private System.Windows.Forms.Label lblRegGSPulseOutFreq;
        /// <summary>
        /// Read-only from the designer. Activate only switches its visibility, together with its
        /// label.
        /// </summary>
        private System.Windows.Forms.TextBox txtRegGSPulseOutFreq;


        /// <summary>Clean up any resources being used.</summary>
        protected override void Dispose(bool disposing)
        {
            if (disposing)
            {
                // components is the first object InitializeComponent creates. The check covers an
                // instance where it was never assigned.
                if (components != null)
                {
                    components.Dispose();
                }

            }
            // The base call runs last, after the owned components are released, and also when
            // disposing is false.
            base.Dispose(disposing);
        }


        /// <summary>Required method for Designer support.</summary>
        private void InitializeComponent()
        {
            components = new System.ComponentModel.Container();
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(uclGeneralSetup));
            this.txtRegGSTicketNumber = new System.Windows.Forms.TextBox();
            this.txtRegGSSaleNumber = new System.Windows.Forms.TextBox();
            this.txtRegGSUnitID = new System.Windows.Forms.TextBox();
            this.txtRegGSHeaderText2 = new System.Windows.Forms.TextBox();
            this.txtRegGSHeaderText3 = new System.Windows.Forms.TextBox();
            this.txtRegGSHeaderText4 = new System.Windows.Forms.TextBox();
            this.txtRegGSHeaderText5 = new System.Windows.Forms.TextBox();
            this.txtRegGSHeaderText6 = new System.Windows.Forms.TextBox();
            this.txtRegGSHeaderText7 = new System.Windows.Forms.TextBox();
            this.txtRegGSHeaderText8 = new System.Windows.Forms.TextBox();
            this.txtRegGSHeaderText9 = new System.Windows.Forms.TextBox();
            this.txtRegGSHeaderText10 = new System.Windows.Forms.TextBox();
            this.txtRegGSHeaderText11 = new System.Windows.Forms.TextBox();
            this.txtRegGSHeaderText12 = new System.Windows.Forms.TextBox();
            this.lblRegGSHeaderText12 = new System.Windows.Forms.Label();
            this.lblRegGSHeaderText11 = new System.Windows.Forms.Label();
            this.lblRegGSHeaderText10 = new System.Windows.Forms.Label();
            this.lblRegGSHeaderText9 = new System.Windows.Forms.Label();
            this.lblRegGSHeaderText8 = new System.Windows.Forms.Label();
            this.lblRegGSHeaderText7 = new System.Windows.Forms.Label();
            this.lblRegGSHeaderText6 = new System.Windows.Forms.Label();
            this.lblRegGSHeaderText5 = new System.Windows.Forms.Label();
            this.lblRegGSHeaderText4 = new System.Windows.Forms.Label();
            this.lblRegGSHeaderText3 = new System.Windows.Forms.Label();
            this.lblRegGSHeaderText2 = new System.Windows.Forms.Label();
            this.lblRegGSPulseOutEdge = new System.Windows.Forms.Label();
            this.lblRegGSDateFormat = new System.Windows.Forms.Label();
            this.lblRegGSDate = new System.Windows.Forms.Label();
            this.lblRegGSTime = new System.Windows.Forms.Label();
            this.lblRegGSPresetsAllowed = new System.Windows.Forms.Label();
            this.lblRegGSSaleNumber = new System.Windows.Forms.Label();
            this.lblRegGSTicketNumber = new System.Windows.Forms.Label();
            this.lblRegGSHeaderText1 = new System.Windows.Forms.Label();
            this.lblRegGSUnitID = new System.Windows.Forms.Label();
            this.txtRegGSHeaderText1 = new System.Windows.Forms.TextBox();
            this.lblRegGSPrintGrossAndParameter = new System.Windows.Forms.Label();
            this.lblRegGSVolumeCorrectedToMessage = new System.Windows.Forms.Label();
            this.lblRegGSNoFlowTimer = new System.Windows.Forms.Label();
            this.lblRegGSPresetType = new System.Windows.Forms.Label();
            this.txtRegGSNoFlowTimer = new System.Windows.Forms.TextBox();
            this.btnRegGSCancel = new System.Windows.Forms.Button();
            this.gbxRegGSHeaderText = new System.Windows.Forms.GroupBox();
            this.btnPOSGSApplyToLCR = new System.Windows.Forms.Button();
            this.ttpGeneralSetup = new System.Windows.Forms.ToolTip(this.components);
            this.dtpRegGSDate = new C1.Win.C1Input.C1DateEdit();
            this.dtpRegGSTime = new C1.Win.C1Input.C1DateEdit();
            this.cboRegGSVolumeCorrectedToMessage = new C1.Win.C1List.C1Combo();
            this.cboRegGSPrintGrossAndParameter = new C1.Win.C1List.C1Combo();
            this.cboRegGSPulseOutEdge = new C1.Win.C1List.C1Combo();
            this.cboRegGSPresetType = new C1.Win.C1List.C1Combo();
            this.cboRegGSPresetsAllowed = new C1.Win.C1List.C1Combo();
            this.cboRegGSDateFormat = new C1.Win.C1List.C1Combo();
            this.lblRegGSPulseOutFreq = new System.Windows.Forms.Label();
            this.txtRegGSPulseOutFreq = new System.Windows.Forms.TextBox();
            this.gbxRegGSHeaderText.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.dtpRegGSDate)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.dtpRegGSTime)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegGSVolumeCorrectedToMessage)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegGSPrintGrossAndParameter)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegGSPulseOutEdge)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegGSPresetType)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegGSPresetsAllowed)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegGSDateFormat)).BeginInit();
            this.SuspendLayout();
            // 
            // txtRegGSTicketNumber
            // 
            this.txtRegGSTicketNumber.AccessibleName = "Ticket Number";
            this.txtRegGSTicketNumber.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRegGSTicketNumber.Location = new System.Drawing.Point(207, 154);
            this.txtRegGSTicketNumber.MaxLength = 3;
            this.txtRegGSTicketNumber.Name = "txtRegGSTicketNumber";
            this.txtRegGSTicketNumber.Size = new System.Drawing.Size(45, 20);
            this.txtRegGSTicketNumber.TabIndex = 5;
            // 
            // txtRegGSSaleNumber
            // 
            this.txtRegGSSaleNumber.AccessibleName = "Sale Number";
            this.txtRegGSSaleNumber.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRegGSSaleNumber.Location = new System.Drawing.Point(207, 128);
            this.txtRegGSSaleNumber.MaxLength = 3;
            this.txtRegGSSaleNumber.Name = "txtRegGSSaleNumber";
            this.txtRegGSSaleNumber.Size = new System.Drawing.Size(45, 20);
            this.txtRegGSSaleNumber.TabIndex = 4;
            // 
            // txtRegGSUnitID
            // 
            this.txtRegGSUnitID.AccessibleName = "Unit ID";
            this.txtRegGSUnitID.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRegGSUnitID.Location = new System.Drawing.Point(207, 22);
            this.txtRegGSUnitID.MaxLength = 8;
            this.txtRegGSUnitID.Name = "txtRegGSUnitID";
            this.txtRegGSUnitID.Size = new System.Drawing.Size(45, 20);
            this.txtRegGSUnitID.TabIndex = 0;
            // 
            // txtRegGSHeaderText2
            // 
            this.txtRegGSHeaderText2.AccessibleName = "Header Text 2";
            this.txtRegGSHeaderText2.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRegGSHeaderText2.Location = new System.Drawing.Point(41, 49);
            this.txtRegGSHeaderText2.MaxLength = 35;
            this.txtRegGSHeaderText2.Name = "txtRegGSHeaderText2";
            this.txtRegGSHeaderText2.Size = new System.Drawing.Size(254, 20);
            this.txtRegGSHeaderText2.TabIndex = 13;
            // 
            // txtRegGSHeaderText3
            // 
            this.txtRegGSHeaderText3.AccessibleName = "Header Text 3";
            this.txtRegGSHeaderText3.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRegGSHeaderText3.Location = new System.Drawing.Point(41, 80);
            this.txtRegGSHeaderText3.MaxLength = 35;
            this.txtRegGSHeaderText3.Name = "txtRegGSHeaderText3";
            this.txtRegGSHeaderText3.Size = new System.Drawing.Size(254, 20);
            this.txtRegGSHeaderText3.TabIndex = 14;
            // 
            // txtRegGSHeaderText4
            // 
            this.txtRegGSHeaderText4.AccessibleName = "Header Text 4";
            this.txtRegGSHeaderText4.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRegGSHeaderText4.Location = new System.Drawing.Point(41, 111);
            this.txtRegGSHeaderText4.MaxLength = 35;
            this.txtRegGSHeaderText4.Name = "txtRegGSHeaderText4";
            this.txtRegGSHeaderText4.Size = new System.Drawing.Size(254, 20);
            this.txtRegGSHeaderText4.TabIndex = 15;
            // 
            // txtRegGSHeaderText5
            // 
            this.txtRegGSHeaderText5.AccessibleName = "Header Text 5";
            this.txtRegGSHeaderText5.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRegGSHeaderText5.Location = new System.Drawing.Point(41, 142);
            this.txtRegGSHeaderText5.MaxLength = 35;
            this.txtRegGSHeaderText5.Name = "txtRegGSHeaderText5";
            this.txtRegGSHeaderText5.Size = new System.Drawing.Size(254, 20);
            this.txtRegGSHeaderText5.TabIndex = 16;
            // 
            // txtRegGSHeaderText6
            // 
            this.txtRegGSHeaderText6.AccessibleName = "Header Text 6";
            this.txtRegGSHeaderText6.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRegGSHeaderText6.Location = new System.Drawing.Point(41, 173);
            this.txtRegGSHeaderText6.MaxLength = 35;
            this.txtRegGSHeaderText6.Name = "txtRegGSHeaderText6";
            this.txtRegGSHeaderText6.Size = new System.Drawing.Size(254, 20);
            this.txtRegGSHeaderText6.TabIndex = 17;
            // 
            // txtRegGSHeaderText7
            // 
            this.txtRegGSHeaderText7.AccessibleName = "Header Text 7";
            this.txtRegGSHeaderText7.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRegGSHeaderText7.Location = new System.Drawing.Point(41, 204);
            this.txtRegGSHeaderText7.MaxLength = 35;
            this.txtRegGSHeaderText7.Name = "txtRegGSHeaderText7";
            this.txtRegGSHeaderText7.Size = new System.Drawing.Size(254, 20);
            this.txtRegGSHeaderText7.TabIndex = 18;
            // 
            // txtRegGSHeaderText8
            // 
            this.txtRegGSHeaderText8.AccessibleName = "Header Text 8";
            this.txtRegGSHeaderText8.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRegGSHeaderText8.Location = new System.Drawing.Point(41, 235);
            this.txtRegGSHeaderText8.MaxLength = 35;
            this.txtRegGSHeaderText8.Name = "txtRegGSHeaderText8";
            this.txtRegGSHeaderText8.Size = new System.Drawing.Size(254, 20);
            this.txtRegGSHeaderText8.TabIndex = 19;
            // 
            // txtRegGSHeaderText9
            // 
            this.txtRegGSHeaderText9.AccessibleName = "Header Text 9";
            this.txtRegGSHeaderText9.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRegGSHeaderText9.Location = new System.Drawing.Point(41, 266);
            this.txtRegGSHeaderText9.MaxLength = 35;
            this.txtRegGSHeaderText9.Name = "txtRegGSHeaderText9";
            this.txtRegGSHeaderText9.Size = new System.Drawing.Size(254, 20);
            this.txtRegGSHeaderText9.TabIndex = 20;
            // 
            // txtRegGSHeaderText10
            // 
            this.txtRegGSHeaderText10.AccessibleName = "Header Text 10";
            this.txtRegGSHeaderText10.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRegGSHeaderText10.Location = new System.Drawing.Point(41, 297);
            this.txtRegGSHeaderText10.MaxLength = 35;
            this.txtRegGSHeaderText10.Name = "txtRegGSHeaderText10";
            this.txtRegGSHeaderText10.Size = new System.Drawing.Size(254, 20);
            this.txtRegGSHeaderText10.TabIndex = 21;
            // 
            // txtRegGSHeaderText11
            // 
            this.txtRegGSHeaderText11.AccessibleName = "Header Text 11";
            this.txtRegGSHeaderText11.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRegGSHeaderText11.Location = new System.Drawing.Point(41, 328);
            this.txtRegGSHeaderText11.MaxLength = 35;
            this.txtRegGSHeaderText11.Name = "txtRegGSHeaderText11";
            this.txtRegGSHeaderText11.Size = new System.Drawing.Size(254, 20);
            this.txtRegGSHeaderText11.TabIndex = 22;
            // 
            // txtRegGSHeaderText12
            // 
            this.txtRegGSHeaderText12.AccessibleName = "Header Text 12";
            this.txtRegGSHeaderText12.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRegGSHeaderText12.Location = new System.Drawing.Point(41, 359);
            this.txtRegGSHeaderText12.MaxLength = 35;
            this.txtRegGSHeaderText12.Name = "txtRegGSHeaderText12";
            this.txtRegGSHeaderText12.Size = new System.Drawing.Size(254, 20);
            this.txtRegGSHeaderText12.TabIndex = 23;
            // 
            // lblRegGSHeaderText12
            // 
            this.lblRegGSHeaderText12.AutoSize = true;
            this.lblRegGSHeaderText12.Location = new System.Drawing.Point(14, 362);
            this.lblRegGSHeaderText12.Name = "lblRegGSHeaderText12";
            this.lblRegGSHeaderText12.Size = new System.Drawing.Size(22, 13);
            this.lblRegGSHeaderText12.TabIndex = 71;
            this.lblRegGSHeaderText12.Text = "12:";
            // 
            // lblRegGSHeaderText11
            // 
            this.lblRegGSHeaderText11.AutoSize = true;
            this.lblRegGSHeaderText11.Location = new System.Drawing.Point(14, 331);
            this.lblRegGSHeaderText11.Name = "lblRegGSHeaderText11";
            this.lblRegGSHeaderText11.Size = new System.Drawing.Size(22, 13);
            this.lblRegGSHeaderText11.TabIndex = 70;
            this.lblRegGSHeaderText11.Text = "11:";
            // 
            // lblRegGSHeaderText10
            // 
            this.lblRegGSHeaderText10.AutoSize = true;
            this.lblRegGSHeaderText10.Location = new System.Drawing.Point(14, 300);
            this.lblRegGSHeaderText10.Name = "lblRegGSHeaderText10";
            this.lblRegGSHeaderText10.Size = new System.Drawing.Size(22, 13);
            this.lblRegGSHeaderText10.TabIndex = 69;
            this.lblRegGSHeaderText10.Text = "10:";
            // 
            // lblRegGSHeaderText9
            // 
            this.lblRegGSHeaderText9.AutoSize = true;
            this.lblRegGSHeaderText9.Location = new System.Drawing.Point(20, 269);
            this.lblRegGSHeaderText9.Name = "lblRegGSHeaderText9";
            this.lblRegGSHeaderText9.Size = new System.Drawing.Size(16, 13);
            this.lblRegGSHeaderText9.TabIndex = 68;
            this.lblRegGSHeaderText9.Text = "9:";
            // 
            // lblRegGSHeaderText8
            // 
            this.lblRegGSHeaderText8.AutoSize = true;
            this.lblRegGSHeaderText8.Location = new System.Drawing.Point(20, 238);
            this.lblRegGSHeaderText8.Name = "lblRegGSHeaderText8";
            this.lblRegGSHeaderText8.Size = new System.Drawing.Size(16, 13);
            this.lblRegGSHeaderText8.TabIndex = 67;
            this.lblRegGSHeaderText8.Text = "8:";
            // 
            // lblRegGSHeaderText7
            // 
            this.lblRegGSHeaderText7.AutoSize = true;
            this.lblRegGSHeaderText7.Location = new System.Drawing.Point(20, 207);
            this.lblRegGSHeaderText7.Name = "lblRegGSHeaderText7";
            this.lblRegGSHeaderText7.Size = new System.Drawing.Size(16, 13);
            this.lblRegGSHeaderText7.TabIndex = 66;
            this.lblRegGSHeaderText7.Text = "7:";
            // 
            // lblRegGSHeaderText6
            // 
            this.lblRegGSHeaderText6.AutoSize = true;
            this.lblRegGSHeaderText6.Location = new System.Drawing.Point(20, 176);
            this.lblRegGSHeaderText6.Name = "lblRegGSHeaderText6";
            this.lblRegGSHeaderText6.Size = new System.Drawing.Size(16, 13);
            this.lblRegGSHeaderText6.TabIndex = 65;
            this.lblRegGSHeaderText6.Text = "6:";
            // 
            // lblRegGSHeaderText5
            // 
            this.lblRegGSHeaderText5.AutoSize = true;
            this.lblRegGSHeaderText5.Location = new System.Drawing.Point(20, 145);
            this.lblRegGSHeaderText5.Name = "lblRegGSHeaderText5";
            this.lblRegGSHeaderText5.Size = new System.Drawing.Size(16, 13);
            this.lblRegGSHeaderText5.TabIndex = 64;
            this.lblRegGSHeaderText5.Text = "5:";
            // 
            // lblRegGSHeaderText4
            // 
            this.lblRegGSHeaderText4.AutoSize = true;
            this.lblRegGSHeaderText4.Location = new System.Drawing.Point(20, 114);
            this.lblRegGSHeaderText4.Name = "lblRegGSHeaderText4";
            this.lblRegGSHeaderText4.Size = new System.Drawing.Size(16, 13);
            this.lblRegGSHeaderText4.TabIndex = 63;
            this.lblRegGSHeaderText4.Text = "4:";
            // 
            // lblRegGSHeaderText3
            // 
            this.lblRegGSHeaderText3.AutoSize = true;
            this.lblRegGSHeaderText3.Location = new System.Drawing.Point(20, 83);
            this.lblRegGSHeaderText3.Name = "lblRegGSHeaderText3";
            this.lblRegGSHeaderText3.Size = new System.Drawing.Size(16, 13);
            this.lblRegGSHeaderText3.TabIndex = 62;
            this.lblRegGSHeaderText3.Text = "3:";
            // 
            // lblRegGSHeaderText2
            // 
            this.lblRegGSHeaderText2.AutoSize = true;
            this.lblRegGSHeaderText2.Location = new System.Drawing.Point(20, 52);
            this.lblRegGSHeaderText2.Name = "lblRegGSHeaderText2";
            this.lblRegGSHeaderText2.Size = new System.Drawing.Size(16, 13);
            this.lblRegGSHeaderText2.TabIndex = 61;
            this.lblRegGSHeaderText2.Text = "2:";
            // 
            // lblRegGSPulseOutEdge
            // 
            this.lblRegGSPulseOutEdge.AutoSize = true;
            this.lblRegGSPulseOutEdge.Location = new System.Drawing.Point(121, 265);
            this.lblRegGSPulseOutEdge.Name = "lblRegGSPulseOutEdge";
            this.lblRegGSPulseOutEdge.Size = new System.Drawing.Size(84, 13);
            this.lblRegGSPulseOutEdge.TabIndex = 60;
            this.lblRegGSPulseOutEdge.Text = "Pulse Out Edge:";
            // 
            // lblRegGSDateFormat
            // 
            this.lblRegGSDateFormat.AutoSize = true;
            this.lblRegGSDateFormat.Location = new System.Drawing.Point(138, 51);
            this.lblRegGSDateFormat.Name = "lblRegGSDateFormat";
            this.lblRegGSDateFormat.Size = new System.Drawing.Size(68, 13);
            this.lblRegGSDateFormat.TabIndex = 56;
            this.lblRegGSDateFormat.Text = "Date Format:";
            // 
            // lblRegGSDate
            // 
            this.lblRegGSDate.AutoSize = true;
            this.lblRegGSDate.Location = new System.Drawing.Point(173, 77);
            this.lblRegGSDate.Name = "lblRegGSDate";
            this.lblRegGSDate.Size = new System.Drawing.Size(33, 13);
            this.lblRegGSDate.TabIndex = 55;
            this.lblRegGSDate.Text = "Date:";
            // 
            // lblRegGSTime
            // 
            this.lblRegGSTime.AutoSize = true;
            this.lblRegGSTime.Location = new System.Drawing.Point(171, 104);
            this.lblRegGSTime.Name = "lblRegGSTime";
            this.lblRegGSTime.Size = new System.Drawing.Size(33, 13);
            this.lblRegGSTime.TabIndex = 54;
            this.lblRegGSTime.Text = "Time:";
            // 
            // lblRegGSPresetsAllowed
            // 
            this.lblRegGSPresetsAllowed.AutoSize = true;
            this.lblRegGSPresetsAllowed.Location = new System.Drawing.Point(120, 183);
            this.lblRegGSPresetsAllowed.Name = "lblRegGSPresetsAllowed";
            this.lblRegGSPresetsAllowed.Size = new System.Drawing.Size(85, 13);
            this.lblRegGSPresetsAllowed.TabIndex = 53;
            this.lblRegGSPresetsAllowed.Text = "Presets Allowed:";
            // 
            // lblRegGSSaleNumber
            // 
            this.lblRegGSSaleNumber.AutoSize = true;
            this.lblRegGSSaleNumber.Location = new System.Drawing.Point(134, 130);
            this.lblRegGSSaleNumber.Name = "lblRegGSSaleNumber";
            this.lblRegGSSaleNumber.Size = new System.Drawing.Size(71, 13);
            this.lblRegGSSaleNumber.TabIndex = 52;
            this.lblRegGSSaleNumber.Text = "Sale Number:";
            // 
            // lblRegGSTicketNumber
            // 
            this.lblRegGSTicketNumber.AutoSize = true;
            this.lblRegGSTicketNumber.Location = new System.Drawing.Point(125, 156);
            this.lblRegGSTicketNumber.Name = "lblRegGSTicketNumber";
            this.lblRegGSTicketNumber.Size = new System.Drawing.Size(80, 13);
            this.lblRegGSTicketNumber.TabIndex = 51;
            this.lblRegGSTicketNumber.Text = "Ticket Number:";
            // 
            // lblRegGSHeaderText1
            // 
            this.lblRegGSHeaderText1.AutoSize = true;
            this.lblRegGSHeaderText1.Location = new System.Drawing.Point(20, 21);
            this.lblRegGSHeaderText1.Name = "lblRegGSHeaderText1";
            this.lblRegGSHeaderText1.Size = new System.Drawing.Size(16, 13);
            this.lblRegGSHeaderText1.TabIndex = 50;
            this.lblRegGSHeaderText1.Text = "1:";
            // 
            // lblRegGSUnitID
            // 
            this.lblRegGSUnitID.AutoSize = true;
            this.lblRegGSUnitID.Location = new System.Drawing.Point(165, 25);
            this.lblRegGSUnitID.Name = "lblRegGSUnitID";
            this.lblRegGSUnitID.Size = new System.Drawing.Size(43, 13);
            this.lblRegGSUnitID.TabIndex = 49;
            this.lblRegGSUnitID.Text = "Unit ID:";
            // 
            // txtRegGSHeaderText1
            // 
            this.txtRegGSHeaderText1.AccessibleName = "Header Text 1";
            this.txtRegGSHeaderText1.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRegGSHeaderText1.Location = new System.Drawing.Point(41, 18);
            this.txtRegGSHeaderText1.MaxLength = 35;
            this.txtRegGSHeaderText1.Name = "txtRegGSHeaderText1";
            this.txtRegGSHeaderText1.Size = new System.Drawing.Size(254, 20);
            this.txtRegGSHeaderText1.TabIndex = 12;
            // 
            // lblRegGSPrintGrossAndParameter
            // 
            this.lblRegGSPrintGrossAndParameter.AutoSize = true;
            this.lblRegGSPrintGrossAndParameter.Location = new System.Drawing.Point(72, 320);
            this.lblRegGSPrintGrossAndParameter.Name = "lblRegGSPrintGrossAndParameter";
            this.lblRegGSPrintGrossAndParameter.Size = new System.Drawing.Size(133, 13);
            this.lblRegGSPrintGrossAndParameter.TabIndex = 89;
            this.lblRegGSPrintGrossAndParameter.Text = "Print Gross and Parameter:";
            // 
            // lblRegGSVolumeCorrectedToMessage
            // 
            this.lblRegGSVolumeCorrectedToMessage.AutoSize = true;
            this.lblRegGSVolumeCorrectedToMessage.Location = new System.Drawing.Point(49, 347);
            this.lblRegGSVolumeCorrectedToMessage.Name = "lblRegGSVolumeCorrectedToMessage";
            this.lblRegGSVolumeCorrectedToMessage.Size = new System.Drawing.Size(156, 13);
            this.lblRegGSVolumeCorrectedToMessage.TabIndex = 90;
            this.lblRegGSVolumeCorrectedToMessage.Text = "Volume Corrected To Message:";
            // 
            // lblRegGSNoFlowTimer
            // 
            this.lblRegGSNoFlowTimer.AutoSize = true;
            this.lblRegGSNoFlowTimer.Location = new System.Drawing.Point(127, 238);
            this.lblRegGSNoFlowTimer.Name = "lblRegGSNoFlowTimer";
            this.lblRegGSNoFlowTimer.Size = new System.Drawing.Size(78, 13);
            this.lblRegGSNoFlowTimer.TabIndex = 94;
            this.lblRegGSNoFlowTimer.Text = "No Flow Timer:";
            // 
            // lblRegGSPresetType
            // 
            this.lblRegGSPresetType.AutoSize = true;
            this.lblRegGSPresetType.Location = new System.Drawing.Point(138, 211);
            this.lblRegGSPresetType.Name = "lblRegGSPresetType";
            this.lblRegGSPresetType.Size = new System.Drawing.Size(67, 13);
            this.lblRegGSPresetType.TabIndex = 96;
            this.lblRegGSPresetType.Text = "Preset Type:";
            // 
            // txtRegGSNoFlowTimer
            // 
            this.txtRegGSNoFlowTimer.AccessibleName = "No Flow Timer";
            this.txtRegGSNoFlowTimer.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRegGSNoFlowTimer.Location = new System.Drawing.Point(207, 236);
            this.txtRegGSNoFlowTimer.MaxLength = 3;
            this.txtRegGSNoFlowTimer.Name = "txtRegGSNoFlowTimer";
            this.txtRegGSNoFlowTimer.Size = new System.Drawing.Size(45, 20);
            this.txtRegGSNoFlowTimer.TabIndex = 8;
            // 
            // btnRegGSCancel
            // 
            this.btnRegGSCancel.Location = new System.Drawing.Point(592, 417);
            this.btnRegGSCancel.Name = "btnRegGSCancel";
            this.btnRegGSCancel.Size = new System.Drawing.Size(84, 23);
            this.btnRegGSCancel.TabIndex = 24;
            this.btnRegGSCancel.Text = "Restore";
            this.btnRegGSCancel.UseVisualStyleBackColor = true;
            this.btnRegGSCancel.Click += new System.EventHandler(this.btnRegGSCancel_Click);
            // 
            // gbxRegGSHeaderText
            // 
            this.gbxRegGSHeaderText.Controls.Add(this.txtRegGSHeaderText2);
            this.gbxRegGSHeaderText.Controls.Add(this.txtRegGSHeaderText1);
            this.gbxRegGSHeaderText.Controls.Add(this.lblRegGSHeaderText1);
            this.gbxRegGSHeaderText.Controls.Add(this.lblRegGSHeaderText2);
            this.gbxRegGSHeaderText.Controls.Add(this.lblRegGSHeaderText3);
            this.gbxRegGSHeaderText.Controls.Add(this.lblRegGSHeaderText4);
            this.gbxRegGSHeaderText.Controls.Add(this.lblRegGSHeaderText5);
            this.gbxRegGSHeaderText.Controls.Add(this.lblRegGSHeaderText6);
            this.gbxRegGSHeaderText.Controls.Add(this.lblRegGSHeaderText7);
            this.gbxRegGSHeaderText.Controls.Add(this.lblRegGSHeaderText8);
            this.gbxRegGSHeaderText.Controls.Add(this.lblRegGSHeaderText9);
            this.gbxRegGSHeaderText.Controls.Add(this.lblRegGSHeaderText10);
            this.gbxRegGSHeaderText.Controls.Add(this.lblRegGSHeaderText11);
            this.gbxRegGSHeaderText.Controls.Add(this.lblRegGSHeaderText12);
            this.gbxRegGSHeaderText.Controls.Add(this.txtRegGSHeaderText12);
            this.gbxRegGSHeaderText.Controls.Add(this.txtRegGSHeaderText11);
            this.gbxRegGSHeaderText.Controls.Add(this.txtRegGSHeaderText10);
            this.gbxRegGSHeaderText.Controls.Add(this.txtRegGSHeaderText9);
            this.gbxRegGSHeaderText.Controls.Add(this.txtRegGSHeaderText3);
            this.gbxRegGSHeaderText.Controls.Add(this.txtRegGSHeaderText8);
            this.gbxRegGSHeaderText.Controls.Add(this.txtRegGSHeaderText4);
            this.gbxRegGSHeaderText.Controls.Add(this.txtRegGSHeaderText7);
            this.gbxRegGSHeaderText.Controls.Add(this.txtRegGSHeaderText5);
            this.gbxRegGSHeaderText.Controls.Add(this.txtRegGSHeaderText6);
            this.gbxRegGSHeaderText.Location = new System.Drawing.Point(369, 4);
            this.gbxRegGSHeaderText.Name = "gbxRegGSHeaderText";
            this.gbxRegGSHeaderText.Size = new System.Drawing.Size(305, 386);
            this.gbxRegGSHeaderText.TabIndex = 12;
            this.gbxRegGSHeaderText.TabStop = false;
            this.gbxRegGSHeaderText.Text = "Header Text";
            // 
            // btnPOSGSApplyToLCR
            // 
            this.btnPOSGSApplyToLCR.Location = new System.Drawing.Point(682, 417);
            this.btnPOSGSApplyToLCR.Name = "btnPOSGSApplyToLCR";
            this.btnPOSGSApplyToLCR.Size = new System.Drawing.Size(84, 23);
            this.btnPOSGSApplyToLCR.TabIndex = 25;
            this.btnPOSGSApplyToLCR.Text = "Apply To LCR";
            this.ttpGeneralSetup.SetToolTip(this.btnPOSGSApplyToLCR, "Save field values on this window to LCR");
            this.btnPOSGSApplyToLCR.UseVisualStyleBackColor = true;
            this.btnPOSGSApplyToLCR.Click += new System.EventHandler(this.btnPOSGSApplyToLCR_Click);
            // 
            // dtpRegGSDate
            // 
            this.dtpRegGSDate.AccessibleName = "Date";
            this.dtpRegGSDate.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend;
            this.dtpRegGSDate.Calendar.DayNameLength = 1;
            this.dtpRegGSDate.CustomFormat = "MM/dd/yy";
            this.dtpRegGSDate.DisabledForeColor = System.Drawing.SystemColors.WindowText;
            this.dtpRegGSDate.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.DateTimeCustom;
            this.dtpRegGSDate.DisplayFormat.Inherit = ((C1.Win.C1Input.FormatInfoInheritFlags)(220));
            this.dtpRegGSDate.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.DateTimeCustom;
            this.dtpRegGSDate.EditFormat.Inherit = ((C1.Win.C1Input.FormatInfoInheritFlags)(220));
            this.dtpRegGSDate.EditMask = "##/##/##";
            this.dtpRegGSDate.FormatType = C1.Win.C1Input.FormatTypeEnum.DateTimeCustom;
            this.dtpRegGSDate.Location = new System.Drawing.Point(207, 75);
            this.dtpRegGSDate.Name = "dtpRegGSDate";
            this.dtpRegGSDate.PostValidation.Validation = C1.Win.C1Input.PostValidationTypeEnum.PostValidatingEvent;
            this.dtpRegGSDate.Size = new System.Drawing.Size(85, 20);
            this.dtpRegGSDate.TabIndex = 2;
            this.dtpRegGSDate.Tag = null;
            this.dtpRegGSDate.UseColumnStyles = false;
            this.dtpRegGSDate.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown;
            this.dtpRegGSDate.TextChanged += new System.EventHandler(this.dtpRegGSDate_TextChanged);
            // 
            // dtpRegGSTime
            // 
            this.dtpRegGSTime.AccessibleName = "Time";
            this.dtpRegGSTime.Calendar.DayNameLength = 1;
            this.dtpRegGSTime.CustomFormat = "HH:mm:ss";
            this.dtpRegGSTime.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.DateTimeCustom;
            this.dtpRegGSTime.DisplayFormat.Inherit = ((C1.Win.C1Input.FormatInfoInheritFlags)(220));
            this.dtpRegGSTime.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.DateTimeCustom;
            this.dtpRegGSTime.EditFormat.Inherit = ((C1.Win.C1Input.FormatInfoInheritFlags)(220));
            this.dtpRegGSTime.EditMask = "00:00:00";
            this.dtpRegGSTime.FormatType = C1.Win.C1Input.FormatTypeEnum.DateTimeCustom;
            this.dtpRegGSTime.Location = new System.Drawing.Point(207, 102);
            this.dtpRegGSTime.Name = "dtpRegGSTime";
            this.dtpRegGSTime.Size = new System.Drawing.Size(69, 20);
            this.dtpRegGSTime.TabIndex = 3;
            this.dtpRegGSTime.Tag = null;
            this.dtpRegGSTime.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.None;
            this.dtpRegGSTime.TextChanged += new System.EventHandler(this.dtpRegGSTime_TextChanged);
            // 
            // cboRegGSVolumeCorrectedToMessage
            // 
            this.cboRegGSVolumeCorrectedToMessage.AccessibleName = "Volume Corrected to Message";
            this.cboRegGSVolumeCorrectedToMessage.AddItemSeparator = ';';
            this.cboRegGSVolumeCorrectedToMessage.AllowColMove = false;
            this.cboRegGSVolumeCorrectedToMessage.AllowSort = false;
            this.cboRegGSVolumeCorrectedToMessage.AlternatingRows = true;
            this.cboRegGSVolumeCorrectedToMessage.AutoSize = false;
            this.cboRegGSVolumeCorrectedToMessage.Caption = "";
            this.cboRegGSVolumeCorrectedToMessage.CaptionHeight = 17;
            this.cboRegGSVolumeCorrectedToMessage.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboRegGSVolumeCorrectedToMessage.ColumnCaptionHeight = 17;
            this.cboRegGSVolumeCorrectedToMessage.ColumnFooterHeight = 17;
            this.cboRegGSVolumeCorrectedToMessage.ColumnHeaders = false;
            this.cboRegGSVolumeCorrectedToMessage.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboRegGSVolumeCorrectedToMessage.ContentHeight = 16;
            this.cboRegGSVolumeCorrectedToMessage.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboRegGSVolumeCorrectedToMessage.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboRegGSVolumeCorrectedToMessage.DefColWidth = 20;
            this.cboRegGSVolumeCorrectedToMessage.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboRegGSVolumeCorrectedToMessage.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboRegGSVolumeCorrectedToMessage.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboRegGSVolumeCorrectedToMessage.EditorHeight = 16;
            this.cboRegGSVolumeCorrectedToMessage.ExtendRightColumn = true;
            this.cboRegGSVolumeCorrectedToMessage.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboRegGSVolumeCorrectedToMessage.Images.Add(((System.Drawing.Image)(resources.GetObject("cboRegGSVolumeCorrectedToMessage.Images"))));
            this.cboRegGSVolumeCorrectedToMessage.ItemHeight = 15;
            this.cboRegGSVolumeCorrectedToMessage.Location = new System.Drawing.Point(207, 344);
            this.cboRegGSVolumeCorrectedToMessage.MatchEntryTimeout = ((long)(2000));
            this.cboRegGSVolumeCorrectedToMessage.MaxDropDownItems = ((short)(20));
            this.cboRegGSVolumeCorrectedToMessage.MaxLength = 32767;
            this.cboRegGSVolumeCorrectedToMessage.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboRegGSVolumeCorrectedToMessage.Name = "cboRegGSVolumeCorrectedToMessage";
            this.cboRegGSVolumeCorrectedToMessage.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboRegGSVolumeCorrectedToMessage.Size = new System.Drawing.Size(52, 22);
            this.cboRegGSVolumeCorrectedToMessage.TabIndex = 11;
            this.cboRegGSVolumeCorrectedToMessage.PropBag = resources.GetString("cboRegGSVolumeCorrectedToMessage.PropBag");
            // 
            // cboRegGSPrintGrossAndParameter
            // 
            this.cboRegGSPrintGrossAndParameter.AccessibleName = "Print Gross and Parameter";
            this.cboRegGSPrintGrossAndParameter.AddItemSeparator = ';';
            this.cboRegGSPrintGrossAndParameter.AllowColMove = false;
            this.cboRegGSPrintGrossAndParameter.AllowSort = false;
            this.cboRegGSPrintGrossAndParameter.AlternatingRows = true;
            this.cboRegGSPrintGrossAndParameter.AutoSize = false;
            this.cboRegGSPrintGrossAndParameter.Caption = "";
            this.cboRegGSPrintGrossAndParameter.CaptionHeight = 17;
            this.cboRegGSPrintGrossAndParameter.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboRegGSPrintGrossAndParameter.ColumnCaptionHeight = 17;
            this.cboRegGSPrintGrossAndParameter.ColumnFooterHeight = 17;
            this.cboRegGSPrintGrossAndParameter.ColumnHeaders = false;
            this.cboRegGSPrintGrossAndParameter.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboRegGSPrintGrossAndParameter.ContentHeight = 16;
            this.cboRegGSPrintGrossAndParameter.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboRegGSPrintGrossAndParameter.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboRegGSPrintGrossAndParameter.DefColWidth = 20;
            this.cboRegGSPrintGrossAndParameter.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboRegGSPrintGrossAndParameter.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboRegGSPrintGrossAndParameter.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboRegGSPrintGrossAndParameter.EditorHeight = 16;
            this.cboRegGSPrintGrossAndParameter.ExtendRightColumn = true;
            this.cboRegGSPrintGrossAndParameter.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboRegGSPrintGrossAndParameter.Images.Add(((System.Drawing.Image)(resources.GetObject("cboRegGSPrintGrossAndParameter.Images"))));
            this.cboRegGSPrintGrossAndParameter.ItemHeight = 15;
            this.cboRegGSPrintGrossAndParameter.Location = new System.Drawing.Point(207, 316);
            this.cboRegGSPrintGrossAndParameter.MatchEntryTimeout = ((long)(2000));
            this.cboRegGSPrintGrossAndParameter.MaxDropDownItems = ((short)(20));
            this.cboRegGSPrintGrossAndParameter.MaxLength = 32767;
            this.cboRegGSPrintGrossAndParameter.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboRegGSPrintGrossAndParameter.Name = "cboRegGSPrintGrossAndParameter";
            this.cboRegGSPrintGrossAndParameter.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboRegGSPrintGrossAndParameter.Size = new System.Drawing.Size(52, 22);
            this.cboRegGSPrintGrossAndParameter.TabIndex = 10;
            this.cboRegGSPrintGrossAndParameter.PropBag = resources.GetString("cboRegGSPrintGrossAndParameter.PropBag");
            // 
            // cboRegGSPulseOutEdge
            // 
            this.cboRegGSPulseOutEdge.AccessibleName = "Pulse Out Edge";
            this.cboRegGSPulseOutEdge.AddItemSeparator = ';';
            this.cboRegGSPulseOutEdge.AllowColMove = false;
            this.cboRegGSPulseOutEdge.AllowSort = false;
            this.cboRegGSPulseOutEdge.AlternatingRows = true;
            this.cboRegGSPulseOutEdge.AutoSize = false;
            this.cboRegGSPulseOutEdge.Caption = "";
            this.cboRegGSPulseOutEdge.CaptionHeight = 17;
            this.cboRegGSPulseOutEdge.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboRegGSPulseOutEdge.ColumnCaptionHeight = 17;
            this.cboRegGSPulseOutEdge.ColumnFooterHeight = 17;
            this.cboRegGSPulseOutEdge.ColumnHeaders = false;
            this.cboRegGSPulseOutEdge.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboRegGSPulseOutEdge.ContentHeight = 16;
            this.cboRegGSPulseOutEdge.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboRegGSPulseOutEdge.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboRegGSPulseOutEdge.DefColWidth = 20;
            this.cboRegGSPulseOutEdge.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboRegGSPulseOutEdge.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboRegGSPulseOutEdge.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboRegGSPulseOutEdge.EditorHeight = 16;
            this.cboRegGSPulseOutEdge.ExtendRightColumn = true;
            this.cboRegGSPulseOutEdge.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboRegGSPulseOutEdge.Images.Add(((System.Drawing.Image)(resources.GetObject("cboRegGSPulseOutEdge.Images"))));
            this.cboRegGSPulseOutEdge.ItemHeight = 15;
            this.cboRegGSPulseOutEdge.Location = new System.Drawing.Point(207, 262);
            this.cboRegGSPulseOutEdge.MatchEntryTimeout = ((long)(2000));
            this.cboRegGSPulseOutEdge.MaxDropDownItems = ((short)(20));
            this.cboRegGSPulseOutEdge.MaxLength = 32767;
            this.cboRegGSPulseOutEdge.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboRegGSPulseOutEdge.Name = "cboRegGSPulseOutEdge";
            this.cboRegGSPulseOutEdge.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboRegGSPulseOutEdge.Size = new System.Drawing.Size(85, 22);
            this.cboRegGSPulseOutEdge.TabIndex = 9;
            this.cboRegGSPulseOutEdge.PropBag = resources.GetString("cboRegGSPulseOutEdge.PropBag");
            // 
            // cboRegGSPresetType
            // 
            this.cboRegGSPresetType.AccessibleName = "Preset Type";
            this.cboRegGSPresetType.AddItemSeparator = ';';
            this.cboRegGSPresetType.AllowColMove = false;
            this.cboRegGSPresetType.AllowSort = false;
            this.cboRegGSPresetType.AlternatingRows = true;
            this.cboRegGSPresetType.AutoSize = false;
            this.cboRegGSPresetType.Caption = "";
            this.cboRegGSPresetType.CaptionHeight = 17;
            this.cboRegGSPresetType.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboRegGSPresetType.ColumnCaptionHeight = 17;
            this.cboRegGSPresetType.ColumnFooterHeight = 17;
            this.cboRegGSPresetType.ColumnHeaders = false;
            this.cboRegGSPresetType.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboRegGSPresetType.ContentHeight = 16;
            this.cboRegGSPresetType.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboRegGSPresetType.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboRegGSPresetType.DefColWidth = 20;
            this.cboRegGSPresetType.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboRegGSPresetType.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboRegGSPresetType.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboRegGSPresetType.EditorHeight = 16;
            this.cboRegGSPresetType.ExtendRightColumn = true;
            this.cboRegGSPresetType.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboRegGSPresetType.Images.Add(((System.Drawing.Image)(resources.GetObject("cboRegGSPresetType.Images"))));
            this.cboRegGSPresetType.ItemHeight = 15;
            this.cboRegGSPresetType.Location = new System.Drawing.Point(207, 208);
            this.cboRegGSPresetType.MatchEntryTimeout = ((long)(2000));
            this.cboRegGSPresetType.MaxDropDownItems = ((short)(20));
            this.cboRegGSPresetType.MaxLength = 32767;
            this.cboRegGSPresetType.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboRegGSPresetType.Name = "cboRegGSPresetType";
            this.cboRegGSPresetType.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboRegGSPresetType.Size = new System.Drawing.Size(91, 22);
            this.cboRegGSPresetType.TabIndex = 7;
            this.cboRegGSPresetType.PropBag = resources.GetString("cboRegGSPresetType.PropBag");
            // 
            // cboRegGSPresetsAllowed
            // 
            this.cboRegGSPresetsAllowed.AccessibleName = "Presets Allowed";
            this.cboRegGSPresetsAllowed.AddItemSeparator = ';';
            this.cboRegGSPresetsAllowed.AllowColMove = false;
            this.cboRegGSPresetsAllowed.AllowSort = false;
            this.cboRegGSPresetsAllowed.AlternatingRows = true;
            this.cboRegGSPresetsAllowed.AutoSize = false;
            this.cboRegGSPresetsAllowed.Caption = "";
            this.cboRegGSPresetsAllowed.CaptionHeight = 17;
            this.cboRegGSPresetsAllowed.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboRegGSPresetsAllowed.ColumnCaptionHeight = 17;
            this.cboRegGSPresetsAllowed.ColumnFooterHeight = 17;
            this.cboRegGSPresetsAllowed.ColumnHeaders = false;
            this.cboRegGSPresetsAllowed.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboRegGSPresetsAllowed.ContentHeight = 16;
            this.cboRegGSPresetsAllowed.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboRegGSPresetsAllowed.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboRegGSPresetsAllowed.DefColWidth = 20;
            this.cboRegGSPresetsAllowed.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboRegGSPresetsAllowed.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboRegGSPresetsAllowed.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboRegGSPresetsAllowed.EditorHeight = 16;
            this.cboRegGSPresetsAllowed.ExtendRightColumn = true;
            this.cboRegGSPresetsAllowed.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboRegGSPresetsAllowed.Images.Add(((System.Drawing.Image)(resources.GetObject("cboRegGSPresetsAllowed.Images"))));
            this.cboRegGSPresetsAllowed.ItemHeight = 15;
            this.cboRegGSPresetsAllowed.Location = new System.Drawing.Point(207, 180);
            this.cboRegGSPresetsAllowed.MatchEntryTimeout = ((long)(2000));
            this.cboRegGSPresetsAllowed.MaxDropDownItems = ((short)(20));
            this.cboRegGSPresetsAllowed.MaxLength = 32767;
            this.cboRegGSPresetsAllowed.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboRegGSPresetsAllowed.Name = "cboRegGSPresetsAllowed";
            this.cboRegGSPresetsAllowed.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboRegGSPresetsAllowed.Size = new System.Drawing.Size(68, 22);
            this.cboRegGSPresetsAllowed.TabIndex = 6;
            this.cboRegGSPresetsAllowed.PropBag = resources.GetString("cboRegGSPresetsAllowed.PropBag");
            // 
            // cboRegGSDateFormat
            // 
            this.cboRegGSDateFormat.AccessibleName = "Date Format";
            this.cboRegGSDateFormat.AddItemSeparator = ';';
            this.cboRegGSDateFormat.AllowColMove = false;
            this.cboRegGSDateFormat.AllowSort = false;
            this.cboRegGSDateFormat.AlternatingRows = true;
            this.cboRegGSDateFormat.AutoSize = false;
            this.cboRegGSDateFormat.Caption = "";
            this.cboRegGSDateFormat.CaptionHeight = 17;
            this.cboRegGSDateFormat.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboRegGSDateFormat.ColumnCaptionHeight = 17;
            this.cboRegGSDateFormat.ColumnFooterHeight = 17;
            this.cboRegGSDateFormat.ColumnHeaders = false;
            this.cboRegGSDateFormat.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboRegGSDateFormat.ContentHeight = 16;
            this.cboRegGSDateFormat.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboRegGSDateFormat.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboRegGSDateFormat.DefColWidth = 20;
            this.cboRegGSDateFormat.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboRegGSDateFormat.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboRegGSDateFormat.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboRegGSDateFormat.EditorHeight = 16;
            this.cboRegGSDateFormat.ExtendRightColumn = true;
            this.cboRegGSDateFormat.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboRegGSDateFormat.Images.Add(((System.Drawing.Image)(resources.GetObject("cboRegGSDateFormat.Images"))));
            this.cboRegGSDateFormat.ItemHeight = 15;
            this.cboRegGSDateFormat.Location = new System.Drawing.Point(207, 47);
            this.cboRegGSDateFormat.MatchEntryTimeout = ((long)(2000));
            this.cboRegGSDateFormat.MaxDropDownItems = ((short)(20));
            this.cboRegGSDateFormat.MaxLength = 32767;
            this.cboRegGSDateFormat.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboRegGSDateFormat.Name = "cboRegGSDateFormat";
            this.cboRegGSDateFormat.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboRegGSDateFormat.Size = new System.Drawing.Size(85, 22);
            this.cboRegGSDateFormat.TabIndex = 1;
            this.cboRegGSDateFormat.PropBag = resources.GetString("cboRegGSDateFormat.PropBag");
            // 
            // lblRegGSPulseOutFreq
            // 
            this.lblRegGSPulseOutFreq.AutoSize = true;
            this.lblRegGSPulseOutFreq.Location = new System.Drawing.Point(96, 292);
            this.lblRegGSPulseOutFreq.Name = "lblRegGSPulseOutFreq";
            this.lblRegGSPulseOutFreq.Size = new System.Drawing.Size(109, 13);
            this.lblRegGSPulseOutFreq.TabIndex = 206;
            this.lblRegGSPulseOutFreq.Text = "Pulse Out Frequency:";
            // 
            // txtRegGSPulseOutFreq
            // 
            this.txtRegGSPulseOutFreq.AccessibleName = "RTD Offset";
            this.txtRegGSPulseOutFreq.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRegGSPulseOutFreq.Location = new System.Drawing.Point(207, 290);
            this.txtRegGSPulseOutFreq.MaxLength = 6;
            this.txtRegGSPulseOutFreq.Name = "txtRegGSPulseOutFreq";
            this.txtRegGSPulseOutFreq.ReadOnly = true;
            this.txtRegGSPulseOutFreq.Size = new System.Drawing.Size(63, 20);
            this.txtRegGSPulseOutFreq.TabIndex = 207;
            // 
            // uclGeneralSetup
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.Controls.Add(this.txtRegGSPulseOutFreq);
            this.Controls.Add(this.lblRegGSPulseOutFreq);
            this.Controls.Add(this.dtpRegGSTime);
            this.Controls.Add(this.cboRegGSDateFormat);
            this.Controls.Add(this.dtpRegGSDate);
            this.Controls.Add(this.cboRegGSVolumeCorrectedToMessage);
            this.Controls.Add(this.cboRegGSPrintGrossAndParameter);
            this.Controls.Add(this.cboRegGSPulseOutEdge);
            this.Controls.Add(this.cboRegGSPresetType);
            this.Controls.Add(this.cboRegGSPresetsAllowed);
            this.Controls.Add(this.btnPOSGSApplyToLCR);
            this.Controls.Add(this.gbxRegGSHeaderText);
            this.Controls.Add(this.btnRegGSCancel);
            this.Controls.Add(this.txtRegGSNoFlowTimer);
            this.Controls.Add(this.lblRegGSPresetType);
            this.Controls.Add(this.lblRegGSNoFlowTimer);
            this.Controls.Add(this.lblRegGSVolumeCorrectedToMessage);
            this.Controls.Add(this.lblRegGSPrintGrossAndParameter);
            this.Controls.Add(this.txtRegGSTicketNumber);
            this.Controls.Add(this.txtRegGSSaleNumber);
            this.Controls.Add(this.txtRegGSUnitID);
            this.Controls.Add(this.lblRegGSPulseOutEdge);
            this.Controls.Add(this.lblRegGSDateFormat);
            this.Controls.Add(this.lblRegGSDate);
            this.Controls.Add(this.lblRegGSTime);
            this.Controls.Add(this.lblRegGSPresetsAllowed);
            this.Controls.Add(this.lblRegGSSaleNumber);
            this.Controls.Add(this.lblRegGSTicketNumber);
            this.Controls.Add(this.lblRegGSUnitID);
            this.Name = "uclGeneralSetup";
            this.Size = new System.Drawing.Size(769, 443);
            this.gbxRegGSHeaderText.ResumeLayout(false);
            this.gbxRegGSHeaderText.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.dtpRegGSDate)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.dtpRegGSTime)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegGSVolumeCorrectedToMessage)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegGSPrintGrossAndParameter)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegGSPulseOutEdge)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegGSPresetType)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegGSPresetsAllowed)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegGSDateFormat)).EndInit();
            this.ResumeLayout(false);
            this.PerformLayout();

        }
        #endregion
    }
}
