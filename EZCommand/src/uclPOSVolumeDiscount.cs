/*
 * Edits the POS volume discounts, numbered 1 to 16, each with three intervals of volume, percent
 * and per-unit values, against either a connected LCR or the shared configuration object when
 * there is no connection. The number combo drives everything: picking a number stores it in
 * clsVariables._clsConfiguration.POSVolumeNumber and then either points the LCR at that discount
 * and re-reads it, or refills the fields from configuration. LoadVolumeDiscountData fills the nine
 * interval text boxes from configuration lookups keyed by the combo text, and
 * SaveVolumeDiscountData pushes them to the LCR after a general write succeeds. The two flags
 * _blnDoNotReload and _blnRetrievingData are set around code-driven combo changes and reads, so
 * that SelChange can tell its own updates apart from user choices.
 */
using System;
using System.Data;
using System.Windows.Forms;
using System.ComponentModel;
using SystemFrameworkCS;
using NLog;

namespace EZCommand
{
    public partial class uclPOSVolumeDiscount : System.Windows.Forms.UserControl, SystemFrameworkCS.ifcUserControl
    {
        /// <summary>
        /// Becomes true after the first Activate has loaded field configuration and wired field
        /// events. PopulateConfigFields also checks it, so field configuration is loaded there if
        /// the control has not yet been shown.
        /// </summary>
        bool _blnVisited = false;
        /// <summary>
        /// True while this code changes the combo text or clears fields itself. SelChange returns
        /// at once while it is set, which keeps those changes from starting another reload.
        /// </summary>
        bool _blnDoNotReload = false;
        /// <summary>
        /// True only for the span of RetrieveDataFromLCR and reset in its finally block. SelChange
        /// reads it to avoid clearing fields or starting a nested read while a read is already
        /// running.
        /// </summary>
        bool _blnRetrievingData = false;
        Logger _log = LogManager.GetCurrentClassLogger();

        /// <summary>
        /// These events are raised directly, without null checks. The host must attach handlers
        /// before any call that raises them, or the call throws and the exception is logged.
        /// </summary>
        public event SystemFrameworkCS.dlgStatus UpdateStatus;
        public event SystemFrameworkCS.dlgCommunicationFailed CommunicationFailed;
        public event SystemFrameworkCS.dlgClear ConfigurationClear;
        public event SystemFrameworkCS.dlgSave ConfigurationSave;

        /// <summary>
        /// Reports the dirty state of the shared configuration object. The control holds no dirty
        /// state of its own.
        /// </summary>
        public bool IsDirty
        {
            get
            {
                return clsVariables._clsConfiguration.IsDirty;
            }
        }
        
        /// <summary>
        /// Any exception from designer setup is logged and swallowed, so the control can still be
        /// created with its setup only partly done.
        /// </summary>
        public uclPOSVolumeDiscount()
        {
            try
            {
                _log.Debug("START: uclPOSVolumeDiscount");
                this.InitializeComponent();
                // Widens the drop-down and opens it to the right. The combo itself is only 49
                // pixels wide, and this lets the two-column number and name list built in
                // BeforeOpen fit beside it.
                this.cboPOSVolVolumeDiscountNumber.DropDownWidth = 450;
                this.cboPOSVolVolumeDiscountNumber.DropdownPosition = C1.Win.C1List.DropdownPositionEnum.RightDown;
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: uclPOSVolumeDiscount");
            }
        }

        ~uclPOSVolumeDiscount()
        {
        }

        public void Dispose()
        {
            base.Dispose();
        }

        private void btnPOSVolCancel_Click(object sender, EventArgs e)
        {
            try
            {
                _log.Debug("START: btnPOSVolCancel_Click");
                // The reset runs only while the button holds focus, so a Click raised while focus
                // is elsewhere does nothing.
                if (this.btnPOSVolCancel.Focused)
                {
                    // Passing true to Clear forwards that flag to the host's ConfigurationClear
                    // handler, then refills the fields from configuration.
                    this.Clear(true);
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: btnPOSVolCancel_Click");
            }
        }

        private void btnPOSVolApplyToLCR_Click(object sender, EventArgs e)
        {
            try
            {
                _log.Debug("START: btnPOSVolApplyToLCR_Click");
                // The same focus guard as Restore: Save runs only when the button itself has
                // focus.
                if (this.btnPOSVolApplyToLCR.Focused)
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
                _log.Debug("END: btnPOSVolApplyToLCR_Click");
            }
        }

        /// <summary>
        /// Rebuilds the whole list every time it opens, so names edited since the last open show
        /// up. Each of the 16 rows is "n;name", with the name looked up from configuration for
        /// discount n. The ';' matches the AddItemSeparator set on this combo, so it splits each
        /// entry into a number column and a name column. For example, byteNum 3 adds "3;" followed
        /// by the POS_VOL_NAME for discount "3".
        /// </summary>
        public void cboPOSVolVolumeDiscountNumber_BeforeOpen(object sender, System.ComponentModel.CancelEventArgs e)
        {
            int byteNum = 0;
            string strEntry = "";
            string strCurrentEntry = "";
            C1.Win.C1List.C1Combo cboMySender = (C1.Win.C1List.C1Combo)sender;

            try
            {
                _log.Debug("START: cboPOSVolVolumeDiscountNumber_BeforeOpen");
                if (SystemFrameworkCS.clsVariablesCS._clsLCRComm.IsConnected == true)
                {
                    UpdateStatus("Retrieving POS volume discount summary...", true, false, false);
                }
                // The current text is saved before ClearItems and restored afterward with
                // _blnDoNotReload set. This keeps the shown selection, and any SelChange raised by
                // the assignment returns without reloading.
                strCurrentEntry = cboMySender.Text;
                cboMySender.ClearItems();

                for (byteNum = 1; byteNum <= 16; byteNum++)
                {
                    strEntry = byteNum.ToString();
                    strEntry = strEntry + ";" + clsVariables._clsConfiguration.POSVolumeDiscountFieldLookup(byteNum.ToString(), LCRComm.clsLCPAPI.LCR_FIELDS.POS_VOL_NAME, true, false);
                    cboMySender.AddItem(strEntry);
                }

                cboMySender.DropDownWidth = 450;
                cboMySender.ExtendRightColumn = true;
                cboMySender.MaxDropDownItems = 20;
                // Headers, captions and widths are applied after the rows are added: column 0 is
                // "#" at 30 pixels and column 1 is "Name" at 60. The extended right column fills
                // the rest of the 450-pixel drop-down.
                cboMySender.ColumnHeaders = true;
                cboMySender.Columns[0].Caption = "#";
                cboMySender.Splits[0].DisplayColumns[0].Width = 30;
                cboMySender.Splits[0].DisplayColumns[0].HeadingStyle.HorizontalAlignment = C1.Win.C1List.AlignHorzEnum.Center;
                cboMySender.Splits[0].DisplayColumns[0].Style.HorizontalAlignment = C1.Win.C1List.AlignHorzEnum.Near;
                cboMySender.Columns[1].Caption = "Name";
                cboMySender.Splits[0].DisplayColumns[1].Width = 60;
                cboMySender.Splits[0].DisplayColumns[1].HeadingStyle.HorizontalAlignment = C1.Win.C1List.AlignHorzEnum.Center;
                cboMySender.Splits[0].DisplayColumns[1].Style.HorizontalAlignment = C1.Win.C1List.AlignHorzEnum.Near;
                _blnDoNotReload = true;
                cboMySender.Text = strCurrentEntry;
                _blnDoNotReload = false;

                if (SystemFrameworkCS.clsVariablesCS._clsLCRComm.IsConnected == true)
                {
                    UpdateStatus("POS volume discount summary retrieved successfully", false, false, false);
                }
            }
            catch (Exception ex)
            {
                // This failure status is raised whatever the connection state, unlike the progress
                // and success messages above.
                UpdateStatus("Failed to retrieve POS volume discount summary", false, false, true);
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: cboPOSVolVolumeDiscountNumber_BeforeOpen");
            }
        }

        private void cboPOSVolVolumeDiscountNumber_SelChange(object sender, System.ComponentModel.CancelEventArgs e)
        {
            string strCurrentRow = "";

            try
            {
                _log.Debug("START: cboPOSVolVolumeDiscountNumber_SelChange");
                if (this._blnDoNotReload == true) return;

                if (cboPOSVolVolumeDiscountNumber.ListCount == 0) return;

                // WillChangeToText holds the row being chosen. When it is empty, the current text
                // is used instead, and an empty text means there is nothing to load.
                if (cboPOSVolVolumeDiscountNumber.WillChangeToText == "")
                {
                    if (cboPOSVolVolumeDiscountNumber.Text == "") return;
                    strCurrentRow = cboPOSVolVolumeDiscountNumber.Text;
                }
                else
                {
                    strCurrentRow = cboPOSVolVolumeDiscountNumber.WillChangeToText;
                }

                // The configuration stores the discount number 1-based, while the LCR field gets
                // n-1. Selecting "5" stores 5 here and sends "4" as POS_VOL_NUMBER. Non-numeric
                // text makes Convert.ToInt32 throw, and the catch below logs it.
                clsVariables._clsConfiguration.POSVolumeNumber = Convert.ToInt32(strCurrentRow);
                if (_blnRetrievingData == false)
                {
                    _blnDoNotReload = true;
                    // Clearing is skipped during RetrieveDataFromLCR, because that method clears
                    // the fields itself before reading.
                    this.ClearFields(this.Controls);
                    _blnDoNotReload = false;
                }

                if (SystemFrameworkCS.clsVariablesCS._clsLCRComm.IsConnected == true)
                {
                    // If the LCR rejects the new discount index, the handler reports it and
                    // returns. The fields stay cleared, and no read is attempted for the wrong
                    // discount.
                    if (SystemFrameworkCS.clsVariablesCS._clsLCRComm.LCPSetField(LCRComm.clsLCPAPI.LCR_FIELDS.POS_VOL_NUMBER, (int.Parse(strCurrentRow) - 1).ToString()) == false)
                    {
                        this.UpdateStatus("Could not set product ID in LCR", false, false, true);
                        return;
                    }
                    if (_blnRetrievingData == false)
                    {
                        _blnDoNotReload = true;
                        // The combo text is set to the chosen number before the read.
                        // RetrieveDataFromLCR parses it back into POSVolumeNumber, and
                        // LoadVolumeDiscountData uses it as the lookup key.
                        this.cboPOSVolVolumeDiscountNumber.Text = strCurrentRow;
                        this.RetrieveDataFromLCR(this.Controls);
                        _blnDoNotReload = false;
                    }
                }
                else
                {
                    // With no connection, the fields come from configuration. The combo is then
                    // reset from POSVolumeNumber, which was just set above, so the interval lookup
                    // uses the chosen discount.
                    _blnDoNotReload = true;
                    clsVariables._clsConfiguration.PopulateFieldData(this.Controls);
                    this.cboPOSVolVolumeDiscountNumber.Text = clsVariables._clsConfiguration.POSVolumeNumber.ToString();
                    LoadVolumeDiscountData();
                    _blnDoNotReload = false;
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: cboPOSVolVolumeDiscountNumber_SelChange");
            }
        }

        /// <summary>
        /// Meant to run on a BackgroundWorker passed as sender. It walks discount indices 15 down
        /// to 0, points the LCR at each one, and has the configuration read that discount's fields
        /// under its 1-based number, so index 15 is stored as "16". Cancellation is checked before
        /// each index. If the loop is not cancelled, the last index sent to the LCR is 0.
        /// </summary>
        public void PopulateConfigFields(object sender)
        {
            System.ComponentModel.BackgroundWorker objWorker;
            int byteNum = 0;

            try
            {
                _log.Debug("START: PopulateConfigFields");
                if (SystemFrameworkCS.clsVariablesCS._clsLCRComm.IsConnected == true)
                {
                    // If sender is not a BackgroundWorker, the cast gives null and the first
                    // CancellationPending access throws. The catch below then logs it.
                    objWorker = sender as System.ComponentModel.BackgroundWorker;
                    if (this._blnVisited == false) clsVariables._clsFields.LoadControlFieldConfiguration(this.Controls);
                    for (byteNum = 15; byteNum >= 0; byteNum = byteNum - 1)
                    {
                        if (objWorker.CancellationPending == true) return;
                        if (SystemFrameworkCS.clsVariablesCS._clsLCRComm.LCPSetField(LCRComm.clsLCPAPI.LCR_FIELDS.POS_VOL_NUMBER, byteNum.ToString()) == true)
                        {
                            clsVariables._clsConfiguration.PopulateVolCashDiscountFields((byteNum + 1).ToString(), sender);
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
        /// Called each time the control is shown. The first call loads field configuration and
        /// wires field events, and that is done only once. After that, data comes from the LCR when
        /// connected, otherwise from configuration. The Restore tooltip is updated to say which
        /// source Clear will restore from.
        /// </summary>
        public void Activate()
        {
            try
            {
                _log.Debug("START: Activate");
                if (this._blnVisited == false)
                {
                    clsVariables._clsFields.LoadControlFieldConfiguration(this.Controls);
                    clsVariables._clsConfiguration.FieldEventSetup(this.Controls);
                    _blnVisited = true;
                }
                if (SystemFrameworkCS.clsVariablesCS._clsLCRComm.IsConnected == true)
                {
                    this.ttpPOSVolumeDiscount.SetToolTip(this.btnPOSVolCancel, "Restore field values from LCR");
                    this.RetrieveDataFromLCR(this.Controls);
                }
                else
                {
                    // An empty FQN means no configuration file is loaded, so Restore falls back to
                    // defaults.
                    if (clsVariables._clsConfiguration.FQN == "")
                    {
                        this.ttpPOSVolumeDiscount.SetToolTip(this.btnPOSVolCancel, "Restore defaults");
                    }
                    else
                    {
                        this.ttpPOSVolumeDiscount.SetToolTip(this.btnPOSVolCancel, "Restore field values from configuration file");
                    }
                    clsVariables._clsConfiguration.PopulateFieldData(this.Controls);
                    this.cboPOSVolVolumeDiscountNumber.Text = clsVariables._clsConfiguration.POSVolumeNumber.ToString();
                }
                this.LoadVolumeDiscountData();
                // Stores the combo number back into configuration after the intervals are loaded.
                // An empty or non-numeric combo text throws here and is logged, but the boxes have
                // already been filled by then.
                clsVariables._clsConfiguration.POSVolumeNumber = Convert.ToInt32(this.cboPOSVolVolumeDiscountNumber.Text);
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
        /// The host's ConfigurationClear handler runs first, with blnUpdateForm passed through.
        /// Fields are then refilled from configuration, and the combo and interval boxes are synced
        /// to POSVolumeNumber in the same order Activate uses.
        /// </summary>
        public void Clear(bool blnUpdateForm)
        {
            try
            {
                _log.Debug("START: Clear");
                this.ConfigurationClear(this, blnUpdateForm);
                clsVariables._clsConfiguration.PopulateFieldData(this.Controls);
                this.cboPOSVolVolumeDiscountNumber.Text = clsVariables._clsConfiguration.POSVolumeNumber.ToString();
                LoadVolumeDiscountData();
                clsVariables._clsConfiguration.POSVolumeNumber = Convert.ToInt32(this.cboPOSVolVolumeDiscountNumber.Text);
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
        /// Does nothing when disconnected. The interval values are sent only when the general field
        /// write reports success or partial success. LW_FAIL raises CommunicationFailed and skips
        /// them.
        /// </summary>
        public void Save()
        {
            try
            {
                _log.Debug("START: Save");
                if (SystemFrameworkCS.clsVariablesCS._clsLCRComm.IsConnected == true)
                {
                    this.UpdateStatus("Writing Volume Discount fields to the LCR, please wait...", true, false, false);
                    switch (SystemFrameworkCS.clsVariablesCS._clsLCRComm.WriteDataToLCR(this.Controls))
                    {
                        case LCRComm.LCRComm.LCR_WRITE_STATUS.LW_FAIL:
                            this.CommunicationFailed();
                            break;
                        case LCRComm.LCRComm.LCR_WRITE_STATUS.LW_SUCCEED:
                            SaveVolumeDiscountData();
                            this.UpdateStatus("Successfully wrote Volume Discount fields to the LCR", false, false, false);
                            break;
                        case LCRComm.LCRComm.LCR_WRITE_STATUS.LW_SUCCEED_WITH_ERRORS:
                            SaveVolumeDiscountData();
                            this.UpdateStatus("Red fields show errors writing Volume Discount fields to the LCR", false, false, false);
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

        /// <summary>
        /// Lets the host enable or disable the Apply To LCR button, for example from its own
        /// connection or dirty state.
        /// </summary>
        public void EnableApplyToLCR(bool blnEnable)
        {
            try
            {
                _log.Debug("START: EnableApplyToLCR");
                this.btnPOSVolApplyToLCR.Enabled = blnEnable;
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
        /// Returns false when disconnected or after an exception. Otherwise it returns true,
        /// including after LR_FAIL. It always clears this.Controls, whatever collection is passed
        /// in, and sets _blnRetrievingData first so that SelChange skips its own clear and read.
        /// </summary>
        public bool RetrieveDataFromLCR(Control.ControlCollection ccnControls)
        {
            try
            {
                _log.Debug("START: RetrieveDataFromLCR");
                if (SystemFrameworkCS.clsVariablesCS._clsLCRComm.IsConnected == false) return false;
                this._blnRetrievingData = true;
                this.ClearFields(this.Controls);
                this.UpdateStatus("Retrieving Volume Discount fields from the LCR, please wait...", true, false, false);
                switch (SystemFrameworkCS.clsVariablesCS._clsLCRComm.RetrieveDataFromLCR(ccnControls))
                {
                    case LCRComm.LCRComm.LCR_READ_STATUS.LR_FAIL:
                        this.CommunicationFailed();
                        break;
                    case LCRComm.LCRComm.LCR_READ_STATUS.LR_SUCCEED:
                        LoadVolumeDiscountData();
                        this.UpdateStatus("Successfully retrieved Volume Discount fields from the LCR", false, false, false);
                        // On success, the combo number and then the read control values are copied
                        // into configuration, keeping disconnected edits and Clear in step with
                        // what the LCR returned.
                        clsVariables._clsConfiguration.POSVolumeNumber = Convert.ToInt32(this.cboPOSVolVolumeDiscountNumber.Text);
                        clsVariables._clsConfiguration.UpdateConfiguration(ccnControls, false);
                        break;
                    case LCRComm.LCRComm.LCR_READ_STATUS.LR_SUCCEED_WITH_ERRORS:
                        LoadVolumeDiscountData();
                        this.UpdateStatus("Red fields show errors retrieving Volume Discount fields from the LCR", false, false, false);
                        clsVariables._clsConfiguration.POSVolumeNumber = Convert.ToInt32(this.cboPOSVolVolumeDiscountNumber.Text);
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
                this._blnRetrievingData = false;
                _log.Debug("END: RetrieveDataFromLCR");
            }
            return false;
        }

        /// <summary>
        /// Maps rows 0 to 2 to intervals "1" to "3" of the discount named by the combo text. Row 1,
        /// for example, fills the Amount1, Percent1 and PerUnit1 boxes from interval "2". Find
        /// searches direct children only, and [0] throws if a box is renamed. That exception is
        /// logged and the remaining rows are left as they were.
        /// </summary>
        public void LoadVolumeDiscountData()
        {
            int byteNum = 0;
            TextBox txtMyTextbox=null;

            try
            {
                _log.Debug("START: LoadVolumeDiscountData");
                for (byteNum = 0; byteNum < 3; byteNum++)
                {
                    txtMyTextbox = (TextBox)this.Controls.Find("txtPOSVolVolumeDiscountAmount" + byteNum.ToString(), false)[0];
                    txtMyTextbox.Text = clsVariables._clsConfiguration.POSVolumeDiscountIntervalFieldLookup(this.cboPOSVolVolumeDiscountNumber.Text, (byteNum + 1).ToString(), LCRComm.clsLCPAPI.LCR_FIELDS.POS_VOL_AMOUNT, true);
                    txtMyTextbox = (TextBox)this.Controls.Find("txtPOSVolVolumeDiscountPercent" + byteNum.ToString(), false)[0];
                    txtMyTextbox.Text = clsVariables._clsConfiguration.POSVolumeDiscountIntervalFieldLookup(this.cboPOSVolVolumeDiscountNumber.Text, (byteNum + 1).ToString(), LCRComm.clsLCPAPI.LCR_FIELDS.POS_VOL_PERCENT, false);
                    txtMyTextbox = (TextBox)this.Controls.Find("txtPOSVolVolumeDiscountPerUnit" + byteNum.ToString(), false)[0];
                    txtMyTextbox.Text = clsVariables._clsConfiguration.POSVolumeDiscountIntervalFieldLookup(this.cboPOSVolVolumeDiscountNumber.Text, (byteNum + 1).ToString(), LCRComm.clsLCPAPI.LCR_FIELDS.POS_VOL_UNIT, false);
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: LoadVolumeDiscountData");
            }
        }

        /// <summary>
        /// For each row, it first selects the interval on the LCR as a 0-based index, unlike the
        /// 1-based interval strings used in LoadVolumeDiscountData. It then writes the amount,
        /// percent and per-unit box text as is. The results of these set calls are not checked, so
        /// one failed set does not stop the later ones.
        /// </summary>
        public void SaveVolumeDiscountData()
        {
            int byteNum = 0;
            TextBox txtMyTextbox = null;

            try
            {
                _log.Debug("START: SaveVolumeDiscountData");
                for (byteNum = 0; byteNum < 3; byteNum++)
                {
                    SystemFrameworkCS.clsVariablesCS._clsLCRComm.LCPSetField(LCRComm.clsLCPAPI.LCR_FIELDS.POS_VOL_INTERVAL, byteNum.ToString());
                    txtMyTextbox = (TextBox)this.Controls.Find("txtPOSVolVolumeDiscountAmount" + byteNum.ToString(), false)[0];
                    SystemFrameworkCS.clsVariablesCS._clsLCRComm.LCPSetField(LCRComm.clsLCPAPI.LCR_FIELDS.POS_VOL_AMOUNT, txtMyTextbox.Text);
                    txtMyTextbox = (TextBox)this.Controls.Find("txtPOSVolVolumeDiscountPercent" + byteNum.ToString(), false)[0];
                    SystemFrameworkCS.clsVariablesCS._clsLCRComm.LCPSetField(LCRComm.clsLCPAPI.LCR_FIELDS.POS_VOL_PERCENT, txtMyTextbox.Text);
                    txtMyTextbox = (TextBox)this.Controls.Find("txtPOSVolVolumeDiscountPerUnit" + byteNum.ToString(), false)[0];
                    SystemFrameworkCS.clsVariablesCS._clsLCRComm.LCPSetField(LCRComm.clsLCPAPI.LCR_FIELDS.POS_VOL_UNIT, txtMyTextbox.Text);
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: SaveVolumeDiscountData");
            }
        }

        /// <summary>
        /// Hands clearing of the given collection to the LCR communication object. Callers here
        /// always pass this.Controls.
        /// </summary>
        public void ClearFields(Control.ControlCollection ccnWalk)
        {
            try
            {
                _log.Debug("START: ClearFields");
                SystemFrameworkCS.clsVariablesCS._clsLCRComm.ClearFields(ccnWalk);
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
    }
}
