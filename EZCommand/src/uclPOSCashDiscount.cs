/*
 * Edits a table of 16 numbered POS cash discount entries, each with a name and three intervals of
 * days, percent and per-unit values. The values come from a connected LCR device or, offline, from
 * the shared configuration in clsVariables._clsConfiguration. The host calls Activate to show the
 * control; it loads field settings once, pulls the current entry, and then fills the interval
 * boxes through LoadCashDiscountData. Picking a number in the combo tells the device which entry
 * is selected, counting from 0, and then refills the form. Save writes the generic fields and then
 * the interval fields back to the device. Two flags coordinate reentry: _blnDoNotReload mutes the
 * selection handler while code sets the combo text, and _blnRetrievingData stops that handler from
 * clearing or rereading during a device read.
 */
using System;
using System.ComponentModel;
using System.Windows.Forms;
using LCRComm;
using SystemFrameworkCS;

namespace EZCommand
{
    public partial class uclPOSCashDiscount : UserControl, ifcUserControl
    {
        #region Class Extended Variables

        /// <summary>
        /// Set on the first Activate, after field configuration is loaded and field events are
        /// wired, so that work happens once per control. PopulateConfigFields also skips its own
        /// field-configuration load once this is set.
        /// </summary>
        private bool _blnVisited;
        /// <summary>
        /// While true, cboPOSCashCashDiscountNumber_SelChange returns at once. Every assignment of
        /// the combo text from code is wrapped in a true/false pair of this flag so it isn't taken
        /// as a user pick.
        /// </summary>
        private bool _blnDoNotReload;
        /// <summary>
        /// True only for the span of RetrieveDataFromLCR and reset in its finally. While it is set,
        /// SelChange records the number and sends it to the device, but it neither clears the
        /// fields nor starts another read.
        /// </summary>
        private bool _blnRetrievingData;

        private NLog.Logger _log = NLog.LogManager.GetCurrentClassLogger();

        #endregion

        #region Class Event Handling Code

        #region Class Event Declarations

        /// <summary>
        /// Calls pass true as the first flag for in-progress messages and true as the last flag for
        /// failure messages. These events are raised without a null check, so the host must
        /// subscribe to them before any handler here runs.
        /// </summary>
        public event dlgStatus UpdateStatus;
        public event dlgCommunicationFailed CommunicationFailed;
        public event dlgClear ConfigurationClear;
        public event dlgSave ConfigurationSave;

        #endregion

        #endregion

        #region Class Properties

        /// <summary>
        /// Reads the dirty state of the shared configuration object, not state held by this
        /// control, so every reader of clsVariables._clsConfiguration sees the same value.
        /// </summary>
        public bool IsDirty
        {
            get { return clsVariables._clsConfiguration.IsDirty; }
        }

        #endregion

        #region Class Methods

        #region Constructors

        public uclPOSCashDiscount()
        {
            try
            {
                _log.Debug("START: uclPOSCashDiscount");

                InitializeComponent();

                // Widens the dropdown well past the 51-pixel editor so the number and name columns
                // built in BeforeOpen fit. RightDown opens the list to the right of and below the
                // combo.
                cboPOSCashCashDiscountNumber.DropDownWidth = 450;
                cboPOSCashCashDiscountNumber.DropdownPosition = C1.Win.C1List.DropdownPositionEnum.RightDown;
            }
            catch (Exception ex)
            {
                // Construction failures are logged and swallowed, so the control can still be
                // created with its children only partly set up.
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: uclPOSCashDiscount");
            }
        }

        #endregion

        #region Destructors

        ~uclPOSCashDiscount ()
        { }

        /// <summary>
        /// Hides rather than overrides the inherited Dispose and only forwards to base.Dispose.
        /// That call reaches the designer's Dispose(bool) override, which releases components.
        /// </summary>
        public new void Dispose ()
        {
            base.Dispose();
        }

        #endregion

        #region Event Handling

        private void btnPOSCashCancel_Click(object sender, EventArgs e)
        {
            try
            {
                _log.Debug("START: btnPOSCashCancel_Click");

                // Acts only when the button holds focus, so a Click raised while focus is
                // elsewhere leaves the fields untouched. Clear(true) reloads the fields from the
                // configuration.
                if (btnPOSCashCancel.Focused)
                    this.Clear(true);
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: btnPOSCashCancel_Click");
            }
        }

        private void btnPOSCashApplyToLCR_Click(object sender, EventArgs e)
        {
            try
            {
                _log.Debug("START: btnPOSCashApplyToLCR_Click");

                // Uses the same focus guard as the Restore button. Save does nothing when no
                // device is connected.
                if (btnPOSCashApplyToLCR.Focused)
                    this.Save();
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: btnPOSCashApplyToLCR_Click");
            }
        }

        /// <summary>
        /// Runs each time the number dropdown opens and rebuilds its list, so the names it shows
        /// reflect the configuration at that moment.
        /// </summary>
        public void cboPOSCashCashDiscountNumber_BeforeOpen(object sender, CancelEventArgs e)
        {
            byte    bytItem;
            string  strItem = "",
                    strInitialValue = "";
            C1.Win.C1List.C1Combo c1cSender = (C1.Win.C1List.C1Combo)sender;

            try
            {
                _log.Debug("START: cboPOSCashCashDiscountNumber_BeforeOpen");

                // Update Status Window
                if (clsVariablesCS._clsLCRComm.IsConnected) UpdateStatus("Retrieving cash discount summary...", true, false, false);

                // Save Current Value
                strInitialValue = c1cSender.Text;

                // Reload DropDown Items
                c1cSender.ClearItems();
                // Entries are numbered 1 to 16; a byte counter is enough because the bound is far
                // below 255.
                for (bytItem = 1; bytItem <= 16; bytItem++)
                {
                    strItem = bytItem.ToString();
                    // The ';' matches the combo's AddItemSeparator, so each item splits into two
                    // columns. For entry 3 the item is "3;" plus the name looked up for "3",
                    // giving column 0 "3" and column 1 the name.
                    strItem = strItem + ";" + clsVariables._clsConfiguration.POSCashDiscountFieldLookup(
                        bytItem.ToString(), clsLCPAPI.LCR_FIELDS.POSCashName, true, true);
                    c1cSender.AddItem(strItem);
                }

                // Set Up DropDown Columns
                c1cSender.DropDownWidth = 450;
                // The designer leaves column headers off; they are switched on here once the items
                // exist.
                c1cSender.ExtendRightColumn = true;
                c1cSender.MaxDropDownItems = 20;
                c1cSender.ColumnHeaders = true;

                // Column 0 holds the number at 30 pixels and column 1 the name at 60. With
                // ExtendRightColumn set, the name column stretches to fill the rest of the
                // 450-pixel dropdown.
                c1cSender.Columns[0].Caption = "#";
                c1cSender.Splits[0].DisplayColumns[0].Width = 30;
                c1cSender.Splits[0].DisplayColumns[0].HeadingStyle.HorizontalAlignment =
                    C1.Win.C1List.AlignHorzEnum.Center;
                c1cSender.Splits[0].DisplayColumns[0].Style.HorizontalAlignment =
                    C1.Win.C1List.AlignHorzEnum.Near;

                c1cSender.Columns[1].Caption = "Name";
                c1cSender.Splits[0].DisplayColumns[1].Width = 60;
                c1cSender.Splits[0].DisplayColumns[1].HeadingStyle.HorizontalAlignment =
                    C1.Win.C1List.AlignHorzEnum.Center;
                c1cSender.Splits[0].DisplayColumns[1].Style.HorizontalAlignment =
                    C1.Win.C1List.AlignHorzEnum.Near;

                // Restore Initial Value
                _blnDoNotReload = true;
                // Writes back the text saved before ClearItems. The flag pair around it stops
                // SelChange from treating this restore as a new pick and reloading every field.
                c1cSender.Text = strInitialValue;
                _blnDoNotReload = false;

                // Update Status Window
                if (clsVariablesCS._clsLCRComm.IsConnected) UpdateStatus("POS cash discount summary retrieved successfully", false, false, false);
            }
            catch (Exception ex)
            {
                // Update Status Window
                UpdateStatus("Failed to retrieve POS cash discount summary", false, false, true);

                // An exception here can leave the list partly rebuilt. The failure status is
                // raised whether or not a device is connected.
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: cboPOSCashCashDiscountNumber_BeforeOpen");
            }
        }

        /// <summary>
        /// Handles a pick in the number combo. It records the number in the configuration, tells
        /// the device which entry to use, and then refills the form from the device or, offline,
        /// from the configuration.
        /// </summary>
        private void cboPOSCashCashDiscountNumber_SelChange(object sender, CancelEventArgs e)
        {
            string  strCashDiscountNumber = "";
            
            try
            {
                _log.Debug("START: cboPOSCashCashDiscountNumber_SelChange");

                // This flag is set while code itself changes the combo text, including further
                // down in this handler, which keeps the reload below from recursing.
                if (_blnDoNotReload)
                    return;

                if (cboPOSCashCashDiscountNumber.ListCount == 0)
                    return;

                // WillChangeToText holds the incoming selection. When it is empty, the current
                // Text is used instead, and an empty Text ends the handler.
                if (cboPOSCashCashDiscountNumber.WillChangeToText == "")
                {
                    if (cboPOSCashCashDiscountNumber.Text == "")
                        return;
                    strCashDiscountNumber = cboPOSCashCashDiscountNumber.Text;
                }
                else
                    strCashDiscountNumber = cboPOSCashCashDiscountNumber.WillChangeToText;

                // A non-numeric text throws here; the exception is caught below and the fields are
                // left as they were.
                clsVariables._clsConfiguration.POSCashNumber = Convert.ToInt32(strCashDiscountNumber);

                // During a device read the fields are about to be refilled by that read, so
                // clearing them here is skipped.
                if (!_blnRetrievingData)
                {
                    _blnDoNotReload = true;
                    this.ClearFields(this.Controls);
                    _blnDoNotReload = false;
                }

                if (clsVariablesCS._clsLCRComm.IsConnected)
                {
                    // The device counts entries from 0 while the combo shows them from 1, so
                    // picking "3" sends "2".
                    if (!clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.POSCashNumber,
                        (int.Parse(strCashDiscountNumber) - 1).ToString()))
                    {
                        // Update Status Window
                        UpdateStatus("Could not set product ID in LCR", false, false, true);
                        // When this return is reached outside a device read, the fields have
                        // already been cleared and stay empty, while the configuration already
                        // holds the new number.
                        return;
                    }
                
                    if (!_blnRetrievingData)
                    {
                        _blnDoNotReload = true;
                        // The combo text is set again before the read because both
                        // LoadCashDiscountData and the read's success path take the entry number
                        // from that text.
                        cboPOSCashCashDiscountNumber.Text = strCashDiscountNumber;
                        this.RetrieveDataFromLCR(this.Controls);
                        this.LoadCashDiscountData();
                        _blnDoNotReload = false;
                    }
                }
                else
                {
                    _blnDoNotReload = true;
                    // Offline, the configuration supplies every field. The combo is then set from
                    // the configuration's stored number rather than from the picked text.
                    clsVariables._clsConfiguration.PopulateFieldData(this.Controls);
                    cboPOSCashCashDiscountNumber.Text = clsVariables._clsConfiguration.POSCashNumber.ToString();
                    this.LoadCashDiscountData();
                    _blnDoNotReload = false;
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: cboPOSCashCashDiscountNumber_SelChange");
            }
        }

        #endregion

        #region Public Methods

        /// <summary>
        /// Expects sender to be the BackgroundWorker running it, whose cancellation is checked
        /// before each entry. It walks all 16 entries, selecting each on the device and copying its
        /// fields into the configuration under its 1-based number. An entry the device refuses to
        /// select is skipped.
        /// </summary>
        public void PopulateConfigFields(Object sender)
        {
            try
            {
                _log.Debug("START: PopulateConfigFields");

                if (clsVariablesCS._clsLCRComm.IsConnected)
                {
                    BackgroundWorker bkwSender = sender as BackgroundWorker;

                    // Load Field Properties
                    if (!_blnVisited)
                         clsVariables._clsFields.LoadControlFieldConfiguration(this.Controls);

                    // Counting down from 15 leaves the device on index 0, which is entry 1, when
                    // the loop finishes without being cancelled.
                    for (int intDiscount = 15; intDiscount >= 0; intDiscount--)
                    {
                        if (bkwSender.CancellationPending)
                            return;

                        if (clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.POSCashNumber, intDiscount.ToString()))
                            clsVariables._clsConfiguration.PopulatePOSCashDiscountFields((intDiscount + 1).ToString(), sender);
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

        public void Activate()
        {
            try
            {
                _log.Debug("START: Activate");

                if (!_blnVisited)
                {
                    // Load Field Properties
                    clsVariables._clsFields.LoadControlFieldConfiguration(this.Controls);

                    // Setup Events
                    clsVariables._clsConfiguration.FieldEventSetup(this.Controls);

                    // Set Visited
                    _blnVisited = true;
                }

                // When connected, device values take precedence and the Restore tooltip says so.
                // Offline, Restore reloads from the configuration file, or restores defaults when
                // FQN is empty.
                if (clsVariablesCS._clsLCRComm.IsConnected)
                {
                    // Set Clear Button Tool Tip
                    ttpPOSCashDiscount.SetToolTip(btnPOSCashCancel, "Restore field values from LCR");

                    // Retrieve Last Selected Cash Discount
                    this.RetrieveDataFromLCR(this.Controls);
                }
                else
                {
                    // Set Clear Button Tool Tip
                    if (clsVariables._clsConfiguration.FQN == "")
                        ttpPOSCashDiscount.SetToolTip(btnPOSCashCancel, "Restore defaults");
                    else
                        ttpPOSCashDiscount.SetToolTip(btnPOSCashCancel, "Restore field values from configuration file");

                    // Load values from local configuration
                    clsVariables._clsConfiguration.PopulateFieldData(this.Controls);
                    // Offline, the entry shown is the configuration's stored number.
                    cboPOSCashCashDiscountNumber.Text = clsVariables._clsConfiguration.POSCashNumber.ToString();
                }

                // Load New Profile Discount Values
                LoadCashDiscountData();

                // Store Cash Discount #
                clsVariables._clsConfiguration.POSCashNumber = Convert.ToInt32(cboPOSCashCashDiscountNumber.Text);
            }
            catch (Exception ex)
            {
                // An empty or non-numeric combo text makes Convert.ToInt32 throw before the number
                // is stored; that exception is only logged here.
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: Activate");
            }
        }

        /// <summary>
        /// Raises ConfigurationClear before reloading, so whatever its handler does to the
        /// configuration is what PopulateFieldData then copies into the fields. It never reads from
        /// the device, even when connected.
        /// </summary>
        public new void Clear (bool blnUpdateForm)
        {
            try
            {
                _log.Debug("START: Clear");

                // Raise Event
                ConfigurationClear(this, blnUpdateForm);

                // Load values from configuration
                clsVariables._clsConfiguration.PopulateFieldData(this.Controls);
                cboPOSCashCashDiscountNumber.Text = clsVariables._clsConfiguration.POSCashNumber.ToString();

                // Load New Profile Discount Values
                LoadCashDiscountData();

                // Store Cash Discount #
                clsVariables._clsConfiguration.POSCashNumber = Convert.ToInt32(cboPOSCashCashDiscountNumber.Text);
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
        /// Writes only while connected and does nothing offline. The generic field write runs
        /// first, and the interval fields are written only when that write at least partly
        /// succeeds.
        /// </summary>
        public new void Save ()
        {
            try
            {
                _log.Debug("START: Save");

                if (clsVariablesCS._clsLCRComm.IsConnected)
                {
                    // Update Status Window
                    UpdateStatus("Writing Cash Discount fields to the LCR, please wait...", true, false, false);

                    switch (clsVariablesCS._clsLCRComm.WriteDataToLCR(this.Controls))
                    {
                        case LCRComm.LCRComm.LCR_WRITE_STATUS.LW_FAIL:
                            // On total failure the host is told through CommunicationFailed, and
                            // no status message is raised here.
                            CommunicationFailed();
                            break;
                        case LCRComm.LCRComm.LCR_WRITE_STATUS.LW_SUCCEED:
                            // SaveCashDiscountData runs after WriteDataToLCR, so its interval
                            // writes go to whichever entry the device has selected at that point.
                            SaveCashDiscountData();
                            UpdateStatus("Successfully wrote Cash Discount fields to the LCR", false, false, false);
                            break;
                        case LCRComm.LCRComm.LCR_WRITE_STATUS.LW_SUCCEED_WITH_ERRORS:
                            SaveCashDiscountData();
                            UpdateStatus("Red fields show errors writing Cash Discount fields to the LCR", false, false, false);
                            break;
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

        public void EnableApplyToLCR (bool blnEnable)
        {
            try
            {
                _log.Debug("START: EnableApplyToLCR");

                btnPOSCashApplyToLCR.Enabled = blnEnable;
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
        /// Reads the selected entry's fields from the device into ccnControls. It returns false
        /// when not connected or when an exception occurs, and true otherwise, including after an
        /// LR_FAIL read. The clearing step always works on this.Controls, whatever collection is
        /// passed in.
        /// </summary>
        public bool RetrieveDataFromLCR (Control.ControlCollection ccnControls)
        {
            try
            {
                _log.Debug("START: RetrieveDataFromLCR");

                if (!clsVariablesCS._clsLCRComm.IsConnected)
                    return false;

                // Any SelChange raised while this flag is set records and sends the number but
                // skips clearing and rereading.
                _blnRetrievingData = true;

                // Clear Data
                this.ClearFields(this.Controls);

                // Update Status Window
                UpdateStatus("Retrieving Cash Discount fields from the LCR, please wait...", true, false, false);

                switch (clsVariablesCS._clsLCRComm.RetrieveDataFromLCR(ccnControls))
                {
                    case LCRComm.LCRComm.LCR_READ_STATUS.LR_FAIL:
                       CommunicationFailed();
                       break;
                    // Fields Successfully read from the LCR
                    case LCRComm.LCRComm.LCR_READ_STATUS.LR_SUCCEED:
                       LoadCashDiscountData();
                       UpdateStatus("Successfully retrieved Cash Discount fields from the LCR", false, false, false);
                       // The stored number comes from the combo text as it stands after the read.
                       // The controls are then passed to UpdateConfiguration.
                       clsVariables._clsConfiguration.POSCashNumber = Convert.ToInt32(cboPOSCashCashDiscountNumber.Text);
                       clsVariables._clsConfiguration.UpdateConfiguration(ccnControls, false);
                       break;
                    // Some Data is Incorrect
                    case LCRComm.LCRComm.LCR_READ_STATUS.LR_SUCCEED_WITH_ERRORS:
                       LoadCashDiscountData();
                       UpdateStatus("Red fields show errors retrieving Cash Discount fields from the LCR", false, false, false);
                       clsVariables._clsConfiguration.POSCashNumber = Convert.ToInt32(cboPOSCashCashDiscountNumber.Text);
                       clsVariables._clsConfiguration.UpdateConfiguration(ccnControls, false);
                       break;
                }

                return true;
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                // Resetting the flag in finally means a read that throws cannot leave SelChange
                // permanently skipping its clear and reload.
                _blnRetrievingData = false;

                _log.Debug("END: RetrieveDataFromLCR");
            }

            return false;
        }

        /// <summary>
        /// Fills the three interval rows for the entry named by the combo text, using values from
        /// the configuration. Box suffixes run 0 to 2 while the interval key passed to the lookup
        /// runs 1 to 3, so row 0 shows interval "1". Find searches only direct children, and
        /// indexing with [0] throws if a box is missing; that exception stops the loop and is
        /// logged.
        /// </summary>
        public void LoadCashDiscountData()
        {
            int intCounter = 0;
            TextBox txtDiscount = null;

            try
            {
                _log.Debug("START: LoadCashDiscountData");

                for (intCounter = 0; intCounter < 3; intCounter++)
                {
                    txtDiscount = (TextBox)this.Controls.Find("txtPOSCashCashDiscountDays" + intCounter.ToString(), false)[0];
                    // Days passes true as the last lookup argument, while Percent and Per Unit
                    // pass false.
                    txtDiscount.Text = clsVariables._clsConfiguration.POSCashDiscountIntervalFieldLookup(
                        cboPOSCashCashDiscountNumber.Text, (intCounter + 1).ToString(), clsLCPAPI.LCR_FIELDS.POSCashDays, true);

                    txtDiscount = (TextBox)this.Controls.Find("txtPOSCashCashDiscountPercent" + intCounter.ToString(), false)[0];
                    txtDiscount.Text = clsVariables._clsConfiguration.POSCashDiscountIntervalFieldLookup(
                        cboPOSCashCashDiscountNumber.Text, (intCounter + 1).ToString(), clsLCPAPI.LCR_FIELDS.POSCashPercent, false);

                    txtDiscount = (TextBox)this.Controls.Find("txtPOSCashCashDiscountPerUnit" + intCounter.ToString(), false)[0];
                    txtDiscount.Text = clsVariables._clsConfiguration.POSCashDiscountIntervalFieldLookup(
                        cboPOSCashCashDiscountNumber.Text, (intCounter + 1).ToString(), clsLCPAPI.LCR_FIELDS.POSCashPerUnit, false);
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: LoadCashDiscountData");
            }
        }

        /// <summary>
        /// Writes the three interval rows to the entry the device currently has selected. For each
        /// row, POSCashInterval is set to the 0-based row index first, so the Days, Percent and Per
        /// Unit writes that follow land in that interval. Moving those three writes ahead of the
        /// interval call would put them into the previous interval.
        /// </summary>
        public void SaveCashDiscountData()
        {
            int intCounter = 0;
            TextBox txtDiscount = null;

            try
            {
                _log.Debug("START: SaveCashDiscountData");

                for (intCounter = 0; intCounter < 3; intCounter++)
                {
                    clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.POSCashInterval, intCounter.ToString());
                    
                    txtDiscount = (TextBox)this.Controls.Find("txtPOSCashCashDiscountDays" + intCounter.ToString(), false)[0];
                    clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.POSCashDays, txtDiscount.Text);

                    txtDiscount = (TextBox)this.Controls.Find("txtPOSCashCashDiscountPercent" + intCounter.ToString(), false)[0];
                    clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.POSCashPercent, txtDiscount.Text);

                    txtDiscount = (TextBox)this.Controls.Find("txtPOSCashCashDiscountPerUnit" + intCounter.ToString(), false)[0];
                    clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.POSCashPerUnit, txtDiscount.Text);
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: SaveCashDiscountData");
            }
        }

        // Clear Fields
        public void ClearFields(Control.ControlCollection ccnWalk)
        {
            try
            {
                _log.Debug("START: ClearFields");

                // The clearing itself is done by the communication object; this wrapper only adds
                // logging and swallows any error.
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

        #endregion
    }
}
