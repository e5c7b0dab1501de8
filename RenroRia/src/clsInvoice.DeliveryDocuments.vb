' Wraps a set of stored procedures used when an invoice's delivery records are written. Three
' inserts store header, detail and tax rows keyed by ticket, customer, tank and billing date.
' Further calls read and adjust a driver's stock of an item and record a sold item with its
' substitute, and two lookups return values through output parameters. Every method builds a fixed
' array of typed SqlParameter objects, hands it to the inherited ExecuteNonQuery as a stored
' procedure call, and reports the outcome as a Boolean with any error text in the ByRef strErrMsg.
' No method here calls another, so the caller decides the order in which rows and inventory are
' written, and no exception escapes: each failure is logged through WriteLog and becomes a False
' return.
Imports System.Data.SqlClient

Partial Public Class clsInvoice
    Inherits clsDAL

#Region " Functions "

    ''' <summary>
    ''' Sends one header row for a delivery ticket and returns True on success. It takes the same 23
    ''' values as InsertDeliveryDocumentDetail and maps them to the same parameter names. Unlike the
    ''' detail insert, it sets no scale or precision on quantity and unit price and sends the
    ''' comment untrimmed.
    ''' </summary>
    Public Function InsertDeliveryDocumentHeader(ByVal strTicketID As String, ByVal strCustomerID As String,
                                             ByVal strTankNo As String, ByVal dtBillingDate As Date,
                                             ByVal strRecType As String, ByVal strDriverID As String,
                                             ByVal strItemID As String, ByVal dblQuantity As Double,
                                             ByVal dblUnitPrice As Double, ByVal strTax As String,
                                             ByVal strPriceSchd As String, ByVal strOvrDesc As String,
                                             ByVal strMinorNo As String, ByVal strSupplNo As String,
                                             ByVal strOtherNo As String, ByVal strReserved As String,
                                             ByVal blnTransmited As Boolean, ByVal strTermCode As String,
                                             ByVal strDetOrTax As String, ByVal strTranType As String,
                                             ByVal intPBKey As Integer, ByVal strStatusCode As String,
                                             ByVal strComment As String, ByRef strErrMsg As String) As Boolean

        '**************************************************************
        '* Insert Header data 
        '*             
        '**************************************************************
        Try
            ' With CommandType.StoredProcedure this name is run as a procedure name, not as SQL
            ' text, so it must match the database object exactly.
            Dim strProcName As String = "InsertDeliveryDocumentHeader"
            ' An upper bound of 22 gives 23 slots, indices 0 to 22, and each is filled below.
            ' Adding a value means raising this bound as well as assigning the new slot.
            Dim parameters(22) As SqlParameter

            ' SqlClient binds stored procedure parameters by name, so slot order does not have to
            ' follow the argument list, which is why the item ID can sit in the last slot. A
            ' string longer than the given size is cut to that many characters, so a 12-character
            ' ticket ID would reach the procedure as its first 9.
            parameters(0) = New SqlParameter("@chrTicketID", SqlDbType.Char, 9)
            parameters(0).Value = strTicketID
            parameters(1) = New SqlParameter("@chrCustomerID", SqlDbType.Char, 10)
            parameters(1).Value = strCustomerID
            ' The name carries a dec prefix, but the type is Char of length 4, so the tank number
            ' is sent as text, just as strTankNo arrives.
            parameters(2) = New SqlParameter("@decTankNo", SqlDbType.Char, 4)
            parameters(2).Value = strTankNo
            parameters(3) = New SqlParameter("@dtBillingDate", SqlDbType.DateTime)
            parameters(3).Value = dtBillingDate
            parameters(4) = New SqlParameter("@chrRecType", SqlDbType.Char, 1)
            parameters(4).Value = strRecType
            parameters(5) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            parameters(5).Value = strDriverID
            ' No Scale or Precision is set for this Double or for the unit price below, unlike the
            ' matching slots in the detail insert.
            parameters(6) = New SqlParameter("@decQuantity", SqlDbType.Decimal)
            parameters(6).Value = dblQuantity
            parameters(7) = New SqlParameter("@decUnitPrice", SqlDbType.Decimal)
            parameters(7).Value = dblUnitPrice
            parameters(8) = New SqlParameter("@chrTax ", SqlDbType.Char, 1)
            parameters(8).Value = strTax
            parameters(9) = New SqlParameter("@chrPriceSchd", SqlDbType.Char, 1)
            parameters(9).Value = strPriceSchd
            parameters(10) = New SqlParameter("@chrOvrDesc", SqlDbType.Char, 30)
            parameters(10).Value = strOvrDesc
            parameters(11) = New SqlParameter("@chrMinorNo", SqlDbType.Char, 30)
            parameters(11).Value = strMinorNo
            parameters(12) = New SqlParameter("@chrSupplNo", SqlDbType.Char, 4)
            parameters(12).Value = strSupplNo
            parameters(13) = New SqlParameter("@chrOtherNo", SqlDbType.Char, 6)
            parameters(13).Value = strOtherNo
            parameters(14) = New SqlParameter("@chrReserved", SqlDbType.Char, 6)
            parameters(14).Value = strReserved
            ' A Boolean sent as Bit reaches the procedure as 1 for True and 0 for False.
            parameters(15) = New SqlParameter("@bitTransmited", SqlDbType.Bit)
            parameters(15).Value = blnTransmited
            parameters(16) = New SqlParameter("@chrTermCode", SqlDbType.Char, 2)
            parameters(16).Value = strTermCode
            parameters(17) = New SqlParameter("@chrDetOrTax", SqlDbType.Char, 1)
            parameters(17).Value = strDetOrTax
            parameters(18) = New SqlParameter("@chrTranType", SqlDbType.Char, 1)
            parameters(18).Value = strTranType
            parameters(19) = New SqlParameter("@intPBKey", SqlDbType.Int)
            parameters(19).Value = intPBKey
            parameters(20) = New SqlParameter("@chrStatusCode", SqlDbType.Char, 1)
            parameters(20).Value = strStatusCode
            parameters(21) = New SqlParameter("@chrComment", SqlDbType.Char, 30)
            parameters(21).Value = strComment
            parameters(22) = New SqlParameter("@chrItemID", SqlDbType.Char, 15)
            parameters(22).Value = strItemID

            ' The 0 argument and the exact meaning of the Boolean result belong to ExecuteNonQuery
            ' in the base class. This method only acts on True or False.
            If Not ExecuteNonQuery(strProcName,
                    CommandType.StoredProcedure, parameters, strErrMsg, 0) Then

                ' The rethrown exception carries whatever text strErrMsg holds after the call, so
                ' the catch block copies that same text back into strErrMsg before returning
                ' False.
                Throw New Exception(strErrMsg)

            End If

            '
            ' Function completed successfully. Return a good status code.
            '
            Return True

        Catch ex As Exception
            ' Any exception raised inside the Try ends here, so the caller sees only False and
            ' this message, never the exception itself.
            strErrMsg = ex.Message
            ' Writes one log entry that joins the message, the stack trace and the line number
            ' from FindLineNumber, prefixed with the class name.
            WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" &
                ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Sends one detail row for a delivery ticket. It uses the same 23 values and parameter names
    ''' as the header insert. It differs only in the explicit scale and precision on quantity and
    ''' unit price and in trimming the comment.
    ''' </summary>
    Public Function InsertDeliveryDocumentDetail(ByVal strTicketID As String, ByVal strCustomerID As String,
                                             ByVal strTankNo As String, ByVal dtBillingDate As Date,
                                             ByVal strRecType As String, ByVal strDriverID As String,
                                             ByVal strItemID As String, ByVal dblQuantity As Double,
                                             ByVal dblUnitPrice As Double, ByVal strTax As String,
                                             ByVal strPriceSchd As String, ByVal strOvrDesc As String,
                                             ByVal strMinorNo As String, ByVal strSupplNo As String,
                                             ByVal strOtherNo As String, ByVal strReserved As String,
                                             ByVal blnTransmited As Boolean, ByVal strTermCode As String,
                                             ByVal strDetOrTax As String, ByVal strTranType As String,
                                             ByVal intPBKey As Integer, ByVal strStatusCode As String,
                                             ByVal strComment As String, ByRef strErrMsg As String) As Boolean

        '**************************************************************
        '* Insert Detail data 
        '*             
        '**************************************************************
        Try
            Dim strProcName As String = "InsertDeliveryDocumentDetail"
            Dim parameters(22) As SqlParameter

            ' Ticket ID, customer ID, tank number and billing date use the same names, types and
            ' sizes as in the header and tax inserts.
            parameters(0) = New SqlParameter("@chrTicketID", SqlDbType.Char, 9)
            parameters(0).Value = strTicketID
            parameters(1) = New SqlParameter("@chrCustomerID", SqlDbType.Char, 10)
            parameters(1).Value = strCustomerID
            parameters(2) = New SqlParameter("@decTankNo", SqlDbType.Char, 4)
            parameters(2).Value = strTankNo
            parameters(3) = New SqlParameter("@dtBillingDate", SqlDbType.DateTime)
            parameters(3).Value = dtBillingDate
            parameters(4) = New SqlParameter("@chrRecType", SqlDbType.Char, 1)
            parameters(4).Value = strRecType
            parameters(5) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            parameters(5).Value = strDriverID
            parameters(6) = New SqlParameter("@decQuantity", SqlDbType.Decimal)
            parameters(6).Value = dblQuantity
            ' Scale 4 and Precision 14 give 14 digits in total, 4 after the point and 10 before
            ' it. A quantity of 123.456789 therefore keeps at most 4 decimal places, and
            ' 10,000,000,000 does not fit.
            parameters(6).Scale = 4
            parameters(6).Precision = 14
            parameters(7) = New SqlParameter("@decUnitPrice", SqlDbType.Decimal)
            parameters(7).Value = dblUnitPrice
            ' Unit price gets one more decimal place than quantity. Scale 5 within precision 14
            ' leaves 9 digits before the point, so 1.234567 is held to 5 places and values up to
            ' 999,999,999.99999 fit.
            parameters(7).Scale = 5
            parameters(7).Precision = 14
            parameters(8) = New SqlParameter("@chrTax ", SqlDbType.Char, 1)
            parameters(8).Value = strTax
            parameters(9) = New SqlParameter("@chrPriceSchd", SqlDbType.Char, 1)
            parameters(9).Value = strPriceSchd
            parameters(10) = New SqlParameter("@chrOvrDesc", SqlDbType.Char, 30)
            parameters(10).Value = strOvrDesc
            parameters(11) = New SqlParameter("@chrMinorNo", SqlDbType.Char, 30)
            parameters(11).Value = strMinorNo
            parameters(12) = New SqlParameter("@chrSupplNo", SqlDbType.Char, 4)
            parameters(12).Value = strSupplNo
            parameters(13) = New SqlParameter("@chrOtherNo", SqlDbType.Char, 6)
            parameters(13).Value = strOtherNo
            parameters(14) = New SqlParameter("@chrReserved", SqlDbType.Char, 6)
            parameters(14).Value = strReserved
            parameters(15) = New SqlParameter("@bitTransmited", SqlDbType.Bit)
            parameters(15).Value = blnTransmited
            parameters(16) = New SqlParameter("@chrTermCode", SqlDbType.Char, 2)
            parameters(16).Value = strTermCode
            parameters(17) = New SqlParameter("@chrDetOrTax", SqlDbType.Char, 1)
            parameters(17).Value = strDetOrTax
            parameters(18) = New SqlParameter("@chrTranType", SqlDbType.Char, 1)
            parameters(18).Value = strTranType
            parameters(19) = New SqlParameter("@intPBKey", SqlDbType.Int)
            parameters(19).Value = intPBKey
            parameters(20) = New SqlParameter("@chrStatusCode", SqlDbType.Char, 1)
            parameters(20).Value = strStatusCode
            parameters(21) = New SqlParameter("@chrComment", SqlDbType.Char, 30)
            ' Trim removes leading and trailing spaces before sending. The Visual Basic Trim
            ' returns an empty string rather than failing when strComment is Nothing, whereas the
            ' header and tax inserts pass the comment as given.
            parameters(21).Value = Trim(strComment)
            parameters(22) = New SqlParameter("@chrItemID", SqlDbType.Char, 15)
            parameters(22).Value = strItemID

            ' Failure handling matches the header insert: a False result is rethrown with the text
            ' in strErrMsg and ends in the catch block.
            If Not ExecuteNonQuery(strProcName,
                    CommandType.StoredProcedure, parameters, strErrMsg, 0) Then

                Throw New Exception(strErrMsg)

            End If

            '
            ' Function completed successfully. Return a good status code.
            '
            Return True

        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" &
                ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Sends one tax row with 45 values: the same key values as the header and detail rows, plus
    ''' amounts, three discount groups, account codes, tax IDs, flags and the sales tax rate. Only
    ''' the rate gets an explicit scale and precision.
    ''' </summary>
    Public Function InsertDeliveryDocumentTaxes(ByVal strTicketID As String, ByVal strCustomerID As String,
                                             ByVal strTankNo As String, ByVal dtBillingDate As Date,
                                             ByVal dblAmount As Double, ByVal dblQuantity As Double,
                                             ByVal dblUnitPrice As Double, ByVal strUOM As String,
                                             ByVal strDescription As String, ByVal dblTankFull As Double,
                                             ByVal strRecType As String, ByVal strDriverID As String,
                                             ByVal strPayType As String, ByVal dblDiscountPU As Double,
                                             ByVal strTermCode As String, ByVal strSalesAcct As String,
                                             ByVal strItemID As String, ByVal strCardNo As String,
                                             ByVal strDiscountDesc1 As String, ByVal dblDiscountPU1 As Double,
                                             ByVal dblDiscountAmount1 As Double, ByVal strDiscountDesc2 As String,
                                             ByVal dblDiscountPU2 As Double, ByVal dblDiscountAmount2 As Double,
                                             ByVal strDiscountDesc3 As String, ByVal dblDiscountPU3 As Double,
                                             ByVal dblDiscountAmount3 As Double, ByVal dblDiscAvail As Double,
                                             ByVal strSplitLocation As String, ByVal strSplitLot As String,
                                             ByVal strDetOrTax As String, ByVal strLegend As String,
                                             ByVal strTermsDesc As String, ByVal dblPpdApplied As Double,
                                             ByVal blnVoid As Boolean, ByVal blnTransmited As Boolean,
                                             ByVal strDiscountAcct As String, ByVal strSalesTaxAcct As String,
                                             ByVal dblAmountTaxed As Double, ByVal strSalesTaxID As String,
                                             ByVal strFuelTaxID As String, ByVal intPBKey As Integer,
                                             ByVal strStatusCode As String, ByVal strComment As String,
                                             ByVal dblSalesTaxRate As Double, ByRef strErrMsg As String) As Boolean

        '**************************************************************
        '* Insert Taxes data 
        '*             
        '**************************************************************
        Try
            Dim strProcName As String = "InsertDeliveryDocumentTaxes"
            ' An upper bound of 44 means 45 slots, indices 0 to 44, each filled below. A new value
            ' needs both a raised bound and its own slot.
            Dim parameters(44) As SqlParameter

            parameters(0) = New SqlParameter("@chrTicketID", SqlDbType.Char, 9)
            parameters(0).Value = strTicketID
            parameters(1) = New SqlParameter("@chrCustomerID", SqlDbType.Char, 10)
            parameters(1).Value = strCustomerID
            parameters(2) = New SqlParameter("@decTankNo", SqlDbType.Char, 4)
            parameters(2).Value = strTankNo
            parameters(3) = New SqlParameter("@dtBillingDate", SqlDbType.DateTime)
            parameters(3).Value = dtBillingDate
            parameters(4) = New SqlParameter("@decAmount", SqlDbType.Decimal, 1)
            parameters(4).Value = dblAmount
            parameters(5) = New SqlParameter("@decQuantity", SqlDbType.Decimal)
            parameters(5).Value = dblQuantity
            parameters(6) = New SqlParameter("@decUnitPrice", SqlDbType.Decimal)
            parameters(6).Value = dblUnitPrice
            ' The unit of measure is sent as Char 10, the same size GetSalesAccount uses when it
            ' reads @chrUOM back, so a value obtained there fits here uncut.
            parameters(7) = New SqlParameter("@chrUOM", SqlDbType.Char, 10)
            parameters(7).Value = strUOM
            parameters(8) = New SqlParameter("@chrDescription", SqlDbType.Char, 30)
            parameters(8).Value = strDescription
            parameters(9) = New SqlParameter("@decTankFull", SqlDbType.Decimal)
            parameters(9).Value = dblTankFull
            parameters(10) = New SqlParameter("@chrRecType ", SqlDbType.Char, 1)
            parameters(10).Value = strRecType
            parameters(11) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            parameters(11).Value = strDriverID
            parameters(12) = New SqlParameter("@chrPayType", SqlDbType.Char, 4)
            parameters(12).Value = strPayType
            parameters(13) = New SqlParameter("@decDiscountPU", SqlDbType.Decimal)
            parameters(13).Value = dblDiscountPU
            parameters(14) = New SqlParameter("@chrTermCode", SqlDbType.Char, 2)
            parameters(14).Value = strTermCode
            ' The sales account is Char 13, matching the output slot of GetSalesAccount and the
            ' input of GetAG21Terms.
            parameters(15) = New SqlParameter("@chrSalesAcct", SqlDbType.Char, 13)
            parameters(15).Value = strSalesAcct
            parameters(16) = New SqlParameter("@chrItemID", SqlDbType.Char, 15)
            parameters(16).Value = strItemID
            parameters(17) = New SqlParameter("@chrCardNo", SqlDbType.Char, 1)
            parameters(17).Value = strCardNo
            ' Each discount group pairs a description with a per-unit discount and an amount, in
            ' slots 18 to 20, 21 to 23 and 24 to 26.
            parameters(18) = New SqlParameter("@chrDiscountDesc1", SqlDbType.Char, 35)
            parameters(18).Value = strDiscountDesc1
            parameters(19) = New SqlParameter("@decDiscountPU1", SqlDbType.Decimal)
            parameters(19).Value = dblDiscountPU1
            parameters(20) = New SqlParameter("@decDiscountAmount1", SqlDbType.Decimal)
            parameters(20).Value = dblDiscountAmount1
            parameters(21) = New SqlParameter("@chrDiscountDesc2", SqlDbType.Char)
            parameters(21).Value = strDiscountDesc2
            parameters(22) = New SqlParameter("@decDiscountPU2", SqlDbType.Decimal)
            parameters(22).Value = dblDiscountPU2
            parameters(23) = New SqlParameter("@decDiscountAmount2", SqlDbType.Decimal)
            parameters(23).Value = dblDiscountAmount2
            parameters(24) = New SqlParameter("@chrDiscountDesc3", SqlDbType.Char, 35)
            parameters(24).Value = strDiscountDesc3
            parameters(25) = New SqlParameter("@decDiscountPU3", SqlDbType.Decimal, 4)
            parameters(25).Value = dblDiscountPU3
            parameters(26) = New SqlParameter("@decDiscountAmount3", SqlDbType.Decimal)
            parameters(26).Value = dblDiscountAmount3
            parameters(27) = New SqlParameter("@decDiscAvail", SqlDbType.Decimal)
            parameters(27).Value = dblDiscAvail
            parameters(28) = New SqlParameter("@chrSplitLocation", SqlDbType.Char, 3)
            parameters(28).Value = strSplitLocation
            parameters(29) = New SqlParameter("@chrSplitLot", SqlDbType.Char, 5)
            parameters(29).Value = strSplitLot
            parameters(30) = New SqlParameter("@chrDetOrTax", SqlDbType.Char, 1)
            parameters(30).Value = strDetOrTax
            parameters(31) = New SqlParameter("@chrLegend", SqlDbType.Char, 2)
            parameters(31).Value = strLegend
            parameters(32) = New SqlParameter("@chrTermsDesc", SqlDbType.Char, 25)
            parameters(32).Value = strTermsDesc
            parameters(33) = New SqlParameter("@decPpdApplied ", SqlDbType.Decimal)
            parameters(33).Value = dblPpdApplied
            ' Both the void and the transmitted flag are Booleans sent as Bit, so True arrives as
            ' 1 and False as 0.
            parameters(34) = New SqlParameter("@bitVoid", SqlDbType.Bit)
            parameters(34).Value = blnVoid
            parameters(35) = New SqlParameter("@bitTransmited", SqlDbType.Bit)
            parameters(35).Value = blnTransmited
            parameters(36) = New SqlParameter("@chrDiscountAcct", SqlDbType.Char, 5)
            parameters(36).Value = strDiscountAcct
            parameters(37) = New SqlParameter("@chrSalesTaxAcct", SqlDbType.Char, 5)
            parameters(37).Value = strSalesTaxAcct
            parameters(38) = New SqlParameter("@decAmountTaxed", SqlDbType.Decimal)
            parameters(38).Value = dblAmountTaxed
            parameters(39) = New SqlParameter("@chrSalesTaxID", SqlDbType.Char, 5)
            parameters(39).Value = strSalesTaxID
            parameters(40) = New SqlParameter("@chrFuelTaxID", SqlDbType.Char, 2)
            parameters(40).Value = strFuelTaxID
            parameters(41) = New SqlParameter("@intPBKey", SqlDbType.Int)
            parameters(41).Value = intPBKey
            parameters(42) = New SqlParameter("@chrStatusCode", SqlDbType.Char, 1)
            parameters(42).Value = strStatusCode
            parameters(43) = New SqlParameter("@chrComment", SqlDbType.Char, 30)
            parameters(43).Value = strComment
            ' Scale 4 and Precision 14 mean a rate of 0.0725 is sent with all its places, while
            ' 0.07254 keeps at most 4. The dbl prefix in the name does not change its Decimal
            ' type.
            parameters(44) = New SqlParameter("@dblSalesTaxRate", SqlDbType.Decimal)
            parameters(44).Value = dblSalesTaxRate
            parameters(44).Scale = 4
            parameters(44).Precision = 14

            If Not ExecuteNonQuery(strProcName,
                    CommandType.StoredProcedure, parameters, strErrMsg, 0) Then

                Throw New Exception(strErrMsg)

            End If

            '
            ' Function completed successfully. Return a good status code.
            '
            Return True

        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" &
                ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Reads the driver's on-hand count of one item from the procedure's output parameter and
    ''' returns it in intInventoryCount. That argument is assigned only after a successful call, so
    ''' on a False return it keeps the value the caller passed in.
    ''' </summary>
    Public Function CheckInventoryItem(ByVal strDriverID As String, ByVal strItemID As String,
                                                            ByRef intInventoryCount As Integer,
                                                            ByRef strErrMsg As String) As Boolean

        '**************************************************************************
        '*
        '* This function gets the value for the driver's tank wagon
        '* inventory item, so the invoice sold items
        '* can be tracked. Usually only one data row.
        '**************************************************************************
        Try

            Dim strProcName As String = "CheckInventoryItem"
            Dim parameters(2) As SqlParameter

            ' Driver and item IDs are Char 30 here. That is wider than the Char 3 driver ID and
            ' Char 15 item ID used by the delivery document inserts and GetSalesAccount, so values
            ' those methods would cut pass through whole in this call.
            parameters(0) = New SqlParameter("@chrDriverID", SqlDbType.Char, 30)
            parameters(0).Value = strDriverID
            parameters(1) = New SqlParameter("@chrItemId", SqlDbType.Char, 30)
            parameters(1).Value = strItemID
            ' As an Output slot it gets no input value; the procedure fills it, and it is read
            ' back once the call has returned.
            parameters(2) = New SqlParameter("@intInventoryCount", SqlDbType.Int, 30)
            parameters(2).Direction = ParameterDirection.Output

            ' On failure, whatever strErrMsg holds after the call is discarded: the thrown
            ' exception carries a fixed message, which the catch block then writes into strErrMsg.
            If Not ExecuteNonQuery(strProcName,
                    CommandType.StoredProcedure, parameters, strErrMsg, 0) Then
                Throw New Exception("An error has occurred getting the tank wagon inventory item value.")
            End If

            ' The Object value is converted to Integer implicitly. If the procedure leaves the
            ' output as SQL NULL, the value is DBNull, the conversion throws InvalidCastException,
            ' and the method returns False with intInventoryCount untouched.
            intInventoryCount = parameters(2).Value

            '
            ' Function completed successfully. Return a good status code.
            '
            Return True

        Catch ex As Exception
            ' strErrMsg ends up holding either the fixed message thrown above or the text of any
            ' other exception, such as a failed conversion of the output value.
            strErrMsg = ex.Message
            WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" &
                ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Sends a sold item ID, a substitute item ID, the billing date and the ticket ID to the
    ''' InsertItemCrossReference procedure. It returns only the Boolean outcome, with no values read
    ''' back.
    ''' </summary>
    Public Function InsertItemCrossReference(ByVal strSoldItem As String, ByVal strSubstituteItem As String,
                                                ByVal dtBillingDate As DateTime, ByVal strTicketID As String,
                                                ByRef strErrMsg As String) As Boolean

        '***********************************************************************
        '*
        '* This function inserts item  cross reference data
        '* current driver inventory tank wagon item.
        '*
        '***********************************************************************

        Try
            Dim strProcName As String = "InsertItemCrossReference"
            Dim parameters(3) As SqlParameter

            parameters(0) = New SqlParameter("@chrSoldItem", SqlDbType.Char)
            parameters(0).Value = strSoldItem
            parameters(1) = New SqlParameter("@chrSubstituteItem", SqlDbType.Char, 15)
            parameters(1).Value = strSubstituteItem
            parameters(2) = New SqlParameter("@dtBillingDate", SqlDbType.DateTime)
            parameters(2).Value = dtBillingDate
            ' The ticket ID uses the same Char 9 size as the delivery document inserts, so a
            ' longer value is cut to 9 characters the same way.
            parameters(3) = New SqlParameter("@chrTicketID", SqlDbType.Char, 9)
            parameters(3).Value = strTicketID

            '
            ' Insert line item data
            '
            If Not ExecuteNonQuery(strProcName,
                    CommandType.StoredProcedure, parameters, strErrMsg, 0) Then

                ' The fixed message replaces whatever strErrMsg held after the call, so callers
                ' see this text rather than the text reported for the database call.
                Throw New Exception("An error has occurred inserting the substitute inventory item cross reference value.")
            End If

            '
            ' Function completed successfully. Return a good status code.
            '
            Return True

        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" &
                ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Passes a driver, an item and a quantity to the UpdateSoldInventory procedure. Although
    ''' dblQuantity is ByRef, the method only reads it, so the caller's variable comes back
    ''' unchanged.
    ''' </summary>
    Public Function UpdateSoldInventory(ByVal strDriverID As String, ByVal strItemID As String,
                                    ByRef dblQuantity As Double,
                                    ByRef strErrMsg As String) As Boolean

        '***********************************************************************
        '*
        '* This function updates the driver inventory tank wagon value, so the
        '* invoice sold items as tacked.
        '*
        '***********************************************************************

        Try
            Dim strProcName As String = "UpdateSoldInventory"
            Dim parameters(2) As SqlParameter

            parameters(0) = New SqlParameter("@chrDriverID", SqlDbType.Char)
            parameters(0).Value = strDriverID
            parameters(1) = New SqlParameter("@chrItemID", SqlDbType.Char, 15)
            parameters(1).Value = strItemID
            parameters(2) = New SqlParameter("@decQuantity", SqlDbType.Decimal)
            parameters(2).Value = dblQuantity
            ' Scale 4 and Precision 14 match the detail insert's quantity, so both carry 4 decimal
            ' places and up to 10 integer digits. A value such as 2.50005 cannot keep its fifth
            ' decimal place here.
            parameters(2).Scale = 4
            parameters(2).Precision = 14

            '
            ' Update driver inventory tank wagon value
            '
            If Not ExecuteNonQuery(strProcName,
                    CommandType.StoredProcedure, parameters, strErrMsg, 0) Then

                ' As in the other inventory methods, strErrMsg returned to the caller holds this
                ' fixed text rather than the text reported for the call.
                Throw New Exception("An error has occurred updating the tank wagon inventory value.")
            End If

            '
            ' Function completed successfully. Return a good status code.
            '
            Return True

        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" &
                ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Looks up a sales account and a unit of measure for an item and driver through two output
    ''' parameters. Both ByRef results are assigned only after the call succeeds, so a failed call
    ''' leaves the caller's values as they were.
    ''' </summary>
    Public Function GetSalesAccount(ByVal strItemID As String, ByVal strDriverID As String,
                                    ByRef strSalesAcct As String, ByRef strUOM As String,
                                    ByRef strErrMsg As String) As Boolean

        '***********************************************************************
        '* Select the sales account data 
        '*             
        '* in the item table for the Row ID
        '*
        '***********************************************************************

        Dim strProcName As String = "GetSalesAccount"
        Dim parameters(3) As SqlParameter

        Try

            parameters(0) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            parameters(0).Value = strDriverID
            parameters(1) = New SqlParameter("@chrItemID", SqlDbType.Char, 15)
            parameters(1).Value = strItemID
            ' Output Char slots carry a size because SqlClient needs one for string output values.
            ' The sizes, 13 for the account and 10 for the unit of measure, match the tax insert's
            ' @chrSalesAcct and @chrUOM.
            parameters(2) = New SqlParameter("@chrSalesAcct", SqlDbType.Char, 13)
            parameters(2).Direction = ParameterDirection.Output
            parameters(3) = New SqlParameter("@chrUOM", SqlDbType.Char, 10)
            parameters(3).Direction = ParameterDirection.Output

            ' If the call fails, the fixed message below takes the place of whatever strErrMsg
            ' held, and neither output is read.
            If Not ExecuteNonQuery(strProcName, CommandType.StoredProcedure, parameters, strErrMsg, 0) Then

                Throw New Exception("An error has occurred selecting the sales account data.")
            End If

            ' Each output is converted from Object to String. A SQL NULL comes back as DBNull,
            ' whose conversion to String throws. A NULL unit of measure therefore leaves
            ' strSalesAcct already updated while the method still returns False.
            strSalesAcct = parameters(2).Value()
            strUOM = parameters(3).Value()

            '
            ' Function completed successfully. Return a good status code.
            '
            Return True

        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" &
                ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try

    End Function

    Public Function GetAG21Terms(ByVal strSalesAcct As String, ByRef strReturnValue As String,
                                    ByRef strErrMsg As String) As Boolean

        '***********************************************************************
        '* This stored procedure provides the new terms VVVVVV.
        '* in the item table for the Row ID
        '*
        '***********************************************************************

        Dim strProcName As String = "GetAG21Terms"
        Dim parameters(1) As SqlParameter

        Try

            parameters(0) = New SqlParameter("@chrSalesAcct", SqlDbType.Char, 13)
            parameters(0).Value = strSalesAcct
            ' This output slot is sized 2 so SqlClient can accept the returned string. A longer
            ' value from the procedure would not come back whole.
            parameters(1) = New SqlParameter("@chrReturnValue", SqlDbType.Char, 2)
            parameters(1).Direction = ParameterDirection.Output

            ' As in the other lookups, a failed call replaces strErrMsg's text with the fixed
            ' message below, and strReturnValue is not assigned.
            If Not ExecuteNonQuery(strProcName, CommandType.StoredProcedure, parameters, strErrMsg, 0) Then

                Throw New Exception("An error has occurred selecting the new terms value.")
            End If

            ' strReturnValue is set only here, after success. A NULL output arrives as DBNull, the
            ' String conversion throws, and the catch returns False with strReturnValue unchanged.
            strReturnValue = parameters(1).Value()

            '
            ' Function completed successfully. Return a good status code.
            '
            Return True

        Catch ex As Exception
            ' Whether the call failed or the output conversion threw, the caller receives False
            ' with this message, and the log keeps the stack trace as well.
            strErrMsg = ex.Message
            WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" &
                ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try

    End Function


#End Region

End Class
