' Keeps the program's settings and per-session state for one object, each in a private or public
' field behind a read-write property; apart from BackupInterval and SalesTaxStateUsed, every
' property stores and returns its field as given, with no checks. Most settings are Strings, so
' flags and counts stay as text and are parsed or compared by the code that reads them. The class
' also builds zip archives. A caller assigns an open ZipOutputStream to ZipToWrite, calls
' WriteFileToZip once for each file, then calls CloseZip; all three use that one stream. Both zip
' methods log failures through WriteLog and FindLineNumber and then rethrow them.
Option Explicit On

Imports System.IO
Imports ICSharpCode.SharpZipLib
Imports System.string

Imports System.Data.SqlClient
Partial Public Class clsConfiguration
    Inherits clsDAL
    Implements IDisposable

    ''' <summary>
    ''' strTestTiming and strErrMsg start as empty strings, so TestTiming returns an empty string
    ''' rather than Nothing before it is assigned. String fields declared without an initializer
    ''' start as Nothing instead.
    ''' </summary>
    Private strTestTiming As String = ""
    Private strErrMsg As String = ""
    ''' <summary>
    ''' PayType reads and writes boolPayType, which is declared further down. VB resolves class
    ''' fields wherever they are declared, and the field starts False, so PayType returns False
    ''' until it is set.
    ''' </summary>
    Public Property PayType As Boolean
        Get
            Return boolPayType
        End Get
        Set(value As Boolean)
            boolPayType = value

        End Set
    End Property

    ''' <summary>
    ''' These Strings have no initializer, so each is Nothing until code assigns it.
    ''' </summary>
    Private strCoopName As String
    Private strCoopAdr1 As String
    Private strCoopAdr2 As String
    Private strBillOfLadingID As String
    ''' <summary>
    ''' The connection, command and data adapter are created by field initializers, so each new
    ''' instance builds its own set during construction whether or not it uses them. The two DataSet
    ''' fields stay Nothing until something assigns them.
    ''' </summary>
    Dim sqlConn As New Data.SqlClient.SqlConnection
    Dim sqlCommand As New Data.SqlClient.SqlCommand
    Dim dsLaptopConfig As Data.DataSet
    Dim sqlDA As New Data.SqlClient.SqlDataAdapter
    Dim dsLaptopConfigone As Data.DataSet
    Private strDailyPassword As String
    Private strSetupType As String
    Private strMasterPassword As String
    Private strEnteredPassword As String
    Private strDriverID As String
    Private strDriverName As String
    ''' <summary>
    ''' Date is a value type, so dtBillingDate holds the default Date value (Date.MinValue) rather
    ''' than Nothing until it is set.
    ''' </summary>
    Private dtBillingDate As Date
    Private strOdometerReading As String
    Private dsListData As DataSet
    Private strHostType As String
    Private strDataViewerSelectionName As String
    Private strEmergencyCustomerCode As String
    Private strEditFormName As String
    Private strListReturnValue As String
    Private strListReturnText As String
    ''' <summary>
    ''' boolListItemSelected and boolSetDataViewHeaders are Booleans with no initializer, so both
    ''' start False.
    ''' </summary>
    Private boolListItemSelected As Boolean
    Private strEmergencyPhoneNumber As String
    Private strChemtrecPhoneNumber As String
    Private strPersPhoneNumber As String
    Private strCtOrPersPhone As String
    Private boolSetDataViewHeaders As Boolean

    '*************************************************************************
    '* The following are CONFIG_NAMES from tblSysConfiguration
    '* might change over time
    '*************************************************************************
    Private strInvoiceID As String
    ''' <summary>
    ''' Every setting in this block is typed String, even where the name suggests a number, an
    ''' identifier or a yes/no switch. Converting or comparing the text is left to the code that
    ''' reads it.
    ''' </summary>
    Private strChangePrices As String
    Private strDeliveryDocID As String
    Private strFuelTaxIncluded As String
    Private strPrepaidSalesTax As String
    Private strTimeBasedDiscount As String
    Private strLowestFuelID As String
    Private strAllowTermsOnCashInvoice As String
    Private strForceCreationOfCash As String
    Private strPriceDeliveryDocument As String
    Private strShowSummitCommentLine As String
    Private strTermsOnChargeTicket As String
    Private strConsolodationSwitch As String
    Private strListFavoriteItems As String
    Private strHighestFuelItem As String
    Private strEnablePrepaidLineItem As String
    Private strBeginDateForUse As String
    Private strEndDateForUse As String
    Private strAmountUsePrepaid As String
    Private strPrepaidTermsCode As String
    Private strDummyDeliveryDocument As String
    Private strUseItemOrGL As String
    Private strUnleadedGasoholItem As String
    Private strPremiumGasItem As String
    Private strComlinkInterface As String
    Private strShowTanksOnInvoice As String
    Private strAllowMultipleDrivers As String
    Private strBulkPlantForceCash As String
    Private strSalesTaxState As String
    Private strARSystemPercentFull As String
    Private strConsolodateAllOrDrivers As String
    Private strDriverConsNumAsBookNum As String
    Private strCreditLimitOr6190Balance As String
    Private strStandardLPItem As String
    Private strUsePercentLiquidFuelAlso As String
    Private strUseMinor As String
    Private strMinorCode As String
    Private strComputeCashDiscount As String
    Private strCashDiscountGLCode As String
    Private strUseDegreeDays As String
    Private strDefaultBulkPlantLocation As String
    ''' <summary>
    ''' Each price level has its own field, numbered 1 to 6, rather than an array. Code that goes
    ''' through all levels has to name each field, and adding a seventh level means adding a field.
    ''' </summary>
    Private strPriceLevel1 As String
    Private strPriceLevel2 As String
    Private strPriceLevel3 As String
    Private strPriceLevel4 As String
    Private strPriceLevel5 As String
    Private strPriceLevel6 As String
    Private strTrackStTaxByMinor As String
    Private strPrintCoopName As String
    Private strMenuFormName As String
    Private strTransferID As String
    Private strTransferOrLFPA As String
    Private strReceiptID As String
    Private strPayOnAcctLedgerCode As String
    Private strDiscAllowedLedgerCode As String 'subject to change!
    Private strUseDriverDefaultBulkPlant As String
    ''' <summary>
    ''' strTicketCommentNumber starts as String.Empty, while its untouched neighbours start as
    ''' Nothing.
    ''' </summary>
    Private strTicketCommentNumber As String = String.Empty
    ''' <summary>
    ''' These three Booleans start False, and strReUseTicketID stays Nothing until assigned.
    ''' </summary>
    Private boolDirectAccess As Boolean
    Private boolReUseTicket As Boolean
    Private strReUseTicketID As String
    Private boolPagedView As Boolean
    Private strConsolodationConversion As String
    Private strStandardInvOrCalc As String
    ''' <summary>
    ''' strPrintDiscountDetails is typed Object despite its str prefix, so it accepts any value
    ''' without conversion. It is a separate field from strPrintDiscDetails (a String) and from
    ''' strDiscountDetails, which backs DiscountDetails.
    ''' </summary>
    Private strPrintDiscountDetails As Object
    Private boolClearSelected As Boolean
    Private strTruckID As String
    ''' <summary>
    ''' The meter type and meter count start at 0 until assigned.
    ''' </summary>
    Private intMeterType As Integer
    Private intNumberOfMeters As Integer
    Private strCustomerSearchType As String

    Private strILSETNumber As String '<-THis number is to check locally the location on a ilset register.

    Private strRequirePrcntFull As String '<-This indicates the status of the pricing by percent full flag.
    Private strOverFTax As String
    Private strOverSTax As String
    Private strChargeCash As String
    Private strChargeNew As String
    Private strBudgetTerms As String
    Private strOkToBill As String
    Private strBeginDay As String
    Private strEndDay As String
    ''' <summary>
    ''' The five fuel item slots are numbered 1 to 5, each its own field.
    ''' </summary>
    Private strFuelItemID1 As String
    Private strFuelItemID2 As String
    Private strFuelItemID3 As String
    Private strFuelItemID4 As String
    Private strFuelItemID5 As String

    Private strPrintPrcntFullOnInvoice As String
    Private strTurnOffCustSignature As String

    Private strSpecialPetroItems As String
    ''' <summary>
    ''' Twelve numbered special item slots follow strSpecialPetroItems, which is a separate String
    ''' and not one of the twelve.
    ''' </summary>
    Private strSpecialPetroItem1 As String
    Private strSpecialPetroItem2 As String
    Private strSpecialPetroItem3 As String
    Private strSpecialPetroItem4 As String
    Private strSpecialPetroItem5 As String
    Private strSpecialPetroItem6 As String
    Private strSpecialPetroItem7 As String
    Private strSpecialPetroItem8 As String
    Private strSpecialPetroItem9 As String
    Private strSpecialPetroItem10 As String
    Private strSpecialPetroItem11 As String
    Private strSpecialPetroItem12 As String

    Private strPrintDiscDetails As String

    '*TERMS
    '*THESE ARE FOR TERMS
    Private strApplyTermsDiscNonFuel As Object

    Private strTransOrLineFlush As String

    ''' <summary>
    ''' The twelve LP item slots are numbered 1 to 12, each its own field, like the special item
    ''' slots above.
    ''' </summary>
    Private strLPItem1 As String
    Private strLPItem2 As String
    Private strLPItem3 As String
    Private strLPItem4 As String
    Private strLPItem5 As String
    Private strLPItem6 As String
    Private strLPItem7 As String
    Private strLPItem8 As String
    Private strLPItem9 As String
    Private strLPItem10 As String
    Private strLPItem11 As String
    Private strLPItem12 As String

    Private strPrintTermsOnInvoice As String
    Private strPriceLevelsForCust As String
    Private strCustNumLimit As String
    Private strGreaterLessLimit As String
    Private strShowAllOrPosted As String
    ''' <summary>
    ''' strPrintExtendedPrice is a String and is separate from the Boolean boolPrintExtendedPrice,
    ''' which is what the ExtendedPrice property reads and writes.
    ''' </summary>
    Private strPrintExtendedPrice As String

    '*TERMS AND CONDITIONS
    Private strCurrentDate As String '<- Used for terms and conditions date current
    Private strStartTime As String '<-Used for terms and conditions start
    Private strFinishTime As String '<-Used for terms and conditions finish

    '*AUTO SPLIT LC BY MID
    Private strEnableAutoSplitLCMid As String '<-used for auto splitting LC by MID

    Private strGaugeBulk As String

    Private strCoopNameInEx As String
    Private strStateInEx As String
    Private strStateInExOnly As String
    ''' <summary>
    ''' strSalesTaxStateUsed is a String, but it is exposed through SalesTaxStateUsed typed Object,
    ''' which converts incoming values with CStr.
    ''' </summary>
    Private strSalesTaxStateUsed As String

    'This variable is to store the value of whether to use ticket numbers as the receipt numbers for 
    'Load Controller transfers/
    '- Friday, January 22, 2010 -
    Private strUseTickNumForRec As String

    'This variable is created thanks to the automatic inspection of vehicles part of this project. If the inspection is done
    'today or not. It takes a value yes or no. -- Tuesday, May 04, 2010 --
    Private strInspectionDone As String

    Private strCoopNameInExUsed As String
    Private strMeter1LastUsed As String
    Private strMeter2LastUsed As String

    '*PYROTRANS VARIABLES
    '=====================
    Private strPyroTransConnection As String
    Private strPyroTransPassword As String
    Private strRemoteSendDir As String
    Private strLocalSendDir As String
    Private strRemoteRecDir As String
    Private strLocalRecDir As String

    Private strVersionNumber As String

    Private strDisplayRemittance As String
    Private strPrintDelDocTotals As String
    Private strPrintSalesJournalGrid As String

    ''' <summary>
    ''' boolRouteSelected backs RouteSelected, and boolCustomerRouteSelected backs
    ''' customerrouteselected. They are independent flags, so setting one leaves the other
    ''' unchanged.
    ''' </summary>
    Private boolRouteSelected As Boolean

    Private strTankFilterCust As String
    Private strTankFilterTank As String
    Private strTankFilterItem As String
    Private strDatabaseName As String
    ''' <summary>
    ''' blnShowShortcutKey is a Boolean behind ShowShortCutKey, kept apart from the String
    ''' strEnableShortcutkey behind EnableShortcutkey.
    ''' </summary>
    Private blnShowShortcutKey As Boolean

    ' ****************************************************************************************************
    ' * Friday, January 30, 2009
    ' * These variables are for sending and getting a backup from a dmeserver.
    ' * The UseDriveMapping controls the flow. if UseDriveMapping is yes, we should not need the VPN capabilities.
    ' * Thus, code executed with the VPN variables should not execute when UseDriveMapping is set yes.
    ' ****************************************************************************************************
    Public ZipToWrite As ICSharpCode.SharpZipLib.Zip.ZipOutputStream
    ''' <summary>
    ''' The comment above links the drive-mapping and VPN settings, but here they are only stored
    ''' and returned. No member in this file compares UseDriveMapping with UseVPN.
    ''' </summary>
    Private strUseDriveMapping As String
    ''' <summary>
    ''' In VB.NET a list of names followed by one As clause gives every name that type, so all five
    ''' fields are Strings and start as Nothing.
    ''' </summary>
    Private strDmUserName, strDmUserPwd, strDmDriveLetter, strDmServerIp, strDmDirectory As String

    'This is variable to control if the user wants to use VPN as it will no longer be used at all after the VPN is no longer used for connection to the GARNOTIA server.
    Private strUseVPN As String
    ''' <summary>
    ''' As with the drive-mapping fields, the single As String types all three VPN fields, and each
    ''' is Nothing until set.
    ''' </summary>
    Private strVPNName, strVPNUserName, strVPNUserPwd As String
    Private strReprintType As String
    ''' <summary>
    ''' blnIsTrialVersion and blnTrialversion are two separate Boolean fields, both False by
    ''' default, and neither has a property in this file.
    ''' </summary>
    Private blnIsTrialVersion As Boolean
    Private boolCustomerRouteSelected As Boolean = False
    Private strDevexpressReports As String '<-This is a variable to control if the dev express reports are used for the application instead of the crystal reports.

    '*VARIABLE H1
    Public strPrintCreditMessage As String
    ''' <summary>
    ''' This is a Public field that is also wrapped by RecentCustomerRange. Both read and write the
    ''' same storage, and neither enforces the 3-or-5 rule.
    ''' </summary>
    Public intRecentCustomerRange As Integer '<-This indicates the number of recently visited customers. Can only be 3 or 5
    ''' <summary>
    ''' boolRouteDirect, strRouteDirectCustomer and strTicketCommentCustomer are Public fields with
    ''' wrapping properties below. A change made through the field or through the property is seen
    ''' by both.
    ''' </summary>
    Public boolRouteDirect As Boolean
    Public strRouteDirectCustomer As String
    Public strTicketCommentCustomer As String
    Private strAutoReceive As String '<-This determines whether receive should run automatically when the application runs.
    Private strLastRouteOrder As String '<-The indicates the last route order selected.
    Private strLastTanksToInclude As String '<-This indicates the last tank filter to be included.
    Private strUseStatusCode As String '<-This indicates to users that the status code of a customer should be used or not.
    Private strShowLCProgress As String '<-This indicates to the user whether to show a progress on the screen for load controller or not.

    'AUTOMATIC DOWNLOAD AND UPDATE VARIABLES
    Public boolCancelBackup As Boolean '<-This variable is to cancel a backup of database when it is actually being done. (The thread is alive).
    Private strUseOtherInvoiceType As String  '<-To determine if user want to Use The Other Invoice Style like Petro

    'AUTOMATIC BACKUP VARIABLES
    Private strBackupInterval As String '<-This must be a value between 1 and 31 something but not zero. determines the days to backup.
    ''' <summary>
    ''' Until LastBackupDate is assigned, dtLastBackupDate holds the default Date value, which is
    ''' earlier than any real date.
    ''' </summary>
    Private dtLastBackupDate As Date '<- This gives the  must return the date of the last backup.

    'ENTITY BOOKINGS
    Private strCriteriaFlag As String
    Private strAutoDisplayAR As String '<-This variable indicates whether the screen displays all customer with or without real booking/includes dummy booking.
    Private strBookingsLocation As String
    Private strSplitsLocation As String
    Private strRoutesLocation As String
    Private strBSRLocationSelected As String
    Private strItemSortOrderFlag As String
    Private strRollBackFlag As String
    Private strRollBackVersion As String

    'MD5 CHCEKING VARIABLES
    Private stralnovik_crgupdat As String
    ''' <summary>
    ''' These strings are stored and returned unchanged through the properties of the same names.
    ''' Nothing in this file computes or compares a hash.
    ''' </summary>
    Private strprgupdat_certificates As String
    Private strprgupdat_fixedcertificates As String
    Private strprgupdat_msds As String
    Private stralnovik_psr As String
    Private stralnovik_commo As String
    Private strprgupdat_ETUpdater As String
    Private stralnovik_send As String
    Private stralnovik_resend As String
    Private strC_Windows As String
    Private strSystem32_Rasdial As String
    Private strC_Winnt As String
    Private stralnovik_resend_save As String
    Private stralnovik_prgupdat As String
    Private strc_alnovik As String
    Private strPyrotrans_pyrobatchcontrol As String
    Private strEnableShortcutkey As String
    'Monday, October 22, 2012
    'This is a declaration for to display the shortcut key dialog box when customer is still not assigned and press ESC key.
    '--------------------------------------------------------------------------------------
    Private blnShowDiscountLookup As Boolean = False
    ''' <summary>
    ''' From here on, most string fields start as empty strings, so their properties return an empty
    ''' string rather than Nothing before any assignment.
    ''' </summary>
    Private strSignatureType As String = ""
    Private strInvoiceName As String = ""
    Private strCreditMessage As String = ""
    Private strDiscount As String = ""
    Private strDiscountDetails As String = ""
    Private boolPrintExtendedPrice As Boolean = False
    Private strStateName As String = ""
    Private strDiscountMessage As String = ""
    Private strDisplayTermsMessage As String = ""
    ''' <summary>
    ''' strCreditType is read and written through the property named Message, not through a property
    ''' named for it.
    ''' </summary>
    Private strCreditType As String = ""
    Private strSignername As String = ""
    Private strCopyright As String = ""
    Private strESignatureInvoice As String = ""
    Private strESignatureVIP As String = ""
    Private strESignatureLPHosePipingCheck As String = ""
    Private strEsignatureLPTrnaferDailyMomthlyCheck As String = ""
    Private strESignatureBillofLading As String = ""
    Private strESignaturePayment As String = ""
    Private strMeterTypeInvoiceOrTransfer As String = ""
    Private strGarnotiaDocs As String = ""


    'MAIL DOCUMENT
    Private strNoOfCopyInvoice As String = ""
    Private strNoOfCopyPayments As String = ""
    Private strNoOfCopyVehicleInspection As String = ""
    Private strNoOfCopyLPHosing As String = ""
    Private strNoOfCopyLPPerTransfer As String = ""
    Private strNoOfCopyTransfers As String = ""
    Private strNoOfCopyBOL As String = ""
    Private strNoOfCopySalesJournals As String = ""


    ' //Wed Jul 10, 2013
    'i am declaring these variables here in order to avoid repeated execution of the Getconfigurtion Settings because they rarely change.
    '-----------------------------------------------------------------------------------------------------------------------------------
    Private strGenericOptions As String = ""
    Private strDefaultTransType As String = ""
    Private strPromptBooking As String = ""
    Private strCustACStatus As String = ""
    Private strPromptTerms As String = ""
    Private strPromptComment As String = ""
    Private strMeterReconcilation As String = ""
    ''' <summary>
    ''' strPrintExtraLCCharacter has no initializer, unlike the fields around it, so
    ''' PrintExtraLCCharacter returns Nothing until it is set.
    ''' </summary>
    Private strPrintExtraLCCharacter As String
    Private strUseInvoiceforTicket As String = ""
    Private boolPayType As Boolean = False
    ''' <summary>
    ''' downloadNotcompleted reads and writes booldownloadNotcompleted, declared just below, which
    ''' starts False.
    ''' </summary>
    Public Property downloadNotcompleted As Boolean
        Get
            Return booldownloadNotcompleted
        End Get
        Set(value As Boolean)
            booldownloadNotcompleted = value
        End Set
    End Property

    Private booldownloadNotcompleted As Boolean = False
    Private strWarnForSalesTax As String
    ''' <summary>
    ''' dt has no initializer, so TransferDatatable returns Nothing until a table is assigned.
    ''' </summary>
    Private dt As DataTable
    Private strPrinterName As String
    Private strAutoResendSave As String
    Private strSplitcustomerName As String = ""
    Public strNotesCustomerNumber As String
    Public strNotesCustomerName As String
    Private strSaveConfigSettings As String
    ''' <summary>
    ''' These three fields are Shared, so one value is used by every clsConfiguration instance. A
    ''' change made through any instance is seen by all of them for the life of the process.
    ''' </summary>
    Private Shared strARCustomerNumber As String = ""
    Private Shared strARCustomerName As String = ""
    Private Shared boolARCustomerChanged As Boolean = False
    ''' <summary>
    ''' strSystemType is typed eSytemType despite its str prefix. It is Public and is also wrapped
    ''' by the SystemType property.
    ''' </summary>
    Public strSystemType As eSytemType
    Public strLastRouteSortOrder As String
    Public strLastUsedSalesTax As String
    Private boolCancelFromAR As Boolean = False
    Private strTicketCommentType As String
    ''' <summary>
    ''' Both decimal counts start at 0 until assigned.
    ''' </summary>
    Private intNoOfDecimal As Integer
    Private intNoOfDecimalTotal As Integer
    Private blnTrialversion As Boolean
    Private disposedValue As Boolean

    ''' <summary>
    ''' The getter returns the DataTable reference held in dt, not a copy, so rows added or removed
    ''' by a caller change the table this object holds. Assigning replaces the reference.
    ''' </summary>
    Public Property TransferDatatable As DataTable
        Get
            Return dt
        End Get
        Set(value As DataTable)
            dt = value
        End Set
    End Property

    Public Property WarnForSalesTax As String
        Get
            Return strWarnForSalesTax
        End Get
        Set(value As String)
            strWarnForSalesTax = value
        End Set
    End Property

    Public Property UseInvoiceforTicket As String
        Get
            Return strUseInvoiceforTicket
        End Get
        Set(value As String)
            strUseInvoiceforTicket = value
        End Set
    End Property

    Public Property PrintExtraLCCharacter As String
        Get
            Return strPrintExtraLCCharacter
        End Get
        Set(value As String)
            strPrintExtraLCCharacter = value
        End Set
    End Property

    Public Property MeterReconcilation As String
        Get
            Return strMeterReconcilation
        End Get
        Set(value As String)
            strMeterReconcilation = value
        End Set
    End Property

    ''' <summary>
    ''' Copy counts are held as text, for example "2". Nothing here checks that the value is
    ''' numeric, so callers must parse it and deal with text that is not a number.
    ''' </summary>
    Public Property NoOfCopyInvoice As String
        Get
            Return strNoOfCopyInvoice
        End Get
        Set(value As String)
            strNoOfCopyInvoice = value
        End Set
    End Property

    Public Property NoOfCopyPayments As String
        Get
            Return strNoOfCopyPayments
        End Get
        Set(value As String)
            strNoOfCopyPayments = value
        End Set
    End Property

    Public Property NoOfCopyVehicleInspection As String
        Get
            Return strNoOfCopyVehicleInspection
        End Get
        Set(value As String)
            strNoOfCopyVehicleInspection = value
        End Set
    End Property

    Public Property NoOfCopyLPHosing As String
        Get
            Return strNoOfCopyLPHosing
        End Get
        Set(value As String)
            strNoOfCopyLPHosing = value
        End Set
    End Property

    Public Property NoOfCopyLPPerTransfer As String
        Get
            Return strNoOfCopyLPPerTransfer
        End Get
        Set(value As String)
            strNoOfCopyLPPerTransfer = value
        End Set
    End Property

    Public Property NoOfCopyTransfers As String
        Get
            Return strNoOfCopyTransfers
        End Get
        Set(value As String)
            strNoOfCopyTransfers = value
        End Set
    End Property

    Public Property NoOfCopyBOL As String
        Get
            Return strNoOfCopyBOL
        End Get
        Set(value As String)
            strNoOfCopyBOL = value
        End Set
    End Property

    Public Property NoOfCopySalesJournals As String
        Get
            Return strNoOfCopySalesJournals
        End Get
        Set(value As String)
            strNoOfCopySalesJournals = value
        End Set
    End Property

    Public Property DevExpressReports As String
        Get
            Return strDevexpressReports
        End Get
        Set(value As String)
            strDevexpressReports = value
        End Set
    End Property

    Public Property MeterTypeInvoiceOrTransfer As String
        Get
            Return strMeterTypeInvoiceOrTransfer
        End Get
        Set(value As String)
            strMeterTypeInvoiceOrTransfer = value
        End Set
    End Property

    ''' <summary>
    ''' VB names are case-insensitive, so callers may also write this property as
    ''' CustomerRouteSelected. It backs boolCustomerRouteSelected, which starts False.
    ''' </summary>
    Public Property customerrouteselected As Boolean
        Get
            Return boolCustomerRouteSelected
        End Get
        Set(value As Boolean)
            boolCustomerRouteSelected = value
        End Set
    End Property

    Public Property Copyright As String
        Get
            Return strCopyright
        End Get
        Set(value As String)
            strCopyright = value
        End Set
    End Property

    Public Property Signername As String
        Get
            Return strSignername
        End Get
        Set(value As String)
            strSignername = value
        End Set
    End Property

    Public Property DisplayTermsMessage As String
        Get
            Return strDisplayTermsMessage
        End Get
        Set(value As String)
            strDisplayTermsMessage = value
        End Set
    End Property

    ''' <summary>
    ''' Message reads and writes strCreditType, so setting Message changes the same value that any
    ''' other reader of strCreditType sees. It is not tied to strCreditMessage, which backs
    ''' CreditMessage.
    ''' </summary>
    Public Property Message As String
        Get
            Return strCreditType
        End Get
        Set(value As String)
            strCreditType = value
        End Set
    End Property

    Public Property DiscountMessage As String
        Get
            Return strDiscountMessage
        End Get
        Set(value As String)
            strDiscountMessage = value
        End Set
    End Property

    Public Property SplitcustomerName As String
        Get
            Return strSplitcustomerName
        End Get
        Set(value As String)
            strSplitcustomerName = value
        End Set
    End Property

    Public Property InvoiceName As String
        Get
            Return strInvoiceName
        End Get
        Set(value As String)
            strInvoiceName = value
        End Set
    End Property

    Public Property StateName As String
        Get
            Return strStateName
        End Get
        Set(value As String)
            strStateName = value
        End Set
    End Property

    ''' <summary>
    ''' ExtendedPrice is Boolean and backs boolPrintExtendedPrice. The String field
    ''' strPrintExtendedPrice is not touched here.
    ''' </summary>
    Public Property ExtendedPrice As Boolean
        Get
            Return boolPrintExtendedPrice
        End Get
        Set(value As Boolean)
            boolPrintExtendedPrice = value
        End Set
    End Property

    Public Property DiscountDetails As String
        Get
            Return strDiscountDetails
        End Get
        Set(value As String)
            strDiscountDetails = value
        End Set
    End Property

    Public Property CreditMessage As String
        Get
            Return strCreditMessage
        End Get
        Set(value As String)
            strCreditMessage = value
        End Set
    End Property

    Public Property Discount As String
        Get
            Return strDiscount
        End Get
        Set(value As String)
            strDiscount = value
        End Set
    End Property

    Public Property SignatureType As String
        Get
            Return strSignatureType
        End Get
        Set(value As String)
            strSignatureType = value
        End Set
    End Property

    ''' <summary>
    ''' ShowDiscountLookup starts False because of the field's initializer.
    ''' </summary>
    Public Property ShowDiscountLookup As Boolean
        Get
            Return blnShowDiscountLookup
        End Get
        Set(value As Boolean)
            blnShowDiscountLookup = value
        End Set
    End Property

    Public Property EnableShortcutkey As String
        Get
            Return strEnableShortcutkey
        End Get
        Set(value As String)
            strEnableShortcutkey = value
        End Set
    End Property

    ''' <summary>
    ''' The e-signature properties begin as empty strings from their field initializers. Whatever
    ''' text a caller assigns is kept as is.
    ''' </summary>
    Public Property ESignatureInvoice As String
        Get
            Return strESignatureInvoice
        End Get
        Set(value As String)
            strESignatureInvoice = value
        End Set
    End Property

    Public Property ESignatureVIP As String
        Get
            Return strESignatureVIP
        End Get
        Set(value As String)
            strESignatureVIP = value
        End Set
    End Property

    Public Property ESignatureLPHosePipingCheck As String
        Get
            Return strESignatureLPHosePipingCheck
        End Get
        Set(value As String)
            strESignatureLPHosePipingCheck = value
        End Set
    End Property

    Public Property EsignatureLPTrnaferDailyMomthlyCheck As String
        Get
            Return strEsignatureLPTrnaferDailyMomthlyCheck
        End Get
        Set(value As String)
            strEsignatureLPTrnaferDailyMomthlyCheck = value
        End Set
    End Property

    Public Property ESignatureBillofLading As String
        Get
            Return strESignatureBillofLading
        End Get
        Set(value As String)
            strESignatureBillofLading = value
        End Set
    End Property

    Public Property ESignaturePayment As String
        Get
            Return strESignaturePayment
        End Get
        Set(value As String)
            strESignaturePayment = value
        End Set
    End Property

    Public Property GarnotiaDocs As String
        Get
            Return strGarnotiaDocs
        End Get
        Set(value As String)
            strGarnotiaDocs = value
        End Set
    End Property

    Public Property AutoResendSave As String
        Get
            Return strAutoResendSave
        End Get
        Set(value As String)
            strAutoResendSave = value
        End Set
    End Property

    Public Property Pyrotrans_pyrobatchcontrol As String
        Get
            Return strPyrotrans_pyrobatchcontrol
        End Get
        Set(value As String)
            strPyrotrans_pyrobatchcontrol = value
        End Set
    End Property

    Public Property c_alnovik As String
        Get
            Return strc_alnovik
        End Get
        Set(value As String)
            strc_alnovik = value
        End Set
    End Property

    ''' <summary>
    ''' ShowShortCutKey and EnableShortcutkey are unrelated storage. One is a Boolean and the other
    ''' is text, and setting either does not change the other.
    ''' </summary>
    Public Property ShowShortCutKey As Boolean
        Get
            Return blnShowShortcutKey
        End Get
        Set(value As Boolean)
            blnShowShortcutKey = value
        End Set
    End Property

    ''' <summary>
    ''' These odd-named properties, like the others in this group, each return the String assigned
    ''' to their field without change.
    ''' </summary>
    Public Property alnovik_prgupdat As String
        Get
            Return stralnovik_prgupdat
        End Get
        Set(value As String)
            stralnovik_prgupdat = value
        End Set
    End Property

    Public Property DatabaseName As String
        Get
            Return strDatabaseName
        End Get
        Set(value As String)
            strDatabaseName = value
        End Set
    End Property

    Public Property alnovik_resend_save As String
        Get
            Return stralnovik_resend_save
        End Get
        Set(value As String)
            stralnovik_resend_save = value
        End Set
    End Property

    Public Property C_Winnt As String
        Get
            Return strC_Winnt
        End Get
        Set(value As String)
            strC_Winnt = value
        End Set
    End Property

    Public Property System32_Rasdial As String
        Get
            Return strSystem32_Rasdial
        End Get
        Set(value As String)
            strSystem32_Rasdial = value
        End Set
    End Property

    Public Property C_Windows As String
        Get
            Return strC_Windows
        End Get
        Set(value As String)
            strC_Windows = value
        End Set
    End Property

    Public Property alnovik_resend As String
        Get
            Return stralnovik_resend
        End Get
        Set(value As String)
            stralnovik_resend = value
        End Set
    End Property

    Public Property alnovik_send As String
        Get
            Return stralnovik_send
        End Get
        Set(value As String)
            stralnovik_send = value
        End Set
    End Property

    Public Property prgupdat_ETUpdater As String
        Get
            Return strprgupdat_ETUpdater
        End Get
        Set(value As String)
            strprgupdat_ETUpdater = value
        End Set
    End Property

    Public Property alnovik_commo As String
        Get
            Return stralnovik_commo
        End Get
        Set(value As String)
            stralnovik_commo = value
        End Set
    End Property

    Public Property alnovik_psr As String
        Get
            Return stralnovik_psr
        End Get
        Set(value As String)
            stralnovik_psr = value
        End Set
    End Property

    Public Property prgupdat_msds As String
        Get
            Return strprgupdat_msds
        End Get
        Set(value As String)
            strprgupdat_msds = value
        End Set
    End Property

    Public Property prgupdat_fixedcertificates As String
        Get
            Return strprgupdat_fixedcertificates
        End Get
        Set(value As String)
            strprgupdat_fixedcertificates = value
        End Set
    End Property

    Public Property prgupdat_certificates As String
        Get
            Return strprgupdat_certificates
        End Get
        Set(value As String)
            strprgupdat_certificates = value
        End Set
    End Property

    ''' <summary>
    ''' PrinterName has no initializer, so it is Nothing until a caller assigns a printer name.
    ''' </summary>
    Public Property PrinterName As String
        Get
            Return strPrinterName
        End Get
        Set(value As String)
            strPrinterName = value
        End Set
    End Property

    Public Property alnovik_crgupdat As String
        Get
            Return stralnovik_crgupdat
        End Get
        Set(value As String)
            stralnovik_crgupdat = value
        End Set
    End Property

    Public Property RollBackFlag As String
        Get
            Return strRollBackFlag
        End Get
        Set(value As String)
            strRollBackFlag = value
        End Set
    End Property

    Public Property EmergencyPhoneNumber As String
        Get
            Return strEmergencyPhoneNumber
        End Get
        Set(value As String)
            strEmergencyPhoneNumber = value
        End Set
    End Property

    ''' <summary>
    ''' RollBackFlag and RollBackVersion are stored independently, and nothing here keeps them
    ''' consistent with each other.
    ''' </summary>
    Public Property RollBackVersion As String
        Get
            Return strRollBackVersion
        End Get
        Set(value As String)
            strRollBackVersion = value
        End Set
    End Property

    ''' <summary>
    ''' The fields behind these cached settings start as empty strings. They only hold values after
    ''' some caller loads and assigns them.
    ''' </summary>
    Public Property GenericOptions As String
        Get
            Return strGenericOptions
        End Get
        Set(value As String)
            strGenericOptions = value
        End Set
    End Property

    Public Property DefaultTransType As String
        Get
            Return strDefaultTransType
        End Get
        Set(value As String)
            strDefaultTransType = value
        End Set
    End Property

    Public Property PromptBooking As String
        Get
            Return strPromptBooking
        End Get
        Set(value As String)
            strPromptBooking = value
        End Set
    End Property

    Public Property CustACStatus As String
        Get
            Return strCustACStatus
        End Get
        Set(value As String)
            strCustACStatus = value
        End Set
    End Property

    Public Property PromptTerms As String
        Get
            Return strPromptTerms
        End Get
        Set(value As String)
            strPromptTerms = value
        End Set
    End Property

    Public Property PromptComment As String
        Get
            Return strPromptComment
        End Get
        Set(value As String)
            strPromptComment = value
        End Set
    End Property

    ''' <summary>
    ''' Ends the archive held in ZipToWrite. Finish writes the closing directory of the zip and must
    ''' run before Close, which closes the underlying stream. Setting ZipToWrite to Nothing means
    ''' later WriteFileToZip calls fail and are logged and rethrown until a new stream is assigned. If
    ''' Finish or Close throws, the error is logged and rethrown, the remaining steps are skipped and
    ''' ZipToWrite keeps its old reference.
    ''' </summary>
    Public Sub CloseZip()
        ' If ZipToWrite is Nothing, this first call throws a NullReferenceException. The Catch
        ' logs it and rethrows it, and nothing else changes.
        Try
            ZipToWrite.Finish()
            ZipToWrite.Close()
            ZipToWrite = Nothing
        Catch ex As Exception
            ' The exception is logged and rethrown, so the caller learns that the archive did not
            ' close normally. The log line joins the message, the stack trace and
            ' FindLineNumber(ex) into one string.
            WriteLog("ClsConfiguration: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            ' Throw with no operand rethrows the same exception object and keeps its original
            ' stack trace, so the caller sees the same failure point that was logged.
            Throw
        End Try
    End Sub

    Public Property TestTiming As String
        Get
            Return strTestTiming
        End Get
        Set(value As String)
            strTestTiming = value
        End Set
    End Property

    ''' <summary>
    ''' SystemType wraps the Public field strSystemType, so assigning through either one is visible
    ''' through the other.
    ''' </summary>
    Public Property SystemType As eSytemType
        Get
            Return strSystemType
        End Get
        Set(value As eSytemType)
            strSystemType = value
        End Set
    End Property

    ''' <summary>
    ''' NotesCustomerNumber and NotesCustomerName wrap Public fields of the same names with a str
    ''' prefix, so both routes share one value.
    ''' </summary>
    Public Property NotesCustomerNumber As String
        Get
            Return strNotesCustomerNumber
        End Get
        Set(value As String)
            strNotesCustomerNumber = value
        End Set
    End Property

    Public Property NotesCustomerName As String
        Get
            Return strNotesCustomerName
        End Get
        Set(value As String)
            strNotesCustomerName = value
        End Set
    End Property

    Public Property ItemSortOrderFlag As String
        Get
            Return strItemSortOrderFlag
        End Get
        Set(value As String)
            strItemSortOrderFlag = value
        End Set
    End Property

    Public Property BSRLocationSelected As String
        Get
            Return strBSRLocationSelected
        End Get
        Set(value As String)
            strBSRLocationSelected = value
        End Set
    End Property

    Public Property BookingsLocation As String
        Get
            Return strBookingsLocation
        End Get
        Set(value As String)
            strBookingsLocation = value
        End Set
    End Property

    Public Property SplitsLocation As String
        Get
            Return strSplitsLocation
        End Get
        Set(value As String)
            strSplitsLocation = value
        End Set
    End Property

    Public Property RoutesLocation As String
        Get
            Return strRoutesLocation
        End Get
        Set(value As String)
            strRoutesLocation = value
        End Set
    End Property

    Public Property CriteriaFlag As String
        Get
            Return strCriteriaFlag
        End Get
        Set(value As String)
            strCriteriaFlag = value
        End Set
    End Property

    Public Property TicketCommentCustomer As String
        Get
            Return strTicketCommentCustomer
        End Get
        Set(value As String)
            strTicketCommentCustomer = value
        End Set
    End Property

    ''' <summary>
    ''' RouteDirect returns the Public field boolRouteDirect, which starts False.
    ''' </summary>
    Public Property RouteDirect As Boolean
        Get
            Return boolRouteDirect
        End Get
        Set(value As Boolean)
            boolRouteDirect = value
        End Set
    End Property

    Public Property RouteDirectCustomer As String
        Get
            Return strRouteDirectCustomer
        End Get
        Set(value As String)
            strRouteDirectCustomer = value
        End Set
    End Property

    ''' <summary>
    ''' LastRouteSortOrder and LastUsedSalesTax wrap Public fields, so code can set them directly
    ''' without going through these properties.
    ''' </summary>
    Public Property LastRouteSortOrder As String
        Get
            Return strLastRouteSortOrder
        End Get
        Set(value As String)
            strLastRouteSortOrder = value
        End Set
    End Property

    Public Property LastUsedSalesTax As String
        Get
            Return strLastUsedSalesTax
        End Get
        Set(value As String)
            strLastUsedSalesTax = value
        End Set
    End Property

    ''' <summary>
    ''' The value is kept as text in strBackupInterval: setting 7 stores "7" via CStr and the getter
    ''' turns it back with CInt. If the field holds text that is not a number, the getter throws
    ''' InvalidCastException. The setter accepts any integer, including zero and negatives, so
    ''' keeping to the 1 to 31 range noted on the field rests on the callers.
    ''' </summary>
    Public Property BackupInterval As Integer
        Get
            Return CInt(strBackupInterval)
        End Get
        Set(value As Integer)
            strBackupInterval = CStr(value)
        End Set
    End Property

    ''' <summary>
    ''' Before it is set, LastBackupDate returns the default Date value, earlier than any real
    ''' backup date.
    ''' </summary>
    Public Property LastBackupDate As Date
        Get
            Return dtLastBackupDate
        End Get
        Set(value As Date)
            dtLastBackupDate = value
        End Set
    End Property

    ''' <summary>
    ''' The setter stores any integer. The 3-or-5 rule noted on intRecentCustomerRange is not
    ''' enforced here, and the value is 0 until set.
    ''' </summary>
    Public Property RecentCustomerRange As Integer
        Get
            Return intRecentCustomerRange
        End Get
        Set(value As Integer)
            intRecentCustomerRange = value
        End Set
    End Property

    ''' <summary>
    ''' PrintCreditMessage wraps the Public field strPrintCreditMessage. It is separate from
    ''' CreditMessage, which uses strCreditMessage.
    ''' </summary>
    Public Property PrintCreditMessage As String
        Get
            Return strPrintCreditMessage
        End Get
        Set(value As String)
            strPrintCreditMessage = value
        End Set
    End Property

    Public Property UseOtherInvoiceType As String
        Get
            Return strUseOtherInvoiceType
        End Get
        Set(value As String)
            strUseOtherInvoiceType = value
        End Set
    End Property

    Public Property ShowLCProgress As String
        Get
            Return strShowLCProgress
        End Get
        Set(value As String)
            strShowLCProgress = value
        End Set
    End Property

    Public Property UseStatusCode As String
        Get
            Return strUseStatusCode
        End Get
        Set(value As String)
            strUseStatusCode = value
        End Set
    End Property

    Public Property LastRouteOrder As String
        Get
            Return strLastRouteOrder
        End Get
        Set(value As String)
            strLastRouteOrder = value
        End Set
    End Property

    Public Property LastTanksToInclude As String
        Get
            Return strLastTanksToInclude
        End Get
        Set(value As String)
            strLastTanksToInclude = value
        End Set
    End Property

    Public Property AutoReceive As String
        Get
            Return strAutoReceive
        End Get
        Set(value As String)
            strAutoReceive = value
        End Set
    End Property

    ''' <summary>
    ''' The VPN name, user name and password are kept as plain strings in memory and returned
    ''' exactly as assigned.
    ''' </summary>
    Public Property VPNUserPwd As String
        Get
            Return strVPNUserPwd
        End Get
        Set(value As String)
            strVPNUserPwd = value
        End Set
    End Property

    Public Property VPNUserName As String
        Get
            Return strVPNUserName
        End Get
        Set(value As String)
            strVPNUserName = value
        End Set
    End Property

    Public Property VPNName As String
        Get
            Return strVPNName
        End Get
        Set(value As String)
            strVPNName = value
        End Set
    End Property

    Public Property UseVPN As String
        Get
            Return strUseVPN
        End Get
        Set(value As String)
            strUseVPN = value
        End Set
    End Property

    Public Property UseDriveMapping As String
        Get
            Return strUseDriveMapping
        End Get
        Set(value As String)
            strUseDriveMapping = value
        End Set
    End Property

    Public Property DmUserName As String
        Get
            Return strDmUserName
        End Get
        Set(value As String)
            strDmUserName = value
        End Set
    End Property

    ''' <summary>
    ''' DmUserPwd, like the other drive-mapping values, is kept and returned as a plain string with
    ''' no transformation.
    ''' </summary>
    Public Property DmUserPwd As String
        Get
            Return strDmUserPwd
        End Get
        Set(value As String)
            strDmUserPwd = value
        End Set
    End Property

    Public Property DmDriveLetter As String
        Get
            Return strDmDriveLetter
        End Get
        Set(value As String)
            strDmDriveLetter = value
        End Set
    End Property

    Public Property DmServerIp As String
        Get
            Return strDmServerIp
        End Get
        Set(value As String)
            strDmServerIp = value
        End Set
    End Property

    Public Property DmDirectory As String
        Get
            Return strDmDirectory
        End Get
        Set(value As String)
            strDmDirectory = value
        End Set
    End Property

    ''' <summary>
    ''' The three tank filter values are stored independently, and none of them starts with a value.
    ''' </summary>
    Public Property TankFilterItem As String
        Get
            Return strTankFilterItem
        End Get
        Set(value As String)
            strTankFilterItem = value
        End Set
    End Property

    Public Property TankFilterTank As String
        Get
            Return strTankFilterTank
        End Get
        Set(value As String)
            strTankFilterTank = value
        End Set
    End Property

    Public Property TankFilterCust As String
        Get
            Return strTankFilterCust
        End Get
        Set(value As String)
            strTankFilterCust = value
        End Set
    End Property

    ''' <summary>
    ''' RouteSelected returns boolRouteSelected, which starts False.
    ''' </summary>
    Public Property RouteSelected As Boolean
        Get
            Return boolRouteSelected
        End Get
        Set(value As Boolean)
            boolRouteSelected = value
        End Set
    End Property

    Public Property PrintSalesJournalGrid As String
        Get
            Return strPrintSalesJournalGrid
        End Get
        Set(value As String)
            strPrintSalesJournalGrid = value
        End Set
    End Property

    Public Property PrintDelDocTotals As String
        Get
            Return strPrintDelDocTotals
        End Get
        Set(value As String)
            strPrintDelDocTotals = value
        End Set
    End Property

    Public Property DisplayRemittance As String
        Get
            Return strDisplayRemittance
        End Get
        Set(value As String)
            strDisplayRemittance = value
        End Set
    End Property

    Public Property VersionNumber As String
        Get
            Return strVersionNumber
        End Get
        Set(value As String)
            strVersionNumber = value
        End Set
    End Property

    ''' <summary>
    ''' The four directory properties use longer names than their fields: RemoteSendDirectory uses
    ''' strRemoteSendDir, LocalSendDirectory uses strLocalSendDir, and the receive pair follow the
    ''' same pattern. The paths are stored exactly as given, with no check that they exist.
    ''' </summary>
    Public Property RemoteSendDirectory As String
        Get
            Return strRemoteSendDir
        End Get
        Set(value As String)
            strRemoteSendDir = value
        End Set
    End Property

    Public Property LocalSendDirectory As String
        Get
            Return strLocalSendDir
        End Get
        Set(value As String)
            strLocalSendDir = value
        End Set
    End Property

    Public Property RemoteReceiveDirectory As String
        Get
            Return strRemoteRecDir
        End Get
        Set(value As String)
            strRemoteRecDir = value
        End Set
    End Property

    Public Property LocalReceiveDirectory As String
        Get
            Return strLocalRecDir
        End Get
        Set(value As String)
            strLocalRecDir = value
        End Set
    End Property

    ''' <summary>
    ''' Adds one file to the open ZipToWrite stream as a new entry. ZipToWrite must already hold an
    ''' open ZipOutputStream. If it is Nothing, or the file cannot be opened or read, the exception
    ''' is written to the log and rethrown, so the caller learns that the entry is missing.
    ''' Call CloseZip once all files are added.
    ''' </summary>
    Public Sub WriteFileToZip(ByVal fname As String, ByVal basepath As String)
        ' fs starts as Nothing so the Catch can tell whether the source file was ever opened and
        ' close it only in that case.
        Dim fs As FileStream = Nothing
        Try
            Dim buffer As Byte()
            Dim entry As ICSharpCode.SharpZipLib.Zip.ZipEntry
            ' Path.Combine joins basepath and fname. For example, "backup" and "Orders.DAT" open
            ' "backup\Orders.DAT". If fname is an absolute path, Combine returns fname alone and
            ' basepath is ignored.
            fs = File.OpenRead(Path.Combine(basepath, fname))
            ' VB array bounds are upper indexes, so Length - 1 gives exactly Length bytes: a
            ' 10-byte file yields New Byte(9), indexes 0 to 9. An empty file yields New Byte(-1),
            ' a zero-length array, and still becomes an empty entry. A file longer than
            ' Integer.MaxValue + 1 bytes makes CInt overflow; that is logged and rethrown and no
            ' entry is added.
            buffer = New Byte(CInt(fs.Length - 1)) {}
            ' The whole file is read into one buffer in memory at once, so memory use grows with
            ' the size of the file.
            fs.Read(buffer, 0, buffer.Length)
            ' The entry name comes from fname alone, lowercased, so "Orders.DAT" is stored as
            ' "orders.dat" and basepath does not appear in the archive.
            entry = New ICSharpCode.SharpZipLib.Zip.ZipEntry(fname.ToLower())
            ' The entry is stamped with the local time at which it is added, not with the source
            ' file's own modification time.
            entry.DateTime = Now
            ' The size is set from the source length before PutNextEntry, so the entry header
            ' written by that call already carries the file's size.
            entry.Size = fs.Length
            ' The source file is closed before anything is written to the zip, so it is released
            ' even if the writes that follow throw.
            fs.Close()
            ' PutNextEntry begins a new entry in the archive, and the Write that follows goes into
            ' that entry. Swapping these two calls would send the data to the wrong place or fail.
            ZipToWrite.PutNextEntry(entry)
            ZipToWrite.Write(buffer, 0, buffer.Length)
        Catch ex As Exception
            ' As in CloseZip, a failure here is logged and rethrown; the source file is closed
            ' first.
            If fs IsNot Nothing Then fs.Close()
            WriteLog("ClsConfiguration: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Wraps strPyroTransPassword as plain text.
    ''' </summary>
    Public Property PyroTransPassword As String
        Get
            Return strPyroTransPassword
        End Get
        Set(value As String)
            strPyroTransPassword = value
        End Set
    End Property

    Public Property PyroTransConnection As String
        Get
            Return strPyroTransConnection
        End Get
        Set(value As String)
            strPyroTransConnection = value
        End Set
    End Property

    ''' <summary>
    ''' The two meter values are stored as text and are independent of each other.
    ''' </summary>
    Public Property Meter2LastUsed As String
        Get
            Return strMeter2LastUsed
        End Get
        Set(value As String)
            strMeter2LastUsed = value
        End Set
    End Property

    Public Property Meter1LastUsed As String
        Get
            Return strMeter1LastUsed
        End Get
        Set(value As String)
            strMeter1LastUsed = value
        End Set
    End Property

    Public Property CoopNameInExUsed As String
        Get
            Return strCoopNameInExUsed
        End Get
        Set(value As String)
            strCoopNameInExUsed = value
        End Set
    End Property

    ''' <summary>
    ''' InspectionDone keeps the value as text, as noted on strInspectionDone, and does not check
    ''' it.
    ''' </summary>
    Public Property InspectionDone As String
        Get
            Return strInspectionDone
        End Get
        Set(value As String)
            strInspectionDone = value
        End Set
    End Property

    Public Property UseTickNumForRec As String
        Get
            Return strUseTickNumForRec
        End Get
        Set(value As String)
            strUseTickNumForRec = value
        End Set
    End Property

    ''' <summary>
    ''' The property takes and returns Object, but the value is kept as a String. A caller that
    ''' assigns a number gets text back, not the number.
    ''' </summary>
    Public Property SalesTaxStateUsed As Object
        Get
            Return strSalesTaxStateUsed
        End Get
        Set(value As Object)
            ' CStr converts the incoming value, so assigning 12 stores "12", and reading back
            ' returns that String. A value that CStr cannot convert throws InvalidCastException,
            ' and the field keeps its old value.
            strSalesTaxStateUsed = CStr(value)
        End Set
    End Property
End Class
