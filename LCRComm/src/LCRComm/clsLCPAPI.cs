/*
 * Declares, as static P/Invoke stubs, the calls of two native LCR driver libraries and the enums
 * and packed structs passed through them; the class keeps no state. Link setup and teardown come
 * from LCLCP32 and the field, status and command calls from LCLP0232. A node is named by its byte
 * number and, on IP, also by an address block laid out in native memory from LCPIP_ADDR. Fields
 * are chosen by casting an LCR_FIELDS value to the byte the field calls take, commands go as
 * LCP_COMMANDS, status blocks come back shaped as LCRStatus, and a machine status byte is split
 * with the masks in LCR_MACHINE_STATUS.
 */
using System;
using System.Runtime.InteropServices;

namespace LCRComm
{
    /// <summary>
    /// The LCP and LCP02 calls of the LCR driver (LCLCP32.dll and LCLP0232.dll) and the numbers
    /// they carry. Every call returns 0 or an LCP error code; an IntPtr address block is an
    /// LCPIP_ADDR in native memory, or IntPtr.Zero on a serial link.
    /// </summary>
    public class clsLCPAPI
    {
        /// <summary>
        /// IPversion is the first four bytes of an LCPIP_ADDR, so a zero-filled block such as
        /// default(LCPIP_ADDR) reads as LCP_Default; IP_VERSION_4 is only another name for 4.
        /// </summary>
        public enum LCP_IPVERSION
        {
            LCP_Default = 0,
            LCP_IPv4 = 4,
            IP_VERSION_4 = LCP_IPv4
        }

        /// <summary>
        /// Pack = 1 with a four-byte enum and a four-byte UInt32 gives an 8-byte block with no
        /// padding, which is the size Marshal.SizeOf reports when a caller allocates native memory
        /// for it and copies it there with Marshal.StructureToPtr.
        /// </summary>
        [StructLayout(LayoutKind.Sequential, Pack = 1)]
        public struct LCPIP_ADDR
        {
            public LCP_IPVERSION IPversion;
            public UInt32 IPv4;

            /// <summary>
            /// IPv4 is zeroed so that the constructor assigns both fields; the address is stored
            /// into IPv4 after construction.
            /// </summary>
            public LCPIP_ADDR(LCP_IPVERSION version)
            {
                IPversion = version;
                IPv4 = 0;
            }
        }

        /// <summary>
        /// The block the status calls fill: delivery code, delivery status and printer status.
        /// </summary>
        [StructLayout(LayoutKind.Sequential, Pack = 1)]
        public struct LCRStatus
        {
            /// <summary>
            /// With Pack = 1 the block is 5 bytes (2 + 2 + 1), where default alignment would round
            /// it up to 6, so a native buffer sized with Marshal.SizeOf holds exactly these three
            /// fields and Marshal.PtrToStructure reads them back in this order.
            /// </summary>
            public UInt16 intDeliveryCode;
            public UInt16 intDeliveryStatus;
            public byte bytPrinterStatus;
        }

        /// <summary>
        /// The byte base type matches the one-byte command argument of LCP02IPIssueCommand. The
        /// LCP_CMD_ names share 0, 1 and 3 with the LCRC_ names, so Enum.ToString on such a value
        /// may return either spelling; compare values, not names.
        /// </summary>
        public enum LCP_COMMANDS : byte
        {
            LCRC_RUN = 0,
            LCRC_STOP = 1,
            LCRC_END_DELIVERY = 2,
            LCRC_PRINT = 3,
            START_CAL = 4,
            END_CAL = 5,
            LCP_CMD_Run = LCRC_RUN,
            LCP_CMD_Stop = LCRC_STOP,
            LCP_CMD_Print = LCRC_PRINT
        }

        /// <summary>
        /// The machine status byte: bits 0-2 the switch, bit 3 printing, bits 4-6 the state, bit 7
        /// other errors.
        /// </summary>
        public enum LCR_MACHINE_STATUS
        {
            /// <summary>
            /// The switch codes fill the low three bits and the state codes bits 4 to 6 of the same
            /// byte, so each is read by masking: status &amp; LCRSm_SWITCH for the switch, status
            /// &amp; LCRSm_STATE for the state. For 0x51 that gives 0x01, run position, and 0x50,
            /// calibrate state; for 0x12 it gives 0x02, stop position, and 0x10, stop state.
            /// </summary>
            MS_SWITCH_POSITION_BETWEEN = 0x00,
            MS_SWITCH_POSITION_RUN = 0x01,
            MS_SWITCH_POSITION_STOP = 0x02,
            MS_SWITCH_POSITION_PRINT = 0x03,
            MS_SWITCH_POSITION_SPRINT = 0x04,
            MS_SWITCH_POSITION_CALIBRATE = 0x05,
            MS_SWITCH_POSITION_UNKNOWN = 0x07,
            _APT1850MI_IDLE = MS_SWITCH_POSITION_STOP,
            /// <summary>
            /// This is a mask rather than a position, and it shares 0x07 with
            /// MS_SWITCH_POSITION_UNKNOWN, so a masked switch value of 0x07 reads as the unknown
            /// position; 0x06 has no name here.
            /// </summary>
            LCRSm_SWITCH = 0x07,
            /// <summary>
            /// The state codes restart at 0x00, so MS_STATE_RUN and MS_SWITCH_POSITION_BETWEEN are
            /// the same number; which one a value means depends only on the mask that produced it.
            /// </summary>
            MS_STATE_RUN = 0x00,
            MS_STATE_STOP = 0x10,
            MS_STATE_END_DELIVERY = 0x20,
            MS_STATE_AUX = 0x30,
            MS_STATE_SHIFT = 0x40,
            MS_STATE_CALIBRATE = 0x50,
            MS_STATE_WAIT_NO_FLOW = 0x60,
            MS_STATE_UNKNOWN = 0x70,
            /// <summary>
            /// The state mask equals MS_STATE_UNKNOWN, 0x70, so a masked state of 0x70 reads as
            /// unknown; bit 3 (0x08) and bit 7 (0x80) fall outside both masks.
            /// </summary>
            LCRSm_STATE = 0x70
        }

        /// <summary>
        /// Field security values beyond the levels 0 (pause) to 4 (factory).
        /// </summary>
        public enum SETUP_GROUP
        {
            /// <summary>
            /// 9 to 11 lie above the security levels 0 to 4, so a field's security value is either
            /// a level (4 or less) or one of these three, never both.
            /// </summary>
            SG_READ_ONLY = 9,
            SG_HIDDEN = 10,
            SG_NOT_USED = 11
        }

        /// <summary>
        /// Field type codes as LCP02GetFieldType gives them: 0 text, 1 16-bit, 2 date, 3 time, 4
        /// 32-bit, 5 volume, 6 coefficient, 10 to 79 one byte (a list entry or a character), 80 + n
        /// and 90 + n floats with n decimals.
        /// </summary>
        public enum LCR_DATA_TYPES
        {
            /// <summary>
            /// Several names share numbers: INTEGER and LCR_DATATYPE_INT are 1, and FLOAT and
            /// LCR_DATATYPE_FLOAT are 6. FORMAT, LDT_ENUM_MAX, LCR_STRING_MIN and FIXED_POINT_0 are
            /// all 80, so compare a type code numerically rather than turning it back into a name.
            /// </summary>
            INTEGER = 1,
            LCR_DATATYPE_INT = INTEGER,
            LCR_DATATYPE_ULONG = 4,
            VOLUME = 5,
            FLOAT = 6,
            LCR_DATATYPE_FLOAT = FLOAT,
            LCR_DATATYPE_USHORT = 7,
            LCR_DATATYPE_FLOAT_REV = 8,
            OTHER = 9,
            TEXT = 10,
            /// <summary>
            /// LDT_ENUM_MIN (10) and LDT_ENUM_MAX (80) bound the one-byte codes as a half-open
            /// range, 10 &lt;= code &lt; 80; LCR_DATATYPE_BYTE at 50 lies inside it.
            /// </summary>
            LDT_ENUM_MIN = TEXT,
            LCR_DATATYPE_CUSTOM_MIN = VOLUME,
            LCR_DATATYPE_BYTE = 50,
            FORMAT = 80,
            LDT_ENUM_MAX = FORMAT,
            LCR_STRING_MIN = FORMAT,
            /// <summary>
            /// A float code carries its decimal count in its last digit: 83 - FIXED_POINT_0 gives 3
            /// decimals and 92 - FIXED_POINT_2 gives 2, so codes 80 to 89 and 90 to 99 each cover 0
            /// to 9 decimals.
            /// </summary>
            FIXED_POINT_0 = 80,
            FIXED_POINT_2 = 90
        }

        /// <summary>
        /// Field numbers of the LCR. Where callers name one field several ways, the other names
        /// stand for the first. A field RenroRia's clsMeterInterface numbers (its LCRF_ constants,
        /// which the .lcr export's field lists use too) has that number; the others have numbers
        /// from 100 up that none of those use.
        /// </summary>
        public enum LCR_FIELDS
        {
            /// <summary>
            /// Each value is a field number for the byte bytField parameters, and the largest here,
            /// 247, fits in a byte, so the cast loses nothing; a number above 255 would be cut to
            /// its low byte. Many names share a number, so Enum.GetName or ToString may return any
            /// name of the group.
            /// </summary>
            LCRF_STATUS_REQUEST = 138,
            LCRF_SECURITY_REQUEST = 144,
            LCRF_Software_NE = 60,
            FIRMWARE_VERSION = LCRF_Software_NE,
            BOOT_VERSION = 145,
            LCRF_DeviceType_AB = 150,
            DEVICE_TYPE = LCRF_DeviceType_AB,
            LCR_CODE = 151,
            LCRF_FeaturesActivated = 152,
            LCR_OPTIONS_FIELD = 153,
            LCRF_DateFormat_UL = 19,
            DATE_FORMAT = LCRF_DateFormat_UL,
            LCRF_Decimals_WM = 39,
            DECIMAL_POINT = LCRF_Decimals_WM,
            LCR_FIELD_DECIMAL_FORMAT = LCRF_Decimals_WM,
            LCRF_TicketRequired_WM = 37,
            TICKET_REQUIRED = LCRF_TicketRequired_WM,
            LCRF_PresetsAllowed_DL = 85,
            PRESET_TYPE = 27,
            LCRF_Security_UL = 73,
            LCR_SECURITY = LCRF_Security_UL,
            LCRF_FactoryKey_AE = 74,
            LCRF_LCRReset_FL = 82,
            LCR_FIELD_PASSWORD = 72,
            LCR_PASSWORD_FIELD = LCR_FIELD_PASSWORD,
            PASSWORD_OLD_1 = 154,
            PASSWORD_CHANGE_1 = 155,
            PASSWORD_OLD_2 = 156,
            // 20: date, 21: time (LCRF_Date_UL, LCRF_Time_UL), which callers name by number
            LCP_FIELD_Diag_Reg = 64,
            PASSWORD_CHANGE_2 = 157,
            LCR_MACHINEID_STRING_FIELD = 158,
            LCR_MACHINE_TIMEOUT_FIELD = 159,
            /// <summary>
            /// PRODUCT_NUMBER is 0, the default of every enum, so an unassigned LCR_FIELDS variable
            /// names this field rather than no field.
            /// </summary>
            PRODUCT_NUMBER = 0,
            LCRF_POSProductNumber = 161,
            LCR_FIELD_POS_PRODUCT_POSPRODNUM = LCRF_POSProductNumber,
            POS_PRODUCT_FILL_INDEX = LCRF_POSProductNumber,
            LCR_POS_PRODUCT_INDEX_FIELD = LCRF_POSProductNumber,
            FIELD_ntrans_POSProduct_u16_ID = LCRF_POSProductNumber,
            PRODUCT = LCRF_POSProductNumber,
            f_Timeout = LCRF_POSProductNumber,
            LCRF_POSProductCalibration = 162,
            f_PLU_Cal_Cap = LCRF_POSProductCalibration,
            LCRF_CalibrationNumber_NE = 50,
            PRODUCT_ID = LCRF_CalibrationNumber_NE,
            PRODUCT_CALIBRATIONS = LCRF_CalibrationNumber_NE,
            LCR_PRODUCTINDEX_NUM_FIELD = LCRF_CalibrationNumber_NE,
            LCR_FIELD_LINPT0_PRODUCT_NUMBER = LCRF_CalibrationNumber_NE,
            SELECTED_LINEARIZATION_POINT_NUMBER = 51,
            LCR_LINEARCORRECTIONPOCKET_INDEX_FIELD = SELECTED_LINEARIZATION_POINT_NUMBER,
            LINPOINT_NO = SELECTED_LINEARIZATION_POINT_NUMBER,
            LCR_FIELD_LINEARIZATION_NUMBER = SELECTED_LINEARIZATION_POINT_NUMBER,
            LCR_FIELD_LINPT1_NUMBER = SELECTED_LINEARIZATION_POINT_NUMBER,
            // POS_TAX_CATEGORY_NUMBER selects a tax category by number (0 to 15); LCRF_POSTaxCategory
            // selects one of its tax IDs by letter (A to J), which StringToLCRData sends as the letter - 'A'.
            POS_TAX_CATEGORY_NUMBER = 163,
            LCR_POS_TAX_INDEX_FIELD = POS_TAX_CATEGORY_NUMBER,
            taxcategory = POS_TAX_CATEGORY_NUMBER,
            LCR_FIELD_PRODUCT0_POS_TAX_NUM = POS_TAX_CATEGORY_NUMBER,
            LCRF_POSTaxCategory = 165,
            LCR_POS_TAX_TAXINDEX_UINT8_FIELD = LCRF_POSTaxCategory,
            taxcategoryidnumber = LCRF_POSTaxCategory,
            LCR_FIELD_CONFIG_POS_TAX_INDEX = LCRF_POSTaxCategory,
            POS_TAX_CATEGORY_PLU_NUMBER = LCRF_POSTaxCategory,
            LCRF_POSCashDiscountNumber = 175,
            POSCashNumber = LCRF_POSCashDiscountNumber,
            POS_CASH_DISCOUNT_NUMBER = LCRF_POSCashDiscountNumber,
            LCR_POS_DISCOUNT_CASH_INDEX_FIELD = LCRF_POSCashDiscountNumber,
            LCR_FIELD_PRODUCT0_POS_CASH_NUM = LCRF_POSCashDiscountNumber,
            POSCashInterval = 219,
            POS_CASH_DISCOUNT_INTERVAL_NUMBER = POSCashInterval,
            LCR_POS_DISCOUNT_CASH_INTERVAL_INDEX_FIELD = POSCashInterval,
            LCR_FIELD_CONFIG_POS_CASH_INTERVALINDEX = POSCashInterval,
            LCRF_POSVolumeDiscountNumber = 220,
            POS_VOL_NUMBER = LCRF_POSVolumeDiscountNumber,
            POS_VOLUME_DISCOUNT_NUMBER = LCRF_POSVolumeDiscountNumber,
            LCR_POS_DISCOUNT_VOLUME_INDEX_UINT8_FIELD = LCRF_POSVolumeDiscountNumber,
            LCR_FIELD_PRODUCT0_POS_VOLUME_NUM = LCRF_POSVolumeDiscountNumber,
            POS_VOL_INTERVAL = 221,
            POS_VOLUME_DISCOUNT_INTERVAL_NUMBER = POS_VOL_INTERVAL,
            LCR_POS_DISCOUNT_VOLUME_INTERVAL_UINT8_FIELD = POS_VOL_INTERVAL,
            LCR_FIELD_CONFIG_POS_VOLUME_INTERVALINDEX = POS_VOL_INTERVAL,
            LCRF_POSMiscChargeNumber = 222,
            LCR_FIELD_MISC_CHARGE_ID = LCRF_POSMiscChargeNumber,
            POS_MISC_NUMBER = LCRF_POSMiscChargeNumber,
            LCR_CHARGE_POINT_MISC_INDEX_FIELD = LCRF_POSMiscChargeNumber,
            LCR_FIELD_PRODUCT0_POS_MISC_NUM = LCRF_POSMiscChargeNumber,
            // The preset pair are 5 and 6: a key in a field whose tag holds "5|" or "6|" asks
            // for the presets to be worked out (clsFields.ctlWalk_KeyDown).
            GROSS_PRESET = 5,
            NET_PRESET = 6,
            LCRF_PricePreset = 225,
            FIXED_PRICE = LCRF_PricePreset,
            BATCH_PRESET = 226,
            AUTO_BATCH_PRESET = 227,
            PRESET_COUNTER = 223,
            PRODUCT_COUNT = 224,
            GROSS_TOTALIZER_PRESET = 228,
            NET_TOTALIZER_PRESET = 229,
            // 2: gross volume, 3: net volume, 4: flow rate now (LCRF_GrossQty_NE, LCRF_NetQty_NE,
            // LCRF_FlowRate_NE), which no caller names
            TICKET_NUMBER = 23,
            SALE_NUMBER = 22,
            ODOMETER = 12,
            CODE = 1,
            CAL_CODE = CODE,
            PRODUCT_CODE = CODE,
            NAME = 11,
            f_Cal_Desc = NAME,
            CAL_NAME = NAME,
            PRODUCT_NAME = NAME,
            FIELD_nconfig_Cal_u8_CalibrationName = NAME,
            TYPE = 94,
            f_Cal_Use = TYPE,
            CALIB_TYPE = TYPE,
            PRODUCT_TYPE = TYPE,
            LCRF_CompensationType_WM = 57,
            COMP_TYPE = LCRF_CompensationType_WM,
            COMP_PARAM = 58,
            BASE_TEMP = 59,
            BASE_TEMPERATURE = BASE_TEMP,
            CAL_SUB_QUANTITY = 47,
            LCRF_ProverQty_WM = 46,
            PROVER_QUANTITY = LCRF_ProverQty_WM,
            PROVER_VOLUME = LCRF_ProverQty_WM,
            /// <summary>
            /// LINEAR_PROVER_VOLUME refers to LCRF_LinearProverQty_WM, which is declared further
            /// down; an enum member may use a later member's value, so this one is 54.
            /// </summary>
            LINEAR_PROVER_VOLUME = LCRF_LinearProverQty_WM,
            LINEARIZE_TYPE = 55,
            METER_FACTOR_PERCENT_CHANGE = 230,
            CALCULATED_METER_FACTOR = 231,
            PROVER_VARIATION_PERCENT = 232,
            VOLUME_CORRECTION_FACTOR = 233,
            MASS_CORRECTION_FACTOR = 234,
            VAPOR_PRESSURE_EQUILIBRIUM_RATIO = 235,
            PRODUCT_TEMPERATURE_ACCURACY = 236,
            PER_UNIT_PRICE = 61,
            PER_UNIT_TAX = 62,
            PERCENT_TAX = 63,
            AUX_MULTIPLIER = 48,
            /// <summary>
            /// PULSES_UNIT and the two preset points add no numbers of their own: they are 47, 5
            /// and 6, the same fields as CAL_SUB_QUANTITY, GROSS_PRESET and NET_PRESET.
            /// </summary>
            PULSES_UNIT = CAL_SUB_QUANTITY,
            GROSS_PRESET_POINT = GROSS_PRESET,
            NET_PRESET_POINT = NET_PRESET,
            // the totalizers, LCRF_GrossTotal_WM and LCRF_NetTotal_WM
            GROSS_TOTAL_OUTPUT = 17,
            NET_TOTAL_OUTPUT = 18,
            S1_CLOSE_POINT = 26,
            AUX_UNITS_TYPE = 49,
            AUX_PULSE_OUT = 86,
            AUX2_PULSE_OUT = 87,
            LCR_CAL_DATACORRECTION_POINTS_DENOMINATOR_FIELD = 237,
            LCR_CAL_LCR_AT_20MA_FIELD = 238,
            LCR_CAL_NUM_DATACORRECTIONPOINTS_FIELD = 239,
            LCR_FIELD_PREH_CAL_HIGH = 240,
            LCR_FIELD_PREH_CAL_LOW = 241,
            FLOW_RATE = 52,
            POINT_FLOW_RATE = FLOW_RATE,
            PCT_ERROR = 53,
            PERCENT_ERROR = PCT_ERROR,
            LCRF_LinearProverQty_WM = 54,
            LINEAR_PROVER_QUAN = LCRF_LinearProverQty_WM,
            LCR_FIELD_LINEARIZATION_AS_FOUND_INPUT = 242,
            LCR_FIELD_LINEARIZATION_AS_FOUND_OUTPUT = 243,
            f_Val_Unit = 244,
            FIELD_ntrans_POSProduct_u32_ProductCode = 245,
            // a one-byte product field (the lookup reads it as a character), not the product code
            POS_PRODUCT_PLU_NUMBER = 160,
            FIELD_ntrans_POSProduct_u8_Name = 100,
            LCR_POS_PRODUCT_CLEANAME_FIELD = FIELD_ntrans_POSProduct_u8_Name,
            f_PLU_Remote = FIELD_ntrans_POSProduct_u8_Name,
            POS_PRODUCT_TAX_CATEGORY = 101,
            FIELD_ntrans_POSProduct_u16_TaxCategoryID = POS_PRODUCT_TAX_CATEGORY,
            POS_PRODUCT_DISCOUNT_CATEGORY = 102,
            FIELD_ntrans_POSProduct_u16_VolumeDiscountID = POS_PRODUCT_DISCOUNT_CATEGORY,
            FIELD_ntrans_POSProduct_u16_CashDiscountID = 103,
            POS_PRODUCT_PLU_STATE = 104,
            LCR_FIELD_CONFIG_POS_PROD_INPUTSOURCE = 107,
            LCR_FIELD_CONFIG_POS_PROD_ALARMACTIONS = 108,
            LCR_FIELD_CONFIG_POS_PROD_INDEXBIASAPPLICATION = 109,
            LCR_FIELD_CONFIG_POS_PROD_SETPOINT1ACTION = 110,
            LCR_FIELD_CONFIG_POS_PROD_SETPOINT2ACTION = 111,
            POS_TAX_CATEGORY_NAME = 112,
            taxcategoryname = POS_TAX_CATEGORY_NAME,
            FIELD_ntrans_POSTaxCategory_u8_Name = POS_TAX_CATEGORY_NAME,
            LCR_FIELD_TAX_GROUP_NAME = POS_TAX_CATEGORY_NAME,
            LCR_FIELD_CONFIG_POS_TAX_DEFAULTTAXID = 114,
            taxcategoryidname = 115,
            LCR_FIELD_CONFIG_POS_TAX_ID = taxcategoryidname,
            LCRF_POSTaxHeader = taxcategoryidname,
            taxcategoryidtaxtype = 116,
            LCRF_POSTaxType = taxcategoryidtaxtype,
            taxcategoryidtaxpercent = 117,
            LCRF_POSTaxValue = taxcategoryidtaxpercent,
            LCR_FIELD_CONFIG_POS_TAX_RATE = taxcategoryidtaxpercent,
            POSCashName = 118,
            POS_CASH_DISCOUNT_NAME = POSCashName,
            FIELD_ntrans_POSCashDiscount_u8_Name = POSCashName,
            LCRF_POSCashDiscountApply = 119,
            LCR_FIELD_CONFIG_POS_CASH_SENSORCONFIGONRELOAD = 120,
            LCR_FIELD_CONFIG_POS_CASH_VOLUMECALCSAMPLETYPE = 121,
            POSCashDays = 122,
            LCRF_POSCashDiscountDays = POSCashDays,
            POSCashPercent = 123,
            LCRF_POSCashDiscountPercent = POSCashPercent,
            LCR_FIELD_CONFIG_POS_CASH_INTERVALDISCOUNTPERCENTAGE = POSCashPercent,
            POSCashPerUnit = 124,
            LCRF_POSCashDiscountPerUnit = POSCashPerUnit,
            LCR_FIELD_CONFIG_POS_CASH_INTERVALMAXRATE = 125,
            POS_VOL_NAME = 126,
            FIELD_ntrans_POSProduct_u8_VolumeDiscount_Name = POS_VOL_NAME,
            POS_VOLUME_DISCOUNT_PRICE = 127,
            LCR_FIELD_CONFIG_POS_VOLUME_SENSORCONFIGONRELOAD = 128,
            LCR_FIELD_CONFIG_POS_VOLUME_VOLUMECALCSAMPLETYPE = 129,
            POS_VOL_AMOUNT = 130,
            LCRF_POSVolumeDiscountAmount = POS_VOL_AMOUNT,
            LCR_FIELD_CONFIG_POS_VOLUME_INTERVALCRITERION = POS_VOL_AMOUNT,
            POS_VOL_PERCENT = 131,
            LCRF_POSVolumeDiscountPercent = POS_VOL_PERCENT,
            LCR_FIELD_CONFIG_POS_VOLUME_INTERVALDISCOUNTPERCENTAGE = POS_VOL_PERCENT,
            POS_VOL_UNIT = 132,
            LCRF_POSVolumeDiscountPerUnit = POS_VOL_UNIT,
            LCR_FIELD_MISC_CHARGE_NAME = 133,
            LCR_FIELD_CONFIG_POS_MISC_NAME = LCR_FIELD_MISC_CHARGE_NAME,
            LCR_FIELD_MISC_CHARGE_UNIT_PRICE = 134,
            LCR_FIELD_MISC_CHARGE_TAX_GROUP = 135,
            POS_MISC_PLU_STATE = 136,
            LCR_FIELD_CONFIG_POS_MISC_INDEXUNITS = 137,
            // read as the range INPUTSOURCE to CUSTOMINDEXUNITS (PopulatePOSAllProdConfigFields)
            LCR_FIELD_CONFIG_POS_ALL_INPUTSOURCE = 139,
            LCR_FIELD_CONFIG_POS_ALL_SETPOINT1ACTION = 140,
            LCR_FIELD_CONFIG_POS_ALL_SETPOINT2ACTION = 141,
            LCR_FIELD_CONFIG_POS_ALL_INDEXBIASAPPLICATION = 142,
            LCR_FIELD_CONFIG_POS_ALL_CUSTOMINDEXUNITS = 143,
            LCR_FIELD_SS_TEMP_OFFSET = 34,
            LCRF_Temp_WM = 33,
            LCR_FIELD_SS_TEMP_VALUE = LCRF_Temp_WM,
            DEVICE_NETWORK_NODE_ADDRESS = 146,
            LCR_AIR_DELAY_FLOAT_FIELD = 147,
            LCR_AUTO_QUANTITY_AIR_DELAY_FLOAT_FIELD = 247,
            COMPUTER_BAUD_RATE = 148,
            COMPUTER_BAUD_RATE_SELECTION = 246,
            ACTION = 149,
            HEADER = 30,    // a ticket header line: LCRF_TicketHeaderLine_UL, the line selected in LCRF_Header_AE (29)
            PULSES_DISTANCE = 9,
            LOW_FLOW_TIME = 25,
            FLOW_DIRECTION = 40,
            PRINT_STYLE = 56,
            PRINT_GROSS = 31,
            PULSE_OUTPUT = 28,
            QUANTITY_UNITS = 38,
            RATE_UNIT = 41,
            RESIDUAL = 8,
            TEMPERATURE_SCALE = 35,
            VOLUME_CORRECTED = 32,
            METER_ID = 36,
            UNIT_ID = 24,
            METERING_MODE = 164,
            LANGUAGE = 99,
            /// <summary>
            /// The four timeouts are consecutive, 166 to 169, so timeout n is field 165 + n.
            /// </summary>
            SECONDS_TO_SSMETER_TIMEOUT_1 = 166,
            SECONDS_TO_SSMETER_TIMEOUT_2 = 167,
            SECONDS_TO_SSMETER_TIMEOUT_3 = 168,
            SECONDS_TO_SSMETER_TIMEOUT_4 = 169,
            SS_METER_ACTIVE_TIMEOUT = 170,
            SS_METER_IN_NET_OUT_OF_SERVICE = 171,
            DRIFT_CHECK = 172,
            SS_METER_INPUT_MODE = 173,
            SS_MTF_TEMPERATURE = 174,
            /// <summary>
            /// The serial number parts are not consecutive: part 1 is 80 and parts 2 to 4 are 176
            /// to 178, so they cannot be reached as one numeric range.
            /// </summary>
            SERIAL_NUMBER_1 = 80,
            SERIAL_NUMBER_2 = 176,
            SERIAL_NUMBER_3 = 177,
            SERIAL_NUMBER_4 = 178,
            EXTERNAL_TEMPERATURE = 179,
            EXTERNAL_TEMPERATURE_RANGE_LOW = 180,
            EXTERNAL_TEMPERATURE_RANGE_HIGH = 181,
            EXTERNAL_PRESSURE = 182,
            EXTERNAL_PRESSURE_RANGE_LOW = 183,
            EXTERNAL_PRESSURE_RANGE_HIGH = 184,
            EXTERNAL_BAROMETER = 185,
            EXTERNAL_BAROMETER_RANGE_LOW = 186,
            EXTERNAL_BAROMETER_RANGE_HIGH = 187,
            BILL_FROM_ADDRESS_LINE_1 = 188,
            BILL_FROM_ADDRESS_LINE_2 = 189,
            BILL_FROM_ADDRESS_LINE_3 = 190,
            BILL_FROM_ADDRESS_LINE_4 = 191,
            CALENDAR_MONTH = 192,
            CALENDAR_DAY = 193,
            CALENDAR_HOUR = 194,
            CALENDAR_MINUTE = 195,
            CALENDAR_SECOND = 196,
            HOUR_METER_MINUTE_TENTHS = 197,
            INPUT_FREQUENCY = 198,
            NETWORK_1_ADDRESS = 199,
            NETWORK_2_ADDRESS = 200,
            NETWORK_3_ADDRESS = 201,
            NETWORK_4_ADDRESS = 202,
            RECORD_KEYPRESSES = 203,
            LCR_FIELD_PCNT = 204,
            LCR_FIELD_TIMEZONE = 205,
            LCR_FIELD_GENERAL_ELEVATION = 206,
            LCR_FIELD_GENERAL_SPAN = 207,
            LCR_FIELD_GENERAL_SPANRESETCAUSE = 208,
            LCR_FIELD_GENERAL_SPANRESETDATE = 209,
            LCR_FIELD_GENERAL_SPANRESETTIME = 210,
            LCR_FIELD_SYSTEM_FEEDBACK_DEVs = 211,
            LCR_FIELD_PB900_LAN_IP_ADDRESS = 212,
            LCR_FIELD_IPCHEM_LAN_IPADDRESS = 213,
            LCR_FIELD_PUMP_CONTROL_IPADDRESS = 214,
            LCR_FIELD_PH1710_IPADDRESS = 215,
            LCR_FIELD_SDI12_IP_ADDRESS = 216,
            LCR_FIELD_AW_LAN_IP = 217,
            LCR_FIELD_TRAFO_IPADDRESS = 218,
        }

        /// <summary>
        /// strName goes as an ANSI string, the DllImport default. The port name is a byte[] that
        /// the marshaller passes as a pointer to its first element, so the caller encodes the name
        /// into bytes itself.
        /// </summary>
        [DllImport("LCLCP32.dll")]
        public static extern byte LCPInstall(int intPID, string strName, byte bytNodeAddr, byte[] bytPortName, byte bytBaudRateIX, byte bytTXEnable, ushort intTimeout, byte bytRetries);

        /// <summary>
        /// The IP install takes no port-name, baud or transmit-enable arguments, only the local IP
        /// port, beside the node, timeout and retries it shares with LCPInstall.
        /// </summary>
        [DllImport("LCLCP32.dll")]
        public static extern byte LCPIPInstall(int intPID, string strName, byte bytNodeAddr, ushort intTimeout, byte bytRetries, int intLocalIPPort);

        /// <summary>
        /// nodeIPInfo is the address of a native LCPIP_ADDR block, so a managed struct has to be
        /// copied out with Marshal.StructureToPtr first. The port travels as its own argument
        /// because the block has no port field.
        /// </summary>
        [DllImport("LCLCP32.dll")]
        public static extern byte LCPMakeIPNodeKnown(byte bytNode, IntPtr nodeIPInfo, int intNetworkIPPort);

        /// <summary>
        /// Only pointers go to the driver, with no sizes, so the caller must allocate iprPID and
        /// iprName large enough for whatever is written there.
        /// </summary>
        [DllImport("LCLCP32.dll")]
        public static extern byte LCPGetProductInformation(byte bytNode, IntPtr iprPID, IntPtr iprName);

        [DllImport("LCLCP32.dll")]
        public static extern byte LCPUninstall();

        /// <summary>
        /// The two out parameters are set by the library: a count and a native pointer. The caller
        /// allocates nothing for iprDevices and reads through it with Marshal methods.
        /// </summary>
        [DllImport("LCLP0232.dll")]
        public static extern byte LCP02Open(byte bytMinDevice, byte bytMaxDevice, out byte bytNumDevices, out IntPtr iprDevices);

        [DllImport("LCLP0232.dll")]
        public static extern byte LCP02IPOpen(int intLocalIPPort);

        [DllImport("LCLP0232.dll")]
        public static extern byte LCP02RegisterIPNodes(int intNetworkIPPort, IntPtr nodeIPInfo, int intCount, int intNode);

        [DllImport("LCLP0232.dll")]
        public static extern byte LCP02IPGetFieldParameter(byte bytNode, IntPtr nodeIPInfo, byte bytParameter);

        [DllImport("LCLP0232.dll")]
        public static extern byte LCP02Close();

        /// <summary>
        /// The three table calls take neither a node nor a length, only a pointer, so each buffer
        /// must already be large enough for everything the library writes. LCP02GetFieldType's
        /// codes read as LCR_DATA_TYPES, and LCP02GetFieldSecurity's values read as levels 0 to 4
        /// or SETUP_GROUP.
        /// </summary>
        [DllImport("LCLP0232.dll")]
        public static extern byte LCP02GetNumFields(IntPtr iprNumFields);

        [DllImport("LCLP0232.dll")]
        public static extern byte LCP02GetFieldType(IntPtr iprTypes);

        [DllImport("LCLP0232.dll")]
        public static extern byte LCP02GetFieldSecurity(IntPtr iprSecurity);

        /// <summary>
        /// The field number is a byte, so an LCR_FIELDS value is cast to it. iprData is a native
        /// buffer with no length passed and must fit the field's type, for example 4 bytes for a
        /// type 4 (32-bit) field; bytDevStatus comes back as a separate out byte beside the call's
        /// result.
        /// </summary>
        [DllImport("LCLP0232.dll")]
        public static extern byte LCP02IPMustGetField(byte bytNode, IntPtr nodeIPInfo, byte bytField, IntPtr iprData, out byte bytDevStatus, int intEntryDelay, int intExitDelay);

        [DllImport("LCLP0232.dll")]
        public static extern byte LCP02IPSetField(byte bytNode, IntPtr nodeIPInfo, byte bytField, IntPtr iprData, out byte bytDevStatus, byte bytMode);

        /// <summary>
        /// The command parameter is typed LCP_COMMANDS, and its byte base type keeps the argument
        /// one byte wide on the native side.
        /// </summary>
        [DllImport("LCLP0232.dll")]
        public static extern byte LCP02IPIssueCommand(byte bytNode, IntPtr nodeIPInfo, LCP_COMMANDS bytCommand, byte bytMode);

        [DllImport("LCLP0232.dll")]
        public static extern byte LCP02IPSetDeviceAddr(byte bytNode, IntPtr nodeIPInfo, byte bytNewNode, byte bytMode);

        /// <summary>
        /// iprStatus points at a native block that is read back as LCRStatus, 5 bytes with Pack =
        /// 1; the status call below takes the same shape.
        /// </summary>
        [DllImport("LCLP0232.dll")]
        public static extern byte LCP02IPMustGetDeliveryStatus(byte bytNode, IntPtr nodeIPInfo, IntPtr iprStatus, out byte bytDevStatus, int intEntryDelay, int intExitDelay);

        [DllImport("LCLP0232.dll")]
        public static extern byte LCP02IPMustGetStatus(byte bytNode, IntPtr nodeIPInfo, IntPtr iprStatus, out byte bytDevStatus, int intEntryDelay, int intExitDelay);

        [DllImport("LCLP0232.dll")]
        public static extern byte LCP02IPMustGetSecurityLevel(byte bytNode, IntPtr nodeIPInfo, out byte bytSecurity, int intEntryDelay, int intExitDelay);

        [DllImport("LCLP0232.dll")]
        public static extern byte LCP02IPActivatePumpAndPrint(byte bytNode, IntPtr nodeIPInfo, byte bytMode);
    }
}
