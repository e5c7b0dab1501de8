/*
 * Presents the LCR security settings as a WinForms control and moves their values between its
 * controls and the connected LCR through clsVariablesCS._clsLCRComm. Activate loads field
 * configuration and event wiring once. It then either reads the tab's fields from the device or,
 * when no device is connected, fills them from stored configuration. Save hands the control
 * collection to the comm object's write call, handles a pending reset by blanking the factory key,
 * and reloads the security level from the device. The _blnLoading flag, set only inside
 * RetrieveDataFromLCR, keeps Save from writing while a read fills the controls. Progress and
 * communication failures go to the host through the UpdateStatus and CommunicationFailed events.
 */
using System;
using System.Globalization;
using System.Text;
using System.Windows.Forms;
using SystemFrameworkCS;
using LCRComm;

namespace EZCommand
{
    /// <summary>
    /// Tab for the LCR security settings, keys, factory readouts and date/time. The host drives it
    /// through Activate, Save, Clear and EnableApplyToLCR.
    /// </summary>
    public class uclSecurity
        : UserControl, ifcUserControl
    {
        /// <summary>
        /// The empty body adds no cleanup of its own; like every C# finalizer it still chains to
        /// the base class finalizer, where Component calls Dispose(false).
        /// </summary>
        ~uclSecurity()
        {
        }

        /// <summary>
        /// Hides the inherited Dispose() only for calls typed as uclSecurity; both paths end in
        /// Dispose(bool) below.
        /// </summary>
        new public void Dispose()
        {
            // Component.Dispose() calls Dispose(true) and suppresses finalization, so after this
            // call the finalizer above does not run.
            base.Dispose();
        }

        #region Fields

        /// <summary>
        /// The constructor, the click handler, the interface methods and RetrieveDataFromLCR log
        /// START and END at Debug level and send caught exceptions here, so their failures show
        /// only in the log and never reach the caller.
        /// </summary>
        NLog.Logger _log = NLog.LogManager.GetCurrentClassLogger();
        /// <summary>
        /// False until the first Activate; once true, later activations skip loading field
        /// configuration and wiring field events.
        /// </summary>
        bool _blnVisited;
        /// <summary>
        /// True only while RetrieveDataFromLCR runs its device read; Save tests it and writes
        /// nothing while it is set.
        /// </summary>
        bool _blnLoading;

        /// <summary>
        /// Owns the tooltip created in InitializeComponent; Dispose(bool) releases it only when
        /// disposing is true.
        /// </summary>
        private System.ComponentModel.IContainer components;
        private System.Windows.Forms.GroupBox gbxRegSecFactorySetup;
        private System.Windows.Forms.Label lblRegSecLCRReset;
        private System.Windows.Forms.TextBox txtRegSecRTDOffset;
        private System.Windows.Forms.Label lblRegSecRTDOffset;
        private System.Windows.Forms.TextBox txtRegSecUserKeyFactory;
        private System.Windows.Forms.TextBox txtRegSecR100;
        private System.Windows.Forms.TextBox txtRegSecR128;
        private System.Windows.Forms.TextBox txtRegSecRawADC;
        private System.Windows.Forms.TextBox txtRegSecRTDSlope;
        private System.Windows.Forms.Label lblRegSecRawADC;
        private System.Windows.Forms.Label lblRegSecR128;
        private System.Windows.Forms.Label lblRegSecUserKeyFactory;
        private System.Windows.Forms.Label lblRegSecR100;
        private System.Windows.Forms.Label lblRegSecRTDSlope;
        private System.Windows.Forms.Label lblRegSecSerialID;
        private System.Windows.Forms.TextBox txtRegSecSerialID;
        private System.Windows.Forms.GroupBox gbxRegSecSecurity;
        private System.Windows.Forms.TextBox txtRegSecFactoryKey;
        private System.Windows.Forms.Label lblRegSecSecurity;
        private System.Windows.Forms.Label lblRegSecFactoryKey;
        private System.Windows.Forms.Label lblRegSecUserKey;
        private System.Windows.Forms.TextBox txtRegSecUserKey;
        private System.Windows.Forms.GroupBox gbxRegSecDateTime;
        private System.Windows.Forms.Label lblRegSecTime;
        private System.Windows.Forms.Label lblRegSecDate;
        private System.Windows.Forms.GroupBox gbxRegSecOther;
        private System.Windows.Forms.TextBox txtRegSecCalibrationNumber;
        private System.Windows.Forms.Label lblRegSecCalibrationNumber;
        private System.Windows.Forms.Button btnPOSSecApplyToLCR;
        private System.Windows.Forms.ToolTip ttpSecurity;
        /// <summary>
        /// The selected index mirrors the LCR security value because Save assigns it straight from
        /// the device reply, so the item positions must line up with the values the device returns.
        /// </summary>
        private C1.Win.C1List.C1Combo cboRegSecSecurity;
        private C1.Win.C1List.C1Combo cboRegSecLCRReset;
        private C1.Win.C1Input.C1DateEdit dtpRegSecDate;
        private C1.Win.C1Input.C1DateEdit dtpRegSecTime;

        #endregion

        #region Constructors

        /// <summary>
        /// An exception from InitializeComponent is logged and not rethrown, so construction still
        /// completes with whichever controls had been created.
        /// </summary>
        public uclSecurity()
        {
            try
            {
                _log.Debug("START: uclSecurity");
                InitializeComponent();
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: uclSecurity");
            }
        }
        #endregion

        #region Events

        /// <summary>
        /// Raised with a message and three flags; the first flag is true for the in-progress
        /// "please wait" messages and false for the result messages.
        /// </summary>
        public event dlgStatus UpdateStatus;
        public event dlgCommunicationFailed CommunicationFailed;
        public event dlgClear ConfigurationClear;
        public event dlgSave ConfigurationSave;

        #endregion

        #region Methods

        #region Control Events

        private void btnPOSSecApplyToLCR_Click(object sender, EventArgs e)
        {
            try
            {
                _log.Debug("START: btnPOSSecApplyToLCR_Click");
                // Saves only when the button holds focus, so a Click raised while focus is
                // elsewhere does nothing.
                if (btnPOSSecApplyToLCR.Focused)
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
                _log.Debug("END: btnPOSSecApplyToLCR_Click");
            }
        }

        #endregion

        #region Interface

        /// <summary>
        /// Ignores RetrieveDataFromLCR's result; even when that read fails or catches an exception,
        /// the reset combo below is still returned to none.
        /// </summary>
        public void Activate()
        {
            try
            {
                _log.Debug("START: Activate");

                // Load field configuration
                if (!_blnVisited)
                {
                    // Runs once per instance; later activations only refresh the values.
                    clsVariables._clsFields.LoadControlFieldConfiguration(this.Controls);
                    clsVariables._clsConfiguration.FieldEventSetup(this.Controls);
                    _blnVisited = true;
                }
                // Populate fields
                if (clsVariablesCS._clsLCRComm.IsConnected)
                {
                    // Retrieve fields
                    RetrieveDataFromLCR(this.Controls);
                }
                else
                {
                    // Populate field data
                    clsVariables._clsConfiguration.PopulateFieldData(this.Controls);
                }
                // Index 1 is "none" and index 0 requests a reset (see Save), so every activation
                // starts with no reset pending. The item order in the combo must keep these
                // positions.
                cboRegSecLCRReset.SelectedIndex = 1;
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
        /// Writes the tab's fields to the LCR, clears the factory key if a reset was chosen, and
        /// puts the reset choice back to none. Then it reloads the security setting from the
        /// device. Does nothing when disconnected or while loading.
        /// </summary>
        public void Save()
        {
            try
            {
                _log.Debug("START: Save");
                // Writing is skipped while RetrieveDataFromLCR is filling the controls, so a Save
                // arriving mid-load cannot send half-loaded values to the LCR.
                if (clsVariablesCS._clsLCRComm.IsConnected &&
                    !_blnLoading)
                {
                    // UpdateStatus and CommunicationFailed are invoked without a null check. With
                    // no handler attached the call throws, and the catch below abandons the save.
                    UpdateStatus("Writing Security fields to the LCR, please wait...", true, false, false);
                    // Passes this tab's top-level control collection to the comm object, which
                    // returns one of the write status values switched on below.
                    LCRComm.LCRComm.LCR_WRITE_STATUS lcsStatus = clsVariablesCS._clsLCRComm.WriteDataToLCR(Controls);
                    // Any other status shows no message and still falls through to the reset
                    // handling below.
                    switch (lcsStatus)
                    {
                        case LCRComm.LCRComm.LCR_WRITE_STATUS.LW_FAIL:
                            CommunicationFailed();
                            // Returning here leaves the factory key and the reset choice
                            // untouched, so a reset selection survives a write that found no
                            // communication.
                            return;

                        case LCRComm.LCRComm.LCR_WRITE_STATUS.LW_SUCCEED:
                            UpdateStatus("Successfully wrote Security fields to the LCR", false, false, false);
                            break;

                        case LCRComm.LCRComm.LCR_WRITE_STATUS.LW_SUCCEED_WITH_ERRORS:
                            UpdateStatus("Red fields show errors writing Security fields to the LCR", false, false, false);
                            break;
                    }

                    // If the LCR reset option was selected, the factory key is cleared; a new key
                    // must be generated to continue to program the LCR
                    if (cboRegSecLCRReset.SelectedIndex == 0)
                    {
                        txtRegSecFactoryKey.Text = "";
                    }

                    // Set back to none
                    cboRegSecLCRReset.SelectedIndex = 1;

                    // Reload security setting
                    string strTemp = clsVariablesCS._clsLCRComm.LCPGetField(LCRComm.clsLCPAPI.LCR_FIELDS.LCR_SECURITY);
                    // An empty reply or one starting with "ERROR" leaves the current selection as
                    // it is. The empty check also keeps the [0] index below in range.
                    if (strTemp != "" &&
                        !strTemp.StartsWith("ERROR"))
                    {
                        // Convert.ToByte(char) yields the character's code rather than a parsed
                        // digit, so the first character's code becomes the index; a first
                        // character with code 2 selects item 2. A code above 255 throws
                        // OverflowException, which the catch below logs.
                        cboRegSecSecurity.SelectedIndex = Convert.ToByte(strTemp.ToCharArray()[0]);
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
        /// Disabling the button stops its Click handler, but the host can still call Save directly,
        /// where the connection and loading checks still apply.
        /// </summary>
        public void EnableApplyToLCR(bool blnEnable)
        {
            try
            {
                _log.Debug("START: EnableApplyToLCR");
                btnPOSSecApplyToLCR.Enabled = blnEnable;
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

        #endregion

        /// <summary>
        /// Reads this tab's fields from the LCR into the given controls. Returns false when not
        /// connected.
        /// </summary>
        public bool RetrieveDataFromLCR(Control.ControlCollection ccnControls)
        {
            try
            {
                _log.Debug("START: RetrieveDataFromLCR");
                // The finally block still runs on this early return, so _blnLoading is reset to
                // false and END is logged even though no read started.
                if (!clsVariablesCS._clsLCRComm.IsConnected)
                {
                    return false;
                }
                // Set before the read so Save stays inert during it; the finally block clears it
                // on every exit path.
                _blnLoading = true;
                UpdateStatus("Retrieving Security fields from the LCR, please wait...", true, false, false);
                // Reads into the collection passed in, which Activate gives as this tab's own
                // Controls. CommunicationFailed is also raised without a null check, so with no
                // handler attached it throws and the method returns false from the catch path.
                LCRComm.LCRComm.LCR_READ_STATUS lcsStatus = clsVariablesCS._clsLCRComm.RetrieveDataFromLCR(ccnControls);
                switch (lcsStatus)
                {
                    case LCRComm.LCRComm.LCR_READ_STATUS.LR_FAIL:
                        CommunicationFailed();
                        break;

                    case LCRComm.LCRComm.LCR_READ_STATUS.LR_SUCCEED:
                        UpdateStatus("Successfully retrieved Security fields from the LCR", false, false, false);
                        break;

                    case LCRComm.LCRComm.LCR_READ_STATUS.LR_SUCCEED_WITH_ERRORS:
                        UpdateStatus("Red fields show errors retrieving Security fields from the LCR", false, false, false);
                        break;
                }

                // True means the read was attempted, not that it succeeded: no communication and
                // warnings also return true.
                return true;
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _blnLoading = false;
                _log.Debug("END: RetrieveDataFromLCR");
            }
            // Reached only after an exception was logged.
            return false;
        }
        #endregion

        #region Component Designer generated code

        /// <summary>
        /// Managed components are released only when disposing is true; on the finalizer path
        /// (false) they are left alone and only the base class cleanup runs.
        /// </summary>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        /// <summary>
        /// Builds the layout of four group boxes plus the apply button. The combos' item lists and
        /// images load from the resource file via PropBag and Images, so the reset combo's
        /// positions (reset at 0, none at 1) are set there rather than in code. Factory readouts
        /// are read-only text boxes, while the user key and factory key boxes are editable. The
        /// date and time editors use the custom formats MM/dd/yy and HH:mm:ss with matching edit
        /// masks.
        /// </summary>
        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(uclSecurity));
            this.gbxRegSecFactorySetup = new System.Windows.Forms.GroupBox();
            this.cboRegSecLCRReset = new C1.Win.C1List.C1Combo();
            this.lblRegSecLCRReset = new System.Windows.Forms.Label();
            this.txtRegSecRTDOffset = new System.Windows.Forms.TextBox();
            this.lblRegSecRTDOffset = new System.Windows.Forms.Label();
            this.txtRegSecUserKeyFactory = new System.Windows.Forms.TextBox();
            this.txtRegSecR100 = new System.Windows.Forms.TextBox();
            this.txtRegSecR128 = new System.Windows.Forms.TextBox();
            this.txtRegSecRawADC = new System.Windows.Forms.TextBox();
            this.txtRegSecRTDSlope = new System.Windows.Forms.TextBox();
            this.lblRegSecRawADC = new System.Windows.Forms.Label();
            this.lblRegSecR128 = new System.Windows.Forms.Label();
            this.lblRegSecUserKeyFactory = new System.Windows.Forms.Label();
            this.lblRegSecR100 = new System.Windows.Forms.Label();
            this.lblRegSecRTDSlope = new System.Windows.Forms.Label();
            this.lblRegSecSerialID = new System.Windows.Forms.Label();
            this.txtRegSecSerialID = new System.Windows.Forms.TextBox();
            this.gbxRegSecSecurity = new System.Windows.Forms.GroupBox();
            this.cboRegSecSecurity = new C1.Win.C1List.C1Combo();
            this.txtRegSecFactoryKey = new System.Windows.Forms.TextBox();
            this.lblRegSecSecurity = new System.Windows.Forms.Label();
            this.lblRegSecFactoryKey = new System.Windows.Forms.Label();
            this.lblRegSecUserKey = new System.Windows.Forms.Label();
            this.txtRegSecUserKey = new System.Windows.Forms.TextBox();
            this.gbxRegSecDateTime = new System.Windows.Forms.GroupBox();
            this.dtpRegSecTime = new C1.Win.C1Input.C1DateEdit();
            this.dtpRegSecDate = new C1.Win.C1Input.C1DateEdit();
            this.lblRegSecTime = new System.Windows.Forms.Label();
            this.lblRegSecDate = new System.Windows.Forms.Label();
            this.gbxRegSecOther = new System.Windows.Forms.GroupBox();
            this.txtRegSecCalibrationNumber = new System.Windows.Forms.TextBox();
            this.lblRegSecCalibrationNumber = new System.Windows.Forms.Label();
            this.btnPOSSecApplyToLCR = new System.Windows.Forms.Button();
            this.ttpSecurity = new System.Windows.Forms.ToolTip(this.components);
            this.gbxRegSecFactorySetup.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegSecLCRReset)).BeginInit();
            this.gbxRegSecSecurity.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegSecSecurity)).BeginInit();
            this.gbxRegSecDateTime.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.dtpRegSecTime)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.dtpRegSecDate)).BeginInit();
            this.gbxRegSecOther.SuspendLayout();
            this.SuspendLayout();
            // 
            // gbxRegSecFactorySetup
            // 
            this.gbxRegSecFactorySetup.Controls.Add(this.cboRegSecLCRReset);
            this.gbxRegSecFactorySetup.Controls.Add(this.lblRegSecLCRReset);
            this.gbxRegSecFactorySetup.Controls.Add(this.txtRegSecRTDOffset);
            this.gbxRegSecFactorySetup.Controls.Add(this.lblRegSecRTDOffset);
            this.gbxRegSecFactorySetup.Controls.Add(this.txtRegSecUserKeyFactory);
            this.gbxRegSecFactorySetup.Controls.Add(this.txtRegSecR100);
            this.gbxRegSecFactorySetup.Controls.Add(this.txtRegSecR128);
            this.gbxRegSecFactorySetup.Controls.Add(this.txtRegSecRawADC);
            this.gbxRegSecFactorySetup.Controls.Add(this.txtRegSecRTDSlope);
            this.gbxRegSecFactorySetup.Controls.Add(this.lblRegSecRawADC);
            this.gbxRegSecFactorySetup.Controls.Add(this.lblRegSecR128);
            this.gbxRegSecFactorySetup.Controls.Add(this.lblRegSecUserKeyFactory);
            this.gbxRegSecFactorySetup.Controls.Add(this.lblRegSecR100);
            this.gbxRegSecFactorySetup.Controls.Add(this.lblRegSecRTDSlope);
            this.gbxRegSecFactorySetup.Controls.Add(this.lblRegSecSerialID);
            this.gbxRegSecFactorySetup.Controls.Add(this.txtRegSecSerialID);
            this.gbxRegSecFactorySetup.Location = new System.Drawing.Point(408, 7);
            this.gbxRegSecFactorySetup.Name = "gbxRegSecFactorySetup";
            this.gbxRegSecFactorySetup.Size = new System.Drawing.Size(210, 248);
            this.gbxRegSecFactorySetup.TabIndex = 3;
            this.gbxRegSecFactorySetup.TabStop = false;
            this.gbxRegSecFactorySetup.Text = "Factory Setup";
            // 
            // cboRegSecLCRReset
            // 
            this.cboRegSecLCRReset.AccessibleName = "LCR Reset";
            this.cboRegSecLCRReset.AddItemSeparator = ';';
            this.cboRegSecLCRReset.AllowColMove = false;
            this.cboRegSecLCRReset.AllowSort = false;
            this.cboRegSecLCRReset.AutoSize = false;
            this.cboRegSecLCRReset.Caption = "";
            this.cboRegSecLCRReset.CaptionHeight = 17;
            this.cboRegSecLCRReset.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboRegSecLCRReset.ColumnCaptionHeight = 17;
            this.cboRegSecLCRReset.ColumnFooterHeight = 17;
            this.cboRegSecLCRReset.ColumnHeaders = false;
            this.cboRegSecLCRReset.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboRegSecLCRReset.ContentHeight = 15;
            this.cboRegSecLCRReset.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboRegSecLCRReset.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboRegSecLCRReset.DefColWidth = 20;
            this.cboRegSecLCRReset.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboRegSecLCRReset.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboRegSecLCRReset.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboRegSecLCRReset.EditorHeight = 15;
            this.cboRegSecLCRReset.Images.Add(((System.Drawing.Image)(resources.GetObject("cboRegSecLCRReset.Images"))));
            this.cboRegSecLCRReset.ItemHeight = 15;
            this.cboRegSecLCRReset.Location = new System.Drawing.Point(94, 219);
            this.cboRegSecLCRReset.MatchEntryTimeout = ((long)(2000));
            this.cboRegSecLCRReset.MaxDropDownItems = ((short)(10));
            this.cboRegSecLCRReset.MaxLength = 32767;
            this.cboRegSecLCRReset.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboRegSecLCRReset.Name = "cboRegSecLCRReset";
            this.cboRegSecLCRReset.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboRegSecLCRReset.Size = new System.Drawing.Size(95, 21);
            this.cboRegSecLCRReset.TabIndex = 7;
            this.cboRegSecLCRReset.PropBag = resources.GetString("cboRegSecLCRReset.PropBag");
            // 
            // lblRegSecLCRReset
            // 
            this.lblRegSecLCRReset.AutoSize = true;
            this.lblRegSecLCRReset.Location = new System.Drawing.Point(30, 223);
            this.lblRegSecLCRReset.Name = "lblRegSecLCRReset";
            this.lblRegSecLCRReset.Size = new System.Drawing.Size(62, 13);
            this.lblRegSecLCRReset.TabIndex = 15;
            this.lblRegSecLCRReset.Text = "LCR Reset:";
            // 
            // txtRegSecRTDOffset
            // 
            this.txtRegSecRTDOffset.AccessibleName = "RTD Offset";
            this.txtRegSecRTDOffset.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRegSecRTDOffset.Location = new System.Drawing.Point(94, 192);
            this.txtRegSecRTDOffset.Name = "txtRegSecRTDOffset";
            this.txtRegSecRTDOffset.ReadOnly = true;
            this.txtRegSecRTDOffset.Size = new System.Drawing.Size(72, 20);
            this.txtRegSecRTDOffset.TabIndex = 6;
            // 
            // lblRegSecRTDOffset
            // 
            this.lblRegSecRTDOffset.AutoSize = true;
            this.lblRegSecRTDOffset.Location = new System.Drawing.Point(28, 195);
            this.lblRegSecRTDOffset.Name = "lblRegSecRTDOffset";
            this.lblRegSecRTDOffset.Size = new System.Drawing.Size(64, 13);
            this.lblRegSecRTDOffset.TabIndex = 13;
            this.lblRegSecRTDOffset.Text = "RTD Offset:";
            // 
            // txtRegSecUserKeyFactory
            // 
            this.txtRegSecUserKeyFactory.AccessibleName = "User Key";
            this.txtRegSecUserKeyFactory.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRegSecUserKeyFactory.Location = new System.Drawing.Point(94, 52);
            this.txtRegSecUserKeyFactory.Name = "txtRegSecUserKeyFactory";
            this.txtRegSecUserKeyFactory.ReadOnly = true;
            this.txtRegSecUserKeyFactory.Size = new System.Drawing.Size(72, 20);
            this.txtRegSecUserKeyFactory.TabIndex = 1;
            // 
            // txtRegSecR100
            // 
            this.txtRegSecR100.AccessibleName = "R100.0";
            this.txtRegSecR100.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRegSecR100.Location = new System.Drawing.Point(94, 80);
            this.txtRegSecR100.Name = "txtRegSecR100";
            this.txtRegSecR100.ReadOnly = true;
            this.txtRegSecR100.Size = new System.Drawing.Size(72, 20);
            this.txtRegSecR100.TabIndex = 2;
            // 
            // txtRegSecR128
            // 
            this.txtRegSecR128.AccessibleName = "R128.6";
            this.txtRegSecR128.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRegSecR128.Location = new System.Drawing.Point(94, 108);
            this.txtRegSecR128.Name = "txtRegSecR128";
            this.txtRegSecR128.ReadOnly = true;
            this.txtRegSecR128.Size = new System.Drawing.Size(72, 20);
            this.txtRegSecR128.TabIndex = 3;
            // 
            // txtRegSecRawADC
            // 
            this.txtRegSecRawADC.AccessibleName = "Raw ADC";
            this.txtRegSecRawADC.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRegSecRawADC.Location = new System.Drawing.Point(94, 136);
            this.txtRegSecRawADC.Name = "txtRegSecRawADC";
            this.txtRegSecRawADC.ReadOnly = true;
            this.txtRegSecRawADC.Size = new System.Drawing.Size(72, 20);
            this.txtRegSecRawADC.TabIndex = 4;
            // 
            // txtRegSecRTDSlope
            // 
            this.txtRegSecRTDSlope.AccessibleName = "RTD Slope";
            this.txtRegSecRTDSlope.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRegSecRTDSlope.Location = new System.Drawing.Point(94, 164);
            this.txtRegSecRTDSlope.Name = "txtRegSecRTDSlope";
            this.txtRegSecRTDSlope.ReadOnly = true;
            this.txtRegSecRTDSlope.Size = new System.Drawing.Size(72, 20);
            this.txtRegSecRTDSlope.TabIndex = 5;
            // 
            // lblRegSecRawADC
            // 
            this.lblRegSecRawADC.AutoSize = true;
            this.lblRegSecRawADC.Location = new System.Drawing.Point(35, 139);
            this.lblRegSecRawADC.Name = "lblRegSecRawADC";
            this.lblRegSecRawADC.Size = new System.Drawing.Size(57, 13);
            this.lblRegSecRawADC.TabIndex = 7;
            this.lblRegSecRawADC.Text = "Raw ADC:";
            // 
            // lblRegSecR128
            // 
            this.lblRegSecR128.AutoSize = true;
            this.lblRegSecR128.Location = new System.Drawing.Point(47, 111);
            this.lblRegSecR128.Name = "lblRegSecR128";
            this.lblRegSecR128.Size = new System.Drawing.Size(45, 13);
            this.lblRegSecR128.TabIndex = 6;
            this.lblRegSecR128.Text = "R128.6:";
            // 
            // lblRegSecUserKeyFactory
            // 
            this.lblRegSecUserKeyFactory.AutoSize = true;
            this.lblRegSecUserKeyFactory.Location = new System.Drawing.Point(39, 55);
            this.lblRegSecUserKeyFactory.Name = "lblRegSecUserKeyFactory";
            this.lblRegSecUserKeyFactory.Size = new System.Drawing.Size(53, 13);
            this.lblRegSecUserKeyFactory.TabIndex = 5;
            this.lblRegSecUserKeyFactory.Text = "User Key:";
            // 
            // lblRegSecR100
            // 
            this.lblRegSecR100.AutoSize = true;
            this.lblRegSecR100.Location = new System.Drawing.Point(47, 83);
            this.lblRegSecR100.Name = "lblRegSecR100";
            this.lblRegSecR100.Size = new System.Drawing.Size(45, 13);
            this.lblRegSecR100.TabIndex = 4;
            this.lblRegSecR100.Text = "R100.0:";
            // 
            // lblRegSecRTDSlope
            // 
            this.lblRegSecRTDSlope.AutoSize = true;
            this.lblRegSecRTDSlope.Location = new System.Drawing.Point(29, 167);
            this.lblRegSecRTDSlope.Name = "lblRegSecRTDSlope";
            this.lblRegSecRTDSlope.Size = new System.Drawing.Size(63, 13);
            this.lblRegSecRTDSlope.TabIndex = 3;
            this.lblRegSecRTDSlope.Text = "RTD Slope:";
            // 
            // lblRegSecSerialID
            // 
            this.lblRegSecSerialID.AutoSize = true;
            this.lblRegSecSerialID.Location = new System.Drawing.Point(42, 27);
            this.lblRegSecSerialID.Name = "lblRegSecSerialID";
            this.lblRegSecSerialID.Size = new System.Drawing.Size(50, 13);
            this.lblRegSecSerialID.TabIndex = 0;
            this.lblRegSecSerialID.Text = "Serial ID:";
            // 
            // txtRegSecSerialID
            // 
            this.txtRegSecSerialID.AccessibleName = "Serial ID";
            this.txtRegSecSerialID.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRegSecSerialID.Location = new System.Drawing.Point(94, 24);
            this.txtRegSecSerialID.Name = "txtRegSecSerialID";
            this.txtRegSecSerialID.ReadOnly = true;
            this.txtRegSecSerialID.Size = new System.Drawing.Size(72, 20);
            this.txtRegSecSerialID.TabIndex = 0;
            // 
            // gbxRegSecSecurity
            // 
            this.gbxRegSecSecurity.Controls.Add(this.cboRegSecSecurity);
            this.gbxRegSecSecurity.Controls.Add(this.txtRegSecFactoryKey);
            this.gbxRegSecSecurity.Controls.Add(this.lblRegSecSecurity);
            this.gbxRegSecSecurity.Controls.Add(this.lblRegSecFactoryKey);
            this.gbxRegSecSecurity.Controls.Add(this.lblRegSecUserKey);
            this.gbxRegSecSecurity.Controls.Add(this.txtRegSecUserKey);
            this.gbxRegSecSecurity.Location = new System.Drawing.Point(151, 7);
            this.gbxRegSecSecurity.Name = "gbxRegSecSecurity";
            this.gbxRegSecSecurity.Size = new System.Drawing.Size(251, 110);
            this.gbxRegSecSecurity.TabIndex = 0;
            this.gbxRegSecSecurity.TabStop = false;
            this.gbxRegSecSecurity.Text = "Security";
            // 
            // cboRegSecSecurity
            // 
            this.cboRegSecSecurity.AccessibleName = "Security";
            this.cboRegSecSecurity.AddItemSeparator = ';';
            this.cboRegSecSecurity.AllowColMove = false;
            this.cboRegSecSecurity.AllowSort = false;
            this.cboRegSecSecurity.AutoSize = false;
            this.cboRegSecSecurity.Caption = "";
            this.cboRegSecSecurity.CaptionHeight = 17;
            this.cboRegSecSecurity.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboRegSecSecurity.ColumnCaptionHeight = 17;
            this.cboRegSecSecurity.ColumnFooterHeight = 17;
            this.cboRegSecSecurity.ColumnHeaders = false;
            this.cboRegSecSecurity.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboRegSecSecurity.ContentHeight = 15;
            this.cboRegSecSecurity.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboRegSecSecurity.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboRegSecSecurity.DefColWidth = 20;
            this.cboRegSecSecurity.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboRegSecSecurity.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.cboRegSecSecurity.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboRegSecSecurity.EditorHeight = 15;
            this.cboRegSecSecurity.Images.Add(((System.Drawing.Image)(resources.GetObject("cboRegSecSecurity.Images"))));
            this.cboRegSecSecurity.ItemHeight = 15;
            this.cboRegSecSecurity.Location = new System.Drawing.Point(104, 50);
            this.cboRegSecSecurity.MatchEntryTimeout = ((long)(2000));
            this.cboRegSecSecurity.MaxDropDownItems = ((short)(10));
            this.cboRegSecSecurity.MaxLength = 32767;
            this.cboRegSecSecurity.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboRegSecSecurity.Name = "cboRegSecSecurity";
            this.cboRegSecSecurity.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboRegSecSecurity.Size = new System.Drawing.Size(86, 21);
            this.cboRegSecSecurity.TabIndex = 1;
            this.cboRegSecSecurity.PropBag = resources.GetString("cboRegSecSecurity.PropBag");
            // 
            // txtRegSecFactoryKey
            // 
            this.txtRegSecFactoryKey.AccessibleName = "Factory Key";
            this.txtRegSecFactoryKey.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRegSecFactoryKey.Location = new System.Drawing.Point(104, 81);
            this.txtRegSecFactoryKey.Name = "txtRegSecFactoryKey";
            this.txtRegSecFactoryKey.Size = new System.Drawing.Size(72, 20);
            this.txtRegSecFactoryKey.TabIndex = 2;
            // 
            // lblRegSecSecurity
            // 
            this.lblRegSecSecurity.AutoSize = true;
            this.lblRegSecSecurity.Location = new System.Drawing.Point(54, 55);
            this.lblRegSecSecurity.Name = "lblRegSecSecurity";
            this.lblRegSecSecurity.Size = new System.Drawing.Size(48, 13);
            this.lblRegSecSecurity.TabIndex = 5;
            this.lblRegSecSecurity.Text = "Security:";
            // 
            // lblRegSecFactoryKey
            // 
            this.lblRegSecFactoryKey.AutoSize = true;
            this.lblRegSecFactoryKey.Location = new System.Drawing.Point(36, 84);
            this.lblRegSecFactoryKey.Name = "lblRegSecFactoryKey";
            this.lblRegSecFactoryKey.Size = new System.Drawing.Size(66, 13);
            this.lblRegSecFactoryKey.TabIndex = 4;
            this.lblRegSecFactoryKey.Text = "Factory Key:";
            // 
            // lblRegSecUserKey
            // 
            this.lblRegSecUserKey.AutoSize = true;
            this.lblRegSecUserKey.Location = new System.Drawing.Point(49, 26);
            this.lblRegSecUserKey.Name = "lblRegSecUserKey";
            this.lblRegSecUserKey.Size = new System.Drawing.Size(53, 13);
            this.lblRegSecUserKey.TabIndex = 0;
            this.lblRegSecUserKey.Text = "User Key:";
            // 
            // txtRegSecUserKey
            // 
            this.txtRegSecUserKey.AccessibleName = "User Key";
            this.txtRegSecUserKey.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRegSecUserKey.Location = new System.Drawing.Point(104, 23);
            this.txtRegSecUserKey.Name = "txtRegSecUserKey";
            this.txtRegSecUserKey.Size = new System.Drawing.Size(72, 20);
            this.txtRegSecUserKey.TabIndex = 0;
            // 
            // gbxRegSecDateTime
            // 
            this.gbxRegSecDateTime.Controls.Add(this.dtpRegSecTime);
            this.gbxRegSecDateTime.Controls.Add(this.dtpRegSecDate);
            this.gbxRegSecDateTime.Controls.Add(this.lblRegSecTime);
            this.gbxRegSecDateTime.Controls.Add(this.lblRegSecDate);
            this.gbxRegSecDateTime.Location = new System.Drawing.Point(151, 123);
            this.gbxRegSecDateTime.Name = "gbxRegSecDateTime";
            this.gbxRegSecDateTime.Size = new System.Drawing.Size(198, 78);
            this.gbxRegSecDateTime.TabIndex = 1;
            this.gbxRegSecDateTime.TabStop = false;
            this.gbxRegSecDateTime.Text = "LCR Date/Time";
            // 
            // dtpRegSecTime
            // 
            this.dtpRegSecTime.AccessibleName = "Time";
            this.dtpRegSecTime.Calendar.DayNameLength = 1;
            this.dtpRegSecTime.CustomFormat = "HH:mm:ss";
            this.dtpRegSecTime.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat;
            this.dtpRegSecTime.DisplayFormat.Inherit = ((C1.Win.C1Input.FormatInfoInheritFlags)(((((C1.Win.C1Input.FormatInfoInheritFlags.NullText | C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull)
                        | C1.Win.C1Input.FormatInfoInheritFlags.TrimStart)
                        | C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd)
                        | C1.Win.C1Input.FormatInfoInheritFlags.CalendarType)));
            this.dtpRegSecTime.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat;
            this.dtpRegSecTime.EditFormat.Inherit = ((C1.Win.C1Input.FormatInfoInheritFlags)(((((C1.Win.C1Input.FormatInfoInheritFlags.NullText | C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull)
                        | C1.Win.C1Input.FormatInfoInheritFlags.TrimStart)
                        | C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd)
                        | C1.Win.C1Input.FormatInfoInheritFlags.CalendarType)));
            this.dtpRegSecTime.EditMask = "00:00:00";
            this.dtpRegSecTime.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat;
            this.dtpRegSecTime.Location = new System.Drawing.Point(104, 45);
            this.dtpRegSecTime.Name = "dtpRegSecTime";
            this.dtpRegSecTime.Size = new System.Drawing.Size(69, 20);
            this.dtpRegSecTime.TabIndex = 1;
            this.dtpRegSecTime.Tag = null;
            this.dtpRegSecTime.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.None;
            // 
            // dtpRegSecDate
            // 
            this.dtpRegSecDate.AccessibleName = "Date";
            this.dtpRegSecDate.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend;
            this.dtpRegSecDate.Calendar.DayNameLength = 1;
            this.dtpRegSecDate.CustomFormat = "MM/dd/yy";
            this.dtpRegSecDate.DisabledForeColor = System.Drawing.SystemColors.WindowText;
            this.dtpRegSecDate.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat;
            this.dtpRegSecDate.DisplayFormat.Inherit = ((C1.Win.C1Input.FormatInfoInheritFlags)(((((C1.Win.C1Input.FormatInfoInheritFlags.NullText | C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull)
                        | C1.Win.C1Input.FormatInfoInheritFlags.TrimStart)
                        | C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd)
                        | C1.Win.C1Input.FormatInfoInheritFlags.CalendarType)));
            this.dtpRegSecDate.EditFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat;
            this.dtpRegSecDate.EditFormat.Inherit = ((C1.Win.C1Input.FormatInfoInheritFlags)(((((C1.Win.C1Input.FormatInfoInheritFlags.NullText | C1.Win.C1Input.FormatInfoInheritFlags.EmptyAsNull)
                        | C1.Win.C1Input.FormatInfoInheritFlags.TrimStart)
                        | C1.Win.C1Input.FormatInfoInheritFlags.TrimEnd)
                        | C1.Win.C1Input.FormatInfoInheritFlags.CalendarType)));
            this.dtpRegSecDate.EditMask = "##/##/##";
            this.dtpRegSecDate.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat;
            this.dtpRegSecDate.Location = new System.Drawing.Point(104, 20);
            this.dtpRegSecDate.Name = "dtpRegSecDate";
            this.dtpRegSecDate.PostValidation.Validation = C1.Win.C1Input.PostValidationTypeEnum.ValuesAndIntervals;
            this.dtpRegSecDate.Size = new System.Drawing.Size(85, 20);
            this.dtpRegSecDate.TabIndex = 0;
            this.dtpRegSecDate.Tag = null;
            this.dtpRegSecDate.UseColumnStyles = false;
            this.dtpRegSecDate.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown;
            // 
            // lblRegSecTime
            // 
            this.lblRegSecTime.AutoSize = true;
            this.lblRegSecTime.Location = new System.Drawing.Point(69, 52);
            this.lblRegSecTime.Name = "lblRegSecTime";
            this.lblRegSecTime.Size = new System.Drawing.Size(33, 13);
            this.lblRegSecTime.TabIndex = 5;
            this.lblRegSecTime.Text = "Time:";
            // 
            // lblRegSecDate
            // 
            this.lblRegSecDate.AutoSize = true;
            this.lblRegSecDate.Location = new System.Drawing.Point(69, 23);
            this.lblRegSecDate.Name = "lblRegSecDate";
            this.lblRegSecDate.Size = new System.Drawing.Size(33, 13);
            this.lblRegSecDate.TabIndex = 0;
            this.lblRegSecDate.Text = "Date:";
            // 
            // gbxRegSecOther
            // 
            this.gbxRegSecOther.Controls.Add(this.txtRegSecCalibrationNumber);
            this.gbxRegSecOther.Controls.Add(this.lblRegSecCalibrationNumber);
            this.gbxRegSecOther.Location = new System.Drawing.Point(151, 210);
            this.gbxRegSecOther.Name = "gbxRegSecOther";
            this.gbxRegSecOther.Size = new System.Drawing.Size(190, 45);
            this.gbxRegSecOther.TabIndex = 2;
            this.gbxRegSecOther.TabStop = false;
            this.gbxRegSecOther.Text = "Other";
            // 
            // txtRegSecCalibrationNumber
            // 
            this.txtRegSecCalibrationNumber.AccessibleName = "Calibration Number";
            this.txtRegSecCalibrationNumber.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtRegSecCalibrationNumber.Location = new System.Drawing.Point(104, 17);
            this.txtRegSecCalibrationNumber.Name = "txtRegSecCalibrationNumber";
            this.txtRegSecCalibrationNumber.ReadOnly = true;
            this.txtRegSecCalibrationNumber.Size = new System.Drawing.Size(72, 20);
            this.txtRegSecCalibrationNumber.TabIndex = 0;
            // 
            // lblRegSecCalibrationNumber
            // 
            this.lblRegSecCalibrationNumber.AutoSize = true;
            this.lblRegSecCalibrationNumber.Location = new System.Drawing.Point(3, 20);
            this.lblRegSecCalibrationNumber.Name = "lblRegSecCalibrationNumber";
            this.lblRegSecCalibrationNumber.Size = new System.Drawing.Size(99, 13);
            this.lblRegSecCalibrationNumber.TabIndex = 15;
            this.lblRegSecCalibrationNumber.Text = "Calibration Number:";
            // 
            // btnPOSSecApplyToLCR
            // 
            this.btnPOSSecApplyToLCR.Location = new System.Drawing.Point(682, 417);
            this.btnPOSSecApplyToLCR.Name = "btnPOSSecApplyToLCR";
            this.btnPOSSecApplyToLCR.Size = new System.Drawing.Size(84, 23);
            this.btnPOSSecApplyToLCR.TabIndex = 4;
            this.btnPOSSecApplyToLCR.Text = "Apply To LCR";
            this.ttpSecurity.SetToolTip(this.btnPOSSecApplyToLCR, "Save field values on this window to LCR");
            this.btnPOSSecApplyToLCR.UseVisualStyleBackColor = true;
            this.btnPOSSecApplyToLCR.Click += new System.EventHandler(this.btnPOSSecApplyToLCR_Click);
            // 
            // uclSecurity
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.Controls.Add(this.btnPOSSecApplyToLCR);
            this.Controls.Add(this.gbxRegSecOther);
            this.Controls.Add(this.gbxRegSecDateTime);
            this.Controls.Add(this.gbxRegSecFactorySetup);
            this.Controls.Add(this.gbxRegSecSecurity);
            this.Name = "uclSecurity";
            this.Size = new System.Drawing.Size(769, 443);
            this.gbxRegSecFactorySetup.ResumeLayout(false);
            this.gbxRegSecFactorySetup.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegSecLCRReset)).EndInit();
            this.gbxRegSecSecurity.ResumeLayout(false);
            this.gbxRegSecSecurity.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegSecSecurity)).EndInit();
            this.gbxRegSecDateTime.ResumeLayout(false);
            this.gbxRegSecDateTime.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.dtpRegSecTime)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.dtpRegSecDate)).EndInit();
            this.gbxRegSecOther.ResumeLayout(false);
            this.gbxRegSecOther.PerformLayout();
            this.ResumeLayout(false);
        }

        #endregion
    }
}
