/*
 * Moves an LCR configuration between three places: an XML file loaded into the DataSet
 * _dstConfiguration, the connected register through LCPSetField and a background send, and a
 * binary .lcr file. LoadFieldsFromDisk replaces the whole DataSet from the path it is given and
 * records that path in _strFQN, and ReLoadFieldsFromDisk and WriteConfigurationToLCR both call it
 * with the stored _strFQN. SaveFieldsToDisk writes the DataSet back to _strFQN, while
 * SaveDMSConfiguration reads the GENERAL, LINEARIZATIONPOINT, CALIBRATION and PRODUCT tables into
 * one ConfigSLFRecord. The _blnDirty and _blnNew flags are shared between these methods. Every
 * method logs START and END and catches its own exceptions, and each bool method turns an
 * exception into a false return.
 */
using System;
using System.Data;
using System.IO;
using System.Runtime.InteropServices;
using System.Windows.Forms;
using System.ComponentModel;
using LCRComm;
using SystemFrameworkCS;
using ManagedSLF;
using SLF;
using Dialogs;
using NLog;

namespace EZCommand
{
    public partial class clsConfigurationLCR
    {

        #region POSProductPriceUpdate

        /// <summary>
        /// When connected and asked to, this writes the price to the register. It can select the
        /// product first and restore the previous product afterwards. Whether or not it is
        /// connected, the price is also stored in POSPRODUCT.
        /// </summary>
        public bool POSProductPriceUpdate(string strPOSProductNumber, string strPrice, bool blnWriteToLCR, bool blnSetProduct, bool blnRestoreProduct)
        {

            // This holds the POSPRODUCT rows that match the product and the unit-price field ID,
            // and it is checked before use further down.
            DataRow[] sdrFields = null;

            // An exception from any register write or from the Select skips the dataset update, is
            // logged in the catch, and ends in the false return at the bottom.
            try
            {
                _log.Debug("START: POSProductPriceUpdate");

                // When no register is connected, every register write is skipped. Only the
                // POSPRODUCT row is updated, and the method still returns true.
                if (clsVariablesCS._clsLCRComm.IsConnected)
                {
                    if (blnWriteToLCR)
                    {
                        // The product is selected first so that GROSS_PRESET applies to that
                        // product.
                        if (blnSetProduct)
                        {
                            // A failed product selection returns at once, so the price is never
                            // sent and the dataset keeps its old value.
                            if (!clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.PRODUCT, strPOSProductNumber))
                            {
                                return false;
                            }
                        }

                        // The price string is sent exactly as received, because this method does
                        // no parsing or range check. When blnSetProduct is false, no product is
                        // selected first, so the write goes to whichever product the register
                        // already has selected.
                        if (!clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.f_Val_Unit, strPrice))
                        {
                            return false;
                        }

                        // The values are compared as strings. For example, "01" passed in and a
                        // POSProductNumber of 1 give "01" and "1", which differ, so the restore
                        // write still happens.
                        if (blnRestoreProduct)
                        {
                            // The previous product is written back only when it differs from the
                            // one just priced, which avoids a redundant write.
                            if (POSProductNumber.ToString() != strPOSProductNumber)
                            {
                                // If the restore fails, false is returned even though the new
                                // price has already been written to the register. The POSPRODUCT
                                // row is then not updated.
                                if (!clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.PRODUCT, POSProductNumber.ToString()))
                                {
                                    return false;
                                }
                            }
                        }
                    }
                }

                // The dataset is updated only after every register write has succeeded. A failed
                // write returns false before this point.
                sdrFields = _dstConfiguration.Tables["POSPRODUCT"].Select("Group = '" + strPOSProductNumber + "'" + " AND ID = '" + ((int)clsLCPAPI.LCR_FIELDS.f_Val_Unit).ToString() + "'");

                // When no row matches both Group and ID, nothing is stored and the method still
                // returns true.
                if (sdrFields != null)
                {
                    if (sdrFields.Length > 0)
                    {
                        // Only the first matching row receives the price, as the raw string, if
                        // more than one row matches.
                        sdrFields[0]["Value"] = strPrice;
                    }
                }

                return true;
            }
            catch (Exception e)
            {
                // The exception is logged and control falls through to the false return after the
                // finally block.
                _log.ErrorException(e.Message, e);
            }
            finally
            {
                _log.Debug("END: POSProductPriceUpdate");
            }
            // This is reached only after an exception, because each normal path returns inside the
            // try.
            return false;
        }

        #endregion

        #region ReLoadFieldsFromDisk

        /// <summary>
        /// Reloads the configuration from the path that the last successful load or save recorded,
        /// and returns the result of LoadFieldsFromDisk, including its message box when the file
        /// has gone.
        /// </summary>
        public bool ReLoadFieldsFromDisk()
        {
            try
            {
                _log.Debug("START: ReLoadFieldsFromDisk");

                // A new configuration has no file behind it, so there is nothing to reload and
                // false is returned.
                if (_blnNew == false)
                {
                    // LoadFieldsFromDisk replaces the DataSet completely, so any in-memory edits
                    // not yet saved are discarded by a reload.
                    return LoadFieldsFromDisk(_strFQN);
                }
            }
            catch (Exception e)
            {
                _log.ErrorException(e.Message, e);
            }
            finally
            {
                _log.Debug("END: ReLoadFieldsFromDisk");
            }
            // This is reached when the configuration is new or when an exception was caught.
            return false;
        }

        #endregion

        #region LoadFieldsFromDisk

        /// <summary>
        /// Replaces _dstConfiguration with the contents of the XML file at strFQN. On success it
        /// makes that file the current one and marks the configuration clean.
        /// </summary>
        public bool LoadFieldsFromDisk(string strFQN)
        {
            try
            {

                _log.Debug("START: LoadFieldsFromDisk");

                // File.Exists is false for a null or empty path as well, so those cases also take
                // the message-box branch, and there the existing DataSet is left untouched.
                if (File.Exists(strFQN))
                {
                    // The old dataset is replaced before reading. If ReadXml then throws,
                    // _dstConfiguration is left as an empty dataset and false is returned.
                    _dstConfiguration.Clear();
                    // The old DataSet object is cleared and disposed. Anything else still holding
                    // a reference to it now sees an empty set, not the newly loaded one.
                    _dstConfiguration.Dispose();
                    _dstConfiguration = null;
                    // The dirty flag is cleared before the read. After a failed ReadXml the
                    // configuration is therefore empty but not marked dirty.
                    _blnDirty = false;
                    _dstConfiguration = new DataSet();

                    // ReadXml without a schema infers the tables and columns from the file, so the
                    // columns hold strings. This is why every Select in this class compares with
                    // quoted values such as ID = '19'.
                    _dstConfiguration.ReadXml(strFQN);
                }
                else
                {
                    _log.Error("Selected configuration file does not exist.");
                    // The message box is modal and blocks the caller until the user dismisses it.
                    MessageBox.Show("Selected configuration file does not exist.", clsVariablesCS._strApplicationName);
                    return false;
                }

                // The path and flags are updated only after a successful read.
                _strFQN = strFQN;
                // The file that was just read becomes the current file, so a later save writes
                // back to it.
                _blnDirty = false;
                // Clearing _blnNew lets ReLoadFieldsFromDisk reload this file from now on.
                _blnNew = false;

                return true;
            }
            catch (Exception e)
            {
                _log.ErrorException(e.Message, e);
            }
            finally
            {
                _log.Debug("END: LoadFieldsFromDisk");
            }
            return false;
        }

        #endregion

        #region SaveDMSConfiguration

        /// <summary>
        /// Exports the loaded configuration to the register's binary .lcr format. Errors on single
        /// fields are only logged, and the method still returns true.
        /// </summary>
        public bool SaveDMSConfiguration()
        {
            // The field-type code for char fields, compared with the entries of the connection's
            // FieldType table for each field ID.
            const int intCharFieldType = 50;

            // This becomes the .lcr path, which is built from _strFQN once the try block starts.
            string strFQN = "";
            string strConversion = "";
            // The value starts at 1, so when the GENERAL table has no usable DECIMAL_POINT value,
            // presets and totals are written unscaled.
            int intDecimalMultiplier = 1;

            FileInfo fiConfigFile = null;
            DataRow[] sdrFields = null;

            // The GENERAL field IDs written into the binary record. An ID that is listed here but
            // has no case in the switch below is read and then ignored.
            int[] intConfigurationFields = new int[] {19, 12, 9, 22, 23, 25, 39, 40, 85, 27, 56, 31, 28, 38, 41, 8,
                                                                        35, 37, 32, 36, 24};

            // Per-product field IDs. Each one is looked up in CALIBRATION first and falls back to
            // PRODUCT only when CALIBRATION has no row.
            int[] intProductFields = new int[] {57, 48, 59, 58, 63, 61, 47, 62, 5, 17, 6, 18, 26, 86, 87, 49, 55, 94, 1,
                                                                    11};

            // Per-point field IDs, looked up in LINEARIZATIONPOINT by product (MasterGroup) and
            // point number (Group).
            int[] intCorrectionFields = new int[] { 52, 53 };

            SLFFileDefinition slffd;
            SLFFile slff;
            SLF.clsSLF.ConfigSLFRecord configSLFRecord;

            try
            {
                _log.Debug("START: SaveDMSConfiguration");

                // An empty or invalid _strFQN makes the FileInfo constructor throw. The outer
                // catch then returns false before any file is touched.
                fiConfigFile = new FileInfo(_strFQN);

                // The .lcr output sits next to the XML configuration file and shares its base
                // name.
                strFQN = fiConfigFile.Directory + @"\" + fiConfigFile.Name.Replace(fiConfigFile.Extension, ".lcr");

                // The record size comes from Marshal.SizeOf of the record struct, so the file
                // definition always matches the struct layout. The startup flags combine create
                // and ignore into one byte value.
                slffd = new SLFFileDefinition(strFQN, (ushort)Marshal.SizeOf(typeof(SLF.clsSLF.ConfigSLFRecord)), 
                                                         0, null, 0, null, null, "LCRHost:LCR Configuration",
                                                         256, 
                                                         (FileStartup)((byte)FileStartup.mSLF_FILE_CREATE | (byte)FileStartup.mSLF_FILE_IGNORE));


                // Any old .lcr file is deleted before the SLF file is opened, so the new file
                // starts empty.
                fiConfigFile = new FileInfo(strFQN);

                if (fiConfigFile.Exists == true)
                {
                    // If the delete fails, for example because the file is locked, the outer catch
                    // returns false and no new file is written.
                    fiConfigFile.Delete();
                }

                // The SLF file is created from the definition above at the .lcr path.
                slff = new SLFFile(slffd);

                if (slff != null)
                {

                    // Every record field that the dataset does not supply keeps the value this
                    // constructor gave it.
                    configSLFRecord = new clsSLF.ConfigSLFRecord(true);

                    // GENERAL is processed before the products because the DECIMAL_POINT case sets
                    // the multiplier that the product loop uses.
                    for (int j = 0; j < intConfigurationFields.Length; j++)
                    {
                        // A bad value is logged and only that field is skipped, so one bad field
                        // does not stop the whole export.
                        try
                        {
                            strConversion = "";
                            // If the GENERAL table itself is missing, the Tables indexer returns
                            // null. The Select then throws, and the per-field catch logs it, once
                            // for each ID.
                            sdrFields = _dstConfiguration.Tables["GENERAL"].Select("ID = '" + intConfigurationFields[j].ToString() + "'");

                            // When no row matches, strConversion stays empty and the switch below
                            // is skipped.
                            if (sdrFields.Length > 0)
                            {
                                // Fields of char type are stored in the XML as a byte value,
                                // which the switch parses as a number.
                                if (clsVariablesCS._clsLCRComm.FieldType[intConfigurationFields[j]] == intCharFieldType)
                                {
                                    // For example, a stored value "65" becomes the byte 65 and
                                    // then "65". A non-numeric value or one above 255 throws, and
                                    // only this field is skipped.
                                    strConversion = Convert.ToByte(sdrFields[0]["Value"]).ToString();
                                }
                                else
                                {
                                    // A DBNull value turns into an empty string here, so it is
                                    // treated like a missing row.
                                    strConversion = sdrFields[0]["Value"].ToString();
                                }
                            }

                            // An empty string means the row was missing or its value was blank.
                            // The record then keeps the default it was created with.
                            if (strConversion != "")
                            {
                                switch (intConfigurationFields[j])
                                {
                                    case (int)clsLCPAPI.LCR_FIELDS.DATE_FORMAT:
                                        // Each Convert call throws on text it cannot parse. The
                                        // per-field catch then leaves the record's default value
                                        // in place.
                                        configSLFRecord.dateFormat = Convert.ToByte(strConversion);
                                        break;
                                    case (int)clsLCPAPI.LCR_FIELDS.ODOMETER:
                                        configSLFRecord.odometer = (float)Convert.ToDouble(strConversion);
                                        break;
                                    case (int)clsLCPAPI.LCR_FIELDS.PULSES_DISTANCE:
                                        configSLFRecord.pulsesPerDistance = (float)Convert.ToDouble(strConversion);
                                        break;
                                    case (int)clsLCPAPI.LCR_FIELDS.SALE_NUMBER:
                                        // ToInt32 rejects a value with a fraction such as "12.0",
                                        // which makes this field keep its default.
                                        configSLFRecord.saleNumber = Convert.ToInt32(strConversion);
                                        break;
                                    case (int)clsLCPAPI.LCR_FIELDS.TICKET_NUMBER:
                                        configSLFRecord.ticketNumber = Convert.ToInt32(strConversion);
                                        break;
                                    case (int)clsLCPAPI.LCR_FIELDS.LOW_FLOW_TIME:
                                        // ToInt16 throws for values above 32767, so such a timer
                                        // value is skipped and logged.
                                        configSLFRecord.noFlowTimer = Convert.ToInt16(strConversion);
                                        break;
                                    // This sets the multiplier used by the product loop below.
                                    // GENERAL is read first, so the multiplier is in place before
                                    // any preset or total is scaled. A decimals value outside 0 to
                                    // 2 leaves the multiplier at its starting value of 1.
                                    case (int)clsLCPAPI.LCR_FIELDS.DECIMAL_POINT:
                                        configSLFRecord.decimals = Convert.ToByte(strConversion);

                                        // For example, decimals 1 sets the multiplier to 10, so a
                                        // preset of 12.34 is later stored as 123.4 truncated to
                                        // 123.
                                        switch (configSLFRecord.decimals)
                                        {
                                            case 0:
                                                intDecimalMultiplier = 100;
                                                break;
                                            case 1:
                                                intDecimalMultiplier = 10;
                                                break;
                                            case 2:
                                                intDecimalMultiplier = 1;
                                                break;
                                        }
                                        break;
                                    case (int)clsLCPAPI.LCR_FIELDS.FLOW_DIRECTION:
                                        configSLFRecord.flowDirection = Convert.ToByte(strConversion);
                                        break;
                                    case (int)clsLCPAPI.LCR_FIELDS.LCRF_PresetsAllowed_DL:
                                        configSLFRecord.presetsAllowed = Convert.ToByte(strConversion);
                                        break;
                                    case (int)clsLCPAPI.LCR_FIELDS.PRESET_TYPE:
                                        configSLFRecord.presetType = Convert.ToByte(strConversion);
                                        break;
                                    case (int)clsLCPAPI.LCR_FIELDS.PRINT_STYLE:
                                        configSLFRecord.printerType = Convert.ToByte(strConversion);
                                        break;
                                    case (int)clsLCPAPI.LCR_FIELDS.PRINT_GROSS:
                                        configSLFRecord.printGross = Convert.ToByte(strConversion);
                                        break;
                                    case (int)clsLCPAPI.LCR_FIELDS.PULSE_OUTPUT:
                                        configSLFRecord.pulseOutputEdge = Convert.ToByte(strConversion);
                                        break;
                                    case (int)clsLCPAPI.LCR_FIELDS.QUANTITY_UNITS:
                                        configSLFRecord.quantityUnits = Convert.ToByte(strConversion);
                                        break;
                                    case (int)clsLCPAPI.LCR_FIELDS.RATE_UNIT:
                                        configSLFRecord.rateUnit = Convert.ToByte(strConversion);
                                        break;
                                    case (int)clsLCPAPI.LCR_FIELDS.RESIDUAL:
                                        configSLFRecord.residual = Convert.ToByte(strConversion);
                                        break;
                                    case (int)clsLCPAPI.LCR_FIELDS.TEMPERATURE_SCALE:
                                        configSLFRecord.tempScale = Convert.ToByte(strConversion);
                                        break;
                                    case (int)clsLCPAPI.LCR_FIELDS.TICKET_REQUIRED:
                                        configSLFRecord.ticketRequired = Convert.ToByte(strConversion);
                                        break;
                                    case (int)clsLCPAPI.LCR_FIELDS.VOLUME_CORRECTED:
                                        configSLFRecord.volCorrected = Convert.ToByte(strConversion);
                                        break;
                                    case (int)clsLCPAPI.LCR_FIELDS.METER_ID:
                                        // Text fields are copied as strings with no conversion.
                                        // How longer text fits the record depends on the record
                                        // type.
                                        configSLFRecord.meterID = strConversion;
                                        break;
                                    case (int)clsLCPAPI.LCR_FIELDS.UNIT_ID:
                                        configSLFRecord.unitID = strConversion;
                                        break;
                                }
                            }
                        }
                        catch (Exception e)
                        {
                            // Logging here keeps the loop going with the next configuration ID.
                            _log.ErrorException(e.Message, e);
                        }
                    }

                    // Up to 12 header lines are read, with IDs of the form "HEADER,index" and an
                    // index from 0 to 11.
                    for (int j = 0; j < 12; j++)
                    {
                        try
                        {
                            strConversion = "";
                            // For header index 3, for example, the ID searched is the HEADER field
                            // number followed by ",3".
                            sdrFields = _dstConfiguration.Tables["GENERAL"].Select("ID = '" + ((int)clsLCPAPI.LCR_FIELDS.HEADER).ToString() + "," + j.ToString() + "'");

                            if (sdrFields.Length > 0)
                            {
                                // Header text is copied as it is, because no char-type conversion
                                // is applied to headers.
                                strConversion = sdrFields[0]["Value"].ToString();
                            }

                            if (strConversion != "")
                            {
                                // A missing or blank header line keeps the record's default text
                                // for that index.
                                configSLFRecord.headerLine[j].headerLine = strConversion;
                            }
                        }
                        catch (Exception e)
                        {
                            _log.ErrorException(e.Message, e);
                        }
                    }
                    
                    // Save actual flow rates and correction factors
                    for (int intProductNumber = 0; intProductNumber < 4; intProductNumber++)
                    {
                        // There are always four products and ten points per product, whatever
                        // ProductCount reports. Dataset group numbers start at 1, so product index
                        // 0 and point index 2 are looked up as MasterGroup '1' and Group '3'.
                        for (int intCorrectionNumber = 0; intCorrectionNumber < 10; intCorrectionNumber++)
                        {
                            for (int j = 0; j < intCorrectionFields.Length; j++)
                            {
                                try
                                {
                                    strConversion = "";
                                    // One row is looked up per product, point and field, which
                                    // makes 4 × 10 × 2 = 80 lookups.
                                    sdrFields = _dstConfiguration.Tables["LINEARIZATIONPOINT"].Select("MasterGroup = '" + (intProductNumber + 1).ToString() + "'" + " AND Group = '" + (intCorrectionNumber + 1).ToString() + "'" + " AND ID = '" + intCorrectionFields[j].ToString() + "'");

                                    if (sdrFields.Length > 0)
                                    {
                                        if (clsVariablesCS._clsLCRComm.FieldType[intCorrectionFields[j]] == intCharFieldType)
                                        {
                                            strConversion = Convert.ToByte(sdrFields[0]["Value"]).ToString();
                                        }
                                        else
                                        {
                                            strConversion = sdrFields[0]["Value"].ToString();
                                        }
                                    }

                                    if (strConversion != "")
                                    {
                                        switch (intCorrectionFields[j])
                                        {
                                            case (int)clsLCPAPI.LCR_FIELDS.POINT_FLOW_RATE:
                                                // The array index is the 0-based point number, so
                                                // dataset Group '1' fills index 0.
                                                configSLFRecord.product[intProductNumber].flowRate[intCorrectionNumber] = (float)Convert.ToDouble(strConversion);
                                                break;
                                            case (int)clsLCPAPI.LCR_FIELDS.PERCENT_ERROR:
                                                // A failed parse leaves this point's default error
                                                // value and moves on to the next field.
                                                configSLFRecord.product[intProductNumber].percentError[intCorrectionNumber] = (float)Convert.ToDouble(strConversion);
                                                break;
                                        }
                                    }
                                }
                                catch (Exception e)
                                {
                                    // Per-field logging, so one bad point does not stop the other
                                    // points or products.
                                    _log.ErrorException(e.Message, e);
                                }
                            }
                        }

                        // This loop runs inside the same product iteration, after that product's
                        // linearization points.
                        for (int j = 0; j < intProductFields.Length; j++)
                        {
                            try
                            {
                                strConversion = "";
                                // CALIBRATION values take priority over PRODUCT values for the
                                // same group and ID.
                                sdrFields = _dstConfiguration.Tables["CALIBRATION"].Select("Group = '" + (intProductNumber + 1).ToString() + "'" + " AND ID = '" + intProductFields[j].ToString() + "'");

                                if (sdrFields.Length > 0)
                                {
                                    if (clsVariablesCS._clsLCRComm.FieldType[intProductFields[j]] == intCharFieldType)
                                    {
                                        strConversion = Convert.ToByte(sdrFields[0]["Value"]).ToString();
                                    }
                                    else
                                    {
                                        strConversion = sdrFields[0]["Value"].ToString();
                                    }
                                }
                                else
                                {
                                    // The PRODUCT table is used only when CALIBRATION has no
                                    // matching row. A CALIBRATION row with a blank value yields an
                                    // empty string and keeps the default, with no fallback.
                                    sdrFields = _dstConfiguration.Tables["PRODUCT"].Select("Group = '" + (intProductNumber + 1).ToString() + "'" + " AND ID = '" + intProductFields[j].ToString() + "'");

                                    if (sdrFields.Length > 0)
                                    {
                                        if (clsVariablesCS._clsLCRComm.FieldType[intProductFields[j]] == intCharFieldType)
                                        {
                                            strConversion = Convert.ToByte(sdrFields[0]["Value"]).ToString();
                                        }
                                        else
                                        {
                                            strConversion = sdrFields[0]["Value"].ToString();
                                        }
                                    }
                                }

                                if (strConversion != "")
                                {
                                    switch (intProductFields[j])
                                    {
                                        case (int)clsLCPAPI.LCR_FIELDS.COMP_TYPE:
                                            // Byte fields throw for values outside 0 to 255, and
                                            // the catch leaves the default.
                                            configSLFRecord.product[intProductNumber].compType = Convert.ToByte(strConversion);
                                            break;
                                        case (int)clsLCPAPI.LCR_FIELDS.AUX_MULTIPLIER:
                                            configSLFRecord.product[intProductNumber].auxMult = (float)Convert.ToDouble(strConversion);
                                            break;
                                        case (int)clsLCPAPI.LCR_FIELDS.BASE_TEMP:
                                            configSLFRecord.product[intProductNumber].baseTemp = (float)Convert.ToDouble(strConversion);
                                            break;
                                        case (int)clsLCPAPI.LCR_FIELDS.COMP_PARAM:
                                            configSLFRecord.product[intProductNumber].compParam = (float)Convert.ToDouble(strConversion);
                                            break;
                                        case (int)clsLCPAPI.LCR_FIELDS.PERCENT_TAX:
                                            configSLFRecord.product[intProductNumber].percentTax = (float)Convert.ToDouble(strConversion);
                                            break;
                                        case (int)clsLCPAPI.LCR_FIELDS.PER_UNIT_PRICE:
                                            // The price is stored as a float, so it may not equal
                                            // the decimal text exactly.
                                            configSLFRecord.product[intProductNumber].pricePerUnit = (float)Convert.ToDouble(strConversion);
                                            break;
                                        case (int)clsLCPAPI.LCR_FIELDS.PULSES_UNIT:
                                            configSLFRecord.product[intProductNumber].pulsesPerUnit = (float)Convert.ToDouble(strConversion);
                                            break;
                                        case (int)clsLCPAPI.LCR_FIELDS.PER_UNIT_TAX:
                                            configSLFRecord.product[intProductNumber].taxPerUnit = (float)Convert.ToDouble(strConversion);
                                            break;
                                        case (int)clsLCPAPI.LCR_FIELDS.GROSS_PRESET_POINT:
                                            // Totals and preset points are stored as whole numbers
                                            // scaled by the decimal setting. With 0 decimals,
                                            // 12.345 * 100 = 1234.5 and is truncated to 1234. With
                                            // 2 decimals, 12.345 * 1 = 12.345 and is truncated to
                                            // 12. Truncation drops the fraction, so values are
                                            // never rounded up.
                                            configSLFRecord.product[intProductNumber].grossPreset = (int)Math.Truncate(Convert.ToDouble(strConversion) * intDecimalMultiplier);
                                            break;
                                        case (int)clsLCPAPI.LCR_FIELDS.GROSS_TOTAL_OUTPUT:
                                            // Truncation goes toward zero for negatives too, so
                                            // -1.55 with a multiplier of 10 gives -15.5 and then
                                            // -15.
                                            configSLFRecord.product[intProductNumber].grossTotal = (int)Math.Truncate(Convert.ToDouble(strConversion) * intDecimalMultiplier);
                                            break;
                                        case (int)clsLCPAPI.LCR_FIELDS.NET_PRESET_POINT:
                                            configSLFRecord.product[intProductNumber].netPreset = (int)Math.Truncate(Convert.ToDouble(strConversion) * intDecimalMultiplier);
                                            break;
                                        case (int)clsLCPAPI.LCR_FIELDS.NET_TOTAL_OUTPUT:
                                            configSLFRecord.product[intProductNumber].netTotal = (int)Math.Truncate(Convert.ToDouble(strConversion) * intDecimalMultiplier);
                                            break;
                                        case (int)clsLCPAPI.LCR_FIELDS.S1_CLOSE_POINT:
                                            // The close point uses the same scaling as the presets
                                            // and totals, so it is stored in the same whole-number
                                            // units.
                                            configSLFRecord.product[intProductNumber].s1Close = (int)Math.Truncate(Convert.ToDouble(strConversion) * intDecimalMultiplier);
                                            break;
                                        case (int)clsLCPAPI.LCR_FIELDS.AUX_UNITS_TYPE:
                                            configSLFRecord.product[intProductNumber].auxUnit = Convert.ToByte(strConversion);
                                            break;
                                        case (int)clsLCPAPI.LCR_FIELDS.LINEARIZE_TYPE:
                                            configSLFRecord.product[intProductNumber].linearize = Convert.ToByte(strConversion);
                                            break;
                                        case (int)clsLCPAPI.LCR_FIELDS.PRODUCT_CODE:
                                            // Product code and name are copied as text with no
                                            // conversion, like the meter and unit IDs.
                                            configSLFRecord.product[intProductNumber].code = strConversion;
                                           break;
                                        case (int)clsLCPAPI.LCR_FIELDS.PRODUCT_NAME:
                                            configSLFRecord.product[intProductNumber].name = strConversion;
                                            break;
                                        case (int)clsLCPAPI.LCR_FIELDS.AUX_PULSE_OUT:
                                            configSLFRecord.product[intProductNumber].aux1State = Convert.ToByte(strConversion);
                                            break;
                                        case (int)clsLCPAPI.LCR_FIELDS.AUX2_PULSE_OUT:
                                            configSLFRecord.product[intProductNumber].aux2State = Convert.ToByte(strConversion);
                                            break;
                                        case (int)clsLCPAPI.LCR_FIELDS.PRODUCT_TYPE:
                                            configSLFRecord.product[intProductNumber].type = Convert.ToByte(strConversion);
                                            break;
                                    }
                                }
                            }
                            catch (Exception e)
                            {
                                // Logging here lets the remaining product fields and products
                                // still be written.
                                _log.ErrorException(e.Message, e);
                            }
                        }
                    }

                    // One record holds the whole configuration. It is serialized and written as
                    // the single record of the .lcr file.
                    slff.CreateRec(SLFFile.Serialize(configSLFRecord));
                }

                // True is returned once the record has been created, however many single fields
                // failed. A failure while setting up the file or creating the record reaches the
                // outer catch and returns false.
                return true;
            }
            catch (Exception e)
            {
                _log.ErrorException(e.Message, e);
            }
            finally
            {
                _log.Debug("END: SaveDMSConfiguration");
            }
            return false;
        }

        #endregion

        #region SaveFieldsToDisk

        /// <summary>
        /// Writes the whole DataSet as XML to the current file and, on success, marks the
        /// configuration clean and no longer new.
        /// </summary>
        public bool SaveFieldsToDisk()
        {

            try
            {
                // A null _strFQN makes Trim throw. That is caught below and gives false without a
                // message box.
                _log.Debug("START: SaveFieldsToDisk");

                // Writing needs a file name. An empty or whitespace-only _strFQN stops here,
                // before WriteXml is called.
                if (_strFQN.Trim() == "")
                {
                    _log.Error("Specified configuration save filename is not valid.");
                    MessageBox.Show("Specified configuration save filename is not valid.", clsVariablesCS._strApplicationName);
                    return false;
                }

                // WriteXml writes the data without an inline schema, so the next
                // LoadFieldsFromDisk infers string columns again.
                _dstConfiguration.WriteXml(_strFQN);

                // The flags are cleared only after WriteXml returns. A failed write leaves the
                // configuration dirty.
                _blnDirty = false;
                _blnNew = false;

                return true;
            }
            catch (Exception e)
            {
                _log.ErrorException(e.Message, e);
            }
            finally
            {
                _log.Debug("END: SaveFieldsToDisk");
            }

            return false;
        }

        #endregion

        #region MakeConfigurationDirty

        /// <summary>
        /// Sets _blnDirty when _blnFieldChange is true, and shows a warning first if a register is
        /// connected and a file is open.
        /// </summary>
        private void MakeConfigurationDirty()
        {
            try 
            {                
                _log.Debug("START: MakeConfigurationDirty");

                // The configuration is marked dirty only when a field change is in progress.
                if (_blnFieldChange == true)
                {
                    // When no register is connected, the configuration is simply marked dirty
                    // without any message.
                    if (clsVariablesCS._clsLCRComm.IsConnected == true)
                    {
                        // While connected, edits go to the register. The user is warned only when
                        // a file is also open.
                        if (_strFQN.Trim() != "")
                        {
                            // Whether this dialog appears on every call is left to
                            // configMessageCheckBox, because this method calls it each time these
                            // conditions hold.
                            configMessageCheckBox.ShowMemoryDialog("Any changes made cannot be saved to the configuration file\r\n" +
                                                                       "unless saved to the LCR first. Please disconnect to modify the open\r\n" +
                                                                       "configuration file. To prevent this message from showing again,\r\n" +
                                                                       "close the configuration file or check option below to do so.", "Important Message");
                        }
                    }
                    // The dirty flag is set whether or not a register is connected.
                    _blnDirty = true;
                }
            }
            catch (Exception e)
            {
                _log.ErrorException(e.Message, e);
            }
            finally
            {
                _log.Debug("END: MakeConfigurationDirty");
            }
        }

        #endregion

        #region WriteConfigurationToLCR

        /// <summary>
        /// Reloads the file, then sends it to the register on a background worker while a modal
        /// progress dialog is shown. Afterwards the results list is displayed. If not connected or
        /// the load fails, the status is shown and true is returned.
        /// </summary>
        public bool WriteConfigurationToLCR(frmMain l_frmMain, bool blnOnlyPOS, bool blnOnlyBase)
        {
            // This is the expected progress length for a full download. The POS-only and base-only
            // options replace it with smaller totals that depend on ProductCount.
            int intFileLen = 2700;

            try
            {
                _log.Debug("START: WriteConfigurationToLCR");

                // This returns true, like the load failure below, so callers cannot tell these
                // cases from a completed send by the result alone.
                if (clsVariablesCS._clsLCRComm.IsConnected == false)
                {
                    StatusDisplay("No LCR Connected, cannot download configuration", false, false, true);
                    return true;
                }

                // The file is reloaded before sending, so what goes to the register is the saved
                // file contents. Unsaved in-memory edits are replaced.
                if (LoadFieldsFromDisk(_strFQN) == false)
                {
                    StatusDisplay("Could not load configuration file " + _strFQN, false, false, true);
                    return true;
                }

                // Errors gathered during the send fill this array from index 0. The first null
                // entry marks the end of the list.
                _strErrorArray = new string[5000];

                // A 5000-slot error array has just been created, so errors from an earlier send
                // are not shown again.
                StatusDisplay("Downloading configuration to the LCR...", true, false, false);

                // The cancel flag is reset before the worker starts, and it is read after the
                // dialog closes to choose the result text.
                _blnCancel = false;

                // For POS only, 2284 is used, plus the base part for the product count: 236 when
                // there are 4 products, 416 otherwise. That gives 2520 or 2700.
                if (blnOnlyPOS == true)
                {
                    intFileLen = 2284;

                    // The totals are compared only with the four-product count. Any other product
                    // count uses the larger base total.
                    if (clsVariablesCS._clsLCRComm.ProductCount == LCRComm.LCRComm.LCR2_PRODUCT_COUNT)
                    {
                        intFileLen = intFileLen + 236;
                    }
                    else
                    {
                        intFileLen = intFileLen + 416;
                    }
                }

                // Base only is checked second, so when both flags are set it overrides the
                // POS-only length.
                if (blnOnlyBase == true)
                {
                    if (clsVariablesCS._clsLCRComm.ProductCount == LCRComm.LCRComm.LCR2_PRODUCT_COUNT)
                    {
                        // Base only replaces the length outright, so it never adds to 2284.
                        intFileLen = 236;
                    }
                    else
                    {
                        intFileLen = 416;
                    }
                }

                // intFileLen is the progress maximum for the dialog, so it should match the number
                // of steps the worker reports.
                _frmProgress = new frmProgress(l_frmMain, clsVariablesCS._strApplicationName, "Downloading Configuration to the LCR",
                                                   "Downloading configuration...", intFileLen, true);

                // The cancel handler is attached before the worker starts, so a cancel during the
                // send is always seen.
                _frmProgress.EventUserCancel += new frmProgress.dlgEventUserCancel(_frmProgress_EventUserCancel);
                // While the download runs, the refresh state is set to NONE. The finally block
                // always sets it to NOT_REFRESHING.
                clsVariablesCS._clsLCRComm._intLCRRefreshState = LCRComm.LCRComm.LCR_REFRESH_STATE.RS_NONE;

                lock (_frmProgress)
                {
                    // A new worker is created on each call, and its events are wired to the send,
                    // progress and completion methods of this class.
                    _bwWriteConfigurationToLCR = new BackgroundWorker();
                    _bwWriteConfigurationToLCR.WorkerReportsProgress = true;
                    _bwWriteConfigurationToLCR.WorkerSupportsCancellation = true;
                    _bwWriteConfigurationToLCR.DoWork += new DoWorkEventHandler(this.DoConfigurationSend);
                    _bwWriteConfigurationToLCR.ProgressChanged += new ProgressChangedEventHandler(this.ConfigurationSendProgressChanged);
                    _bwWriteConfigurationToLCR.RunWorkerCompleted += new RunWorkerCompletedEventHandler(this.ConfigurationSendCompleted);
                }

                // A newly created worker is never busy, so this always starts it.
                // DoConfigurationSend receives the two flags as an object array through the DoWork
                // event argument.
                if (_bwWriteConfigurationToLCR.IsBusy == false)
                {
                    _bwWriteConfigurationToLCR.RunWorkerAsync(new object[2] { blnOnlyPOS, blnOnlyBase });
                }

                // ShowDialog blocks here until the progress form closes, which happens when the
                // worker completes or the user cancels.
                _frmProgress.ShowDialog(l_frmMain);

                // The cancel handler is removed before the form is disposed, so the form holds no
                // reference back to this object.
                if (_frmProgress != null)
                {
                // Removing with a new delegate works because delegates are compared by target and
                // method.
                _frmProgress.EventUserCancel -= new frmProgress.dlgEventUserCancel(_frmProgress_EventUserCancel);
                //CLOSE DIALOG
                _frmProgress.Dispose();
                // Setting the field to null means later code in this class does not report
                // progress to a disposed form.
                _frmProgress = null;
                }

                // This status text is set on every normal exit, including a cancelled or partly
                // failed send. The results list below tells those cases apart.
                StatusDisplay("Successfully downloaded configuration to the LCR.", false, false, false);

                frmMessage frmMessage = new frmMessage();

                frmMessage.Text = "EZCommand Configuration Download Results";
                frmMessage.ShowList = true;

                // The result line depends only on the cancel flag. Errors are handled separately
                // below.
                if (_blnCancel == true)
                {
                    frmMessage.AddListBoxItem = "User cancelled download";
                }
                else
                {
                    frmMessage.AddListBoxItem = "Download Successful!";
                }

                // When errors were recorded, the list is cleared and replaced with a header line
                // followed by each error.
                if (_strErrorArray[0] != null)
                {
                    if (_blnCancel == true)
                    {
                        frmMessage.ClearListBox = true;
                        frmMessage.AddListBoxItem = "User cancelled download, errors:";
                    }
                    else
                    {
                        frmMessage.ClearListBox = true;
                        frmMessage.AddListBoxItem = "Download complete, with errors:";
                    }

                    frmMessage.AddListBoxItem = "";

                    // The loop stops at the first null. If all 5000 slots were filled, it stops at
                    // the end of the array.
                    for (int j = 0; j < _strErrorArray.Length; j++)
                    {
                        if (_strErrorArray[j] == null)
                        {
                            break;
                        }

                        frmMessage.AddListBoxItem = _strErrorArray[j];
                    }
                }

                frmMessage.StartPosition = FormStartPosition.CenterParent;
                // The results dialog is modal, so the page refresh below waits until the user
                // closes it.
                frmMessage.ShowDialog();

                // The displayed page is refreshed only after the results have been seen, from the
                // configuration that was just reloaded.
                CurrentPageUpdater();

                return true;
            }
            catch (Exception e)
            {
                // The exception text is shown in the status display as well as logged.
                StatusDisplay("Configuration failed to download to the LCR.  Error = " + e.Message, false, false, true);
                _log.ErrorException(e.Message, e);
            }
            finally
            {
                _log.Debug("END: WriteConfigurationToLCR");
                // The refresh state is set to delivery status on every exit, including the early
                // returns before it was set to RS_NONE.
                clsVariablesCS._clsLCRComm._intLCRRefreshState = LCRComm.LCRComm.LCR_REFRESH_STATE.RS_DELIVERY_STATUS;
            }
            // This is reached only after an exception, because each normal path returns true
            // inside the try.
            return false;
        }

        #endregion
    }
}
