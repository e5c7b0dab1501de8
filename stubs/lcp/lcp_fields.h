/* Stands in for the field catalogue of an LCR600 register: one row per field number, the same
 * numbering as LCRComm.clsLCPAPI.LCR_FIELDS (LCRComm/src/LCRComm/clsLCPAPI.cs: RenroRia's
 * LCRF_ numbers where RenroRia numbers the field), with the field's type code, security level, the index bank it is kept per, and its value on a new
 * register. Security 9 = never editable, 11 = not used on this register. */
#ifndef LCP_FIELDS_H
#define LCP_FIELDS_H

enum bank { B_X, B_G, B_C, B_L, B_P, B_T, B_I, B_D, B_DI, B_V, B_VI, B_M, B_B, B_A, B_H,
            B_SC, B_SL, B_SP, B_ST, B_SI, B_SD, B_SDI, B_SV, B_SVI, B_SM, B_SB, B_SA, B_SH };

struct field_def { int id; int type; int security; enum bank bank; const char *deflt; };

#define F_LCRF_STATUS_REQUEST 138
#define F_LCRF_SECURITY_REQUEST 144
#define F_LCRF_Software_NE 60
#define F_BOOT_VERSION 145
#define F_LCRF_DeviceType_AB 150
#define F_LCR_CODE 151
#define F_LCRF_FeaturesActivated 152
#define F_LCR_OPTIONS_FIELD 153
#define F_LCRF_DateFormat_UL 19
#define F_LCRF_Decimals_WM 39
#define F_LCRF_TicketRequired_WM 37
#define F_LCRF_PresetsAllowed_DL 85
#define F_PRESET_TYPE 27
#define F_LCRF_Security_UL 73
#define F_LCRF_FactoryKey_AE 74
#define F_LCRF_LCRReset_FL 82
#define F_LCR_FIELD_PASSWORD 72
#define F_PASSWORD_OLD_1 154
#define F_PASSWORD_CHANGE_1 155
#define F_PASSWORD_OLD_2 156
#define F_DATE 20
#define F_TIME 21
#define F_LCP_FIELD_Diag_Reg 64
#define F_PASSWORD_CHANGE_2 157
#define F_LCR_MACHINEID_STRING_FIELD 158
#define F_LCR_MACHINE_TIMEOUT_FIELD 159
#define F_PRODUCT_NUMBER 0
#define F_LCRF_POSProductNumber 161
#define F_LCRF_POSProductCalibration 162
#define F_LCRF_CalibrationNumber_NE 50
#define F_SELECTED_LINEARIZATION_POINT_NUMBER 51
#define F_POS_TAX_CATEGORY_NUMBER 163
#define F_LCRF_POSTaxCategory 165
#define F_LCRF_POSCashDiscountNumber 175
#define F_POSCashInterval 219
#define F_LCRF_POSVolumeDiscountNumber 220
#define F_POS_VOL_INTERVAL 221
#define F_LCRF_POSMiscChargeNumber 222
#define F_GROSS_PRESET 5
#define F_NET_PRESET 6
#define F_LCRF_PricePreset 225
#define F_BATCH_PRESET 226
#define F_AUTO_BATCH_PRESET 227
#define F_PRESET_COUNTER 223
#define F_PRODUCT_COUNT 224
#define F_GROSS_TOTALIZER_PRESET 228
#define F_NET_TOTALIZER_PRESET 229
#define F_GROSS_VOLUME 2
#define F_NET_VOLUME 3
#define F_FLOW_RATE_NOW 4
#define F_GROSS_TOTALIZER 17
#define F_NET_TOTALIZER 18
#define F_TICKET_NUMBER 23
#define F_SALE_NUMBER 22
#define F_ODOMETER 12
#define F_CODE 1
#define F_NAME 11
#define F_TYPE 94
#define F_LCRF_CompensationType_WM 57
#define F_COMP_PARAM 58
#define F_BASE_TEMP 59
#define F_CAL_SUB_QUANTITY 47
#define F_LCRF_ProverQty_WM 46
#define F_PROVER_VOLUME 46
#define F_LINEAR_PROVER_VOLUME 54
#define F_LINEARIZE_TYPE 55
#define F_METER_FACTOR_PERCENT_CHANGE 230
#define F_CALCULATED_METER_FACTOR 231
#define F_PROVER_VARIATION_PERCENT 232
#define F_VOLUME_CORRECTION_FACTOR 233
#define F_MASS_CORRECTION_FACTOR 234
#define F_VAPOR_PRESSURE_EQUILIBRIUM_RATIO 235
#define F_PRODUCT_TEMPERATURE_ACCURACY 236
#define F_PER_UNIT_PRICE 61
#define F_PER_UNIT_TAX 62
#define F_PERCENT_TAX 63
#define F_AUX_MULTIPLIER 48
#define F_PULSES_UNIT 47
#define F_GROSS_PRESET_POINT 5
#define F_NET_PRESET_POINT 6
#define F_GROSS_TOTAL_OUTPUT 17
#define F_NET_TOTAL_OUTPUT 18
#define F_S1_CLOSE_POINT 26
#define F_AUX_UNITS_TYPE 49
#define F_AUX_PULSE_OUT 86
#define F_AUX2_PULSE_OUT 87
#define F_LCR_CAL_DATACORRECTION_POINTS_DENOMINATOR_FIELD 237
#define F_LCR_CAL_LCR_AT_20MA_FIELD 238
#define F_LCR_CAL_NUM_DATACORRECTIONPOINTS_FIELD 239
#define F_LCR_FIELD_PREH_CAL_HIGH 240
#define F_LCR_FIELD_PREH_CAL_LOW 241
#define F_FLOW_RATE 52
#define F_PCT_ERROR 53
#define F_LCRF_LinearProverQty_WM 54
#define F_LCR_FIELD_LINEARIZATION_AS_FOUND_INPUT 242
#define F_LCR_FIELD_LINEARIZATION_AS_FOUND_OUTPUT 243
#define F_f_Val_Unit 244
#define F_FIELD_ntrans_POSProduct_u32_ProductCode 245
#define F_FIELD_ntrans_POSProduct_u8_Name 100
#define F_POS_PRODUCT_TAX_CATEGORY 101
#define F_POS_PRODUCT_DISCOUNT_CATEGORY 102
#define F_FIELD_ntrans_POSProduct_u16_CashDiscountID 103
#define F_POS_PRODUCT_PLU_STATE 104
#define F_LCR_FIELD_CONFIG_POS_PROD_INPUTSOURCE 107
#define F_LCR_FIELD_CONFIG_POS_PROD_ALARMACTIONS 108
#define F_LCR_FIELD_CONFIG_POS_PROD_INDEXBIASAPPLICATION 109
#define F_LCR_FIELD_CONFIG_POS_PROD_SETPOINT1ACTION 110
#define F_LCR_FIELD_CONFIG_POS_PROD_SETPOINT2ACTION 111
#define F_POS_TAX_CATEGORY_NAME 112
#define F_LCR_FIELD_CONFIG_POS_TAX_DEFAULTTAXID 114
#define F_taxcategoryidname 115
#define F_taxcategoryidtaxtype 116
#define F_taxcategoryidtaxpercent 117
#define F_POSCashName 118
#define F_LCRF_POSCashDiscountApply 119
#define F_LCR_FIELD_CONFIG_POS_CASH_SENSORCONFIGONRELOAD 120
#define F_LCR_FIELD_CONFIG_POS_CASH_VOLUMECALCSAMPLETYPE 121
#define F_POSCashDays 122
#define F_POSCashPercent 123
#define F_POSCashPerUnit 124
#define F_LCR_FIELD_CONFIG_POS_CASH_INTERVALMAXRATE 125
#define F_POS_VOL_NAME 126
#define F_POS_VOLUME_DISCOUNT_PRICE 127
#define F_LCR_FIELD_CONFIG_POS_VOLUME_SENSORCONFIGONRELOAD 128
#define F_LCR_FIELD_CONFIG_POS_VOLUME_VOLUMECALCSAMPLETYPE 129
#define F_POS_VOL_AMOUNT 130
#define F_POS_VOL_PERCENT 131
#define F_POS_VOL_UNIT 132
#define F_LCR_FIELD_MISC_CHARGE_NAME 133
#define F_LCR_FIELD_MISC_CHARGE_UNIT_PRICE 134
#define F_LCR_FIELD_MISC_CHARGE_TAX_GROUP 135
#define F_POS_MISC_PLU_STATE 136
#define F_LCR_FIELD_CONFIG_POS_MISC_INDEXUNITS 137
#define F_LCR_FIELD_CONFIG_POS_ALL_INPUTSOURCE 139
#define F_LCR_FIELD_CONFIG_POS_ALL_SETPOINT1ACTION 140
#define F_LCR_FIELD_CONFIG_POS_ALL_SETPOINT2ACTION 141
#define F_LCR_FIELD_CONFIG_POS_ALL_INDEXBIASAPPLICATION 142
#define F_LCR_FIELD_CONFIG_POS_ALL_CUSTOMINDEXUNITS 143
#define F_LCR_FIELD_SS_TEMP_OFFSET 34
#define F_LCRF_Temp_WM 33
#define F_DEVICE_NETWORK_NODE_ADDRESS 146
#define F_LCR_AIR_DELAY_FLOAT_FIELD 147
#define F_COMPUTER_BAUD_RATE 148
#define F_COMPUTER_BAUD_RATE_SELECTION 246
#define F_LCR_AUTO_QUANTITY_AIR_DELAY_FLOAT_FIELD 247
#define F_ACTION 149
#define F_HEADER 29
#define F_PULSES_DISTANCE 9
#define F_LOW_FLOW_TIME 25
#define F_FLOW_DIRECTION 40
#define F_PRINT_STYLE 56
#define F_PRINT_GROSS 31
#define F_PULSE_OUTPUT 28
#define F_QUANTITY_UNITS 38
#define F_RATE_UNIT 41
#define F_RESIDUAL 8
#define F_TEMPERATURE_SCALE 35
#define F_VOLUME_CORRECTED 32
#define F_METER_ID 36
#define F_UNIT_ID 24
#define F_METERING_MODE 164
#define F_LANGUAGE 99
#define F_SECONDS_TO_SSMETER_TIMEOUT_1 166
#define F_SECONDS_TO_SSMETER_TIMEOUT_2 167
#define F_SECONDS_TO_SSMETER_TIMEOUT_3 168
#define F_SECONDS_TO_SSMETER_TIMEOUT_4 169
#define F_SS_METER_ACTIVE_TIMEOUT 170
#define F_SS_METER_IN_NET_OUT_OF_SERVICE 171
#define F_DRIFT_CHECK 172
#define F_SS_METER_INPUT_MODE 173
#define F_SS_MTF_TEMPERATURE 174
#define F_SERIAL_NUMBER_1 80
#define F_SERIAL_NUMBER_2 176
#define F_SERIAL_NUMBER_3 177
#define F_SERIAL_NUMBER_4 178
#define F_EXTERNAL_TEMPERATURE 179
#define F_EXTERNAL_TEMPERATURE_RANGE_LOW 180
#define F_EXTERNAL_TEMPERATURE_RANGE_HIGH 181
#define F_EXTERNAL_PRESSURE 182
#define F_EXTERNAL_PRESSURE_RANGE_LOW 183
#define F_EXTERNAL_PRESSURE_RANGE_HIGH 184
#define F_EXTERNAL_BAROMETER 185
#define F_EXTERNAL_BAROMETER_RANGE_LOW 186
#define F_EXTERNAL_BAROMETER_RANGE_HIGH 187
#define F_BILL_FROM_ADDRESS_LINE_1 188
#define F_BILL_FROM_ADDRESS_LINE_2 189
#define F_BILL_FROM_ADDRESS_LINE_3 190
#define F_BILL_FROM_ADDRESS_LINE_4 191
#define F_CALENDAR_MONTH 192
#define F_CALENDAR_DAY 193
#define F_CALENDAR_HOUR 194
#define F_CALENDAR_MINUTE 195
#define F_CALENDAR_SECOND 196
#define F_HOUR_METER_MINUTE_TENTHS 197
#define F_INPUT_FREQUENCY 198
#define F_NETWORK_1_ADDRESS 199
#define F_NETWORK_2_ADDRESS 200
#define F_NETWORK_3_ADDRESS 201
#define F_NETWORK_4_ADDRESS 202
#define F_RECORD_KEYPRESSES 203
#define F_LCR_FIELD_PCNT 204
#define F_LCR_FIELD_TIMEZONE 205
#define F_LCR_FIELD_GENERAL_ELEVATION 206
#define F_LCR_FIELD_GENERAL_SPAN 207
#define F_LCR_FIELD_GENERAL_SPANRESETCAUSE 208
#define F_LCR_FIELD_GENERAL_SPANRESETDATE 209
#define F_LCR_FIELD_GENERAL_SPANRESETTIME 210
#define F_LCR_FIELD_SYSTEM_FEEDBACK_DEVs 211
#define F_LCR_FIELD_PB900_LAN_IP_ADDRESS 212
#define F_LCR_FIELD_IPCHEM_LAN_IPADDRESS 213
#define F_LCR_FIELD_PUMP_CONTROL_IPADDRESS 214
#define F_LCR_FIELD_PH1710_IPADDRESS 215
#define F_LCR_FIELD_SDI12_IP_ADDRESS 216
#define F_LCR_FIELD_AW_LAN_IP 217
#define F_LCR_FIELD_TRAFO_IPADDRESS 218

static const struct field_def field_table[] = {
    {  0, 50,  1, B_SC, "0"}, /* PRODUCT_NUMBER */
    {  1,  1,  2, B_C, "1"}, /* CODE */
    {  2,  5,  9, B_G, "0"}, /* GROSS_VOLUME */
    {  3,  5,  9, B_G, "0"}, /* NET_VOLUME */
    {  4, 91,  9, B_G, "0"}, /* FLOW_RATE_NOW */
    {  5,  5,  1, B_G, "0"}, /* GROSS_PRESET */
    {  6,  5,  1, B_G, "0"}, /* NET_PRESET */
    {  8,  5,  2, B_G, "0"}, /* RESIDUAL */
    {  9, 92,  3, B_G, "0"}, /* PULSES_DISTANCE */
    { 11,  0,  2, B_C, "PRODUCT"}, /* NAME */
    { 12,  4,  2, B_G, "0"}, /* ODOMETER */
    { 17,  5,  9, B_G, "0"}, /* GROSS_TOTALIZER */
    { 18,  5,  9, B_G, "0"}, /* NET_TOTALIZER */
    { 19, 50,  2, B_G, "0"}, /* LCRF_DateFormat_UL */
    { 20,  2,  1, B_G, ""}, /* DATE */
    { 21,  3,  1, B_G, ""}, /* TIME */
    { 22,  4,  2, B_G, "0"}, /* SALE_NUMBER */
    { 23,  4,  2, B_G, "0"}, /* TICKET_NUMBER */
    { 24,  0,  2, B_G, ""}, /* UNIT_ID */
    { 25,  1,  2, B_G, "0"}, /* LOW_FLOW_TIME */
    { 26,  5,  2, B_C, "0"}, /* S1_CLOSE_POINT */
    { 27, 50,  2, B_G, "0"}, /* PRESET_TYPE */
    { 28, 50,  3, B_G, "0"}, /* PULSE_OUTPUT */
    { 29, 50,  1, B_SH, "0"}, /* LCRF_Header_AE: the ticket header line shown in 30 */
    { 30,  0,  2, B_H, ""}, /* HEADER (LCRF_TicketHeaderLine_UL) */
    { 31, 50,  2, B_G, "0"}, /* PRINT_GROSS */
    { 32, 50,  2, B_G, "0"}, /* VOLUME_CORRECTED */
    { 33, 91,  3, B_G, "0"}, /* LCRF_Temp_WM */
    { 34, 91,  9, B_G, "0"}, /* LCR_FIELD_SS_TEMP_OFFSET */
    { 35, 50,  3, B_G, "0"}, /* TEMPERATURE_SCALE */
    { 36,  0,  2, B_G, ""}, /* METER_ID */
    { 37, 50,  3, B_G, "0"}, /* LCRF_TicketRequired_WM */
    { 38, 50,  3, B_G, "0"}, /* QUANTITY_UNITS */
    { 39, 50,  3, B_G, "1"}, /* LCRF_Decimals_WM */
    { 40, 50,  3, B_G, "0"}, /* FLOW_DIRECTION */
    { 41, 50,  3, B_G, "0"}, /* RATE_UNIT */
    { 46, 92,  3, B_C, "0"}, /* LCRF_ProverQty_WM */
    { 47, 94,  3, B_C, "100"}, /* CAL_SUB_QUANTITY */
    { 48, 94,  3, B_C, "1"}, /* AUX_MULTIPLIER */
    { 49, 50,  3, B_C, "0"}, /* AUX_UNITS_TYPE */
    { 50, 50,  1, B_SC, "0"}, /* LCRF_CalibrationNumber_NE */
    { 51, 50,  1, B_SL, "0"}, /* SELECTED_LINEARIZATION_POINT_NUMBER */
    { 52, 91,  3, B_L, "0"}, /* FLOW_RATE */
    { 53, 93,  3, B_L, "0"}, /* PCT_ERROR */
    { 54, 92,  3, B_L, "0"}, /* LCRF_LinearProverQty_WM */
    { 55, 50,  3, B_C, "0"}, /* LINEARIZE_TYPE */
    { 56, 50,  2, B_G, "0"}, /* PRINT_STYLE */
    { 57, 50,  3, B_C, "0"}, /* LCRF_CompensationType_WM */
    { 58, 94,  3, B_C, "0"}, /* COMP_PARAM */
    { 59, 91,  3, B_C, "60"}, /* BASE_TEMP */
    { 60,  0,  9, B_G, "SR600V2.14"}, /* LCRF_Software_NE */
    { 61, 84,  2, B_C, "0"}, /* PER_UNIT_PRICE */
    { 62, 84,  2, B_C, "0"}, /* PER_UNIT_TAX */
    { 63, 82,  2, B_C, "0"}, /* PERCENT_TAX */
    { 64, 50,  0, B_G, "0"}, /* LCP_FIELD_Diag_Reg */
    { 72,  0,  0, B_G, ""}, /* LCR_FIELD_PASSWORD */
    { 73, 50,  3, B_G, "0"}, /* LCRF_Security_UL */
    { 74,  0,  4, B_G, ""}, /* LCRF_FactoryKey_AE */
    { 80,  4,  9, B_G, "1001"}, /* SERIAL_NUMBER_1 */
    { 82, 50,  3, B_G, "1"}, /* LCRF_LCRReset_FL */
    { 85, 50,  3, B_G, "3"}, /* LCRF_PresetsAllowed_DL */
    { 86, 50,  3, B_C, "0"}, /* AUX_PULSE_OUT */
    { 87, 50,  3, B_C, "0"}, /* AUX2_PULSE_OUT */
    { 94, 50,  3, B_C, "0"}, /* TYPE */
    { 99, 50,  2, B_G, "0"}, /* LANGUAGE */
    {100,  0,  2, B_P, ""}, /* FIELD_ntrans_POSProduct_u8_Name */
    {101, 50,  2, B_P, "0"}, /* POS_PRODUCT_TAX_CATEGORY */
    {102, 50,  2, B_P, "0"}, /* POS_PRODUCT_DISCOUNT_CATEGORY */
    {103, 50,  2, B_P, "0"}, /* FIELD_ntrans_POSProduct_u16_CashDiscountID */
    {104, 50,  2, B_P, "0"}, /* POS_PRODUCT_PLU_STATE */
    {107, 50,  2, B_P, "0"}, /* LCR_FIELD_CONFIG_POS_PROD_INPUTSOURCE */
    {108, 50,  2, B_P, "0"}, /* LCR_FIELD_CONFIG_POS_PROD_ALARMACTIONS */
    {109, 50,  2, B_P, "0"}, /* LCR_FIELD_CONFIG_POS_PROD_INDEXBIASAPPLICATION */
    {110, 50,  2, B_P, "0"}, /* LCR_FIELD_CONFIG_POS_PROD_SETPOINT1ACTION */
    {111, 50,  2, B_P, "0"}, /* LCR_FIELD_CONFIG_POS_PROD_SETPOINT2ACTION */
    {112,  0,  2, B_T, ""}, /* POS_TAX_CATEGORY_NAME */
    {114, 50,  2, B_T, "0"}, /* LCR_FIELD_CONFIG_POS_TAX_DEFAULTTAXID */
    {115,  0,  2, B_I, ""}, /* taxcategoryidname */
    {116, 50,  2, B_I, "0"}, /* taxcategoryidtaxtype */
    {117, 84,  2, B_I, "0"}, /* taxcategoryidtaxpercent */
    {118,  0,  2, B_D, ""}, /* POSCashName */
    {119, 50,  2, B_D, "0"}, /* LCRF_POSCashDiscountApply */
    {120, 50,  2, B_D, "0"}, /* LCR_FIELD_CONFIG_POS_CASH_SENSORCONFIGONRELOAD */
    {121, 50,  2, B_D, "0"}, /* LCR_FIELD_CONFIG_POS_CASH_VOLUMECALCSAMPLETYPE */
    {122,  1,  2, B_DI, "0"}, /* POSCashDays */
    {123, 82,  2, B_DI, "0"}, /* POSCashPercent */
    {124, 84,  2, B_DI, "0"}, /* POSCashPerUnit */
    {125, 82,  2, B_DI, "0"}, /* LCR_FIELD_CONFIG_POS_CASH_INTERVALMAXRATE */
    {126,  0,  2, B_V, ""}, /* POS_VOL_NAME */
    {127, 84,  2, B_V, "0"}, /* POS_VOLUME_DISCOUNT_PRICE */
    {128, 50,  2, B_V, "0"}, /* LCR_FIELD_CONFIG_POS_VOLUME_SENSORCONFIGONRELOAD */
    {129, 50,  2, B_V, "0"}, /* LCR_FIELD_CONFIG_POS_VOLUME_VOLUMECALCSAMPLETYPE */
    {130,  5,  2, B_VI, "0"}, /* POS_VOL_AMOUNT */
    {131, 82,  2, B_VI, "0"}, /* POS_VOL_PERCENT */
    {132, 84,  2, B_VI, "0"}, /* POS_VOL_UNIT */
    {133,  0,  2, B_M, ""}, /* LCR_FIELD_MISC_CHARGE_NAME */
    {134, 84,  2, B_M, "0"}, /* LCR_FIELD_MISC_CHARGE_UNIT_PRICE */
    {135, 50,  2, B_M, "0"}, /* LCR_FIELD_MISC_CHARGE_TAX_GROUP */
    {136, 50,  2, B_M, "0"}, /* POS_MISC_PLU_STATE */
    {137, 50,  2, B_M, "0"}, /* LCR_FIELD_CONFIG_POS_MISC_INDEXUNITS */
    {138,  0,  9, B_X, ""}, /* LCRF_STATUS_REQUEST */
    {139, 50,  2, B_G, "0"}, /* LCR_FIELD_CONFIG_POS_ALL_INPUTSOURCE */
    {140, 50,  2, B_G, "0"}, /* LCR_FIELD_CONFIG_POS_ALL_SETPOINT1ACTION */
    {141, 50,  2, B_G, "0"}, /* LCR_FIELD_CONFIG_POS_ALL_SETPOINT2ACTION */
    {142, 50,  2, B_G, "0"}, /* LCR_FIELD_CONFIG_POS_ALL_INDEXBIASAPPLICATION */
    {143,  0,  2, B_G, ""}, /* LCR_FIELD_CONFIG_POS_ALL_CUSTOMINDEXUNITS */
    {144,  0,  9, B_X, ""}, /* LCRF_SECURITY_REQUEST */
    {145,  0,  9, B_G, "B1.11"}, /* BOOT_VERSION */
    {146, 50,  2, B_G, "250"}, /* DEVICE_NETWORK_NODE_ADDRESS */
    {147, 91,  2, B_A, "0"}, /* LCR_AIR_DELAY_FLOAT_FIELD */
    {148, 50,  2, B_B, "2"}, /* COMPUTER_BAUD_RATE */
    {149, 50,  2, B_G, "0"}, /* ACTION */
    {150, 50,  3, B_G, "6"}, /* LCRF_DeviceType_AB */
    {151,  0,  9, B_G, "SR6"}, /* LCR_CODE */
    {152,  4,  9, B_G, "1"}, /* LCRF_FeaturesActivated */
    {153,  4,  4, B_G, "0"}, /* LCR_OPTIONS_FIELD */
    {154,  0,  2, B_G, ""}, /* PASSWORD_OLD_1 */
    {155,  0,  2, B_G, ""}, /* PASSWORD_CHANGE_1 */
    {156,  0,  3, B_G, ""}, /* PASSWORD_OLD_2 */
    {157,  0,  3, B_G, ""}, /* PASSWORD_CHANGE_2 */
    {158,  0,  2, B_G, "LCR-1"}, /* LCR_MACHINEID_STRING_FIELD */
    {159,  1,  2, B_G, "30"}, /* LCR_MACHINE_TIMEOUT_FIELD */
    {161,  1,  1, B_SP, "1"}, /* LCRF_POSProductNumber */
    {162, 50,  2, B_P, "0"}, /* LCRF_POSProductCalibration */
    {163, 50,  1, B_ST, "0"}, /* POS_TAX_CATEGORY_NUMBER */
    {164, 50,  3, B_G, "0"}, /* METERING_MODE */
    {165, 50,  1, B_SI, "0"}, /* LCRF_POSTaxCategory */
    {166,  1,  2, B_G, "0"}, /* SECONDS_TO_SSMETER_TIMEOUT_1 */
    {167,  1,  2, B_G, "0"}, /* SECONDS_TO_SSMETER_TIMEOUT_2 */
    {168,  1,  2, B_G, "0"}, /* SECONDS_TO_SSMETER_TIMEOUT_3 */
    {169,  1,  2, B_G, "0"}, /* SECONDS_TO_SSMETER_TIMEOUT_4 */
    {170,  1,  2, B_G, "0"}, /* SS_METER_ACTIVE_TIMEOUT */
    {171, 50,  2, B_G, "0"}, /* SS_METER_IN_NET_OUT_OF_SERVICE */
    {172, 50,  3, B_G, "0"}, /* DRIFT_CHECK */
    {173, 50,  3, B_G, "0"}, /* SS_METER_INPUT_MODE */
    {174, 91,  3, B_G, "0"}, /* SS_MTF_TEMPERATURE */
    {175, 50,  1, B_SD, "0"}, /* LCRF_POSCashDiscountNumber */
    {176,  4,  9, B_G, "0"}, /* SERIAL_NUMBER_2 */
    {177,  4,  9, B_G, "0"}, /* SERIAL_NUMBER_3 */
    {178,  4,  9, B_G, "0"}, /* SERIAL_NUMBER_4 */
    {179, 50,  3, B_G, "0"}, /* EXTERNAL_TEMPERATURE */
    {180, 91,  3, B_G, "0"}, /* EXTERNAL_TEMPERATURE_RANGE_LOW */
    {181, 91,  3, B_G, "0"}, /* EXTERNAL_TEMPERATURE_RANGE_HIGH */
    {182, 50,  3, B_G, "0"}, /* EXTERNAL_PRESSURE */
    {183, 91,  3, B_G, "0"}, /* EXTERNAL_PRESSURE_RANGE_LOW */
    {184, 91,  3, B_G, "0"}, /* EXTERNAL_PRESSURE_RANGE_HIGH */
    {185, 50,  3, B_G, "0"}, /* EXTERNAL_BAROMETER */
    {186, 91,  3, B_G, "0"}, /* EXTERNAL_BAROMETER_RANGE_LOW */
    {187, 91,  3, B_G, "0"}, /* EXTERNAL_BAROMETER_RANGE_HIGH */
    {188,  0,  2, B_G, ""}, /* BILL_FROM_ADDRESS_LINE_1 */
    {189,  0,  2, B_G, ""}, /* BILL_FROM_ADDRESS_LINE_2 */
    {190,  0,  2, B_G, ""}, /* BILL_FROM_ADDRESS_LINE_3 */
    {191,  0,  2, B_G, ""}, /* BILL_FROM_ADDRESS_LINE_4 */
    {192, 50,  9, B_G, "0"}, /* CALENDAR_MONTH */
    {193, 50,  9, B_G, "0"}, /* CALENDAR_DAY */
    {194, 50,  9, B_G, "0"}, /* CALENDAR_HOUR */
    {195, 50,  9, B_G, "0"}, /* CALENDAR_MINUTE */
    {196, 50,  9, B_G, "0"}, /* CALENDAR_SECOND */
    {197,  4,  9, B_G, "0"}, /* HOUR_METER_MINUTE_TENTHS */
    {198, 91,  9, B_G, "0"}, /* INPUT_FREQUENCY */
    {199, 50,  2, B_G, "0"}, /* NETWORK_1_ADDRESS */
    {200, 50,  2, B_G, "0"}, /* NETWORK_2_ADDRESS */
    {201, 50,  2, B_G, "0"}, /* NETWORK_3_ADDRESS */
    {202, 50,  2, B_G, "0"}, /* NETWORK_4_ADDRESS */
    {203, 50,  3, B_G, "0"}, /* RECORD_KEYPRESSES */
    {204,  1,  2, B_G, "0"}, /* LCR_FIELD_PCNT */
    {205, 50,  2, B_G, "0"}, /* LCR_FIELD_TIMEZONE */
    {206, 91,  3, B_G, "0"}, /* LCR_FIELD_GENERAL_ELEVATION */
    {207, 91,  3, B_G, "0"}, /* LCR_FIELD_GENERAL_SPAN */
    {208, 50,  9, B_G, "0"}, /* LCR_FIELD_GENERAL_SPANRESETCAUSE */
    {209,  2,  9, B_G, ""}, /* LCR_FIELD_GENERAL_SPANRESETDATE */
    {210,  3,  9, B_G, ""}, /* LCR_FIELD_GENERAL_SPANRESETTIME */
    {211, 50,  2, B_G, "0"}, /* LCR_FIELD_SYSTEM_FEEDBACK_DEVs */
    {212,  4, 11, B_X, "0"}, /* LCR_FIELD_PB900_LAN_IP_ADDRESS */
    {213,  4, 11, B_X, "0"}, /* LCR_FIELD_IPCHEM_LAN_IPADDRESS */
    {214,  4, 11, B_X, "0"}, /* LCR_FIELD_PUMP_CONTROL_IPADDRESS */
    {215,  4, 11, B_X, "0"}, /* LCR_FIELD_PH1710_IPADDRESS */
    {216,  4, 11, B_X, "0"}, /* LCR_FIELD_SDI12_IP_ADDRESS */
    {217,  4, 11, B_X, "0"}, /* LCR_FIELD_AW_LAN_IP */
    {218,  4, 11, B_X, "0"}, /* LCR_FIELD_TRAFO_IPADDRESS */
    {219, 50,  1, B_SDI, "0"}, /* POSCashInterval */
    {220, 50,  1, B_SV, "0"}, /* LCRF_POSVolumeDiscountNumber */
    {221, 50,  1, B_SVI, "0"}, /* POS_VOL_INTERVAL */
    {222, 50,  1, B_SM, "0"}, /* LCRF_POSMiscChargeNumber */
    {223,  4,  9, B_G, "0"}, /* PRESET_COUNTER */
    {224, 50,  9, B_G, "16"}, /* PRODUCT_COUNT */
    {225, 92,  1, B_G, "0"}, /* LCRF_PricePreset */
    {226,  5,  1, B_G, "0"}, /* BATCH_PRESET */
    {227,  5,  2, B_G, "0"}, /* AUTO_BATCH_PRESET */
    {228,  5,  4, B_G, "0"}, /* GROSS_TOTALIZER_PRESET */
    {229,  5,  4, B_G, "0"}, /* NET_TOTALIZER_PRESET */
    {230, 93,  9, B_C, "0"}, /* METER_FACTOR_PERCENT_CHANGE */
    {231, 94,  9, B_C, "1"}, /* CALCULATED_METER_FACTOR */
    {232, 93,  9, B_C, "0"}, /* PROVER_VARIATION_PERCENT */
    {233, 94,  9, B_C, "1"}, /* VOLUME_CORRECTION_FACTOR */
    {234, 94,  9, B_C, "1"}, /* MASS_CORRECTION_FACTOR */
    {235, 94,  3, B_C, "0"}, /* VAPOR_PRESSURE_EQUILIBRIUM_RATIO */
    {236,  6,  3, B_C, "0.5"}, /* PRODUCT_TEMPERATURE_ACCURACY */
    {237,  1,  3, B_C, "1"}, /* LCR_CAL_DATACORRECTION_POINTS_DENOMINATOR_FIELD */
    {238, 92,  3, B_C, "0"}, /* LCR_CAL_LCR_AT_20MA_FIELD */
    {239, 50,  3, B_C, "0"}, /* LCR_CAL_NUM_DATACORRECTIONPOINTS_FIELD */
    {240, 92,  3, B_C, "0"}, /* LCR_FIELD_PREH_CAL_HIGH */
    {241, 92,  3, B_C, "0"}, /* LCR_FIELD_PREH_CAL_LOW */
    {242, 92,  3, B_L, "0"}, /* LCR_FIELD_LINEARIZATION_AS_FOUND_INPUT */
    {243, 92,  3, B_L, "0"}, /* LCR_FIELD_LINEARIZATION_AS_FOUND_OUTPUT */
    {244, 93,  2, B_P, "0"}, /* f_Val_Unit */
    {245,  4,  2, B_P, "0"}, /* FIELD_ntrans_POSProduct_u32_ProductCode */
    {246, 50,  2, B_SB, "0"}, /* COMPUTER_BAUD_RATE_SELECTION */
    {247, 50,  2, B_SA, "0"}, /* LCR_AUTO_QUANTITY_AIR_DELAY_FLOAT_FIELD */
};

#define NUM_FIELDS 248

#endif
