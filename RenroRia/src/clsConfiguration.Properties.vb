' Holds clsConfiguration's run-time settings and the values handed between parts of the program as
' public read/write properties. Each property is a direct get/set over its own private field, with
' no validation, conversion or side effect. One part of the program sets a value and another reads
' it later through the same instance, and nothing here notifies anyone when a value changes. Most
' flags are typed String, and a few are Object, Boolean, Integer, Date or SqlClient and DataSet
' objects. Option Strict Off lets the Object-typed properties be assigned and read without
' explicit casts, and SetDataComponents runs four data setup routines in a fixed order.
Option Strict Off
Option Explicit On

Imports System.Data.SqlClient

Partial Public Class clsConfiguration
    Inherits clsDAL


#Region " Private Storage" '***********************************************************************

#End Region
    '**************** General Variables ****************
    '**************** Form Variables for FrmARCustomerChange ****************
    ' In MAIN I originally created variables for use on frmARCustomerChange.
    ' After opening the form, I decided to create a configuration property
    ' that I could assign the Customer codes when necessary. This worked
    ' well but I immediately had to create the financial property further on
    ' in order to carry it's value through the Read so it could be used
    ' on the frmAROrders form. I added the change boolean so that I don't
    ' reload AR data when the form opens. When I do need to update the ARTotals
    ' on the main form, just set the changed to True and call the subroutine.
    ' Removed the changed routine in favor of just calling the form 8/3/07
    ' An additional note was suggested that stated that you could actually
    ' return a private storage variable without having created a property
    ' to get it. This was surprising but did fall in line with certain other
    ' useful features of VB.NET, but the WebService I coded today does work
    ' using Shared variables. The reason being that the same class
    ' will be created when reused, so variables need to static within those
    ' instances of the class. I've referred to these as Class Level variables.
    ' So you have Form Level & Class Level variables. Class level = Shared
    ' Very cool to know they work that way.
#Region " Properties" '****************************************************************************

    ''' <summary>
    ''' Like every property here, the getter returns the field as stored and the setter overwrites
    ''' it with no trimming, case folding or check. Callers comparing flag text must match the exact
    ''' stored form, including case and spaces.
    ''' </summary>
    Public Property StateInExOnly() As String
        Get
            Return strStateInExOnly
        End Get
        Set(ByVal value As String)
            strStateInExOnly = value
        End Set
    End Property

    ''' <summary>
    ''' StateInEx and StateInExOnly have separate fields, so setting one leaves the other unchanged
    ''' and the two can disagree.
    ''' </summary>
    Public Property StateInEx() As String
        Get
            Return strStateInEx
        End Get
        Set(ByVal value As String)
            strStateInEx = value
        End Set
    End Property

    ''' <summary>
    ''' CoopNameInEx is separate from prptCoopName further down. They use different fields, so a
    ''' value written to one is never seen through the other.
    ''' </summary>
    Public Property CoopNameInEx() As String
        Get
            Return strCoopNameInEx
        End Get
        Set(ByVal value As String)
            strCoopNameInEx = value
        End Set
    End Property

    ''' <summary>
    ''' A flag-like setting held as String rather than Boolean, so empty text and any unexpected
    ''' text are stored as given. No default is applied here, and each reader decides what such
    ''' values mean.
    ''' </summary>
    Public Property GaugeBulk() As String
        Get
            Return strGaugeBulk
        End Get
        Set(ByVal value As String)
            strGaugeBulk = value
        End Set
    End Property

    ''' <summary>
    ''' Stored as text with no allowed-value list, so a misspelled value is kept and only matters
    ''' where a reader tests it.
    ''' </summary>
    Public Property EnableAutoSplitLCMid() As String
        Get
            Return strEnableAutoSplitLCMid
        End Get
        Set(ByVal value As String)
            strEnableAutoSplitLCMid = value
        End Set
    End Property

    ''' <summary>
    ''' Time values are kept as text, so no parsing happens on set. A malformed time is stored and
    ''' only fails where a reader converts it. Nothing here checks that StartTime comes before
    ''' FinishTime.
    ''' </summary>
    Public Property FinishTime() As String
        Get
            Return strFinishTime
        End Get
        Set(ByVal value As String)
            strFinishTime = value
        End Set
    End Property

    Public Property StartTime() As String
        Get
            Return strStartTime
        End Get
        Set(ByVal value As String)
            strStartTime = value
        End Set
    End Property

    ''' <summary>
    ''' Typed As Object, so the compiler accepts any value from callers. Under Option Strict Off,
    ''' any conversion to the field's type is deferred to run time, so a value that cannot convert
    ''' fails at the assignment while running, not when compiling.
    ''' </summary>
    Public Property CurrentDate() As Object
        Get
            Return strCurrentDate
        End Get
        Set(ByVal value As Object)
            strCurrentDate = value
        End Set
    End Property

    ''' <summary>
    ''' Object-typed like CurrentDate. Readers get an Object back and can use it late-bound, so a
    ''' wrong runtime type shows up only when the value is used.
    ''' </summary>
    Public Property PrintExtendedPrice() As Object
        Get
            Return strPrintExtendedPrice
        End Get
        Set(ByVal value As Object)
            strPrintExtendedPrice = value
        End Set
    End Property

    ''' <summary>
    ''' The name reads as a two-way choice, but the value is free text. Nothing here limits it to
    ''' two values, so readers must decide how to treat anything else.
    ''' </summary>
    Public Property ShowAllOrPosted() As String
        Get
            Return strShowAllOrPosted
        End Get
        Set(ByVal value As String)
            strShowAllOrPosted = value
        End Set
    End Property

    ''' <summary>
    ''' Named as a limit but stored as String, so any numeric comparison needs a conversion by the
    ''' reader. Empty or non-numeric text passes through here unchanged.
    ''' </summary>
    Public Property GreaterLessLimit() As String
        Get
            Return strGreaterLessLimit
        End Get
        Set(ByVal value As String)
            strGreaterLessLimit = value
        End Set
    End Property

    ''' <summary>
    ''' Also a limit kept as text. It has no link to GreaterLessLimit, so the two are set and read
    ''' independently.
    ''' </summary>
    Public Property CustNumLimit() As String
        Get
            Return strCustNumLimit
        End Get
        Set(ByVal value As String)
            strCustNumLimit = value
        End Set
    End Property

    ''' <summary>
    ''' Independent of the numbered PriceLevel1 to PriceLevel6 properties further down. Setting it
    ''' neither fills nor clears them.
    ''' </summary>
    Public Property PriceLevelsForCust() As String
        Get
            Return strPriceLevelsForCust
        End Get
        Set(ByVal value As String)
            strPriceLevelsForCust = value
        End Set
    End Property

    ''' <summary>
    ''' Separate from TermsOnChargeTicket and AllowTermsOnCashInvoice further down. Each
    ''' terms-related flag has its own field, and none is derived from another.
    ''' </summary>
    Public Property PrintTermsOnInvoice() As String
        Get
            Return strPrintTermsOnInvoice
        End Get
        Set(ByVal value As String)
            strPrintTermsOnInvoice = value
        End Set
    End Property

    ''' <summary>
    ''' First of twelve numbered slots, declared from LPItem12 down to LPItem1, each with its own
    ''' field. There is no indexer or array, so code that handles all twelve must name each
    ''' property, and a new slot needs its own field and property.
    ''' </summary>
    Public Property LPItem12() As String
        Get
            Return strLPItem12
        End Get
        Set(ByVal value As String)
            strLPItem12 = value
        End Set
    End Property

    Public Property LPItem11() As String
        Get
            Return strLPItem11
        End Get
        Set(ByVal value As String)
            strLPItem11 = value
        End Set
    End Property

    Public Property LPItem10() As String
        Get
            Return strLPItem10
        End Get
        Set(ByVal value As String)
            strLPItem10 = value
        End Set
    End Property

    Public Property LPItem9() As String
        Get
            Return strLPItem9
        End Get
        Set(ByVal value As String)
            strLPItem9 = value
        End Set
    End Property

    Public Property LPItem8() As String
        Get
            Return strLPItem8
        End Get
        Set(ByVal value As String)
            strLPItem8 = value
        End Set
    End Property

    Public Property LPItem7() As String
        Get
            Return strLPItem7
        End Get
        Set(ByVal value As String)
            strLPItem7 = value
        End Set
    End Property

    Public Property LPItem6() As String
        Get
            Return strLPItem6
        End Get
        Set(ByVal value As String)
            strLPItem6 = value
        End Set
    End Property

    Public Property LPItem5() As String
        Get
            Return strLPItem5
        End Get
        Set(ByVal value As String)
            strLPItem5 = value
        End Set
    End Property

    Public Property LPItem4() As String
        Get
            Return strLPItem4
        End Get
        Set(ByVal value As String)
            strLPItem4 = value
        End Set
    End Property

    Public Property LPItem3() As String
        Get
            Return strLPItem3
        End Get
        Set(ByVal value As String)
            strLPItem3 = value
        End Set
    End Property

    Public Property LPItem2() As String
        Get
            Return strLPItem2
        End Get
        Set(ByVal value As String)
            strLPItem2 = value
        End Set
    End Property

    ''' <summary>
    ''' The slot number exists only in the name. LPItem1 has no tie to LPItem2, and nothing here
    ''' prevents the same text in several slots.
    ''' </summary>
    Public Property LPItem1() As String
        Get
            Return strLPItem1
        End Get
        Set(ByVal value As String)
            strLPItem1 = value
        End Set
    End Property

    ''' <summary>
    ''' Selector held as text and passed through without interpretation.
    ''' </summary>
    Public Property TransOrLineFlush() As String
        Get
            Return strTransOrLineFlush
        End Get
        Set(ByVal value As String)
            strTransOrLineFlush = value
        End Set
    End Property

    ''' <summary>
    ''' Object-typed, so what callers store may be text, a Boolean or anything else. Readers must
    ''' convert it, and under Option Strict Off that happens implicitly at run time.
    ''' </summary>
    Public Property ApplyTermsDiscNonFuel() As Object
        Get
            Return strApplyTermsDiscNonFuel
        End Get
        Set(ByVal value As Object)
            strApplyTermsDiscNonFuel = value
        End Set
    End Property

    ''' <summary>
    ''' This String flag has its own field. PrintDiscountDetails further down is a second,
    ''' Object-typed property over a different field, so the two can hold different values.
    ''' </summary>
    Public Property PrintDiscDetails() As String
        Get
            Return strPrintDiscDetails
        End Get
        Set(ByVal value As String)
            strPrintDiscDetails = value
        End Set
    End Property

    ''' <summary>
    ''' Twelve numbered slots, declared down to SpecialPetroItem1, in the same pattern as the LPItem
    ''' slots. They are independent of StandardLPItem and of the LPItem slots.
    ''' </summary>
    Public Property SpecialPetroItem12() As String
        Get
            Return strSpecialPetroItem12
        End Get
        Set(ByVal value As String)
            strSpecialPetroItem12 = value
        End Set
    End Property

    Public Property SpecialPetroItem11() As String
        Get
            Return strSpecialPetroItem11
        End Get
        Set(ByVal value As String)
            strSpecialPetroItem11 = value
        End Set
    End Property

    Public Property SpecialPetroItem10() As String
        Get
            Return strSpecialPetroItem10
        End Get
        Set(ByVal value As String)
            strSpecialPetroItem10 = value
        End Set
    End Property

    Public Property SpecialPetroItem9() As String
        Get
            Return strSpecialPetroItem9
        End Get
        Set(ByVal value As String)
            strSpecialPetroItem9 = value
        End Set
    End Property

    Public Property SpecialPetroItem8() As String
        Get
            Return strSpecialPetroItem8
        End Get
        Set(ByVal value As String)
            strSpecialPetroItem8 = value
        End Set
    End Property

    Public Property SpecialPetroItem7() As String
        Get
            Return strSpecialPetroItem7
        End Get
        Set(ByVal value As String)
            strSpecialPetroItem7 = value
        End Set
    End Property

    Public Property SpecialPetroItem6() As String
        Get
            Return strSpecialPetroItem6
        End Get
        Set(ByVal value As String)
            strSpecialPetroItem6 = value
        End Set
    End Property

    Public Property SpecialPetroItem5() As String
        Get
            Return strSpecialPetroItem5
        End Get
        Set(ByVal value As String)
            strSpecialPetroItem5 = value
        End Set
    End Property

    Public Property SpecialPetroItem4() As String
        Get
            Return strSpecialPetroItem4
        End Get
        Set(ByVal value As String)
            strSpecialPetroItem4 = value
        End Set
    End Property

    Public Property SpecialPetroItem3() As String
        Get
            Return strSpecialPetroItem3
        End Get
        Set(ByVal value As String)
            strSpecialPetroItem3 = value
        End Set
    End Property

    Public Property SpecialPetroItem2() As String
        Get
            Return strSpecialPetroItem2
        End Get
        Set(ByVal value As String)
            strSpecialPetroItem2 = value
        End Set
    End Property

    Public Property SpecialPetroItem1() As String
        Get
            Return strSpecialPetroItem1
        End Get
        Set(ByVal value As String)
            strSpecialPetroItem1 = value
        End Set
    End Property

    ''' <summary>
    ''' SpecialPetroItems is one separate string. It is not built from the twelve numbered slots
    ''' above, and they are not filled from it here.
    ''' </summary>
    Public Property SpecialPetroItems() As String
        Get
            Return strSpecialPetroItems
        End Get
        Set(ByVal value As String)
            strSpecialPetroItems = value
        End Set
    End Property

    ''' <summary>
    ''' Object-typed like the other print and display switches nearby, so its meaning as on or off
    ''' depends on how readers convert it.
    ''' </summary>
    Public Property TurnOffCustSignature() As Object
        Get
            Return strTurnOffCustSignature
        End Get
        Set(ByVal value As Object)
            strTurnOffCustSignature = value
        End Set
    End Property

    ''' <summary>
    ''' Object-typed, while RequirePrcntFull and ARSystemPercentFull are String. Each has its own
    ''' field, and none is derived from another.
    ''' </summary>
    Public Property PrintPrcntFullOnInvoice() As Object
        Get
            Return strPrintPrcntFullOnInvoice
        End Get
        Set(ByVal value As Object)
            strPrintPrcntFullOnInvoice = value
        End Set
    End Property

    ''' <summary>
    ''' Five numbered fuel slots, declared from FuelItemID5 down to FuelItemID1. HighestFuelItem and
    ''' LowestFuelID further down are stored separately, so nothing recomputes them when these slots
    ''' change.
    ''' </summary>
    Public Property FuelItemID5() As String
        Get
            Return strFuelItemID5
        End Get
        Set(ByVal value As String)
            strFuelItemID5 = value
        End Set
    End Property

    Public Property FuelItemID4() As String
        Get
            Return strFuelItemID4
        End Get
        Set(ByVal value As String)
            strFuelItemID4 = value
        End Set
    End Property

    Public Property FuelItemID3() As String
        Get
            Return strFuelItemID3
        End Get
        Set(ByVal value As String)
            strFuelItemID3 = value
        End Set
    End Property

    Public Property FuelItemID2() As String
        Get
            Return strFuelItemID2
        End Get
        Set(ByVal value As String)
            strFuelItemID2 = value
        End Set
    End Property

    Public Property FuelItemID1() As String
        Get
            Return strFuelItemID1
        End Get
        Set(ByVal value As String)
            strFuelItemID1 = value
        End Set
    End Property

    ''' <summary>
    ''' Day bounds are kept as text with no parsing. Nothing checks that BeginDay comes before
    ''' EndDay or that either is a valid day.
    ''' </summary>
    Public Property EndDay() As String
        Get
            Return strEndDay
        End Get
        Set(ByVal value As String)
            strEndDay = value
        End Set
    End Property

    Public Property BeginDay() As String
        Get
            Return strBeginDay
        End Get
        Set(ByVal value As String)
            strBeginDay = value
        End Set
    End Property

    ''' <summary>
    ''' Text flag, so readers must agree on the stored form, for example the same case.
    ''' </summary>
    Public Property OkToBill() As String
        Get
            Return strOkToBill
        End Get
        Set(ByVal value As String)
            strOkToBill = value
        End Set
    End Property

    ''' <summary>
    ''' Terms code held as text, separate from PrepaidTermsCode further down.
    ''' </summary>
    Public Property BudgetTerms() As String
        Get
            Return strBudgetTerms
        End Get
        Set(ByVal value As String)
            strBudgetTerms = value
        End Set
    End Property

    ''' <summary>
    ''' ChargeNew and ChargeCash are independent text settings. Setting one has no effect on the
    ''' other.
    ''' </summary>
    Public Property ChargeNew() As String
        Get
            Return strChargeNew
        End Get
        Set(ByVal value As String)
            strChargeNew = value
        End Set
    End Property

    Public Property ChargeCash() As String
        Get
            Return strChargeCash
        End Get
        Set(ByVal value As String)
            strChargeCash = value
        End Set
    End Property

    ''' <summary>
    ''' OverSTax and OverFTax are separate fields, so a reader needing both must read both.
    ''' </summary>
    Public Property OverSTax() As String
        Get
            Return strOverSTax
        End Get
        Set(ByVal value As String)
            strOverSTax = value
        End Set
    End Property

    Public Property OverFTax() As String
        Get
            Return strOverFTax
        End Get
        Set(ByVal value As String)
            strOverFTax = value
        End Set
    End Property

    Public Property RequirePrcntFull() As String
        Get
            Return strRequirePrcntFull
        End Get
        Set(ByVal value As String)
            strRequirePrcntFull = value
        End Set
    End Property

    ''' <summary>
    ''' Stored as text, so leading zeros and separators survive exactly as set.
    ''' </summary>
    Public Property ILSETNumber() As String
        Get
            Return strILSETNumber
        End Get
        Set(ByVal value As String)
            strILSETNumber = value
        End Set
    End Property

    ''' <summary>
    ''' The search mode is free text, so a value readers do not recognise is still accepted here.
    ''' </summary>
    Public Property CustomerSearchType() As String
        Get
            Return strCustomerSearchType
        End Get
        Set(ByVal value As String)
            strCustomerSearchType = value
        End Set
    End Property

    ''' <summary>
    ''' Integer with no bounds check. Zero or negative counts are stored as given, so readers that
    ''' size arrays or loop by this count must handle them.
    ''' </summary>
    Public Property NumberOfMeters() As Integer
        Get
            Return intNumberOfMeters
        End Get
        Set(ByVal value As Integer)
            intNumberOfMeters = value
        End Set
    End Property

    ''' <summary>
    ''' An Integer code. The meaning of each number is not defined here, and any Integer is
    ''' accepted.
    ''' </summary>
    Public Property MeterType() As Integer
        Get
            Return intMeterType
        End Get
        Set(ByVal value As Integer)
            intMeterType = value
        End Set
    End Property

    ''' <summary>
    ''' Text identifier with no format or existence check.
    ''' </summary>
    Public Property TruckID() As String
        Get
            Return strTruckID
        End Get
        Set(ByVal value As String)
            strTruckID = value
        End Set
    End Property

    ''' <summary>
    ''' Plain Boolean with no event or reset. It keeps its last value until someone assigns it
    ''' again.
    ''' </summary>
    Public Property ClearSelected() As Boolean
        Get
            Return boolClearSelected
        End Get
        Set(ByVal value As Boolean)
            boolClearSelected = value
        End Set
    End Property

    ''' <summary>
    ''' Object-typed counterpart to the String PrintDiscDetails, over a different field. Writers and
    ''' readers must use the same one of the two.
    ''' </summary>
    Public Property PrintDiscountDetails() As Object
        Get
            Return strPrintDiscountDetails
        End Get
        Set(ByVal value As Object)
            strPrintDiscountDetails = value
        End Set
    End Property

    ''' <summary>
    ''' Selector held as text, like the other "Or" properties.
    ''' </summary>
    Public Property StandardInvOrCalc() As String
        Get
            Return strStandardInvOrCalc
        End Get
        Set(ByVal value As String)
            strStandardInvOrCalc = value
        End Set
    End Property

    ''' <summary>
    ''' Callers must use this exact spelling. ConsolodateAllOrDrivers and ConsolodationSwitch share
    ''' it but hold separate values.
    ''' </summary>
    Public Property ConsolodationConversion() As String
        Get
            Return strConsolodationConversion
        End Get
        Set(ByVal value As String)
            strConsolodationConversion = value
        End Set
    End Property

    Public Property PagedView() As Boolean
        Get
            Return boolPagedView
        End Get
        Set(ByVal value As Boolean)
            boolPagedView = value
        End Set
    End Property

    ''' <summary>
    ''' ReUseTicketID and the Boolean ReUseTicket below are separate. Setting ReUseTicket to False
    ''' does not clear this ID, so an old ID stays readable until overwritten.
    ''' </summary>
    Public Property ReUseTicketID() As String
        Get
            Return strReUseTicketID
        End Get
        Set(ByVal value As String)
            strReUseTicketID = value
        End Set
    End Property

    Public Property ReUseTicket() As Boolean
        Get
            Return boolReUseTicket
        End Get
        Set(ByVal value As Boolean)
            boolReUseTicket = value
        End Set
    End Property

    ''' <summary>
    ''' Boolean switch stored directly, with no effect beyond the assignment.
    ''' </summary>
    Public Property DirectAccess() As Boolean
        Get
            Return boolDirectAccess
        End Get
        Set(ByVal value As Boolean)
            boolDirectAccess = value
        End Set
    End Property

    ''' <summary>
    ''' Paired in name with TicketCommentType further down, but each has its own field, and setting
    ''' one does not reset the other.
    ''' </summary>
    Public Property TicketCommentNumber() As String
        Get
            Return strTicketCommentNumber
        End Get
        Set(ByVal value As String)
            strTicketCommentNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Independent of DefaultBulkPlantLocation. This flag does not read or set the location.
    ''' </summary>
    Public Property UseDriverDefaultBulkPlant() As String
        Get
            Return strUseDriverDefaultBulkPlant
        End Get
        Set(ByVal value As String)
            strUseDriverDefaultBulkPlant = value
        End Set
    End Property

    ''' <summary>
    ''' Ledger codes are kept as text, so no lookup or format check happens when they are set.
    ''' DiscAllowedLedgerCode, PayOnAcctLedgerCode and CashDiscountGLCode are all independent.
    ''' </summary>
    Public Property DiscAllowedLedgerCode() As String
        Get
            Return strDiscAllowedLedgerCode
        End Get
        Set(ByVal value As String)
            strDiscAllowedLedgerCode = value
        End Set
    End Property

    Public Property PayOnAcctLedgerCode() As String
        Get
            Return strPayOnAcctLedgerCode
        End Get
        Set(ByVal value As String)
            strPayOnAcctLedgerCode = value
        End Set
    End Property

    ''' <summary>
    ''' Document identifiers such as ReceiptID, TransferID, InvoiceID, DeliveryDocID and
    ''' BillOfLadingID are each stored as their own text. Setting one does not clear the others.
    ''' </summary>
    Public Property ReceiptID() As String
        Get
            Return strReceiptID
        End Get
        Set(ByVal value As String)
            strReceiptID = value
        End Set
    End Property

    ''' <summary>
    ''' Selector held as text, separate from TransferID.
    ''' </summary>
    Public Property TransferOrLFPA() As String
        Get
            Return strTransferOrLFPA
        End Get
        Set(ByVal value As String)
            strTransferOrLFPA = value
        End Set
    End Property

    Public Property TransferID() As String
        Get
            Return strTransferID
        End Get
        Set(ByVal value As String)
            strTransferID = value
        End Set
    End Property

    ''' <summary>
    ''' Holds a form name as text. Nothing here checks that a form with that name exists.
    ''' </summary>
    Public Property MenuFormName() As String
        Get
            Return strMenuFormName
        End Get
        Set(ByVal value As String)
            strMenuFormName = value
        End Set
    End Property

    ''' <summary>
    ''' Separate from prptCoopName, so this setting only holds its own text.
    ''' </summary>
    Public Property PrintCoopName() As String
        Get
            Return strPrintCoopName
        End Get
        Set(ByVal value As String)
            strPrintCoopName = value
        End Set
    End Property

    ''' <summary>
    ''' TrackStTaxByMinor, MinorCode and UseMinor are three unlinked fields. The code does not make
    ''' MinorCode depend on UseMinor.
    ''' </summary>
    Public Property TrackStTaxByMinor() As String
        Get
            Return strTrackStTaxByMinor
        End Get
        Set(ByVal value As String)
            strTrackStTaxByMinor = value
        End Set
    End Property

    ''' <summary>
    ''' Six numbered price slots, declared in ascending order unlike the item slots above. Each is
    ''' an independent string, with no numeric or ordering check between levels.
    ''' </summary>
    Public Property PriceLevel1() As String
        Get
            Return strPriceLevel1
        End Get
        Set(ByVal value As String)
            strPriceLevel1 = value
        End Set
    End Property

    Public Property PriceLevel2() As String
        Get
            Return strPriceLevel2
        End Get
        Set(ByVal value As String)
            strPriceLevel2 = value
        End Set
    End Property

    Public Property PriceLevel3() As String
        Get
            Return strPriceLevel3
        End Get
        Set(ByVal value As String)
            strPriceLevel3 = value
        End Set
    End Property

    Public Property PriceLevel4() As String
        Get
            Return strPriceLevel4
        End Get
        Set(ByVal value As String)
            strPriceLevel4 = value
        End Set
    End Property

    Public Property PriceLevel5() As String
        Get
            Return strPriceLevel5
        End Get
        Set(ByVal value As String)
            strPriceLevel5 = value
        End Set
    End Property

    Public Property PriceLevel6() As String
        Get
            Return strPriceLevel6
        End Get
        Set(ByVal value As String)
            strPriceLevel6 = value
        End Set
    End Property

    Public Property DefaultBulkPlantLocation() As String
        Get
            Return strDefaultBulkPlantLocation
        End Get
        Set(ByVal value As String)
            strDefaultBulkPlantLocation = value
        End Set
    End Property

    ''' <summary>
    ''' Text flag passed through unchanged.
    ''' </summary>
    Public Property UseDegreeDays() As String
        Get
            Return strUseDegreeDays
        End Get
        Set(ByVal value As String)
            strUseDegreeDays = value
        End Set
    End Property

    Public Property CashDiscountGLCode() As String
        Get
            Return strCashDiscountGLCode
        End Get
        Set(ByVal value As String)
            strCashDiscountGLCode = value
        End Set
    End Property

    ''' <summary>
    ''' ComputeCashDiscount does not compute anything. The setter only stores the text, and any
    ''' calculation belongs to readers.
    ''' </summary>
    Public Property ComputeCashDiscount() As String
        Get
            Return strComputeCashDiscount
        End Get
        Set(ByVal value As String)
            strComputeCashDiscount = value
        End Set
    End Property

    Public Property MinorCode() As String
        Get
            Return strMinorCode
        End Get
        Set(ByVal value As String)
            strMinorCode = value
        End Set
    End Property

    Public Property UseMinor() As String
        Get
            Return strUseMinor
        End Get
        Set(ByVal value As String)
            strUseMinor = value
        End Set
    End Property

    ''' <summary>
    ''' Separate from ARSystemPercentFull and RequirePrcntFull, each with its own field.
    ''' </summary>
    Public Property UsePercentLiquidFuelAlso() As String
        Get
            Return strUsePercentLiquidFuelAlso
        End Get
        Set(ByVal value As String)
            strUsePercentLiquidFuelAlso = value
        End Set
    End Property

    ''' <summary>
    ''' Single string, separate from LPItem1 to LPItem12. Nothing here checks that it matches one of
    ''' those slots.
    ''' </summary>
    Public Property StandardLPItem() As String
        Get
            Return strStandardLPItem
        End Get
        Set(ByVal value As String)
            strStandardLPItem = value
        End Set
    End Property

    ''' <summary>
    ''' Selector held as text and passed through without being interpreted.
    ''' </summary>
    Public Property CreditLimitOr6190Balance() As String
        Get
            Return strCreditLimitOr6190Balance
        End Get
        Set(ByVal value As String)
            strCreditLimitOr6190Balance = value
        End Set
    End Property

    ''' <summary>
    ''' DriverConsNumAsBookNum and ConsolodateAllOrDrivers are independent text settings.
    ''' </summary>
    Public Property DriverConsNumAsBookNum() As String
        Get
            Return strDriverConsNumAsBookNum
        End Get
        Set(ByVal value As String)
            strDriverConsNumAsBookNum = value
        End Set
    End Property

    Public Property ConsolodateAllOrDrivers() As String
        Get
            Return strConsolodateAllOrDrivers
        End Get
        Set(ByVal value As String)
            strConsolodateAllOrDrivers = value
        End Set
    End Property

    Public Property ARSystemPercentFull() As String
        Get
            Return strARSystemPercentFull
        End Get
        Set(ByVal value As String)
            strARSystemPercentFull = value
        End Set
    End Property

    ''' <summary>
    ''' State held as text, so no format or length check is made.
    ''' </summary>
    Public Property SalesTaxState() As String
        Get
            Return strSalesTaxState
        End Get
        Set(ByVal value As String)
            strSalesTaxState = value
        End Set
    End Property

    ''' <summary>
    ''' BulkPlantForceCash and ForceCreationOfCash are separate fields, so a reader must check
    ''' whichever one the writer set.
    ''' </summary>
    Public Property BulkPlantForceCash() As String
        Get
            Return strBulkPlantForceCash
        End Get
        Set(ByVal value As String)
            strBulkPlantForceCash = value
        End Set
    End Property

    ''' <summary>
    ''' The public name is AllowMulitpleDrivers, while its field is strAllowMultipleDrivers. Callers
    ''' must use the property's spelling.
    ''' </summary>
    Public Property AllowMulitpleDrivers() As String
        Get
            Return strAllowMultipleDrivers
        End Get
        Set(ByVal value As String)
            strAllowMultipleDrivers = value
        End Set
    End Property

    Public Property ShowTanksOnInvoice() As String
        Get
            Return strShowTanksOnInvoice
        End Get
        Set(ByVal value As String)
            strShowTanksOnInvoice = value
        End Set
    End Property

    ''' <summary>
    ''' Text switch stored as given, with no effect at the moment of assignment.
    ''' </summary>
    Public Property ComlinkInterface() As String
        Get
            Return strComlinkInterface
        End Get
        Set(ByVal value As String)
            strComlinkInterface = value
        End Set
    End Property

    ''' <summary>
    ''' PremiumGasItem and UnleadedGasoholItem are item identifiers held as text, independent of the
    ''' numbered fuel slots.
    ''' </summary>
    Public Property PremiumGasItem() As String
        Get
            Return strPremiumGasItem
        End Get
        Set(ByVal value As String)
            strPremiumGasItem = value
        End Set
    End Property

    Public Property UnleadedGasoholItem() As String
        Get
            Return strUnleadedGasoholItem
        End Get
        Set(ByVal value As String)
            strUnleadedGasoholItem = value
        End Set
    End Property

    ''' <summary>
    ''' Selector held as text, like the other "Or" properties.
    ''' </summary>
    Public Property UseItemOrGL() As String
        Get
            Return strUseItemOrGL
        End Get
        Set(ByVal value As String)
            strUseItemOrGL = value
        End Set
    End Property

    ''' <summary>
    ''' DummyDeliveryDocument and PriceDeliveryDocument are independent text settings, separate from
    ''' DeliveryDocID.
    ''' </summary>
    Public Property DummyDeliveryDocument() As String
        Get
            Return strDummyDeliveryDocument
        End Get
        Set(ByVal value As String)
            strDummyDeliveryDocument = value
        End Set
    End Property

    Public Property PrepaidTermsCode() As String
        Get
            Return strPrepaidTermsCode
        End Get
        Set(ByVal value As String)
            strPrepaidTermsCode = value
        End Set
    End Property

    ''' <summary>
    ''' The amount is held as String, so no rounding or numeric parse happens here. An empty or
    ''' non-numeric value is kept as is.
    ''' </summary>
    Public Property AmountUsePrepaid() As String
        Get
            Return strAmountUsePrepaid
        End Get
        Set(ByVal value As String)
            strAmountUsePrepaid = value
        End Set
    End Property

    ''' <summary>
    ''' Date bounds are stored as text. Nothing checks that BeginDateForUse comes before
    ''' EndDateForUse or that either parses as a date.
    ''' </summary>
    Public Property EndDateForUse() As String
        Get
            Return strEndDateForUse
        End Get
        Set(ByVal value As String)
            strEndDateForUse = value
        End Set
    End Property

    Public Property BeginDateForUse() As String
        Get
            Return strBeginDateForUse
        End Get
        Set(ByVal value As String)
            strBeginDateForUse = value
        End Set
    End Property

    ''' <summary>
    ''' Text switch independent of PrepaidTermsCode, AmountUsePrepaid and the date bounds above.
    ''' </summary>
    Public Property EnablePrepaidLineItem() As String
        Get
            Return strEnablePrepaidLineItem
        End Get
        Set(ByVal value As String)
            strEnablePrepaidLineItem = value
        End Set
    End Property

    ''' <summary>
    ''' Stored value only, not calculated from FuelItemID1 to FuelItemID5.
    ''' </summary>
    Public Property HighestFuelItem() As String
        Get
            Return strHighestFuelItem
        End Get
        Set(ByVal value As String)
            strHighestFuelItem = value
        End Set
    End Property

    Public Property ListFavoriteItems() As String
        Get
            Return strListFavoriteItems
        End Get
        Set(ByVal value As String)
            strListFavoriteItems = value
        End Set
    End Property

    ''' <summary>
    ''' Shares the Consolodation spelling with ConsolodationConversion but holds its own value.
    ''' </summary>
    Public Property ConsolodationSwitch() As String
        Get
            Return strConsolodationSwitch
        End Get
        Set(ByVal value As String)
            strConsolodationSwitch = value
        End Set
    End Property

    Public Property TermsOnChargeTicket() As String
        Get
            Return strTermsOnChargeTicket
        End Get
        Set(ByVal value As String)
            strTermsOnChargeTicket = value
        End Set
    End Property

    ''' <summary>
    ''' Text switch passed through unchanged.
    ''' </summary>
    Public Property ShowSummitCommentLine() As String
        Get
            Return strShowSummitCommentLine
        End Get
        Set(ByVal value As String)
            strShowSummitCommentLine = value
        End Set
    End Property

    Public Property PriceDeliveryDocument() As String
        Get
            Return strPriceDeliveryDocument
        End Get
        Set(ByVal value As String)
            strPriceDeliveryDocument = value
        End Set
    End Property

    Public Property ForceCreationOfCash() As String
        Get
            Return strForceCreationOfCash
        End Get
        Set(ByVal value As String)
            strForceCreationOfCash = value
        End Set
    End Property

    ''' <summary>
    ''' Separate from PrintTermsOnInvoice and TermsOnChargeTicket, each with its own field.
    ''' </summary>
    Public Property AllowTermsOnCashInvoice() As String
        Get
            Return strAllowTermsOnCashInvoice
        End Get
        Set(ByVal value As String)
            strAllowTermsOnCashInvoice = value
        End Set
    End Property

    ''' <summary>
    ''' Stored value only, like HighestFuelItem. Nothing checks that it is lower than that item.
    ''' </summary>
    Public Property LowestFuelID() As String
        Get
            Return strLowestFuelID
        End Get
        Set(ByVal value As String)
            strLowestFuelID = value
        End Set
    End Property

    ''' <summary>
    ''' The public name is plural, while the field is strTimeBasedDiscount. Callers must use the
    ''' property's spelling.
    ''' </summary>
    Public Property TimeBasedDiscounts() As String
        Get
            Return strTimeBasedDiscount
        End Get
        Set(ByVal value As String)
            strTimeBasedDiscount = value
        End Set
    End Property

    ''' <summary>
    ''' PrepaidSalesTax and FuelTaxIncluded are independent text settings.
    ''' </summary>
    Public Property PrepaidSalesTax() As String
        Get
            Return strPrepaidSalesTax
        End Get
        Set(ByVal value As String)
            strPrepaidSalesTax = value
        End Set
    End Property

    Public Property FuelTaxIncluded() As String
        Get
            Return strFuelTaxIncluded
        End Get
        Set(ByVal value As String)
            strFuelTaxIncluded = value
        End Set
    End Property

    Public Property DeliveryDocID() As String
        Get
            Return strDeliveryDocID
        End Get
        Set(ByVal value As String)
            strDeliveryDocID = value
        End Set
    End Property

    ''' <summary>
    ''' Text switch, stored as given.
    ''' </summary>
    Public Property ChangePrices() As String
        Get
            Return strChangePrices
        End Get
        Set(ByVal value As String)
            strChangePrices = value
        End Set
    End Property

    Public Property InvoiceID() As String
        Get
            Return strInvoiceID
        End Get
        Set(ByVal value As String)
            strInvoiceID = value
        End Set
    End Property

    ''' <summary>
    ''' Boolean stored directly, independent of DataViewerSelectionName.
    ''' </summary>
    Public Property SetDataViewHeaders() As Boolean
        Get
            Return boolSetDataViewHeaders
        End Get
        Set(ByVal value As Boolean)
            boolSetDataViewHeaders = value
        End Set
    End Property

    ''' <summary>
    ''' CtOrPersPhone, ChemtrecPhoneNumber and PersPhoneNumber are three separate strings. Nothing
    ''' here chooses between the two numbers based on this value.
    ''' </summary>
    Public Property CtOrPersPhone() As String
        Get
            Return strCtOrPersPhone
        End Get
        Set(ByVal value As String)
            strCtOrPersPhone = value
        End Set
    End Property

    Public Property ChemtrecPhoneNumber() As String
        Get
            Return strChemtrecPhoneNumber
        End Get
        Set(ByVal value As String)
            strChemtrecPhoneNumber = value
        End Set
    End Property

    Public Property PersPhoneNumber() As String
        Get
            Return strPersPhoneNumber
        End Get
        Set(ByVal value As String)
            strPersPhoneNumber = value
        End Set
    End Property

    ''' <summary>
    ''' ListItemSelected, ListReturnText, ListReturnValue and ListData are separate fields. Setting
    ''' one does not reset the others, so values from an earlier selection stay readable until
    ''' overwritten.
    ''' </summary>
    Public Property ListItemSelected() As Boolean
        Get
            Return boolListItemSelected
        End Get
        Set(ByVal value As Boolean)
            boolListItemSelected = value
        End Set
    End Property

    Public Property ListReturnText() As String
        Get
            Return strListReturnText
        End Get
        Set(ByVal value As String)
            strListReturnText = value
        End Set
    End Property

    Public Property ListReturnValue() As String
        Get
            Return strListReturnValue
        End Get
        Set(ByVal value As String)
            strListReturnValue = value
        End Set
    End Property

    ''' <summary>
    ''' Form name held as text, separate from MenuFormName.
    ''' </summary>
    Public Property EditFormName() As String
        Get
            Return strEditFormName
        End Get
        Set(ByVal value As String)
            strEditFormName = value
        End Set
    End Property

    Public Property BillOfLadingID() As String
        Get
            Return strBillOfLadingID
        End Get
        Set(ByVal value As String)
            strBillOfLadingID = value
        End Set
    End Property

    Public Property DataViewerSelectionName() As String
        Get
            Return strDataViewerSelectionName
        End Get
        Set(ByVal value As String)
            strDataViewerSelectionName = value
        End Set
    End Property

    ''' <summary>
    ''' Host type held as text, with no allowed-value check.
    ''' </summary>
    Public Property HostType() As String
        Get
            Return strHostType
        End Get
        Set(ByVal value As String)
            strHostType = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the stored DataSet reference, not a copy. A caller that edits or clears tables
    ''' through it changes what every later reader of ListData sees. Assigning a new set only
    ''' replaces the reference and does not dispose the old one.
    ''' </summary>
    Public Property ListData() As DataSet
        Get
            Return dsListData
        End Get
        Set(ByVal value As DataSet)
            dsListData = value
        End Set
    End Property

    ''' <summary>
    ''' The reading is stored as text, so it is not parsed or compared with any previous reading.
    ''' </summary>
    Public Property OdometerReading() As String
        Get
            Return strOdometerReading
        End Get
        Set(ByVal value As String)
            strOdometerReading = value
        End Set
    End Property

    ''' <summary>
    ''' The only Date-typed property. A caller passing text relies on the implicit conversion Option
    ''' Strict Off allows, and text that is not a date fails at that conversion.
    ''' </summary>
    Public Property BillingDate() As Date
        Get
            Return dtBillingDate
        End Get
        Set(ByVal value As Date)
            dtBillingDate = value
        End Set
    End Property

    ''' <summary>
    ''' DriverID and DriverName are separate. Setting the ID does not look up or change the name.
    ''' </summary>
    Public Property DriverID() As String
        Get
            Return strDriverID
        End Get
        Set(ByVal value As String)
            strDriverID = value
        End Set
    End Property

    Public Property DriverName() As String
        Get
            Return strDriverName
        End Get
        Set(ByVal value As String)
            strDriverName = value
        End Set
    End Property

    ''' <summary>
    ''' Reprint mode held as text.
    ''' </summary>
    Public Property ReprintType() As String
        Get
            Return strReprintType
        End Get
        Set(ByVal value As String)
            strReprintType = value
        End Set
    End Property

    ''' <summary>
    ''' EnteredPassword, MasterPassword and DailyPassword are plain text fields. No comparison
    ''' happens here, so whatever checks a password must read these properties and compare them
    ''' itself.
    ''' </summary>
    Public Property EnteredPassword() As String
        Get
            Return strEnteredPassword
        End Get
        Set(ByVal value As String)
            strEnteredPassword = value
        End Set
    End Property

    Public Property MasterPassword() As String
        Get
            Return strMasterPassword
        End Get
        Set(ByVal value As String)
            strMasterPassword = value
        End Set
    End Property

    Public Property DailyPassword() As String
        Get
            Return strDailyPassword
        End Get
        Set(ByVal value As String)
            strDailyPassword = value
        End Set
    End Property

    ''' <summary>
    ''' Same reference behaviour as ListData, but over a different DataSet field. The ptpt prefix
    ''' differs from the prpt prefix of the nearby data properties.
    ''' </summary>
    Public Property ptptDsLaptopConfig() As DataSet
        Get
            Return dsLaptopConfig
        End Get
        Set(ByVal value As DataSet)
            dsLaptopConfig = value
        End Set
    End Property

    ''' <summary>
    ''' The setter replaces the held adapter reference only. It does not dispose the old adapter or
    ''' rewire it to the current command or connection.
    ''' </summary>
    Public Property prptDataAdapter() As SqlDataAdapter
        Get
            Return sqlDA
        End Get
        Set(ByVal value As SqlDataAdapter)
            sqlDA = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the stored command reference itself. Changing its text or parameters through the
    ''' getter changes the shared command.
    ''' </summary>
    Public Property prptDataCommand() As SqlCommand
        Get
            Return sqlCommand
        End Get
        Set(ByVal value As SqlCommand)
            sqlCommand = value
        End Set
    End Property

    ''' <summary>
    ''' The setter only swaps the connection reference. It neither opens, closes nor disposes the
    ''' old or new connection, so whoever assigns a connection manages its lifetime.
    ''' </summary>
    Public Property prptDataConnection() As SqlConnection
        Get
            Return sqlConn
        End Get
        Set(ByVal value As SqlConnection)
            sqlConn = value
        End Set
    End Property

#Region " Coop Properties "
    ''' <summary>
    ''' Coop name, two address lines and setup type are independent text fields, with no formatting
    ''' applied.
    ''' </summary>
    Public Property prptCoopName() As String
        Get
            Return strCoopName
        End Get
        Set(ByVal value As String)
            strCoopName = value
        End Set
    End Property

    Public Property prptCoopAdr1() As String
        Get
            Return strCoopAdr1
        End Get
        Set(ByVal value As String)
            strCoopAdr1 = value
        End Set
    End Property

    Public Property prptCoopAdr2() As String
        Get
            Return strCoopAdr2
        End Get
        Set(ByVal value As String)
            strCoopAdr2 = value
        End Set
    End Property

    Public Property prptSetupType() As String
        Get
            Return strSetupType
        End Get
        Set(ByVal value As String)
            strSetupType = value
        End Set
    End Property

    ''' <summary>
    ''' Text switch stored as given, with no display triggered by setting it.
    ''' </summary>
    Public Property AutoDisplayAR() As String
        Get
            Return strAutoDisplayAR
        End Get
        Set(ByVal value As String)
            strAutoDisplayAR = value
        End Set
    End Property

    ''' <summary>
    ''' Setting SaveConfigSettings saves nothing. The setter only assigns the field, and any saving
    ''' is up to readers of the flag.
    ''' </summary>
    Public Property SaveConfigSettings() As String
        Get
            Return strSaveConfigSettings
        End Get
        Set(ByVal value As String)
            strSaveConfigSettings = value
        End Set
    End Property

    ''' <summary>
    ''' Plain Boolean with no event or callback. A reader must check it, and nothing here sets it
    ''' back to False after it is read.
    ''' </summary>
    Public Property ARCustomerChanged() As Boolean
        Get
            Return boolARCustomerChanged
        End Get
        Set(ByVal value As Boolean)
            boolARCustomerChanged = value
        End Set
    End Property

    ''' <summary>
    ''' ARCustomerNumber and ARCustomerName are set separately. Assigning a number does not fetch or
    ''' clear the name.
    ''' </summary>
    Public Property ARCustomerNumber() As String
        Get
            Return strARCustomerNumber
        End Get
        Set(ByVal value As String)
            strARCustomerNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Separate from ARCustomerNumber, so both can hold different codes at once.
    ''' </summary>
    Public Property EmergencyCustomerCode() As String
        Get
            Return strEmergencyCustomerCode
        End Get
        Set(ByVal value As String)
            strEmergencyCustomerCode = value
        End Set
    End Property

    Public Property ARCustomerName() As String
        Get
            Return strARCustomerName
        End Get
        Set(ByVal value As String)
            strARCustomerName = value
        End Set
    End Property

    ''' <summary>
    ''' Boolean stored directly. It keeps its last value until reassigned, so a later reader may see
    ''' a cancel from an earlier session.
    ''' </summary>
    Public Property CancelFromAR() As Boolean
        Get
            Return boolCancelFromAR
        End Get
        Set(ByVal value As Boolean)
            boolCancelFromAR = value
        End Set
    End Property

    '*********************************************************************************************
    Public Sub SetDataComponents()
        ' Runs the four setup routines one after another in this fixed order. An exception from
        ' any of them propagates to the caller, and the routines after it do not run, so a caller
        ' that catches the error cannot assume later components were set up. Calling the method
        ' again repeats all four.
        DataConnection()
        DataCommand()
        DataAdapter()
        DataSet()


    End Sub

    ''' <summary>
    ''' Paired in name with TicketCommentNumber, but kept in its own field.
    ''' </summary>
    Public Property TicketCommentType() As String
        Get
            Return strTicketCommentType
        End Get
        Set(ByVal value As String)
            strTicketCommentType = value
        End Set
    End Property

    ''' <summary>
    ''' Integer with no range check, so zero and negative counts are stored as given. NoOfDecimal
    ''' and NoOfDecimalTotal are separate, so setting one does not change the other.
    ''' </summary>
    Public Property NoOfDecimal() As Integer
        Get
            Return intNoOfDecimal
        End Get
        Set(ByVal value As Integer)
            intNoOfDecimal = value
        End Set
    End Property

    Public Property NoOfDecimalTotal() As Integer
        Get
            Return intNoOfDecimalTotal
        End Get
        Set(ByVal value As Integer)
            intNoOfDecimalTotal = value
        End Set
    End Property

#End Region

#End Region

End Class
