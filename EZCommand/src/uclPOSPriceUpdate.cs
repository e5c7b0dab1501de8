/*
 * Shows the prices of the 100 POS products in a grid, lets the user edit them, and saves them to
 * the shared configuration, optionally writing them to the LCR too. Activate and Clear both
 * rebuild the grid through LoadGrid, which reads each product's name, price and calibration from
 * the shared clsVariables configuration. Save first runs DeActivateGrid to commit and clamp the
 * prices, then sends each row to POSProductPriceUpdate. Success, progress and failure go out
 * through the UpdateStatus, CommunicationFailed and ConfigurationSave events.
 */
using System;
using System.Data;
using System.Windows.Forms;
using NLog;
using SystemFrameworkCS;
using LCRComm;

namespace EZCommand
{
    public partial class uclPOSPriceUpdate : UserControl, ifcUserControl
    {
        private Logger _log = LogManager.GetCurrentClassLogger();

        /// <summary>
        /// Raised with a message and three flags to report progress; the last flag is true only on
        /// LoadGrid's failure message.
        /// </summary>
        public event dlgStatus UpdateStatus;
        /// <summary>
        /// Raised when a row cannot be sent during Save; the save stops at that row.
        /// </summary>
        public event dlgCommunicationFailed CommunicationFailed;
        public event dlgClear ConfigurationClear;
        public event dlgSave ConfigurationSave;

        /// <summary>
        /// Number of grid rows LoadGrid builds, numbered 1 to 100. The loop counter is a byte, so
        /// this must stay at or below 255.
        /// </summary>
        private const int POS_PRODUCT_COUNT = 100;

        /// <summary>
        /// Column indexes in the order the columns are added to dgdPOSPU. DeActivateGrid and Save
        /// use 0 and 1 directly for PG_PRICE and PG_ID, so reordering the columns breaks both.
        /// </summary>
        private enum POS_PRICE_GRID
        {
            PG_PRICE,
            PG_ID,
            PG_NAME,
            PG_CALIBRATION_NAME,
            PG_CALIBRATION_TYPE
        }

        /// <summary>
        /// Set on the first Activate, so the field configuration and field events are bound to
        /// these controls only once.
        /// </summary>
        private bool _blnVisited =  false;

        /// <summary>
        /// Reflects the shared configuration, not just this control's edits.
        /// </summary>
        public bool IsDirty
        {
            get { return clsVariables._clsConfiguration.IsDirty; }
        }

        public uclPOSPriceUpdate()
        {
            try
            {
                _log.Debug("START: uclPOSPriceUpdate");
                InitializeComponent();
                // Focusing the grid on mouse entry lets it take mouse-wheel scrolling without a
                // click first.
                dgdPOSPU.MouseEnter += dgdPOSPU_MouseEnter;
            }
            catch (Exception e)
            {
                // Constructor failures are logged and swallowed, so a control that failed to
                // initialise can still be shown.
                _log.ErrorException(e.Message, e);
            }
            finally
            {
                _log.Debug("END: uclPOSPriceUpdate");
            }
        }

        ~uclPOSPriceUpdate()
        {
        }

        public new void Dispose()
        {
            base.Dispose();
        }

        /// <summary>
        /// Saves the configuration without writing to the LCR. Save(false) ends by raising
        /// ConfigurationSave.
        /// </summary>
        private void btnPOSPUSave_Click(object sender, EventArgs e)
        {
            try
            {
                _log.Debug("START: btnPOSPUSave_Click");
                Save(false);
            }
            catch (Exception eEx)
            {
                _log.ErrorException(eEx.Message, eEx);
            }
            finally
            {
                _log.Debug("END: btnPOSPUSave_Click");
            }
        }

        private void btnPOSPUCancel_Click(object sender, EventArgs e)
        {
            try
            {
                _log.Debug("START: btnPOSPUCancel_Click");
                // The click acts only while the button has focus, so a Click raised while focus is
                // elsewhere does nothing.
                if (btnPOSPUCancel.Focused)
                {
                    // Restoring just reloads the grid, so the source is whatever LoadGrid reads:
                    // the LCR when connected, otherwise the configuration.
                    Clear(true);
                }
            }
            catch (Exception eEx)
            {
                _log.ErrorException(eEx.Message, eEx);
            }
            finally
            {
                _log.Debug("END: btnPOSPUCancel_Click");
            }
        }

        private void btnPOSPUApplyToLCR_Click(object sender, EventArgs e)
        {
            try
            {
                _log.Debug("START: btnPOSPUApplyToLCR_Click");
                // Same focus guard as the Restore button.
                if (btnPOSPUApplyToLCR.Focused)
                {
                    Save();
                }
            }
            catch (Exception eEx)
            {
                _log.ErrorException(eEx.Message, eEx);
            }
            finally
            {
                _log.Debug("END: btnPOSPUApplyToLCR_Click");
            }
        }

        void dgdPOSPU_MouseEnter(object sender, EventArgs e)
        {
            try
            {
                _log.Debug("START: dgdPOSPU_MouseEnter");
                dgdPOSPU.Focus();
            }
            catch (Exception eEx)
            {
                _log.ErrorException(eEx.Message, eEx);
            }
            finally
            {
                _log.Debug("END: dgdPOSPU_MouseEnter");
            }
        }

        public void Activate()
        {
            try
            {
                _log.Debug("START: Activate");
                // Field configuration and event setup run only on the first activation. Later
                // activations only refresh the tooltip and the grid.
                if (!_blnVisited)
                {
                    clsVariables._clsFields.LoadControlFieldConfiguration(this.Controls);
                    clsVariables._clsConfiguration.FieldEventSetup(this.Controls);
                    _blnVisited = true;
                }

                // The Restore tooltip follows where LoadGrid will read from: the connected LCR
                // first, defaults when no configuration file name is set, otherwise the file.
                if (clsVariablesCS._clsLCRComm.IsConnected)
                {
                    ttpPOSPriceUpdate.SetToolTip(btnPOSPUCancel, "Restore field values from LCR");
                }
                else if (clsVariables._clsConfiguration.FQN == "")
                {
                    ttpPOSPriceUpdate.SetToolTip(btnPOSPUCancel, "Restore defaults");
                }
                else
                {
                    ttpPOSPriceUpdate.SetToolTip(btnPOSPUCancel, "Restore field values from configuration file");
                }

                // The grid is rebuilt on every activation, so edits not yet saved are lost when
                // the user leaves the view and comes back.
                LoadGrid();
            }
            catch (Exception e)
            {
                _log.ErrorException(e.Message, e);
            }
            finally
            {
                _log.Debug("END: Activate");
            }

        }

        public void DeActivateGrid()
        {
            try
            {
                _log.Debug("START: ActivateGrid");

                // Commits any cell still being edited, so the typed value is the one that gets
                // checked.
                dgdPOSPU.EndEdit();

                // Clamps each price to the f_Val_Unit limits the LCR connection reports. For
                // example, with a max of 99.99 a cell holding 120 is replaced by "99.99"; values
                // already in range are left as they are.
                foreach (DataGridViewRow row in dgdPOSPU.Rows)
                {
                    // An empty or non-numeric cell throws here. It is rethrown below, so the
                    // caller decides what happens.
                    if (Convert.ToDouble(row.Cells[0].Value.ToString()) > clsVariablesCS._clsLCRComm.FieldMax[(int)clsLCPAPI.LCR_FIELDS.f_Val_Unit])
                    {
                        row.Cells[0].Value = clsVariablesCS._clsLCRComm.FieldMax[(int)clsLCPAPI.LCR_FIELDS.f_Val_Unit].ToString();
                    }
                    if (Convert.ToDouble(row.Cells[0].Value.ToString()) < clsVariablesCS._clsLCRComm.FieldMin[(int)clsLCPAPI.LCR_FIELDS.f_Val_Unit])
                    {
                        row.Cells[0].Value = clsVariablesCS._clsLCRComm.FieldMin[(int)clsLCPAPI.LCR_FIELDS.f_Val_Unit].ToString();
                    }
                }
            }
            catch (Exception eEx)
            {
                _log.ErrorException(eEx.Message, eEx);
                // Rethrown so that Save stops before writing any row.
                throw;
            }
            finally
            {
                _log.Debug("END: DeActivateGrid");
            }
        }

        public void Clear(bool blnUpdateForm)
        {
            try
            {
                _log.Debug("START: Clear");
                // Rebuilding the grid discards all edits; the argument is not consulted.
                LoadGrid();
            }
            catch (Exception e)
            {
                _log.ErrorException(e.Message, e);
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
                // Apply To LCR always writes to the device, and it does not raise
                // ConfigurationSave.
                Save(true);
            }
            catch (Exception e)
            {
                _log.ErrorException(e.Message, e);
            }
            finally
            {
                _log.Debug("END: Save");
            }
        }

        public void Save(bool blnWriteToLCR)
        {
            try
            {
                _log.Debug("START: Save");

                // Raised with no null check, so a parent must subscribe before saving; otherwise
                // the exception is caught below and only logged.
                UpdateStatus("Updating POS product price fields, please wait...", true, false, false);

                // Commits any cell still being edited and clamps every price to the device limits
                // before anything is written. A non-numeric price throws in that clamping and ends
                // the save before any row is written.
                DeActivateGrid();

                foreach (DataGridViewRow row in dgdPOSPU.Rows)
                {
                    // The LCR's type for the price field sets the display precision. The type
                    // value minus 90 is used as the decimal places, so a value of 92 gives
                    // "{0:f2}" and 3.5 is stored as "3.50".
                    clsLCPAPI.LCR_DATA_TYPES iDataType = (clsLCPAPI.LCR_DATA_TYPES)clsVariablesCS._clsLCRComm.FieldType[(int)clsLCPAPI.LCR_FIELDS.f_Val_Unit];
                    string sDataType = "{0:f" + ((int)iDataType - 90) + "}";
                    double price = Convert.ToDouble(row.Cells[0].Value);

                    // The formatted text is written back to the cell, so the grid shows exactly
                    // what is saved.
                    row.Cells[0].Value = String.Format(sDataType, price);

                    // Rows are sent in grid order. On the first failure, earlier rows have already
                    // been saved and later ones are skipped, and the closing steps below do not
                    // run.
                    if (! clsVariables._clsConfiguration.POSProductPriceUpdate(row.Cells[1].Value.ToString(), row.Cells[0].Value.ToString(), blnWriteToLCR, true, false))
                    {
                        CommunicationFailed();
                        return;
                    }
                }

                // Runs only after every row has succeeded.
                clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.f_Timeout, "1");

                UpdateStatus("Finished updating POS product price fields", false, false, false);

                // ConfigurationSave is raised only for saves that do not write to the LCR.
                if (! blnWriteToLCR)
                {
                    ConfigurationSave(this);
                }
            }
            catch (Exception eEx)
            {
                _log.ErrorException(eEx.Message, eEx);
            }
            finally
            {
                _log.Debug("END: Save");
            }
        }

        private void LoadGrid()
        {
            byte bID = 0;
            int iRow = 0;

            int iProductNumber = 0;

            string sCalibrationNumber = "";
            string sCalibrationType = "";

            try
            {
                _log.Debug("START: LoadGrid");

                // Rows are cleared first, so each load starts empty. If loading fails partway, the
                // grid keeps the rows added so far.
                dgdPOSPU.Rows.Clear();

                if (clsVariablesCS._clsLCRComm.IsConnected)
                {
                    UpdateStatus("Retrieving POS product summary...", true, false, false);
                }

                //Save current product number
                //Field only writable in Read/exclusive mode; and only
                //read at beginning of mode operation
                iProductNumber = clsVariables._clsConfiguration.POSProductNumber;

                // Product numbers run from 1 to POS_PRODUCT_COUNT inclusive; each number is used
                // as text for the lookups.
                for (bID = 1; bID <= POS_PRODUCT_COUNT; bID++)
                {
                    iRow = dgdPOSPU.Rows.Add();

                    dgdPOSPU[(int)POS_PRICE_GRID.PG_ID, iRow].Value = bID.ToString();

                    dgdPOSPU[(int)POS_PRICE_GRID.PG_NAME, iRow].Value = clsVariables._clsConfiguration.POSProductFieldLookup(bID.ToString(), clsLCPAPI.LCR_FIELDS.f_PLU_Remote, true, false);
                    // The price is read last among these values, and the connected branch below
                    // uses it at once.
                    dgdPOSPU[(int)POS_PRICE_GRID.PG_PRICE, iRow].Value = clsVariables._clsConfiguration.POSProductFieldLookup(bID.ToString(), clsLCPAPI.LCR_FIELDS.f_Val_Unit, false, false);

                    if (clsVariablesCS._clsLCRComm.IsConnected)
                    {
                        // When connected, the price just read is passed back to
                        // POSProductPriceUpdate with writing to the LCR turned off. Its return
                        // value is not checked.
                        clsVariables._clsConfiguration.POSProductPriceUpdate(dgdPOSPU[(int)POS_PRICE_GRID.PG_ID, iRow].Value.ToString(), dgdPOSPU[(int)POS_PRICE_GRID.PG_PRICE, iRow].Value.ToString(), false, false, false);
                    }

                    // Rows with an empty product name get no calibration columns.
                    if (dgdPOSPU[(int)POS_PRICE_GRID.PG_NAME, iRow].Value.ToString() != "")
                    {
                        sCalibrationNumber = clsVariables._clsConfiguration.POSProductFieldLookup(bID.ToString(), clsLCPAPI.LCR_FIELDS.f_PLU_Cal_Cap, false, false);
                        if (sCalibrationNumber != "")
                        {
                            // The calibration number is read differently depending on the source.
                            // From the LCR, the character code of its first character is used;
                            // from the file, the text is parsed as a decimal number. Either way it
                            // is then increased by 1 to form the lookup key, so a file value "3"
                            // looks up calibration "4". A file value outside 0 to 255 throws and
                            // ends the load.
                            dgdPOSPU[(int)POS_PRICE_GRID.PG_CALIBRATION_NAME, iRow].Value = clsVariables._clsConfiguration.CalibrationFieldLookup(((clsVariablesCS._clsLCRComm.IsConnected ? Convert.ToByte(sCalibrationNumber.ToCharArray()[0]) : Convert.ToByte(sCalibrationNumber)) + 1).ToString(), clsLCPAPI.LCR_FIELDS.f_Cal_Desc, true, false);

                            // The last product makes the same lookup with the final flag set to
                            // true; otherwise both branches match.
                            if (bID < POS_PRODUCT_COUNT)
                            {
                                if (clsVariablesCS._clsLCRComm.IsConnected)
                                {
                                    sCalibrationType = clsVariables._clsConfiguration.CalibrationFieldLookup((Convert.ToByte(sCalibrationNumber.ToCharArray()[0]) + 1).ToString(), clsLCPAPI.LCR_FIELDS.f_Cal_Use, false, false);
                                }
                                else
                                {
                                    sCalibrationType = clsVariables._clsConfiguration.CalibrationFieldLookup((Convert.ToByte(sCalibrationNumber) + 1).ToString(), clsLCPAPI.LCR_FIELDS.f_Cal_Use, false, false);
                                }
                                // The first character's code is used as an index into the hidden
                                // type combo. Codes at or past its item count leave the column
                                // blank.
                                if (sCalibrationType != "" && Convert.ToByte(sCalibrationType.ToCharArray()[0]) < cboRegCSCalibrationType.ListCount)
                                {
                                    dgdPOSPU[(int)POS_PRICE_GRID.PG_CALIBRATION_TYPE, iRow].Value = cboRegCSCalibrationType.GetItemText(Convert.ToByte(sCalibrationType.ToCharArray()[0]), 0);
                                }
                            }
                            else
                            {
                                if (clsVariablesCS._clsLCRComm.IsConnected)
                                {
                                    sCalibrationType = clsVariables._clsConfiguration.CalibrationFieldLookup((Convert.ToByte(sCalibrationNumber.ToCharArray()[0]) + 1).ToString(), clsLCPAPI.LCR_FIELDS.f_Cal_Use, false, true);
                                }
                                else
                                {
                                    sCalibrationType = clsVariables._clsConfiguration.CalibrationFieldLookup((Convert.ToByte(sCalibrationNumber) + 1).ToString(), clsLCPAPI.LCR_FIELDS.f_Cal_Use, false, true);
                                }
                                if (sCalibrationType != "" && Convert.ToByte(sCalibrationType.ToCharArray()[0]) < cboRegCSCalibrationType.ListCount)
                                {
                                    dgdPOSPU[(int)POS_PRICE_GRID.PG_CALIBRATION_TYPE, iRow].Value = cboRegCSCalibrationType.GetItemText(Convert.ToByte(sCalibrationType.ToCharArray()[0]), 0);
                                }
                            }
                        }
                    }
                }

                //Restore product number
                //Field only writable in Read/exclusive mode; and only
                //read at beginning of mode operation
                if (clsVariablesCS._clsLCRComm.IsConnected)
                {
                    // Writes back the product number saved before the loop, using the f_Timeout
                    // field.
                    clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.f_Timeout, iProductNumber.ToString());

                    UpdateStatus("POS product list retrieved successfully", false, false, false);
                }
            }
            catch (Exception eEx)
            {
                // Any failure ends the whole load and reports an error status, with the last flag
                // set to true.
                UpdateStatus("POS product list not retrieved successfully", false, false, true);
                _log.ErrorException(eEx.Message,eEx);
            }
            finally
            {
                _log.Debug("END: LoadGrid");
            }

        }

        public void EnableApplyToLCR(bool blnEnable)
        {
            try
            {
                _log.Debug("START: EnableApplyToLCR");
                // Lets the parent block writes to the LCR, while the other buttons stay available.
                btnPOSPUApplyToLCR.Enabled = blnEnable;
            }
            catch (Exception e)
            {
                _log.ErrorException(e.Message, e);
            }
            finally
            {
                _log.Debug("END: EnableApplyToLCR");
            }

        }

        /// <summary>
        /// Reports success at once without reading any controls; this view reads from the LCR in
        /// LoadGrid.
        /// </summary>
        public bool RetrieveDataFromLCR(Control.ControlCollection ccnControls)
        {
            try
            {
                _log.Debug("START: RetrieveDataFromLCR");
                return true;
            }
            catch (Exception e)
            {
                _log.ErrorException(e.Message, e);
            }
            finally
            {
                _log.Debug("END: RetrieveDataFromLCR");
            }
            // Reached only if the logging inside the try block throws.
            return false;
        }
    }
}
