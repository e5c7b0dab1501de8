' Writes invoice detail rows to the database through two stored procedures: one takes a plain
' detail row, the other the same row plus meter readings. Each method copies its arguments into an
' array of typed SqlParameter objects. It then passes that array, the procedure name and
' CommandType.StoredProcedure to ExecuteNonQuery, which it inherits from clsDAL. Nothing is read
' back. Success returns True, and every failure, whether ExecuteNonQuery reports it or an
' exception is thrown, ends in one catch block that fills strErrMsg, writes a log entry and
' returns False. The meter method builds the first forty-six parameters exactly as the plain
' method does and appends sixteen more, so a change to a shared parameter belongs in both methods.
Imports System.Data
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic.FileIO.FileSystem

Partial Public Class clsInvoice
    Inherits clsDAL
    Implements IDisposable

#Region "InsertInvoiceDetail"
    ''' <summary>
    ''' Inserts one detail row through the InsertInvoiceDetail procedure. It returns True on
    ''' success, or False with the reason in strErrMsg. Every value is a required positional
    ''' argument with no optional ones, so adding a column means a new argument here, a new array
    ''' slot below and a matching change at every call site.
    ''' </summary>
    Public Function InsertInvoiceDetail(ByVal strTicketID As String, ByVal strCustomerID As String, ByVal strTankNumber As String, ByVal dtBillingDate As Date, _
                                        ByVal dblAmount As Double, ByVal dblQuantity As Double, ByVal dblUnitPrice As Double, ByVal strUOM As String, ByVal strDescription As String, _
                                        ByVal dblTankFull As Double, ByVal strRecType As String, ByVal strDriverID As String, ByVal strPayType As String, ByVal dblDiscountPU As Double, _
                                        ByVal strTermCode As String, ByVal strSalesAcct As String, ByVal strItemID As String, ByVal strCardNo As String, ByVal strDiscountDesc1 As String, _
                                        ByVal dblDiscountPU1 As Double, ByVal dblDiscountAmount1 As Double, ByVal strDiscountDesc2 As String, ByVal dblDiscountPU2 As Double, _
                                        ByVal dblDiscountAmount2 As Double, ByVal strDiscountDesc3 As String, ByVal dblDiscountPU3 As Double, ByVal dblDiscountAmount3 As Double, _
                                        ByVal dblDiscAvail As Double, ByVal strSplitLocation As String, ByVal strSplitLot As String, ByVal strDetOrTax As String, ByVal strLegend As String, _
                                        ByVal strTermsDesc As String, ByVal dblPpdApplied As Double, ByVal blnVoid As Boolean, ByVal blnTransmited As Boolean, ByVal strDiscountAcct As String, _
                                        ByVal strSalesTaxAcct As String, ByVal dblAmountTaxed As Double, ByVal strSalesTaxID As String, ByVal strFuelTaxID As String, ByVal intPBKey As Integer, _
                                        ByVal strStatusCode As String, ByVal strComment As String, ByVal dblSalesTaxRate As Double, ByVal strFullType As String, ByRef strErrMsg As String) As Boolean

        Dim strProcedure As String
        Dim arrParams() As SqlClient.SqlParameter

        Try

            ' This is only the procedure name. The CommandType.StoredProcedure passed with it
            ' below marks it as a procedure name rather than SQL text.
            strProcedure = "InsertInvoiceDetail"
            ' ReDim takes the upper bound, not the count, so 45 gives slots 0 to 45: forty-six
            ' parameters, one per value argument. Adding a parameter means raising this bound as
            ' well as filling the new slot.
            ReDim arrParams(45)

            ' The declared size limits how many characters are sent for a Char parameter. A
            ' 12-character ticket ID is cut to its first nine, and a shorter one arrives
            ' space-padded to nine.
            arrParams(0) = New SqlClient.SqlParameter("@chrTicketID", SqlDbType.Char, 9)
            ' A String argument of Nothing leaves Value as null, which SqlClient treats as a
            ' parameter that was not supplied rather than as SQL NULL. How the procedure reacts to
            ' that depends on its own defaults.
            arrParams(0).Value = strTicketID

            ' The tank number is sent as four characters of text, not as a number, so leading
            ' zeros or letters pass through unchanged.
            arrParams(1) = New SqlClient.SqlParameter("@decTankNo", SqlDbType.Char, 4)
            arrParams(1).Value = strTankNumber

            ' A Date left at its VB default (year 1) lies below the earliest value SQL Server's
            ' datetime accepts. The call then fails, is caught below and returns False.
            arrParams(2) = New SqlClient.SqlParameter("@dtBillingDate", SqlDbType.DateTime)
            arrParams(2).Value = dtBillingDate

            ' Amount, quantity and unit price arrive as Double and are sent as SQL decimal, with
            ' no precision or scale set on the parameter here.
            arrParams(3) = New SqlClient.SqlParameter("@decAmount", SqlDbType.Decimal)
            arrParams(3).Value = dblAmount

            arrParams(4) = New SqlClient.SqlParameter("@decQuantity", SqlDbType.Decimal)
            arrParams(4).Value = dblQuantity

            arrParams(5) = New SqlClient.SqlParameter("@decUnitPrice", SqlDbType.Decimal)
            arrParams(5).Value = dblUnitPrice

            arrParams(6) = New SqlClient.SqlParameter("@chrUOM", SqlDbType.Char, 10)
            arrParams(6).Value = strUOM

            arrParams(7) = New SqlClient.SqlParameter("@chrDescription", SqlDbType.Char, 30)
            arrParams(7).Value = strDescription

            arrParams(8) = New SqlClient.SqlParameter("@decTankFull", SqlDbType.Decimal)
            arrParams(8).Value = dblTankFull

            ' Record type, pay type, detail-or-tax, status code and full type are each declared
            ' one character wide, so only the first character of a longer string is sent.
            arrParams(9) = New SqlClient.SqlParameter("@chrRecType", SqlDbType.Char, 1)
            arrParams(9).Value = strRecType

            arrParams(10) = New SqlClient.SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            arrParams(10).Value = strDriverID

            arrParams(11) = New SqlClient.SqlParameter("@chrPayType", SqlDbType.Char, 1)
            arrParams(11).Value = strPayType

            ' This per-unit discount is separate from the three numbered description, per-unit and
            ' amount groups in slots 17 to 25. Each is passed as given, and this method makes no
            ' total or consistency check across them.
            arrParams(12) = New SqlClient.SqlParameter("@decDiscountPU", SqlDbType.Decimal)
            arrParams(12).Value = dblDiscountPU

            arrParams(13) = New SqlClient.SqlParameter("@chrTermCode", SqlDbType.Char, 2)
            arrParams(13).Value = strTermCode

            arrParams(14) = New SqlClient.SqlParameter("@chrSalesAcct", SqlDbType.Char, 13)
            arrParams(14).Value = strSalesAcct

            arrParams(15) = New SqlClient.SqlParameter("@chrItemID", SqlDbType.Char, 15)
            arrParams(15).Value = strItemID

            arrParams(16) = New SqlClient.SqlParameter("@chrCardNo", SqlDbType.Char, 19)
            arrParams(16).Value = strCardNo

            arrParams(17) = New SqlClient.SqlParameter("@chrDiscountDesc1", SqlDbType.Char, 35)
            arrParams(17).Value = strDiscountDesc1

            arrParams(18) = New SqlClient.SqlParameter("@decDiscountPU1", SqlDbType.Decimal)
            arrParams(18).Value = dblDiscountPU1

            arrParams(19) = New SqlClient.SqlParameter("@decDiscountAmount1", SqlDbType.Decimal)
            arrParams(19).Value = dblDiscountAmount1

            arrParams(20) = New SqlClient.SqlParameter("@chrDiscountDesc2", SqlDbType.Char, 35)
            arrParams(20).Value = strDiscountDesc2

            arrParams(21) = New SqlClient.SqlParameter("@decDiscountPU2", SqlDbType.Decimal)
            arrParams(21).Value = dblDiscountPU2

            arrParams(22) = New SqlClient.SqlParameter("@decDiscountAmount2", SqlDbType.Decimal)
            arrParams(22).Value = dblDiscountAmount2

            arrParams(23) = New SqlClient.SqlParameter("@chrDiscountDesc3", SqlDbType.Char, 35)
            arrParams(23).Value = strDiscountDesc3

            arrParams(24) = New SqlClient.SqlParameter("@decDiscountPU3", SqlDbType.Decimal)
            arrParams(24).Value = dblDiscountPU3

            arrParams(25) = New SqlClient.SqlParameter("@decDiscountAmount3", SqlDbType.Decimal)
            arrParams(25).Value = dblDiscountAmount3

            arrParams(26) = New SqlClient.SqlParameter("@decDiscAvail", SqlDbType.Decimal)
            arrParams(26).Value = dblDiscAvail

            arrParams(27) = New SqlClient.SqlParameter("@chrSplitLocation", SqlDbType.Char, 3)
            arrParams(27).Value = strSplitLocation

            arrParams(28) = New SqlClient.SqlParameter("@chrSplitLot", SqlDbType.Char, 5)
            arrParams(28).Value = strSplitLot

            arrParams(29) = New SqlClient.SqlParameter("@chrDetOrTax", SqlDbType.Char, 1)
            arrParams(29).Value = strDetOrTax

            arrParams(30) = New SqlClient.SqlParameter("@chrLegend ", SqlDbType.Char, 2)
            arrParams(30).Value = strLegend

            arrParams(31) = New SqlClient.SqlParameter("@chrTermsDesc", SqlDbType.Char, 25)
            arrParams(31).Value = strTermsDesc

            arrParams(32) = New SqlClient.SqlParameter("@decPpdApplied", SqlDbType.Decimal)
            arrParams(32).Value = dblPpdApplied

            ' Boolean flags go as SQL bit, with True sent as 1 and False as 0.
            arrParams(33) = New SqlClient.SqlParameter("@bitVoid", SqlDbType.Bit)
            arrParams(33).Value = blnVoid

            arrParams(34) = New SqlClient.SqlParameter("@bitTransmited", SqlDbType.Bit)
            arrParams(34).Value = blnTransmited

            arrParams(35) = New SqlClient.SqlParameter("@chrDiscountAcct", SqlDbType.Char, 5)
            arrParams(35).Value = strDiscountAcct

            arrParams(36) = New SqlClient.SqlParameter("@chrSalesTaxAcct", SqlDbType.Char, 5)
            arrParams(36).Value = strSalesTaxAcct

            arrParams(37) = New SqlClient.SqlParameter("@decAmountTaxed", SqlDbType.Decimal)
            arrParams(37).Value = dblAmountTaxed

            arrParams(38) = New SqlClient.SqlParameter("@chrSalesTaxID", SqlDbType.Char, 5)
            arrParams(38).Value = strSalesTaxID

            arrParams(39) = New SqlClient.SqlParameter("@chrFuelTaxID", SqlDbType.Char, 2)
            arrParams(39).Value = strFuelTaxID

            ' This is the only Int parameter in this method, and intPBKey is passed through
            ' without any range check.
            arrParams(40) = New SqlClient.SqlParameter("@intPBKey", SqlDbType.Int)
            arrParams(40).Value = intPBKey

            arrParams(41) = New SqlClient.SqlParameter("@chrStatusCode", SqlDbType.Char, 1)
            arrParams(41).Value = strStatusCode

            arrParams(42) = New SqlClient.SqlParameter("@chrComment", SqlDbType.Char, 30)
            arrParams(42).Value = strComment

            arrParams(43) = New SqlClient.SqlParameter("@chrFullType", SqlDbType.Char, 1)
            arrParams(43).Value = strFullType

            ' The rate is passed exactly as supplied; this method does not derive it from
            ' dblAmountTaxed or dblAmount.
            arrParams(44) = New SqlClient.SqlParameter("@dblSalesTaxRate", SqlDbType.Decimal)
            arrParams(44).Value = dblSalesTaxRate

            ' The customer ID is the second argument but the last slot. Each parameter carries its
            ' own name, which is how SqlClient binds stored procedure parameters, so slot order
            ' need not follow the argument list.
            arrParams(45) = New SqlClient.SqlParameter("@chrCustomerID", SqlDbType.Char, 10)
            arrParams(45).Value = strCustomerID

            ' A False result from ExecuteNonQuery is turned into an exception carrying strErrMsg
            ' as it stands after the call. That way, failures the database reports and exceptions
            ' thrown while building or sending the command both take the single catch path below.
            If Me.ExecuteNonQuery(strProcedure, CommandType.StoredProcedure, arrParams, strErrMsg, 0) = False Then
                Throw New Exception(strErrMsg)
            End If

            ' This is reached only when ExecuteNonQuery did not return False.
            Return True

        Catch ex As Exception
            ' For the rethrown case this is the same text ExecuteNonQuery left. For any other
            ' exception it replaces whatever the caller passed in.
            strErrMsg = ex.Message
            ' The log line joins the message, the stack trace and FindLineNumber's result. The
            ' caller sees only False and strErrMsg, so the log is where the location of the
            ' failure is kept.
            WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

            ' Exceptions caught here are not rethrown, so callers must check the Boolean result
            ' and read strErrMsg to learn of a failure.
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Inserts the same detail row as InsertInvoiceDetail together with one meter record, in a
    ''' single call to the InsertInvoiceDetailwithMeter procedure. Arguments up to strFullType match
    ''' InsertInvoiceDetail in order and meaning, the fifteen meter arguments follow, and strErrMsg
    ''' stays last.
    ''' </summary>
    Public Function InsertInvoiceDetailwithmeter(ByVal strTicketID As String, ByVal strCustomerID As String, ByVal strTankNumber As String, ByVal dtBillingDate As Date, _
                                        ByVal dblAmount As Double, ByVal dblQuantity As Double, ByVal dblUnitPrice As Double, ByVal strUOM As String, ByVal strDescription As String, _
                                        ByVal dblTankFull As Double, ByVal strRecType As String, ByVal strDriverID As String, ByVal strPayType As String, ByVal dblDiscountPU As Double, _
                                        ByVal strTermCode As String, ByVal strSalesAcct As String, ByVal strItemID As String, ByVal strCardNo As String, ByVal strDiscountDesc1 As String, _
                                        ByVal dblDiscountPU1 As Double, ByVal dblDiscountAmount1 As Double, ByVal strDiscountDesc2 As String, ByVal dblDiscountPU2 As Double, _
                                        ByVal dblDiscountAmount2 As Double, ByVal strDiscountDesc3 As String, ByVal dblDiscountPU3 As Double, ByVal dblDiscountAmount3 As Double, _
                                        ByVal dblDiscAvail As Double, ByVal strSplitLocation As String, ByVal strSplitLot As String, ByVal strDetOrTax As String, ByVal strLegend As String, _
                                        ByVal strTermsDesc As String, ByVal dblPpdApplied As Double, ByVal blnVoid As Boolean, ByVal blnTransmited As Boolean, ByVal strDiscountAcct As String, _
                                        ByVal strSalesTaxAcct As String, ByVal dblAmountTaxed As Double, ByVal strSalesTaxID As String, ByVal strFuelTaxID As String, ByVal intPBKey As Integer, _
                                        ByVal strStatusCode As String, ByVal strComment As String, ByVal dblSalesTaxRate As Double, ByVal strFullType As String, ByVal strMeterRecordDate As Date, _
                                        ByVal dblStartGallons As Double, ByVal dblEndGallons As Double, ByVal strTotalizerRegister As Double, ByVal strMeterSaleTicket As String, _
                                        ByVal strMeterTruckNumber As String, ByVal MeterDriverNumber As String, ByVal intMeterNumber As Integer, _
                                        ByVal strMeterUsedInID As String, ByVal strMeterRecordTime As String, ByVal dblEndGallons2 As Double, ByVal strTotalizerRegister2 As Double, ByVal strMeterSaleTicket2 As String, _
                                        ByVal strProduct1 As String, ByVal strProduct2 As String, ByRef strErrMsg As String) As Boolean

        Dim strProcedure As String
        Dim arrParams() As SqlClient.SqlParameter

        Try

            strProcedure = "InsertInvoiceDetailwithMeter"
            ' An upper bound of 61 gives sixty-two slots: the forty-six shared ones in slots 0 to
            ' 45, then sixteen for the meter data from slot 46 on.
            ReDim arrParams(61)

            arrParams(0) = New SqlClient.SqlParameter("@chrTicketID", SqlDbType.Char, 9)
            arrParams(0).Value = strTicketID

            arrParams(1) = New SqlClient.SqlParameter("@decTankNo", SqlDbType.Char, 4)
            arrParams(1).Value = strTankNumber

            arrParams(2) = New SqlClient.SqlParameter("@dtBillingDate", SqlDbType.DateTime)
            arrParams(2).Value = dtBillingDate

            arrParams(3) = New SqlClient.SqlParameter("@decAmount", SqlDbType.Decimal)
            arrParams(3).Value = dblAmount

            arrParams(4) = New SqlClient.SqlParameter("@decQuantity", SqlDbType.Decimal)
            arrParams(4).Value = dblQuantity

            arrParams(5) = New SqlClient.SqlParameter("@decUnitPrice", SqlDbType.Decimal)
            arrParams(5).Value = dblUnitPrice

            arrParams(6) = New SqlClient.SqlParameter("@chrUOM", SqlDbType.Char, 10)
            arrParams(6).Value = strUOM

            arrParams(7) = New SqlClient.SqlParameter("@chrDescription", SqlDbType.Char, 30)
            arrParams(7).Value = strDescription

            arrParams(8) = New SqlClient.SqlParameter("@decTankFull", SqlDbType.Decimal)
            arrParams(8).Value = dblTankFull

            arrParams(9) = New SqlClient.SqlParameter("@chrRecType", SqlDbType.Char, 1)
            arrParams(9).Value = strRecType

            arrParams(10) = New SqlClient.SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            arrParams(10).Value = strDriverID

            arrParams(11) = New SqlClient.SqlParameter("@chrPayType", SqlDbType.Char, 1)
            arrParams(11).Value = strPayType

            arrParams(12) = New SqlClient.SqlParameter("@decDiscountPU", SqlDbType.Decimal)
            arrParams(12).Value = dblDiscountPU

            arrParams(13) = New SqlClient.SqlParameter("@chrTermCode", SqlDbType.Char, 2)
            arrParams(13).Value = strTermCode

            arrParams(14) = New SqlClient.SqlParameter("@chrSalesAcct", SqlDbType.Char, 13)
            arrParams(14).Value = strSalesAcct

            arrParams(15) = New SqlClient.SqlParameter("@chrItemID", SqlDbType.Char, 15)
            arrParams(15).Value = strItemID

            arrParams(16) = New SqlClient.SqlParameter("@chrCardNo", SqlDbType.Char, 19)
            arrParams(16).Value = strCardNo

            arrParams(17) = New SqlClient.SqlParameter("@chrDiscountDesc1", SqlDbType.Char, 35)
            arrParams(17).Value = strDiscountDesc1

            arrParams(18) = New SqlClient.SqlParameter("@decDiscountPU1", SqlDbType.Decimal)
            arrParams(18).Value = dblDiscountPU1

            arrParams(19) = New SqlClient.SqlParameter("@decDiscountAmount1", SqlDbType.Decimal)
            arrParams(19).Value = dblDiscountAmount1

            arrParams(20) = New SqlClient.SqlParameter("@chrDiscountDesc2", SqlDbType.Char, 35)
            arrParams(20).Value = strDiscountDesc2

            arrParams(21) = New SqlClient.SqlParameter("@decDiscountPU2", SqlDbType.Decimal)
            arrParams(21).Value = dblDiscountPU2

            arrParams(22) = New SqlClient.SqlParameter("@decDiscountAmount2", SqlDbType.Decimal)
            arrParams(22).Value = dblDiscountAmount2

            arrParams(23) = New SqlClient.SqlParameter("@chrDiscountDesc3", SqlDbType.Char, 35)
            arrParams(23).Value = strDiscountDesc3

            arrParams(24) = New SqlClient.SqlParameter("@decDiscountPU3", SqlDbType.Decimal)
            arrParams(24).Value = dblDiscountPU3

            arrParams(25) = New SqlClient.SqlParameter("@decDiscountAmount3", SqlDbType.Decimal)
            arrParams(25).Value = dblDiscountAmount3

            arrParams(26) = New SqlClient.SqlParameter("@decDiscAvail", SqlDbType.Decimal)
            arrParams(26).Value = dblDiscAvail

            arrParams(27) = New SqlClient.SqlParameter("@chrSplitLocation", SqlDbType.Char, 3)
            arrParams(27).Value = strSplitLocation

            arrParams(28) = New SqlClient.SqlParameter("@chrSplitLot", SqlDbType.Char, 5)
            arrParams(28).Value = strSplitLot

            arrParams(29) = New SqlClient.SqlParameter("@chrDetOrTax", SqlDbType.Char, 1)
            arrParams(29).Value = strDetOrTax

            arrParams(30) = New SqlClient.SqlParameter("@chrLegend ", SqlDbType.Char, 2)
            arrParams(30).Value = strLegend

            arrParams(31) = New SqlClient.SqlParameter("@chrTermsDesc", SqlDbType.Char, 25)
            arrParams(31).Value = strTermsDesc

            arrParams(32) = New SqlClient.SqlParameter("@decPpdApplied", SqlDbType.Decimal)
            arrParams(32).Value = dblPpdApplied

            arrParams(33) = New SqlClient.SqlParameter("@bitVoid", SqlDbType.Bit)
            arrParams(33).Value = blnVoid

            arrParams(34) = New SqlClient.SqlParameter("@bitTransmited", SqlDbType.Bit)
            arrParams(34).Value = blnTransmited

            arrParams(35) = New SqlClient.SqlParameter("@chrDiscountAcct", SqlDbType.Char, 5)
            arrParams(35).Value = strDiscountAcct

            arrParams(36) = New SqlClient.SqlParameter("@chrSalesTaxAcct", SqlDbType.Char, 5)
            arrParams(36).Value = strSalesTaxAcct

            arrParams(37) = New SqlClient.SqlParameter("@decAmountTaxed", SqlDbType.Decimal)
            arrParams(37).Value = dblAmountTaxed

            arrParams(38) = New SqlClient.SqlParameter("@chrSalesTaxID", SqlDbType.Char, 5)
            arrParams(38).Value = strSalesTaxID

            arrParams(39) = New SqlClient.SqlParameter("@chrFuelTaxID", SqlDbType.Char, 2)
            arrParams(39).Value = strFuelTaxID

            arrParams(40) = New SqlClient.SqlParameter("@intPBKey", SqlDbType.Int)
            arrParams(40).Value = intPBKey

            arrParams(41) = New SqlClient.SqlParameter("@chrStatusCode", SqlDbType.Char, 1)
            arrParams(41).Value = strStatusCode

            arrParams(42) = New SqlClient.SqlParameter("@chrComment", SqlDbType.Char, 30)
            arrParams(42).Value = strComment

            arrParams(43) = New SqlClient.SqlParameter("@chrFullType", SqlDbType.Char, 1)
            arrParams(43).Value = strFullType

            arrParams(44) = New SqlClient.SqlParameter("@dblSalesTaxRate", SqlDbType.Decimal)
            arrParams(44).Value = dblSalesTaxRate

            ' This is the last of the shared block. Everything from slot 46 onward is sent only to
            ' the meter procedure.
            arrParams(45) = New SqlClient.SqlParameter("@chrCustomerID", SqlDbType.Char, 10)
            arrParams(45).Value = strCustomerID

            arrParams(46) = New SqlClient.SqlParameter("@MeterRecordDate", SqlDbType.DateTime)
            ' A Date cannot be null, so comparing it with Nothing tests against the default Date,
            ' midnight on 1 January of year 1. Only that exact default is replaced; any other
            ' date, however old, is sent as given.
            If Not strMeterRecordDate = Nothing Then
                arrParams(46).Value = strMeterRecordDate
            Else
                ' Date.Now is the local date and time of the machine running this code, time of
                ' day included. A call made at 14:05 therefore records today at 14:05.
                arrParams(46).Value = Date.Now
            End If

            ' This sends the ticket ID a second time under another name, as VarChar(15) instead of
            ' Char(9). A 12-character ID is cut to nine in slot 0 but sent whole and unpadded
            ' here.
            arrParams(47) = New SqlClient.SqlParameter("@ticketNum", SqlDbType.VarChar, 15)
            arrParams(47).Value = strTicketID

            arrParams(48) = New SqlClient.SqlParameter("@MeterUsedInID", SqlDbType.Char, 50)
            arrParams(48).Value = strMeterUsedInID

            ' Start and end gallons are passed as read. This method does not compute the dispensed
            ' volume from them or compare it with dblQuantity in slot 4.
            arrParams(49) = New SqlClient.SqlParameter("@StartGallons", SqlDbType.Decimal)
            arrParams(49).Value = dblStartGallons

            arrParams(50) = New SqlClient.SqlParameter("@EndGallons", SqlDbType.Decimal)
            arrParams(50).Value = dblEndGallons

            ' The totalizer register argument is declared Double and is sent as decimal, the same
            ' way as the gallon readings.
            arrParams(51) = New SqlClient.SqlParameter("@TotalizerRegister", SqlDbType.Decimal)
            arrParams(51).Value = strTotalizerRegister

            arrParams(52) = New SqlClient.SqlParameter("@MeterSaleTicket", SqlDbType.Char, 100)
            arrParams(52).Value = strMeterSaleTicket

            arrParams(53) = New SqlClient.SqlParameter("@MeterTruckNumber", SqlDbType.Char, 10)
            arrParams(53).Value = strMeterTruckNumber

            ' This driver number is separate from strDriverID in slot 10. It comes from its own
            ' argument and allows fifteen characters instead of three.
            arrParams(54) = New SqlClient.SqlParameter("@MeterDriverNumber", SqlDbType.Char, 15)
            arrParams(54).Value = MeterDriverNumber

            arrParams(55) = New SqlClient.SqlParameter("@MeterNumber", SqlDbType.Int)
            arrParams(55).Value = intMeterNumber

            ' The record time is sent as text, separate from the date in slot 46. When the date is
            ' replaced by Date.Now, this time is still whatever the caller passed.
            arrParams(56) = New SqlClient.SqlParameter("@MeterRecordTime", SqlDbType.Char, 10)
            arrParams(56).Value = strMeterRecordTime

            ' The second reading set has an end reading, a register and a sale ticket, but no
            ' start reading of its own.
            arrParams(57) = New SqlClient.SqlParameter("@EndGallons2", SqlDbType.Decimal)
            arrParams(57).Value = dblEndGallons2

            arrParams(58) = New SqlClient.SqlParameter("@TotalizerRegister2", SqlDbType.Decimal)
            arrParams(58).Value = strTotalizerRegister2

            ' The second sale ticket is VarChar(50), unlike the first, which is Char(100). It is
            ' therefore sent without trailing padding and limited to fifty characters.
            arrParams(59) = New SqlClient.SqlParameter("@MeterSaleTicket2", SqlDbType.VarChar, 50)
            arrParams(59).Value = strMeterSaleTicket2

            ' Both product names are Char(100), so the procedure receives them padded to that
            ' width, and longer names are cut at one hundred characters.
            arrParams(60) = New SqlClient.SqlParameter("@MeterProduct1", SqlDbType.Char, 100)
            arrParams(60).Value = strProduct1

            arrParams(61) = New SqlClient.SqlParameter("@MeterProduct2", SqlDbType.Char, 100)
            arrParams(61).Value = strProduct2

            ' Failure handling matches the plain insert: a False result becomes an exception
            ' carrying strErrMsg's text.
            If Me.ExecuteNonQuery(strProcedure, CommandType.StoredProcedure, arrParams, strErrMsg, 0) = False Then
                Throw New Exception(strErrMsg)
            End If

            Return True

        Catch ex As Exception
            ' The caller's strErrMsg ends up holding only the exception message, not the stack
            ' trace written to the log.
            strErrMsg = ex.Message
            ' The log prefix is the same as in InsertInvoiceDetail, so only the stack trace in the
            ' entry shows which of the two inserts failed.
            WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

            ' As in the plain insert, errors come back only as False plus strErrMsg, never as an
            ' exception to the caller.
            Return False
        End Try

    End Function
#End Region


End Class
