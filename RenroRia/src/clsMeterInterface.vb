' Drives up to two networked register meters through a native protocol library, and also loads
' item lists and records meter usage through stored procedures. The native entry points are
' declared with Declare; the library's exported data (version text and per-field tables) is read
' by loading the library and copying memory from the addresses of the exported symbols.
' ProcessMeterPrint is the only method here that opens and closes the meter link: it calls
' LCP02Open, probes node 1 then node 2, waits for the printer, sends a text file in 36-byte blocks
' and calls LCP02Close on every exit path. The Get* field readers query one node each and do not
' open or close the link themselves. Every failure goes through WriteLog1, which opens a daily log
' file, appends and closes on each call; nearly all state is Shared, so one copy serves the whole
' process.
Imports System.IO
Imports System.Data.SqlClient

''' <summary>
''' The logging methods reuse clsDAL's shared fileStream and streamWriter fields. The only instance
''' members are the three database methods and the Dispose pair, and Dispose has nothing to release.
''' </summary>
Public Class clsMeterInterface
    Inherits clsDAL
    Implements IDisposable

#Region "Event Hook Up"
    ''' <summary>
    ''' Single backing array for both MeterValues and MeterValuesMeterStamp, so a value set through
    ''' either property is read back through both.
    ''' </summary>
    Private Shared arrMeterValues As System.Array
    ''' <summary>
    ''' Called with the names of exported variables rather than functions, so the returned address
    ''' points straight at the variable's data; a symbol that is not found yields IntPtr.Zero.
    ''' </summary>
    Public Declare Function GetProcAddress Lib "kernel32" ( _
        ByVal hModule As IntPtr, _
        ByVal lpProcName As String) As IntPtr

    ''' <summary>
    ''' The A alias passes the path as ANSI text. Each LoadLibrary call here is paired with
    ''' FreeLibrary in the same method, so the load does not outlive the call.
    ''' </summary>
    Public Declare Function LoadLibrary Lib "kernel32" _
        Alias "LoadLibraryA" ( _
        ByVal lpLibFileName As String) As IntPtr

    Public Declare Function FreeLibrary Lib "kernel32" ( _
        ByVal hLibModule As IntPtr) As Long

    ''' <summary>
    ''' Passing element 0 of a byte array to this ByRef Byte overload gives RtlMoveMemory the
    ''' array's storage, so cbCopy bytes land in consecutive elements. cbCopy must not exceed the
    ''' number of elements from that index to the end.
    ''' </summary>
    Public Declare Sub CopyMemory Lib "kernel32" Alias "RtlMoveMemory" ( _
        ByRef hpvDest As Byte, _
        ByVal hpvSource As IntPtr, _
        ByVal cbCopy As Integer)

    ''' <summary>
    ''' Reads one pointer-sized value from hpvSource; used to follow an exported variable that
    ''' itself holds a pointer.
    ''' </summary>
    Private Declare Sub CopyMemory Lib "kernel32" Alias "RtlMoveMemory" ( _
        ByRef hpvDest As IntPtr, _
        ByVal hpvSource As IntPtr, _
        ByVal cbCopy As Integer)

    ''' <summary>
    ''' Reads a 4-byte integer directly from hpvSource into the Integer argument.
    ''' </summary>
    Private Declare Sub CopyMemory Lib "kernel32" Alias "RtlMoveMemory" ( _
        ByRef hpvDest As Integer, _
        ByVal hpvSource As IntPtr, _
        ByVal cbCopy As Integer)

#End Region

#Region "declarations from LCI constants"

    'linear compensation constants

    Public Const LCP02_PID_LCR As Integer = 2

    'general

    Public Const LCP02_NullDelayPtr As Long = 0

    'mid-level limits

    Public Const LCR_MIN_SLAVE_ADDR As Integer = 1     'minimum address for a
    ''' <summary>
    ''' Slave addresses run from 1 through 250, and a new device is given 250, the top of that
    ''' range.
    ''' </summary>
    Public Const LCR_MAX_SLAVE_ADDR As Integer = 250   'maximum address for a
    Public Const LCR_NEW_DEVICE_ADDR As Integer = 250  'address given to a

    ''' <summary>
    ''' Type codes are not contiguous (6 jumps to 50, 80 and 90), so they act as identifiers and
    ''' cannot serve as a loop range or array index without gaps.
    ''' </summary>
    Public Const LCRT_TEXT As Integer = 0  'field types
    Public Const LCRT_INTEGER As Integer = 1
    Public Const LCRT_DATE As Integer = 2
    Public Const LCRT_TIME As Integer = 3
    Public Const LCRT_LONG As Integer = 4
    Public Const LCRT_VOLUME As Integer = 5
    Public Const LCRT_FFLOAT As Integer = 6
    Public Const LCRT_LIST As Integer = 50
    Public Const LCRT_UFLOAT As Integer = 80
    Public Const LCRT_SFLOAT As Integer = 90

    ''' <summary>
    ''' Each size counts the terminating NUL, so a field of size n holds at most n - 1 characters.
    ''' GetTicketVersion sizes its buffer with LCRTl_Ticket (10 bytes, 9 characters), and
    ''' GetMeterTruckNo uses LCRTl_SerialID the same way.
    ''' </summary>
    Public Const LCRTl_DeliveryFinish As Integer = 17    'text field sizes including terminating NUL
    Public Const LCRTl_DeliveryStart As Integer = 17
    Public Const LCRTl_FactoryKey As Integer = 15
    Public Const LCRTl_Language As Integer = 10
    Public Const LCRTl_LastCalibrated As Integer = 17
    Public Const LCRTl_MeterID As Integer = 10
    Public Const LCRTl_ProductCode As Integer = 5
    Public Const LCRTl_ProductDescriptor As Integer = 18
    Public Const LCRTl_SerialID As Integer = 10
    Public Const LCRTl_ShiftStart As Integer = 17
    Public Const LCRTl_Software As Integer = 10
    Public Const LCRTl_Ticket As Integer = 10
    Public Const LCRTl_TicketHeaderLine As Integer = 35
    Public Const LCRTl_UnitID As Integer = 10
    Public Const LCRTl_UserKey As Integer = 10
    Public Const LCRTl_UserSetKey As Integer = 10

    ''' <summary>
    ''' Identifiers 0 to 25 for the meter's selection lists. Each LCRL_ group below gives the
    ''' zero-based entries of one list, named in its trailing comment.
    ''' </summary>
    Public Const LCRLg_PRODUCT_NUMBER As Integer = 0  'list names
    Public Const LCRLg_PRESETS_ALLOWED As Integer = 1
    Public Const LCRLg_PRODUCT_TYPE As Integer = 2
    Public Const LCRLg_DATE_FORMAT As Integer = 3
    Public Const LCRLg_UNIT_OF_MEASURE As Integer = 4
    Public Const LCRLg_YES_NO As Integer = 5
    Public Const LCRLg_AUX_UNIT_OF_MEASURE As Integer = 6
    Public Const LCRLg_PRESET_TYPE As Integer = 7
    Public Const LCRLg_HEADER_LINE_INDEX As Integer = 8
    Public Const LCRLg_PULSE_OUTPUT As Integer = 9
    Public Const LCRLg_TEMPERATURE_UNIT As Integer = 10
    Public Const LCRLg_RATE_BASE As Integer = 11
    Public Const LCRLg_LINEARIZATION_POINT As Integer = 12
    Public Const LCRLg_SECURITY As Integer = 13
    Public Const LCRLg_DECIMALS As Integer = 14
    Public Const LCRLg_COMP_TYPE As Integer = 15
    Public Const LCRLg_DIAGNOSTIC_MESSAGE As Integer = 16
    Public Const LCRLg_COMP_PARAMETER As Integer = 17
    Public Const LCRLg_COMP_TEMPERATURE As Integer = 18
    Public Const LCRLg_PRINTER As Integer = 19
    Public Const LCRLg_RESIDUAL As Integer = 20
    Public Const LCRLg_FLOW_DIRECTION As Integer = 21
    Public Const LCRLg_AUXILIARY_PORT_1 As Integer = 22
    Public Const LCRLg_AUXILIARY_PORT_2 As Integer = 23
    Public Const LCRLg_LCR_RESET As Integer = 24
    Public Const LCRLg_LINEARIZATION_STATE As Integer = 25

    ''' <summary>
    ''' Entries restart at 0 in every list, so the same number means different things depending on
    ''' which list it comes from: 0 is PRODUCT1, MMDDYY, GALLONS or YES.
    ''' </summary>
    Public Const LCRL_PRODUCT1 As Integer = 0  'PRODUCT_NUMBER and DEFAULT_PRODUCT
    Public Const LCRL_PRODUCT2 As Integer = 1
    Public Const LCRL_PRODUCT3 As Integer = 2
    Public Const LCRL_PRODUCT4 As Integer = 3

    Public Const LCRL_PRESETS_NONE As Integer = 0     'PRESETS_ALLOWED
    Public Const LCRL_PRESETS_GROSS As Integer = 1
    Public Const LCRL_PRESETS_NET As Integer = 2
    Public Const LCRL_PRESETS_BOTH As Integer = 3

    Public Const LCRL_AMMONIA As Integer = 0     'PRODUCT_TYPE
    Public Const LCRL_AVIATION As Integer = 1
    Public Const LCRL_DISTILLATE As Integer = 2
    Public Const LCRL_GASOLINE As Integer = 3
    Public Const LCRL_METHANOL As Integer = 4
    Public Const LCRL_LPG As Integer = 5
    Public Const LCRL_LUBE_OIL As Integer = 6
    Public Const LCRL_NO_PRODUCT_TYPE As Integer = 7

    Public Const LCRL_MMDDYY As Integer = 0  'DATE_FORMAT
    Public Const LCRL_DDMMYY As Integer = 1

    Public Const LCRL_GALLONS As Integer = 0    'UNIT_OF_MEASURE, LOG_AUX_UNIT_OF_MEASURE
    Public Const LCRL_LITRES As Integer = 1
    Public Const LCRL_CUBIC_M As Integer = 2
    Public Const LCRL_LBS As Integer = 3
    Public Const LCRL_KGS As Integer = 4
    Public Const LCRL_BARRELS As Integer = 5
    Public Const LCRL_OTHER As Integer = 6

    ''' <summary>
    ''' YES is 0 and NO is 1, the reverse of a True/False-to-number conversion. Compare these values
    ''' against the constants rather than casting them.
    ''' </summary>
    Public Const LCRL_YES As Integer = 0   'YES_NO
    Public Const LCRL_NO As Integer = 1

    Public Const LCRL_CLEAR As Integer = 0     'PRESET_TYPE
    Public Const LCRL_MULTIPLE As Integer = 1
    Public Const LCRL_RETAIN As Integer = 2
    Public Const LCRL_INVENTORY As Integer = 3

    Public Const LCRL_HEADER1 As Integer = 0  'HEADER_LINE_INDEX
    Public Const LCRL_HEADER2 As Integer = 1
    Public Const LCRL_HEADER3 As Integer = 2
    Public Const LCRL_HEADER4 As Integer = 3
    Public Const LCRL_HEADER5 As Integer = 4
    Public Const LCRL_HEADER6 As Integer = 5
    Public Const LCRL_HEADER7 As Integer = 6
    Public Const LCRL_HEADER8 As Integer = 7
    Public Const LCRL_HEADER9 As Integer = 8
    Public Const LCRL_HEADER10 As Integer = 9
    Public Const LCRL_HEADER11 As Integer = 10
    Public Const LCRL_HEADER12 As Integer = 11

    Public Const LCRL_RISING As Integer = 0   'PULSE_OUTPUT
    Public Const LCRL_FALLING As Integer = 1

    Public Const LCRL_DEG_C As Integer = 0      'TEMPERATURE_UNIT
    Public Const LCRL_DEG_F As Integer = 1

    Public Const LCRL_SECONDS As Integer = 0   'RATE_BASE
    Public Const LCRL_MINUTES As Integer = 1
    Public Const LCRL_HOURS As Integer = 2

    'numbered constants for linearization point index
    Public Const LCRL_LINEAR_POINT1 As Integer = 0
    Public Const LCRL_LINEAR_POINT2 As Integer = 1
    Public Const LCRL_LINEAR_POINT3 As Integer = 2
    Public Const LCRL_LINEAR_POINT4 As Integer = 3
    Public Const LCRL_LINEAR_POINT5 As Integer = 4
    Public Const LCRL_LINEAR_POINT6 As Integer = 5
    Public Const LCRL_LINEAR_POINT7 As Integer = 6
    Public Const LCRL_LINEAR_POINT8 As Integer = 7
    Public Const LCRL_LINEAR_POINT9 As Integer = 8
    Public Const LCRL_LINEAR_POINT10 As Integer = 9

    Public Const LCRL_LOCKED As Integer = 0    'SECURITY, LINEARIZATION_STATE
    Public Const LCRL_UNLOCKED As Integer = 1

    Public Const LCRL_HUNDREDTHS As Integer = 0   'DECIMALS
    Public Const LCRL_TENTHS As Integer = 1
    Public Const LCRL_WHOLE As Integer = 2

    Public Const LCRL_COMP_TYPE_NONE As Integer = 0 'COMP_TYPE
    Public Const LCRL_LINEAR_F As Integer = 1       'sngType = ftWORK3
    Public Const LCRL_LINEAR_C As Integer = 2       'sngType = ftWORK3
    Public Const LCRL_TABLE_24 As Integer = 3       'sngType = ftWORK3
    Public Const LCRL_TABLE_54 As Integer = 4       'sngType = ftWORK3
    Public Const LCRL_TABLE_6B As Integer = 5       'sngType = ftWORK3
    Public Const LCRL_TABLE_54B As Integer = 6      'sngType = ftWORK3
    Public Const LCRL_TABLE_54C As Integer = 7      'sngType = ftWORK3
    Public Const LCRL_TABLE_54D As Integer = 8      'sngType = ftWORK3
    Public Const LCRL_NH3 As Integer = 9            'sngType = ftWORK3

    ''' <summary>
    ''' This unlabelled list uses names that parallel the LCRSd and LCRSc status bits, but numbers
    ''' them 0 to 29 as indices. 26 and 27 are not assigned, and LCRL_END_OF_LIST (29) ends the
    ''' list.
    ''' </summary>
    Public Const LCRL_ROM_CHECKSUM As Integer = 0
    Public Const LCRL_TEMPERATURE As Integer = 1
    Public Const LCRL_VCF_TYPE As Integer = 2
    Public Const LCRL_VCF_PARAMETER As Integer = 3
    Public Const LCRL_VCF_DOMAIN As Integer = 4
    Public Const LCRL_METER_CALIBRATION As Integer = 5
    Public Const LCRL_PULSER As Integer = 6
    Public Const LCRL_PRESET_STOP As Integer = 7
    Public Const LCRL_NO_FLOW_STOP As Integer = 8
    Public Const LCRL_STOP_REQUESTED As Integer = 9
    Public Const LCRL_DELIVERY_END_REQUEST As Integer = 10
    Public Const LCRL_POWER_FAIL As Integer = 11
    Public Const LCRL_PRESET As Integer = 12
    Public Const LCRL_NO_TERMINAL As Integer = 13
    Public Const LCRL_PRINTER_NOT_READY As Integer = 14
    Public Const LCRL_DATA_ACCESS_ERROR As Integer = 15
    Public Const LCRL_DELIVERY_TICKET_PENDING As Integer = 16
    Public Const LCRL_SHIFT_TICKET_PENDING As Integer = 17
    Public Const LCRL_FLOW_ACTIVE As Integer = 18
    Public Const LCRL_DELIVERY_ACTIVE As Integer = 19
    Public Const LCRL_GROSS_PRESET_ACTIVE As Integer = 20
    Public Const LCRL_NET_PRESET_ACTIVE As Integer = 21
    Public Const LCRL_GROSS_PRESET_STOP As Integer = 22
    Public Const LCRL_NET_PRESET_STOP As Integer = 23
    Public Const LCRL_TVC_ACTIVE As Integer = 24
    Public Const LCRL_S1_CLOSE As Integer = 25
    Public Const LCRL_INIT_WARNING As Integer = 28
    Public Const LCRL_END_OF_LIST As Integer = 29

    Public Const LCRL_COMP_PARAM_NONE As Integer = 0  'COMP_PARAMETER
    Public Const LCRL_COEFFICIENT1 As Integer = 1
    Public Const LCRL_COEFFICIENT2 As Integer = 2
    Public Const LCRL_SG_60 As Integer = 3
    Public Const LCRL_DENSITY_KGPL As Integer = 4
    Public Const LCRL_API_GRAVITY As Integer = 5
    Public Const LCRL_DENSITY_KGPCUM1 As Integer = 6
    Public Const LCRL_COEFFICIENT3 As Integer = 7
    Public Const LCRL_DENSITY_KGPCUM2 As Integer = 8
    Public Const LCRL_NO_COMP_PARAM As Integer = 9

    Public Const LCRL_NO_COMP_TEMP As Integer = 0 'COMP_TEMPERATURE
    Public Const LCRL_DEG_F1 As Integer = 1
    Public Const LCRL_DEG_C1 As Integer = 2
    Public Const LCRL_DEG_F2 As Integer = 3
    Public Const LCRL_DEG_C2 As Integer = 4
    Public Const LCRL_DEG_F3 As Integer = 5
    Public Const LCRL_DEG_C3 As Integer = 6
    Public Const LCRL_DEG_C4 As Integer = 7
    Public Const LCRL_DEG_C5 As Integer = 8
    Public Const LCRL_DEG_C6 As Integer = 9

    ''' <summary>
    ''' Several printer names share an index (0, 1, 2, 3 and 5 each have two names), so a stored
    ''' index cannot be mapped back to a single name.
    ''' </summary>
    Public Const LCRL_EPSON200ROLL As Integer = 0   'PRINTER
    Public Const LCRL_EPSONNEWFONTB As Integer = 0
    Public Const LCRL_EPSON290SLIP As Integer = 1
    Public Const LCRL_EPSONNEWFONTA As Integer = 1
    Public Const LCRL_EPSON295SLIP As Integer = 2
    Public Const LCRL_EPSONOLDFONTA As Integer = 2
    Public Const LCRL_EPSON300ROLL As Integer = 3
    Public Const LCRL_EPSONOLDFONTB As Integer = 3
    Public Const LCRL_OKIDATAML184T As Integer = 4
    Public Const LCRL_AXIOHMBLASTER As Integer = 5
    Public Const LCRL_BLASTER As Integer = 5

    Public Const LCRL_ROUND As Integer = 0      'TVC
    Public Const LCRL_TRUNCATE As Integer = 1

    Public Const LCRL_RIGHT As Integer = 0  'RESIDUAL
    Public Const LCRL_LEFT As Integer = 1

    Public Const LCRL_AUX1_ON_DURING_DELIVERY As Integer = 0  'AUXILIARY_PORT_1
    Public Const LCRL_AUX1_OFF As Integer = 1
    Public Const LCRL_AUX1_ON As Integer = 2
    Public Const LCRL_AUX1_MONITOR_FLOW_RATE As Integer = 3

    Public Const LCRL_AUX2_FLOW_DIRECTION As Integer = 0  'AUXILIARY_PORT_2
    Public Const LCRL_AUX2_ON_DURING_DELIVERY As Integer = 1
    Public Const LCRL_AUX2_OFF As Integer = 2
    Public Const LCRL_AUX2_ON As Integer = 3

    ''' <summary>
    ''' LCR_RESET has no entry 1: CLEAR_ALL is 0 and REBUILD is 2.
    ''' </summary>
    Public Const LCRL_CLEAR_ALL As Integer = 0   'LCR_RESET
    Public Const LCRL_REBUILD As Integer = 2

    Public Const LCRL_APPLIED As Integer = 0  'LINEARIZATION_STATE
    Public Const LCRL_SETUP As Integer = 1

    ''' <summary>
    ''' Single-bit values from 1 to 128, so several can be Or-ed into one byte mask and tested with
    ''' And.
    ''' </summary>
    Public Const LCRA_R100_0 As Integer = 1 'RTD sngRanges, RawADC
    Public Const LCRA_R128_6 As Integer = 2
    Public Const LCRA_RTD_SLOPE As Integer = 4
    Public Const LCRA_RTD_OFFSET As Integer = 8
    Public Const LCRA_VOLT_12 As Integer = 16
    Public Const LCRA_VOLT_16 As Integer = 32
    Public Const LCRA_VOLT_SLOPE As Integer = 64
    Public Const LCRA_VOLT_OFFSET As Integer = 128

    'LCR daily field numbers
    Public Const LCRF_ProductNumber_DL As Integer = 0
    Public Const LCRF_ProductCode_DL As Integer = 1
    Public Const LCRF_GrossQty_NE As Integer = 2
    Public Const LCRF_NetQty_NE As Integer = 3
    Public Const LCRF_FlowRate_NE As Integer = 4
    Public Const LCRF_GrossPreset_PL As Integer = 5
    Public Const LCRF_NetPreset_PL As Integer = 6
    Public Const LCRF_Temp_NE As Integer = 7
    Public Const LCRF_Residual_WM As Integer = 8
    Public Const LCRF_PulsesPerDistance_UL As Integer = 9
    Public Const LCRF_CalibDistance_UL As Integer = 10
    Public Const LCRF_ProductDescriptor_DL As Integer = 11
    Public Const LCRF_Odometer_UL As Integer = 12

    Public Const LCRF_ShiftGross_NE As Integer = 13
    Public Const LCRF_ShiftNet_NE As Integer = 14
    Public Const LCRF_ShiftDeliveries_NE As Integer = 15
    Public Const LCRF_ClearShift_DL As Integer = 16
    Public Const LCRF_GrossTotal_WM As Integer = 17
    Public Const LCRF_NetTotal_WM As Integer = 18

    'LCR operating configuration field numbers
    Public Const LCRF_DateFormat_UL As Integer = 19
    Public Const LCRF_Date_UL As Integer = 20
    Public Const LCRF_Time_UL As Integer = 21
    Public Const LCRF_SaleNumber_WM As Integer = 22
    Public Const LCRF_TicketNumber_WM As Integer = 23
    Public Const LCRF_UnitID_UL As Integer = 24
    Public Const LCRF_NoFlowTimer_DL As Integer = 25
    Public Const LCRF_S1Close_WM As Integer = 26
    Public Const LCRF_PresetType_DL As Integer = 27
    Public Const LCRF_PulseOutputEdge_UL As Integer = 28
    Public Const LCRF_Header_AE As Integer = 29
    Public Const LCRF_TicketHeaderLine_UL As Integer = 30
    Public Const LCRF_PrintGrossAndParam_WM As Integer = 31

    'linear compensation
    Public Const LCRF_VolCorrectedMsg_WM As Integer = 32
    Public Const LCRF_Temp_WM As Integer = 33
    Public Const LCRF_TempOffset_WM As Integer = 34
    Public Const LCRF_TempScale_WM As Integer = 35
    Public Const LCRF_MeterID_WM As Integer = 36
    Public Const LCRF_TicketRequired_WM As Integer = 37
    Public Const LCRF_QtyUnits_WM As Integer = 38
    Public Const LCRF_Decimals_WM As Integer = 39
    Public Const LCRF_FlowDirection_WM As Integer = 40
    Public Const LCRF_TimeUnit_WM As Integer = 41
    Public Const LCRF_CalibrationEvent_NE As Integer = 42
    Public Const LCRF_ConfigurationEvent_NE As Integer = 43
    Public Const LCRF_GrossCount_NE As Integer = 44
    Public Const LCRF_NetCount_NE As Integer = 45
    Public Const LCRF_ProverQty_WM As Integer = 46
    Public Const LCRF_PulsesPerUnit_WM As Integer = 47
    Public Const LCRF_AuxMult_WM As Integer = 48
    Public Const LCRF_AuxUnit_WM As Integer = 49
    Public Const LCRF_CalibrationNumber_NE As Integer = 50
    Public Const LCRF_LinearPoint_AE As Integer = 51
    Public Const LCRF_LinearFlowRate_WM As Integer = 52
    Public Const LCRF_LinearError_WM As Integer = 53
    Public Const LCRF_LinearProverQty_WM As Integer = 54
    Public Const LCRF_Linearize_WM As Integer = 55
    Public Const LCRF_Printer_WM As Integer = 56
    Public Const LCRF_CompensationType_WM As Integer = 57
    Public Const LCRF_CompensationParam_WM As Integer = 58
    Public Const LCRF_BaseTemp_WM As Integer = 59

    'vehicle monitoring
    Public Const LCRF_Software_NE As Integer = 60
    Public Const LCRF_PricePerUnit_DL As Integer = 61
    Public Const LCRF_TaxPerUnit_DL As Integer = 62
    Public Const LCRF_PercentTax_DL As Integer = 63
    Public Const LCRF_DiagnosticMessages_AE As Integer = 64
    Public Const LCRF_TotalTaxPerUnit_NE As Integer = 65
    Public Const LCRF_TotalPercentTax_NE As Integer = 66
    Public Const LCRF_ADCCode_NE As Integer = 67
    Public Const LCRF_SupplyVoltage_NE As Integer = 68
    Public Const LCRF_PulserReversals_NE As Integer = 69
    Public Const LCRF_ShiftStart_NE As Integer = 70

    'aux port
    Public Const LCRF_AuxQty_NE As Integer = 71

    'radio switch board field numbers
    Public Const LCRF_UserKey_DL As Integer = 72
    Public Const LCRF_Security_UL As Integer = 73
    Public Const LCRF_FactoryKey_AE As Integer = 74
    Public Const LCRF_R100_0_FL As Integer = 75
    Public Const LCRF_R128_6_FL As Integer = 76
    Public Const LCRF_RawADC_NE As Integer = 77
    Public Const LCRF_RTDSlope_FL As Integer = 78
    Public Const LCRF_RTDOffset_FL As Integer = 79
    Public Const LCRF_SerialID_FL As Integer = 80
    Public Const LCRF_UserSetKey_FL As Integer = 81
    Public Const LCRF_LCRReset_FL As Integer = 82

    'after 28-Feb-91 update
    Public Const LCRF_CompParamType_NE As Integer = 83
    Public Const LCRF_CompTempType_NE As Integer = 84
    Public Const LCRF_PresetsAllowed_DL As Integer = 85
    Public Const LCRF_Aux1_DL As Integer = 86
    Public Const LCRF_Aux2_DL As Integer = 87

    'after 30-Sep-92 update
    Public Const LCRF_DefaultProduct_NE As Integer = 88

    'after 12-Sep-95 update
    Public Const LCRF_DeliveryStart_NE As Integer = 89
    Public Const LCRF_DeliveryFinish_NE As Integer = 90
    Public Const LCRF_LastCalibrated_NE As Integer = 91

    'Version 2 Update
    Public Const LCRF_GrossRemaining_NE As Integer = 92
    Public Const LCRF_NetRemaining_NE As Integer = 93
    Public Const LCRF_ProductType_WM As Integer = 94
    Public Const LCRF_SubTotalCost_NE As Integer = 95
    Public Const LCRF_TotalTax_NE As Integer = 96
    Public Const LCRF_TotalCost_NE As Integer = 97
    Public Const LCRF_Ticket_NE As Integer = 98
    Public Const LCRF_Language_NE As Integer = 99

    ' LCR for Version 2.00 up and above Site Setup
    Public Const LCRF_ShiftPassword As Integer = 105
    Public Const LCRF_CustomerID As Integer = 106

    ''' <summary>
    ''' LCR_NUM_FIELDS covers the contiguous numbers 0 to 99; 105 and 106 lie above it.
    ''' LCR_MAX_FIELDS equals the 256 entries of FieldSecurity, FieldType and FieldWidth.
    ''' </summary>
    Public Const LCR_NUM_FIELDS As Integer = 100
    Public Const LCR_MAX_FIELDS As Integer = 256
    'LCR commands
    Public Const LCRC_RUN As Integer = 0
    Public Const LCRC_STOP As Integer = 1
    Public Const LCRC_END_DELIVERY As Integer = 2
    Public Const LCRC_AUX As Integer = 3
    Public Const LCRC_SHIFT As Integer = 4
    Public Const LCRC_CALIBRATE As Integer = 5
    Public Const LCRC_PRINT As Integer = 6
    Public Const LCR_NUM_COMMANDS As Integer = 7
    'LCR Status codes
    Public Const LCRSc_DEL_TICKET_PENDING As Integer = &H1
    Public Const LCRSc_SHIFT_TICKET_PENDING As Integer = &H2
    Public Const LCRSc_FLOW_ACTIVE As Integer = &H4
    Public Const LCRSc_DELIVERY_ACTIVE As Integer = &H8
    Public Const LCRSc_GROSS_PRESET_ACTIVE As Integer = &H10
    Public Const LCRSc_NET_PRESET_ACTIVE As Integer = &H20
    Public Const LCRSc_GROSS_PRESET_STOP As Integer = &H40
    Public Const LCRSc_NET_PRESET_STOP As Integer = &H80
    Public Const LCRSc_TVC_ACTIVE As Integer = &H100
    Public Const LCRSc_S1_CLOSE_REACHED As Integer = &H200
    Public Const LCRSc_BEGIN_DELIVERY As Integer = &H400
    Public Const LCRSc_NEW_DELIVERY_QUEUED As Integer = &H800
    Public Const LCRSc_INIT_WARNING As Integer = &H1000
    Public Const LCRSc_CONFIG_EVENT As Integer = &H2000
    Public Const LCRSc_CALIB_EVENT As Integer = &H4000
    'LCR Status All errors
    Public Const LCRSd_ROM_CHECKSUM As Integer = &H1
    Public Const LCRSd_TEMPERATURE As Integer = &H2
    Public Const LCRSd_VCF_TYPE As Integer = &H4
    Public Const LCRSd_WATCHDOG As Integer = &H4
    Public Const LCRSd_VCF_PARAMETER As Integer = &H8
    Public Const LCRSd_VCF_SETUP As Integer = &H8
    Public Const LCRSd_VCF_DOMAIN As Integer = &H10
    Public Const LCRSd_METER_CALIBRATION As Integer = &H20
    Public Const LCRSd_PULSER_FAILURE As Integer = &H40
    Public Const LCRSd_PRESET_STOP As Integer = &H80
    Public Const LCRSd_NO_FLOW_STOP As Integer = &H100
    Public Const LCRSd_STOP_REQUEST As Integer = &H200
    Public Const LCRSd_DELIVERY_END_REQUEST As Integer = &H400
    Public Const LCRSd_POWER_FAIL As Integer = &H800
    Public Const LCRSd_PRESET_ERROR As Integer = &H1000
    Public Const LCRSd_LAPPAD_ERROR As Integer = &H2000
    Public Const LCRSd_PRINTER_ERROR As Integer = &H4000
    Public Const LCRSd_DATA_ACCESS_ERROR As Integer = &H8000
    'LCR Status mode
    Public Const LCRSm_UNKNOWN As Integer = &H7
    Public Const LCRSm_SWITCH_BETWEEN As Integer = &H0
    Public Const LCRSm_SWITCH_RUN As Integer = &H1
    Public Const LCRSm_SWITCH_STOP As Integer = &H2
    Public Const LCRSm_SWITCH_PRINT As Integer = &H3
    Public Const LCRSm_SWITCH_SHIFT_PRINT As Integer = &H4
    Public Const LCRSm_SWITCH_CALIBRATE As Integer = &H5
    Public Const LCRSm_SWITCH As Integer = &H7
    Public Const LCRSm_PRINTING As Integer = &H8
    Public Const LCRSm_STATE_RUN As Integer = &H0
    Public Const LCRSm_STATE_STOP As Integer = &H10
    Public Const LCRSm_STATE_END_DELIVERY As Integer = &H20
    Public Const LCRSm_STATE_AUX As Integer = &H30
    Public Const LCRSm_STATE_SHIFT As Integer = &H40
    Public Const LCRSm_STATE_CALIBRATE As Integer = &H50
    Public Const LCRSm_STATE_WAIT_NOFLOW As Integer = &H60
    Public Const LCRSm_STATE As Integer = &H70
    Public Const LCRSm_ERROR As Integer = &H80
    'LCR Printer Bits
    Public Const LCRSp_DELIVERY_TICKET As Integer = &H1
    Public Const LCRSp_SHIFT_TICKET As Integer = &H2
    Public Const LCRSp_DIAGNOSTIC_TICKET As Integer = &H4
    Public Const LCRSp_USER_PRINT As Integer = &H8
    Public Const LCRSp_ERROR_WARNING As Integer = &H40
    Public Const LCRSp_BUSY As Integer = &H80
    'LCP02 return codes
    Public Const LCP02Rd_PARAMID As Integer = 32
    Public Const LCP02Rd_FIELDNUM As Integer = 33
    Public Const LCP02Rd_FIELDDATA As Integer = 34
    Public Const LCP02Rd_NOTSET As Integer = 35
    Public Const LCP02Rd_COMMANDNUM As Integer = 36
    Public Const LCP02Rd_DEVICEADDR As Integer = 37
    Public Const LCP02Rd_REQUESTQUEUED As Integer = 38
    Public Const LCP02Rd_NOREQUESTQUEUED As Integer = 39
    Public Const LCP02Rd_REQUESTABORTED As Integer = 40
    Public Const LCP02Rd_PREVIOUSREQUEST As Integer = 41
    Public Const LCP02Rd_ABORTNOTALLOWED As Integer = 42
    Public Const LCP02Rd_PARAMBLOCK As Integer = 43
    Public Const LCP02Rd_BAUDRATE As Integer = 44
    Public Const LCP02Rf_START As Integer = 48
    Public Const LCP02Rf_NOACK As Integer = 49
    Public Const LCP02Rf_CRC As Integer = 50
    Public Const LCP02Rf_PARAMETERS As Integer = 51
    Public Const LCP02Rf_PAGEBOUNDARY As Integer = 52
    Public Const LCP02Rf_WRITEFAILED As Integer = 53
    Public Const LCP02Rt_OVERRANGE As Integer = 64
    Public Const LCP02Rt_UNDERRANGE As Integer = 65
    Public Const LCP02Rt_VCFTYPE As Integer = 67
    Public Const LCP02Rt_PARAMLIMIT As Integer = 68
    Public Const LCP02Rt_DOMAIN As Integer = 69
    Public Const LCP02Ra_OPEN As Integer = 80
    Public Const LCP02Ra_CLOSE As Integer = 81
    Public Const LCP02Ra_CONNECT As Integer = 82
    Public Const LCP02Ra_MSGSIZE As Integer = 83
    Public Const LCP02Ra_DEVICE As Integer = 84
    Public Const LCP02Ra_FIELDNUM As Integer = 85
    Public Const LCP02Ra_FIELDDATA As Integer = 86
    Public Const LCP02Ra_COMMANDNUM As Integer = 87
    Public Const LCP02Ra_NODEVICES As Integer = 88
    Public Const LCP02Ra_VERSION As Integer = 89
    Public Const LCP02Ra_PARAMSTRING As Integer = 90
    Public Const LCP02Ra_NOREQUESTQUEUED As Integer = 91
    Public Const LCP02Ra_QUEUEDREQUEST As Integer = 92
    Public Const LCP02Ra_REQUESTCODE As Integer = 93
    Public Const LCP02Ra_NOTOPENED As Integer = 94
    Public Const LCP02Ra_ALREADYOPENED As Integer = 95
    Public Const LCP02Rp_PRINTERBUSY As Integer = 96
    Public Const LCP02Rp_OVERFLOW As Integer = 97
    Public Const LCP02Rp_TIMEOUT As Integer = 98
    Public Const LCP02Rg_FIELDINIT As Integer = 112
    Public Const LCP02Rg_FIELDRANGE As Integer = 113
    Public Const LCP02Rg_NOTREAD As Integer = 114
    Public Const LCP02Rg_GROSSNOTACTIVE As Integer = 115
    Public Const LCP02Rg_NETNOTACTIVE As Integer = 116
    Public Const LCP02Rg_NEVERSETTABLE As Integer = 117
    Public Const LCP02Rg_FIELDNOTUSED As Integer = 118
    Public Const LCP02Rg_BADSWITCH As Integer = 119
    Public Const LCP02Rg_BADSTATE As Integer = 120
    Public Const LCP02Rg_PENDINGTICKET As Integer = 121
    Public Const LCP02Rg_FLASHPROTECTED As Integer = 122
    Public Const LCP02Rg_DUPLINEARPOINT As Integer = 123
    Public Const LCP02Rg_LINEARRANGE As Integer = 124
    Public Const LCP02Rg_ENDOFLIST As Integer = 125
    Public Const LCP02Rg_LOSTRANSACTIONS As Integer = 126
    Public Const LCP02Rg_CUSTOMERNOTSET As Integer = 127
    'LCP02 Mode bits
    Public Const LCRM_NO_WAIT As Integer = 0
    Public Const LCRM_WAIT As Integer = 1
    Public Const LCRM_ABORT As Integer = 2
    'security level constants (must match meter)
    Public Const LCRS_PAUSE_LEVEL As Integer = 0
    Public Const LCRS_DELIVERY_LEVEL As Integer = 1 'default level
    Public Const LCRS_UNLOCKED_LEVEL As Integer = 2
    Public Const LCRS_WM_LEVEL As Integer = 3
    Public Const LCRS_FACTORY_LEVEL As Integer = 4
    'other security constants
    Public Const LCRS_ALWAYS_EDITABLE As Integer = 8
    Public Const LCRS_NEVER_EDITABLE As Integer = 9
    Public Const LCRS_DELIVERY_ACTIVE As Integer = 128 'bit8 of sngType
    'LCR Printing constants
    Public Const MAX_PRN_BUFFER As Integer = 36
    'LCR Status Printer Bits
    Public Const PRN_STATUS_MASK As Integer = 207 ' &HCF                  'Skip the error and busy bits

    'LCR Protocol Mid-level Actual Limits
    Public Const LCP_PID_Host As Integer = 0  'host system's virtual PID

    'LCR Legal Codes for
    Public Const LCP_Baud115200 As Integer = 0  'Values are BaudRateIX;
    Public Const LCP_Baud57600 As Integer = 1
    Public Const LCP_Baud19200 As Integer = 2
    Public Const LCP_Baud9600 As Integer = 3
    Public Const LCP_Baud4800 As Integer = 4
    Public Const LCP_Baud2400 As Integer = 5
    Public Const LCP_NumBauds As Integer = 6

    'LCR Legal Codes for TXEnable
    Public Const LCP_TXEnableNone As Integer = 0  'values are TXEnable;
    Public Const LCP_TXEnable_RTS As Integer = 1
    Public Const LCP_TXEnableRTS As Integer = 2
    Public Const LCP_TXEnable_DTR As Integer = 3
    Public Const LCP_TXEnableDTR As Integer = 4
    Public Const LCP_TXEnable_RTS_DTR As Integer = 5
    Public Const LCP_TXEnableRTSDTR As Integer = 6
    Public Const LCP_NumTXEnables As Integer = 7

    'LCR Message Size Limits
    Public Const LCP_MsgOverhead As Integer = 8
    Public Const LCP_MsgOverheadLimit As Integer = 14   '			ver 5.0
    Public Const LCP_MsgSizeLimit As Integer = 523
    Public Const LCP_DataSizeLimit As Integer = 255     'data is 255

    'LCR Node Address Limits
    Public Const LCP_BroadcastNode As Integer = 0
    Public Const LCP_NodeAddressLimit As Integer = 255

    'Constants for name and revision.
    Public Const LCPZ_NameAndRevision As Integer = 15

    'LCR Status Message Bits
    Public Const LCP_StatusMsgID As Integer = &H1     'this is a STATUS message
    Public Const LCP_StatusSynchronize As Integer = &H2     'status synchronize
    Public Const LCP_StatusCheckRequest As Integer = &H4     'status type
    Public Const LCP_StatusBusy As Integer = &H4     'status type
    Public Const LCP_StatusAbortRequest As Integer = &H8     'status type
    Public Const LCP_StatusAborted As Integer = &H8     'status type
    Public Const LCP_StatusNoRequest As Integer = &H10    'status type
    Public Const LCP_StatusOverrun As Integer = &H20    'status type
    Public Const LCP_StatusUnsupported As Integer = &H40    'status type

    'LCR Reply Status Codes
    Public Const LCP_StatusReply As Integer = &H80

    'LCR Error Codes
    Public Const LCPR_OK As Integer = 0
    Public Const LCPR_AlreadyInstalled As Integer = 200
    Public Const LCPR_BadNameAndRevision As Integer = 201
    Public Const LCPR_BadNodeAddress As Integer = 202
    Public Const LCPR_BadBaseAddress As Integer = 203
    Public Const LCPR_BadIRQ As Integer = 204
    Public Const LCPR_BadBaudRate As Integer = 205
    Public Const LCPR_BadTimeout As Integer = 206
    Public Const LCPR_BadTXEnable As Integer = 207
    Public Const LCPR_NULLPointer As Integer = 208
    Public Const LCPR_NoRequestActive As Integer = 209
    Public Const LCPR_NoResponse As Integer = 210
    Public Const LCPR_RequestAborted As Integer = 211
    Public Const LCPR_UnsupportedCommand As Integer = 212
    Public Const LCPR_BufferOverflow As Integer = 213
    Public Const LCPR_Busy As Integer = 214
    Public Const LCPR_NotInstalled As Integer = 215
    Public Const LCPR_MemoryAllocation As Integer = 216
    Public Const LCPR_MissingMHz As Integer = 217



#End Region

#Region "Form level variables of subroutines used in Class modules"

    ''' <summary>
    ''' Every field in this region is Shared, so one copy exists per process and every instance and
    ''' caller sees it; a write from one caller is visible to all others.
    ''' </summary>
    Public Shared strAF As String
    Public Shared strBF As String
    Public Shared strA1 As String
    Public Shared strB1 As String
    Public Shared strF1 As String
    Public Shared strM1 As String
    Public Shared strO1 As String
    Public Shared strX1 As String
    Public Shared strP1 As String
    Public Shared sngBparta1 As Single
    Public Shared sngBparta2 As Single
    Public Shared sngBpartb1 As Single
    Public Shared sngBpartb2 As Single
    Public Shared sngMetersRunning As Single
    Public Shared strImDone As String
    Public Shared intNumMeters As Integer
    Public Shared intRegisterType As Integer
    Public Shared strWork As String
    Public Shared strWork1 As String
    Public Shared sngWORK1 As Single
    Public Shared strWork2 As String
    Public Shared strWork3 As String
    Public Shared sngWORK3 As Single
    Public Shared strSmartlinkInput As String
    Public Shared strRtrnA As String
    Public Shared strRtrnB As String
    Public Shared sngX As Single
    Public Shared intX As Integer
    Public Shared sngSecounter As Single
    Public Shared strReg1Name As String
    Public Shared strReg2Name As String
    Public Shared boolItsThere As Boolean
    Public Shared ActionFlag As Integer
    Public Shared bytReturnStatus As Byte 'return status
    Public Shared bytTxTo As Byte 'target device's PID as returned by LCPOpen
    Public Shared bytPID As Byte 'Physical Interface ID
    Public Shared bytBaudRateIX As Byte 'index to baud rate table
    Public Shared bytTxEnable As Byte  'index to Tx enable table
    Public Shared intTimeOut As Integer 'loop timeout multiplier 5.0
    Public Shared bytRetries As Byte  'number of times to retry upon error
    Public Shared bytHostNode As Byte  'destination PID
    Public Shared bytLCRNode As Byte 'array offset
    Public Shared strOutString As String


    Public Shared bytLCRi As Byte
    Public Shared bytMaxDevice As Byte 'device addressing
    Public Shared bytMinDevice As Byte 'device addressing
    Public Shared bytNumDevices As Byte 'device addressing
    Public Shared bytDevStatus As Byte 'device status info

    '  LCR product specification
    Public Shared lngNetPresetAmt As Long
    Public Shared intNumDecimals As Integer
    Public Shared boolPrintCheck As Boolean
    Public Shared boolPrintCheck2 As Boolean
    Public Shared intMeterSelect As Integer


    Public Shared strSelectedItem As String
    Public Shared strSelectedItemName As String

    Public Shared boolMeterConnected As Boolean

    Public Shared strMeter1Item As String
    Public Shared strMeter2Item As String
    Public Shared strMeter1ItemName As String
    Public Shared strMeter2ItemName As String

    Public Shared boolStartProcessing As Boolean
    Public Shared boolUseMeter1 As Boolean
    Public Shared boolUseMeter2 As Boolean

    Public Shared strActionDesc As String
    Public Shared strMeter1Value As String
    Public Shared strMeter2Value As String

    Public Shared strMeter1Sent As String
    Public Shared strMeter2Sent As String

    Public Shared strMeter1Confirm As String
    Public Shared strMeter2Confirm As String


    Public Shared strReturnValue As String = ""
    Private Shared strFinalValue As String = ""
    Public Shared boolCancelRead As Boolean = False
    Public Shared boolStatusRequest As Boolean = False
    Public Shared boolMeter1Active As Boolean = False
    Public Shared boolMeter2Active As Boolean = False
    Public Shared strMeterReading1 As String = ""
    Public Shared strMeterReading2 As String = ""
    Public Shared strStartTime1 As String = ""
    Public Shared strEndTime1 As String = ""
    Public Shared strProductCode1 As String = ""
    Public Shared strTruckNumber1 As String = ""
    Public Shared strDriverNumber1 As String = ""
    Public Shared strSaleNumber1 As String = ""
    Public Shared strNetVolume1 As String = ""
    Public Shared strGrossVolume1 As String = ""
    Public Shared strNetTotalizer1 As String = ""
    Public Shared strNetTotalizer2 As String = ""
    Public Shared strStartTime2 As String = ""
    Public Shared strEndTime2 As String = ""
    Public Shared strProductCode2 As String = ""
    Public Shared strTruckNumber2 As String = ""
    Public Shared strDriverNumber2 As String = ""
    Public Shared strSaleNumber2 As String = ""
    Public Shared strNetVolume2 As String = ""
    Public Shared strGrossVolume2 As String = ""

    ''' <summary>
    ''' Upper bounds of 100 and 2 give each table 101 rows of 3 columns.
    ''' </summary>
    Public Shared arrECountMeterReading1(100, 2) As Object
    Public Shared arrECountMeterReading2(100, 2) As Object
    Public Shared strCurrentReading1 As String = ""
    Public Shared strCurrentReading2 As String = ""

#End Region


    ''' <summary>
    ''' 16 bytes: room for 15 characters plus the NUL that StringToASCIIZ writes.
    ''' </summary>
    Public Shared bytHostName(15) As Byte
    ''' <summary>
    ''' 6 bytes: "COM1:" plus its NUL fills it exactly. A six-character name such as "COM10:" would
    ''' reach a(6), raise inside StringToASCIIZ and leave the buffer without a terminator.
    ''' </summary>
    Public Shared bytPortName(5) As Byte
    Public Shared bytLCRName(15) As Byte
    ''' <summary>
    ''' 11 entries, but LCP02Open is handed element 1, so device addresses start at index 1 and
    ''' index 0 is left untouched.
    ''' </summary>
    Public Shared bytDeviceList(10) As Byte
    Public Shared verLCLP02NT As String
    ''' <summary>
    ''' 256 entries each, indexed by field number. LCP02GetExportedVariables fills all three arrays
    ''' with exactly 256 bytes copied from the library.
    ''' </summary>
    Public Shared FieldSecurity(255) As Byte
    Public Shared FieldType(255) As Byte
    Public Shared FieldWidth(255) As Byte


    ''' <summary>
    ''' Filled by a single-byte copy in LCP02GetExportedVariables.
    ''' </summary>
    Public Shared NumFields As Byte

    Public Shared boolMeter1Finished As Boolean
    Public Shared boolMeter2Finished As Boolean
    Public Shared boolMeter1PresetReached As Boolean
    Public Shared boolMeter2PresetReached As Boolean
    Public Shared boolMeter1Preset As Boolean
    Public Shared boolMeter2Preset As Boolean
    Public Shared intECountMeter1Row As Integer
    Public Shared intECountMeter2Row As Integer
    Public Shared boolECountMeter1DelStarted As Boolean
    Public Shared boolECountMeter2DelStarted As Boolean
    Public Shared boolResetFlag1 As Boolean
    Public Shared boolResetFlag2 As Boolean

    ''' <summary>
    ''' Set once Dispose(Boolean) has run, so later calls skip the disposing branch.
    ''' </summary>
    Private disposedValue As Boolean

    ''' <summary>
    ''' Turns each backspace (&amp;H8) into &amp;H1D and removes every LF, CR and "|". Each loop
    ''' repeats until no occurrence is left. The parameter hides the Shared field of the same name,
    ''' and the filtered result is stored in that field at the end.
    ''' </summary>
    Public Shared Sub Filter(ByVal strSmartlinkInput As String)

        ' These have no declared type, so they are Object. Each holds the 1-based InStr position
        ' of the current match, or 0 when no match is left, which ends its loop.
        Dim intpos1, intpos2, intpos3, intpos4

        Try

            'STRIP ALL THE CR/LF/DEL CHARS OFF THE INPUT STRING
            Do
                ' Searching again from the start on every pass works because each pass replaces or
                ' removes the match it found, so the next search finds the next one.
                intpos2 = InStr(strSmartlinkInput, Chr(&H8), CompareMethod.Binary)
                If intpos2 <> 0 Then
                    ' The Mid$ statement overwrites one character in place, so the string length
                    ' and later positions do not change.
                    Mid$(strSmartlinkInput, intpos2) = Chr(&H1D)
                End If
            Loop While intpos2 <> 0
            Do
                intpos1 = InStr(strSmartlinkInput, Chr(&HA), CompareMethod.Binary)
                If intpos1 <> 0 Then
                    ' When the match is the final character, the suffix would be empty, so only
                    ' the left part is kept; both branches drop exactly one character. Example:
                    ' "AB|C" & vbCr & vbLf loses the LF, then the CR (now last, so it takes this
                    ' branch), then the "|" at position 3, leaving "ABC".
                    If intpos1 = Len(strSmartlinkInput) Then
                        strSmartlinkInput = Left$(strSmartlinkInput, intpos1 - 1)
                    Else
                        strSmartlinkInput = Left$(strSmartlinkInput, intpos1 - 1) + Mid$(strSmartlinkInput, intpos1 + 1)
                    End If
                End If
            Loop While intpos1 <> 0
            Do
                intpos3 = InStr(strSmartlinkInput, Chr(&HD), CompareMethod.Binary)
                If intpos3 <> 0 Then
                    If intpos3 = Len(strSmartlinkInput) Then
                        strSmartlinkInput = Left$(strSmartlinkInput, intpos3 - 1)
                    Else
                        strSmartlinkInput = Left$(strSmartlinkInput, intpos3 - 1) + Mid$(strSmartlinkInput, intpos3 + 1)
                    End If
                End If
            Loop While intpos3 <> 0
            Do
                intpos4 = InStr(strSmartlinkInput, Chr(124), CompareMethod.Binary)
                If intpos4 <> 0 Then
                    If intpos4 = Len(strSmartlinkInput) Then
                        strSmartlinkInput = Left$(strSmartlinkInput, intpos4 - 1)
                    Else
                        strSmartlinkInput = Left$(strSmartlinkInput, intpos4 - 1) + Mid$(strSmartlinkInput, intpos4 + 1)
                    End If
                End If
            Loop While intpos4 <> 0
            clsMeterInterface.strSmartlinkInput = strSmartlinkInput


        Catch ex As Exception
            ' On an exception, the Shared strSmartlinkInput keeps its previous value, because it
            ' is assigned only after all four loops finish.
            WriteLog1("ClsMeterInterface: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber1(ex))
        End Try

    End Sub

    ''' <summary>
    ''' Shares its backing array with MeterValuesMeterStamp. The array is stored by reference, so
    ''' changes to its elements show through both properties.
    ''' </summary>
    Public Shared Property MeterValues() As System.Array
        Get
            MeterValues = arrMeterValues
        End Get
        Set(ByVal Value As System.Array)
            arrMeterValues = Value
        End Set
    End Property

    ''' <summary>
    ''' Reads and writes the same arrMeterValues as MeterValues.
    ''' </summary>
    Public Shared Property MeterValuesMeterStamp() As System.Array
        Get
            MeterValuesMeterStamp = arrMeterValues
        End Get
        Set(ByVal Value As System.Array)
            arrMeterValues = Value
        End Set
    End Property

    Private Shared arrMeterBlock As System.Array

    ''' <summary>
    ''' Stores and returns the caller's array reference as it is.
    ''' </summary>
    Public Shared Property MeterBlock() As System.Array
        Get
            MeterBlock = arrMeterBlock
        End Get
        Set(ByVal Value As System.Array)
            arrMeterBlock = Value
        End Set
    End Property

    ''' <summary>
    ''' Filled through ByRef by the status functions. Field order and sizes fix the unmanaged
    ''' layout, so adding or reordering fields changes where the library writes each value.
    ''' ProcessMeterPrint reads PrinterStatus, and GetDeliveryStatus reads DeliveryCode.
    ''' </summary>
    Public Structure LCRStatus

        Dim DeliveryCode As Integer
        Dim DeliveryStatus As Integer
        Dim PrinterStatus As Byte
    End Structure

    ''' <summary>
    ''' Filled by LCP02GetTransaction. The ByValArray attribute lays dateTime out as 12 inline
    ''' bytes, so the managed array must hold 12 elements when marshalled.
    ''' </summary>
    Public Structure LCRTransaction

        Dim temperature As Single
        Dim customer As Integer 'customer name pointer
        Dim saleNumber As Integer 'delivery sales number
        Dim gross As Integer 'gross volume
        Dim net As Integer 'net volume
        Dim status As Integer 'status pointer
        Dim compType As Byte 'compensation type
        Dim dateFormat As Byte 'date format
        Dim decimals As Byte 'decimals
        Dim product As Byte 'product code
        Dim qtyUnits As Byte 'quantity units
        Dim tempScale As Byte 'temperature scale
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=12)> Dim dateTime() As Byte 'date/time of delivery (ddmmyyhhmmss).
    End Structure

#Region "Public Declare Sub declarations from LCI"
    'the code below is directly copied from the sub main of LCP02XX.bas
    '        %Header definitions for LCP02 using LCP02NT.DLL
    Public Declare Function LCPAbortRequest Lib "LCLCP32.dll" (ByVal txTo As Byte) As Byte
    Public Declare Function LCPCheckRequest Lib "LCLCP32.dll" (ByRef txTo As Byte, ByRef rxData As Byte, ByRef rxDataLen As Byte) As Byte
    Public Declare Function LCPGetProductInformation Lib "LCLCP32.dll" (ByVal txTo As Byte, ByRef PID As Byte, ByRef name As Byte) As Byte
    Public Declare Function LCPGetRequest Lib "LCLCP32.dll" (ByRef txTo As Byte, ByRef rxFrom As Byte, ByRef rxData As Byte, ByRef rxDataLen As Byte) As Byte
    Public Declare Function LCPInstall Lib "LCLCP32.dll" (ByVal PID As Byte, ByRef name As Byte, ByVal nodeAddr As Byte, ByRef portName As Byte, ByVal baudRateIX As Byte, ByVal txEnable As Byte, ByVal timeout As Integer, ByVal retries As Byte) As Byte
    Public Declare Function LCPSendRequest Lib "LCLCP32.dll" (ByVal txTo As Byte, ByRef txData As Byte, ByVal txDataLen As Byte, ByRef rxData As Byte, ByRef rxDataLen As Byte) As Byte
    Public Declare Function LCPSendResponse Lib "LCLCP32.dll" (ByVal txTo As Byte, ByRef txData As Byte, ByVal txDataLen As Byte, ByVal status As Byte) As Byte
    Public Declare Function LCPUninstall Lib "LCLCP32.dll" () As Byte
    'LCP02 29138Jun1998    /////////////////////////////////////////////////////////////////////  
    Public Declare Function LCP02AbortRequest Lib "LCLP0232.dll" (ByVal device As Byte) As Byte
    Public Declare Function LCP02ActivatePumpAndPrint Lib "LCLP0232.dll" (ByVal device As Byte, ByVal mode As Byte) As Byte
    Public Declare Function LCP02AreYouThere Lib "LCLP0232.dll" (ByVal device As Byte) As Byte
    Public Declare Function LCP02CheckRequest Lib "LCLP0232.dll" (ByVal device As Byte) As Byte
    Public Declare Function LCP02Close Lib "LCLP0232.dll" () As Byte
    Public Declare Function LCP02DeleteTransaction Lib "LCLP0232.dll" (ByVal device As Byte, ByVal mode As Byte) As Byte
    Public Declare Function LCP02EStop Lib "LCLP0232.dll" (ByVal device As Byte, ByVal mode As Byte) As Byte

    Public Declare Function LCP02FieldSize Lib "LCLP0232.dll" (ByVal fieldNum As Byte) As Long
    Public Declare Function LCP02GetDeliveryStatus Lib "LCLP0232.dll" (ByVal device As Byte, ByRef status As LCRStatus, ByRef devStatus As Byte, ByVal mode As Byte) As Byte 'LCP02 additional parameter, ver 2.0
    Public Declare Function LCP02GetField Lib "LCLP0232.dll" (ByVal device As Byte, ByVal fieldNum As Byte, ByRef fieldData As Byte, ByRef devStatus As Byte, ByVal mode As Byte) As Byte 'LCP02 additional parameter, ver 2.0
    Public Declare Function LCP02GetFirstTicketLine Lib "LCLP0232.dll" (ByVal device As Byte, ByRef ticketLine As Byte, ByVal mode As Byte) As Byte
    Public Declare Function LCP02GetNextTicketLine Lib "LCLP0232.dll" (ByVal device As Byte, ByRef ticketLine As Byte, ByVal mode As Byte) As Byte
    Public Declare Function LCP02GetSecurityLevel Lib "LCLP0232.dll" (ByVal device As Byte, ByRef security As Byte, ByVal mode As Byte) As Byte 'LCP02 additional parameter, ver 2.0
    Public Declare Function LCP02GetStatus Lib "LCLP0232.dll" (ByVal device As Byte, ByRef status As LCRStatus, ByRef devStatus As Byte, ByVal mode As Byte) As Byte 'LCP02 additional parameter, ver 2.0
    Public Declare Function LCP02GetTransaction Lib "LCLP0232.dll" (ByVal device As Byte, ByRef trans As LCRTransaction, ByVal mode As Byte) As Byte 'LCP02 additional parameter, ver 2.0
    Public Declare Function LCP02GetVersion Lib "LCLP0232.dll" (ByVal device As Byte, ByRef version As Integer, ByVal mode As Byte) As Byte
    Public Declare Function LCP02IssueCommand Lib "LCLP0232.dll" (ByVal device As Byte, ByVal command As Byte, ByVal mode As Byte) As Byte
    ''' <summary>
    ''' The Must variants take EntryDelay and ExitDelay where the others take a mode byte; every
    ''' Must call here passes 0 for both.
    ''' </summary>
    Public Declare Function LCP02MustGetDeliveryStatus Lib "LCLP0232.dll" (ByVal device As Byte, ByRef status As LCRStatus, ByRef devStatus As Byte, ByVal EntryDelay As Integer, ByVal ExitDelay As Integer) As Byte 'LCP02 additional parameter, ver 2.0
    ''' <summary>
    ''' Declared with an Integer buffer. GetMeterSale, GetDate and GetTime pass Double and String
    ''' variables instead; VB converts each to a temporary Integer for the call and converts the
    ''' result back afterwards, so those variables end up holding the integer value.
    ''' </summary>
    Public Declare Function LCP02MustGetField Lib "LCLP0232.dll" (ByVal device As Byte, ByVal fieldNum As Byte, ByRef fieldData As Integer, ByRef devStatus As Byte, ByVal EntryDelay As Integer, ByVal ExitDelay As Integer) As Byte 'LCP02 additional parameter, ver 2.0
    ''' <summary>
    ''' Same export under a Byte buffer, so text fields arrive as a NUL-terminated byte array. The
    ''' buffer must be at least as large as the field's LCRTl_ size.
    ''' </summary>
    Private Declare Function LCP02MustGetTextField Lib "LCLP0232.dll" Alias "LCP02MustGetField" (ByVal device As Byte, ByVal fieldNum As Byte, ByRef fieldData As Byte, ByRef devStatus As Byte, ByVal EntryDelay As Integer, ByVal ExitDelay As Integer) As Byte
    Public Declare Function LCP02MustGetSecurityLevel Lib "LCLP0232.dll" (ByVal device As Byte, ByRef security As Byte, ByVal EntryDelay As Integer, ByVal ExitDelay As Integer) As Byte 'LCP02 additional parameter, ver 2.0
    Public Declare Function LCP02MustGetStatus Lib "LCLP0232.dll" (ByVal device As Byte, ByRef status As LCRStatus, ByRef devStatus As Byte, ByVal EntryDelay As Integer, ByVal ExitDelay As Integer) As Byte 'LCP02 additional parameter, ver 2.0
    Public Declare Function LCP02MustPrint Lib "LCLP0232.dll" (ByVal device As Byte, ByRef text As Byte, ByVal textLen As Integer, ByVal EntryDelay As Integer, ByVal ExitDelay As Integer) As Byte
    Public Declare Function LCP02MustSetField Lib "LCLP0232.dll" (ByVal device As Byte, ByVal fieldNum As Byte, ByRef fieldData As Long, ByRef devStatus As Byte, ByVal EntryDelay As Integer, ByVal ExitDelay As Integer) As Byte 'LCP02 additional parameter, ver 2.0
    ''' <summary>
    ''' Scans addresses minDevice to maxDevice and returns a count in numDevices and an address list
    ''' starting at the devices element passed.
    ''' </summary>
    Public Declare Function LCP02Open Lib "LCLP0232.dll" (ByVal minDevice As Byte, ByVal maxDevice As Byte, ByRef numDevices As Byte, ByRef devices As Byte) As Byte
    Public Declare Function LCP02Print Lib "LCLP0232.dll" (ByVal device As Byte, ByRef text As Byte, ByVal textLen As Long, ByVal mode As Byte) As Byte
    Public Declare Function LCP02SetDeviceAddr Lib "LCLP0232.dll" (ByVal device As Byte, ByVal newDevice As Byte, ByVal mode As Byte) As Byte

    '  LCP02 get/set functions using Get/Set Field
    Public Declare Function LCP02SetField Lib "LCLP0232.dll" (ByVal device As Byte, ByVal fieldNum As Byte, ByRef fieldData As Byte, ByRef devStatus As Byte, ByVal mode As Byte) As Byte 'LCP02 additional parameter, ver 2.0
#End Region

    '*******************************************************************
    'CONVERT A ASCII STRING TO NULL TERMINATED
    '*******************************************************************
    Public Shared Sub ASCIIZToString(ByRef a() As Byte, ByRef s As String)

        ' L indexes the byte array from 0.
        Dim L As Long

        Try

            s = ""
            L = 0

            ' Stops at the first zero byte. If the array holds none, a(L) runs past the end, the
            ' exception is logged and s keeps the characters read so far. Each byte becomes one
            ' character through Chr, so bytes 65, 66, 0, 67 give "AB".
            Do While a(L) <> 0
                s = s + Chr(a(L))
                L = L + 1
            Loop

        Catch ex As Exception
            WriteLog1("ClsMeterInterface: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber1(ex))
        End Try


    End Sub


    '*******************************************************************
    'CONVERT A STRING TO ASCII NULL TERMINATED
    '*******************************************************************
    Public Shared Sub StringToASCIIZ(ByVal s As String, ByRef a() As Byte)

        Dim L, length As Long

        Try

            ' a must have at least Len(s) + 1 elements: "COM1:" writes a(0) to a(4) and the NUL
            ' into a(5). An empty string writes only a(0) = 0. If a is too short, the loop fails
            ' partway, the error is logged and no NUL is written.
            length = Len(s)
            For L = 0 To length - 1
                a(L) = Asc(Mid$(s, L + 1, 1))
            Next L
            a(length) = 0

        Catch ex As Exception
            WriteLog1("ClsMeterInterface: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber1(ex))
        End Try

    End Sub


    '*******************************************************************
    'Variable no longer supported by LCI
    '*******************************************************************
    Public Shared Sub LCPGetExportedVariables()

        Dim hModule As IntPtr
        Dim i As Integer
        ' The buffer has 17 bytes but only 16 are copied in, so a(16) stays 0 and ASCIIZToString
        ' always meets a terminator.
        Dim a(16) As Byte
        Dim VOID As IntPtr

        Dim temp As String = ""

        Try
            hModule = LoadLibrary("LCLCP32.dll")

            ' The exported version symbol holds a pointer to the text. This line reads that
            ' pointer into VOID, and the next line copies 16 bytes from where it points.
            CopyMemory(VOID, GetProcAddress(hModule, "verLCLCPNT"), IntPtr.Size)
            CopyMemory(a(0), VOID, 16)
            ASCIIZToString(a, temp)
            ' LCPInstalled is read directly: 4 bytes at the symbol's own address, with no pointer
            ' to follow.
            CopyMemory(i, GetProcAddress(hModule, "LCPInstalled"), 4)

            ' Runs only on the path without an exception; an exception before it skips the call.
            FreeLibrary(hModule)

        Catch ex As Exception
            WriteLog1("ClsMeterInterface: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber1(ex))
        End Try

    End Sub

    '*******************************************************************
    'this routine collects all exported variables
    '*******************************************************************
    Public Shared Sub LCP02GetExportedVariables()

        Dim hModule As IntPtr
        ' 17 bytes with only 16 filled, so the last byte stays 0 and the version text is always
        ' terminated.
        Dim a(16) As Byte
        Dim VOID As IntPtr

        hModule = LoadLibrary("LCLP0232.dll")

        ' Each step has its own Try, so a failing step shows a message box, logs, and lets the
        ' later steps run. Those steps then work with whatever VOID or the arrays held before.
        Try
            CopyMemory(VOID, GetProcAddress(hModule, "verLCLP02NT"), IntPtr.Size)
        Catch ex As Exception
            MsgBox(ex.Message + Chr(13) + ex.Source + Chr(13) + ex.StackTrace, , "Test")
            WriteLog1("ClsMeterInterface: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber1(ex))
        End Try

        Try
            CopyMemory(a(0), VOID, 16)
        Catch ex As Exception
            MsgBox(ex.Message + Chr(13) + ex.Source + Chr(13) + ex.StackTrace, , "Test")
            WriteLog1("ClsMeterInterface: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber1(ex))
        End Try

        Try
            ' Stores the text in the Shared verLCLP02NT so other code can read it.
            ASCIIZToString(a, verLCLP02NT)
        Catch ex As Exception
            MsgBox(ex.Message + Chr(13) + ex.Source + Chr(13) + ex.StackTrace, , "Test")
            WriteLog1("ClsMeterInterface: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber1(ex))
        End Try

        Try
            ' Unlike the version text, these three tables are exported in place, so 256 bytes are
            ' copied straight from each symbol's address into the matching 256-entry array.
            CopyMemory(FieldSecurity(0), GetProcAddress(hModule, "FieldSecurity"), 256)
        Catch ex As Exception
            MsgBox(ex.Message + Chr(13) + ex.Source + Chr(13) + ex.StackTrace, , "Test")
            WriteLog1("ClsMeterInterface: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber1(ex))
        End Try

        Try
            CopyMemory(FieldType(0), GetProcAddress(hModule, "FieldType"), 256)
        Catch ex As Exception
            MsgBox(ex.Message + Chr(13) + ex.Source + Chr(13) + ex.StackTrace, , "Test")
            WriteLog1("ClsMeterInterface: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber1(ex))
        End Try

        Try
            CopyMemory(FieldWidth(0), GetProcAddress(hModule, "FieldWidth"), 256)
        Catch ex As Exception
            MsgBox(ex.Message + Chr(13) + ex.Source + Chr(13) + ex.StackTrace, , "Test")
            WriteLog1("ClsMeterInterface: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber1(ex))
        End Try

        Try
            ' One byte copied directly from the NumFields symbol's address.
            CopyMemory(NumFields, GetProcAddress(hModule, "NumFields"), 1)
        Catch ex As Exception
            MsgBox(ex.Message + Chr(13) + ex.Source + Chr(13) + ex.StackTrace, , "Test")
            WriteLog1("ClsMeterInterface: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber1(ex))
        End Try

        Try
            FreeLibrary(hModule)
        Catch ex As Exception
            MsgBox(ex.Message + Chr(13) + ex.Source + Chr(13) + ex.StackTrace, , "Test")
            WriteLog1("ClsMeterInterface: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber1(ex))
        End Try

    End Sub


    ''' <summary>
    ''' Prints a text file on the printer of the first meter that answers, in 36-character blocks,
    ''' and keeps the link open only for the duration of the call. When strPrintExtraCharacter is
    ''' "N" (after Trim), each long line advances by 36 characters; any other value advances by 35,
    ''' so the last character of one block repeats as the first of the next. If the file does not
    ''' exist, the method returns without printing and without any message.
    ''' </summary>
    Public Shared Sub ProcessMeterPrint(ByVal strFileName As String, ByVal strPrintExtraCharacter As String)
        Dim bytDevStatus As Byte
        Dim intCounter As Integer = 0
        ' Starts at node 1 and changes to 2 only if node 1 fails the status probe.
        Dim bytNode As Byte = 1 'meter device address
        Dim statusbk As LCRStatus
        Dim strTemp As String = ""
        ' 37 bytes: index 0 is never used, and indexes 1 to 36 carry one block.
        Dim Header(36) As Byte
        Dim xx As Long
        Dim rc As Byte
        Dim strVersion As String = ""
        Dim readerbk As StreamReader
        Dim linebk As Object

        Try

            ' "SE001v1.00" is 10 characters, so with its NUL it uses 11 of bytHostName's 16 bytes.
            StringToASCIIZ("SE001v1.00", bytHostName) '(in LCI name can be up to 15 characters)

            '  LCR portion of LCI Matrix implementation overview
            bytHostNode = &HFF        ' Host (this code)'s PID
            StringToASCIIZ("COM1:", bytPortName)
            bytBaudRateIX = LCP_Baud19200
            bytTxEnable = LCP_TXEnable_RTS_DTR
            intTimeOut = LCPR_AlreadyInstalled
            bytRetries = 2
            ' The open scans addresses 1 to 2, the same two nodes probed below.
            bytMinDevice = 1
            bytMaxDevice = 2

            ' Passing bytDeviceList(1) makes the library write the address list from index 1.
            bytReturnStatus = LCP02Open(bytMinDevice, bytMaxDevice, bytNumDevices, bytDeviceList(1))
            ' An already-open link counts as success, so printing continues when LCP02Open returns
            ' 95 instead of 0.
            If bytReturnStatus <> LCPR_OK And bytReturnStatus <> LCP02Ra_ALREADYOPENED Then
                MsgBox("An error has occurred opening the" + Chr(13) + _
                "communication to the meter and" + Chr(13) + _
                "the document will not print." + Chr(13) + Chr(13) + _
                "Do not create another invoice or" + Chr(13) + _
                "delivery document before checking" + Chr(13) + _
                "if the document exists in the" + Chr(13) + _
                "re-print section." + Chr(13) + Chr(13) + _
                "If the document is in the re-print" + Chr(13) + _
                "list but will not print, shut" + Chr(13) + _
                "down the meters and the laptop" + Chr(13) + _
                "then re-start them both and try to " + Chr(13) + _
                "re-print the document." + Chr(13) + Chr(13) + _
                "If the document will not print after" + Chr(13) + _
                "re-starting the laptop and meters," + Chr(13) + _
                "you should call for assistance" + Chr(13) + _
                "in troubleshooting the communication" + Chr(13) + _
                "problem.", vbOKOnly, "Error!")
                ' The link is closed even after a failed open, before returning.
                bytReturnStatus = LCP02Close()
                Exit Sub
            End If

            If System.IO.File.Exists(Trim(strFileName)) Then
                ' Probes node 1 with zero entry and exit delays. Node 2 is tried only if node 1
                ' fails, and whichever node answers is used for the rest of the call.
                rc = LCP02MustGetStatus(bytNode, statusbk, bytDevStatus, 0, 0)

                If rc <> LCPR_OK Then
                    bytNode = 2
                    rc = LCP02MustGetStatus(bytNode, statusbk, bytDevStatus, 0, 0)

                    If rc <> LCPR_OK Then
                        MsgBox("The LC Network cannot be found." + Chr(13) + _
                        "This is a fatal error and the program will close." + Chr(13) + _
                        "Please make sure the LCR(s) has(have) power" + Chr(13) + _
                        "and try your print operation again.")
                        ' If neither node answers, the link is closed and the method returns
                        ' before any line is read.
                        bytReturnStatus = LCP02Close()
                        Exit Sub
                    End If
                End If

                strVersion = GetTicketVersion(bytNode)
                ' Uses the PrinterStatus from the probe that succeeded. PRN_STATUS_MASK keeps six
                ' of the eight printer bits.
                If (statusbk.PrinterStatus And PRN_STATUS_MASK) <> 0 Then
                    'Printer is busy
                    intCounter = 0
                    ' Polls every 2 seconds. On counts 2 and 4 it shows a message asking for the
                    ' printer to be fixed, and the box blocks until dismissed. On count 6 it gives
                    ' up, closes the link and returns: about 12 seconds of polling, plus the time
                    ' the boxes stay open.
                    Do
                        FakeSleep(2)
                        intCounter = intCounter + 1
                        rc = LCP02MustGetStatus(bytNode, statusbk, bytDevStatus, 0, 0)
                        If (statusbk.PrinterStatus And PRN_STATUS_MASK) = 0 Then
                            Exit Do
                        Else
                            If intCounter Mod 2 = 0 Then
                                If intCounter > 4 Then
                                    MsgBox("The printer is not responding." + Chr(13) + "The program will now exit." + Chr(13) + "Please correct this problem and try your" + Chr(13) + "print operation again.")
                                    bytReturnStatus = LCP02Close()
                                    Exit Sub
                                Else
                                    MsgBox("The printer is not responding." + Chr(13) + "Make sure it is turned on and the" + Chr(13) + "Select light is lit." + Chr(13) + "Press Enter when the printer is ready.")
                                End If
                            End If
                        End If
                    Loop
                End If

                ' Opened only once the printer is ready; closed on the normal path and in the
                ' Catch.
                readerbk = New StreamReader(Trim(strFileName))

                'lines that break up a long line with crlf chars with a delimiter
                'make sure a random crlf character that makes a short line does
                'not get removed.  it is acceptable for a short line to have a
                'new line placed in it by the filter.  For example, "Driver ID:blahblah
                'for the truck number and this makes a complete ticket look nice.
                'it makes the administration ticket.

                Do

                    ' ReadLine strips the line terminator, so the CR/LF test below is nearly
                    ' always true and each line is sent with a fresh CR LF.
                    linebk = readerbk.ReadLine()

                    If linebk Is Nothing Then
                        Exit Do
                    End If

                    ' A line containing Ctrl-Z (&H1A) ends the print, and nothing on that line is
                    ' printed.
                    If InStr(linebk, Chr(&H1A), CompareMethod.Binary) > 0 Then
                        Exit Do
                    End If

                    If InStr(linebk, Chr(&HD), CompareMethod.Binary) = 0 And _
                        InStr(linebk, Chr(&HA), CompareMethod.Binary) = 0 Then
                        linebk = linebk & Chr(&HD) & Chr(&HA)
                    End If

                    ' Example: a 40-character line plus CR LF is 42 characters. With "N" the
                    ' blocks are characters 1-36 and 37-42; otherwise they are 1-36 and 36-42 (7
                    ' characters). A 34-character line becomes 36 with CR LF and takes the long
                    ' branch: with "N" it goes out as one block, otherwise the trailing LF is sent
                    ' again as a one-character block.
                    While Len(linebk) > 0
                        If Len(linebk) < 36 Then
                            strTemp = linebk
                            linebk = ""
                        Else
                            strTemp = Mid$(linebk, 1, 36)
                            If strPrintExtraCharacter.Trim = "N" Then
                                If Len(linebk) > 36 Then
                                    linebk = Mid$(linebk, 37)
                                Else
                                    linebk = ""
                                End If
                            Else
                                If Len(linebk) >= 36 Then
                                    linebk = Mid$(linebk, 36)
                                Else
                                    linebk = ""
                                End If
                            End If
                        End If

                        ' Copies the block's characters into Header from index 1 onward, one Asc
                        ' code per character.
                        For xx = 1 To Len(strTemp)
                            Header(xx) = Asc(Mid$(strTemp, xx, 1))
                        Next xx

                        ' Always sends MAX_PRN_BUFFER (36) bytes from Header(1), so a shorter
                        ' block is followed by zero bytes. Clearing Header after each send keeps
                        ' the tail of the previous block from being printed again.
                        rc = LCP02MustPrint(bytNode, Header(1), MAX_PRN_BUFFER, 0, 0)
                        If rc <> LCPR_OK Then
                            ' Ends the whole print: the outer Catch logs, closes the file and
                            ' closes the link, and the remaining lines are not sent.
                            Throw New Exception("Error processing LCP02MustPrint rc=" & CStr(rc))
                        End If

                        For xx = 1 To 36
                            Header(xx) = 0
                        Next xx

                    End While

                Loop While linebk IsNot Nothing

                readerbk.Close()

            End If

            readerbk = Nothing
            ' The normal exit also closes the link, including when the file did not exist.
            bytReturnStatus = LCP02Close()

        Catch ex As Exception
            WriteLog1("ClsMeterInterface: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber1(ex))
            If readerbk IsNot Nothing Then readerbk.Close()
            ' The close is wrapped so that a failure while closing after an error cannot escape
            ' the handler.
            Try
                bytReturnStatus = LCP02Close()
            Catch
            End Try
        End Try

    End Sub

    ''' <summary>
    ''' Returns 1 when bit 3 (&amp;H8) of DeliveryCode is set and 0 when it is clear. Returns 999
    ''' when the call throws, returns anything other than LCPR_OK, or reports the device error bit.
    ''' An exception after a successful call yields 0.
    ''' </summary>
    Public Shared Function GetDeliveryStatus(ByVal device As Byte) As Integer
        Dim bytDevStatus As Byte
        Dim intResult As Integer
        Dim lngExitDelay As Long
        Dim lngEntryDelay As Long
        Dim rc As Byte
        Dim statusbk As LCRStatus
        Dim i As Integer
        Dim intDeliveryCode As Integer

        Try
            Try
                ' Both delays are never assigned, so 0 is passed for each. If this call throws, the
                ' function returns 999.
                rc = LCP02MustGetDeliveryStatus(device, statusbk, bytDevStatus, lngEntryDelay, lngExitDelay)
                ' Logs the return code before it is checked, so failed calls are logged too.
                WriteLog1(CStr(Now) & " :" & CStr(device) & " Delivery Status Result: " & CStr(rc))
            Catch ex As Exception
                WriteLog1("ClsMeterInterface: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber1(ex))
                Return 999
            End Try

            If rc <> LCPR_OK Then
                Return 999
            End If

            If (bytDevStatus And LCRSm_ERROR) <> 0 Then
                Return 999
            End If

            intDeliveryCode = statusbk.DeliveryCode
            ' Only i = 3 does any work, and the first pass through it always leaves the loop.
            ' Example: DeliveryCode 12 (binary 1100) And 8 = 8, giving 1; DeliveryCode 4 And 8 =
            ' 0, giving 0.
            For i = 0 To 7
                If i = 3 Then
                    If (intDeliveryCode And CLng(2 ^ i)) > 0 Then
                        intResult = 1
                        Exit For
                    End If
                    intResult = 0
                    Exit For
                End If
            Next

        Catch ex As Exception
            WriteLog1("ClsMeterInterface: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber1(ex))
            intResult = 0
        End Try

        Return intResult
    End Function

    ''' <summary>
    ''' Busy-waits instead of sleeping, keeping the calling thread and a processor occupied for just
    ''' over intSleepSecs seconds.
    ''' </summary>
    Public Shared Sub FakeSleep(ByVal intSleepSecs As Integer)
        Dim dblStartTime As Double

        Try
            ' Timer counts seconds since midnight and drops back toward 0 at midnight. The Timer <
            ' dblStartTime test ends the wait early at that point instead of spinning until the
            ' next day. With 0, the loop ends as soon as Timer moves past the start.
            dblStartTime = Timer
            Do While True
                If Timer - dblStartTime > intSleepSecs OrElse Timer < dblStartTime Then
                    Exit Do
                End If
            Loop
        Catch ex As Exception
            WriteLog1("ClsMeterInterface: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber1(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Returns the gross quantity field as text. On success it returns the value; when the call
    ''' reports an error or the device error bit is set, it only logs and returns "0"; when the
    ''' library call or anything after it throws, it returns Nothing.
    ''' </summary>
    Public Shared Function GetMeterGrossAmount(ByVal bytNode As Byte) As String
        Dim bytDevStatus As Byte
        Dim intFieldData As Integer
        Dim strResult As String
        Dim intGrossAmount As Integer
        Dim lngExitDelay As Long
        Dim lngEntryDelay As Long
        Dim objConfig As New clsConfiguration
        Dim rc As Byte

        Try
            Try
                rc = LCP02MustGetField(bytNode, LCRF_GrossQty_NE, intFieldData, bytDevStatus, lngEntryDelay, lngExitDelay)
            Catch ex As Exception
                WriteLog1("ClsMeterInterface: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber1(ex))
                Return Nothing
            End Try

            If rc <> LCPR_OK Then
                ' A non-OK rc is only logged. intGrossAmount stays 0, so callers get "0", the same
                ' text as a real zero reading.
                objConfig.WriteMeterLog(Trim(CStr(Now)) & Space(1) & "Error processing LCP02MustGetField rc=" & CStr(rc), "Error")
            ElseIf (bytDevStatus And LCRSm_ERROR) <> 0 Then
                objConfig.WriteMeterLog(Trim(CStr(Now)) & Space(1) & "Error processing LCP02MustGetField rc=" & CStr(bytDevStatus), "Error")
            Else
                intGrossAmount = intFieldData
            End If

            strResult = Trim(CStr(intGrossAmount))
            objConfig = Nothing
        Catch ex As Exception
            WriteLog1("ClsMeterInterface: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber1(ex))
            strResult = Nothing
        End Try

        Return strResult
    End Function

    ''' <summary>
    ''' Same shape as GetMeterGrossAmount, but a reported failure returns empty text instead of "0".
    ''' </summary>
    Public Shared Function GetMeterSale(ByVal bytNode As Byte) As String
        Dim bytDevStatus As Byte
        Dim dblSaleNumber As Double
        Dim strResult As String
        Dim lngExitDelay As Long
        Dim lngEntryDelay As Long
        Dim objConfig As clsConfiguration
        Dim rc As Byte
        Dim strSale As String = ""
        objConfig = New clsConfiguration

        Try
            ' dblSaleNumber is a Double passed to the Integer buffer, so it is converted for the
            ' call and receives a whole number back.
            rc = LCP02MustGetField(bytNode, LCRF_SaleNumber_WM, dblSaleNumber, bytDevStatus, lngEntryDelay, lngExitDelay)
            ' Logs whatever came back before rc is checked, so failed reads are logged as well.
            WriteLog1(CStr(Now) & ": " & CStr(bytNode) & " Meter Sale Ticket: " & CStr(dblSaleNumber))

            If rc <> LCPR_OK Then
                objConfig.WriteMeterLog(Trim(CStr(Now)) & Space(1) & "Error processing LCP02MustGetField rc=" & CStr(rc), "Error")
            ElseIf (bytDevStatus And LCRSm_ERROR) <> 0 Then
                objConfig.WriteMeterLog(Trim(CStr(Now)) & Space(1) & "Error processing LCP02MustGetField rc=" & CStr(bytDevStatus), "Error")
            Else
                strSale = CStr(dblSaleNumber)
            End If

            strResult = Trim(strSale)
            objConfig = Nothing
        Catch ex As Exception
            WriteLog1("ClsMeterInterface: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber1(ex))
            strResult = Nothing
        End Try

        Return strResult
    End Function

    ''' <summary>
    ''' Reads the ticket text field from one node and returns it trimmed. Returns empty text on a
    ''' reported failure and Nothing on an exception.
    ''' </summary>
    Public Shared Function GetTicketVersion(ByVal bytNode As Byte) As String
        Dim bytDevStatus As Byte
        Dim strTicketVersion As String = ""
        ' An upper bound of LCRTl_Ticket - 1 gives exactly 10 bytes, the field size including its
        ' NUL.
        Dim bytTicket(LCRTl_Ticket - 1) As Byte
        Dim strResult As String
        Dim lngExitDelay As Long
        Dim lngEntryDelay As Long
        Dim objConfig As clsConfiguration
        Dim rc As Byte
        Dim strVersion As String = ""
        objConfig = New clsConfiguration

        Try
            rc = LCP02MustGetTextField(bytNode, LCRF_Ticket_NE, bytTicket(0), bytDevStatus, lngEntryDelay, lngExitDelay)
            ' Converted before rc is checked, so the log line shows whatever the buffer holds even
            ' after a failure; the return value uses it only on success.
            ASCIIZToString(bytTicket, strTicketVersion)
            WriteLog1(CStr(Now) & ": " & CStr(bytNode) & " Meter Ticket Version: " & CStr(strTicketVersion))

            If rc <> LCPR_OK Then
                objConfig.WriteMeterLog(Trim(CStr(Now)) & Space(1) & "Error processing LCP02MustGetField rc=" & CStr(rc), "Error")
            ElseIf (bytDevStatus And LCRSm_ERROR) <> 0 Then
                objConfig.WriteMeterLog(Trim(CStr(Now)) & Space(1) & "Error processing LCP02MustGetField rc=" & CStr(bytDevStatus), "Error")
            Else
                strVersion = CStr(strTicketVersion)
            End If

            strResult = Trim(strVersion)
            objConfig = Nothing
        Catch ex As Exception
            WriteLog1("ClsMeterInterface: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber1(ex))
            strResult = Nothing
        End Try

        Return strResult
    End Function

    ''' <summary>
    ''' Reads the serial ID text field and returns it trimmed. Returns empty text on a reported
    ''' failure and Nothing on an exception.
    ''' </summary>
    Public Shared Function GetMeterTruckNo(ByVal bytNode As Byte) As String
        Dim bytDevStatus As Byte
        Dim strTruckNo As String
        Dim bytSerial(LCRTl_SerialID - 1) As Byte
        Dim strResult As String
        Dim lngExitDelay As Long
        Dim lngEntryDelay As Long
        Dim objConfig As clsConfiguration
        Dim rc As Byte
        Dim strValue As String = ""
        ' "0" is what the log line shows when the read fails, because conversion happens only on
        ' success; it is not returned in that case.
        strTruckNo = "0"
        objConfig = New clsConfiguration

        Try
            rc = LCP02MustGetTextField(bytNode, LCRF_SerialID_FL, bytSerial(0), bytDevStatus, lngEntryDelay, lngExitDelay)
            ' Converting only when rc is OK keeps an unfilled buffer from being read.
            If rc = LCPR_OK Then ASCIIZToString(bytSerial, strTruckNo)
            WriteLog1(CStr(Now) & ": " & CStr(bytNode) & " Meter truck No: " & strTruckNo)

            If rc <> LCPR_OK Then
                objConfig.WriteMeterLog(Trim(CStr(Now)) & Space(1) & "Error processing LCP02MustGetField rc=" & CStr(rc), "Error")
            ElseIf (bytDevStatus And LCRSm_ERROR) <> 0 Then
                objConfig.WriteMeterLog(Trim(CStr(Now)) & Space(1) & "Error processing LCP02MustGetField rc=" & CStr(bytDevStatus), "Error")
            Else
                strValue = strTruckNo
            End If

            strResult = Trim(strValue)
            objConfig = Nothing
        Catch ex As Exception
            WriteLog1("ClsMeterInterface: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber1(ex))
            strResult = Nothing
        End Try

        Return strResult
    End Function

    ''' <summary>
    ''' Returns the date field's numeric value as decimal text, using a String as the buffer.
    ''' Returns empty text on a reported failure.
    ''' </summary>
    Public Shared Function GetDate(ByVal bytNode As Byte) As String
        Dim bytDevStatus As Byte
        Dim strDate As String
        Dim strResult As String
        Dim lngExitDelay As Long
        Dim lngEntryDelay As Long
        Dim objConfig As clsConfiguration
        Dim rc As Byte
        Dim strValue As String = ""
        strDate = "0"
        objConfig = New clsConfiguration

        Try
            ' "0" is converted to Integer for the call and the result is converted back to text,
            ' so strDate ends up holding the number's digits.
            rc = LCP02MustGetField(bytNode, LCRF_Date_UL, strDate, bytDevStatus, lngEntryDelay, lngExitDelay)

            If rc <> LCPR_OK Then
                objConfig.WriteMeterLog(Trim(CStr(Now)) & Space(1) & "Error processing LCP02MustGetField rc=" & CStr(rc), "Error")
            ElseIf (bytDevStatus And LCRSm_ERROR) <> 0 Then
                objConfig.WriteMeterLog(Trim(CStr(Now)) & Space(1) & "Error processing LCP02MustGetField rc=" & CStr(bytDevStatus), "Error")
            Else
                strValue = strDate
            End If

            strResult = Trim(strValue)
            objConfig = Nothing
        Catch ex As Exception
            WriteLog1("ClsMeterInterface: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber1(ex))
            strResult = Nothing
        End Try

        Return strResult
    End Function

    ''' <summary>
    ''' Same as GetDate for the time field: the numeric value as decimal text, or empty text on a
    ''' reported failure.
    ''' </summary>
    Public Shared Function GetTime(ByVal bytNode As Byte) As String
        Dim bytDevStatus As Byte
        Dim strTime As String
        Dim strResult As String
        Dim lngExitDelay As Long
        Dim lngEntryDelay As Long
        Dim objConfig As clsConfiguration
        Dim rc As Byte
        Dim strValue As String = ""
        strTime = "0"
        objConfig = New clsConfiguration

        Try
            rc = LCP02MustGetField(bytNode, LCRF_Time_UL, strTime, bytDevStatus, lngEntryDelay, lngExitDelay)

            If rc <> LCPR_OK Then
                objConfig.WriteMeterLog(Trim(CStr(Now)) & Space(1) & "Error processing LCP02MustGetField rc=" & CStr(rc), "Error")
            ElseIf (bytDevStatus And LCRSm_ERROR) <> 0 Then
                objConfig.WriteMeterLog(Trim(CStr(Now)) & Space(1) & "Error processing LCP02MustGetField rc=" & CStr(bytDevStatus), "Error")
            Else
                strValue = strTime
            End If

            strResult = Trim(strValue)
            objConfig = Nothing
        Catch ex As Exception
            WriteLog1("ClsMeterInterface: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber1(ex))
            strResult = Nothing
        End Try

        Return strResult
    End Function

    ''' <summary>
    ''' Returns the net totalizer as text, and falls back to the gross totalizer when the net value
    ''' reads as 0 or the read fails.
    ''' </summary>
    Public Shared Function GetTotalizer(ByVal bytNode As Byte) As String
        Dim bytDevStatus As Byte
        Dim intFieldData As Integer
        Dim strTotalizer As String
        Dim lngExitDelay As Long
        Dim lngEntryDelay As Long
        Dim objConfig As clsConfiguration
        Dim rc As Byte
        Dim strNetTotal As String = ""
        Dim strGrossTotal As String = ""
        objConfig = New clsConfiguration

        Try
            rc = LCP02MustGetField(bytNode, LCRF_NetTotal_WM, intFieldData, bytDevStatus, lngEntryDelay, lngExitDelay)
            WriteLog1(CStr(Now) & ": " & CStr(bytNode) & " Net totalizer: " & CStr(intFieldData))

            If rc <> LCPR_OK Then
                objConfig.WriteMeterLog(Trim(CStr(Now)) & Space(1) & "Error processing LCP02MustGetField rc=" & CStr(rc), "Error")
            ElseIf (bytDevStatus And LCRSm_ERROR) <> 0 Then
                objConfig.WriteMeterLog(Trim(CStr(Now)) & Space(1) & "Error processing LCP02MustGetField rc=" & CStr(bytDevStatus), "Error")
            Else
                strNetTotal = CStr(intFieldData)
            End If

            ' Val of empty text is 0, so a failed net read and a real net of 0 both lead to the
            ' gross read below. Example: net 0 and gross 5230 returns "5230"; net 4890 returns
            ' "4890" without a second call.
            strTotalizer = CStr(Val(Trim(strNetTotal)))

            If Val(strTotalizer) = 0 Then
                rc = LCP02MustGetField(bytNode, LCRF_GrossTotal_WM, intFieldData, bytDevStatus, lngEntryDelay, lngExitDelay)
                WriteLog1(CStr(Now) & ": " & CStr(bytNode) & " Gross totalizer: " & CStr(intFieldData))

                If rc <> LCPR_OK Then
                    objConfig.WriteMeterLog(Trim(CStr(Now)) & Space(1) & "Error processing LCP02MustGetField rc=" & CStr(rc), "Error")
                ElseIf (bytDevStatus And LCRSm_ERROR) <> 0 Then
                    objConfig.WriteMeterLog(Trim(CStr(Now)) & Space(1) & "Error processing LCP02MustGetField rc=" & CStr(bytDevStatus), "Error")
                Else
                    strGrossTotal = CStr(intFieldData)
                End If

                ' If the gross read also fails, empty text is returned.
                strTotalizer = Trim(strGrossTotal)
            End If

            objConfig = Nothing
        Catch ex As Exception
            WriteLog1("ClsMeterInterface: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber1(ex))
            strTotalizer = Nothing
        End Try

        Return strTotalizer
    End Function

    ''' <summary>
    ''' Returns the net quantity field as text, or "0" when the call reports a failure.
    ''' </summary>
    Public Shared Function GetMeterNetAmount(ByVal bytNode As Byte) As String
        Dim bytDevStatus As Byte
        Dim intFieldData As Integer
        Dim strResult As String
        Dim intNetAmount As Integer
        Dim lngExitDelay As Long
        Dim lngEntryDelay As Long
        Dim objConfig As New clsConfiguration
        Dim rc As Byte

        Try
            ' If the call throws, the exception is only logged and rc keeps its default 0, which
            ' equals LCPR_OK. With bytDevStatus also 0, the method returns "0" instead of Nothing.
            Try
                rc = LCP02MustGetField(bytNode, LCRF_NetQty_NE, intFieldData, bytDevStatus, lngEntryDelay, lngExitDelay)
            Catch ex As Exception
                WriteLog1("ClsMeterInterface: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber1(ex))
            End Try

            If rc <> LCPR_OK Then
                objConfig.WriteMeterLog(Trim(CStr(Now)) & Space(1) & "Error processing LCP02MustGetField rc=" & CStr(rc), "Error")
            ElseIf (bytDevStatus And LCRSm_ERROR) <> 0 Then
                objConfig.WriteMeterLog(Trim(CStr(Now)) & Space(1) & "Error processing LCP02MustGetField rc=" & CStr(bytDevStatus), "Error")
            Else
                intNetAmount = intFieldData
            End If

            strResult = Trim(CStr(intNetAmount))
            objConfig = Nothing
        Catch ex As Exception
            WriteLog1("ClsMeterInterface: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber1(ex))
            strResult = Nothing
        End Try

        Return strResult
    End Function

    ''' <summary>
    ''' Runs the GetMeterItems stored procedure with the driver, the fuel range and the selection
    ''' type, and loads the rows into dsInterface as table "tblGetItems". On failure it returns
    ''' False and fills strErrMsg.
    ''' </summary>
    Public Function GetMeterItems(ByVal strDriverId As String, ByVal strLowestFuelId As String, ByVal strHighestFuelID As String, ByVal strSelectType As String, ByRef dsInterface As DataSet, ByRef strErrMsg As String) As Boolean
        Dim arrParams() As SqlParameter
        Dim strSQL As String

        ' Any earlier copy of the table is removed first so the reload does not clash with an
        ' existing name. This runs outside the Try, so a Nothing dsInterface raises an exception
        ' to the caller.
        If dsInterface.Tables.Contains("tblGetItems") Then
            dsInterface.Tables.Remove("tblGetItems")
        End If

        Try
            strSQL = ""
            strSQL = "GetMeterItems"
            ' ReDim (3) gives four slots, one per parameter. The Char lengths 3, 35, 35 and 10 are
            ' the fixed widths declared to the server.
            ReDim arrParams(3)
            arrParams(0) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            arrParams(0).Value = strDriverId
            arrParams(1) = New SqlParameter("@chrLowestFuelID", SqlDbType.Char, 35)
            arrParams(1).Value = strLowestFuelId
            arrParams(2) = New SqlParameter("@chrHighestFuelID", SqlDbType.Char, 35)
            arrParams(2).Value = strHighestFuelID
            arrParams(3) = New SqlParameter("@chrSelectType", SqlDbType.Char, 10)
            arrParams(3).Value = strSelectType

            ' A False result from GetDataSet is turned into an exception, so one Catch sets
            ' strErrMsg and logs for both kinds of failure.
            If Not GetDataSet(strSQL, CommandType.StoredProcedure, arrParams, dsInterface, strErrMsg, "tblGetItems") Then
                Throw New Exception(strErrMsg)
            End If

            GetMeterItems = True
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog1("ClsMeterInterface: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber1(ex))
            GetMeterItems = False
        End Try
    End Function

    ''' <summary>
    ''' Same pattern as GetMeterItems with the driver ID only, filling table "tblFavoriteItems".
    ''' </summary>
    Public Function GetFavoriteItemsList(ByVal strDriverID As String, ByRef dsInterface As DataSet, ByRef strErrMsg As String) As Boolean
        Dim arrParams() As SqlParameter
        Dim strSQL As String

        If dsInterface.Tables.Contains("tblFavoriteItems") Then
            dsInterface.Tables.Remove("tblFavoriteItems")
        End If

        Try
            strSQL = ""
            strSQL = "GetFavoriteItemsList"
            ReDim arrParams(0)
            arrParams(0) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            arrParams(0).Value = strDriverID

            If Not GetDataSet(strSQL, CommandType.StoredProcedure, arrParams, dsInterface, strErrMsg, "tblFavoriteItems") Then
                Throw New Exception(strErrMsg)
            End If

            GetFavoriteItemsList = True
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog1("ClsMeterInterface: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber1(ex))
            GetFavoriteItemsList = False
        End Try
    End Function

    ''' <summary>
    ''' Sends both meters' last-used values as 10-character Char parameters to the
    ''' UpdateMetersLastUsed procedure. Returns True on success; otherwise returns False with
    ''' strErrmsg set from the failure.
    ''' </summary>
    Public Function UpdateMetersLastUsed(ByVal strMeter1LastUsed As String, ByVal strMeter2LastUsed As String, ByRef strErrmsg As String) As Boolean
        Dim arrParams() As SqlParameter
        Dim strSQL As String

        Try
            strSQL = "UpdateMetersLastUsed"
            ReDim arrParams(1)
            arrParams(0) = New SqlParameter("@chrMeter1LastUsed", SqlDbType.Char, 10)
            arrParams(0).Value = strMeter1LastUsed
            arrParams(1) = New SqlParameter("@chrMeter2LastUsed", SqlDbType.Char, 10)
            arrParams(1).Value = strMeter2LastUsed

            If Not ExecuteNonQuery(strSQL, CommandType.StoredProcedure, arrParams, strErrmsg, 0) Then
                Throw New Exception(strErrmsg)
            End If

            UpdateMetersLastUsed = True
        Catch ex As Exception
            strErrmsg = ex.Message
            WriteLog1("ClsMeterInterface: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber1(ex))
            UpdateMetersLastUsed = False
        End Try
    End Function

    ''' <summary>
    ''' Opens a per-day log file, creating it if needed, under the Program Files folder that matches
    ''' the processor architecture. It leaves the streams in clsDAL's shared fields for WriteLog1
    ''' and CloseFile1.
    ''' </summary>
    Public Shared Sub OpenFile1()
        Dim strArchitecture As Object
        Dim strFileName As String = ""

        ' Only "32" or "64" is ever returned, so exactly one branch of each pair below runs.
        strArchitecture = GenerateArchitecture()

        If strArchitecture = "32" Then
            If Not Directory.Exists("C:\Program Files\braneTra\Energy Trac\Meterlogs") Then
                Directory.CreateDirectory("C:\Program Files\braneTra\Energy Trac\Meterlogs")
            End If
        End If

        If strArchitecture = "64" Then
            If Not Directory.Exists("C:\Program Files (x86)\braneTra\Energy Trac\Meterlogs") Then
                Directory.CreateDirectory("C:\Program Files (x86)\braneTra\Energy Trac\Meterlogs")
            End If
        End If

        If strArchitecture = "32" Then
            ' The file name embeds the short date with "/" replaced by "_" so it is legal in a
            ' path; separators other than "/" from the current culture pass through unchanged. One
            ' file collects every message of a day.
            strFileName = "C:\Program Files\braneTra\Energy Trac\Meterlogs\MeterError-" + Replace(Now.ToShortDateString().Trim(), "/", "_") + ".log"
        End If

        If strArchitecture = "64" Then
            strFileName = "C:\Program Files (x86)\braneTra\Energy Trac\Meterlogs\MeterError-" + Replace(Now.ToShortDateString().Trim(), "/", "_") + ".log"
        End If

        ' An existing file is appended to, so earlier messages from the same day are kept.
        If File.Exists(strFileName) Then
            clsDAL.fileStream = New System.IO.FileStream(strFileName, FileMode.Append, FileAccess.Write)
        Else
            clsDAL.fileStream = New System.IO.FileStream(strFileName, FileMode.Create, FileAccess.Write)
        End If

        clsDAL.streamWriter = New System.IO.StreamWriter(clsDAL.fileStream)
    End Sub

    ''' <summary>
    ''' Opens the log, writes the message and a dashed separator line, and closes it on every call,
    ''' so nothing stays open between messages. The streams live in shared clsDAL fields, so calls
    ''' must not overlap. Nothing here catches errors, so a failure to open the log propagates out,
    ''' even from the Catch blocks that call this method.
    ''' </summary>
    Public Shared Sub WriteLog1(ByVal strComments As String)
        OpenFile1()
        clsDAL.streamWriter.WriteLine(strComments)
        clsDAL.streamWriter.WriteLine("-------------------------------------------------------------------------------------------------------------------------")
        CloseFile1()
    End Sub

    ''' <summary>
    ''' Closes the writer, then the underlying stream; both must have been set by OpenFile1.
    ''' </summary>
    Public Shared Sub CloseFile1()
        clsDAL.streamWriter.Close()
        clsDAL.fileStream.Close()
    End Sub

    ''' <summary>
    ''' Returns, as text, the source line number of the last frame in the exception's trace, which
    ''' is the method whose handler called this.
    ''' </summary>
    Public Shared Function FindLineNumber1(ByVal ex1 As Exception) As String
        Try
            Dim intLineNumber As Integer
            Dim objFrame As StackFrame
            Dim objTrace As New StackTrace(ex1, True)
            ' Frame 0 is the throw point, so FrameCount - 1 is the outermost frame recorded.
            ' GetFileLineNumber gives 0 when no debug symbols are available. A trace with no
            ' frames makes GetFrame return Nothing, which lands in the Catch and returns "Line
            ' Number not found.".
            objFrame = objTrace.GetFrame(objTrace.FrameCount - 1)
            intLineNumber = objFrame.GetFileLineNumber()
            FindLineNumber1 = intLineNumber.ToString()
        Catch ex As Exception
            FindLineNumber1 = "Line Number not found."
        End Try
    End Function

    ''' <summary>
    ''' Reports "32" when the first processor's registry Identifier contains "x86", and "64"
    ''' otherwise. The result is an Object holding a String.
    ''' </summary>
    Public Shared Function GenerateArchitecture() As Object
        ' If the key or the value is missing, OpenSubKey or GetValue returns Nothing, and the
        ' chained call throws to the caller because nothing here catches it.
        If Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Hardware\Description\System\CentralProcessor\0").GetValue("Identifier").ToString().Contains("x86") Then
            Return "32"
        Else
            Return "64"
        End If
    End Function

    ''' <summary>
    ''' The disposing branch is empty, so disposal only records that it has happened.
    ''' </summary>
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Not disposedValue Then
            If disposing Then
            End If
        End If
        disposedValue = True
    End Sub

    ''' <summary>
    ''' Dispose(True) runs first, then SuppressFinalize, following the standard dispose pattern.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

End Class
