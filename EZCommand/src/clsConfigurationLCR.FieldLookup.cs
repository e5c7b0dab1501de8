/*
 * Reads configuration field values for the device-backed configuration editor and writes numeric
 * values into form controls. When clsVariablesCS._clsLCRComm reports a connection, each lookup may
 * select a record on the device by writing a selection field, reads the requested field, and may
 * write the class's current record number back. When not connected, the same lookup reads the
 * "Value" column from the matching table in _dstConfiguration, keyed by Group, an optional
 * MasterGroup and the numeric field ID. Numeric record numbers are sent to the device as the
 * number minus one in most lookups. PopulateGeneralConfigFields walks a control tree on a
 * BackgroundWorker and copies live GENERAL field values into the GENERAL table. Exceptions are
 * caught and logged, and lookups then return an empty string.
 */
using System;
using System.Data;
using System.Windows.Forms;
using System.Linq;
using System.ComponentModel;

using LCRComm;
using SystemFrameworkCS;

using NLog;

namespace EZCommand
{
    public partial class clsConfigurationLCR
    {  
        #region Subs and Functions
        /// <summary>
        /// FormatField puts the result into ctl.Text and always returns "", so callers read the
        /// formatted value from the control, not from the return value. strTag is parsed only in
        /// the FLOAT case, where its first '|' segment is read as a field ID.
        /// </summary>
        public string FormatField(clsLCPAPI.LCR_DATA_TYPES intDataType, Control ctl, double dblValue, string strTag)
        {
            try
            {
                _log.Debug("START: FormatField");
                // Each data type picks one way of turning dblValue into text; types not matched
                // here and below FIXED_POINT_0 leave the control's text unchanged.
                switch (intDataType)
                {
                    // Default double formatting, so 12.0 shows as "12" and a fractional value
                    // keeps its digits.
                    case clsLCPAPI.LCR_DATA_TYPES.INTEGER:  // Direct conversion to string
                        ctl.Text = dblValue.ToString();
                        break;
                    case clsLCPAPI.LCR_DATA_TYPES.FLOAT:    // No formatting needed on Temp Accuracy
                        // The control is left as it is when the tag's first '|' segment equals the
                        // PRODUCT_TEMPERATURE_ACCURACY field ID. A first segment that is not a
                        // plain integer, such as "12,3", makes Convert throw, and the catch below
                        // logs it.
                        if (Convert.ToInt32(strTag.Split('|')[0]) != (int)clsLCPAPI.LCR_FIELDS.PRODUCT_TEMPERATURE_ACCURACY)
                        {
                            ctl.Text = dblValue.ToString();    // No formatting needed on Slope or Intercept
                        }
                        break;
                    case clsLCPAPI.LCR_DATA_TYPES.VOLUME:   // 6 digit fixed point numerical with null termination
                        // The volume text comes from VolumeToASCIIZ, given the value's default
                        // string form and false as its second argument.
                        ctl.Text = clsVariablesCS._clsLCRComm.VolumeToASCIIZ(dblValue.ToString(), false);
                        break;
                    case clsLCPAPI.LCR_DATA_TYPES.OTHER:    // Non-linear formatting included for custom needs
                        // The "g" format picks fixed or scientific notation by magnitude: 12.5
                        // stays "12.5", while 0.000012 becomes "1.2E-05".
                        ctl.Text = String.Format("{0:g}", dblValue);
                        break;
                    default:
                        // The default branch handles the fixed-point types as two runs of
                        // consecutive enum members, where the offset from the start of a run is
                        // the number of decimals.
                        string strFormat = "";
                        // FIXED_POINT_2 is tested first because its run lies above FIXED_POINT_0.
                        // Checking FIXED_POINT_0 first would also match these members and give too
                        // many decimals.
                        if (intDataType >= clsLCPAPI.LCR_DATA_TYPES.FIXED_POINT_2)
                        {
                            // Subtracting two enum values yields their underlying integer. A type
                            // three members past FIXED_POINT_2 gives "{0:f3}", so 2.5 shows as
                            // "2.500".
                            strFormat = @"{0:f" + (intDataType - clsLCPAPI.LCR_DATA_TYPES.FIXED_POINT_2) + @"}";
                            ctl.Text = String.Format(strFormat, dblValue);
                        }
                        else if (intDataType >= clsLCPAPI.LCR_DATA_TYPES.FIXED_POINT_0)
                        {
                            // Here FIXED_POINT_0 itself gives "{0:f0}", so 2.5 is rounded to a
                            // whole number. The next member gives "{0:f1}" and "2.5".
                            strFormat = @"{0:f" + (intDataType - clsLCPAPI.LCR_DATA_TYPES.FIXED_POINT_0) + @"}";
                            ctl.Text = String.Format(strFormat, dblValue);
                        }
                        break;
                }
            }
            catch (Exception x)
            {
                // Any exception, from parsing the tag or from the control, is logged, and the
                // method still returns "".
                _log.ErrorException(x.Message, x);
            }
            finally
            {
                _log.Debug("END: FormatField");
            }

            // Return string
            return "";
        }
        #region Field Lookup Subs and Functions
        // CALIBRATION Field Lookup
        public string CalibrationFieldLookup(string strCalibrationNumber, clsLCPAPI.LCR_FIELDS intFieldID, bool blnSetNumber, bool blnRestoreNumber)
        {
            // Looks up one calibration field. When online, intFieldID is read from whatever
            // calibration the device has selected, after optionally selecting strCalibrationNumber
            // and before optionally switching back to ProductNumber. When offline, the CALIBRATION
            // table is searched first and the PRODUCT table second.
            string strValue = "";
            DataRow[] rowFindResults = null;

            try
            {
                _log.Debug("START: CalibrationFieldLookup");
                // The connection flag decides the source: the live device, or the rows already
                // held in _dstConfiguration.
                if (clsVariablesCS._clsLCRComm.IsConnected == true)
                {
                    // Load current calibration, if requested
                    if (blnSetNumber == true)
                    {
                        // The device selection is the caller's number minus one, so "3" selects
                        // index 2. A failed write returns "" without reading. A non-numeric number
                        // throws, is logged, and also ends in "".
                        if (clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.PRODUCT_CALIBRATIONS, (Convert.ToInt32(strCalibrationNumber) - 1).ToString()) == false)
                        {
                            return "";
                        }
                    }

                    // Retreive field
                    strValue = clsVariablesCS._clsLCRComm.LCPGetField(intFieldID);

                    // Restore original calibration, if requested (and necessary)
                    if (blnRestoreNumber == true)
                    {
                        // The numbers are compared as text, so "03" counts as different from
                        // ProductNumber 3 and causes a restore. When the text matches, the device
                        // still shows the caller's calibration and is not written again.
                        if (ProductNumber.ToString() != strCalibrationNumber)  // No need to restore if we didn't change
                        {
                            // A negative ProductNumber returns the value read and leaves the
                            // device on strCalibrationNumber's calibration.
                            if (ProductNumber < 0)   // No need to restore if we were not called on a product
                            {
                                return strValue;
                            }
                            // The restore uses the same minus-one rule as the selection. If the
                            // write fails, the value already read is discarded and "" is returned.
                            if (clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.PRODUCT_CALIBRATIONS, (ProductNumber - 1).ToString()) == false)
                            {
                                return "";
                            }
                        }
                    }

                    return strValue;
                }
                else
                {
                    // Group and ID are compared as quoted strings in the DataTable filter, and
                    // only the first matching row is used.
                    rowFindResults = _dstConfiguration.Tables["CALIBRATION"].Select("Group = '" + strCalibrationNumber + "' AND ID = '" + Convert.ToInt32(intFieldID) + "'");
                    if (rowFindResults.Length > 0)
                    {
                        // FieldType holds one type byte per field ID. Types from TEXT up to, but
                        // not including, FORMAT keep a single character as its numeric code in the
                        // table, so this turns a stored "65" back into "A". A stored value above
                        // 255 makes Convert.ToByte throw, and the method returns "".
                        if ((clsVariablesCS._clsLCRComm.FieldType[(int)intFieldID] >= (byte)clsLCPAPI.LCR_DATA_TYPES.TEXT) &&
                            (clsVariablesCS._clsLCRComm.FieldType[(int)intFieldID] < (byte)clsLCPAPI.LCR_DATA_TYPES.FORMAT))
                        {
                            return strValue = Convert.ToChar(Convert.ToByte(rowFindResults[0]["Value"])).ToString();
                        }
                        else
                        {
                            return strValue = rowFindResults[0]["Value"].ToString();
                        }
                    }
                    else
                    {
                        // With no CALIBRATION row, the same Group and ID are looked up in PRODUCT
                        // with the same character conversion. If neither table has a row, the
                        // method falls through to "".
                        rowFindResults = _dstConfiguration.Tables["PRODUCT"].Select("Group = '" + strCalibrationNumber + "' AND ID = '" + Convert.ToInt32(intFieldID) + "'");
                        if (rowFindResults.Length > 0)
                        {
                            if ((clsVariablesCS._clsLCRComm.FieldType[(int)intFieldID] >= (byte)clsLCPAPI.LCR_DATA_TYPES.TEXT) &&
                                (clsVariablesCS._clsLCRComm.FieldType[(int)intFieldID] < (byte)clsLCPAPI.LCR_DATA_TYPES.FORMAT))
                            {
                                return strValue = Convert.ToChar(Convert.ToByte(rowFindResults[0]["Value"])).ToString();
                            }
                            else
                            {
                                return strValue = rowFindResults[0]["Value"].ToString();
                            }
                        }
                    }
                }
            }
            catch (Exception x)
            {
                // A failed conversion, parse or device call is logged here, and the method then
                // returns "".
                _log.ErrorException(x.Message, x);
            }
            finally
            {
                _log.Debug("END: CalibrationFieldLookup");
            }

            // Return string or field
            return "";
        }
        
        // LINEARIZATIONPOINT Field Lookup
        public string LinearizationPointFieldLookup(string strCalibrationNumber, string strLinearizationPointNumber, clsLCPAPI.LCR_FIELDS intFieldID, bool blnSetNumber, bool blnRestoreNumber)
        {
            // Same online and offline pattern as the calibration lookup, but the selection is a
            // linearization point. strCalibrationNumber is used only offline, as MasterGroup, so
            // online reads use whatever calibration the device already has selected.
            string strValue = "";
            DataRow[] rowFindResults = null;

            try
            {
                _log.Debug("START: LinearizationPointFieldLookup");
                if (clsVariablesCS._clsLCRComm.IsConnected == true)
                {
                    // Load current point, if requested
                    if (blnSetNumber == true)
                    {
                        // The point number minus one is written to
                        // SELECTED_LINEARIZATION_POINT_NUMBER, so point "1" selects index 0.
                        if (clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.SELECTED_LINEARIZATION_POINT_NUMBER, (Convert.ToInt32(strLinearizationPointNumber) - 1).ToString()) == false)
                        {
                            return "";
                        }
                    }

                    // Retreive field
                    strValue = clsVariablesCS._clsLCRComm.LCPGetField(intFieldID);

                    // Restore original point, if requested (and necessary)
                    if (blnRestoreNumber == true)
                    {
                        // The restore target is LinearizationPointNumber, compared as text with
                        // the caller's point number just as in the calibration lookup.
                        if (LinearizationPointNumber.ToString() != strLinearizationPointNumber)
                        {
                            if (LinearizationPointNumber < 0)   // No need to restore if we were not called on a linearization point
                            {
                                return strValue;
                            }
                            // A failed restore discards the value already read and returns "".
                            if (clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.SELECTED_LINEARIZATION_POINT_NUMBER, (LinearizationPointNumber - 1).ToString()) == false)
                            {
                                return "";
                            }
                        }
                    }

                    return strValue;
                }
                else
                {
                    // Offline rows need all three keys to match: calibration as MasterGroup, point
                    // as Group, and field ID. There is no second table to fall back on.
                    rowFindResults = _dstConfiguration.Tables["LINEARIZATIONPOINT"].Select("MasterGroup = '" + strCalibrationNumber +
                                                                                         "' AND Group = '" + strLinearizationPointNumber +
                                                                                         "' AND ID = '" + Convert.ToInt32(intFieldID) + "'");
                    if (rowFindResults.Length > 0)
                    {
                        // Character-type fields are turned back from their stored byte code into
                        // one character, as in the calibration lookup.
                        if ((clsVariablesCS._clsLCRComm.FieldType[(int)intFieldID] >= (byte)clsLCPAPI.LCR_DATA_TYPES.TEXT) &&
                            (clsVariablesCS._clsLCRComm.FieldType[(int)intFieldID] < (byte)clsLCPAPI.LCR_DATA_TYPES.FORMAT))
                        {
                            return strValue = Convert.ToChar(Convert.ToByte(rowFindResults[0]["Value"])).ToString();
                        }
                        else
                        {
                            return strValue = rowFindResults[0]["Value"].ToString();
                        }
                    }
                }
            }
            catch (Exception x)
            {
                _log.ErrorException(x.Message, x);
            }
            finally
            {
                _log.Debug("END: LinearizationPointFieldLookup");
            }

            // Return string or field
            return "";
        }
        
        // POSPRODUCT Field Lookup
        public string POSProductFieldLookup(string strPOSProductNumber, clsLCPAPI.LCR_FIELDS intFieldID, bool blnSetProduct, bool blnRestoreProduct)
        {
            // Unlike the other lookups, this one writes no START/END debug entries and has no
            // finally block. The POS product number is written to and restored on the device as
            // given, with no minus-one step, and offline values are returned without character
            // conversion.
            string strValue = "";
            DataRow[] rowFindResults = null;

            try
            {
                if (clsVariablesCS._clsLCRComm.IsConnected == true)                                                                    // If connected
                {
                    // Load current POS product, if requested
                    if (blnSetProduct == true)
                    {
                        // strPOSProductNumber goes to POS_PRODUCT_FILL_INDEX unchanged, so "3"
                        // selects index 3 rather than 2.
                        if (clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.POS_PRODUCT_FILL_INDEX, strPOSProductNumber) == false)
                        {
                            return "";
                        }
                    }

                    // Retreive field
                    strValue = clsVariablesCS._clsLCRComm.LCPGetField(intFieldID);

                    // Restore original POS product, if requested (and necessary)
                    if (blnRestoreProduct == true)
                    {
                        // The numbers are compared as text. When POSProductNumber's text already
                        // matches the caller's, there is nothing to restore.
                        if (POSProductNumber.ToString() != strPOSProductNumber)                                                  // No need to restore if we didn't change
                        {
                            // With a negative POSProductNumber the raw device text is returned
                            // here, before the category and PLU conversion below.
                            if (POSProductNumber < 0)                                                                               // No need to restore if we were not called on a POS product
                            {
                                return strValue;                                                                               // Return string or field
                            }
                            // The restore writes POSProductNumber unchanged, matching the way the
                            // selection above was written.
                            if (clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.POS_PRODUCT_FILL_INDEX, POSProductNumber.ToString()) == false)
                            {
                                return "";
                            }
                        }
                    }

                    // For these four fields the device reply is one character whose code is the
                    // value, so "A" becomes "65". An empty reply makes ToCharArray()[0] throw, and
                    // the catch turns that into "".
                    switch (intFieldID)
                    {
                        case clsLCPAPI.LCR_FIELDS.POS_PRODUCT_TAX_CATEGORY:
                        case clsLCPAPI.LCR_FIELDS.POS_PRODUCT_DISCOUNT_CATEGORY:
                        case clsLCPAPI.LCR_FIELDS.POS_PRODUCT_PLU_NUMBER:
                        case clsLCPAPI.LCR_FIELDS.POS_PRODUCT_PLU_STATE:
                            strValue = Convert.ToByte(strValue.ToCharArray()[0]).ToString();
                            break;
                    }

                    return strValue;
                }
                else
                {
                    // Grabs the value of the given POS product number for the given field ID
                    rowFindResults = _dstConfiguration.Tables["POSPRODUCT"].Select("Group = '" + strPOSProductNumber + "' AND ID = '" + Convert.ToInt32(intFieldID) + "'");

                    // Offline, the stored text is returned as is. If no row matches Group and ID,
                    // the method falls through to "".
                    if (rowFindResults.Length > 0)
                    {
                        // Return value found
                        return strValue = rowFindResults[0]["Value"].ToString();
                    }
                }
            }
            catch (Exception x)
            {
                // Exceptions are logged, and the method then returns "".
                _log.ErrorException(x.Message, x);
            }

            // Return string or field
            return "";
        }

        // POSCASH Field Lookup
        public string POSCashDiscountFieldLookup(string strCashNumber, clsLCPAPI.LCR_FIELDS intFieldID, bool blnSetProduct, bool blnRestoreProduct)
        {
            // Same shape as the calibration lookup, but with POS_CASH_DISCOUNT_NUMBER as the
            // selection field, POSCashNumber as the restore target and the POSCASH table offline.
            // There is no character conversion and no second table.
            string strValue = "";
            DataRow[] rowFindResults = null;

            try
            {
                _log.Debug("START: POSCashDiscountFieldLookup");
                if (clsVariablesCS._clsLCRComm.IsConnected == true)
                {
                    // Load current cash discount, if requested
                    if (blnSetProduct == true)
                    {
                        // The cash discount number minus one is written, so "1" selects index 0. A
                        // failed write returns "" without reading.
                        if (clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.POS_CASH_DISCOUNT_NUMBER, (Convert.ToInt32(strCashNumber) - 1).ToString()) == false)
                        {
                            return "";
                        }
                    }

                    // Retreive field
                    strValue = clsVariablesCS._clsLCRComm.LCPGetField(intFieldID);

                    // Restore original cash discount, if requested (and necessary)
                    if (blnRestoreProduct == true)
                    {
                        // When POSCashNumber's text equals the caller's number, the device already
                        // shows the caller's cash discount and nothing is written back.
                        if (POSCashNumber.ToString() != strCashNumber)
                        {
                            if (POSCashNumber < 0)      // No need to restore if we were not called on a cash discount
                            {
                                return strValue;
                            }
                            // The restore uses the same minus-one rule. If it fails, the value
                            // already read is dropped and "" is returned.
                            if (clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.POS_CASH_DISCOUNT_NUMBER, (POSCashNumber - 1).ToString()) == false)
                            {
                                return "";
                            }
                        }
                    }

                    return strValue;
                }
                else
                {
                    // Grabs the value of the given cash discount number for the given field ID
                    rowFindResults = _dstConfiguration.Tables["POSCASH"].Select("Group = '" + strCashNumber + "' AND ID = '" + Convert.ToInt32(intFieldID) + "'");

                    // Offline, the first matching POSCASH row's text is returned unchanged.
                    if (rowFindResults.Length > 0)
                    {
                        // Return value found
                        return strValue = rowFindResults[0]["Value"].ToString();
                    }
                }
            }
            catch (Exception x)
            {
                _log.ErrorException(x.Message, x);
            }
            finally
            {
                _log.Debug("END: POSCashDiscountFieldLookup");
            }

            // Return string or field
            return "";
        }

        // POSCASHINTERVAL Field Lookup
        public string POSCashDiscountIntervalFieldLookup(string strCashDiscount, string strCashDiscountInterval, clsLCPAPI.LCR_FIELDS intFieldID, bool blnSetProduct)
        {
            // This lookup takes no restore flag, so an interval selected here stays selected on
            // the device after the call. strCashDiscount is used only offline, as MasterGroup, so
            // online reads use the cash discount already selected on the device.
            string strValue = "";
            DataRow[] rowFindResults = null;

            try
            {
                _log.Debug("START: POSCashDiscountIntervalFieldLookup");
                if (clsVariablesCS._clsLCRComm.IsConnected == true)
                {
                    // Load current cash discount interval, if requested
                    if (blnSetProduct == true)
                    {
                        // The interval number minus one is written to
                        // POS_CASH_DISCOUNT_INTERVAL_NUMBER. Failure returns "" before any read.
                        if (clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.POS_CASH_DISCOUNT_INTERVAL_NUMBER, (Convert.ToInt32(strCashDiscountInterval) - 1).ToString()) == false)
                        {
                            return "";
                        }
                    }

                    // Retreive field
                    strValue = clsVariablesCS._clsLCRComm.LCPGetField(intFieldID);
                    return strValue;
                }
                else
                {
                    // Grabs the value of the given cash discount interval for the given field ID
                    rowFindResults = _dstConfiguration.Tables["POSCASHINTERVAL"].Select("MasterGroup = '" + strCashDiscount +
                                                                                      "' AND Group = '" + strCashDiscountInterval +
                                                                                      "' AND ID = '" + Convert.ToInt32(intFieldID) + "'");

                    // Offline rows must match cash discount, interval and field ID, and the first
                    // match is returned as stored.
                    if (rowFindResults.Length > 0)
                    {
                        // Return value found
                        return strValue = rowFindResults[0]["Value"].ToString();
                    }
                }
            }
            catch (Exception x)
            {
                _log.ErrorException(x.Message, x);
            }
            finally
            {
                _log.Debug("END: POSCashDiscountIntervalFieldLookup");
            }

            // Return string or field
            return "";
        }

        // POSMISC Field Lookup
        public string POSMiscellaneousChargeFieldLookup(string strMiscellaneousChargeNumber, clsLCPAPI.LCR_FIELDS intFieldID, bool blnSetProduct, bool blnRestoreProduct)
        {
            // Same pattern as the cash discount lookup, keyed by POS_MISC_NUMBER online and the
            // POSMISC table offline. The one addition is the PLU state conversion, which applies
            // only to device reads.
            string strValue = "";
            DataRow[] rowFindResults = null;

            try
            {
                _log.Debug("START: POSMiscellaneousChargeFieldLookup");
                if (clsVariablesCS._clsLCRComm.IsConnected == true)
                {
                    // Load current miscellaneous charge, if requested
                    if (blnSetProduct == true)
                    {
                        // The charge number minus one is written, so "2" selects index 1.
                        if (clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.POS_MISC_NUMBER, (Convert.ToInt32(strMiscellaneousChargeNumber) - 1).ToString()) == false)
                        {
                            return "";
                        }
                    }

                    // Retreive field
                    strValue = clsVariablesCS._clsLCRComm.LCPGetField(intFieldID);
                    // The conversion happens before the restore step, so the numeric form is
                    // returned on every path that returns strValue, including the early return for
                    // a negative POSMiscNumber. An empty reply throws, and the method returns "".
                    if (intFieldID == clsLCPAPI.LCR_FIELDS.POS_MISC_PLU_STATE)
                    {
                        // Convert the state character to its numeric value
                        strValue = Convert.ToByte(strValue.ToCharArray()[0]).ToString();
                    }

                    // Restore original miscellaneous charge, if requested (and necessary)
                    if (blnRestoreProduct == true)
                    {
                        // The numbers are compared as text. POSMiscNumber is written back only
                        // when it differs from the caller's number and is not negative.
                        if (POSMiscNumber.ToString() != strMiscellaneousChargeNumber)
                        {
                            if (POSMiscNumber < 0)      // No need to restore if we were not called on a miscellaneous charge
                            {
                                return strValue;
                            }
                            // The restore uses the same minus-one rule. A failed write drops the
                            // value already read.
                            if (clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.POS_MISC_NUMBER, (POSMiscNumber - 1).ToString()) == false)
                            {
                                return "";
                            }
                        }
                    }

                    return strValue;
                }
                else
                {
                    // Grabs the value of the given miscellaneous charge number for the given field ID
                    rowFindResults = _dstConfiguration.Tables["POSMISC"].Select("Group = '" + strMiscellaneousChargeNumber + "' AND ID = '" + Convert.ToInt32(intFieldID) + "'");

                    // Offline values come back as stored; the PLU state is not converted here.
                    if (rowFindResults.Length > 0)
                    {
                        // Return value found
                        return strValue = rowFindResults[0]["Value"].ToString();
                    }
                }
            }
            catch (Exception x)
            {
                _log.ErrorException(x.Message, x);
            }
            finally
            {
                _log.Debug("END: POSMiscellaneousChargeFieldLookup");
            }

            // Return string or field
            return "";
        }

        // POSTAX Field Lookup
        public string POSTaxCategoryFieldLookup(string strTaxNumber, clsLCPAPI.LCR_FIELDS intFieldID, bool blnSetProduct, bool blnRestoreProduct)
        {
            // Same pattern as the cash discount lookup, keyed by POS_TAX_CATEGORY_NUMBER online
            // with POSTaxNumber as the restore target, and by the POSTAX table offline.
            string strValue = "";
            DataRow[] rowFindResults = null;

            try
            {
                _log.Debug("START: POSTaxCategoryFieldLookup");
                if (clsVariablesCS._clsLCRComm.IsConnected == true)
                {
                    // Load current tax category, if requested
                    if (blnSetProduct == true)
                    {
                        // The tax category number minus one is written, so "1" selects index 0. A
                        // failed write returns "".
                        if (clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.POS_TAX_CATEGORY_NUMBER, (Convert.ToInt32(strTaxNumber) - 1).ToString()) == false)
                        {
                            return "";
                        }
                    }

                    // Retreive field
                    strValue = clsVariablesCS._clsLCRComm.LCPGetField(intFieldID);

                    // Restore original tax category, if requested (and necessary)
                    if (blnRestoreProduct == true)
                    {
                        // When POSTaxNumber's text equals the caller's number, the device is not
                        // written again.
                        if (POSTaxNumber.ToString() != strTaxNumber)
                        {
                            if (POSTaxNumber < 0)           // No need to restore if we were not called on a Tax Category
                            {
                                return strValue;
                            }
                            // The restore uses the same minus-one rule. A failed write discards
                            // the value already read.
                            if (clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.POS_TAX_CATEGORY_NUMBER, (POSTaxNumber - 1).ToString()) == false)
                            {
                                return "";
                            }
                        }
                    }

                    return strValue;
                }
                else
                {
                    // Grabs the value of the given tax category number for the given field ID
                    rowFindResults = _dstConfiguration.Tables["POSTAX"].Select("Group = '" + strTaxNumber + "' AND ID = '" + Convert.ToInt32(intFieldID) + "'");

                    // The first matching POSTAX row is returned as stored.
                    if (rowFindResults.Length > 0)
                    {
                        // Return value found
                        return strValue = rowFindResults[0]["Value"].ToString();
                    }
                }
            }
            catch (Exception x)
            {
                _log.ErrorException(x.Message, x);
            }
            finally
            {
                _log.Debug("END: POSTaxCategoryFieldLookup");
            }

            // Return string or field
            return "";
        }

        // POSTAXID Field Lookup
        public string POSTaxCategoryIDFieldLookup(string strTaxCategory, string strTaxCategoryID, clsLCPAPI.LCR_FIELDS intFieldID, bool blnSetProduct)
        {
            // Takes no restore flag, so the selected PLU number stays on the device.
            // strTaxCategory is used only offline, as MasterGroup, so online reads depend on the
            // tax category the device already has selected.
            string strValue = "";
            DataRow[] rowFindResults = null;

            try
            {
                _log.Debug("START: POSTaxCategoryIDFieldLookup");
                if (clsVariablesCS._clsLCRComm.IsConnected == true)
                {
                    // Load current tax category ID, if requested
                    if (blnSetProduct == true)
                    {
                        // strTaxCategoryID is written to POS_TAX_CATEGORY_PLU_NUMBER unchanged,
                        // with no minus-one step, unlike the interval lookups.
                        if (clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.POS_TAX_CATEGORY_PLU_NUMBER, strTaxCategoryID) == false)
                        {
                            return "";
                        }
                    }

                    // Retreive field
                    strValue = clsVariablesCS._clsLCRComm.LCPGetField(intFieldID);
                    return strValue;
                }
                else
                {
                    // Grabs the value of the given tax category ID for the given field ID
                    rowFindResults = _dstConfiguration.Tables["POSTAXID"].Select("MasterGroup = '" + strTaxCategory +
                                                                               "' AND Group = '" + strTaxCategoryID +
                                                                               "' AND ID = '" + Convert.ToInt32(intFieldID) + "'");

                    // Offline rows must match tax category, category ID and field ID. The first
                    // match is returned as stored.
                    if (rowFindResults.Length > 0)
                    {
                        // Return value found
                        return strValue = rowFindResults[0]["Value"].ToString();
                    }
                }
            }
            catch (Exception x)
            {
                _log.ErrorException(x.Message, x);
            }
            finally
            {
                _log.Debug("END: POSTaxCategoryIDFieldLookup");
            }

            // Return string or field
            return "";
        }

        // POSVOLUME Field Lookup
        public string POSVolumeDiscountFieldLookup(string strVolumeNumber, clsLCPAPI.LCR_FIELDS intFieldID, bool blnSetProduct, bool blnRestoreProduct)
        {
            // Same pattern as the cash discount lookup, keyed by POS_VOLUME_DISCOUNT_NUMBER online
            // with POSVolumeNumber as the restore target, and by the POSVOLUME table offline.
            string strValue = "";
            DataRow[] rowFindResults = null;

            try
            {
                _log.Debug("START: POSVolumeDiscountFieldLookup");
                if (clsVariablesCS._clsLCRComm.IsConnected == true)
                {
                    // Load current volume discount, if requested
                    if (blnSetProduct == true)
                    {
                        // The volume discount number minus one is written, so "1" selects index 0.
                        // A failed write returns "".
                        if (clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.POS_VOLUME_DISCOUNT_NUMBER, (Convert.ToInt32(strVolumeNumber) - 1).ToString()) == false)
                        {
                            return "";
                        }
                    }

                    // Retreive field
                    strValue = clsVariablesCS._clsLCRComm.LCPGetField(intFieldID);

                    // Restore original volume discount, if requested (and necessary)
                    if (blnRestoreProduct == true)
                    {
                        // The numbers are compared as text; a match means the device already shows
                        // the caller's volume discount.
                        if (POSVolumeNumber.ToString() != strVolumeNumber)
                        {
                            if (POSVolumeNumber < 0)        // No need to restore if we were not called on a Volume Discount
                            {
                                return strValue;
                            }
                            // The restore uses the same minus-one rule. A failed write discards
                            // the value already read.
                            if (clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.POS_VOLUME_DISCOUNT_NUMBER, (POSVolumeNumber - 1).ToString()) == false)
                            {
                                return "";
                            }
                        }
                    }

                    return strValue;
                }
                else
                {
                    // Grabs the value of the given volume discount number for the given field ID
                    rowFindResults = _dstConfiguration.Tables["POSVOLUME"].Select("Group = '" + strVolumeNumber + "' AND ID = '" + Convert.ToInt32(intFieldID) + "'");

                    // The first matching POSVOLUME row is returned as stored.
                    if (rowFindResults.Length > 0)
                    {
                        // Return value found
                        return strValue = rowFindResults[0]["Value"].ToString();
                    }
                }
            }
            catch (Exception x)
            {
                _log.ErrorException(x.Message, x);
            }
            finally
            {
                _log.Debug("END: POSVolumeDiscountFieldLookup");
            }

            // Return string or field
            return "";
        }

        // POSVOLUMEINTERVAL Field Lookup
        public string POSVolumeDiscountIntervalFieldLookup(string strVolumeDiscount, string strVolumeDiscountInterval, clsLCPAPI.LCR_FIELDS intFieldID, bool blnSetProduct)
        {
            // Takes no restore flag, so the selected interval stays on the device after the call.
            // strVolumeDiscount is used only offline, as MasterGroup.
            string strValue = "";
            DataRow[] rowFindResults = null;

            try
            {
                _log.Debug("START: POSVolumeDiscountIntervalFieldLookup");
                if (clsVariablesCS._clsLCRComm.IsConnected == true)
                {
                    // Load current volume discount interval, if requested
                    if (blnSetProduct == true)
                    {
                        // The interval number minus one is written to
                        // POS_VOLUME_DISCOUNT_INTERVAL_NUMBER. Failure returns "" before any read.
                        if (clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.POS_VOLUME_DISCOUNT_INTERVAL_NUMBER, (Convert.ToInt32(strVolumeDiscountInterval) - 1).ToString()) == false)
                        {
                            return "";
                        }
                    }

                    // Retreive field
                    strValue = clsVariablesCS._clsLCRComm.LCPGetField(intFieldID);
                    return strValue;
                }
                else
                {
                    // Grabs the value of the given volume discount interval for the given field ID
                    rowFindResults = _dstConfiguration.Tables["POSVOLUMEINTERVAL"].Select("MasterGroup = '" + strVolumeDiscount +
                                                                                        "' AND Group = '" + strVolumeDiscountInterval +
                                                                                        "' AND ID = '" + Convert.ToInt32(intFieldID) + "'");

                    // Offline rows must match volume discount, interval and field ID, and the
                    // first match is returned unchanged.
                    if (rowFindResults.Length > 0)
                    {
                        // Return value found
                        return strValue = rowFindResults[0]["Value"].ToString();
                    }
                }
            }
            catch (Exception x)
            {
                _log.ErrorException(x.Message, x);
            }
            finally
            {
                _log.Debug("END: POSVolumeDiscountIntervalFieldLookup");
            }

            // Return string or field
            return "";
        }
        #endregion

        // Get GENERAL configuration fields from LCP32
        public void PopulateGeneralConfigFields(Control.ControlCollection ccnControls, object sender)
        {
            // Nothing happens unless the device is connected. sender must be the BackgroundWorker
            // running this method, because it is used for progress reports and cancellation
            // checks. Each call fills GENERAL rows for the controls it visits and then refreshes
            // the PRODUCT_COUNT row.
            string strTag = "";
            string strValue = "";
            DataRow[] rowFindResults = null;

            try
            {
                _log.Debug("START: PopulateGeneralConfigFields");
                if (clsVariablesCS._clsLCRComm.IsConnected == true)
                {
                    BackgroundWorker worker = sender as BackgroundWorker;

                    // Iterate through groupboxes and panels first to gather all the appropriate controls
                    foreach (Control ctlControl in ccnControls)
                    {
                        // Controls whose names start with "gbx" or "pnl" are treated as containers
                        // and searched recursively with the same sender. An exception or
                        // cancellation inside a nested call ends only that call, and the enclosing
                        // loop goes on with its next control.
                        if (ctlControl.Name.StartsWith("gbx") || ctlControl.Name.StartsWith("pnl"))     // If it is a Group Box or Panel
                        {
                            PopulateGeneralConfigFields(ctlControl.Controls, sender);
                        }
                        else if ((!ctlControl.Name.StartsWith("lbl")) && (ctlControl.Tag != null))   // Else if it is a non-label control with a valid tag
                        {
                            // The tag is split on '|': the first segment holds the field ID,
                            // optionally followed by ",selection"; the third segment names the
                            // table. A tag with fewer than three segments throws at the next line.
                            strTag = ctlControl.Tag.ToString();
                            if (strTag.Split('|')[2] == "GENERAL")                                   // Make sure its tag is GENERAL
                            {
                                // Find row information to save relevant information in
                                rowFindResults = _dstConfiguration.Tables["GENERAL"].Select("ID = '" + strTag.Split('|')[0] + "'");
                                // The GENERAL row's ID must equal the whole first segment,
                                // including any ",selection" part such as "12,3". Controls with no
                                // matching row are skipped.
                                if ((rowFindResults == null) || (rowFindResults.Length > 0))
                                {
                                    // Get Data ID
                                    clsLCPAPI.LCR_FIELDS intFieldID = (clsLCPAPI.LCR_FIELDS)(Convert.ToInt32(strTag.Split('|')[0].Split(',')[0]));

                                    // Set selection value, if requested and if applicable for the setting
                                    if (intFieldID == clsLCPAPI.LCR_FIELDS.COMPUTER_BAUD_RATE)
                                    {
                                        // For the baud rate, the text after the comma is written
                                        // to COMPUTER_BAUD_RATE_SELECTION before the read, so the
                                        // tag must contain a comma. If the write fails, this
                                        // control is skipped and its row keeps its old value.
                                        if (clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.COMPUTER_BAUD_RATE_SELECTION,
                                                                                 ctlControl.Tag.ToString().Split('|')[0].Split(',')[1]) == false)
                                        {
                                            continue;       // move on to next general setting
                                        }
                                    }
                                    // A header line is read with its line selected in field 29, as the page reads it.
                                    else if ((intFieldID == clsLCPAPI.LCR_FIELDS.HEADER) &&
                                             (clsVariablesCS._clsLCRComm.LCPSetField((clsLCPAPI.LCR_FIELDS)29, strTag.Split('|')[0].Split(',')[1]) == false))
                                    {
                                        // If selecting the header line fails, this control is
                                        // skipped, as with the baud rate.
                                        continue;
                                    }

                                    // Retrieve Field Data
                                    strValue = clsVariablesCS._clsLCRComm.LCPGetField(intFieldID);
                                    // Every device read reports 0 percent, so the worker's
                                    // ProgressChanged handler fires once per field read rather
                                    // than receiving a percentage.
                                    worker.ReportProgress(0);
                                    // Cancellation is checked only after a read, so a cancel
                                    // request lets the current field finish and stops before the
                                    // next one. That field's row is not updated.
                                    if (worker.CancellationPending == true)
                                    {
                                        return;
                                    }

                                    // A reply containing "ERROR" leaves the table row unchanged.
                                    if (!strValue.Contains("ERROR"))
                                    {
                                        // Get Data Type
                                        clsLCPAPI.LCR_DATA_TYPES intDataType = (clsLCPAPI.LCR_DATA_TYPES)(clsVariablesCS._clsLCRComm.FieldType[Convert.ToInt32(strTag.Split('|')[0].Split(',')[0])]);
                                        // Character-type fields are stored as the character's
                                        // numeric code, the reverse of the lookup conversion: "A"
                                        // is stored as "65". An empty reply leaves the row
                                        // unchanged.
                                        if ((intDataType >= clsLCPAPI.LCR_DATA_TYPES.TEXT) && (intDataType < clsLCPAPI.LCR_DATA_TYPES.FORMAT))
                                        {
                                            if (strValue != "")
                                            {
                                                rowFindResults[0]["Value"] = Convert.ToByte(strValue.ToCharArray()[0]).ToString();
                                            }
                                        }
                                        else
                                        {
                                            // Every other type is stored exactly as the device
                                            // returned it.
                                            rowFindResults[0]["Value"] = strValue;
                                        }
                                    }
                                }
                            }
                        }
                    }
                    // Since these controls are not setup in the same fashion as the above, they need to be handled differently
                    strValue = clsVariablesCS._clsLCRComm.LCPGetField(clsLCPAPI.LCR_FIELDS.PRODUCT_COUNT);
                    // This PRODUCT_COUNT read runs at the end of every call, including each
                    // recursive call for a group box or panel. It therefore happens once per
                    // container visited, and each read reports progress and checks for
                    // cancellation.
                    worker.ReportProgress(0);
                    if (worker.CancellationPending == true)
                    {
                        return;
                    }
                    if (!strValue.Contains("ERROR"))
                    {
                        // The GENERAL row for the product count is found by the field's numeric
                        // ID, with no selection suffix.
                        rowFindResults = _dstConfiguration.Tables["GENERAL"].Select("ID = '" + ((int)clsLCPAPI.LCR_FIELDS.PRODUCT_COUNT).ToString() + "'");
                        if ((rowFindResults != null) && (rowFindResults.Length > 0))
                        {
                            rowFindResults[0]["Value"] = strValue;
                        }
                    }
                }
            }
            catch (Exception x)
            {
                // An exception is logged and ends only this call's pass. An enclosing recursive
                // call continues with its remaining controls.
                _log.ErrorException(x.Message, x);
            } finally
            {
                _log.Debug("END: PopulateGeneralConfigFields");
            }
        }
        #endregion
    }
}
