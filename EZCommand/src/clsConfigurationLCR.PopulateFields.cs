/*
 * Reads configuration values from the connected device through the shared
 * clsVariablesCS._clsLCRComm link and copies them into the Value column of rows in the
 * _dstConfiguration DataSet, with one method per screen or section. Methods driven by a form walk
 * a control tree, read each control's Tag to find the field number and target table, and fetch
 * only those fields. The other methods walk fixed field lists or contiguous spans of LCR_FIELDS.
 * Indexed sections are read by first writing an index field with LCPSetField and then reading the
 * fields for that index, so the write must come before the reads. Each method expects sender to be
 * the BackgroundWorker running it, reports progress 0 after its device reads, returns early once
 * cancellation is pending, and logs and swallows any exception.
 */
namespace EZCommand
{
    using LCRComm;
    using NLog;
    using SystemFrameworkCS;
    using System.ComponentModel;
    using System.Data;
    using System;
    using System.Windows.Forms;
    using static LCRComm.clsLCPAPI;

    public partial class clsConfigurationLCR
    {
        #region Public Methods

        #region "Populate" Methods
        // populates all fields on any given tab
        public void PopulateSystemConfigFields(Control.ControlCollection ccnControls, object sender, Boolean onlyPOS)
        {

            // Tags are '|'-separated: part 0 is the row ID, and its first ','-separated piece is
            // the numeric field number; part 2 is the table name. For example, tag
            // "12,3|x|GENERAL" selects the GENERAL row with ID "12,3" and reads field 12.
            string strTag = "";
            DataRow[] drs = null;

            // A tag with fewer than three parts, or a non-numeric field number, throws here and
            // ends only the current control collection. Each recursive level has its own catch, so
            // a parent call carries on with its next control.
            try
            {
                _log.Debug("START: PopulateSystemConfigFields");
                // When the link is down, nothing is read and the DataSet keeps its current values.
                if (clsVariablesCS._clsLCRComm.IsConnected)
                {
                    // sender is passed unchanged into the recursive calls, so controls nested in
                    // containers report to the same worker and honour its cancellation.
                    BackgroundWorker bgwWorker = sender as BackgroundWorker;

                    #region "Only POS"

                    // In POS-only mode the same control walk runs, but only the feedback-devices
                    // field is read from the device. Every other tagged GENERAL control falls to
                    // the default case and costs no device call.
                    if (onlyPOS == true)
                    {
                        foreach (Control c in ccnControls)
                        {
                            #region ""
                            // Group boxes and panels are treated as containers and their children
                            // are walked recursively with the same flags, so fields at any depth
                            // are reached. Labels and untagged controls are skipped.
                            if (c.Name.StartsWith("gbx") || c.Name.StartsWith("pnl"))
                            {
                                PopulateSystemConfigFields(c.Controls, sender, onlyPOS);
                            }
                            #endregion ""
                            #region "Others but labels"
                            else if (c.Name.StartsWith("lbl") == false && c.Tag != null)
                            {
                                strTag = c.Tag.ToString();

                                // Only tags naming the GENERAL table are handled by this method;
                                // tags for other tables are ignored.
                                if (strTag.Split('|')[2] == "GENERAL")
                                {
                                    drs = _dstConfiguration.Tables["GENERAL"].Select("ID = '" + strTag.Split('|')[0] + "'");
                                    if ((drs == null) || (drs.Length > 0))
                                    {
                                        // The switch value is the first ','-piece of tag part 0,
                                        // the same number used below to index FieldType. Only
                                        // drs[0], the first matching row, receives the value.
                                        switch ((LCR_FIELDS)(System.Convert.ToInt32(strTag.Split('|')[0].Split(',')[0])))
                                        {  // FeedbackDevices #

                                            case LCR_FIELDS.LCR_FIELD_SYSTEM_FEEDBACK_DEVs:
                                                string strFeedbackDevices = clsVariablesCS._clsLCRComm.LCPGetField(LCR_FIELDS.LCR_FIELD_SYSTEM_FEEDBACK_DEVs);
                                                // Progress is reported as 0 after each device read,
                                                // so the number of reports follows the number of
                                                // reads. Cancellation is checked right after, and
                                                // returning there drops the value just read.
                                                bgwWorker.ReportProgress(0);
                                                if (bgwWorker.CancellationPending)
                                                {
                                                    return;
                                                }
                                                // A reply containing the text ERROR leaves the row
                                                // untouched.
                                                if (strFeedbackDevices.Contains("ERROR") == false)
                                                {
                                                    // FieldType is indexed by the field number. Types in
                                                    // the half-open range [LDT_ENUM_MIN, LDT_ENUM_MAX)
                                                    // are enum-like and are stored as the numeric code
                                                    // of the reply's first character; all other types
                                                    // are stored as the raw reply.
                                                    LCR_DATA_TYPES typFeedbackDevices = (LCR_DATA_TYPES)(clsVariablesCS._clsLCRComm.FieldType)[System.Convert.ToInt32(strTag.Split('|')[0].Split(',')[0])];
                                                    if (((int)typFeedbackDevices >= (int)LCR_DATA_TYPES.LDT_ENUM_MIN) && ((int)typFeedbackDevices < (int)LCR_DATA_TYPES.LDT_ENUM_MAX))
                                                    {
                                                        if (strFeedbackDevices != "")
                                                        {
                                                            // Example: a reply whose first character has code 3
                                                            // is stored as "3". A first character above code 255
                                                            // makes Convert.ToByte throw OverflowException,
                                                            // which the catch logs. An empty enum reply leaves
                                                            // the row as it was.
                                                            drs[0]["Value"] = System.Convert.ToByte(strFeedbackDevices.ToCharArray()[0]).ToString();
                                                        }
                                                    }
                                                    else
                                                    {
                                                        drs[0]["Value"] = strFeedbackDevices;
                                                    }
                                                }
                                                break;
                                                // Do nothing
                                            default:

                                                break;
                                        }
                                    }
                                }
                            }
                            #endregion "Others but labels"
                        }
                        // This return keeps the full read below from also running in POS-only
                        // mode.
                        return;
                    }
                    #endregion "Only POS"

                    #region "Not only POS"
                    // In full mode, every tagged GENERAL control is read from the device and
                    // copied into its row, whatever its field number.
                    foreach (Control c in ccnControls)
                    {
                        #region ""
                        if (c.Name.StartsWith("gbx") || c.Name.StartsWith("pnl"))
                        {
                            PopulateSystemConfigFields(c.Controls, sender, onlyPOS);
                        }
                        #endregion ""
                        #region "Others but labels"
                        else if (c.Name.StartsWith("lbl") == false && c.Tag != null)
                        {
                            strTag = c.Tag.ToString();

                            if (strTag.Split('|')[2] == "GENERAL")
                            {
                                drs = _dstConfiguration.Tables["GENERAL"].Select("ID = '" + strTag.Split('|')[0] + "'");
                                if ((drs == null) || (drs.Length > 0))
                                {
                                    // The tag is parsed the same way as in the POS-only branch:
                                    // the first ','-piece of part 0 is the LCR_FIELDS value to
                                    // read.
                                    LCR_FIELDS element = (LCR_FIELDS)(System.Convert.ToInt32(strTag.Split('|')[0].Split(',')[0]));
                                    string strtempField = clsVariablesCS._clsLCRComm.LCPGetField(element);
                                    // Cancellation is checked after the read but before the row
                                    // write, so a cancelled pass never stores the last reply.
                                    bgwWorker.ReportProgress(0);
                                    if (bgwWorker.CancellationPending)
                                    {
                                        return;
                                    }
                                    if (strtempField.Contains("ERROR") == false)
                                    {
                                        LCR_DATA_TYPES typField = (LCR_DATA_TYPES)(clsVariablesCS._clsLCRComm.FieldType)[System.Convert.ToInt32(strTag.Split('|')[0].Split(',')[0])];
                                        // The same enum rule applies as above: enum-typed values
                                        // become the decimal code of their first character, and
                                        // other values are stored verbatim.
                                        if (((int)typField >= (int)LCR_DATA_TYPES.LDT_ENUM_MIN) && ((int)typField < (int)LCR_DATA_TYPES.LDT_ENUM_MAX))
                                        {
                                            if (strtempField != "")
                                            {
                                                drs[0]["Value"] = System.Convert.ToByte(strtempField.ToCharArray()[0]).ToString();
                                            }
                                        }
                                        else
                                        {
                                            drs[0]["Value"] = strtempField;
                                        }
                                    }
                                }
                            }
                        }
                        #endregion "Others but labels"
                    }
                    #endregion "Not only POS"
                }
            }
            catch (Exception ex)
            {
                // Errors are logged and not rethrown, so the caller sees a normal return. Values
                // written before the failure stay in the DataSet.
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                // END is logged on every exit path, including the early returns taken on
                // cancellation.
                _log.Debug("END: PopulateSystemConfigFields");
            }
        }

        /// <summary>
        /// Fills PRODUCT and CALIBRATION rows for one calibration from tagged controls.
        /// bytCalibNumber is used only to choose the row Group; the device read itself takes only
        /// the field number.
        /// </summary>
        public void PopulateCalibConfigFields(Control.ControlCollection ccnControls, byte bytCalibNumber, object sender)
        {
            // Holds the latest device reply for the control being processed.
            string strLCRTags;
            string strTag = "";
            DataRow[] drs = null;

            try
            {
                _log.Debug("START: PopulateCalibConfigFields");
                if (clsVariablesCS._clsLCRComm.IsConnected)
                {
                    BackgroundWorker bgwWorker = sender as BackgroundWorker;
                    foreach (Control c in ccnControls)
                    {
                        if (c.Name.StartsWith("gbx") || c.Name.StartsWith("pnl"))
                        {
                            PopulateCalibConfigFields(c.Controls, bytCalibNumber, sender);
                        }
                        else if (c.Name.StartsWith("lbl") == false && c.Tag != null)
                        {
                            strTag = c.Tag.ToString();

                            // Tag part 2 selects the table. For example, tag "40|x|CALIBRATION"
                            // with bytCalibNumber 2 selects the row with Group '2' and ID '40'.
                            if (strTag.Split('|')[2] == "PRODUCT")
                            {
                                drs = _dstConfiguration.Tables["PRODUCT"].Select("Group = '" + bytCalibNumber.ToString() + "' AND ID = '" + strTag.Split('|')[0] + "'");
                            }
                            else if (strTag.Split('|')[2] == "CALIBRATION")
                            {
                                drs = _dstConfiguration.Tables["CALIBRATION"].Select("Group = '" + bytCalibNumber.ToString() + "' AND ID = '" + strTag.Split('|')[0] + "'");
                            }
                            else
                            {
                                // drs is shared across loop iterations. Resetting it keeps a match
                                // left over from an earlier control from being written for a tag
                                // naming any other table.
                                drs = null;
                            }

                            if ((drs != null) && (drs.Length > 0))
                            {
                                LCR_FIELDS element = (LCR_FIELDS)(System.Convert.ToInt32(strTag.Split('|')[0].Split(',')[0]));
                                // The read comes after the row check, so controls without a
                                // matching row cost no device call.
                                strLCRTags = clsVariablesCS._clsLCRComm.LCPGetField(element);
                                bgwWorker.ReportProgress(0);
                                if (bgwWorker.CancellationPending)
                                {
                                    return;
                                }
                                // A reply containing ERROR leaves the row unchanged; otherwise the
                                // field type decides how the value is stored.
                                if (strLCRTags.Contains("ERROR") == false)
                                {
                                    LCR_DATA_TYPES typField = (LCR_DATA_TYPES)(clsVariablesCS._clsLCRComm.FieldType)[System.Convert.ToInt32(strTag.Split('|')[0].Split(',')[0])];
                                    // Enum-typed fields in [LDT_ENUM_MIN, LDT_ENUM_MAX) store the
                                    // numeric code of the first character, so a reply starting
                                    // with the character of code 5 becomes "5".
                                    if (((int)typField >= (int)LCR_DATA_TYPES.LDT_ENUM_MIN) && ((int)typField < (int)LCR_DATA_TYPES.LDT_ENUM_MAX))
                                    {
                                        if (strLCRTags != "")
                                        {
                                            System.Convert.ToByte(strLCRTags.ToCharArray()[0]).ToString();
                                            drs[0]["Value"] = System.Convert.ToByte(strLCRTags.ToCharArray()[0]).ToString();
                                        }
                                    }
                                    else
                                    {
                                        // Non-enum fields keep the reply text exactly as returned.
                                        drs[0]["Value"] = strLCRTags;
                                    }
                                }
                            }
                        }
                    }
                }
            }
            catch (Exception ex)
            {
                // The exception ends this level of the walk. An enclosing recursive call continues
                // with its remaining controls.
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: PopulateCalibConfigFields");
            }
        }

        /// <summary>
        /// Reads calibration values that have no control on the form and stores them in CALIBRATION
        /// rows for bytCalibNumber, using each field's enum value as the row ID.
        /// </summary>
        public void PopulateNotShownCalibFields(byte bytCalibNumber, object sender)
        {
            DataRow[] drs = null;
            // Reads follow this array's order, five fields in all. A field whose enum value is N
            // updates the row with ID 'N'.
            LCR_FIELDS[] NotShownCalibFieldTags = { LCR_FIELDS.LCR_FIELD_GENERAL_ELEVATION, LCR_FIELDS.LCR_FIELD_GENERAL_SPAN, LCR_FIELDS.LCR_FIELD_GENERAL_SPANRESETCAUSE, LCR_FIELDS.LCR_FIELD_GENERAL_SPANRESETDATE, LCR_FIELDS.LCR_FIELD_GENERAL_SPANRESETTIME };
            try
            {
                _log.Debug("START: PopulateNotShownCalibFields");
                if (clsVariablesCS._clsLCRComm.IsConnected)
                {
                    BackgroundWorker bgwWorker = sender as BackgroundWorker;
                    for (int j = 0; j < NotShownCalibFieldTags.Length; j++)
                    {
                        // The device is read first and the progress report and cancellation check
                        // come next, so a cancelled pass does not store the last read.
                        string strLCRTags = clsVariablesCS._clsLCRComm.LCPGetField(NotShownCalibFieldTags[j]);
                        bgwWorker.ReportProgress(0);
                        if (bgwWorker.CancellationPending)
                        {
                            return;
                        }
                        // Values here are stored verbatim, with no enum conversion. A reply
                        // containing ERROR, or a missing row, leaves the DataSet unchanged.
                        if (strLCRTags.Contains("ERROR") == false)
                        {
                            drs = _dstConfiguration.Tables["CALIBRATION"].Select("Group = '" + bytCalibNumber.ToString() + "' AND ID = '" + ((int)NotShownCalibFieldTags[j]).ToString() + "'");
                            if ((drs != null) && (drs.Length > 0))
                            {
                                drs[0]["Value"] = strLCRTags;
                            }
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
                _log.Debug("END: PopulateNotShownCalibFields");
            }
        }

        /// <summary>
        /// Both numbers arrive as strings. strCalibrationNumber is used only in the row filter, and
        /// strLinearizationPointNumber is also converted to the index sent to the device.
        /// </summary>
        public void PopulateLinearizationPointFields(string strCalibrationNumber, string strLinearizationPointNumber, object sender)
        {
            string strLCRTags = "";
            DataRow[] drs = null;

            try
            {
                _log.Debug("START: PopulateLinearizationPointFields");
                if (clsVariablesCS._clsLCRComm.IsConnected)
                {
                    BackgroundWorker bgwWorker = sender as BackgroundWorker;

                    // The device index is zero-based while the row Group is the one-based point
                    // number: point "3" sends "2" and updates Group '3'. A non-numeric point
                    // number throws FormatException, which is logged. If the index write is
                    // refused, neither value is read.
                    if (clsVariablesCS._clsLCRComm.LCPSetField(LCR_FIELDS.LCR_FIELD_LINEARIZATION_NUMBER, (System.Convert.ToInt32(strLinearizationPointNumber) - 1).ToString()) == true)
                    {

                        // Both reads depend on the index written just before, so they must stay
                        // after LCPSetField.
                        strLCRTags = clsVariablesCS._clsLCRComm.LCPGetField(LCR_FIELDS.LCR_FIELD_LINEARIZATION_AS_FOUND_INPUT);
                        // Rows are matched by calibration (MasterGroup), point (Group) and field
                        // ID. Replies are stored verbatim, without an ERROR check.
                        drs = _dstConfiguration.Tables["LINEARIZATIONPOINT"].Select("MasterGroup = '" + strCalibrationNumber + "' AND Group = '" + strLinearizationPointNumber + "' AND ID = '" + ((int)LCR_FIELDS.LCR_FIELD_LINEARIZATION_AS_FOUND_INPUT).ToString() + "'");
                        if ((drs != null) && (drs.Length > 0))
                        {
                            drs[0]["Value"] = strLCRTags;
                        }
                        // The progress report and cancellation check follow the row write here, so
                        // the first value is kept even if cancellation stops the second read.
                        bgwWorker.ReportProgress(0);
                        if (bgwWorker.CancellationPending)
                        {
                            return;
                        }
                        // The second read uses the same selected index, with nothing written in
                        // between.
                        strLCRTags = clsVariablesCS._clsLCRComm.LCPGetField(LCR_FIELDS.LCR_FIELD_LINEARIZATION_AS_FOUND_OUTPUT);
                        drs = _dstConfiguration.Tables["LINEARIZATIONPOINT"].Select("MasterGroup = '" + strCalibrationNumber + "' AND Group = '" + strLinearizationPointNumber + "' AND ID = '" + ((int)LCR_FIELDS.LCR_FIELD_LINEARIZATION_AS_FOUND_OUTPUT).ToString() + "'");
                        if ((drs != null) && (drs.Length > 0))
                        {
                            drs[0]["Value"] = strLCRTags;
                        }
                        bgwWorker.ReportProgress(0);
                        if (bgwWorker.CancellationPending)
                        {
                            return;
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
                _log.Debug("END: PopulateLinearizationPointFields");
            }
        }

        #region "POS" Fields Methods

        /// <summary>
        /// Reads every field number from LCR_FIELD_CONFIG_POS_ALL_INPUTSOURCE through
        /// LCR_FIELD_CONFIG_POS_ALL_CUSTOMINDEXUNITS, inclusive, into the POS table, matching rows
        /// by ID only.
        /// </summary>
        public void PopulatePOSAllProdConfigFields(object sender)
        {
            string strLCRTags = "";
            DataRow[] drs = null;

            try
            {
                _log.Debug("START: PopulatePOSAllProdConfigFields");
                if (clsVariablesCS._clsLCRComm.IsConnected)
                {
                    BackgroundWorker bgwWorker = sender as BackgroundWorker;

                    // The loop casts each integer in the span, so every value between the two
                    // bounds is requested, including any with no named member.
                    for (int i = (int)LCR_FIELDS.LCR_FIELD_CONFIG_POS_ALL_INPUTSOURCE; i <= (int)LCR_FIELDS.LCR_FIELD_CONFIG_POS_ALL_CUSTOMINDEXUNITS; i++)
                    {
                        strLCRTags = clsVariablesCS._clsLCRComm.LCPGetField((LCR_FIELDS)i);
                        // The four listed fields are enum-like: a non-empty reply becomes the
                        // numeric code of its first character. The rest are stored verbatim, and
                        // replies are not checked for ERROR here.
                        switch ((LCR_FIELDS)i)
                        {
                            case LCR_FIELDS.LCR_FIELD_CONFIG_POS_ALL_INPUTSOURCE:
                            case LCR_FIELDS.LCR_FIELD_CONFIG_POS_ALL_SETPOINT1ACTION:
                            case LCR_FIELDS.LCR_FIELD_CONFIG_POS_ALL_SETPOINT2ACTION:
                            case LCR_FIELDS.LCR_FIELD_CONFIG_POS_ALL_INDEXBIASAPPLICATION:
                                if (strLCRTags != "")
                                {
                                    strLCRTags = System.Convert.ToByte(strLCRTags.ToCharArray()[0]).ToString();
                                }
                                break;
                        }
                        // Rows are matched on ID alone, so only the first POS row with that ID is
                        // updated.
                        drs = _dstConfiguration.Tables["POS"].Select("ID = '" + i.ToString() + "'");
                        if ((drs != null) && (drs.Length > 0))
                        {
                            drs[0]["Value"] = strLCRTags;
                        }
                        // Cancellation is checked after the write, so the value just read is kept
                        // before the method returns.
                        bgwWorker.ReportProgress(0);
                        if (bgwWorker.CancellationPending)
                        {
                            return;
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
                _log.Debug("END: PopulatePOSAllProdConfigFields");
            }
        }

        /// <summary>
        /// Uses the same pattern as the all-products read, but rows are chosen by Group =
        /// strProdNumber. The product number selects rows only and is not sent to the device.
        /// </summary>
        public void PopulatePOSProductFields(string strProdNumber, object sender)
        {
            string strLCRTags = "";
            DataRow[] drs = null;

            try
            {
                _log.Debug("START: PopulatePOSProductFields");
                if (clsVariablesCS._clsLCRComm.IsConnected)
                {
                    BackgroundWorker bgwWorker = sender as BackgroundWorker;

                    for (int i = (int)LCR_FIELDS.LCR_FIELD_CONFIG_POS_PROD_INPUTSOURCE; i <= (int)LCR_FIELDS.LCR_FIELD_CONFIG_POS_PROD_INDEXBIASAPPLICATION; i++)
                    {
                        strLCRTags = clsVariablesCS._clsLCRComm.LCPGetField((LCR_FIELDS)i);
                        // Five fields get the first-character conversion. For example, a reply
                        // starting with the character of code 1 is stored as "1", while an empty
                        // reply is stored as an empty string.
                        switch ((LCR_FIELDS)i)
                        {
                            case LCR_FIELDS.LCR_FIELD_CONFIG_POS_PROD_INPUTSOURCE:
                            case LCR_FIELDS.LCR_FIELD_CONFIG_POS_PROD_ALARMACTIONS:
                            case LCR_FIELDS.LCR_FIELD_CONFIG_POS_PROD_INDEXBIASAPPLICATION: 
                            case LCR_FIELDS.LCR_FIELD_CONFIG_POS_PROD_SETPOINT1ACTION:
                            case LCR_FIELDS.LCR_FIELD_CONFIG_POS_PROD_SETPOINT2ACTION:
                                if (strLCRTags != "")
                                {
                                    byte byteTemp = System.Convert.ToByte(strLCRTags.ToCharArray()[0]);
                                    strLCRTags = byteTemp.ToString();
                                
                                }
                                break;
                        }
                        // Rows are matched by product Group and field number, and only the first
                        // match is written.
                        drs = _dstConfiguration.Tables["POSPRODUCT"].Select("Group = '" + strProdNumber + "' AND ID = '" + i.ToString() + "'");
                        if ((drs != null) && (drs.Length > 0))
                        {
                            drs[0]["Value"] = strLCRTags;
                        }
                        bgwWorker.ReportProgress(0);
                        if (bgwWorker.CancellationPending)
                        {
                            return;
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
                _log.Debug("END: PopulatePOSProductFields");
            }
        }

        /// <summary>
        /// Reads the cash-discount settings for one category: two single fields first, then three
        /// indexed intervals.
        /// </summary>
        public void PopulatePOSCashDiscountFields(string strPOSCashCategory, object sender)
        {
            string strLCRTags = "";
            DataRow[] drs = null;
            // These two fields are read before any interval index is set, in the order given.
            LCR_FIELDS[] POSCashFields = { LCR_FIELDS.LCR_FIELD_CONFIG_POS_CASH_SENSORCONFIGONRELOAD, LCR_FIELDS.LCR_FIELD_CONFIG_POS_CASH_VOLUMECALCSAMPLETYPE };

            try
            {
                _log.Debug("START: PopulatePOSCashDiscountFields");
                if (clsVariablesCS._clsLCRComm.IsConnected)
                {
                    BackgroundWorker bgwWorker = sender as BackgroundWorker;
                    foreach (LCR_FIELDS fld in POSCashFields)
                    {
                        int i = (int)fld;
                        strLCRTags = clsVariablesCS._clsLCRComm.LCPGetField((LCR_FIELDS)i);
                        // Only the sample-type field is converted to a numeric code; the
                        // sensor-config field is stored as returned.
                        switch ((LCR_FIELDS)i)
                        {
                            case LCR_FIELDS.LCR_FIELD_CONFIG_POS_CASH_VOLUMECALCSAMPLETYPE:
                                if (strLCRTags != "")
                                {
                                    byte byteTemp = System.Convert.ToByte(strLCRTags.ToCharArray()[0]);
                                    strLCRTags = byteTemp.ToString();
                                }
                                break;
                        }
                        drs = _dstConfiguration.Tables["POSCASH"].Select("Group = '" + strPOSCashCategory + "' AND ID = '" + i.ToString() + "'");
                        if ((drs != null) && (drs.Length > 0))
                        {
                            drs[0]["Value"] = strLCRTags;
                        }
                        bgwWorker.ReportProgress(0);
                        if (bgwWorker.CancellationPending)
                        {
                            return;
                        }
                    }
                    // Intervals are walked from device index 2 down to 0, and each LCPSetField
                    // selects the interval whose fields the inner loop then reads. The row Group
                    // is the one-based interval, so index 2 fills Group '3' and index 0 fills
                    // Group '1'. A refused index write skips only that interval.
                    for (int i = 2; i >= 0; i--)
                    {
                        if (clsVariablesCS._clsLCRComm.LCPSetField(LCR_FIELDS.LCR_FIELD_CONFIG_POS_CASH_INTERVALINDEX, i.ToString()) == true)
                        {
                            // Every field number from the discount percentage through the max rate
                            // is read for the selected interval and stored verbatim.
                            for (int j = (int)LCR_FIELDS.LCR_FIELD_CONFIG_POS_CASH_INTERVALDISCOUNTPERCENTAGE; j <= (int)LCR_FIELDS.LCR_FIELD_CONFIG_POS_CASH_INTERVALMAXRATE; j++)
                            {
                                strLCRTags = clsVariablesCS._clsLCRComm.LCPGetField((LCR_FIELDS)j);
                                drs = _dstConfiguration.Tables["POSCASHINTERVAL"].Select("MasterGroup = '" + strPOSCashCategory + "' AND Group = '" + (i + 1).ToString() + "' AND ID = '" + j.ToString() + "'");
                                if ((drs != null) && (drs.Length > 0))
                                {
                                    drs[0]["Value"] = strLCRTags;
                                }
                                bgwWorker.ReportProgress(0);
                                if (bgwWorker.CancellationPending)
                                {
                                    // Returning here ends the whole method, so lower-index
                                    // intervals stay unread.
                                    return;
                                }
                            }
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
                _log.Debug("END: PopulatePOSCashDiscountFields");
            }
        }

        /// <summary>
        /// Volume-discount counterpart of the cash method, writing to POSVOLUME and
        /// POSVOLUMEINTERVAL rows for strPOSVolCategory.
        /// </summary>
        public void PopulateVolCashDiscountFields(string strPOSVolCategory, object sender)
        {
            string strLCRTags = "";
            DataRow[] drs = null;
            LCR_FIELDS[] POSVolFields = { LCR_FIELDS.LCR_FIELD_CONFIG_POS_VOLUME_SENSORCONFIGONRELOAD, LCR_FIELDS.LCR_FIELD_CONFIG_POS_VOLUME_VOLUMECALCSAMPLETYPE };

            try
            {
                _log.Debug("START: PopulateVolCashDiscountFields");
                if (clsVariablesCS._clsLCRComm.IsConnected)
                {
                    BackgroundWorker bgwWorker = sender as BackgroundWorker;
                    foreach (LCR_FIELDS fld in POSVolFields)
                    {
                        int i = (int)fld;
                        strLCRTags = clsVariablesCS._clsLCRComm.LCPGetField((LCR_FIELDS)i);
                        // Unlike in the cash method, both single fields here get the
                        // first-character numeric conversion.
                        switch ((LCR_FIELDS)i)
                        {
                            case LCR_FIELDS.LCR_FIELD_CONFIG_POS_VOLUME_SENSORCONFIGONRELOAD:
                            case LCR_FIELDS.LCR_FIELD_CONFIG_POS_VOLUME_VOLUMECALCSAMPLETYPE:
                                if (strLCRTags != "")
                                {
                                    byte byteTemp = System.Convert.ToByte(strLCRTags.ToCharArray()[0]);
                                    strLCRTags = byteTemp.ToString();
                                }
                                break;
                        }

                        // The category string selects the row Group and is not sent to the device.
                        drs = _dstConfiguration.Tables["POSVOLUME"].Select("Group = '" + strPOSVolCategory + "' AND ID = '" + i.ToString() + "'");
                        if ((drs != null) && (drs.Length > 0))
                        {
                            drs[0]["Value"] = strLCRTags;
                        }
                        bgwWorker.ReportProgress(0);
                        if (bgwWorker.CancellationPending)
                        {
                            return;
                        }
                    }

                    // Uses the same descending walk: device index i selects the interval, which is
                    // stored as Group i + 1, so index 0 fills Group '1'.
                    for (int i = 2; i >= 0; i--)
                    {
                        if (clsVariablesCS._clsLCRComm.LCPSetField(LCR_FIELDS.LCR_FIELD_CONFIG_POS_VOLUME_INTERVALINDEX, i.ToString()) == true)
                        {
                            // Every field from the discount percentage through the criterion is
                            // read for the selected interval, with no conversion.
                            for (int j = (int)LCR_FIELDS.LCR_FIELD_CONFIG_POS_VOLUME_INTERVALDISCOUNTPERCENTAGE; j <= (int)LCR_FIELDS.LCR_FIELD_CONFIG_POS_VOLUME_INTERVALCRITERION; j++)
                            {
                                strLCRTags = clsVariablesCS._clsLCRComm.LCPGetField((LCR_FIELDS)j);
                                drs = _dstConfiguration.Tables["POSVOLUMEINTERVAL"].Select("MasterGroup = '" + strPOSVolCategory + "' AND Group = '" + (i + 1).ToString() + "' AND ID = '" + j.ToString() + "'");
                                if ((drs != null) && (drs.Length > 0))
                                {
                                    drs[0]["Value"] = strLCRTags;
                                }
                                bgwWorker.ReportProgress(0);
                                if (bgwWorker.CancellationPending)
                                {
                                    return;
                                }
                            }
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
                _log.Debug("END: PopulateVolCashDiscountFields");
            }
        }

        /// <summary>
        /// Reads the default tax ID, then ten lettered tax entries, for one category.
        /// </summary>
        public void PopulateTaxFields(string strPOSTaxCategory, object sender)
        {
            string strLCRTags = "";
            DataRow[] drs = null;

            try
            {
                _log.Debug("START: PopulateTaxFields");
                if (clsVariablesCS._clsLCRComm.IsConnected)
                {
                    BackgroundWorker bgwWorker = sender as BackgroundWorker;

                    // The default tax ID is read before any index is set and is stored in POSTAX
                    // verbatim.
                    strLCRTags = clsVariablesCS._clsLCRComm.LCPGetField(LCR_FIELDS.LCR_FIELD_CONFIG_POS_TAX_DEFAULTTAXID);
                    drs = _dstConfiguration.Tables["POSTAX"].Select("Group = '" + strPOSTaxCategory + "' AND ID = '" + ((int)LCR_FIELDS.LCR_FIELD_CONFIG_POS_TAX_DEFAULTTAXID).ToString() + "'");
                    if ((drs != null) && (drs.Length > 0))
                    {
                        drs[0]["Value"] = strLCRTags;
                    }
                    bgwWorker.ReportProgress(0);
                    if (bgwWorker.CancellationPending)
                    {
                        return;
                    }

                    // Tax entries are indexed by letter rather than number. Convert.ToChar(65 + i)
                    // gives "J" for i = 9 down to "A" for i = 0, and the same letter is sent to
                    // the device and used as the row Group.
                    for (int i = 9; i >= 0; i--)
                    {
                        if (clsVariablesCS._clsLCRComm.LCPSetField(LCR_FIELDS.LCR_FIELD_CONFIG_POS_TAX_INDEX, Convert.ToChar(65 + i).ToString()) == true)
                        {
                            // Each field from LCR_FIELD_CONFIG_POS_TAX_ID through
                            // LCR_FIELD_CONFIG_POS_TAX_RATE is read for the selected letter. A
                            // refused index write skips that letter.
                            for (int j = (int)LCR_FIELDS.LCR_FIELD_CONFIG_POS_TAX_ID; j <= (int)LCR_FIELDS.LCR_FIELD_CONFIG_POS_TAX_RATE; j++)
                            {
                                strLCRTags = clsVariablesCS._clsLCRComm.LCPGetField((LCR_FIELDS)j);
                                drs = _dstConfiguration.Tables["POSTAXID"].Select("MasterGroup = '" + strPOSTaxCategory + "' AND Group = '" + Convert.ToChar(65 + i).ToString() + "' AND ID = '" + j.ToString() + "'");
                                if ((drs != null) && (drs.Length > 0))
                                {
                                    drs[0]["Value"] = strLCRTags;
                                }
                                bgwWorker.ReportProgress(0);
                                if (bgwWorker.CancellationPending)
                                {
                                    return;
                                }
                            }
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
                _log.Debug("END: PopulateTaxFields");
            }
        }

        /// <summary>
        /// Reads each field from LCR_FIELD_CONFIG_POS_MISC_NAME through
        /// LCR_FIELD_CONFIG_POS_MISC_INDEXUNITS into POSMISC rows for one category.
        /// </summary>
        public void PopulateMiscChargeFields(string strPOSMiscChargeCategory, object sender)
        {
            string strLCRTags = "";
            DataRow[] drs = null;

            try
            {
                _log.Debug("START: PopulateMiscChargeFields");
                if (clsVariablesCS._clsLCRComm.IsConnected)
                {
                    BackgroundWorker bgwWorker = sender as BackgroundWorker;

                    for (int i = (int)LCR_FIELDS.LCR_FIELD_CONFIG_POS_MISC_NAME; i <= (int)LCR_FIELDS.LCR_FIELD_CONFIG_POS_MISC_INDEXUNITS; i++)
                    {
                        strLCRTags = clsVariablesCS._clsLCRComm.LCPGetField((LCR_FIELDS)i);
                        // The two listed fields are converted to the numeric code of their first
                        // character. The tax-group case takes effect only if its value lies within
                        // the loop's span.
                        switch ((LCR_FIELDS)i)
                        {
                            case LCR_FIELDS.LCR_FIELD_MISC_CHARGE_TAX_GROUP:
                            case LCR_FIELDS.LCR_FIELD_CONFIG_POS_MISC_INDEXUNITS:
                                if (strLCRTags != "")
                                {
                                    byte byteTemp = System.Convert.ToByte(strLCRTags.ToCharArray()[0]);
                                    strLCRTags = byteTemp.ToString();
                                }
                                break;
                        }
                        // Rows are matched by category Group and field number, and the first match
                        // receives the reply.
                        drs = _dstConfiguration.Tables["POSMISC"].Select("Group = '" + strPOSMiscChargeCategory + "' AND ID = '" + i.ToString() + "'");
                        if ((drs != null) && (drs.Length > 0))
                        {
                            drs[0]["Value"] = strLCRTags;
                        }
                        bgwWorker.ReportProgress(0);
                        if (bgwWorker.CancellationPending)
                        {
                            return;
                        }
                    }
                }
            }
            catch (Exception ex)
            {
                // Logged and swallowed like the other methods, so rows written before the failure
                // keep their new values.
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: PopulateMiscChargeFields");
            }
        }

        #endregion "POS" Fields Methods

        #endregion "Populate" Methods

        #endregion Public Methods
    }
}
