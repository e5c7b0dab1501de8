/*
 * Loads, edits and writes the ten ID rows (type, name and percent) of one POS tax category. When
 * connected it takes data from the device through the shared comm object; offline it uses the
 * shared configuration object. Opening the category list rebuilds sixteen "number;name" items from
 * the configuration. A selection change records the number in POSTaxNumber, clears the form, and
 * then either selects that category on the device and reads it or repopulates from the
 * configuration. LoadTaxCategoryData fills the rows from configuration lookups and records each
 * row's type as a tax-on-tax value in the comm object, which the type handler and
 * SaveTaxCategoryData read and update later. Save writes the form through the comm object and then
 * writes the ID rows one at a time, while _blnDoNotReload and _blnRetrievingData keep the category
 * handler from reloading during those steps.
 */
using System;
using System.ComponentModel;
using System.Data;
using System.Windows.Forms;
using C1.Win.C1List;
using LCRComm;
using NLog;
using SystemFrameworkCS;
using LCL = LCRComm.clsLCPAPI;

namespace EZCommand
{
    /// <summary>
    /// Editor for one POS tax category at a time. Each of the ten ID rows pairs a digit suffix 0–9
    /// in control names with a letter A–J used by the device and the configuration, so row 0 is "A"
    /// and row 9 is "J". Categories are shown as 1–16 but sent to the device as 0–15. Several
    /// handlers find their row from the last character of a control name, so renaming a control
    /// changes which row it acts on.
    /// </summary>
    public class uclPOSTax : UserControl, ifcUserControl
    {
        #region Delegates

        /// <summary>
        ///   CommunicationFailed event delegate.
        /// </summary>
        public event dlgCommunicationFailed CommunicationFailed;

        /// <summary>
        ///   ConfigurationClear event delegate.
        /// </summary>
        public event dlgClear ConfigurationClear;

        /// <summary>
        ///   ConfigurationSave event delegate.
        /// </summary>
        public event dlgSave ConfigurationSave;

        /// <summary>
        ///   UpdateStatus event delegate.
        /// </summary>
        public event dlgStatus UpdateStatus;

        #endregion

        /// <summary>
        /// Not read or written by name anywhere in this class; it reaches the configuration and
        /// comm calls only through the Controls collection they walk.
        /// </summary>
        private TextBox txtPOSTaxTaxCategoryName;
        private Label lblPOSTaxTaxCategoryName;
        private Label lblPOSTaxTaxCategoryNumber;
        private Button btnPOSTaxCancel;
        /// <summary>
        /// Its Text holds the 1-based category number that LoadTaxCategoryData passes to every
        /// lookup and that Activate, Clear and RetrieveDataFromLCR convert back to an int for
        /// POSTaxNumber.
        /// </summary>
        private C1Combo cboPOSTaxTaxCategoryNumber;
        private Button btnPOSTaxApplyToLCR;
        /// <summary>
        /// Percent and name boxes are found by name plus row digit through Controls.Find(...,
        /// false), so each must keep that naming pattern and stay a direct child of this control.
        /// </summary>
        private TextBox txtPOSTaxTaxCategoryIDTax2;
        private TextBox txtPOSTaxTaxCategoryIDTax1;
        private TextBox txtPOSTaxTaxCategoryIDName2;
        private TextBox txtPOSTaxTaxCategoryIDName1;
        /// <summary>
        /// The interval labels only show the row letters A–J, set in InitializeComponent; no code
        /// here reads them.
        /// </summary>
        private Label lblInterval2;
        private Label lblInterval1;
        private Label lblInterval0;
        private TextBox txtPOSTaxTaxCategoryIDName0;
        private TextBox txtPOSTaxTaxCategoryIDTax0;
        private Label lblName;
        private Label lblTax;
        private Label lblType;
        private Label lblID;
        /// <summary>
        /// Type combos pair by name digit with the name and percent boxes of the same row. Index 3
        /// is the entry that enables the row's TaxOnTax button and stands for any device type above
        /// 2.
        /// </summary>
        private C1Combo cboPOSTaxTaxCategoryIDType2;
        private C1Combo cboPOSTaxTaxCategoryIDType1;
        private C1Combo cboPOSTaxTaxCategoryIDType0;
        private C1Combo cboPOSTaxTaxCategoryIDType3;
        private C1Combo cboPOSTaxTaxCategoryIDType4;
        private C1Combo cboPOSTaxTaxCategoryIDType5;
        private TextBox txtPOSTaxTaxCategoryIDTax5;
        private TextBox txtPOSTaxTaxCategoryIDTax4;
        private TextBox txtPOSTaxTaxCategoryIDName5;
        private TextBox txtPOSTaxTaxCategoryIDName4;
        private Label lblInterval5;
        private Label lblInterval4;
        private Label lblInterval3;
        private TextBox txtPOSTaxTaxCategoryIDName3;
        private TextBox txtPOSTaxTaxCategoryIDTax3;
        private C1Combo cboPOSTaxTaxCategoryIDType6;
        private C1Combo cboPOSTaxTaxCategoryIDType7;
        private C1Combo cboPOSTaxTaxCategoryIDType8;
        private TextBox txtPOSTaxTaxCategoryIDTax8;
        private TextBox txtPOSTaxTaxCategoryIDTax7;
        private TextBox txtPOSTaxTaxCategoryIDName8;
        private TextBox txtPOSTaxTaxCategoryIDName7;
        private Label lblInterval8;
        private Label lblInterval7;
        private Label lblInterval6;
        private TextBox txtPOSTaxTaxCategoryIDName6;
        private TextBox txtPOSTaxTaxCategoryIDTax6;
        private C1Combo cboPOSTaxTaxCategoryIDType9;
        private Label lblInterval9;
        private TextBox txtPOSTaxTaxCategoryIDName9;
        private TextBox txtPOSTaxTaxCategoryIDTax9;
        /// <summary>
        /// Each TaxOnTax button starts disabled from the designer, is disabled again by ClearFields
        /// and the type handler, and is enabled only when its row's type moves to index 3 or
        /// higher.
        /// </summary>
        private Button btnPOSTaxOnTaxA;
        private Button btnPOSTaxOnTaxE;
        private Button btnPOSTaxOnTaxF;
        private Button btnPOSTaxOnTaxG;
        private Button btnPOSTaxOnTaxH;
        private Button btnPOSTaxOnTaxI;
        private Button btnPOSTaxOnTaxJ;
        private Button btnPOSTaxOnTaxD;
        private Button btnPOSTaxOnTaxC;
        private Button btnPOSTaxOnTaxB;
        /// <summary>
        /// Holds the Restore button's tooltip, which Activate rewrites on each activation to match
        /// where Restore will take its values from.
        /// </summary>
        private ToolTip ttpPOSTax;

        /// <summary>
        ///   Whether the configuration has unsaved changes.
        /// </summary>
        public bool IsDirty
        {
            // Reads the shared configuration object, not state kept by this control.
            get { return clsVariables._clsConfiguration.IsDirty; }
        }

        #region Class Constructor / Destructor

        /// <summary>
        /// Every method here logs a START and an END line at debug level and logs exceptions
        /// instead of rethrowing them, so callers never see a failure from this control.
        /// </summary>
        private readonly Logger _log = LogManager.GetCurrentClassLogger();
        /// <summary>
        /// Set only by Activate after its first-visit setup. PopulateConfigFields reads it but
        /// leaves it false, so Activate still runs FieldEventSetup afterwards.
        /// </summary>
        private bool _blnVisited;
        /// <summary>
        /// While true, cboPOSTaxTaxCategoryNumber_SelChange returns at once. Code sets it around
        /// each assignment to the category combo's Text that must not trigger a reload.
        /// </summary>
        private bool _blnDoNotReload;
        /// <summary>
        /// True only for the duration of RetrieveDataFromLCR. It makes a category change during a
        /// device read record the number without clearing or reloading the form.
        /// </summary>
        private bool _blnRetrievingData;

        /// <summary>
        ///   Class constructor.
        /// </summary>
        public uclPOSTax()
        {
            // Failures are only logged, so the control can be left partly initialised.
            try
            {
                _log.Debug("START: uclPOSTax");

                // This call is required by the Windows.Forms Designer.
                InitializeComponent();

                // Set the C1 controls.
                cboPOSTaxTaxCategoryNumber.DropDownWidth = 450;
                // DropDownWidth is set again on each BeforeOpen, but the dropdown position is set
                // only here, before any list has been built.
                cboPOSTaxTaxCategoryNumber.DropdownPosition = DropdownPositionEnum.LeftUp;

                // The ten type combos share one handler and are wired here rather than in
                // InitializeComponent. The handler picks its row from the sender's name.
                cboPOSTaxTaxCategoryIDType0.SelChange += cboPOSTaxTaxCategoryIDType_SelectedIndexChanged;
                cboPOSTaxTaxCategoryIDType1.SelChange += cboPOSTaxTaxCategoryIDType_SelectedIndexChanged;
                cboPOSTaxTaxCategoryIDType2.SelChange += cboPOSTaxTaxCategoryIDType_SelectedIndexChanged;
                cboPOSTaxTaxCategoryIDType3.SelChange += cboPOSTaxTaxCategoryIDType_SelectedIndexChanged;
                cboPOSTaxTaxCategoryIDType4.SelChange += cboPOSTaxTaxCategoryIDType_SelectedIndexChanged;
                cboPOSTaxTaxCategoryIDType5.SelChange += cboPOSTaxTaxCategoryIDType_SelectedIndexChanged;
                cboPOSTaxTaxCategoryIDType6.SelChange += cboPOSTaxTaxCategoryIDType_SelectedIndexChanged;
                cboPOSTaxTaxCategoryIDType7.SelChange += cboPOSTaxTaxCategoryIDType_SelectedIndexChanged;
                cboPOSTaxTaxCategoryIDType8.SelChange += cboPOSTaxTaxCategoryIDType_SelectedIndexChanged;
                // The category number combo's SelChange and BeforeOpen handlers are wired in
                // InitializeComponent instead, with the designer's other events.
                cboPOSTaxTaxCategoryIDType9.SelChange += cboPOSTaxTaxCategoryIDType_SelectedIndexChanged;
            }
            catch (Exception ex)
            {
                // Any type combo not wired before the exception keeps no SelChange handler, so its
                // row's TaxOnTax button would never be enabled.
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: uclPOSTax");
            }
        }

        /// <summary>
        ///   Clean up any resources being used.
        /// </summary>
        ~uclPOSTax()
        {
        }

        #endregion

        #region IDispose Methods

        /// <summary>
        ///   Dispose method.
        /// </summary>
        public new void Dispose()
        {
            // base.Dispose() routes to the Dispose(bool) override below.
            base.Dispose();
        }

        #endregion

        #region Event Methods

        /// <summary>
        /// This event occurs when the user clicks the cancel button restoring
        /// the values for the tax category from the LCR.
        /// </summary>
        /// <param name="sender">This object.</param>
        /// <param name="e">No event arguments.</param>
        private void btnPOSTaxCancel_Click(object sender, EventArgs e)
        {
            try
            {
                _log.Debug("START: btnPOSTaxCancel_Click");

                // The click is acted on only while the button has focus; a Click raised while
                // focus is elsewhere does nothing.
                if (btnPOSTaxCancel.Focused)
                {
                    // Passing true asks the host's ConfigurationClear handler to update form
                    // labels and status. The fields then reload from the configuration object, not
                    // by a device read in this method.
                    Clear(true);
                    // Returning inside try still runs the finally block, so the END line is logged
                    // on this path too.
                    return;
                }
            }
            catch (Exception ex)
            {
                // Exceptions raised by Clear itself are caught inside Clear, so this catch sees
                // only failures from the Focused check or the logging call.
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: btnPOSTaxCancel_Click");
            }
        }

        /// <summary>
        /// This event occurs when the user clicks the apply to LCR button posting
        /// the values for the tax category to the LCR.
        /// </summary>
        /// <param name="sender">This object.</param>
        /// <param name="e">No event arguments.</param>
        private void btnPOSTaxApplyToLCR_Click(object sender, EventArgs e)
        {
            try
            {
                _log.Debug("START: btnPOSTaxApplyToLCR_Click");

                // As with Restore, the click is acted on only while this button has focus.
                if (btnPOSTaxApplyToLCR.Focused)
                {
                    // Save does nothing when the device is not connected, so a focused click while
                    // offline has no effect and shows no status.
                    Save();
                    return;
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: btnPOSTaxApplyToLCR_Click");
            }
        }

        /// <summary>
        /// This event occurs when the user clicks one of the "Taxon Tax"
        /// buttons, displaying the detail for that button.
        /// </summary>
        /// <param name="sender">The button clicked.</param>
        /// <param name="e">No event arguments.</param>
        private void btnPOSTaxOnTax_Click(object sender, EventArgs e)
        {
            string sbtn = "";
            frmTaxOnTax _frmTaxOnTax = null;

            try
            {
                _log.Debug("START: btnPOSTaxOnTax_Click");

                // Only the button's Name matters here; the row index comes from its final letter,
                // not from its position or text.
                sbtn = ((Control)sender).Name;

                _frmTaxOnTax = new frmTaxOnTax();
                // EnableForm is set before TaxIDIndex, and both are set before the dialog is
                // shown, so the dialog opens already pointed at the clicked row.
                _frmTaxOnTax._uclTaxOnTax.EnableForm = true;
                // The index is the button name's last letter minus 'A' (65). For example,
                // "btnPOSTaxOnTaxC" gives 67 - 65 = 2. Each button's name must end in its row
                // letter A–J.
                _frmTaxOnTax._uclTaxOnTax.TaxIDIndex
                    = Convert.ToByte(sbtn.ToCharArray()[sbtn.Length - 1] - 65);
                // Modal call: this handler waits until the dialog closes, and then disposes the
                // form at once.
                _frmTaxOnTax.ShowDialog();
                _frmTaxOnTax.Dispose();
                _frmTaxOnTax = null;
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: btnPOSTaxOnTax_Click");
            }
        }

        /// <summary>
        /// This event occurs when the user clicks drops the down list for a tax
        /// category, populating the same.
        /// </summary>
        /// <param name="sender">The tax category list C1 control.</param>
        /// <param name="e">The cancel event.</param>
        public void cboPOSTaxTaxCategoryNumber_BeforeOpen(object sender, CancelEventArgs e)
        {
            byte bytCounter = 0;

            string strLkUp = "";
            string strTaxCriteriaNumber = "";
            // The cast throws if the handler is attached to anything other than a C1Combo, and the
            // outer handler would never see it because nothing is thrown past this method's catch.
            C1Combo _cboPOSTaxTaxCategoryNumber = (C1Combo)sender;

            try
            {
                _log.Debug("START: cboPOSTaxTaxCategoryNumber_BeforeOpen");

                // Status messages are sent only when connected. Offline, the list is still rebuilt
                // from the configuration without any status text, except on failure.
                if (clsVariablesCS._clsLCRComm.IsConnected)
                {
                    UpdateStatus("Retrieving POS tax category summary...", true, false, false);
                }

                // Captured before ClearItems empties the list and its text.
                strTaxCriteriaNumber = _cboPOSTaxTaxCategoryNumber.Text;

                // ClearItems empties the list before the loop, so items are never duplicated
                // however often the list is opened.
                _cboPOSTaxTaxCategoryNumber.ClearItems();

                // Categories are listed as 1–16, the numbers the configuration lookups use.
                for (bytCounter = 1; bytCounter <= 16; bytCounter++)
                {
                    strLkUp = "";
                    // Each item is "number;name", split into two columns by the ';'
                    // AddItemSeparator. The leading ';' is dropped by Substring(1). A name
                    // containing ';' spills into a further column.
                    strLkUp = strLkUp + ";" + bytCounter.ToString();
                    strLkUp = strLkUp + ";" + clsVariables._clsConfiguration
                                               .POSTaxCategoryFieldLookup(
                                                   bytCounter.ToString(),
                                                   LCL.LCR_FIELDS.taxcategoryname,
                                                   true, false);
                    // Example for category 3 with configured name FOOD: strLkUp goes from "" to
                    // ";3" to ";3;FOOD", and Substring(1) adds the item "3;FOOD".
                    _cboPOSTaxTaxCategoryNumber.AddItem(strLkUp.Substring(1));
                }

                // Reapplied each time because the list is rebuilt; 450 matches the width the
                // constructor sets.
                _cboPOSTaxTaxCategoryNumber.DropDownWidth = 450;
                _cboPOSTaxTaxCategoryNumber.ExtendRightColumn = true;
                // Twenty visible rows exceed the sixteen categories, so the list opens without
                // scrolling.
                _cboPOSTaxTaxCategoryNumber.MaxDropDownItems = 20;

                // The designer leaves headers off; they are turned on here only once the two
                // columns exist to be captioned.
                _cboPOSTaxTaxCategoryNumber.ColumnHeaders = true;

                _cboPOSTaxTaxCategoryNumber.Columns[0].Caption = "#";
                // Column 0 is the category number and is kept 30 wide; ExtendRightColumn above
                // stretches the last column, the name, to fill the remaining width.
                _cboPOSTaxTaxCategoryNumber.Splits[0].DisplayColumns[0].Width = 30;
                _cboPOSTaxTaxCategoryNumber.Splits[0].DisplayColumns[0].HeadingStyle.HorizontalAlignment =
                    AlignHorzEnum.Center;
                _cboPOSTaxTaxCategoryNumber.Splits[0].DisplayColumns[0].Style.HorizontalAlignment =
                    AlignHorzEnum.Left;

                _cboPOSTaxTaxCategoryNumber.Columns[1].Caption = "Name";
                // The name column starts at 60 but is widened by ExtendRightColumn, so names wider
                // than 60 are still shown.
                _cboPOSTaxTaxCategoryNumber.Splits[0].DisplayColumns[1].Width = 60;
                _cboPOSTaxTaxCategoryNumber.Splits[0].DisplayColumns[1].HeadingStyle.HorizontalAlignment =
                    AlignHorzEnum.Center;
                _cboPOSTaxTaxCategoryNumber.Splits[0].DisplayColumns[1].Style.HorizontalAlignment =
                    AlignHorzEnum.Left;

                // The list was just rebuilt, so the captured text is put back. The flag keeps
                // SelChange from reloading the category as a result.
                _blnDoNotReload = true;
                _cboPOSTaxTaxCategoryNumber.Text = strTaxCriteriaNumber;
                _blnDoNotReload = false;

                // Reached only if every step above succeeded; any exception jumps to the catch and
                // reports failure instead.
                if (clsVariablesCS._clsLCRComm.IsConnected)
                {
                    UpdateStatus("POS tax category summary retrieved successfully", false, false, false);
                }
            }
            catch (Exception ex)
            {
                // Unlike the start and success messages, the failure status is sent whether or not
                // the device is connected.
                UpdateStatus("Failed to retrieve POS tax category summary", false, false, true);
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: cboPOSTaxTaxCategoryNumber_BeforeOpen");
            }
        }

        /// <summary>
        /// This event occurs when the user changes the tax category to load for
        /// editing.
        /// </summary>
        /// <param name="sender">The tax category C1 control.</param>
        /// <param name="e">No event arguments.</param>
        private void cboPOSTaxTaxCategoryNumber_SelChange(object sender, CancelEventArgs e)
        {
            string sPOSTaxNumber = "";

            try
            {
                _log.Debug("START: cboPOSTaxTaxCategoryNumber_SelChange");

                if (_blnDoNotReload)
                {
                    // Don't run this event twice.
                    return;
                }

                // Ignores changes raised before the list has been filled.
                if (cboPOSTaxTaxCategoryNumber.ListCount == 0)
                {
                    // ListCount is zero until BeforeOpen has filled the list once, so a change
                    // before the first opening loads nothing.
                    return;
                }

                // When WillChangeToText is empty, the current text is used instead; with both
                // empty, nothing is loaded.
                if (cboPOSTaxTaxCategoryNumber.WillChangeToText == "")
                {
                    if (cboPOSTaxTaxCategoryNumber.Text == "")
                    {
                        return;
                    }
                    else
                    {
                        // The plain Text is used when the combo reports no pending text, for
                        // example when code set Text directly.
                        sPOSTaxNumber = cboPOSTaxTaxCategoryNumber.Text;
                    }
                }
                else
                {
                    sPOSTaxNumber = cboPOSTaxTaxCategoryNumber.WillChangeToText;
                }

                // Recorded before the retrieval check so the number is kept even while data is
                // loading. A non-numeric text throws, and the handler only logs.
                clsVariables._clsConfiguration.POSTaxNumber = Convert.ToInt32(sPOSTaxNumber);

                // RetrieveDataFromLCR sets this flag while it fills the controls. A selection
                // change raised then only records the category number above and does not clear and
                // reload the form.
                if (_blnRetrievingData)
                {
                    return;
                }

                ClearFields(Controls);

                // Example: picking category 4 stores POSTaxNumber 4, and the connected path below
                // sends "3" as the device's category index.
                if (clsVariablesCS._clsLCRComm.IsConnected)
                {
                    // Set the new tax category in the LCR.
                    if (clsVariablesCS._clsLCRComm.LCPSetField(
                        LCL.LCR_FIELDS.taxcategory,
                        (int.Parse(sPOSTaxNumber) - 1).ToString()) == false)
                    {
                        // On failure the form stays cleared: ClearFields has already run and no
                        // data is loaded for the new category.
                        UpdateStatus("Could not set tax category in LCR", false, false, true);
                        return;
                    }

                    // RetrieveDataFromLCR sets _blnRetrievingData itself, so a SelChange raised
                    // while it fills controls stops early after recording the number.
                    RetrieveDataFromLCR(Controls);
                }
                else
                {
                    // Setting Text below can raise SelChange again; the flag makes that nested
                    // call return at once until loading finishes.
                    _blnDoNotReload = true;

                    // Retrieve the information from the configuration file.
                    clsVariables._clsConfiguration.PopulateFieldData(Controls);
                    // Writes the recorded number back into the combo after PopulateFieldData, so
                    // LoadTaxCategoryData reads the category that was picked.
                    cboPOSTaxTaxCategoryNumber.Text = clsVariables._clsConfiguration.POSTaxNumber.ToString();

                    // Load the tax category data.
                    LoadTaxCategoryData();

                    // Cleared only after loading, so the SelChange raised by the Text assignment
                    // above returned early instead of reloading again.
                    _blnDoNotReload = false;
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: cboPOSTaxTaxCategoryNumber_SelChange");
            }
        }

        /// <summary>
        /// This event occurs when the user changes the tax category ID type.
        /// When type C is selected activate the tax on tax button.
        /// </summary>
        /// <param name="sender">The tax category ID type C1 control.</param>
        /// <param name="e">No event arguments.</param>
        private void cboPOSTaxTaxCategoryIDType_SelectedIndexChanged(object sender, EventArgs e)
        {
            int intRow = 0;
            string sTaxOnCheck = "";

            try
            {
                _log.Debug("START: cboPOSTaxTaxCategoryIDType_SelectedIndexChanged");

                // The sender's name is read once here and again in the default branch below; both
                // yield the same row digit.
                sTaxOnCheck = ((Control)sender).Name;
                // The row number is the last digit of the combo's name, so
                // "cboPOSTaxTaxCategoryIDType7" gives 7. A name that does not end in a digit
                // throws, and the handler only logs.
                intRow = Convert.ToInt32(sTaxOnCheck.Substring(sTaxOnCheck.Length - 1, 1));

                // Step one always disables the row's button, so a type change away from index 3
                // turns the button off.
                switch (intRow)
                {
                    case 0:
                        btnPOSTaxOnTaxA.Enabled = false;
                        break;
                    case 1:
                        btnPOSTaxOnTaxB.Enabled = false;
                        break;
                    case 2:
                        btnPOSTaxOnTaxC.Enabled = false;
                        break;
                    case 3:
                        btnPOSTaxOnTaxD.Enabled = false;
                        break;
                    case 4:
                        btnPOSTaxOnTaxE.Enabled = false;
                        break;
                    case 5:
                        btnPOSTaxOnTaxF.Enabled = false;
                        break;
                    case 6:
                        btnPOSTaxOnTaxG.Enabled = false;
                        break;
                    case 7:
                        btnPOSTaxOnTaxH.Enabled = false;
                        break;
                    case 8:
                        btnPOSTaxOnTaxI.Enabled = false;
                        break;
                    case 9:
                        btnPOSTaxOnTaxJ.Enabled = false;
                        break;
                    default:
                        break;
                }

                // WillChangeToIndex is the index the combo is moving to. Indexes -1 and 0 both
                // store tax-on-tax value 0, and 1 and 2 are stored as they are. Any other index
                // stores 3 and enables that row's TaxOnTax button. Every button was disabled just
                // above, so a button stays enabled only for index 3 or higher.
                switch (((C1Combo)sender).WillChangeToIndex)
                {
                    // Index -1 means no entry will be selected; it stores 0, the same as the first
                    // entry.
                    case -1:
                        clsVariablesCS._clsLCRComm.SetTaxOnTax(intRow, 0);
                        break;
                    case 0:
                        clsVariablesCS._clsLCRComm.SetTaxOnTax(intRow, 0);
                        break;
                    case 1:
                        // Indexes 1 and 2 are stored as the same values, with no offset between
                        // index and stored value.
                        clsVariablesCS._clsLCRComm.SetTaxOnTax(intRow, 1);
                        break;
                    case 2:
                        clsVariablesCS._clsLCRComm.SetTaxOnTax(intRow, 2);
                        break;
                    default:
                        // Repeats the name parsing from above, giving the same row number already
                        // in intRow.
                        sTaxOnCheck = ((Control)sender).Name;
                        intRow = Convert.ToInt32(sTaxOnCheck.Substring(sTaxOnCheck.Length - 1, 1));

                        // Example: choosing index 3 on cboPOSTaxTaxCategoryIDType7 gives row 7,
                        // enables btnPOSTaxOnTaxH and stores 3 for row 7.
                        switch (intRow)
                        {
                            case 0:
                                btnPOSTaxOnTaxA.Enabled = true;
                                break;
                            case 1:
                                btnPOSTaxOnTaxB.Enabled = true;
                                break;
                            case 2:
                                btnPOSTaxOnTaxC.Enabled = true;
                                break;
                            case 3:
                                btnPOSTaxOnTaxD.Enabled = true;
                                break;
                            case 4:
                                btnPOSTaxOnTaxE.Enabled = true;
                                break;
                            case 5:
                                btnPOSTaxOnTaxF.Enabled = true;
                                break;
                            case 6:
                                btnPOSTaxOnTaxG.Enabled = true;
                                break;
                            case 7:
                                btnPOSTaxOnTaxH.Enabled = true;
                                break;
                            case 8:
                                btnPOSTaxOnTaxI.Enabled = true;
                                break;
                            case 9:
                                btnPOSTaxOnTaxJ.Enabled = true;
                                break;
                            default:
                                break;
                        }
                        // Every index above 2 stores 3, not the index itself, so the stored value
                        // no longer tells 3 apart from higher indexes.
                        clsVariablesCS._clsLCRComm.SetTaxOnTax(intRow, 3);
                        break;
                }
            }
            catch (Exception ex)
            {
                // A failure here can leave the button disabled while the stored tax-on-tax value
                // still holds the previous type.
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: cboPOSTaxTaxCategoryIDType_SelectedIndexChanged");
            }
        }

        #endregion

        #region User Control Methods

        /// <summary>
        /// This method will read the LCR and populate all the
        /// tax category configuration fields in order to backup
        /// all the fields before they are changed.
        /// </summary>
        /// <param name="sender">
        /// The background worker thread to prevent file access
        /// collisions between other instances of EZCommand.
        /// </param>
        public void PopulateConfigFields(object sender)
        {
            int intCounter = 0;
            BackgroundWorker bwkEvent = null;

            try
            {
                _log.Debug("START: PopulateConfigFields");

                // Nothing is read when offline; the configuration keeps whatever tax fields it
                // already had.
                if (clsVariablesCS._clsLCRComm.IsConnected)
                {
                    // 'as' gives null for a sender that is not a BackgroundWorker. The
                    // CancellationPending check then throws, and the catch ends the method with no
                    // categories read.
                    bwkEvent = sender as BackgroundWorker;

                    // Guarded by _blnVisited so the field configuration is not loaded a second
                    // time once Activate has done its first-visit setup.
                    if (!_blnVisited)
                    {
                        // Loads the field configuration without setting _blnVisited, so Activate
                        // still runs its own first-visit setup.
                        clsVariables._clsFields
                                    .LoadControlFieldConfiguration(Controls);
                    }

                    // Walks device categories 15 down to 0 and stores each under its 1-based
                    // number, so index 15 is stored as "16". If the loop runs to the end, the last
                    // category set on the device is index 0. A failed set skips that category. A
                    // cancellation returns at once and leaves the device on the last category set.
                    for (intCounter = 15; intCounter >= 0; intCounter--)
                    {
                        // Check for a cancellation to exit the thread.
                        if (bwkEvent.CancellationPending)
                        {
                            return;
                        }

                        // Set the tax category in the LCR.
                        if (clsVariablesCS._clsLCRComm.LCPSetField(
                            LCL.LCR_FIELDS.taxcategory, intCounter.ToString()))
                        {
                            // The worker is passed on so PopulateTaxFields can take part in the
                            // same cancellable run. Only categories the device accepted are
                            // stored.
                            clsVariables._clsConfiguration
                                        .PopulateTaxFields(
                                            (intCounter + 1).ToString(), sender);
                        }
                    }
                }
            }
            catch (Exception ex)
            {
                // An exception part-way through leaves the categories already read stored and the
                // device set to whichever category was last selected.
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: PopulateConfigFields");
            }
        }

        /// <summary>
        /// This method will activate the form switching to the
        /// tax categories tab.
        /// </summary>
        public void Activate()
        {
            try
            {
                _log.Debug("START: Activate");

                // The first visit loads the field configuration and sets up field events once;
                // later activations only reload data.
                if (!_blnVisited)
                {
                    // LoadControlFieldConfiguration must come before FieldEventSetup, which sets
                    // up events on the same Controls collection.
                    clsVariables._clsFields
                                .LoadControlFieldConfiguration(Controls);

                    clsVariables._clsConfiguration
                                .FieldEventSetup(Controls);

                    _blnVisited = true;
                }

                // The connected path reads the device and the offline path reads the
                // configuration; both then run LoadTaxCategoryData below.
                if (clsVariablesCS._clsLCRComm.IsConnected)
                {
                    ttpPOSTax.SetToolTip(btnPOSTaxCancel,
                                         "Restore field values from LCR");

                    // On a successful read, LoadTaxCategoryData runs both inside this retrieval
                    // and again below, filling the rows twice from the same lookups.
                    RetrieveDataFromLCR(Controls);
                }
                else
                {
                    // The tooltip offers defaults when FQN is empty and the configuration file
                    // otherwise.
                    if (clsVariables._clsConfiguration.FQN == "")
                    {
                        // An empty FQN is treated as no configuration file loaded, so Restore is
                        // described as restoring defaults.
                        ttpPOSTax.SetToolTip(btnPOSTaxCancel,
                                             "Restore defaults");
                    }
                    else
                    {
                        ttpPOSTax.SetToolTip(btnPOSTaxCancel,
                                             "Restore field values from configuration file");
                    }

                    // Retrieve the information from the configuration file.
                    clsVariables._clsConfiguration.PopulateFieldData(Controls);
                    // The combo text decides which category LoadTaxCategoryData reads. An empty
                    // text makes the Convert.ToInt32 below throw.
                    cboPOSTaxTaxCategoryNumber.Text = clsVariables._clsConfiguration.POSTaxNumber.ToString();
                }

                // Load the tax category data.
                LoadTaxCategoryData();

                // This is needed.
                clsVariables._clsConfiguration.POSTaxNumber = Convert.ToInt32(cboPOSTaxTaxCategoryNumber.Text);
            }
            catch (Exception ex)
            {
                // A failure before the last line leaves POSTaxNumber unchanged from its earlier
                // value.
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: Activate");
            }
        }

        /// <summary>
        /// This method clears the entire form restoring field defaults
        /// or erasing the entire form when the controls do not work.
        /// </summary>
        /// <param name="blnUpdateForm">
        /// Boolean value to update the form labels and status after
        /// the ConfigurationClear method is called.
        /// </param>
        public void Clear(bool blnUpdateForm)
        {
            try
            {
                _log.Debug("START: Clear");

                // Needs a subscriber. With none, this call throws and the catch skips the reload
                // below. The same holds for UpdateStatus and CommunicationFailed elsewhere in this
                // control.
                ConfigurationClear(this, blnUpdateForm);

                // Retrieve the information from the configuration file.
                clsVariables._clsConfiguration.PopulateFieldData(Controls);
                // Clear does not set _blnDoNotReload around this assignment, unlike the offline
                // path in SelChange.
                cboPOSTaxTaxCategoryNumber.Text = clsVariables._clsConfiguration.POSTaxNumber.ToString();

                // Load the tax category data.
                LoadTaxCategoryData();

                // This is needed.
                clsVariables._clsConfiguration.POSTaxNumber = Convert.ToInt32(cboPOSTaxTaxCategoryNumber.Text);
            }
            catch (Exception ex)
            {
                // If ConfigurationClear has no subscriber, execution reaches here before any field
                // is reloaded.
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: Clear");
            }
        }

        /// <summary>
        /// This method writes all the field values on this form to the LCR.
        /// </summary>
        public void Save()
        {
            try
            {
                _log.Debug("START: Save");

                // Save has no offline branch: without a connection it neither writes nor reports
                // any status.
                if (clsVariablesCS._clsLCRComm.IsConnected)
                {
                    UpdateStatus(
                       "Writing Tax Category fields to the LCR, please wait...",
                       true, false, false);

                    // HASERRORS only raises CommunicationFailed, and the ten ID rows are not
                    // written. REVERTED still writes them. Both writing paths go to the device
                    // only, not to the configuration file. Nothing happens when not connected.
                    switch (clsVariablesCS._clsLCRComm
                                        .WriteDataToLCR(Controls))
                    {
                        case LCRComm.LCRComm.LCR_WRITE_STATUS.LW_FAIL:
                            // The ten ID rows are not written after a failed general write; only
                            // the host is told of the failure.
                            CommunicationFailed();
                            break;
                        case LCRComm.LCRComm.LCR_WRITE_STATUS.LW_SUCCEED:
                            // Passing false writes the ID rows to the device but skips the
                            // configuration table update in SaveTaxCategoryData.
                            SaveTaxCategoryData(false);
                            UpdateStatus(
                               "Successfully wrote Tax Category fields to the LCR",
                               false, false, false);
                            break;
                        case LCRComm.LCRComm.LCR_WRITE_STATUS.LW_SUCCEED_WITH_ERRORS:
                            // Same as the success case: the ID rows are still written, and only
                            // the status text differs.
                            SaveTaxCategoryData(false);
                            UpdateStatus(
                               "Red fields show errors writing Tax Category fields to the LCR",
                               false, false, false);
                            break;
                        // Any other write status ends Save without a status message, leaving the
                        // "please wait" text shown.
                        default:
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
        /// This method enables the apply to LCR button.
        /// </summary>
        // blnEnable - The value to set the apply LCR button to.
        public void EnableApplyToLCR(bool blnEnable)
        {
            try
            {
                _log.Debug("START: EnableApplyToLCR");

                // Even when enabled, the button's click acts only while the button has focus.
                btnPOSTaxApplyToLCR.Enabled = blnEnable;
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

        #region Custom Methods

        /// <summary>
        /// This method retrieves all the fields values from the LCR into
        /// the display controls.
        /// </summary>
        /// <param name="ccnControls"></param>
        /// The control container to retrieve the data from the LCR for.
        /// <returns>
        /// True - Retrieved all field values from the LCR successfully.
        /// False - Failed to retrieve one or all of the field values from
        /// the LCR.
        /// </returns>
        public bool RetrieveDataFromLCR(Control.ControlCollection ccnControls)
        {
            try
            {
                _log.Debug("START: RetrieveDataFromLCR");

                // Returns before setting _blnRetrievingData, so the finally clears a flag that was
                // never set on this path.
                if (clsVariablesCS._clsLCRComm.IsConnected == false)
                {
                    return false;
                }

                // SelChange checks this flag; the finally clears it on every exit, including
                // exceptions.
                _blnRetrievingData = true;

                UpdateStatus(
                   "Retrieving Tax Category fields from the LCR, please wait...",
                   true, false, false);

                // READERROR still loads the rows and updates the configuration as SUCCESS does,
                // and only the status text differs. HASERRORS leaves both untouched.
                switch (clsVariablesCS._clsLCRComm.RetrieveDataFromLCR(ccnControls))
                {
                    case LCRComm.LCRComm.LCR_READ_STATUS.LR_FAIL:
                        // The failure path neither loads the rows nor updates POSTaxNumber or the
                        // configuration.
                        CommunicationFailed();
                        break;
                    case LCRComm.LCRComm.LCR_READ_STATUS.LR_SUCCEED:
                        // The rows are loaded from configuration lookups keyed by the combo text,
                        // after the comm read of the form's controls.
                        LoadTaxCategoryData();
                        UpdateStatus(
                           "Successfully retrieved Tax Category fields from the LCR",
                           false, false, false);

                        // Taken from the combo text after the read, so the configuration records
                        // the category shown.
                        clsVariables._clsConfiguration.POSTaxNumber
                            = Convert.ToInt32(cboPOSTaxTaxCategoryNumber.Text);

                        // UpdateConfiguration is called with false, after POSTaxNumber has been
                        // set from the combo.
                        clsVariables._clsConfiguration.UpdateConfiguration(
                            ccnControls, false);
                        break;
                    case LCRComm.LCRComm.LCR_READ_STATUS.LR_SUCCEED_WITH_ERRORS:
                        LoadTaxCategoryData();
                        UpdateStatus(
                           "Red fields show errors retrieving Tax Category fields from the LCR",
                           false, false, false);

                        clsVariables._clsConfiguration.POSTaxNumber
                            = Convert.ToInt32(cboPOSTaxTaxCategoryNumber.Text);

                        clsVariables._clsConfiguration.UpdateConfiguration(
                            ccnControls, false);
                        break;
                    default:
                        // Any other read status changes nothing and leaves the "please wait"
                        // status text shown.
                        break;
                }

                // Returns true once the read has run, whatever its status. It returns false only
                // when not connected or when an exception is thrown.
                return true;
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
                // The finally block still clears _blnRetrievingData after this return value is
                // chosen.
                return false;
            }
            finally
            {
                _blnRetrievingData = false;
                _log.Debug("END: RetrieveDataFromLCR");
            }
        }

        /// <summary>
        /// This method load the tax category data from the LCR for the defined
        /// tax category.
        /// </summary>
        public void LoadTaxCategoryData()
        {
            int intCounter = 0;
            uint usValue = 0;

            string strValue = "";

            TextBox txtControl = null;
            C1Combo cboControl = null;

            try
            {
                _log.Debug("START: LoadTaxCategoryData");

                // Rows run 0–9, and 65 + intCounter gives the row letter used in every lookup: row
                // 0 is 'A' and row 9 is 'J'.
                for (intCounter = 0; intCounter < 10; intCounter++)
                {
                    // Find with false searches only direct children. Indexing [0] throws if a row
                    // control is renamed or moved into a container, and the catch then stops
                    // loading the remaining rows.
                    cboControl = (C1Combo)Controls
                                              .Find(
                                                  "cboPOSTaxTaxCategoryIDType" +
                                                  intCounter.ToString(), false)[
                                                                           0];

                    // The category number comes from the combo text as shown (1–16), not from
                    // POSTaxNumber.
                    strValue = clsVariables._clsConfiguration
                                            .POSTaxCategoryIDFieldLookup(
                                                cboPOSTaxTaxCategoryNumber.Text,
                                                Convert.ToChar(65 + intCounter)
                                                       .ToString(),
                                                LCL.LCR_FIELDS.
                                                    taxcategoryidtaxtype, true);

                    if (strValue == "")
                    {
                        // The stored tax-on-tax value is reset to 0 here so a blank row does not
                        // keep a previous category's type.
                        usValue = 0;
                        cboControl.SelectedIndex = -1;
                    }
                    else
                    {
                        // Example: a lookup of "1" gives SelectedIndex 1 and stores 1, and "0"
                        // gives index 0 and stores 0.
                        usValue = Convert.ToUInt32(strValue);

                        // A device type above 2 shows as index 3, while SetTaxOnTax below still
                        // receives the raw value: 5 shows index 3 and stores 5. An empty lookup
                        // clears the selection and stores 0. A value that is not a non-negative
                        // number throws, and the catch leaves this row and the later rows
                        // unchanged.
                        if (usValue > 2)
                        {
                            cboControl.SelectedIndex = 3;
                        }
                        else
                        {
                            cboControl.SelectedIndex = (int)usValue;
                        }
                    }

                    // We will assume that 0-2 is normal and 3 is tax on tax.
                    clsVariablesCS._clsLCRComm.SetTaxOnTax(intCounter, usValue);

                    // The name and percent lookups pass false as the last argument where the type
                    // lookup passes true.
                    txtControl = (TextBox)Controls
                                              .Find(
                                                  "txtPOSTaxTaxCategoryIDName" +
                                                  intCounter.ToString(),
                                                  false)[0];
                    txtControl.Text = clsVariables._clsConfiguration
                                                  .POSTaxCategoryIDFieldLookup(
                                                      cboPOSTaxTaxCategoryNumber
                                                          .Text,
                                                      Convert.ToChar(65 +
                                                                     intCounter)
                                                             .ToString(),
                                                      LCL.LCR_FIELDS
                                                          .taxcategoryidname,
                                                      false);

                    // The percent lookup result is shown as text exactly as returned; it is not
                    // parsed or checked.
                    txtControl = (TextBox)Controls
                                              .Find(
                                                  "txtPOSTaxTaxCategoryIDTax" +
                                                  intCounter.ToString(), false)[0];
                    txtControl.Text = clsVariables._clsConfiguration
                                                  .POSTaxCategoryIDFieldLookup(
                                                      cboPOSTaxTaxCategoryNumber
                                                          .Text,
                                                      Convert.ToChar(65 +
                                                                     intCounter)
                                                             .ToString(),
                                                      LCL.LCR_FIELDS
                                                          .taxcategoryidtaxpercent,
                                                      false);
                }
            }
            catch (Exception ex)
            {
                // Rows already filled before the failure keep their new values, while later rows
                // keep whatever they showed before.
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: LoadTaxCategoryData");
            }
        }

        /// <summary>
        /// This method save the tax category data for the defined
        /// tax category.
        /// </summary>
        // blnSaveToDisk - Boolean value whether to save to configuration file.
        public void SaveTaxCategoryData(bool blnSaveToDisk)
        {
            int intCounter = 0;

            TextBox txtControl = null;
            C1Combo cboControl = null;

            try
            {
                _log.Debug("START: SaveTaxCategoryData");

                for (intCounter = 0; intCounter < 10; intCounter++)
                {
                    // The connection is checked once per row, so a row written while connected can
                    // be followed by rows skipped after a disconnect.
                    if (clsVariablesCS._clsLCRComm.IsConnected)
                    {
                        // Selects ID letter A–J for this row. The row's name, percent and type are
                        // written after it, so this call comes first.
                        clsVariablesCS._clsLCRComm.LCPSetField(
                            LCL.LCR_FIELDS.taxcategoryidnumber,
                            Convert.ToChar(65 + intCounter).ToString());

                        // The name is sent after the ID letter above, so the device applies it to
                        // that row.
                        txtControl =
                            (TextBox)
                            Controls.Find("txtPOSTaxTaxCategoryIDName" +
                                          intCounter.ToString(), false)[0];
                        clsVariablesCS._clsLCRComm.LCPSetField(
                            LCL.LCR_FIELDS.taxcategoryidname, txtControl.Text);

                        txtControl =
                            (TextBox)
                            Controls.Find("txtPOSTaxTaxCategoryIDTax" +
                                          intCounter.ToString(), false)[0];
                        // The percent text is sent unchanged; it is not validated before the
                        // write.
                        clsVariablesCS._clsLCRComm.LCPSetField(
                            LCL.LCR_FIELDS.taxcategoryidtaxpercent,
                            txtControl.Text);

                        cboControl =
                            (C1Combo)
                            Controls.Find("cboPOSTaxTaxCategoryIDType" +
                                          intCounter.ToString(), false)[0];

                        // Index 3 stands for any device type above 2. A stored value of exactly 3,
                        // which the type selection handler stores for index 3 and above, is
                        // written as type 0 and the combo is reset to 0. Any other stored value,
                        // such as 5 read from the device, is written back unchanged.
                        if (cboControl.SelectedIndex == 3)
                        {
                            // GetTaxOnTax returns the value last stored for this row by
                            // LoadTaxCategoryData or the type handler.
                            if (clsVariablesCS._clsLCRComm
                                              .GetTaxOnTax(intCounter) == 3)
                            {
                                // Resetting the combo to 0 here changes what the form shows as
                                // well as what is written.
                                cboControl.SelectedIndex = 0;
                                clsVariablesCS._clsLCRComm.LCPSetField(
                                    LCL.LCR_FIELDS.taxcategoryidtaxtype,
                                    cboControl.SelectedIndex.ToString());
                            }
                            else
                            {
                                clsVariablesCS._clsLCRComm.LCPSetField(
                                    LCL.LCR_FIELDS.taxcategoryidtaxtype,
                                    clsVariablesCS._clsLCRComm.GetTaxOnTax(
                                        intCounter).ToString());
                            }
                        }
                        else
                        {
                            // The selected index is written as the type. Example: index 2 is
                            // written as "2", and no selection gives "-1".
                            clsVariablesCS._clsLCRComm.LCPSetField(
                                LCL.LCR_FIELDS.taxcategoryidtaxtype,
                                cboControl.SelectedIndex.ToString());
                        }
                    }

                    // Save the configuration here.
                    if (blnSaveToDisk)
                    {
                        // The disk branch runs whether or not the device is connected, and is
                        // looked up again by name.
                        cboControl =
                            (C1Combo)
                            Controls.Find("cboPOSTaxTaxCategoryIDType" +
                                          intCounter.ToString(), false)[0];

                        // Only rows whose type shows index 3 reach the table here; names, rates
                        // and the other types are not saved by this method.
                        if (cboControl.SelectedIndex == 3)
                        {
                            // Matches the configuration row by the ID in the first '|' part of the
                            // combo's Tag, the row letter and the 1-based category number.
                            // Convert.ToChar(intCounter) + 65 is an int, so row 2 gives 'C'. Only the
                            // first match is updated, and with no match nothing is written.
                            DataRow[] drp
                                = clsVariables._clsConfiguration.Configuration
                                              .Tables["POSTAXID"].Select(
                                                  @"ID = '" +
                                                  cboControl.Tag.ToString()
                                                            .Split('|')[0] +
                                                  @"' AND Group = '" +
                                                  Convert.ToChar(
                                                      Convert.ToChar(intCounter) +
                                                      65) +
                                                  @"' AND MasterGroup = '" +
                                                  clsVariables._clsConfiguration
                                                              .POSTaxNumber +
                                                  "'");

                            // Example: Tag "12|x", row 2 and POSTaxNumber 5 select ID = '12' AND
                            // Group = 'C' AND MasterGroup = '5'.
                            if (drp.Length > 0)
                            {
                                // Stores the tax-on-tax value held in the comm object, which after
                                // the connected branch above may differ from what the combo shows.
                                drp[0]["Value"] = clsVariablesCS._clsLCRComm
                                                                .GetTaxOnTax(
                                                                    intCounter);
                            }
                        }
                    }
                }
            }
            catch (Exception ex)
            {
                // Rows after a failing row are neither written to the device nor saved to the
                // table.
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: SaveTaxCategoryData");
            }
        }

        /// <summary>
        /// This method clears a control collection fields and sets them to null.
        /// </summary>
        /// <param name="ccnWalk">The control collection to remove.</param>
        public void ClearFields(Control.ControlCollection ccnWalk)
        {
            try
            {
                // The comm object's ClearFields empties the values; this method adds only the
                // button resets after it.
                _log.Debug("START: ClearFields");

                // Perform the clearing on the controls.
                clsVariablesCS._clsLCRComm.ClearFields(ccnWalk);

                // After a clear, all ten buttons are disabled. One is enabled again only when its
                // type changes to index 3 or higher.
                btnPOSTaxOnTaxA.Enabled = false;
                btnPOSTaxOnTaxB.Enabled = false;
                btnPOSTaxOnTaxC.Enabled = false;
                btnPOSTaxOnTaxD.Enabled = false;
                btnPOSTaxOnTaxE.Enabled = false;
                btnPOSTaxOnTaxF.Enabled = false;
                btnPOSTaxOnTaxG.Enabled = false;
                btnPOSTaxOnTaxH.Enabled = false;
                btnPOSTaxOnTaxI.Enabled = false;
                btnPOSTaxOnTaxJ.Enabled = false;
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

        #region Designer generated code

        /// <summary>
        ///   Required designer variable.
        /// </summary>
        private System.ComponentModel.IContainer components = null;

        /// <summary>
        ///   Clean up any resources being used.
        /// </summary>
        // baseParameter0 - disposing
        protected override void Dispose(bool disposing)
        {
            // disposing is true when called from Dispose(), so the designer's components,
            // including the tooltip, are released only then.
            if (disposing)
            {
                if (components != null)
                {
                    components.Dispose();
                }
            }
            // The base call always runs, whether or not disposing is true, so the control's own
            // handle and children are released.
            base.Dispose(disposing);
        }

        #region Component Designer generated code

        /// <summary>
        ///   Required method for Designer support - do not modify
        ///   the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponent()
        {
            components = new System.ComponentModel.Container();
            System.ComponentModel.ComponentResourceManager resources =
                new System.ComponentModel.ComponentResourceManager(
                typeof(uclPOSTax));
            this.txtPOSTaxTaxCategoryName = new System.Windows.Forms.TextBox();
            this.lblPOSTaxTaxCategoryName = new System.Windows.Forms.Label();
            this.lblPOSTaxTaxCategoryNumber = new System.Windows.Forms.Label();
            this.btnPOSTaxCancel = new System.Windows.Forms.Button();
            this.cboPOSTaxTaxCategoryNumber = new C1.Win.C1List.C1Combo();
            this.btnPOSTaxApplyToLCR = new System.Windows.Forms.Button();
            this.txtPOSTaxTaxCategoryIDTax2 = new System.Windows.Forms.TextBox();
            this.txtPOSTaxTaxCategoryIDTax1 = new System.Windows.Forms.TextBox();
            this.txtPOSTaxTaxCategoryIDName2 = new System.Windows.Forms.TextBox();
            this.txtPOSTaxTaxCategoryIDName1 = new System.Windows.Forms.TextBox();
            this.lblInterval2 = new System.Windows.Forms.Label();
            this.lblInterval1 = new System.Windows.Forms.Label();
            this.lblInterval0 = new System.Windows.Forms.Label();
            this.txtPOSTaxTaxCategoryIDName0 = new System.Windows.Forms.TextBox();
            this.txtPOSTaxTaxCategoryIDTax0 = new System.Windows.Forms.TextBox();
            this.lblName = new System.Windows.Forms.Label();
            this.lblTax = new System.Windows.Forms.Label();
            this.lblType = new System.Windows.Forms.Label();
            this.lblID = new System.Windows.Forms.Label();
            this.txtPOSTaxTaxCategoryIDTax5 = new System.Windows.Forms.TextBox();
            this.txtPOSTaxTaxCategoryIDTax4 = new System.Windows.Forms.TextBox();
            this.txtPOSTaxTaxCategoryIDName5 = new System.Windows.Forms.TextBox();
            this.txtPOSTaxTaxCategoryIDName4 = new System.Windows.Forms.TextBox();
            this.lblInterval5 = new System.Windows.Forms.Label();
            this.lblInterval4 = new System.Windows.Forms.Label();
            this.lblInterval3 = new System.Windows.Forms.Label();
            this.txtPOSTaxTaxCategoryIDName3 = new System.Windows.Forms.TextBox();
            this.txtPOSTaxTaxCategoryIDTax3 = new System.Windows.Forms.TextBox();
            this.txtPOSTaxTaxCategoryIDTax8 = new System.Windows.Forms.TextBox();
            this.txtPOSTaxTaxCategoryIDTax7 = new System.Windows.Forms.TextBox();
            this.txtPOSTaxTaxCategoryIDName8 = new System.Windows.Forms.TextBox();
            this.txtPOSTaxTaxCategoryIDName7 = new System.Windows.Forms.TextBox();
            this.lblInterval8 = new System.Windows.Forms.Label();
            this.lblInterval7 = new System.Windows.Forms.Label();
            this.lblInterval6 = new System.Windows.Forms.Label();
            this.txtPOSTaxTaxCategoryIDName6 = new System.Windows.Forms.TextBox();
            this.txtPOSTaxTaxCategoryIDTax6 = new System.Windows.Forms.TextBox();
            this.lblInterval9 = new System.Windows.Forms.Label();
            this.txtPOSTaxTaxCategoryIDName9 = new System.Windows.Forms.TextBox();
            this.txtPOSTaxTaxCategoryIDTax9 = new System.Windows.Forms.TextBox();
            this.btnPOSTaxOnTaxA = new System.Windows.Forms.Button();
            this.btnPOSTaxOnTaxE = new System.Windows.Forms.Button();
            this.btnPOSTaxOnTaxF = new System.Windows.Forms.Button();
            this.btnPOSTaxOnTaxG = new System.Windows.Forms.Button();
            this.btnPOSTaxOnTaxH = new System.Windows.Forms.Button();
            this.btnPOSTaxOnTaxI = new System.Windows.Forms.Button();
            this.btnPOSTaxOnTaxJ = new System.Windows.Forms.Button();
            this.btnPOSTaxOnTaxD = new System.Windows.Forms.Button();
            this.btnPOSTaxOnTaxC = new System.Windows.Forms.Button();
            this.btnPOSTaxOnTaxB = new System.Windows.Forms.Button();
            this.ttpPOSTax = new System.Windows.Forms.ToolTip(this.components);
            this.cboPOSTaxTaxCategoryIDType9 = new C1.Win.C1List.C1Combo();
            this.cboPOSTaxTaxCategoryIDType6 = new C1.Win.C1List.C1Combo();
            this.cboPOSTaxTaxCategoryIDType7 = new C1.Win.C1List.C1Combo();
            this.cboPOSTaxTaxCategoryIDType8 = new C1.Win.C1List.C1Combo();
            this.cboPOSTaxTaxCategoryIDType3 = new C1.Win.C1List.C1Combo();
            this.cboPOSTaxTaxCategoryIDType4 = new C1.Win.C1List.C1Combo();
            this.cboPOSTaxTaxCategoryIDType5 = new C1.Win.C1List.C1Combo();
            this.cboPOSTaxTaxCategoryIDType0 = new C1.Win.C1List.C1Combo();
            this.cboPOSTaxTaxCategoryIDType1 = new C1.Win.C1List.C1Combo();
            this.cboPOSTaxTaxCategoryIDType2 = new C1.Win.C1List.C1Combo();
            ((System.ComponentModel.ISupportInitialize)(this.cboPOSTaxTaxCategoryNumber)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboPOSTaxTaxCategoryIDType9)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboPOSTaxTaxCategoryIDType6)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboPOSTaxTaxCategoryIDType7)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboPOSTaxTaxCategoryIDType8)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboPOSTaxTaxCategoryIDType3)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboPOSTaxTaxCategoryIDType4)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboPOSTaxTaxCategoryIDType5)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboPOSTaxTaxCategoryIDType0)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboPOSTaxTaxCategoryIDType1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboPOSTaxTaxCategoryIDType2)).BeginInit();
            this.SuspendLayout();
            // 
            // txtPOSTaxTaxCategoryName
            // 
            this.txtPOSTaxTaxCategoryName.AccessibleName = "Tax Category Name";
            this.txtPOSTaxTaxCategoryName.Font = new System.Drawing.Font("Courier New", 8.25F);
            this.txtPOSTaxTaxCategoryName.Location = new System.Drawing.Point(308, 43);
            this.txtPOSTaxTaxCategoryName.Name = "txtPOSTaxTaxCategoryName";
            this.txtPOSTaxTaxCategoryName.Size = new System.Drawing.Size(191, 20);
            this.txtPOSTaxTaxCategoryName.TabIndex = 1;            
            // 
            // lblPOSTaxTaxCategoryName
            // 
            this.lblPOSTaxTaxCategoryName.AutoSize = true;
            this.lblPOSTaxTaxCategoryName.Location = new System.Drawing.Point(202, 46);
            this.lblPOSTaxTaxCategoryName.Name = "lblPOSTaxTaxCategoryName";
            this.lblPOSTaxTaxCategoryName.Size = new System.Drawing.Size(104, 13);
            this.lblPOSTaxTaxCategoryName.TabIndex = 22;
            this.lblPOSTaxTaxCategoryName.Text = "Tax Category Name:";
            // 
            // lblPOSTaxTaxCategoryNumber
            // 
            this.lblPOSTaxTaxCategoryNumber.AutoSize = true;
            this.lblPOSTaxTaxCategoryNumber.Location = new System.Drawing.Point(193, 19);
            this.lblPOSTaxTaxCategoryNumber.Name = "lblPOSTaxTaxCategoryNumber";
            this.lblPOSTaxTaxCategoryNumber.Size = new System.Drawing.Size(113, 13);
            this.lblPOSTaxTaxCategoryNumber.TabIndex = 19;
            this.lblPOSTaxTaxCategoryNumber.Text = "Tax Category Number:";
            // 
            // btnPOSTaxCancel
            // 
            this.btnPOSTaxCancel.Location = new System.Drawing.Point(592, 417);
            this.btnPOSTaxCancel.Name = "btnPOSTaxCancel";
            this.btnPOSTaxCancel.Size = new System.Drawing.Size(84, 23);
            this.btnPOSTaxCancel.TabIndex = 42;
            this.btnPOSTaxCancel.Text = "Restore";
            this.btnPOSTaxCancel.UseVisualStyleBackColor = true;
            this.btnPOSTaxCancel.Click += new System.EventHandler(this.btnPOSTaxCancel_Click);
            // 
            // cboPOSTaxTaxCategoryNumber
            // 
            this.cboPOSTaxTaxCategoryNumber.AccessibleName = "Tax Category Number";
            this.cboPOSTaxTaxCategoryNumber.AddItemSeparator = ';';
            this.cboPOSTaxTaxCategoryNumber.AlternatingRows = true;
            this.cboPOSTaxTaxCategoryNumber.AutoSize = false;
            this.cboPOSTaxTaxCategoryNumber.Caption = "";
            this.cboPOSTaxTaxCategoryNumber.CaptionHeight = 17;
            this.cboPOSTaxTaxCategoryNumber.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboPOSTaxTaxCategoryNumber.ColumnCaptionHeight = 17;
            this.cboPOSTaxTaxCategoryNumber.ColumnFooterHeight = 17;
            this.cboPOSTaxTaxCategoryNumber.ColumnHeaders = false;
            this.cboPOSTaxTaxCategoryNumber.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboPOSTaxTaxCategoryNumber.ContentHeight = 15;
            this.cboPOSTaxTaxCategoryNumber.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboPOSTaxTaxCategoryNumber.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboPOSTaxTaxCategoryNumber.DefColWidth = 20;
            this.cboPOSTaxTaxCategoryNumber.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboPOSTaxTaxCategoryNumber.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            this.cboPOSTaxTaxCategoryNumber.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboPOSTaxTaxCategoryNumber.EditorHeight = 15;
            this.cboPOSTaxTaxCategoryNumber.Font = new System.Drawing.Font("Courier New", 8.25F);
            this.cboPOSTaxTaxCategoryNumber.Images.Add(((System.Drawing.Image)(resources.GetObject("cboPOSTaxTaxCategoryNumber.Images"))));
            this.cboPOSTaxTaxCategoryNumber.ItemHeight = 15;
            this.cboPOSTaxTaxCategoryNumber.Location = new System.Drawing.Point(308, 15);
            this.cboPOSTaxTaxCategoryNumber.MatchEntryTimeout = ((long)(2000));
            this.cboPOSTaxTaxCategoryNumber.MaxDropDownItems = ((short)(10));
            this.cboPOSTaxTaxCategoryNumber.MaxLength = 32767;
            this.cboPOSTaxTaxCategoryNumber.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboPOSTaxTaxCategoryNumber.Name = "cboPOSTaxTaxCategoryNumber";
            this.cboPOSTaxTaxCategoryNumber.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboPOSTaxTaxCategoryNumber.Size = new System.Drawing.Size(47, 21);
            this.cboPOSTaxTaxCategoryNumber.TabIndex = 0;
            this.cboPOSTaxTaxCategoryNumber.SelChange += new System.ComponentModel.CancelEventHandler(this.cboPOSTaxTaxCategoryNumber_SelChange);
            this.cboPOSTaxTaxCategoryNumber.BeforeOpen += new System.ComponentModel.CancelEventHandler(this.cboPOSTaxTaxCategoryNumber_BeforeOpen);
            this.cboPOSTaxTaxCategoryNumber.PropBag = resources.GetString("cboPOSTaxTaxCategoryNumber.PropBag");
            // 
            // btnPOSTaxApplyToLCR
            // 
            this.btnPOSTaxApplyToLCR.Location = new System.Drawing.Point(682, 417);
            this.btnPOSTaxApplyToLCR.Name = "btnPOSTaxApplyToLCR";
            this.btnPOSTaxApplyToLCR.Size = new System.Drawing.Size(84, 23);
            this.btnPOSTaxApplyToLCR.TabIndex = 43;
            this.btnPOSTaxApplyToLCR.Text = "Apply To LCR";
            this.ttpPOSTax.SetToolTip(this.btnPOSTaxApplyToLCR, "Save field values on this window to LCR");
            this.btnPOSTaxApplyToLCR.UseVisualStyleBackColor = true;
            this.btnPOSTaxApplyToLCR.Click += new System.EventHandler(this.btnPOSTaxApplyToLCR_Click);
            // 
            // txtPOSTaxTaxCategoryIDTax2
            // 
            this.txtPOSTaxTaxCategoryIDTax2.AccessibleName = "Tax";
            this.txtPOSTaxTaxCategoryIDTax2.Font = new System.Drawing.Font("Courier New", 8.25F);
            this.txtPOSTaxTaxCategoryIDTax2.Location = new System.Drawing.Point(421, 153);
            this.txtPOSTaxTaxCategoryIDTax2.Name = "txtPOSTaxTaxCategoryIDTax2";
            this.txtPOSTaxTaxCategoryIDTax2.Size = new System.Drawing.Size(99, 20);
            this.txtPOSTaxTaxCategoryIDTax2.TabIndex = 12;
            // 
            // txtPOSTaxTaxCategoryIDTax1
            // 
            this.txtPOSTaxTaxCategoryIDTax1.AccessibleName = "Tax";
            this.txtPOSTaxTaxCategoryIDTax1.Font = new System.Drawing.Font("Courier New", 8.25F);
            this.txtPOSTaxTaxCategoryIDTax1.Location = new System.Drawing.Point(421, 125);
            this.txtPOSTaxTaxCategoryIDTax1.Name = "txtPOSTaxTaxCategoryIDTax1";
            this.txtPOSTaxTaxCategoryIDTax1.Size = new System.Drawing.Size(99, 20);
            this.txtPOSTaxTaxCategoryIDTax1.TabIndex = 8;
            // 
            // txtPOSTaxTaxCategoryIDName2
            // 
            this.txtPOSTaxTaxCategoryIDName2.AccessibleName = "Name";
            this.txtPOSTaxTaxCategoryIDName2.Font = new System.Drawing.Font("Courier New", 8.25F);
            this.txtPOSTaxTaxCategoryIDName2.Location = new System.Drawing.Point(307, 153);
            this.txtPOSTaxTaxCategoryIDName2.Name = "txtPOSTaxTaxCategoryIDName2";
            this.txtPOSTaxTaxCategoryIDName2.Size = new System.Drawing.Size(104, 20);
            this.txtPOSTaxTaxCategoryIDName2.TabIndex = 11;
            // 
            // txtPOSTaxTaxCategoryIDName1
            // 
            this.txtPOSTaxTaxCategoryIDName1.AccessibleName = "Name";
            this.txtPOSTaxTaxCategoryIDName1.Font = new System.Drawing.Font("Courier New", 8.25F);
            this.txtPOSTaxTaxCategoryIDName1.Location = new System.Drawing.Point(307, 125);
            this.txtPOSTaxTaxCategoryIDName1.Name = "txtPOSTaxTaxCategoryIDName1";
            this.txtPOSTaxTaxCategoryIDName1.Size = new System.Drawing.Size(104, 20);
            this.txtPOSTaxTaxCategoryIDName1.TabIndex = 7;
            // 
            // lblInterval2
            // 
            this.lblInterval2.AutoSize = true;
            this.lblInterval2.Location = new System.Drawing.Point(169, 154);
            this.lblInterval2.Name = "lblInterval2";
            this.lblInterval2.Size = new System.Drawing.Size(14, 13);
            this.lblInterval2.TabIndex = 82;
            this.lblInterval2.Text = "C";
            // 
            // lblInterval1
            // 
            this.lblInterval1.AutoSize = true;
            this.lblInterval1.Location = new System.Drawing.Point(169, 127);
            this.lblInterval1.Name = "lblInterval1";
            this.lblInterval1.Size = new System.Drawing.Size(14, 13);
            this.lblInterval1.TabIndex = 81;
            this.lblInterval1.Text = "B";
            // 
            // lblInterval0
            // 
            this.lblInterval0.AutoSize = true;
            this.lblInterval0.Location = new System.Drawing.Point(169, 100);
            this.lblInterval0.Name = "lblInterval0";
            this.lblInterval0.Size = new System.Drawing.Size(14, 13);
            this.lblInterval0.TabIndex = 80;
            this.lblInterval0.Text = "A";
            // 
            // txtPOSTaxTaxCategoryIDName0
            // 
            this.txtPOSTaxTaxCategoryIDName0.AccessibleName = "Name";
            this.txtPOSTaxTaxCategoryIDName0.Font = new System.Drawing.Font("Courier New", 8.25F);
            this.txtPOSTaxTaxCategoryIDName0.Location = new System.Drawing.Point(307, 97);
            this.txtPOSTaxTaxCategoryIDName0.Name = "txtPOSTaxTaxCategoryIDName0";
            this.txtPOSTaxTaxCategoryIDName0.Size = new System.Drawing.Size(104, 20);
            this.txtPOSTaxTaxCategoryIDName0.TabIndex = 3;
            // 
            // txtPOSTaxTaxCategoryIDTax0
            // 
            this.txtPOSTaxTaxCategoryIDTax0.AccessibleName = "Tax";
            this.txtPOSTaxTaxCategoryIDTax0.Font = new System.Drawing.Font("Courier New", 8.25F);
            this.txtPOSTaxTaxCategoryIDTax0.Location = new System.Drawing.Point(421, 97);
            this.txtPOSTaxTaxCategoryIDTax0.Name = "txtPOSTaxTaxCategoryIDTax0";
            this.txtPOSTaxTaxCategoryIDTax0.Size = new System.Drawing.Size(99, 20);
            this.txtPOSTaxTaxCategoryIDTax0.TabIndex = 4;
            // 
            // lblName
            // 
            this.lblName.AutoSize = true;
            this.lblName.Location = new System.Drawing.Point(339, 78);
            this.lblName.Name = "lblName";
            this.lblName.Size = new System.Drawing.Size(38, 13);
            this.lblName.TabIndex = 79;
            this.lblName.Text = "Name:";
            // 
            // lblTax
            // 
            this.lblTax.AutoSize = true;
            this.lblTax.Location = new System.Drawing.Point(428, 78);
            this.lblTax.Name = "lblTax";
            this.lblTax.Size = new System.Drawing.Size(28, 13);
            this.lblTax.TabIndex = 78;
            this.lblTax.Text = "Tax:";
            // 
            // lblType
            // 
            this.lblType.AutoSize = true;
            this.lblType.Location = new System.Drawing.Point(236, 78);
            this.lblType.Name = "lblType";
            this.lblType.Size = new System.Drawing.Size(34, 13);
            this.lblType.TabIndex = 77;
            this.lblType.Text = "Type:";
            // 
            // lblID
            // 
            this.lblID.AutoSize = true;
            this.lblID.Location = new System.Drawing.Point(168, 78);
            this.lblID.Name = "lblID";
            this.lblID.Size = new System.Drawing.Size(18, 13);
            this.lblID.TabIndex = 76;
            this.lblID.Text = "ID";
            // 
            // txtPOSTaxTaxCategoryIDTax5
            // 
            this.txtPOSTaxTaxCategoryIDTax5.AccessibleName = "Tax";
            this.txtPOSTaxTaxCategoryIDTax5.Font = new System.Drawing.Font("Courier New", 8.25F);
            this.txtPOSTaxTaxCategoryIDTax5.Location = new System.Drawing.Point(421, 235);
            this.txtPOSTaxTaxCategoryIDTax5.Name = "txtPOSTaxTaxCategoryIDTax5";
            this.txtPOSTaxTaxCategoryIDTax5.Size = new System.Drawing.Size(99, 20);
            this.txtPOSTaxTaxCategoryIDTax5.TabIndex = 24;
            // 
            // txtPOSTaxTaxCategoryIDTax4
            // 
            this.txtPOSTaxTaxCategoryIDTax4.AccessibleName = "Tax";
            this.txtPOSTaxTaxCategoryIDTax4.Font = new System.Drawing.Font("Courier New", 8.25F);
            this.txtPOSTaxTaxCategoryIDTax4.Location = new System.Drawing.Point(421, 207);
            this.txtPOSTaxTaxCategoryIDTax4.Name = "txtPOSTaxTaxCategoryIDTax4";
            this.txtPOSTaxTaxCategoryIDTax4.Size = new System.Drawing.Size(99, 20);
            this.txtPOSTaxTaxCategoryIDTax4.TabIndex = 20;
            // 
            // txtPOSTaxTaxCategoryIDName5
            // 
            this.txtPOSTaxTaxCategoryIDName5.AccessibleName = "Name";
            this.txtPOSTaxTaxCategoryIDName5.Font = new System.Drawing.Font("Courier New", 8.25F);
            this.txtPOSTaxTaxCategoryIDName5.Location = new System.Drawing.Point(307, 235);
            this.txtPOSTaxTaxCategoryIDName5.Name = "txtPOSTaxTaxCategoryIDName5";
            this.txtPOSTaxTaxCategoryIDName5.Size = new System.Drawing.Size(104, 20);
            this.txtPOSTaxTaxCategoryIDName5.TabIndex = 23;
            // 
            // txtPOSTaxTaxCategoryIDName4
            // 
            this.txtPOSTaxTaxCategoryIDName4.AccessibleName = "Name";
            this.txtPOSTaxTaxCategoryIDName4.Font = new System.Drawing.Font("Courier New", 8.25F);
            this.txtPOSTaxTaxCategoryIDName4.Location = new System.Drawing.Point(307, 207);
            this.txtPOSTaxTaxCategoryIDName4.Name = "txtPOSTaxTaxCategoryIDName4";
            this.txtPOSTaxTaxCategoryIDName4.Size = new System.Drawing.Size(104, 20);
            this.txtPOSTaxTaxCategoryIDName4.TabIndex = 19;
            // 
            // lblInterval5
            // 
            this.lblInterval5.AutoSize = true;
            this.lblInterval5.Location = new System.Drawing.Point(169, 236);
            this.lblInterval5.Name = "lblInterval5";
            this.lblInterval5.Size = new System.Drawing.Size(13, 13);
            this.lblInterval5.TabIndex = 96;
            this.lblInterval5.Text = "F";
            // 
            // lblInterval4
            // 
            this.lblInterval4.AutoSize = true;
            this.lblInterval4.Location = new System.Drawing.Point(169, 209);
            this.lblInterval4.Name = "lblInterval4";
            this.lblInterval4.Size = new System.Drawing.Size(14, 13);
            this.lblInterval4.TabIndex = 95;
            this.lblInterval4.Text = "E";
            // 
            // lblInterval3
            // 
            this.lblInterval3.AutoSize = true;
            this.lblInterval3.Location = new System.Drawing.Point(169, 182);
            this.lblInterval3.Name = "lblInterval3";
            this.lblInterval3.Size = new System.Drawing.Size(15, 13);
            this.lblInterval3.TabIndex = 94;
            this.lblInterval3.Text = "D";
            // 
            // txtPOSTaxTaxCategoryIDName3
            // 
            this.txtPOSTaxTaxCategoryIDName3.AccessibleName = "Name";
            this.txtPOSTaxTaxCategoryIDName3.Font = new System.Drawing.Font("Courier New", 8.25F);
            this.txtPOSTaxTaxCategoryIDName3.Location = new System.Drawing.Point(307, 179);
            this.txtPOSTaxTaxCategoryIDName3.Name = "txtPOSTaxTaxCategoryIDName3";
            this.txtPOSTaxTaxCategoryIDName3.Size = new System.Drawing.Size(104, 20);
            this.txtPOSTaxTaxCategoryIDName3.TabIndex = 15;
            // 
            // txtPOSTaxTaxCategoryIDTax3
            // 
            this.txtPOSTaxTaxCategoryIDTax3.AccessibleName = "Tax";
            this.txtPOSTaxTaxCategoryIDTax3.Font = new System.Drawing.Font("Courier New", 8.25F);
            this.txtPOSTaxTaxCategoryIDTax3.Location = new System.Drawing.Point(421, 179);
            this.txtPOSTaxTaxCategoryIDTax3.Name = "txtPOSTaxTaxCategoryIDTax3";
            this.txtPOSTaxTaxCategoryIDTax3.Size = new System.Drawing.Size(99, 20);
            this.txtPOSTaxTaxCategoryIDTax3.TabIndex = 16;
            // 
            // txtPOSTaxTaxCategoryIDTax8
            // 
            this.txtPOSTaxTaxCategoryIDTax8.AccessibleName = "Tax";
            this.txtPOSTaxTaxCategoryIDTax8.Font = new System.Drawing.Font("Courier New", 8.25F);
            this.txtPOSTaxTaxCategoryIDTax8.Location = new System.Drawing.Point(421, 317);
            this.txtPOSTaxTaxCategoryIDTax8.Name = "txtPOSTaxTaxCategoryIDTax8";
            this.txtPOSTaxTaxCategoryIDTax8.Size = new System.Drawing.Size(99, 20);
            this.txtPOSTaxTaxCategoryIDTax8.TabIndex = 36;
            // 
            // txtPOSTaxTaxCategoryIDTax7
            // 
            this.txtPOSTaxTaxCategoryIDTax7.AccessibleName = "Tax";
            this.txtPOSTaxTaxCategoryIDTax7.Font = new System.Drawing.Font("Courier New", 8.25F);
            this.txtPOSTaxTaxCategoryIDTax7.Location = new System.Drawing.Point(421, 289);
            this.txtPOSTaxTaxCategoryIDTax7.Name = "txtPOSTaxTaxCategoryIDTax7";
            this.txtPOSTaxTaxCategoryIDTax7.Size = new System.Drawing.Size(99, 20);
            this.txtPOSTaxTaxCategoryIDTax7.TabIndex = 32;
            // 
            // txtPOSTaxTaxCategoryIDName8
            // 
            this.txtPOSTaxTaxCategoryIDName8.AccessibleName = "Name";
            this.txtPOSTaxTaxCategoryIDName8.Font = new System.Drawing.Font("Courier New", 8.25F);
            this.txtPOSTaxTaxCategoryIDName8.Location = new System.Drawing.Point(307, 317);
            this.txtPOSTaxTaxCategoryIDName8.Name = "txtPOSTaxTaxCategoryIDName8";
            this.txtPOSTaxTaxCategoryIDName8.Size = new System.Drawing.Size(104, 20);
            this.txtPOSTaxTaxCategoryIDName8.TabIndex = 35;
            // 
            // txtPOSTaxTaxCategoryIDName7
            // 
            this.txtPOSTaxTaxCategoryIDName7.AccessibleName = "Name";
            this.txtPOSTaxTaxCategoryIDName7.Font = new System.Drawing.Font("Courier New", 8.25F);
            this.txtPOSTaxTaxCategoryIDName7.Location = new System.Drawing.Point(307, 289);
            this.txtPOSTaxTaxCategoryIDName7.Name = "txtPOSTaxTaxCategoryIDName7";
            this.txtPOSTaxTaxCategoryIDName7.Size = new System.Drawing.Size(104, 20);
            this.txtPOSTaxTaxCategoryIDName7.TabIndex = 31;
            // 
            // lblInterval8
            // 
            this.lblInterval8.AutoSize = true;
            this.lblInterval8.Location = new System.Drawing.Point(169, 318);
            this.lblInterval8.Name = "lblInterval8";
            this.lblInterval8.Size = new System.Drawing.Size(10, 13);
            this.lblInterval8.TabIndex = 108;
            this.lblInterval8.Text = "I";
            // 
            // lblInterval7
            // 
            this.lblInterval7.AutoSize = true;
            this.lblInterval7.Location = new System.Drawing.Point(169, 291);
            this.lblInterval7.Name = "lblInterval7";
            this.lblInterval7.Size = new System.Drawing.Size(15, 13);
            this.lblInterval7.TabIndex = 107;
            this.lblInterval7.Text = "H";
            // 
            // lblInterval6
            // 
            this.lblInterval6.AutoSize = true;
            this.lblInterval6.Location = new System.Drawing.Point(169, 264);
            this.lblInterval6.Name = "lblInterval6";
            this.lblInterval6.Size = new System.Drawing.Size(15, 13);
            this.lblInterval6.TabIndex = 106;
            this.lblInterval6.Text = "G";
            // 
            // txtPOSTaxTaxCategoryIDName6
            // 
            this.txtPOSTaxTaxCategoryIDName6.AccessibleName = "Name";
            this.txtPOSTaxTaxCategoryIDName6.Font = new System.Drawing.Font("Courier New", 8.25F);
            this.txtPOSTaxTaxCategoryIDName6.Location = new System.Drawing.Point(307, 261);
            this.txtPOSTaxTaxCategoryIDName6.Name = "txtPOSTaxTaxCategoryIDName6";
            this.txtPOSTaxTaxCategoryIDName6.Size = new System.Drawing.Size(104, 20);
            this.txtPOSTaxTaxCategoryIDName6.TabIndex = 27;
            // 
            // txtPOSTaxTaxCategoryIDTax6
            // 
            this.txtPOSTaxTaxCategoryIDTax6.AccessibleName = "Tax";
            this.txtPOSTaxTaxCategoryIDTax6.Font = new System.Drawing.Font("Courier New", 8.25F);
            this.txtPOSTaxTaxCategoryIDTax6.Location = new System.Drawing.Point(421, 261);
            this.txtPOSTaxTaxCategoryIDTax6.Name = "txtPOSTaxTaxCategoryIDTax6";
            this.txtPOSTaxTaxCategoryIDTax6.Size = new System.Drawing.Size(99, 20);
            this.txtPOSTaxTaxCategoryIDTax6.TabIndex = 28;
            // 
            // lblInterval9
            // 
            this.lblInterval9.AutoSize = true;
            this.lblInterval9.Location = new System.Drawing.Point(169, 346);
            this.lblInterval9.Name = "lblInterval9";
            this.lblInterval9.Size = new System.Drawing.Size(12, 13);
            this.lblInterval9.TabIndex = 118;
            this.lblInterval9.Text = "J";
            // 
            // txtPOSTaxTaxCategoryIDName9
            // 
            this.txtPOSTaxTaxCategoryIDName9.AccessibleName = "Name";
            this.txtPOSTaxTaxCategoryIDName9.Font = new System.Drawing.Font("Courier New", 8.25F);
            this.txtPOSTaxTaxCategoryIDName9.Location = new System.Drawing.Point(307, 343);
            this.txtPOSTaxTaxCategoryIDName9.Name = "txtPOSTaxTaxCategoryIDName9";
            this.txtPOSTaxTaxCategoryIDName9.Size = new System.Drawing.Size(104, 20);
            this.txtPOSTaxTaxCategoryIDName9.TabIndex = 39;
            // 
            // txtPOSTaxTaxCategoryIDTax9
            // 
            this.txtPOSTaxTaxCategoryIDTax9.AccessibleName = "Tax";
            this.txtPOSTaxTaxCategoryIDTax9.Font = new System.Drawing.Font("Courier New", 8.25F);
            this.txtPOSTaxTaxCategoryIDTax9.Location = new System.Drawing.Point(421, 343);
            this.txtPOSTaxTaxCategoryIDTax9.Name = "txtPOSTaxTaxCategoryIDTax9";
            this.txtPOSTaxTaxCategoryIDTax9.Size = new System.Drawing.Size(99, 20);
            this.txtPOSTaxTaxCategoryIDTax9.TabIndex = 40;
            // 
            // btnPOSTaxOnTaxA
            // 
            this.btnPOSTaxOnTaxA.Enabled = false;
            this.btnPOSTaxOnTaxA.Location = new System.Drawing.Point(526, 96);
            this.btnPOSTaxOnTaxA.Name = "btnPOSTaxOnTaxA";
            this.btnPOSTaxOnTaxA.Size = new System.Drawing.Size(75, 23);
            this.btnPOSTaxOnTaxA.TabIndex = 5;
            this.btnPOSTaxOnTaxA.Text = "TaxOnTax...";
            this.btnPOSTaxOnTaxA.UseVisualStyleBackColor = true;
            this.btnPOSTaxOnTaxA.Click += new System.EventHandler(this.btnPOSTaxOnTax_Click);
            // 
            // btnPOSTaxOnTaxE
            // 
            this.btnPOSTaxOnTaxE.Enabled = false;
            this.btnPOSTaxOnTaxE.Location = new System.Drawing.Point(526, 206);
            this.btnPOSTaxOnTaxE.Name = "btnPOSTaxOnTaxE";
            this.btnPOSTaxOnTaxE.Size = new System.Drawing.Size(75, 23);
            this.btnPOSTaxOnTaxE.TabIndex = 21;
            this.btnPOSTaxOnTaxE.Text = "TaxOnTax...";
            this.btnPOSTaxOnTaxE.UseVisualStyleBackColor = true;
            this.btnPOSTaxOnTaxE.Click += new System.EventHandler(this.btnPOSTaxOnTax_Click);
            // 
            // btnPOSTaxOnTaxF
            // 
            this.btnPOSTaxOnTaxF.Enabled = false;
            this.btnPOSTaxOnTaxF.Location = new System.Drawing.Point(526, 234);
            this.btnPOSTaxOnTaxF.Name = "btnPOSTaxOnTaxF";
            this.btnPOSTaxOnTaxF.Size = new System.Drawing.Size(75, 23);
            this.btnPOSTaxOnTaxF.TabIndex = 25;
            this.btnPOSTaxOnTaxF.Text = "TaxOnTax...";
            this.btnPOSTaxOnTaxF.UseVisualStyleBackColor = true;
            this.btnPOSTaxOnTaxF.Click += new System.EventHandler(this.btnPOSTaxOnTax_Click);
            // 
            // btnPOSTaxOnTaxG
            // 
            this.btnPOSTaxOnTaxG.Enabled = false;
            this.btnPOSTaxOnTaxG.Location = new System.Drawing.Point(526, 260);
            this.btnPOSTaxOnTaxG.Name = "btnPOSTaxOnTaxG";
            this.btnPOSTaxOnTaxG.Size = new System.Drawing.Size(75, 23);
            this.btnPOSTaxOnTaxG.TabIndex = 29;
            this.btnPOSTaxOnTaxG.Text = "TaxOnTax...";
            this.btnPOSTaxOnTaxG.UseVisualStyleBackColor = true;
            this.btnPOSTaxOnTaxG.Click += new System.EventHandler(this.btnPOSTaxOnTax_Click);
            // 
            // btnPOSTaxOnTaxH
            // 
            this.btnPOSTaxOnTaxH.Enabled = false;
            this.btnPOSTaxOnTaxH.Location = new System.Drawing.Point(526, 288);
            this.btnPOSTaxOnTaxH.Name = "btnPOSTaxOnTaxH";
            this.btnPOSTaxOnTaxH.Size = new System.Drawing.Size(75, 23);
            this.btnPOSTaxOnTaxH.TabIndex = 33;
            this.btnPOSTaxOnTaxH.Text = "TaxOnTax...";
            this.btnPOSTaxOnTaxH.UseVisualStyleBackColor = true;
            this.btnPOSTaxOnTaxH.Click += new System.EventHandler(this.btnPOSTaxOnTax_Click);
            // 
            // btnPOSTaxOnTaxI
            // 
            this.btnPOSTaxOnTaxI.Enabled = false;
            this.btnPOSTaxOnTaxI.Location = new System.Drawing.Point(526, 316);
            this.btnPOSTaxOnTaxI.Name = "btnPOSTaxOnTaxI";
            this.btnPOSTaxOnTaxI.Size = new System.Drawing.Size(75, 23);
            this.btnPOSTaxOnTaxI.TabIndex = 37;
            this.btnPOSTaxOnTaxI.Text = "TaxOnTax...";
            this.btnPOSTaxOnTaxI.UseVisualStyleBackColor = true;
            this.btnPOSTaxOnTaxI.Click += new System.EventHandler(this.btnPOSTaxOnTax_Click);
            // 
            // btnPOSTaxOnTaxJ
            // 
            this.btnPOSTaxOnTaxJ.Enabled = false;
            this.btnPOSTaxOnTaxJ.Location = new System.Drawing.Point(526, 342);
            this.btnPOSTaxOnTaxJ.Name = "btnPOSTaxOnTaxJ";
            this.btnPOSTaxOnTaxJ.Size = new System.Drawing.Size(75, 23);
            this.btnPOSTaxOnTaxJ.TabIndex = 41;
            this.btnPOSTaxOnTaxJ.Text = "TaxOnTax...";
            this.btnPOSTaxOnTaxJ.UseVisualStyleBackColor = true;
            this.btnPOSTaxOnTaxJ.Click += new System.EventHandler(this.btnPOSTaxOnTax_Click);
            // 
            // btnPOSTaxOnTaxD
            // 
            this.btnPOSTaxOnTaxD.Enabled = false;
            this.btnPOSTaxOnTaxD.Location = new System.Drawing.Point(526, 178);
            this.btnPOSTaxOnTaxD.Name = "btnPOSTaxOnTaxD";
            this.btnPOSTaxOnTaxD.Size = new System.Drawing.Size(75, 23);
            this.btnPOSTaxOnTaxD.TabIndex = 17;
            this.btnPOSTaxOnTaxD.Text = "TaxOnTax...";
            this.btnPOSTaxOnTaxD.UseVisualStyleBackColor = true;
            this.btnPOSTaxOnTaxD.Click += new System.EventHandler(this.btnPOSTaxOnTax_Click);
            // 
            // btnPOSTaxOnTaxC
            // 
            this.btnPOSTaxOnTaxC.Enabled = false;
            this.btnPOSTaxOnTaxC.Location = new System.Drawing.Point(526, 152);
            this.btnPOSTaxOnTaxC.Name = "btnPOSTaxOnTaxC";
            this.btnPOSTaxOnTaxC.Size = new System.Drawing.Size(75, 23);
            this.btnPOSTaxOnTaxC.TabIndex = 13;
            this.btnPOSTaxOnTaxC.Text = "TaxOnTax...";
            this.btnPOSTaxOnTaxC.UseVisualStyleBackColor = true;
            this.btnPOSTaxOnTaxC.Click += new System.EventHandler(this.btnPOSTaxOnTax_Click);
            // 
            // btnPOSTaxOnTaxB
            // 
            this.btnPOSTaxOnTaxB.Enabled = false;
            this.btnPOSTaxOnTaxB.Location = new System.Drawing.Point(526, 124);
            this.btnPOSTaxOnTaxB.Name = "btnPOSTaxOnTaxB";
            this.btnPOSTaxOnTaxB.Size = new System.Drawing.Size(75, 23);
            this.btnPOSTaxOnTaxB.TabIndex = 9;
            this.btnPOSTaxOnTaxB.Text = "TaxOnTax...";
            this.btnPOSTaxOnTaxB.UseVisualStyleBackColor = true;
            this.btnPOSTaxOnTaxB.Click += new System.EventHandler(this.btnPOSTaxOnTax_Click);
            // 
            // cboPOSTaxTaxCategoryIDType9
            // 
            this.cboPOSTaxTaxCategoryIDType9.AccessibleName = "Type";
            this.cboPOSTaxTaxCategoryIDType9.AddItemSeparator = ';';
            this.cboPOSTaxTaxCategoryIDType9.AllowColMove = false;
            this.cboPOSTaxTaxCategoryIDType9.AllowSort = false;
            this.cboPOSTaxTaxCategoryIDType9.AlternatingRows = true;
            this.cboPOSTaxTaxCategoryIDType9.AutoSize = false;
            this.cboPOSTaxTaxCategoryIDType9.Caption = "";
            this.cboPOSTaxTaxCategoryIDType9.CaptionHeight = 17;
            this.cboPOSTaxTaxCategoryIDType9.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboPOSTaxTaxCategoryIDType9.ColumnCaptionHeight = 17;
            this.cboPOSTaxTaxCategoryIDType9.ColumnFooterHeight = 17;
            this.cboPOSTaxTaxCategoryIDType9.ColumnHeaders = false;
            this.cboPOSTaxTaxCategoryIDType9.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboPOSTaxTaxCategoryIDType9.ContentHeight = 16;
            this.cboPOSTaxTaxCategoryIDType9.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboPOSTaxTaxCategoryIDType9.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboPOSTaxTaxCategoryIDType9.DefColWidth = 20;
            this.cboPOSTaxTaxCategoryIDType9.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboPOSTaxTaxCategoryIDType9.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            this.cboPOSTaxTaxCategoryIDType9.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboPOSTaxTaxCategoryIDType9.EditorHeight = 16;
            this.cboPOSTaxTaxCategoryIDType9.ExtendRightColumn = true;
            this.cboPOSTaxTaxCategoryIDType9.Font = new System.Drawing.Font("Courier New", 8.25F);
            this.cboPOSTaxTaxCategoryIDType9.Images.Add(((System.Drawing.Image)(resources.GetObject("cboPOSTaxTaxCategoryIDType9.Images"))));
            this.cboPOSTaxTaxCategoryIDType9.ItemHeight = 15;
            this.cboPOSTaxTaxCategoryIDType9.Location = new System.Drawing.Point(195, 343);
            this.cboPOSTaxTaxCategoryIDType9.MatchEntryTimeout = ((long)(2000));
            this.cboPOSTaxTaxCategoryIDType9.MaxDropDownItems = ((short)(20));
            this.cboPOSTaxTaxCategoryIDType9.MaxLength = 32767;
            this.cboPOSTaxTaxCategoryIDType9.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboPOSTaxTaxCategoryIDType9.Name = "cboPOSTaxTaxCategoryIDType9";
            this.cboPOSTaxTaxCategoryIDType9.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboPOSTaxTaxCategoryIDType9.Size = new System.Drawing.Size(103, 22);
            this.cboPOSTaxTaxCategoryIDType9.TabIndex = 38;
            this.cboPOSTaxTaxCategoryIDType9.PropBag = resources.GetString("cboPOSTaxTaxCategoryIDType9.PropBag");
            // 
            // cboPOSTaxTaxCategoryIDType6
            // 
            this.cboPOSTaxTaxCategoryIDType6.AccessibleName = "Type";
            this.cboPOSTaxTaxCategoryIDType6.AddItemSeparator = ';';
            this.cboPOSTaxTaxCategoryIDType6.AllowColMove = false;
            this.cboPOSTaxTaxCategoryIDType6.AllowSort = false;
            this.cboPOSTaxTaxCategoryIDType6.AlternatingRows = true;
            this.cboPOSTaxTaxCategoryIDType6.AutoSize = false;
            this.cboPOSTaxTaxCategoryIDType6.Caption = "";
            this.cboPOSTaxTaxCategoryIDType6.CaptionHeight = 17;
            this.cboPOSTaxTaxCategoryIDType6.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboPOSTaxTaxCategoryIDType6.ColumnCaptionHeight = 17;
            this.cboPOSTaxTaxCategoryIDType6.ColumnFooterHeight = 17;
            this.cboPOSTaxTaxCategoryIDType6.ColumnHeaders = false;
            this.cboPOSTaxTaxCategoryIDType6.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboPOSTaxTaxCategoryIDType6.ContentHeight = 16;
            this.cboPOSTaxTaxCategoryIDType6.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboPOSTaxTaxCategoryIDType6.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboPOSTaxTaxCategoryIDType6.DefColWidth = 20;
            this.cboPOSTaxTaxCategoryIDType6.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboPOSTaxTaxCategoryIDType6.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            this.cboPOSTaxTaxCategoryIDType6.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboPOSTaxTaxCategoryIDType6.EditorHeight = 16;
            this.cboPOSTaxTaxCategoryIDType6.ExtendRightColumn = true;
            this.cboPOSTaxTaxCategoryIDType6.Font = new System.Drawing.Font("Courier New", 8.25F);
            this.cboPOSTaxTaxCategoryIDType6.Images.Add(((System.Drawing.Image)(resources.GetObject("cboPOSTaxTaxCategoryIDType6.Images"))));
            this.cboPOSTaxTaxCategoryIDType6.ItemHeight = 15;
            this.cboPOSTaxTaxCategoryIDType6.Location = new System.Drawing.Point(195, 261);
            this.cboPOSTaxTaxCategoryIDType6.MatchEntryTimeout = ((long)(2000));
            this.cboPOSTaxTaxCategoryIDType6.MaxDropDownItems = ((short)(20));
            this.cboPOSTaxTaxCategoryIDType6.MaxLength = 32767;
            this.cboPOSTaxTaxCategoryIDType6.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboPOSTaxTaxCategoryIDType6.Name = "cboPOSTaxTaxCategoryIDType6";
            this.cboPOSTaxTaxCategoryIDType6.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboPOSTaxTaxCategoryIDType6.Size = new System.Drawing.Size(103, 22);
            this.cboPOSTaxTaxCategoryIDType6.TabIndex = 26;
            this.cboPOSTaxTaxCategoryIDType6.PropBag = resources.GetString("cboPOSTaxTaxCategoryIDType6.PropBag");
            // 
            // cboPOSTaxTaxCategoryIDType7
            // 
            this.cboPOSTaxTaxCategoryIDType7.AccessibleName = "Type";
            this.cboPOSTaxTaxCategoryIDType7.AddItemSeparator = ';';
            this.cboPOSTaxTaxCategoryIDType7.AllowColMove = false;
            this.cboPOSTaxTaxCategoryIDType7.AllowSort = false;
            this.cboPOSTaxTaxCategoryIDType7.AlternatingRows = true;
            this.cboPOSTaxTaxCategoryIDType7.AutoSize = false;
            this.cboPOSTaxTaxCategoryIDType7.Caption = "";
            this.cboPOSTaxTaxCategoryIDType7.CaptionHeight = 17;
            this.cboPOSTaxTaxCategoryIDType7.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboPOSTaxTaxCategoryIDType7.ColumnCaptionHeight = 17;
            this.cboPOSTaxTaxCategoryIDType7.ColumnFooterHeight = 17;
            this.cboPOSTaxTaxCategoryIDType7.ColumnHeaders = false;
            this.cboPOSTaxTaxCategoryIDType7.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboPOSTaxTaxCategoryIDType7.ContentHeight = 16;
            this.cboPOSTaxTaxCategoryIDType7.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboPOSTaxTaxCategoryIDType7.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboPOSTaxTaxCategoryIDType7.DefColWidth = 20;
            this.cboPOSTaxTaxCategoryIDType7.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboPOSTaxTaxCategoryIDType7.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            this.cboPOSTaxTaxCategoryIDType7.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboPOSTaxTaxCategoryIDType7.EditorHeight = 16;
            this.cboPOSTaxTaxCategoryIDType7.ExtendRightColumn = true;
            this.cboPOSTaxTaxCategoryIDType7.Font = new System.Drawing.Font("Courier New", 8.25F);
            this.cboPOSTaxTaxCategoryIDType7.Images.Add(((System.Drawing.Image)(resources.GetObject("cboPOSTaxTaxCategoryIDType7.Images"))));
            this.cboPOSTaxTaxCategoryIDType7.ItemHeight = 15;
            this.cboPOSTaxTaxCategoryIDType7.Location = new System.Drawing.Point(195, 288);
            this.cboPOSTaxTaxCategoryIDType7.MatchEntryTimeout = ((long)(2000));
            this.cboPOSTaxTaxCategoryIDType7.MaxDropDownItems = ((short)(20));
            this.cboPOSTaxTaxCategoryIDType7.MaxLength = 32767;
            this.cboPOSTaxTaxCategoryIDType7.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboPOSTaxTaxCategoryIDType7.Name = "cboPOSTaxTaxCategoryIDType7";
            this.cboPOSTaxTaxCategoryIDType7.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboPOSTaxTaxCategoryIDType7.Size = new System.Drawing.Size(103, 22);
            this.cboPOSTaxTaxCategoryIDType7.TabIndex = 30;
            this.cboPOSTaxTaxCategoryIDType7.PropBag = resources.GetString("cboPOSTaxTaxCategoryIDType7.PropBag");
            // 
            // cboPOSTaxTaxCategoryIDType8
            // 
            this.cboPOSTaxTaxCategoryIDType8.AccessibleName = "Type";
            this.cboPOSTaxTaxCategoryIDType8.AddItemSeparator = ';';
            this.cboPOSTaxTaxCategoryIDType8.AllowColMove = false;
            this.cboPOSTaxTaxCategoryIDType8.AllowSort = false;
            this.cboPOSTaxTaxCategoryIDType8.AlternatingRows = true;
            this.cboPOSTaxTaxCategoryIDType8.AutoSize = false;
            this.cboPOSTaxTaxCategoryIDType8.Caption = "";
            this.cboPOSTaxTaxCategoryIDType8.CaptionHeight = 17;
            this.cboPOSTaxTaxCategoryIDType8.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboPOSTaxTaxCategoryIDType8.ColumnCaptionHeight = 17;
            this.cboPOSTaxTaxCategoryIDType8.ColumnFooterHeight = 17;
            this.cboPOSTaxTaxCategoryIDType8.ColumnHeaders = false;
            this.cboPOSTaxTaxCategoryIDType8.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboPOSTaxTaxCategoryIDType8.ContentHeight = 16;
            this.cboPOSTaxTaxCategoryIDType8.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboPOSTaxTaxCategoryIDType8.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboPOSTaxTaxCategoryIDType8.DefColWidth = 20;
            this.cboPOSTaxTaxCategoryIDType8.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboPOSTaxTaxCategoryIDType8.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            this.cboPOSTaxTaxCategoryIDType8.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboPOSTaxTaxCategoryIDType8.EditorHeight = 16;
            this.cboPOSTaxTaxCategoryIDType8.ExtendRightColumn = true;
            this.cboPOSTaxTaxCategoryIDType8.Font = new System.Drawing.Font("Courier New", 8.25F);
            this.cboPOSTaxTaxCategoryIDType8.Images.Add(((System.Drawing.Image)(resources.GetObject("cboPOSTaxTaxCategoryIDType8.Images"))));
            this.cboPOSTaxTaxCategoryIDType8.ItemHeight = 15;
            this.cboPOSTaxTaxCategoryIDType8.Location = new System.Drawing.Point(195, 315);
            this.cboPOSTaxTaxCategoryIDType8.MatchEntryTimeout = ((long)(2000));
            this.cboPOSTaxTaxCategoryIDType8.MaxDropDownItems = ((short)(20));
            this.cboPOSTaxTaxCategoryIDType8.MaxLength = 32767;
            this.cboPOSTaxTaxCategoryIDType8.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboPOSTaxTaxCategoryIDType8.Name = "cboPOSTaxTaxCategoryIDType8";
            this.cboPOSTaxTaxCategoryIDType8.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboPOSTaxTaxCategoryIDType8.Size = new System.Drawing.Size(103, 22);
            this.cboPOSTaxTaxCategoryIDType8.TabIndex = 34;
            this.cboPOSTaxTaxCategoryIDType8.PropBag = resources.GetString("cboPOSTaxTaxCategoryIDType8.PropBag");
            // 
            // cboPOSTaxTaxCategoryIDType3
            // 
            this.cboPOSTaxTaxCategoryIDType3.AccessibleName = "Type";
            this.cboPOSTaxTaxCategoryIDType3.AddItemSeparator = ';';
            this.cboPOSTaxTaxCategoryIDType3.AllowColMove = false;
            this.cboPOSTaxTaxCategoryIDType3.AllowSort = false;
            this.cboPOSTaxTaxCategoryIDType3.AlternatingRows = true;
            this.cboPOSTaxTaxCategoryIDType3.AutoSize = false;
            this.cboPOSTaxTaxCategoryIDType3.Caption = "";
            this.cboPOSTaxTaxCategoryIDType3.CaptionHeight = 17;
            this.cboPOSTaxTaxCategoryIDType3.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboPOSTaxTaxCategoryIDType3.ColumnCaptionHeight = 17;
            this.cboPOSTaxTaxCategoryIDType3.ColumnFooterHeight = 17;
            this.cboPOSTaxTaxCategoryIDType3.ColumnHeaders = false;
            this.cboPOSTaxTaxCategoryIDType3.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboPOSTaxTaxCategoryIDType3.ContentHeight = 16;
            this.cboPOSTaxTaxCategoryIDType3.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboPOSTaxTaxCategoryIDType3.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboPOSTaxTaxCategoryIDType3.DefColWidth = 20;
            this.cboPOSTaxTaxCategoryIDType3.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboPOSTaxTaxCategoryIDType3.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            this.cboPOSTaxTaxCategoryIDType3.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboPOSTaxTaxCategoryIDType3.EditorHeight = 16;
            this.cboPOSTaxTaxCategoryIDType3.ExtendRightColumn = true;
            this.cboPOSTaxTaxCategoryIDType3.Font = new System.Drawing.Font("Courier New", 8.25F);
            this.cboPOSTaxTaxCategoryIDType3.Images.Add(((System.Drawing.Image)(resources.GetObject("cboPOSTaxTaxCategoryIDType3.Images"))));
            this.cboPOSTaxTaxCategoryIDType3.ItemHeight = 15;
            this.cboPOSTaxTaxCategoryIDType3.Location = new System.Drawing.Point(195, 179);
            this.cboPOSTaxTaxCategoryIDType3.MatchEntryTimeout = ((long)(2000));
            this.cboPOSTaxTaxCategoryIDType3.MaxDropDownItems = ((short)(20));
            this.cboPOSTaxTaxCategoryIDType3.MaxLength = 32767;
            this.cboPOSTaxTaxCategoryIDType3.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboPOSTaxTaxCategoryIDType3.Name = "cboPOSTaxTaxCategoryIDType3";
            this.cboPOSTaxTaxCategoryIDType3.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboPOSTaxTaxCategoryIDType3.Size = new System.Drawing.Size(103, 22);
            this.cboPOSTaxTaxCategoryIDType3.TabIndex = 14;
            this.cboPOSTaxTaxCategoryIDType3.PropBag = resources.GetString("cboPOSTaxTaxCategoryIDType3.PropBag");
            // 
            // cboPOSTaxTaxCategoryIDType4
            // 
            this.cboPOSTaxTaxCategoryIDType4.AccessibleName = "Type";
            this.cboPOSTaxTaxCategoryIDType4.AddItemSeparator = ';';
            this.cboPOSTaxTaxCategoryIDType4.AllowColMove = false;
            this.cboPOSTaxTaxCategoryIDType4.AllowSort = false;
            this.cboPOSTaxTaxCategoryIDType4.AlternatingRows = true;
            this.cboPOSTaxTaxCategoryIDType4.AutoSize = false;
            this.cboPOSTaxTaxCategoryIDType4.Caption = "";
            this.cboPOSTaxTaxCategoryIDType4.CaptionHeight = 17;
            this.cboPOSTaxTaxCategoryIDType4.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboPOSTaxTaxCategoryIDType4.ColumnCaptionHeight = 17;
            this.cboPOSTaxTaxCategoryIDType4.ColumnFooterHeight = 17;
            this.cboPOSTaxTaxCategoryIDType4.ColumnHeaders = false;
            this.cboPOSTaxTaxCategoryIDType4.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboPOSTaxTaxCategoryIDType4.ContentHeight = 16;
            this.cboPOSTaxTaxCategoryIDType4.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboPOSTaxTaxCategoryIDType4.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboPOSTaxTaxCategoryIDType4.DefColWidth = 20;
            this.cboPOSTaxTaxCategoryIDType4.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboPOSTaxTaxCategoryIDType4.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            this.cboPOSTaxTaxCategoryIDType4.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboPOSTaxTaxCategoryIDType4.EditorHeight = 16;
            this.cboPOSTaxTaxCategoryIDType4.ExtendRightColumn = true;
            this.cboPOSTaxTaxCategoryIDType4.Font = new System.Drawing.Font("Courier New", 8.25F);
            this.cboPOSTaxTaxCategoryIDType4.Images.Add(((System.Drawing.Image)(resources.GetObject("cboPOSTaxTaxCategoryIDType4.Images"))));
            this.cboPOSTaxTaxCategoryIDType4.ItemHeight = 15;
            this.cboPOSTaxTaxCategoryIDType4.Location = new System.Drawing.Point(195, 206);
            this.cboPOSTaxTaxCategoryIDType4.MatchEntryTimeout = ((long)(2000));
            this.cboPOSTaxTaxCategoryIDType4.MaxDropDownItems = ((short)(20));
            this.cboPOSTaxTaxCategoryIDType4.MaxLength = 32767;
            this.cboPOSTaxTaxCategoryIDType4.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboPOSTaxTaxCategoryIDType4.Name = "cboPOSTaxTaxCategoryIDType4";
            this.cboPOSTaxTaxCategoryIDType4.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboPOSTaxTaxCategoryIDType4.Size = new System.Drawing.Size(103, 22);
            this.cboPOSTaxTaxCategoryIDType4.TabIndex = 18;
            this.cboPOSTaxTaxCategoryIDType4.PropBag = resources.GetString("cboPOSTaxTaxCategoryIDType4.PropBag");
            // 
            // cboPOSTaxTaxCategoryIDType5
            // 
            this.cboPOSTaxTaxCategoryIDType5.AccessibleName = "Type";
            this.cboPOSTaxTaxCategoryIDType5.AddItemSeparator = ';';
            this.cboPOSTaxTaxCategoryIDType5.AllowColMove = false;
            this.cboPOSTaxTaxCategoryIDType5.AllowSort = false;
            this.cboPOSTaxTaxCategoryIDType5.AlternatingRows = true;
            this.cboPOSTaxTaxCategoryIDType5.AutoSize = false;
            this.cboPOSTaxTaxCategoryIDType5.Caption = "";
            this.cboPOSTaxTaxCategoryIDType5.CaptionHeight = 17;
            this.cboPOSTaxTaxCategoryIDType5.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboPOSTaxTaxCategoryIDType5.ColumnCaptionHeight = 17;
            this.cboPOSTaxTaxCategoryIDType5.ColumnFooterHeight = 17;
            this.cboPOSTaxTaxCategoryIDType5.ColumnHeaders = false;
            this.cboPOSTaxTaxCategoryIDType5.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboPOSTaxTaxCategoryIDType5.ContentHeight = 16;
            this.cboPOSTaxTaxCategoryIDType5.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboPOSTaxTaxCategoryIDType5.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboPOSTaxTaxCategoryIDType5.DefColWidth = 20;
            this.cboPOSTaxTaxCategoryIDType5.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboPOSTaxTaxCategoryIDType5.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            this.cboPOSTaxTaxCategoryIDType5.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboPOSTaxTaxCategoryIDType5.EditorHeight = 16;
            this.cboPOSTaxTaxCategoryIDType5.ExtendRightColumn = true;
            this.cboPOSTaxTaxCategoryIDType5.Font = new System.Drawing.Font("Courier New", 8.25F);
            this.cboPOSTaxTaxCategoryIDType5.Images.Add(((System.Drawing.Image)(resources.GetObject("cboPOSTaxTaxCategoryIDType5.Images"))));
            this.cboPOSTaxTaxCategoryIDType5.ItemHeight = 15;
            this.cboPOSTaxTaxCategoryIDType5.Location = new System.Drawing.Point(195, 233);
            this.cboPOSTaxTaxCategoryIDType5.MatchEntryTimeout = ((long)(2000));
            this.cboPOSTaxTaxCategoryIDType5.MaxDropDownItems = ((short)(20));
            this.cboPOSTaxTaxCategoryIDType5.MaxLength = 32767;
            this.cboPOSTaxTaxCategoryIDType5.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboPOSTaxTaxCategoryIDType5.Name = "cboPOSTaxTaxCategoryIDType5";
            this.cboPOSTaxTaxCategoryIDType5.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboPOSTaxTaxCategoryIDType5.Size = new System.Drawing.Size(103, 22);
            this.cboPOSTaxTaxCategoryIDType5.TabIndex = 22;
            this.cboPOSTaxTaxCategoryIDType5.PropBag = resources.GetString("cboPOSTaxTaxCategoryIDType5.PropBag");
            // 
            // cboPOSTaxTaxCategoryIDType0
            // 
            this.cboPOSTaxTaxCategoryIDType0.AccessibleName = "Type";
            this.cboPOSTaxTaxCategoryIDType0.AddItemSeparator = ';';
            this.cboPOSTaxTaxCategoryIDType0.AllowColMove = false;
            this.cboPOSTaxTaxCategoryIDType0.AllowSort = false;
            this.cboPOSTaxTaxCategoryIDType0.AlternatingRows = true;
            this.cboPOSTaxTaxCategoryIDType0.AutoSize = false;
            this.cboPOSTaxTaxCategoryIDType0.Caption = "";
            this.cboPOSTaxTaxCategoryIDType0.CaptionHeight = 17;
            this.cboPOSTaxTaxCategoryIDType0.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboPOSTaxTaxCategoryIDType0.ColumnCaptionHeight = 17;
            this.cboPOSTaxTaxCategoryIDType0.ColumnFooterHeight = 17;
            this.cboPOSTaxTaxCategoryIDType0.ColumnHeaders = false;
            this.cboPOSTaxTaxCategoryIDType0.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboPOSTaxTaxCategoryIDType0.ContentHeight = 16;
            this.cboPOSTaxTaxCategoryIDType0.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboPOSTaxTaxCategoryIDType0.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboPOSTaxTaxCategoryIDType0.DefColWidth = 20;
            this.cboPOSTaxTaxCategoryIDType0.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboPOSTaxTaxCategoryIDType0.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            this.cboPOSTaxTaxCategoryIDType0.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboPOSTaxTaxCategoryIDType0.EditorHeight = 16;
            this.cboPOSTaxTaxCategoryIDType0.ExtendRightColumn = true;
            this.cboPOSTaxTaxCategoryIDType0.Font = new System.Drawing.Font("Courier New", 8.25F);
            this.cboPOSTaxTaxCategoryIDType0.Images.Add(((System.Drawing.Image)(resources.GetObject("cboPOSTaxTaxCategoryIDType0.Images"))));
            this.cboPOSTaxTaxCategoryIDType0.ItemHeight = 15;
            this.cboPOSTaxTaxCategoryIDType0.Location = new System.Drawing.Point(195, 97);
            this.cboPOSTaxTaxCategoryIDType0.MatchEntryTimeout = ((long)(2000));
            this.cboPOSTaxTaxCategoryIDType0.MaxDropDownItems = ((short)(20));
            this.cboPOSTaxTaxCategoryIDType0.MaxLength = 32767;
            this.cboPOSTaxTaxCategoryIDType0.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboPOSTaxTaxCategoryIDType0.Name = "cboPOSTaxTaxCategoryIDType0";
            this.cboPOSTaxTaxCategoryIDType0.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboPOSTaxTaxCategoryIDType0.Size = new System.Drawing.Size(103, 22);
            this.cboPOSTaxTaxCategoryIDType0.TabIndex = 2;
            this.cboPOSTaxTaxCategoryIDType0.PropBag = resources.GetString("cboPOSTaxTaxCategoryIDType0.PropBag");
            // 
            // cboPOSTaxTaxCategoryIDType1
            // 
            this.cboPOSTaxTaxCategoryIDType1.AccessibleName = "Type";
            this.cboPOSTaxTaxCategoryIDType1.AddItemSeparator = ';';
            this.cboPOSTaxTaxCategoryIDType1.AllowColMove = false;
            this.cboPOSTaxTaxCategoryIDType1.AllowSort = false;
            this.cboPOSTaxTaxCategoryIDType1.AlternatingRows = true;
            this.cboPOSTaxTaxCategoryIDType1.AutoSize = false;
            this.cboPOSTaxTaxCategoryIDType1.Caption = "";
            this.cboPOSTaxTaxCategoryIDType1.CaptionHeight = 17;
            this.cboPOSTaxTaxCategoryIDType1.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboPOSTaxTaxCategoryIDType1.ColumnCaptionHeight = 17;
            this.cboPOSTaxTaxCategoryIDType1.ColumnFooterHeight = 17;
            this.cboPOSTaxTaxCategoryIDType1.ColumnHeaders = false;
            this.cboPOSTaxTaxCategoryIDType1.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboPOSTaxTaxCategoryIDType1.ContentHeight = 16;
            this.cboPOSTaxTaxCategoryIDType1.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboPOSTaxTaxCategoryIDType1.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboPOSTaxTaxCategoryIDType1.DefColWidth = 20;
            this.cboPOSTaxTaxCategoryIDType1.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboPOSTaxTaxCategoryIDType1.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            this.cboPOSTaxTaxCategoryIDType1.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboPOSTaxTaxCategoryIDType1.EditorHeight = 16;
            this.cboPOSTaxTaxCategoryIDType1.ExtendRightColumn = true;
            this.cboPOSTaxTaxCategoryIDType1.Font = new System.Drawing.Font("Courier New", 8.25F);
            this.cboPOSTaxTaxCategoryIDType1.Images.Add(((System.Drawing.Image)(resources.GetObject("cboPOSTaxTaxCategoryIDType1.Images"))));
            this.cboPOSTaxTaxCategoryIDType1.ItemHeight = 15;
            this.cboPOSTaxTaxCategoryIDType1.Location = new System.Drawing.Point(195, 124);
            this.cboPOSTaxTaxCategoryIDType1.MatchEntryTimeout = ((long)(2000));
            this.cboPOSTaxTaxCategoryIDType1.MaxDropDownItems = ((short)(20));
            this.cboPOSTaxTaxCategoryIDType1.MaxLength = 32767;
            this.cboPOSTaxTaxCategoryIDType1.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboPOSTaxTaxCategoryIDType1.Name = "cboPOSTaxTaxCategoryIDType1";
            this.cboPOSTaxTaxCategoryIDType1.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboPOSTaxTaxCategoryIDType1.Size = new System.Drawing.Size(103, 22);
            this.cboPOSTaxTaxCategoryIDType1.TabIndex = 6;
            this.cboPOSTaxTaxCategoryIDType1.PropBag = resources.GetString("cboPOSTaxTaxCategoryIDType1.PropBag");
            // 
            // cboPOSTaxTaxCategoryIDType2
            // 
            this.cboPOSTaxTaxCategoryIDType2.AccessibleName = "Type";
            this.cboPOSTaxTaxCategoryIDType2.AddItemSeparator = ';';
            this.cboPOSTaxTaxCategoryIDType2.AllowColMove = false;
            this.cboPOSTaxTaxCategoryIDType2.AllowSort = false;
            this.cboPOSTaxTaxCategoryIDType2.AlternatingRows = true;
            this.cboPOSTaxTaxCategoryIDType2.AutoSize = false;
            this.cboPOSTaxTaxCategoryIDType2.Caption = "";
            this.cboPOSTaxTaxCategoryIDType2.CaptionHeight = 17;
            this.cboPOSTaxTaxCategoryIDType2.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboPOSTaxTaxCategoryIDType2.ColumnCaptionHeight = 17;
            this.cboPOSTaxTaxCategoryIDType2.ColumnFooterHeight = 17;
            this.cboPOSTaxTaxCategoryIDType2.ColumnHeaders = false;
            this.cboPOSTaxTaxCategoryIDType2.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboPOSTaxTaxCategoryIDType2.ContentHeight = 16;
            this.cboPOSTaxTaxCategoryIDType2.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboPOSTaxTaxCategoryIDType2.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboPOSTaxTaxCategoryIDType2.DefColWidth = 20;
            this.cboPOSTaxTaxCategoryIDType2.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboPOSTaxTaxCategoryIDType2.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            this.cboPOSTaxTaxCategoryIDType2.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboPOSTaxTaxCategoryIDType2.EditorHeight = 16;
            this.cboPOSTaxTaxCategoryIDType2.ExtendRightColumn = true;
            this.cboPOSTaxTaxCategoryIDType2.Font = new System.Drawing.Font("Courier New", 8.25F);
            this.cboPOSTaxTaxCategoryIDType2.Images.Add(((System.Drawing.Image)(resources.GetObject("cboPOSTaxTaxCategoryIDType2.Images"))));
            this.cboPOSTaxTaxCategoryIDType2.ItemHeight = 15;
            this.cboPOSTaxTaxCategoryIDType2.Location = new System.Drawing.Point(195, 151);
            this.cboPOSTaxTaxCategoryIDType2.MatchEntryTimeout = ((long)(2000));
            this.cboPOSTaxTaxCategoryIDType2.MaxDropDownItems = ((short)(20));
            this.cboPOSTaxTaxCategoryIDType2.MaxLength = 32767;
            this.cboPOSTaxTaxCategoryIDType2.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboPOSTaxTaxCategoryIDType2.Name = "cboPOSTaxTaxCategoryIDType2";
            this.cboPOSTaxTaxCategoryIDType2.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboPOSTaxTaxCategoryIDType2.Size = new System.Drawing.Size(103, 22);
            this.cboPOSTaxTaxCategoryIDType2.TabIndex = 10;
            this.cboPOSTaxTaxCategoryIDType2.PropBag = resources.GetString("cboPOSTaxTaxCategoryIDType2.PropBag");
            // 
            // uclPOSTax
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.Controls.Add(this.btnPOSTaxOnTaxB);
            this.Controls.Add(this.btnPOSTaxOnTaxC);
            this.Controls.Add(this.btnPOSTaxOnTaxD);
            this.Controls.Add(this.btnPOSTaxOnTaxJ);
            this.Controls.Add(this.btnPOSTaxOnTaxI);
            this.Controls.Add(this.btnPOSTaxOnTaxH);
            this.Controls.Add(this.btnPOSTaxOnTaxG);
            this.Controls.Add(this.btnPOSTaxOnTaxF);
            this.Controls.Add(this.btnPOSTaxOnTaxE);
            this.Controls.Add(this.btnPOSTaxOnTaxA);
            this.Controls.Add(this.cboPOSTaxTaxCategoryIDType9);
            this.Controls.Add(this.lblInterval9);
            this.Controls.Add(this.txtPOSTaxTaxCategoryIDName9);
            this.Controls.Add(this.txtPOSTaxTaxCategoryIDTax9);
            this.Controls.Add(this.cboPOSTaxTaxCategoryIDType6);
            this.Controls.Add(this.cboPOSTaxTaxCategoryIDType7);
            this.Controls.Add(this.cboPOSTaxTaxCategoryIDType8);
            this.Controls.Add(this.txtPOSTaxTaxCategoryIDTax8);
            this.Controls.Add(this.txtPOSTaxTaxCategoryIDTax7);
            this.Controls.Add(this.txtPOSTaxTaxCategoryIDName8);
            this.Controls.Add(this.txtPOSTaxTaxCategoryIDName7);
            this.Controls.Add(this.lblInterval8);
            this.Controls.Add(this.lblInterval7);
            this.Controls.Add(this.lblInterval6);
            this.Controls.Add(this.txtPOSTaxTaxCategoryIDName6);
            this.Controls.Add(this.txtPOSTaxTaxCategoryIDTax6);
            this.Controls.Add(this.cboPOSTaxTaxCategoryIDType3);
            this.Controls.Add(this.cboPOSTaxTaxCategoryIDType4);
            this.Controls.Add(this.cboPOSTaxTaxCategoryIDType5);
            this.Controls.Add(this.txtPOSTaxTaxCategoryIDTax5);
            this.Controls.Add(this.txtPOSTaxTaxCategoryIDTax4);
            this.Controls.Add(this.txtPOSTaxTaxCategoryIDName5);
            this.Controls.Add(this.txtPOSTaxTaxCategoryIDName4);
            this.Controls.Add(this.lblInterval5);
            this.Controls.Add(this.lblInterval4);
            this.Controls.Add(this.lblInterval3);
            this.Controls.Add(this.txtPOSTaxTaxCategoryIDName3);
            this.Controls.Add(this.txtPOSTaxTaxCategoryIDTax3);
            this.Controls.Add(this.cboPOSTaxTaxCategoryIDType0);
            this.Controls.Add(this.cboPOSTaxTaxCategoryIDType1);
            this.Controls.Add(this.cboPOSTaxTaxCategoryIDType2);
            this.Controls.Add(this.txtPOSTaxTaxCategoryIDTax2);
            this.Controls.Add(this.txtPOSTaxTaxCategoryIDTax1);
            this.Controls.Add(this.txtPOSTaxTaxCategoryIDName2);
            this.Controls.Add(this.txtPOSTaxTaxCategoryIDName1);
            this.Controls.Add(this.lblInterval2);
            this.Controls.Add(this.lblInterval1);
            this.Controls.Add(this.lblInterval0);
            this.Controls.Add(this.txtPOSTaxTaxCategoryIDName0);
            this.Controls.Add(this.txtPOSTaxTaxCategoryIDTax0);
            this.Controls.Add(this.lblName);
            this.Controls.Add(this.lblTax);
            this.Controls.Add(this.lblType);
            this.Controls.Add(this.lblID);
            this.Controls.Add(this.btnPOSTaxApplyToLCR);
            this.Controls.Add(this.cboPOSTaxTaxCategoryNumber);
            this.Controls.Add(this.btnPOSTaxCancel);
            this.Controls.Add(this.txtPOSTaxTaxCategoryName);
            this.Controls.Add(this.lblPOSTaxTaxCategoryName);
            this.Controls.Add(this.lblPOSTaxTaxCategoryNumber);
            this.Name = "uclPOSTax";
            this.Size = new System.Drawing.Size(769, 443);
            ((System.ComponentModel.ISupportInitialize)(this.cboPOSTaxTaxCategoryNumber)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboPOSTaxTaxCategoryIDType9)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboPOSTaxTaxCategoryIDType6)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboPOSTaxTaxCategoryIDType7)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboPOSTaxTaxCategoryIDType8)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboPOSTaxTaxCategoryIDType3)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboPOSTaxTaxCategoryIDType4)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboPOSTaxTaxCategoryIDType5)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboPOSTaxTaxCategoryIDType0)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboPOSTaxTaxCategoryIDType1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboPOSTaxTaxCategoryIDType2)).EndInit();
            this.ResumeLayout(false);
            this.PerformLayout();

        }
        #endregion

        #endregion
    }
}
