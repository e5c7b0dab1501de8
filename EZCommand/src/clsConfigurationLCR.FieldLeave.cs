/*
 * Checks and stores one configuration field when its input control loses focus. The control's Tag
 * holds a field number (the first segment before '|', up to the first comma) and a table name in
 * the third '|' segment. The field number indexes the FieldType, FieldMin, FieldMax and
 * FieldChanged arrays on clsVariablesCS._clsLCRComm. Numeric text is parsed to a double and, for
 * plain TextBox controls, clamped to the field's range with a status message. The value is then
 * written into the matching row of _dstConfiguration, picked using the product, POS or
 * linearization group numbers held on the class. A change sets FieldChanged for the field and
 * calls MakeConfigurationDirty.
 */
namespace EZCommand {
    using SystemFrameworkCS;
    using System;
    using System.Data;
    using System.Diagnostics;
    using System.Linq;
    using System.Windows.Forms;

    using C1.Win.C1Input;
    using C1.Win.C1List;

    using OldLoader;
    using NewLoader;
    using NLog;




    public partial class clsConfigurationLCR {
        /// <summary>
        /// Field number whose BYTE text is not parsed on leave. dbl keeps its sentinel for it, so
        /// the range checks below are skipped, but the table row is still updated.
        /// </summary>
        private const int ByteFieldSkippedOnLeave = 210;

        #region LEAVE CODE

        public void ctlWalk_Leave(object sender, EventArgs e) {
            bool canceled = false;
            int Number = 0;
            // Sentinel meaning no number was parsed; it equals Int32.MinValue. The range checks
            // run only when dbl differs from it, so a typed value of exactly -2147483648 is
            // treated like an unparsed one.
            double dbl = -2147483648;
            LCRComm.clsLCPAPI.LCR_DATA_TYPES lcrDataType;
            string _controlTagValue = "";
            string controlName = "";
            DataRow[] foundRows = null;
            Control ctl = null;

            try {
                _log.Debug("START: ctlWalk_Leave");

                // Controls with no Tag are not configuration fields, so they are ignored before
                // any parsing.
                ctl = (Control)sender;
                if (ctl.Tag == null) {
                    return;
                }

                _log.Info("ctlWalk_Leave, control = " + ctl.Name + ", value = " + ctl.Text);

                _controlTagValue = ctl.Tag.ToString();
                // The field number is the text before the first comma of the first '|' segment.
                // For a Tag "120,3|x|PRODUCT" it is 120, while the row lookup below uses the whole
                // segment "120,3" as ID.
                lcrDataType = (LCRComm.clsLCPAPI.LCR_DATA_TYPES)clsVariablesCS._clsLCRComm.FieldType[Convert.ToInt32(_controlTagValue.Split('|')[0].Split(',')[0])];

                // Text holding "ERROR" is left as is, so no row or FieldChanged flag is touched
                // for it.
                if (ctl.Text.Contains("ERROR")) { return; }
                // Float fields stop here entirely: no parse, no clamp, no table update and no
                // FormatField call.
                if (lcrDataType == LCRComm.clsLCPAPI.LCR_DATA_TYPES.LCR_DATATYPE_FLOAT || lcrDataType == LCRComm.clsLCPAPI.LCR_DATA_TYPES.LCR_DATATYPE_FLOAT_REV) { return; }

                // A list's text is the item shown, not a number; combos are kept by their index below.
                if (!(ctl is C1Combo))
                switch (lcrDataType) {
                    // Each numeric case turns empty text into "0" in the control itself before
                    // parsing, so a cleared box is stored as zero rather than failing the
                    // conversion.
                    case LCRComm.clsLCPAPI.LCR_DATA_TYPES.LCR_DATATYPE_INT:
                        if (ctl.Text == "") {
                            ctl.Text = "0";
                        }

                        dbl = Convert.ToDouble(ctl.Text);

                        break;
                    case LCRComm.clsLCPAPI.LCR_DATA_TYPES.LCR_DATATYPE_BYTE:
                        if (Convert.ToInt32(_controlTagValue.Split('|')[0].Split(',')[0]) != ByteFieldSkippedOnLeave) {
                            if (ctl.Text == "") {
                                ctl.Text = "0";
                            }

                            dbl = Convert.ToDouble(ctl.Text);
                        }
                        break;
                    case LCRComm.clsLCPAPI.LCR_DATA_TYPES.LCR_DATATYPE_USHORT:
                        if (ctl.Text == "") {
                            ctl.Text = "0";
                        }

                        dbl = Convert.ToDouble(ctl.Text);

                        break;
                    case LCRComm.clsLCPAPI.LCR_DATA_TYPES.LCR_DATATYPE_ULONG:
                        if (ctl.Text == "") {
                            ctl.Text = "0";
                        }

                        dbl = Convert.ToDouble(ctl.Text);

                        break;
                    default:
                        // Types at or above LCR_STRING_MIN are checked first, so they never fall
                        // into the custom-type branch. Types below LCR_DATATYPE_CUSTOM_MIN that
                        // match no case keep the sentinel and skip the range checks.
                        if ((int)lcrDataType >= (int)LCRComm.clsLCPAPI.LCR_DATA_TYPES.LCR_STRING_MIN) {
                            if (ctl.Text == "") {
                                ctl.Text = "0";
                            }

                            dbl = Convert.ToDouble(ctl.Text);
                        }
                        else if ((int)lcrDataType >= (int)LCRComm.clsLCPAPI.LCR_DATA_TYPES.LCR_DATATYPE_CUSTOM_MIN) {
                            if (ctl.Text == "") {
                                ctl.Text = "0";
                            }

                            dbl = Convert.ToDouble(ctl.Text);
                        }
                        break;
                }

                // The third Tag segment names the DataTable. Most tables are filtered by ID plus
                // the group number currently selected on this class; an unknown name leaves
                // foundRows null, so nothing is written.
                if (_controlTagValue.Split('|')[2] != null) {
                    switch (_controlTagValue.Split('|')[2]) {
                        case "GENERAL":
                            foundRows = _dstConfiguration.Tables["GENERAL"].Select("ID = '" + _controlTagValue.Split('|')[0] + "'");

                            break;
                        case "PRODUCT":
                            foundRows = _dstConfiguration.Tables["PRODUCT"].Select("ID = '" + _controlTagValue.Split('|')[0] + "' AND Group = '" + this._intProductNumber.ToString() + "'");

                            break;
                        case "CALIBRATION":
                            foundRows = _dstConfiguration.Tables["CALIBRATION"].Select("ID = '" + _controlTagValue.Split('|')[0] + "' AND Group = '" + this._intProductNumber.ToString() + "'");

                            break;
                        case "LINEARIZATIONPOINT":
                            // Linearization points are nested: Group is the point number and
                            // MasterGroup the product number.
                            foundRows = _dstConfiguration.Tables["LINEARIZATIONPOINT"].Select("ID = '" + _controlTagValue.Split('|')[0] + "' AND Group = '" + this._intLinearizationPointNumber.ToString() + "' AND MasterGroup = '" + this._intProductNumber.ToString() + "'");

                            break;
                        case "POS":
                            foundRows = _dstConfiguration.Tables["POS"].Select("ID = '" + _controlTagValue.Split('|')[0] + "'");

                            break;
                        case "POSPRODUCT":
                            foundRows = _dstConfiguration.Tables["POSPRODUCT"].Select("ID = '" + _controlTagValue.Split('|')[0] + "' AND Group = '" + this._intPOSProductNumber.ToString() + "'");

                            break;
                        case "POSCASH":
                            foundRows = _dstConfiguration.Tables["POSCASH"].Select("ID = '" + _controlTagValue.Split('|')[0] + "' AND Group = '" + this._intPOSCashNumber.ToString() + "'");

                            break;
                        case "POSCASHINTERVAL":
                            controlName = ((Control)sender).Name;
                            // The interval number is the last character of the control name, and
                            // Group is that number plus one. A name ending in "3" selects Group
                            // '4'. A non-digit last character throws and ends in the catch.
                            Number = Convert.ToInt32(controlName.Substring(controlName.Length - 1, 1));
                            foundRows = _dstConfiguration.Tables["POSCASHINTERVAL"].Select("ID = '" + _controlTagValue.Split('|')[0] + "' AND Group = '" + (Number + 1).ToString() + "' AND MasterGroup = '" + this._intPOSCashNumber.ToString() + "'");

                            break;
                        case "POSTAX":
                            foundRows = _dstConfiguration.Tables["POSTAX"].Select("ID = '" + _controlTagValue.Split('|')[0] + "' AND Group = '" + this._intPOSTaxNumber.ToString() + "'");

                            break;
                        case "POSTAXID":
                            controlName = ((Control)sender).Name;
                            Number = Convert.ToInt32(controlName.Substring(controlName.Length - 1, 1));
                            // Tax IDs are grouped by letter: Convert.ToChar(Number) + 65 is the
                            // character code of 'A' plus the digit. A name ending in "2" gives
                            // Group 'C'.
                            foundRows = _dstConfiguration.Tables["POSTAXID"].Select("ID = '" + _controlTagValue.Split('|')[0] + "' AND Group = '" + Convert.ToChar(Convert.ToChar(Number) + 65).ToString() + "' AND MasterGroup = '" + this._intPOSTaxNumber.ToString() + "'");

                            break;
                        case "POSVOLUME":
                            foundRows = _dstConfiguration.Tables["POSVOLUME"].Select("ID = '" + _controlTagValue.Split('|')[0] + "' AND Group = '" + this._intPOSVolumeNumber.ToString() + "'");

                            break;
                        case "POSVOLUMEINTERVAL":
                            controlName = ((Control)sender).Name;
                            Number = Convert.ToInt32(controlName.Substring(controlName.Length - 1, 1));
                            // Same naming rule as the cash intervals: last digit plus one, under
                            // the current volume number.
                            foundRows = _dstConfiguration.Tables["POSVOLUMEINTERVAL"].Select("ID = '" + _controlTagValue.Split('|')[0] + "' AND Group = '" + (Number + 1).ToString() + "' AND MasterGroup = '" + this._intPOSVolumeNumber.ToString() + "'");

                            break;
                        case "POSMISC":
                            foundRows = _dstConfiguration.Tables["POSMISC"].Select("ID = '" + _controlTagValue.Split('|')[0] + "' AND Group = '" + this._intPOSMiscNumber.ToString() + "'");

                            break;
                    }
                }

                //HANDLE SIMILAR CONTROLS
                if (ctl.GetType().Name == "TextBox" && dbl != -2147483648) {
                    // Range checks apply only when the control's runtime type is exactly TextBox
                    // and a number was parsed. Other control types are stored without clamping.
                    // This branch handles the PCNT field and every USHORT field; all other types
                    // go to the plain min/max check further down.
                    if (Convert.ToInt32(_controlTagValue.Split('|')[0].Split(',')[0]) == (int)LCRComm.clsLCPAPI.LCR_FIELDS.LCR_FIELD_PCNT || lcrDataType == LCRComm.clsLCPAPI.LCR_DATA_TYPES.LCR_DATATYPE_USHORT) {
                        if (Convert.ToInt32(_controlTagValue.Split('|')[0].Split(',')[0]) == (int)LCRComm.clsLCPAPI.LCR_FIELDS.LCR_FIELD_TIMEZONE) {
                            // For the time zone field, a value strictly between 0 and 1 is raised
                            // to 1. Zero is exempt from the min and max checks, so 0 is kept as
                            // typed.
                            if (dbl > 0 && dbl < 1) {
                                canceled = true;

                                // canceled records that the value was clamped. It later suppresses
                                // the "within specified range" message even when the stored text
                                // changes.
                                StatusDisplay.Invoke("The " + ((Control)sender).AccessibleName + " value is in the invalid range of " + 0.ToString() + " and " + 1.ToString(), false, false, true);

                                dbl = 1;
                            }
                            else if (dbl < clsVariablesCS._clsLCRComm.FieldMin[Convert.ToInt32(_controlTagValue.Split('|')[0].Split(',')[0])] && dbl != 0) {
                                canceled = true;

                                StatusDisplay.Invoke("The " + ((Control)sender).AccessibleName + " value is below the specified minimum of " + clsVariablesCS._clsLCRComm.FieldMin[Convert.ToInt32(_controlTagValue.Split('|')[0].Split(',')[0])].ToString(), false, false, true);

                                dbl = clsVariablesCS._clsLCRComm.FieldMin[Convert.ToInt32(_controlTagValue.Split('|')[0].Split(',')[0])];
                            }
                            else if (dbl > clsVariablesCS._clsLCRComm.FieldMax[Convert.ToInt32(_controlTagValue.Split('|')[0].Split(',')[0])] && dbl != 0) {
                                canceled = true;

                                StatusDisplay.Invoke("The " + ((Control)sender).AccessibleName + " value is above the specified maximum of " + clsVariablesCS._clsLCRComm.FieldMax[Convert.ToInt32(_controlTagValue.Split('|')[0].Split(',')[0])].ToString(), false, false, true);

                                dbl = clsVariablesCS._clsLCRComm.FieldMax[Convert.ToInt32(_controlTagValue.Split('|')[0].Split(',')[0])];
                            }
                        }
                        else {
                            if (Convert.ToInt32(_controlTagValue.Split('|')[0].Split(',')[0]) != (int)LCRComm.clsLCPAPI.LCR_FIELDS.LCR_FIELD_PREH_CAL_HIGH && Convert.ToInt32(_controlTagValue.Split('|')[0].Split(',')[0]) != (int)LCRComm.clsLCPAPI.LCR_FIELDS.LCR_FIELD_PREH_CAL_LOW) {
                                int intDecimalPlaces = 0;
                                string strFieldValue = "";
                                int lngDecimal = 0;

                                // The decimal format is read live from the device field each time.
                                // The character code of its first character (not the digit it
                                // shows) selects a scale factor: 2 gives 1, 1 gives 10, 0 gives
                                // 100, and any other code is used as the factor itself.
                                strFieldValue = clsVariablesCS._clsLCRComm.LCPGetField(LCRComm.clsLCPAPI.LCR_FIELDS.LCR_FIELD_DECIMAL_FORMAT);

                                if (strFieldValue != "" && !strFieldValue.StartsWith("ERROR")) {
                                    if (int.TryParse(Convert.ToByte(strFieldValue.ToCharArray()[0]).ToString(), out lngDecimal)) {
                                        switch (lngDecimal) {
                                            case 2:
                                                intDecimalPlaces = 1;
                                                break;
                                            case 1:
                                                intDecimalPlaces = 10;
                                                break;
                                            case 0:
                                                intDecimalPlaces = 100;
                                                break;
                                            default:
                                                intDecimalPlaces = lngDecimal;
                                                break;
                                        }
                                    }
                                }
                                else {
                                    // Falls back to the cached DecimalPlaces when the device read
                                    // is empty or reports an error, using the same 2/1/0 mapping.
                                    // Any other value leaves the factor at 0.
                                    switch (clsVariablesCS._clsLCRComm.DecimalPlaces) {
                                        case 2:
                                            intDecimalPlaces = 1;
                                            break;
                                        case 1:
                                            intDecimalPlaces = 10;
                                            break;
                                        case 0:
                                            intDecimalPlaces = 100;
                                            break;
                                    }
                                }

                                // PCNT multiplies only the minimum by the factor and compares
                                // against the unscaled maximum. For example, with FieldMin 5 and
                                // factor 10, a nonzero value below 50 is raised to 50.
                                if (Convert.ToInt32(_controlTagValue.Split('|')[0].Split(',')[0]) == (int)LCRComm.clsLCPAPI.LCR_FIELDS.LCR_FIELD_PCNT) {
                                    if (dbl < clsVariablesCS._clsLCRComm.FieldMin[Convert.ToInt32(_controlTagValue.Split('|')[0].Split(',')[0])] * intDecimalPlaces && dbl != 0) {
                                        canceled = true;

                                        StatusDisplay.Invoke("The " + ((Control)sender).AccessibleName + " value is below the specified minimum of " + (clsVariablesCS._clsLCRComm.FieldMin[Convert.ToInt32(_controlTagValue.Split('|')[0].Split(',')[0])] * intDecimalPlaces).ToString(), false, false, true);

                                        dbl = clsVariablesCS._clsLCRComm.FieldMin[Convert.ToInt32(_controlTagValue.Split('|')[0].Split(',')[0])] * intDecimalPlaces;
                                    }
                                    else if (dbl > clsVariablesCS._clsLCRComm.FieldMax[Convert.ToInt32(_controlTagValue.Split('|')[0].Split(',')[0])] && dbl != 0) {
                                        canceled = true;

                                        StatusDisplay.Invoke("The " + ((Control)sender).AccessibleName + " value is above the specified maximum of " + clsVariablesCS._clsLCRComm.FieldMax[Convert.ToInt32(_controlTagValue.Split('|')[0].Split(',')[0])].ToString(), false, false, true);

                                        dbl = clsVariablesCS._clsLCRComm.FieldMax[Convert.ToInt32(_controlTagValue.Split('|')[0].Split(',')[0])];
                                    }
                                }
                                else {
                                    // Other USHORT fields divide both limits by the factor. For
                                    // example, with FieldMax 10000 and factor 100, any nonzero
                                    // value above 100 is set to 100.
                                    if (dbl < (clsVariablesCS._clsLCRComm.FieldMin[Convert.ToInt32(_controlTagValue.Split('|')[0].Split(',')[0])] / intDecimalPlaces) && dbl != 0) {
                                        canceled = true;

                                        StatusDisplay.Invoke("The " + ((Control)sender).AccessibleName + " value is below the specified minimum of " + (clsVariablesCS._clsLCRComm.FieldMin[Convert.ToInt32(_controlTagValue.Split('|')[0].Split(',')[0])] / intDecimalPlaces).ToString(), false, false, true);

                                        dbl = clsVariablesCS._clsLCRComm.FieldMin[Convert.ToInt32(_controlTagValue.Split('|')[0].Split(',')[0])] / intDecimalPlaces;
                                    }
                                    else if (dbl > clsVariablesCS._clsLCRComm.FieldMax[Convert.ToInt32(_controlTagValue.Split('|')[0].Split(',')[0])] / intDecimalPlaces && dbl != 0) {
                                        canceled = true;

                                        StatusDisplay.Invoke("The " + ((Control)sender).AccessibleName + " value is above the specified maximum of " + (clsVariablesCS._clsLCRComm.FieldMax[Convert.ToInt32(_controlTagValue.Split('|')[0].Split(',')[0])] / intDecimalPlaces).ToString(), false, false, true);

                                        dbl = clsVariablesCS._clsLCRComm.FieldMax[Convert.ToInt32(_controlTagValue.Split('|')[0].Split(',')[0])] / intDecimalPlaces;
                                    }
                                }
                            }
                            else {
                                // The two preheat calibration fields skip decimal scaling and use
                                // their limits as stored, again exempting zero.
                                if (dbl < clsVariablesCS._clsLCRComm.FieldMin[Convert.ToInt32(_controlTagValue.Split('|')[0].Split(',')[0])] && dbl != 0) {
                                    canceled = true;

                                    StatusDisplay.Invoke("The " + ((Control)sender).AccessibleName + " value is below the specified minimum of " + clsVariablesCS._clsLCRComm.FieldMin[Convert.ToInt32(_controlTagValue.Split('|')[0].Split(',')[0])].ToString(), false, false, true);

                                    dbl = clsVariablesCS._clsLCRComm.FieldMin[Convert.ToInt32(_controlTagValue.Split('|')[0].Split(',')[0])];
                                }
                                else if (dbl > clsVariablesCS._clsLCRComm.FieldMax[Convert.ToInt32(_controlTagValue.Split('|')[0].Split(',')[0])] && dbl != 0) {
                                    canceled = true;

                                    StatusDisplay.Invoke("The " + ((Control)sender).AccessibleName + " value is above the specified maximum of " + clsVariablesCS._clsLCRComm.FieldMax[Convert.ToInt32(_controlTagValue.Split('|')[0].Split(',')[0])].ToString(), false, false, true);

                                    dbl = clsVariablesCS._clsLCRComm.FieldMax[Convert.ToInt32(_controlTagValue.Split('|')[0].Split(',')[0])];
                                }
                            }
                        }
                    }
                    else {
                        // General types have no zero exemption, so 0 below a positive minimum is
                        // raised to it.
                        if (dbl < clsVariablesCS._clsLCRComm.FieldMin[Convert.ToInt32(_controlTagValue.Split('|')[0].Split(',')[0])] || dbl < -2147483648) {
                            canceled = true;

                            StatusDisplay.Invoke("The " + ((Control)sender).AccessibleName + " value is below the specified minimum of " + clsVariablesCS._clsLCRComm.FieldMin[Convert.ToInt32(_controlTagValue.Split('|')[0].Split(',')[0])].ToString(), false, false, true);

                            dbl = clsVariablesCS._clsLCRComm.FieldMin[Convert.ToInt32(_controlTagValue.Split('|')[0].Split(',')[0])];
                        }
                        else if (clsVariablesCS._clsLCRComm.FieldMax[Convert.ToInt32(_controlTagValue.Split('|')[0].Split(',')[0])] > 0) {
                            if (dbl > clsVariablesCS._clsLCRComm.FieldMax[Convert.ToInt32(_controlTagValue.Split('|')[0].Split(',')[0])]) {
                                canceled = true;

                                StatusDisplay.Invoke("The " + ((Control)sender).AccessibleName + " value is above the specified maximum of " + clsVariablesCS._clsLCRComm.FieldMax[Convert.ToInt32(_controlTagValue.Split('|')[0].Split(',')[0])].ToString(), false, false, true);

                                dbl = clsVariablesCS._clsLCRComm.FieldMax[Convert.ToInt32(_controlTagValue.Split('|')[0].Split(',')[0])];
                            }
                        }
                        else if (dbl > (long)Int32.MaxValue) {
                            canceled = true;

                            StatusDisplay.Invoke("The " + ((Control)sender).AccessibleName + " value is above the absolute maximum of " + Int32.MaxValue.ToString(), false, false, true);

                            dbl = Int32.MaxValue;
                        }
                        else {
                            // Reached only when FieldMax is not positive and the value is within
                            // range.
                            if (e != null) {
                                StatusDisplay.Invoke("The " + ((Control)sender).AccessibleName + " value is within specified range.", false, false, false);
                            }
                        }
                    }
                }

                // Fields tagged "NONE" have no table row, so they are flagged changed on every
                // leave, whether or not the text changed.
                if (_controlTagValue.Split('|')[2] == "NONE") {
                    clsVariablesCS._clsLCRComm.FieldChanged[Convert.ToInt32(_controlTagValue.Split('|')[0].Split(',')[0])] = 1;
                }

                //UPDATE TABLE - IF FOUND

                if (foundRows != null && foundRows.Length > 0) {
                    // Combos are stored by SelectedIndex, except the IP address fields, which
                    // store the displayed text. The row is updated only when its stored string
                    // differs from the index as text.
                    if (ctl.GetType().Name == "C1Combo") {
                        if (foundRows[0]["Value"].ToString() != "") {
                            if (foundRows[0]["Value"].ToString() != ((C1Combo)ctl).SelectedIndex.ToString()) {
                                switch ((LCRComm.clsLCPAPI.LCR_FIELDS)Convert.ToInt32(_controlTagValue.Split('|')[0].Split(',')[0])) {
                                    case LCRComm.clsLCPAPI.LCR_FIELDS.LCR_FIELD_PB900_LAN_IP_ADDRESS:
                                    case LCRComm.clsLCPAPI.LCR_FIELDS.LCR_FIELD_IPCHEM_LAN_IPADDRESS:
                                    case LCRComm.clsLCPAPI.LCR_FIELDS.LCR_FIELD_PUMP_CONTROL_IPADDRESS:
                                    case LCRComm.clsLCPAPI.LCR_FIELDS.LCR_FIELD_PH1710_IPADDRESS:
                                    case LCRComm.clsLCPAPI.LCR_FIELDS.LCR_FIELD_SDI12_IP_ADDRESS:
                                    case LCRComm.clsLCPAPI.LCR_FIELDS.LCR_FIELD_AW_LAN_IP:
                                    case LCRComm.clsLCPAPI.LCR_FIELDS.LCR_FIELD_TRAFO_IPADDRESS:
                                        foundRows[0]["Value"] = ctl.Text;

                                        break;
                                    default:
                                        foundRows[0]["Value"] = ((C1Combo)ctl).SelectedIndex;

                                        break;
                                }

                                clsVariablesCS._clsLCRComm.FieldChanged[Convert.ToInt32(_controlTagValue.Split('|')[0].Split(',')[0])] = 1;

                                // Marks the whole configuration as modified after both the row and
                                // the FieldChanged flag are set.
                                MakeConfigurationDirty();
                            }
                        }
                        else {
                            // An empty stored value never equals an index string, so this branch
                            // always writes. It chooses text or index by whether the field number
                            // lies between PB900 LAN and TRAFO inclusive, rather than by the case
                            // list above.
                            if (foundRows[0]["Value"].ToString() != ((C1Combo)ctl).SelectedIndex.ToString()) {
                                // The IP address fields listed above (PB900 LAN through TRAFO) store the displayed text here too.
                                foundRows[0]["Value"] = Convert.ToInt32(_controlTagValue.Split('|')[0].Split(',')[0]) >= (int)LCRComm.clsLCPAPI.LCR_FIELDS.LCR_FIELD_PB900_LAN_IP_ADDRESS && Convert.ToInt32(_controlTagValue.Split('|')[0].Split(',')[0]) <= (int)LCRComm.clsLCPAPI.LCR_FIELDS.LCR_FIELD_TRAFO_IPADDRESS ? ctl.Text : (object)((C1Combo)ctl).SelectedIndex;
                                clsVariablesCS._clsLCRComm.FieldChanged[Convert.ToInt32(_controlTagValue.Split('|')[0].Split(',')[0])] = 1;

                                MakeConfigurationDirty();
                            }
                        }
                    }
                    else {
                        // FormatField receives the clamped value before the comparison, so what
                        // gets stored is the control's text as it stands after that call.
                        FormatField(lcrDataType, ctl, dbl, _controlTagValue);

                        if (ctl.Text != foundRows[0]["Value"].ToString()) {
                            foundRows[0]["Value"] = ctl.Text;
                            clsVariablesCS._clsLCRComm.FieldChanged[Convert.ToInt32(_controlTagValue.Split('|')[0].Split(',')[0])] = 1;

                            MakeConfigurationDirty();
                            // Shown only when the value changed and was not clamped, because a
                            // clamp has already posted its own message.
                            if (e != null && !canceled) {
                                StatusDisplay.Invoke("The " + ((Control)sender).AccessibleName + " value is within specified range.", false, false, false);
                            }
                        }
                    }
                }

                // Runs for every control that passed the early returns, including combos and
                // controls whose Tag matched no row.
                FormatField(lcrDataType, ctl, dbl, _controlTagValue);
            }
            catch (Exception ex) {
                // Exceptions are logged, not rethrown, so focus moves on even when the value was
                // not stored.
                _log.ErrorException(ex.Message, ex);
            }
            finally {
                // Logged in finally, so the END entry also follows the early returns.
                _log.Debug("END: ctlWalk_Leave");
            }
        }
        #endregion
    }
}
