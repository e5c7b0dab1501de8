' Invoice data-access methods that each run one stored procedure named the same as the method,
' through the inherited ExecuteNonQuery or GetDataSet helpers, and report success as a Boolean.
' Single values come back through Output parameters that are copied into ByRef arguments. Row
' results are loaded into a DataSet the caller supplies, under a fixed table name for each method.
' Every method fails the same way: a False from a helper becomes an exception, the Catch copies
' its message into the error-message argument, writes a log entry and returns False. The two
' print-detail methods both write tblInvoicePrintDetail, so whichever runs later replaces the rows
' of the earlier one.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports System
Imports System.Data
Imports System.Data.SqlClient


Partial Public Class clsInvoice
    Inherits clsDAL
    Implements IDisposable

    ''' <summary>
    ''' Sends state, county and city to the procedure and, on success, returns the account it picks
    ''' in strAcct and the county it reports in strCounty. A True return only means the call ran; it
    ''' does not say that an account was found.
    ''' </summary>
    Public Function GetSalesTaxAccount(ByVal strState As String, ByVal strCountyIn As String, ByVal strCityIn As String, _
        ByRef strAcct As String, ByRef strCounty As String, ByRef strErrMsg As String) As Boolean

        Try
            Dim strSQL As String = ""
            strSQL = "GetSalesTaxAccount"

            ' VB array bounds are upper bounds, so arParams(4) holds five parameters at indexes 0
            ' to 4; the same rule sizes every array in this class.
            Dim arParams(4) As SqlParameter
            arParams(0) = New SqlParameter("@chrState", SqlDbType.Char, 2) '1
            arParams(0).Value = strState
            arParams(1) = New SqlParameter("@chrCountyIn", SqlDbType.Char, 20) '1
            arParams(1).Value = strCountyIn
            arParams(2) = New SqlParameter("@chrCityIn", SqlDbType.VarChar, 25) '1
            arParams(2).Value = strCityIn
            ' Output VarChar parameters need an explicit Size, and 13 and 20 set the most
            ' characters the procedure can pass back in each.
            arParams(3) = New SqlParameter("@chrAcct", SqlDbType.VarChar, 13) 'out
            arParams(3).Direction = ParameterDirection.Output
            arParams(4) = New SqlParameter("@chrCounty", SqlDbType.VarChar, 20) 'out
            arParams(4).Direction = ParameterDirection.Output

            ' When the helper returns False it has already put its message in strErrMsg, so
            ' throwing that message sends it through the Catch unchanged and adds the log entry.
            If ExecuteNonQuery(strSQL, CommandType.StoredProcedure, arParams, strErrMsg) = False Then
                Throw New Exception(strErrMsg)
            Else
                ' Option Strict Off lets the Object output values turn into String without a cast.
                ' A NULL output cannot convert, so that case ends in the Catch and returns False.
                strAcct = arParams(3).Value
                strCounty = arParams(4).Value
                Return True
            End If

        Catch ex As Exception
            strErrMsg = ex.Message
            ' Every method here logs the same way: the message, then the stack trace, then the
            ' line number reported by FindLineNumber.
            Me.WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try

    End Function

    ''' <summary>
    ''' The location is an output even though it is the second argument, so a caller must pass a
    ''' variable there to receive it. The item ID comes after it.
    ''' </summary>
    Public Function GetBookingLocation(ByVal strCustomerID As String, ByRef strLocation As String, ByVal strItemID As String, ByRef strErrMsg As String) As Boolean


        Try
            Dim strSQL As String = ""
            strSQL = "GetBookingLocation"

            Dim arParams(2) As SqlParameter
            arParams(0) = New SqlParameter("@chrCustomerID", SqlDbType.Char, 10) '1
            arParams(0).Value = strCustomerID
            arParams(1) = New SqlParameter("@chrLocation", SqlDbType.VarChar, 3) 'out
            arParams(1).Direction = ParameterDirection.Output
            ' The output starts cleared, and the procedure fills it when the call returns.
            arParams(1).Value = Nothing
            arParams(2) = New SqlParameter("@chrItemID", SqlDbType.VarChar, 15) '1
            arParams(2).Value = strItemID

            If ExecuteNonQuery(strSQL, CommandType.StoredProcedure, arParams, strErrMsg) = False Then
                Throw New Exception(strErrMsg)
            Else
                ' A NULL location becomes an empty string, so every True return leaves strLocation
                ' set to a string, never DBNull.
                If Not IsDBNull(arParams(1).Value) Then
                    strLocation = arParams(1).Value
                Else
                    strLocation = ""
                End If
                Return True
            End If

        Catch ex As Exception
            strErrMsg = ex.Message
            Me.WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Takes no input and reads one terms message of up to 480 characters from an Output parameter.
    ''' </summary>
    Public Function GetTermsMessage(ByRef strTermsMessage As String, ByRef strErrMsg As String) As Boolean

        Try
            Dim strSQL As String = ""
            strSQL = "GetTermsMessage"

            Dim arParams(0) As SqlParameter
            arParams(0) = New SqlParameter("@vchrTermsMessage", SqlDbType.VarChar, 480) 'out
            arParams(0).Direction = ParameterDirection.Output

            If ExecuteNonQuery(strSQL, CommandType.StoredProcedure, arParams, strErrMsg) = False Then
                ' This fixed text replaces the helper's own message in strErrMsg, and it is the
                ' fixed text the Catch copies back to the caller.
                Throw New Exception("An error has occurred selecting the terms message data.")
            Else
                strTermsMessage = arParams(0).Value
                Return True
            End If

        Catch ex As Exception
            strErrMsg = ex.Message
            Me.WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Sends the invoice header values (driver, ticket, cooperative name and address lines, billing
    ''' time, customer, the four totals, the tank flag and the first invoice number) and loads the
    ''' rows returned for printing into dsInvoice.
    ''' </summary>
    Public Function GetInvoicePrintDetail(ByVal strdriverid As String, ByVal strdrivername As String, ByVal strTicketNo As String, ByVal strCommenttype As String, ByVal strCoopName As String, _
                                    ByVal strCoopAddr1 As String, ByVal strCoopAddr2 As String, ByVal strBillingTime As String, ByVal strCustomerId As String, _
                                    ByVal dblInvoiceSubTotal As Double, ByVal dblSalesTaxOn As Double, ByVal dblSalesTaxTotal As Double, ByVal dblInvoiceTotal As Double, ByVal blnShowTank As Boolean, ByVal strFirstInvoiceNumber As String, _
                                    ByRef dsInvoice As DataSet, ByRef StrErrmsg As String) As Boolean

        ' Fifteen parameters, indexes 0 to 14, bound by name, so their order in the array does not
        ' have to match the procedure.
        Dim arParams(14) As SqlParameter

        ' Removing any earlier tblInvoicePrintDetail makes the table hold only this call's rows.
        ' This runs before the Try, so a Nothing dsInvoice raises to the caller instead of
        ' returning False.
        If dsInvoice.Tables.Contains("tblInvoicePrintDetail") Then dsInvoice.Tables.Remove("tblInvoicePrintDetail")

        Try
            Dim strSQL As String = ""
            strSQL = "GetInvoicePrintDetail"

            arParams(0) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3) '1
            arParams(0).Value = strdriverid
            arParams(1) = New SqlParameter("@chrDriverName", SqlDbType.Char, 35)
            arParams(1).Value = strdrivername
            arParams(2) = New SqlParameter("@chrTicketNo", SqlDbType.Char, 9)
            arParams(2).Value = strTicketNo
            arParams(3) = New SqlParameter("@chrCommentType", SqlDbType.Char, 3)
            arParams(3).Value = strCommenttype
            arParams(4) = New SqlParameter("@chrCoopName", SqlDbType.Char, 35)
            arParams(4).Value = strCoopName
            arParams(5) = New SqlParameter("@chrCoopAddr1", SqlDbType.Char, 35)
            arParams(5).Value = strCoopAddr1
            arParams(6) = New SqlParameter("@chrCoopAddr2", SqlDbType.Char, 35)
            arParams(6).Value = strCoopAddr2
            arParams(7) = New SqlParameter("@chrBillingTime", SqlDbType.Char, 5)
            arParams(7).Value = strBillingTime
            arParams(8) = New SqlParameter("@chrCustomerID", SqlDbType.Char, 10)
            arParams(8).Value = strCustomerId
            ' None of these four Decimal parameters sets Precision or Scale, so SqlClient works
            ' them out from each Double value when it sends it.
            arParams(9) = New SqlParameter("@decInvoiceSubTotal", SqlDbType.Decimal)
            arParams(9).Value = dblInvoiceSubTotal
            arParams(10) = New SqlParameter("@decSalesTaxOn", SqlDbType.Decimal)
            arParams(10).Value = dblSalesTaxOn
            arParams(11) = New SqlParameter("@decSalesTax", SqlDbType.Decimal)
            arParams(11).Value = dblSalesTaxTotal
            arParams(12) = New SqlParameter("@decInvoiceTotal", SqlDbType.Decimal)
            arParams(12).Value = dblInvoiceTotal
            ' The Boolean is sent as a SQL bit, 1 for True and 0 for False.
            arParams(13) = New SqlParameter("@bitShowTank", SqlDbType.Bit) '1
            arParams(13).Value = blnShowTank
            arParams(14) = New SqlParameter("@chrFirstInvoiceNumber", SqlDbType.Char, 9)
            arParams(14).Value = strFirstInvoiceNumber
            If GetDataSet(strSQL, CommandType.StoredProcedure, arParams, dsInvoice, StrErrmsg, "tblInvoicePrintDetail") = False Then
                ' The helper's message is replaced with this fixed text before the Catch copies it
                ' out.
                Throw New Exception("An error has occurred selecting the invoice print data.")
            Else

                Return True
            End If

        Catch ex As Exception
            StrErrmsg = ex.Message
            Me.WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Works like GetInvoicePrintDetail but runs a different procedure and adds two one-character
    ''' flags, one for extended price and one for fuel taxes. It writes its rows to the same
    ''' tblInvoicePrintDetail table.
    ''' </summary>
    Public Function GetDelDocPrintDetail(ByVal strdriverid As String, ByVal strdrivername As String, ByVal strTicketNo As String, ByVal strCommenttype As String, ByVal strPrintExtendedPrice As String, _
                                    ByVal strCoopName As String, ByVal strCoopAddr1 As String, ByVal strCoopAddr2 As String, ByVal strBillingTime As String, ByVal strCustomerId As String, _
                                    ByVal dblInvoiceSubTotal As Double, ByVal dblSalesTaxOn As Double, ByVal dblSalesTax As Double, ByVal dblInvoiceTotal As Double, ByVal blnShowTank As Boolean, ByVal strFirstInvoiceNumber As String, ByVal strPrintFuelTaxes As String, _
                                    ByRef dsInvoice As DataSet, ByRef StrErrmsg As String) As Boolean


        ' Clears the table the other print method may have filled, so the DataSet never mixes rows
        ' from both procedures.
        If dsInvoice.Tables.Contains("tblInvoicePrintDetail") Then dsInvoice.Tables.Remove("tblInvoicePrintDetail")

        Try
            Dim strSQL As String = "GetDelDocPrintDetail"
            ' Seventeen parameters, indexes 0 to 16. The extended-price flag at index 4 moves
            ' every later slot one place further on than in GetInvoicePrintDetail, so check the
            ' index before editing a value.
            Dim arParams(16) As SqlParameter

            arParams(0) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3) '1
            arParams(0).Value = strdriverid
            arParams(1) = New SqlParameter("@chrDriverName", SqlDbType.Char, 35)
            arParams(1).Value = strdrivername
            arParams(2) = New SqlParameter("@chrTicketNo", SqlDbType.Char, 9)
            arParams(2).Value = strTicketNo
            arParams(3) = New SqlParameter("@chrCommentType", SqlDbType.Char, 3)
            arParams(3).Value = strCommenttype
            arParams(4) = New SqlParameter("@chrPrintExtendedPrice", SqlDbType.Char, 1)
            arParams(4).Value = strPrintExtendedPrice
            arParams(5) = New SqlParameter("@chrCoopName", SqlDbType.Char, 35)
            arParams(5).Value = strCoopName
            arParams(6) = New SqlParameter("@chrCoopAddr1", SqlDbType.Char, 35)
            arParams(6).Value = strCoopAddr1
            arParams(7) = New SqlParameter("@chrCoopAddr2", SqlDbType.Char, 35)
            arParams(7).Value = strCoopAddr2
            arParams(8) = New SqlParameter("@chrBillingTime", SqlDbType.Char, 5)
            arParams(8).Value = strBillingTime
            arParams(9) = New SqlParameter("@chrCustomerID", SqlDbType.Char, 10)
            arParams(9).Value = strCustomerId
            arParams(10) = New SqlParameter("@decInvoiceSubTotal", SqlDbType.Decimal)
            arParams(10).Value = dblInvoiceSubTotal
            ' Scale 2 and Precision 14 send each total as decimal(14,2): at most 12 digits before
            ' the point and 2 after, so 123456789012.34 is the largest value that fits this shape.
            arParams(10).Scale = 2
            arParams(10).Precision = 14
            arParams(11) = New SqlParameter("@decSalesTaxOn", SqlDbType.Decimal)
            arParams(11).Value = dblSalesTaxOn
            arParams(11).Scale = 2
            arParams(11).Precision = 14
            arParams(12) = New SqlParameter("@decSalesTax", SqlDbType.Decimal)
            arParams(12).Value = dblSalesTax
            arParams(12).Scale = 2
            arParams(12).Precision = 14
            arParams(13) = New SqlParameter("@decInvoiceTotal", SqlDbType.Decimal)
            arParams(13).Value = dblInvoiceTotal
            arParams(13).Scale = 2
            arParams(13).Precision = 14
            arParams(14) = New SqlParameter("@bitShowTank", SqlDbType.Bit) '1
            arParams(14).Value = blnShowTank
            arParams(15) = New SqlParameter("@chrFirstInvoiceNumber", SqlDbType.Char, 9)
            arParams(15).Value = strFirstInvoiceNumber
            arParams(16) = New SqlParameter("@chrPrintFuelTaxes", SqlDbType.Char, 1)
            arParams(16).Value = strPrintFuelTaxes
            If GetDataSet(strSQL, CommandType.StoredProcedure, arParams, dsInvoice, StrErrmsg, "tblInvoicePrintDetail") = False Then
                Throw New Exception("An error has occurred selecting the invoice print data.")
            Else

                Return True
            End If

        Catch ex As Exception
            StrErrmsg = ex.Message
            Me.WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Asks the procedure whether dblTotal puts the customer over credit and returns the answer in
    ''' blnOverCredit. The Boolean return only says whether the check ran, so callers must read
    ''' blnOverCredit for the result.
    ''' </summary>
    Public Function CheckCreditLimit(ByVal strCustomerID As String, ByVal dblTotal As Double, ByRef blnOverCredit As Boolean, ByRef strErrmsg As String) As Boolean


        Try
            Dim strSQL As String = "CheckCreditLimit"
            Dim arParams(2) As SqlParameter

            arParams(0) = New SqlParameter("@chrCustomerID", SqlDbType.Char, 10) '1
            arParams(0).Value = strCustomerID
            arParams(1) = New SqlParameter("@decInvoiceTotal", SqlDbType.Decimal, 14, 2)
            arParams(1).Value = dblTotal
            arParams(2) = New SqlParameter("@bitOverCredit", SqlDbType.Bit) 'out
            arParams(2).Direction = ParameterDirection.Output

            If ExecuteNonQuery(strSQL, CommandType.StoredProcedure, arParams, strErrmsg) = False Then
                ' The fixed text replaces the helper's message, and it is what the caller receives
                ' in strErrmsg.
                Throw New Exception("An error has occurred checking the customer credit.")
            Else
                ' CType turns the bit output into a Boolean. A NULL output cannot convert, so it
                ' ends in the Catch with blnOverCredit left as it was.
                blnOverCredit = CType(arParams(2).Value, Boolean)
                Return True
            End If

        Catch ex As Exception
            strErrmsg = ex.Message
            Me.WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Loads the terms and total lines for one driver and ticket at a given invoice total into
    ''' tblTermsTotalDisplay. The DataSet is the third argument and the driver ID the fourth, unlike
    ''' the print methods, which take the driver first.
    ''' </summary>
    Public Function GetTermsTotalLines(ByVal dblInvoiceTotal As Double, ByVal strTicketNumber As String, ByRef dsInvoice As DataSet, ByVal strdriverid As String, ByVal strErrmsg As String)
        Dim arParams(2) As SqlParameter


        ' Removes any earlier copy so only this call's rows remain. Like the print methods, this
        ' runs before the Try and needs a DataSet that is not Nothing.
        If dsInvoice.Tables.Contains("tblTermsTotalDisplay") Then dsInvoice.Tables.Remove("tblTermsTotalDisplay")

        Try
            Dim strSQL As String = "GetTermsTotalDisplay"

            arParams(0) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3) '1
            arParams(0).Value = strdriverid
            arParams(1) = New SqlParameter("@chrTicketID", SqlDbType.Char, 9) '1
            arParams(1).Value = strTicketNumber
            ' No Precision or Scale is set here either, so the Double total is sent with precision
            ' inferred from its value.
            arParams(2) = New SqlParameter("@decInvoiceTotal", SqlDbType.Decimal) '1
            arParams(2).Value = dblInvoiceTotal

            If GetDataSet(strSQL, CommandType.StoredProcedure, arParams, dsInvoice, strErrmsg, "tblTermsTotalDisplay") = False Then
                Throw New Exception(strErrmsg)
            Else
                Return True
            End If

        Catch ex As Exception
            strErrmsg = ex.Message
            Me.WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Runs a procedure with no parameters, so Nothing is passed as the parameter array, and loads
    ''' its rows into tblMasterLocation.
    ''' </summary>
    Public Function GetMasterLocation(ByRef dsMasterLocation As DataSet, ByRef strErrMsg As String) As Boolean
        Dim strSQL As String

        Try
            strSQL = ""
            strSQL = "GetMasterLocation"
            ' Unlike the print-detail methods, this one does not remove an existing
            ' tblMasterLocation first, so what happens to old rows depends on GetDataSet.
            If GetDataSet(strSQL, CommandType.StoredProcedure, Nothing, dsMasterLocation, strErrMsg, "tblMasterLocation") = False Then
                Throw New Exception(strErrMsg)
            Else
                Return True
            End If
        Catch ex As Exception
            strErrMsg = ex.Message
            Me.WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Inserts one receipt row for a ticket and customer: billing date, amount, description, record
    ''' type, location, pay type, transmitted and void flags, term code and account.
    ''' </summary>
    Public Function InsertReceiptDetail(ByVal strTicketID As String, ByVal strCustomerID As String, _
       ByVal dtime As DateTime, ByVal decAmount As Decimal, _
       ByVal strDescription As String, ByVal strRecType As String, ByVal strLocNo As String, _
       ByVal strPayType As String, ByVal bitTransmited As Boolean, ByVal bitVoid As Boolean, ByVal strTermCode As String, ByVal strAcct As String, _
       ByRef strErrMsg As String) As Boolean
        Dim strSQL As String

        Try
            strSQL = "InsertReceiptDetail"

            ' Twelve parameters, indexes 0 to 11, one for each value argument.
            Dim arParams(11) As SqlParameter '1
            arParams(0) = New SqlParameter("@chrTicketID", SqlDbType.Char, 9) '1
            arParams(0).Value = strTicketID
            arParams(1) = New SqlParameter("@chrCustomerID", SqlDbType.Char, 10) '1
            arParams(1).Value = strCustomerID
            ' The whole DateTime is sent, including any time of day it carries.
            arParams(2) = New SqlParameter("@dtBillingDate", SqlDbType.DateTime) '1
            arParams(2).Value = dtime
            ' decAmount already arrives as a Decimal, so no conversion from Double takes place,
            ' unlike the totals in the print methods.
            arParams(3) = New SqlParameter("@decAmount", SqlDbType.Decimal, 14, 2) '1
            arParams(3).Value = decAmount
            arParams(4) = New SqlParameter("@chrDescription", SqlDbType.Char, 20) '1
            arParams(4).Value = strDescription
            arParams(5) = New SqlParameter("@chrRecType", SqlDbType.Char, 1) '1
            arParams(5).Value = strRecType
            arParams(6) = New SqlParameter("@chrLocNo", SqlDbType.Char, 3) '1
            arParams(6).Value = strLocNo
            arParams(7) = New SqlParameter("@chrPayType", SqlDbType.Char, 1) '1
            arParams(7).Value = strPayType
            ' Both flags are sent as SQL bits taken from the Booleans.
            arParams(8) = New SqlParameter("@bitTransmited", SqlDbType.Bit) '1
            arParams(8).Value = bitTransmited
            arParams(9) = New SqlParameter("@bitVoid", SqlDbType.Bit) '1
            arParams(9).Value = bitVoid
            arParams(10) = New SqlParameter("@chrTermCode", SqlDbType.Char, 2) '1
            arParams(10).Value = strTermCode
            arParams(11) = New SqlParameter("@chrAcct", SqlDbType.Char, 5) '1
            arParams(11).Value = strAcct
            If ExecuteNonQuery(strSQL, CommandType.StoredProcedure, arParams, strErrMsg) = False Then
                Throw New Exception(strErrMsg)
            Else
                Return True
            End If
        Catch ex As Exception
            strErrMsg = ex.Message
            Me.WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Sets the comment type on one ticket. The comment type comes first in the argument list and
    ''' the ticket ID second, the reverse of the usual order here.
    ''' </summary>
    Public Function UpdateTicketCommentType(ByVal strCommentType As String, ByVal strTicketID As String, ByRef strErrMsg As String) As Boolean
        Dim strSQL As String

        Try

            strSQL = "UpdateTicketCommentType"

            Dim arParams(1) As SqlParameter '1
            arParams(0) = New SqlParameter("@chrCommentType", SqlDbType.Char, 3) '1
            arParams(0).Value = strCommentType
            arParams(1) = New SqlParameter("@chrTicketID", SqlDbType.Char, 10) '1
            arParams(1).Value = strTicketID

            If ExecuteNonQuery(strSQL, CommandType.StoredProcedure, arParams, strErrMsg) = False Then
                Throw New Exception(strErrMsg)
            Else
                Return True
            End If
        Catch ex As Exception
            strErrMsg = ex.Message
            Me.WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Runs a procedure with no parameters and loads its rows into tblReceiptList, without removing
    ''' an earlier copy first.
    ''' </summary>
    Public Function GetVoidReceiptsList(ByRef dsReceiptList As DataSet, ByRef strErrMsg As String) As Boolean
        Dim strSQL As String

        Try
            strSQL = ""
            strSQL = "GetVoidReceiptsList"
            If GetDataSet(strSQL, CommandType.StoredProcedure, Nothing, dsReceiptList, strErrMsg, "tblReceiptList") = False Then
                Throw New Exception(strErrMsg)
            Else
                Return True
            End If
        Catch ex As Exception
            strErrMsg = ex.Message
            Me.WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Marks receipts voided for one ticket. The ticket ID is the only input, and the rows it
    ''' changes are decided by the procedure.
    ''' </summary>
    Public Function UpdateVoidedReceipts(ByVal strTicketID As String, ByRef strErrMsg As String) As Boolean
        Dim strSQL As String

        Try

            strSQL = "UpdateVoidedReceipts"

            Dim arParams(0) As SqlParameter '1
            arParams(0) = New SqlParameter("@chrTicketID", SqlDbType.Char, 9) '1
            arParams(0).Value = strTicketID

            If ExecuteNonQuery(strSQL, CommandType.StoredProcedure, arParams, strErrMsg) = False Then
                Throw New Exception(strErrMsg)
            Else
                Return True
            End If
        Catch ex As Exception
            strErrMsg = ex.Message
            Me.WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Updates voided transfers for one ticket, using its billing date and the driver as extra
    ''' keys. All three values are sent as inputs, and nothing comes back.
    ''' </summary>
    Public Function UpdateVoidedTransfers(ByVal strTicketID As String, ByVal dtBillingDate As DateTime, ByVal strDriverID As String, ByRef strErrMsg As String) As Boolean
        Dim strSQL As String

        Try
            strSQL = "UpdateVoidedTransfers"

            Dim arParams(2) As SqlParameter '2

            arParams(0) = New SqlParameter("@chrTicketID", SqlDbType.Char, 9) '1
            arParams(0).Value = strTicketID
            arParams(1) = New SqlParameter("@dtBillingDate", SqlDbType.DateTime) '1
            arParams(1).Value = dtBillingDate
            arParams(2) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3) '1
            arParams(2).Value = strDriverID

            If ExecuteNonQuery(strSQL, CommandType.StoredProcedure, arParams, strErrMsg) = False Then
                Throw New Exception(strErrMsg)
            Else
                Return True
            End If
        Catch ex As Exception
            strErrMsg = ex.Message
            Me.WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Runs a procedure with no parameters and loads the voided-invoice list into
    ''' tblVoidInvoiceList. Any failure follows the same log-and-return-False path.
    ''' </summary>
    Public Function GetVoidInvoiceList(ByRef dsVoidInvoiceList As DataSet, ByRef strErrMsg As String) As Boolean
        Dim strSQL As String

        Try
            strSQL = ""
            strSQL = "GetVoidInvoiceList"
            If GetDataSet(strSQL, CommandType.StoredProcedure, Nothing, dsVoidInvoiceList, strErrMsg, "tblVoidInvoiceList") = False Then
                Throw New Exception(strErrMsg)
            Else
                Return True
            End If
        Catch ex As Exception
            strErrMsg = ex.Message
            Me.WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

End Class
