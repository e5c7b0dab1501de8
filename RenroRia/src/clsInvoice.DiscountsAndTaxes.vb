' Writes invoice detail lines for cash discounts and sales taxes and a delivery ticket's
' split-share record, and runs two terms procedures for a driver and ticket. All of this goes
' through stored procedures called via the inherited ExecuteNonQuery. Every method follows the
' same path: it fills a fixed-size SqlParameter array, passes it with the procedure name, turns a
' False result into an exception, and lets its own catch block copy the message into the ByRef
' strErrMsg, write a log line and return False. Callers test the Boolean result and read strErrMsg
' only when it is False. None of the methods calls another, and only GetTermsDeduction hands a
' value back, through an output parameter read after the call.
Option Strict Off
Option Explicit On

Imports System.Data.SqlClient

Partial Public Class clsInvoice
    Inherits clsDAL

#Region "Insert Methods"

    ''' <summary>
    ''' Sends one cash discount line to the InsertCashDiscount procedure, carrying the ticket's
    ''' amounts, up to three discount sets, account codes, tax identifiers and status flags.
    ''' SqlClient binds stored procedure parameters by name, so the slot a value takes in the array
    ''' does not matter to the procedure, only the name given to its SqlParameter.
    ''' </summary>
    Public Function InsertCashDiscount(ByVal strTicketID As String, ByVal strCustomerID As String, ByVal dblTankNo As String, ByVal dtBillingDate As Date, ByVal dblAmount As Double, ByVal dblQuantity As Double, ByVal dblUnitPrice As Double, ByVal strUOM As String, ByVal strDescription As String, ByVal dblTankFull As Double, ByVal strRecType As String, _
              ByVal strDriverID As String, ByVal strPayType As String, ByVal dblDiscountPU As Double, ByVal strTermCode As String, ByVal strSalesAcct As String, ByVal strItemID As String, ByVal strCardNo As String, ByVal strDiscountDesc1 As String, ByVal dblDiscountPU1 As Double, ByVal dblDiscountAmount1 As Double, ByVal strDiscountDesc2 As String, ByVal dblDiscountPU2 As Double, ByVal dblDiscountAmount2 As Double, ByVal strDiscountDesc3 As String, ByVal dblDiscountPU3 As Double, ByVal dblDiscountAmount3 As Double, ByVal dblDiscAvail As Double, ByVal strSplitLocation As String, ByVal strSplitLot As String, ByVal strDetOrTax As String, ByVal strLegend As String, ByVal strTermsDesc As String, ByVal dblPpdApplied As Double, ByVal blnVoid As Boolean, ByVal blnTransmited As Boolean, ByVal strDiscountAcct As String, _
              ByVal strSalesTaxAcct As String, ByVal dblAmountTaxed As Double, ByVal strSalesTaxID As String, ByVal strFuelTaxID As String, ByVal intPBKey As Integer, ByVal strStatusCode As String, ByVal strFullType As String, ByVal strComment As String, ByRef strErrMsg As String) As Boolean
        ' The Try covers parameter construction as well as the call, so any exception raised while
        ' filling the array also comes back as False rather than reaching the caller.
        Try
            Dim strProcedureName As String
            ' The bound 44 is the highest index, not the count, so the array holds 45 parameters,
            ' indices 0 through 44, and every slot is filled below; adding a procedure parameter
            ' means raising the bound and filling the new slot.
            Dim objParameter(44) As SqlParameter

            strProcedureName = "InsertCashDiscount"

            objParameter(0) = New SqlParameter("@chrTicketID", SqlDbType.Char, 9)
            objParameter(0).Value = strTicketID

            ' dblTankNo is a String despite its prefix and goes out as a four-character Char
            ' value, not as a number.
            objParameter(1) = New SqlParameter("@decTankNo", SqlDbType.Char, 4)
            objParameter(1).Value = dblTankNo

            objParameter(2) = New SqlParameter("@dtBillingDate", SqlDbType.DateTime)
            ' Date and DateTime are the same type in Visual Basic, so this conversion passes the
            ' billing date through unchanged.
            objParameter(2).Value = CType(dtBillingDate, DateTime)

            ' Decimal parameters here set no precision or scale; the Double arguments are
            ' converted when the command runs, so the digits kept depend on how the procedure
            ' declares each parameter.
            objParameter(3) = New SqlParameter("@decAmount", SqlDbType.Decimal)
            objParameter(3).Value = dblAmount

            objParameter(4) = New SqlParameter("@decQuantity", SqlDbType.Decimal)
            objParameter(4).Value = dblQuantity

            objParameter(5) = New SqlParameter("@decUnitPrice", SqlDbType.Decimal)
            objParameter(5).Value = dblUnitPrice

            objParameter(6) = New SqlParameter("@chrUOM", SqlDbType.Char, 10)
            objParameter(6).Value = strUOM

            objParameter(7) = New SqlParameter("@chrDescription", SqlDbType.Char, 30)
            objParameter(7).Value = strDescription

            objParameter(8) = New SqlParameter("@decTankFull", SqlDbType.Decimal)
            objParameter(8).Value = dblTankFull

            objParameter(9) = New SqlParameter("@chrRecType", SqlDbType.Char, 1)
            objParameter(9).Value = strRecType

            objParameter(10) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            objParameter(10).Value = strDriverID

            objParameter(11) = New SqlParameter("@chrPayType", SqlDbType.Char, 1)
            objParameter(11).Value = strPayType

            objParameter(12) = New SqlParameter("@decDiscountPU", SqlDbType.Decimal)
            objParameter(12).Value = dblDiscountPU

            objParameter(13) = New SqlParameter("@chrTermCode", SqlDbType.Char, 2)
            objParameter(13).Value = strTermCode

            objParameter(14) = New SqlParameter("@chrSalesAcct", SqlDbType.Char, 13)
            objParameter(14).Value = strSalesAcct

            objParameter(15) = New SqlParameter("@chrItemID", SqlDbType.Char, 15)
            objParameter(15).Value = strItemID

            objParameter(16) = New SqlParameter("@chrCardNo", SqlDbType.Char, 19)
            objParameter(16).Value = strCardNo


            ' Three parallel discount sets follow, each a 35-character description, a per-unit
            ' discount and an amount; a caller with fewer discounts still passes values for all
            ' three sets, because every slot is bound.
            objParameter(17) = New SqlParameter("@chrDiscountDesc1", SqlDbType.Char, 35)
            objParameter(17).Value = strDiscountDesc1

            objParameter(18) = New SqlParameter("@decDiscountPU1", SqlDbType.Decimal)
            objParameter(18).Value = dblDiscountPU1

            objParameter(19) = New SqlParameter("@decDiscountAmount1", SqlDbType.Decimal)
            objParameter(19).Value = dblDiscountAmount1

            objParameter(20) = New SqlParameter("@chrDiscountDesc2", SqlDbType.Char, 35)
            objParameter(20).Value = strDiscountDesc2

            objParameter(21) = New SqlParameter("@decDiscountPU2", SqlDbType.Decimal)
            objParameter(21).Value = dblDiscountPU2

            objParameter(22) = New SqlParameter("@decDiscountAmount2", SqlDbType.Decimal)
            objParameter(22).Value = dblDiscountAmount2

            objParameter(23) = New SqlParameter("@chrDiscountDesc3", SqlDbType.Char, 35)
            objParameter(23).Value = strDiscountDesc3

            objParameter(24) = New SqlParameter("@decDiscountPU3", SqlDbType.Decimal)
            objParameter(24).Value = dblDiscountPU3

            objParameter(25) = New SqlParameter("@decDiscountAmount3", SqlDbType.Decimal)
            objParameter(25).Value = dblDiscountAmount3

            ' The available discount is a separate argument; nothing here derives it from the
            ' three discount amounts, so the caller must supply a consistent value.
            objParameter(26) = New SqlParameter("@decDiscAvail", SqlDbType.Decimal)
            objParameter(26).Value = dblDiscAvail

            objParameter(27) = New SqlParameter("@chrSplitLocation", SqlDbType.Char, 3)
            objParameter(27).Value = strSplitLocation

            objParameter(28) = New SqlParameter("@chrSplitLot", SqlDbType.Char, 5)
            objParameter(28).Value = strSplitLot

            objParameter(29) = New SqlParameter("@chrDetOrTax", SqlDbType.Char, 1)
            objParameter(29).Value = strDetOrTax

            objParameter(30) = New SqlParameter("@chrLegend ", SqlDbType.Char, 2)
            objParameter(30).Value = strLegend

            objParameter(31) = New SqlParameter("@chrTermsDesc", SqlDbType.Char, 25)
            objParameter(31).Value = strTermsDesc

            objParameter(32) = New SqlParameter("@decPpdApplied", SqlDbType.Decimal)
            objParameter(32).Value = dblPpdApplied

            ' The Boolean flags go out as Bit parameters, so True is sent as 1 and False as 0.
            objParameter(33) = New SqlParameter("@bitVoid", SqlDbType.Bit)
            objParameter(33).Value = blnVoid

            objParameter(34) = New SqlParameter("@bitTransmited", SqlDbType.Bit)
            objParameter(34).Value = blnTransmited

            objParameter(35) = New SqlParameter("@chrDiscountAcct", SqlDbType.Char, 5)
            objParameter(35).Value = strDiscountAcct

            objParameter(36) = New SqlParameter("@chrSalesTaxAcct", SqlDbType.Char, 5)
            objParameter(36).Value = strSalesTaxAcct

            ' The taxed amount and both tax IDs are sent for the discount line too, so both
            ' invoice inserts carry the same tax values.
            objParameter(37) = New SqlParameter("@decAmountTaxed", SqlDbType.Decimal)
            objParameter(37).Value = dblAmountTaxed

            objParameter(38) = New SqlParameter("@chrSalesTaxID", SqlDbType.Char, 5)
            objParameter(38).Value = strSalesTaxID

            objParameter(39) = New SqlParameter("@chrFuelTaxID", SqlDbType.Char, 2)
            objParameter(39).Value = strFuelTaxID

            objParameter(40) = New SqlParameter("@intPBKey", SqlDbType.Int)
            objParameter(40).Value = intPBKey

            objParameter(41) = New SqlParameter("@chrStatusCode", SqlDbType.Char, 1)
            objParameter(41).Value = strStatusCode

            objParameter(42) = New SqlParameter("@chrComment", SqlDbType.Char, 30)
            objParameter(42).Value = strComment

            objParameter(43) = New SqlParameter("@chrFullType", SqlDbType.Char, 1)
            objParameter(43).Value = strFullType

            ' The customer ID is bound last even though it is the second argument; because binding
            ' is by name, this position does not change which procedure argument receives it.
            objParameter(44) = New SqlParameter("@chrCustomerID", SqlDbType.Char, 10)
            objParameter(44).Value = strCustomerID

            ' ExecuteNonQuery may set strErrMsg on failure, but the exception thrown here is
            ' caught just below, where strErrMsg is overwritten with this fixed text, so the
            ' caller sees the generic message rather than whatever the helper wrote.
            If Not ExecuteNonQuery(strProcedureName, CommandType.StoredProcedure, objParameter, strErrMsg, 0) Then
                Throw New Exception("An error has occurred while inserting the invoice tables")
            End If

            Return True
        Catch ex As Exception
            ' The exception text goes back to the caller, while the message, stack trace and
            ' FindLineNumber result go to the log; False is returned instead of rethrowing.
            strErrMsg = ex.Message
            WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Same shape as InsertCashDiscount with one extra value, the sales tax rate, for 46 parameters
    ''' in all. The tail of the signature differs: here strComment comes before dblSalesTaxRate and
    ''' strFullType, whereas InsertCashDiscount takes strFullType before strComment, so positional
    ''' calls copied between the two would swap the comment and full-type values.
    ''' </summary>
    Public Function InsertSalesTax(ByVal strTicketID As String, ByVal strCustomerID As String, ByVal dblTankNo As String, ByVal dtBillingDate As Date, ByVal dblAmount As Double, ByVal dblQuantity As Double, ByVal dblUnitPrice As Double, ByVal strUOM As String, ByVal strDescription As String, ByVal dblTankFull As Double, ByVal strRecType As String, _
           ByVal strDriverID As String, ByVal strPayType As String, ByVal dblDiscountPU As Double, ByVal strTermCode As String, ByVal strSalesAcct As String, ByVal strItemID As String, ByVal strCardNo As String, ByVal strDiscountDesc1 As String, ByVal dblDiscountPU1 As Double, ByVal dblDiscountAmount1 As Double, ByVal strDiscountDesc2 As String, ByVal dblDiscountPU2 As Double, ByVal dblDiscountAmount2 As Double, ByVal strDiscountDesc3 As String, ByVal dblDiscountPU3 As Double, ByVal dblDiscountAmount3 As Double, ByVal dblDiscAvail As Double, ByVal strSplitLocation As String, ByVal strSplitLot As String, ByVal strDetOrTax As String, ByVal strLegend As String, ByVal strTermsDesc As String, ByVal dblPpdApplied As Double, ByVal blnVoid As Boolean, ByVal blnTransmited As Boolean, ByVal strDiscountAcct As String, _
           ByVal strSalesTaxAcct As String, ByVal dblAmountTaxed As Double, ByVal strSalesTaxID As String, ByVal strFuelTaxID As String, ByVal intPBKey As Integer, ByVal strStatusCode As String, ByVal strComment As String, ByVal dblSalesTaxRate As Double, ByVal strFullType As String, ByRef strErrMsg As String) As Boolean
        Try
            Dim strProcedureName As String
            ' Bound 45 gives 46 slots, indices 0 to 45; slot 44 is the tax rate and slot 45 the
            ' customer ID, so every shared parameter keeps the same index as in
            ' InsertCashDiscount.
            Dim objParameter(45) As SqlParameter

            strProcedureName = "InsertSalesTax"

            objParameter(0) = New SqlParameter("@chrTicketID", SqlDbType.Char, 9)
            objParameter(0).Value = strTicketID

            objParameter(1) = New SqlParameter("@decTankNo", SqlDbType.Char, 4)
            objParameter(1).Value = dblTankNo

            objParameter(2) = New SqlParameter("@dtBillingDate", SqlDbType.DateTime)
            objParameter(2).Value = CType(dtBillingDate, DateTime)

            objParameter(3) = New SqlParameter("@decAmount", SqlDbType.Decimal)
            objParameter(3).Value = dblAmount

            objParameter(4) = New SqlParameter("@decQuantity", SqlDbType.Decimal)
            objParameter(4).Value = dblQuantity

            objParameter(5) = New SqlParameter("@decUnitPrice", SqlDbType.Decimal)
            objParameter(5).Value = dblUnitPrice

            objParameter(6) = New SqlParameter("@chrUOM", SqlDbType.Char, 10)
            objParameter(6).Value = strUOM

            objParameter(7) = New SqlParameter("@chrDescription", SqlDbType.Char, 30)
            objParameter(7).Value = strDescription

            objParameter(8) = New SqlParameter("@decTankFull", SqlDbType.Decimal)
            objParameter(8).Value = dblTankFull

            objParameter(9) = New SqlParameter("@chrRecType", SqlDbType.Char, 1)
            objParameter(9).Value = strRecType

            objParameter(10) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            objParameter(10).Value = strDriverID

            objParameter(11) = New SqlParameter("@chrPayType", SqlDbType.Char, 1)
            objParameter(11).Value = strPayType

            objParameter(12) = New SqlParameter("@decDiscountPU", SqlDbType.Decimal)
            objParameter(12).Value = dblDiscountPU

            objParameter(13) = New SqlParameter("@chrTermCode", SqlDbType.Char, 2)
            objParameter(13).Value = strTermCode

            objParameter(14) = New SqlParameter("@chrSalesAcct", SqlDbType.Char, 13)
            objParameter(14).Value = strSalesAcct

            objParameter(15) = New SqlParameter("@chrItemID", SqlDbType.Char, 15)
            objParameter(15).Value = strItemID

            objParameter(16) = New SqlParameter("@chrCardNo", SqlDbType.Char, 19)
            objParameter(16).Value = strCardNo


            objParameter(17) = New SqlParameter("@chrDiscountDesc1", SqlDbType.Char, 35)
            objParameter(17).Value = strDiscountDesc1

            objParameter(18) = New SqlParameter("@decDiscountPU1", SqlDbType.Decimal)
            objParameter(18).Value = dblDiscountPU1

            objParameter(19) = New SqlParameter("@decDiscountAmount1", SqlDbType.Decimal)
            objParameter(19).Value = dblDiscountAmount1

            objParameter(20) = New SqlParameter("@chrDiscountDesc2", SqlDbType.Char, 35)
            objParameter(20).Value = strDiscountDesc2

            objParameter(21) = New SqlParameter("@decDiscountPU2", SqlDbType.Decimal)
            objParameter(21).Value = dblDiscountPU2

            objParameter(22) = New SqlParameter("@decDiscountAmount2", SqlDbType.Decimal)
            objParameter(22).Value = dblDiscountAmount2

            objParameter(23) = New SqlParameter("@chrDiscountDesc3", SqlDbType.Char, 35)
            objParameter(23).Value = strDiscountDesc3

            objParameter(24) = New SqlParameter("@decDiscountPU3", SqlDbType.Decimal)
            objParameter(24).Value = dblDiscountPU3

            objParameter(25) = New SqlParameter("@decDiscountAmount3", SqlDbType.Decimal)
            objParameter(25).Value = dblDiscountAmount3

            objParameter(26) = New SqlParameter("@decDiscAvail", SqlDbType.Decimal)
            objParameter(26).Value = dblDiscAvail

            objParameter(27) = New SqlParameter("@chrSplitLocation", SqlDbType.Char, 3)
            objParameter(27).Value = strSplitLocation

            objParameter(28) = New SqlParameter("@chrSplitLot", SqlDbType.Char, 5)
            objParameter(28).Value = strSplitLot

            objParameter(29) = New SqlParameter("@chrDetOrTax", SqlDbType.Char, 1)
            objParameter(29).Value = strDetOrTax

            objParameter(30) = New SqlParameter("@chrLegend ", SqlDbType.Char, 2)
            objParameter(30).Value = strLegend

            objParameter(31) = New SqlParameter("@chrTermsDesc", SqlDbType.Char, 25)
            objParameter(31).Value = strTermsDesc

            objParameter(32) = New SqlParameter("@decPpdApplied", SqlDbType.Decimal)
            objParameter(32).Value = dblPpdApplied

            objParameter(33) = New SqlParameter("@bitVoid", SqlDbType.Bit)
            objParameter(33).Value = blnVoid

            objParameter(34) = New SqlParameter("@bitTransmited", SqlDbType.Bit)
            objParameter(34).Value = blnTransmited

            objParameter(35) = New SqlParameter("@chrDiscountAcct", SqlDbType.Char, 5)
            objParameter(35).Value = strDiscountAcct

            objParameter(36) = New SqlParameter("@chrSalesTaxAcct", SqlDbType.Char, 5)
            objParameter(36).Value = strSalesTaxAcct

            objParameter(37) = New SqlParameter("@decAmountTaxed", SqlDbType.Decimal)
            objParameter(37).Value = dblAmountTaxed

            objParameter(38) = New SqlParameter("@chrSalesTaxID", SqlDbType.Char, 5)
            objParameter(38).Value = strSalesTaxID

            objParameter(39) = New SqlParameter("@chrFuelTaxID", SqlDbType.Char, 2)
            objParameter(39).Value = strFuelTaxID

            objParameter(40) = New SqlParameter("@intPBKey", SqlDbType.Int)
            objParameter(40).Value = intPBKey

            objParameter(41) = New SqlParameter("@chrStatusCode", SqlDbType.Char, 1)
            objParameter(41).Value = strStatusCode

            objParameter(42) = New SqlParameter("@chrComment", SqlDbType.Char, 30)
            objParameter(42).Value = strComment

            objParameter(43) = New SqlParameter("@chrFullType", SqlDbType.Char, 1)
            objParameter(43).Value = strFullType

            ' The rate is a Double sent as Decimal with no scale set; for example 0.0725 goes out
            ' as 0.0725, and the procedure's declaration decides how many places are kept.
            objParameter(44) = New SqlParameter("@dblSalesTaxRate", SqlDbType.Decimal)
            objParameter(44).Value = dblSalesTaxRate

            objParameter(45) = New SqlParameter("@chrCustomerID", SqlDbType.Char, 10)
            objParameter(45).Value = strCustomerID

            ' As in the cash discount insert, a False result ends with this fixed message in
            ' strErrMsg once the catch below runs.
            If Not ExecuteNonQuery(strProcedureName, CommandType.StoredProcedure, objParameter, strErrMsg, 0) Then
                Throw New Exception("An error has occurred while inserting the invoice tables")
            End If

            Return True
        Catch ex As Exception
            ' Failure handling matches InsertCashDiscount: strErrMsg gets the exception text, a
            ' log line is written and False is returned.
            strErrMsg = ex.Message
            WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Records how a delivery ticket is shared among up to seven numbered slots: each slot sends a
    ''' 10-character ID, a Decimal share and a one-character book value, plus a record type, a
    ''' 25-character reserved field and a transmitted flag. All seven slots are always sent, so
    ''' unused ones still need values from the caller, and no check on the shares is made here, so
    ''' they are sent exactly as given.
    ''' </summary>
    Public Function InsertDeliveryDocumentSplits(ByVal strRecType As String, ByVal strTicketNo As String, ByVal strPatr1 As String, _
        ByVal strPatr2 As String, ByVal strPatr3 As String, ByVal strPatr4 As String, ByVal strPatr5 As String, ByVal strPatr6 As String, _
        ByVal strPatr7 As String, ByVal dblPatr1Share As Double, ByVal dblPatr2Share As Double, ByVal dblPatr3Share As Double, ByVal dblPatr4Share As Double, _
       ByVal dblPatr5Share As Double, ByVal dblPatr6Share As Double, ByVal dblPatr7Share As Double, ByVal strPatr1Book As String, ByVal strPatr2Book As String, _
       ByVal strPatr3Book As String, ByVal strPatr4Book As String, ByVal strPatr5Book As String, ByVal strPatr6Book As String, ByVal strPatr7Book As String, _
       ByVal strReserved As String, ByVal blnTransmitd As Boolean, ByRef strErrMsg As String) As Boolean
        Try
            Dim strProcedureName As String
            ' Bound 24 gives 25 slots: 0 and 1 for record type and ticket, 2 to 8 for the seven
            ' IDs, 9 to 15 for the shares, 16 to 22 for the book values, 23 for the reserved field
            ' and 24 for the flag.
            Dim objParameter(24) As SqlParameter

            strProcedureName = "InsertDeliveryDocumentSplits"

            objParameter(0) = New SqlParameter("@chrRecType", SqlDbType.Char, 1)
            objParameter(0).Value = strRecType

            ' The ticket goes out under @chrTicketNo here, with the same nine-character width used
            ' for @chrTicketID in the invoice inserts.
            objParameter(1) = New SqlParameter("@chrTicketNo", SqlDbType.Char, 9)
            objParameter(1).Value = strTicketNo

            objParameter(2) = New SqlParameter("@chrPatr1", SqlDbType.Char, 10)
            objParameter(2).Value = strPatr1

            objParameter(3) = New SqlParameter("@chrPatr2", SqlDbType.Char, 10)
            objParameter(3).Value = strPatr2

            objParameter(4) = New SqlParameter("@chrPatr3", SqlDbType.Char, 10)
            objParameter(4).Value = strPatr3

            objParameter(5) = New SqlParameter("@chrPatr4", SqlDbType.Char, 10)
            objParameter(5).Value = strPatr4

            objParameter(6) = New SqlParameter("@chrPatr5", SqlDbType.Char, 10)
            objParameter(6).Value = strPatr5

            objParameter(7) = New SqlParameter("@chrPatr6", SqlDbType.Char, 10)
            objParameter(7).Value = strPatr6

            objParameter(8) = New SqlParameter("@chrPatr7", SqlDbType.Char, 10)
            objParameter(8).Value = strPatr7

            ' Share n pairs with @chrPatrn above and @chrPatrnBook below; keep the three runs in
            ' step when editing, since a value placed in the wrong slot would be sent under
            ' another slot's name.
            objParameter(9) = New SqlParameter("@decPatr1Share", SqlDbType.Decimal)
            objParameter(9).Value = dblPatr1Share

            objParameter(10) = New SqlParameter("@decPatr2Share", SqlDbType.Decimal)
            objParameter(10).Value = dblPatr2Share

            objParameter(11) = New SqlParameter("@decPatr3Share", SqlDbType.Decimal)
            objParameter(11).Value = dblPatr3Share

            objParameter(12) = New SqlParameter("@decPatr4Share", SqlDbType.Decimal)
            objParameter(12).Value = dblPatr4Share

            objParameter(13) = New SqlParameter("@decPatr5Share", SqlDbType.Decimal)
            objParameter(13).Value = dblPatr5Share

            objParameter(14) = New SqlParameter("@decPatr6Share", SqlDbType.Decimal)
            objParameter(14).Value = dblPatr6Share

            objParameter(15) = New SqlParameter("@decPatr7Share", SqlDbType.Decimal)
            objParameter(15).Value = dblPatr7Share

            objParameter(16) = New SqlParameter("@chrPatr1Book", SqlDbType.Char, 1)
            objParameter(16).Value = strPatr1Book

            objParameter(17) = New SqlParameter("@chrPatr2Book", SqlDbType.Char, 1)
            objParameter(17).Value = strPatr2Book

            objParameter(18) = New SqlParameter("@chrPatr3Book", SqlDbType.Char, 1)
            objParameter(18).Value = strPatr3Book

            objParameter(19) = New SqlParameter("@chrPatr4Book", SqlDbType.Char, 1)
            objParameter(19).Value = strPatr4Book

            objParameter(20) = New SqlParameter("@chrPatr5Book", SqlDbType.Char, 1)
            objParameter(20).Value = strPatr5Book

            objParameter(21) = New SqlParameter("@chrPatr6Book", SqlDbType.Char, 1)
            objParameter(21).Value = strPatr6Book

            objParameter(22) = New SqlParameter("@chrPatr7Book", SqlDbType.Char, 1)
            objParameter(22).Value = strPatr7Book

            objParameter(23) = New SqlParameter("@chrReserved", SqlDbType.Char, 25)
            objParameter(23).Value = strReserved

            objParameter(24) = New SqlParameter("@bitTransmitd", SqlDbType.Bit)
            objParameter(24).Value = blnTransmitd

            ' A False result is turned into this fixed message through the catch below, replacing
            ' anything ExecuteNonQuery wrote to strErrMsg.
            If Not ExecuteNonQuery(strProcedureName, CommandType.StoredProcedure, objParameter, strErrMsg, 0) Then
                Throw New Exception("An error has occurred updating the delivery document tables (Splits).")
            End If

            Return True
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

#End Region

#Region "Select Method"

    ''' <summary>
    ''' Runs the GetTermsTotalDisplay procedure with an invoice total, driver and ticket, but
    ''' through ExecuteNonQuery and with no output parameter, so nothing the procedure selects comes
    ''' back through this method; the caller learns only True or False, plus strErrMsg on failure.
    ''' </summary>
    Public Function GetTermsTotalDisplay(ByVal dblInvoiceTotal As Double, ByVal strDriverID As String, ByVal strTicketID As String, ByRef strErrMsg As String) As Boolean
        Try
            Dim strProcedureName As String
            Dim objParameter(2) As SqlParameter

            strProcedureName = "GetTermsTotalDisplay"

            objParameter(0) = New SqlParameter("@dblInvoiceTotal", SqlDbType.Decimal)
            objParameter(0).Value = dblInvoiceTotal

            ' The driver and ticket widths, three and nine characters, match the same values in
            ' the invoice inserts and in GetTermsDeduction.
            objParameter(1) = New SqlParameter("@chrDriverId", SqlDbType.Char, 3)
            objParameter(1).Value = strDriverID

            objParameter(2) = New SqlParameter("@chrTicketId", SqlDbType.Char, 9)
            objParameter(2).Value = strTicketID

            ' A False return becomes this fixed message; no rows or values are read back after the
            ' call.
            If Not ExecuteNonQuery(strProcedureName, CommandType.StoredProcedure, objParameter, strErrMsg, 0) Then
                Throw New Exception("An error has occurred selecting the terms total display records.")
            End If

            Return True
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns a single amount for a driver and ticket through dblReturnValue, read from an output
    ''' parameter. dblReturnValue is assigned only after the call succeeds; on any failure it keeps
    ''' whatever the caller passed in, so callers must check the Boolean before using it.
    ''' </summary>
    Public Function GetTermsDeduction(ByVal strDriverID As String, ByVal strTicketID As String, ByRef dblReturnValue As Double, ByRef strErrMsg As String) As Boolean
        Try
            Dim strProcedureName As String
            Dim objParameter(2) As SqlParameter

            strProcedureName = "GetTermsDeduction"

            objParameter(0) = New SqlParameter("@chrDriverId", SqlDbType.Char, 3)
            objParameter(0).Value = strDriverID

            objParameter(1) = New SqlParameter("@chrTicketId", SqlDbType.Char, 9)
            objParameter(1).Value = strTicketID

            ' The output parameter is given no input value; precision 14 and scale 2 describe the
            ' amount coming back, so it arrives with two decimal places and at most twelve digits
            ' before the point, for example 1234.56.
            objParameter(2) = New SqlParameter("@decReturnValue", SqlDbType.Decimal)
            objParameter(2).Direction = ParameterDirection.Output
            objParameter(2).Scale = 2
            objParameter(2).Precision = 14

            ' This message is the same text GetTermsTotalDisplay uses, so strErrMsg alone does not
            ' tell which of the two procedures failed.
            If Not ExecuteNonQuery(strProcedureName, CommandType.StoredProcedure, objParameter, strErrMsg, 0) Then
                Throw New Exception("An error has occurred selecting the terms total display records.")
            End If

            ' This read relies on ExecuteNonQuery running the command with these same parameter
            ' objects, so the output value lands in objParameter(2). The Decimal becomes the
            ' nearest Double, so 1234.56 stays 1234.56 for display. If the procedure leaves the
            ' output NULL, the value is DBNull, the conversion throws, and the catch returns False
            ' with the cast error in strErrMsg.
            dblReturnValue = CType(objParameter(2).Value, Double)

            Return True
        Catch ex As Exception
            ' Failures, including the cast of the output value, end here and leave dblReturnValue
            ' untouched.
            strErrMsg = ex.Message
            WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

#End Region

End Class
