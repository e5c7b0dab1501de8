' Runs a set of SQL Server stored procedures for invoice voiding, inventory transfers, invoice
' comments, receipt printing and meter readings, each as a method on the invoice data class. Every
' method builds a typed SqlParameter array and hands it to a query helper inherited from clsDAL.
' Write methods go through ExecuteNonQuery, and read methods fill a DataSet the caller owns under
' a fixed table name through GetDataSet or GetDataSet_OverwriteExistingTable. Every method handles
' failure the same way: a False result from the helper is turned into an exception, caught in the
' same method, logged, and returned as False with the message left in the ByRef error string. No
' fields are read or written here; the only state carried between calls is the DataSet the caller
' passes back in.
#Region " Imports "
Imports System.Math
Imports System.Data.SqlClient
#End Region


Partial Public Class clsInvoice
    Inherits clsDAL

#Region " Public Methods "


    ''' <summary>
    ''' Runs the UpdateVoidedInvoices procedure for a single ticket and returns True on success, or
    ''' False with strErrMsg filled when anything fails; no exception from this method reaches the
    ''' caller.
    ''' </summary>
    Public Function UpdateVoidedInvoices(ByVal strTicketID As String, ByRef strErrMsg As String) As Boolean

        Try

            Dim objCmd As SqlCommand
            Dim Params(0) As SqlParameter
            Dim strProc As String

            'Initialize the parameter
            strProc = "UpdateVoidedInvoices"


            ' Ticket IDs go out as a fixed Char(9), and SqlParameter cuts a longer string to its
            ' first nine characters before it reaches the server.
            Params(0) = New SqlParameter("@chrTicketID", SqlDbType.Char, 9)
            Params(0).Value = strTicketID


            ' The helper reports failure through its return value and strErrMsg rather than by
            ' throwing. The empty success branch falls through to Return True, and the failure
            ' branch throws so that one Catch block handles both helper failures and exceptions
            ' raised while building parameters.
            If Me.ExecuteNonQuery(strProc, CommandType.StoredProcedure, Params, strErrMsg) Then


            Else
                Throw New Exception(strErrMsg)
            End If

            Return True

        Catch e As Exception
            ' The caller sees only False and this message; the stack trace and the line found by
            ' FindLineNumber go to the log alone, under the ClsInvoice prefix shared by every
            ' method here.
            strErrMsg = e.Message
            WriteLog("ClsInvoice: Error Message:" & e.Message & "Error Description :" & e.StackTrace & " Line No: " & FindLineNumber(e))
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Sends one inventory movement for a driver and item to the UpdateTransferInventory procedure,
    ''' with strType passed through unchanged as a five-character code.
    ''' </summary>
    Public Function UpdateTransferInventory(ByVal strDriverID As String, ByVal strItemID As String, ByVal dblQuantity As Double, ByVal strType As String, ByRef strErrMsg As String) As Boolean

        Try

            Dim objCmd As SqlCommand
            Dim Params(3) As SqlParameter
            Dim strProc As String

            'Initialize the parameter
            strProc = "UpdateTransferInventory"


            ' Driver ID is sized at ten characters for this procedure, while the print and receipt
            ' procedures below take three, so the same driver value is cut to whichever size the
            ' receiving method declares.
            Params(0) = New SqlParameter("@chrDriverID", SqlDbType.Char, 10)
            Params(0).Value = strDriverID

            Params(1) = New SqlParameter("@chrItemID", SqlDbType.Char, 10)
            Params(1).Value = strItemID

            ' Precision 14 with scale 4 allows ten digits before the decimal point and four after;
            ' for example, 125.5 travels as 125.5000, and digits past the fourth decimal place
            ' cannot be carried.
            Params(2) = New SqlParameter("@decQuantity", SqlDbType.Decimal)
            Params(2).Value = CDbl(dblQuantity)
            Params(2).Scale = 4
            Params(2).Precision = 14

            Params(3) = New SqlParameter("@chrType", SqlDbType.Char, 5)
            Params(3).Value = strType


            If Me.ExecuteNonQuery(strProc, CommandType.StoredProcedure, Params, strErrMsg) Then


            Else
                Throw New Exception(strErrMsg)
            End If

            Return True

        Catch e As Exception
            strErrMsg = e.Message
            WriteLog("ClsInvoice: Error Message:" & e.Message & "Error Description :" & e.StackTrace & " Line No: " & FindLineNumber(e))
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Inserts one transfer line for a ticket through InsertTransfers, carrying the item, quantity,
    ''' source and destination locations, a comment, the billing date and two flags.
    ''' </summary>
    Public Function InsertTransfers(ByVal strTicketID As String, ByVal strItemID As String, ByVal dblQuantity As Double, _
                                    ByVal strFromLoc As String, ByVal strToLoc As String, ByVal strToSubLoc As String, _
                                    ByVal strComment As String, ByVal dtBillingDate As Date, _
                                    ByVal blnVoid As Boolean, ByVal blnTransmitd As Boolean, ByRef strErrMsg As String) As Boolean

        Try

            Dim objCmd As SqlCommand
            Dim Params(9) As SqlParameter
            Dim strProc As String

            'Initialize the parameter
            strProc = "InsertTransfers"


            Params(0) = New SqlParameter("@chrTicketID", SqlDbType.Char, 9)
            Params(0).Value = strTicketID

            ' Item ID is fifteen characters here but ten in UpdateTransferInventory, so an item
            ' sent to both reaches both unchanged only if it fits in ten.
            Params(1) = New SqlParameter("@chrItemID", SqlDbType.Char, 15)
            Params(1).Value = strItemID

            Params(2) = New SqlParameter("@decQuantity", SqlDbType.Decimal)
            Params(2).Value = dblQuantity

            ' From, to and sub-location codes are each three characters, and anything longer is
            ' cut to three.
            Params(3) = New SqlParameter("@chrFromLoc", SqlDbType.Char, 3)
            Params(3).Value = strFromLoc

            Params(4) = New SqlParameter("@chrToLoc", SqlDbType.Char, 3)
            Params(4).Value = strToLoc

            Params(5) = New SqlParameter("@chrToSubLoc", SqlDbType.Char, 3)
            Params(5).Value = strToSubLoc

            ' Comment text is limited to 35 characters; longer text is cut, not rejected.
            Params(6) = New SqlParameter("@chrComment", SqlDbType.Char, 35)
            Params(6).Value = strComment

            ' A Date left at its default value lies outside the SQL DateTime range, so the call
            ' fails and the method returns False with the conversion message in strErrMsg.
            Params(7) = New SqlParameter("@dtBillingDate", SqlDbType.DateTime)
            Params(7).Value = dtBillingDate

            ' Both flags go out as bits, with True sent as 1 and False as 0.
            Params(8) = New SqlParameter("@bitVoid", SqlDbType.Bit)
            Params(8).Value = blnVoid

            Params(9) = New SqlParameter("@bitTransmitd", SqlDbType.Bit)
            Params(9).Value = blnTransmitd

            If Me.ExecuteNonQuery(strProc, CommandType.StoredProcedure, Params, strErrMsg) Then

            Else
                Throw New Exception(strErrMsg)
            End If

            Return True

        Catch e As Exception
            strErrMsg = e.Message
            WriteLog("ClsInvoice: Error Message:" & e.Message & "Error Description :" & e.StackTrace & " Line No: " & FindLineNumber(e))
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Fills dsIntDeptTransfer with the print detail rows for one ticket and passes header values
    ''' (Coop name and address lines, billing date and time, driver, report title) and a type code
    ''' to the procedure alongside the ticket.
    ''' </summary>
    Public Function GetIntDeptTransferPrintDetail(ByVal strTicketID As String, ByVal strCoopName As String, _
                                                  ByVal strCoopAddr1 As String, ByVal strCoopAddr2 As String, _
                                                  ByVal dtBillingDate As Date, _
                                                  ByVal strBillingTime As String, ByVal strDriver As String, ByVal strReportTitle As String, _
                                                  ByVal strDriverID As String, ByVal strType As String, _
                                                  ByRef dsIntDeptTransfer As DataSet, ByRef strErrMsg As String) As Boolean

        Try
            Dim dr As SqlDataReader
            Dim strSQL As String = ""
            Dim Params(9) As SqlParameter

            strSQL = "GetIntDeptTransferPrintDetail"


            Params(0) = New SqlParameter("@chrTicketID", SqlDbType.Char, 9)
            Params(0).Value = strTicketID

            Params(1) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            Params(1).Value = strDriverID

            Params(2) = New SqlParameter("@chrDriver", SqlDbType.Char, 40)
            Params(2).Value = strDriver

            ' Type is eight characters here, against five in UpdateTransferInventory and three in
            ' the meter methods, so each procedure receives its own code width.
            Params(3) = New SqlParameter("@chrType", SqlDbType.Char, 8)
            Params(3).Value = strType

            Params(4) = New SqlParameter("@chrCoopName", SqlDbType.Char, 35)
            Params(4).Value = strCoopName

            Params(5) = New SqlParameter("@chrCoopAddr1", SqlDbType.Char, 35)
            Params(5).Value = strCoopAddr1

            Params(6) = New SqlParameter("@chrCoopAddr2", SqlDbType.Char, 35)
            Params(6).Value = strCoopAddr2

            ' Billing time travels as a five-character string separate from the date, so a value
            ' such as 14:30 fits exactly, while 14:30:05 is cut to 14:30.
            Params(7) = New SqlParameter("@chrBillingTime", SqlDbType.Char, 5)
            Params(7).Value = strBillingTime

            Params(8) = New SqlParameter("@dtBillingDate", SqlDbType.DateTime)
            Params(8).Value = dtBillingDate

            Params(9) = New SqlParameter("@chrReportTitle", SqlDbType.Char, 35)
            Params(9).Value = strReportTitle


            ' Instead of dropping the table first, as GetSaleItemExclusion and
            ' GetVoidTransfersList do, this method leaves any existing
            ' tblIntDeptTransferPrintDetail to GetDataSet_OverwriteExistingTable.
            If Me.GetDataSet_OverwriteExistingTable(strSQL, CommandType.StoredProcedure, Params, dsIntDeptTransfer, strErrMsg, "tblIntDeptTransferPrintDetail") Then

            Else
                Throw New Exception(strErrMsg)
            End If

            Return True

        Catch e As Exception
            strErrMsg = e.Message
            WriteLog("ClsInvoice: Error Message:" & e.Message & "Error Description :" & e.StackTrace & " Line No: " & FindLineNumber(e))
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Loads the sale item exclusion rows into the caller's DataSet under tblExcludedSaleItems; the
    ''' procedure takes no parameters, so the rows do not depend on any argument.
    ''' </summary>
    Public Function GetSaleItemExclusion(ByRef dsIntDeptTransfer As DataSet, ByRef strErrmsg As String) As Boolean


        ' Any earlier copy of the table is dropped so a repeat call does not meet a table of that
        ' name already in the set. This check sits outside the Try, so a Nothing DataSet raises
        ' NullReferenceException to the caller instead of returning False.
        If dsIntDeptTransfer.Tables.Contains("tblExcludedSaleItems") Then
            dsIntDeptTransfer.Tables.Remove("tblExcludedSaleItems")
        End If

        Try

            Dim strSQL As String
            strSQL = "GetSaleItemExclusion"
            ' When the helper fails, its own message is replaced: the fixed text thrown here is
            ' what the Catch copies into strErrmsg.
            If Not GetDataSet(strSQL, CommandType.StoredProcedure, Nothing, dsIntDeptTransfer, strErrmsg, "tblExcludedSaleItems") Then
                Throw New Exception("An error has occurred selecting the exclusion data.")
            End If
            Return True
        Catch ex As Exception
            strErrmsg = ex.Message
            WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Reads the void delivery document list into tblDeliveryDocumentList. No existing table of
    ''' that name is removed first, so a repeat call with the same DataSet depends on how GetDataSet
    ''' treats a table that is already present.
    ''' </summary>
    Public Function GetVoidDeliveryDocumentList(ByRef dsDeliveryDocumentList As DataSet, ByRef strErrMsg As String) As Boolean
        Dim strSQL As String = ""


        Try

            strSQL = "GetVoidDeliveryDocumentList"
            If Me.GetDataSet(strSQL, CommandType.StoredProcedure, Nothing, dsDeliveryDocumentList, strErrMsg, "tblDeliveryDocumentList") Then

            Else
                Throw New Exception(strErrMsg)
            End If

            Return True


        Catch e As Exception
            strErrMsg = e.Message
            WriteLog("ClsInvoice: Error Message:" & e.Message & "Error Description :" & e.StackTrace & " Line No: " & FindLineNumber(e))
            Return False
        End Try


    End Function

    ''' <summary>
    ''' Reads the void transfer list into tblGetVoidTransfersList after dropping any previous copy
    ''' of that table.
    ''' </summary>
    Public Function GetVoidTransfersList(ByRef dsVoidTransfers As DataSet, ByRef strErrMsg As String) As Boolean

        Dim strSQL As String = ""

        Try

            strSQL = "GetVoidTransfersList"
            ' The removal sits inside the Try, unlike in GetSaleItemExclusion, so a Nothing
            ' DataSet comes back as False with the null-reference message rather than escaping to
            ' the caller.
            If dsVoidTransfers.Tables.Contains("tblGetVoidTransfersList") Then
                dsVoidTransfers.Tables.Remove("tblGetVoidTransfersList")
            End If

            If Me.GetDataSet(strSQL, CommandType.StoredProcedure, Nothing, dsVoidTransfers, strErrMsg, "tblGetVoidTransfersList") Then

            Else
                Throw New Exception(strErrMsg)
            End If

            Return True
        Catch e As Exception
            strErrMsg = e.Message
            WriteLog("ClsInvoice: Error Message:" & e.Message & "Error Description :" & e.StackTrace & " Line No: " & FindLineNumber(e))
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Runs UpdateVoidedDeliveryDocuments for one nine-character ticket, with the same call and
    ''' error pattern as UpdateVoidedInvoices.
    ''' </summary>
    Public Function UpdateVoidedDeliveryDocuments(ByVal strTicketID As String, ByRef strErrMsg As String) As Boolean

        Try

            Dim objCmd As SqlCommand
            Dim Params(0) As SqlParameter
            Dim strProc As String

            'Initialize the parameter
            strProc = "UpdateVoidedDeliveryDocuments"


            Params(0) = New SqlParameter("@chrTicketID", SqlDbType.Char, 9)
            Params(0).Value = strTicketID


            If Me.ExecuteNonQuery(strProc, CommandType.StoredProcedure, Params, strErrMsg) Then


            Else
                Throw New Exception(strErrMsg)
            End If

            Return True

        Catch e As Exception
            strErrMsg = e.Message
            WriteLog("ClsInvoice: Error Message:" & e.Message & "Error Description :" & e.StackTrace & " Line No: " & FindLineNumber(e))
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Adds a comment of up to 240 characters under a three-character comment type to one
    ''' nine-character ticket.
    ''' </summary>
    Public Function InsertInvoiceComment(ByVal strTicketNo As String, ByVal strCommentType As String, ByVal strComment As String, ByRef strErrmsg As String) As Boolean
        Try

            Dim objCmd As SqlCommand
            Dim Params(2) As SqlParameter
            Dim strProc As String

            'Initialize the parameter
            strProc = "InsertInvoiceComment"

            Params(0) = New SqlParameter("@chrTicketNo", SqlDbType.Char, 9)
            Params(0).Value = strTicketNo

            Params(1) = New SqlParameter("@chrCommentType", SqlDbType.Char, 3)
            Params(1).Value = strCommentType

            Params(2) = New SqlParameter("@chrComment", SqlDbType.Char, 240)
            Params(2).Value = strComment

            ' When the helper fails, its message is discarded; strErrmsg ends up holding the fixed
            ' text thrown here, and the log records that same text.
            If Not Me.ExecuteNonQuery(strProc, CommandType.StoredProcedure, Params, strErrmsg) Then
                Throw New Exception("An error has occurred updating the invoice comment table.")

            End If

            Return True
        Catch ex As Exception
            strErrmsg = ex.Message
            WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Reads receipt print rows into tblReceiptPrintDetail without parameters, so which rows come
    ''' back is decided by the procedure, not by an argument. An existing table of that name is not
    ''' dropped first.
    ''' </summary>
    Public Function GetReceiptPrintDetail(ByRef dsReceipt As DataSet, ByRef strErrMsg As String) As Boolean

        Dim strSQL As String = ""

        Try


            strSQL = "GetReceiptPrintDetail"
            If Me.GetDataSet(strSQL, CommandType.StoredProcedure, Nothing, dsReceipt, strErrMsg, "tblReceiptPrintDetail") Then

            Else
                Throw New Exception(strErrMsg)
            End If


            Return True
        Catch e As Exception
            strErrMsg = e.Message
            WriteLog("ClsInvoice: Error Message:" & e.Message & "Error Description :" & e.StackTrace & " Line No: " & FindLineNumber(e))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Sends the header and payment details for one receipt to UpdateReceiptPrintDetail, using
    ''' twelve parameters in the order the array is built.
    ''' </summary>
    Public Function UpdateReceiptPrintDetail(ByVal strTicketNo As String, ByVal strCoopName As String, _
                                            ByVal strCoopAddr1 As String, ByVal strCoopAddr2 As String, _
                                            ByVal dtBillingDate As Date, _
                                            ByVal strchrBillingTime As String, _
                                            ByVal strDriver As String, ByVal strPayType As String, _
                                            ByVal strCheckCardNo As String, ByVal strCustomerID As String, _
                                            ByVal strDriverID As String, ByVal strCommentType As String, _
                                            ByRef strErrMsg As String) As Boolean

        Try

            Dim objCmd As SqlCommand
            Dim Params(11) As SqlParameter
            Dim strProc As String

            'Initialize the parameter
            strProc = "UpdateReceiptPrintDetail"


            ' The ticket number is fifteen characters here, wider than the nine used by the void
            ' and comment methods; a ticket of ten to fifteen characters arrives whole only in
            ' this method and the meter record methods.
            Params(0) = New SqlParameter("@chrTicketNo", SqlDbType.Char, 15)
            Params(0).Value = strTicketNo

            Params(1) = New SqlParameter("@chrCoopName", SqlDbType.Char, 35)
            Params(1).Value = strCoopName

            Params(2) = New SqlParameter("@chrCoopAddr1", SqlDbType.Char, 35)
            Params(2).Value = strCoopAddr1

            Params(3) = New SqlParameter("@chrCoopAddr2", SqlDbType.Char, 35)
            Params(3).Value = strCoopAddr2

            Params(4) = New SqlParameter("@dtBillingDate", SqlDbType.DateTime)
            Params(4).Value = dtBillingDate

            ' As in the print detail, a billing time such as 14:30:05 is cut to 14:30.
            Params(5) = New SqlParameter("@chrBillingTime", SqlDbType.Char, 5)
            Params(5).Value = strchrBillingTime

            Params(6) = New SqlParameter("@chrDriver", SqlDbType.Char, 40)
            Params(6).Value = strDriver

            Params(7) = New SqlParameter("@chrPayType", SqlDbType.Char, 20)
            Params(7).Value = strPayType

            ' The check or card number is sent as entered, cut only if it exceeds 40 characters.
            Params(8) = New SqlParameter("@chrCheckCardNo", SqlDbType.Char, 40)
            Params(8).Value = strCheckCardNo

            Params(9) = New SqlParameter("@chrCustomerID", SqlDbType.Char, 10)
            Params(9).Value = strCustomerID

            ' Driver ID is three characters here, so a value such as the ten-character form
            ' accepted by UpdateTransferInventory keeps only its first three characters.
            Params(10) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            Params(10).Value = strDriverID

            Params(11) = New SqlParameter("@chrCommentType", SqlDbType.Char, 3)
            Params(11).Value = strCommentType

            If Me.ExecuteNonQuery(strProc, CommandType.StoredProcedure, Params, strErrMsg) Then

            Else
                Throw New Exception(strErrMsg)
            End If

            Return True

        Catch e As Exception
            strErrMsg = e.Message
            WriteLog("ClsInvoice: Error Message:" & e.Message & "Error Description :" & e.StackTrace & " Line No: " & FindLineNumber(e))
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Records meter readings for a ticket through InsertInvoiceMeterRecord. Although the method is
    ''' declared As Object, the value returned is a boxed Boolean in both paths: True on success, or
    ''' False after logging.
    ''' </summary>
    Public Function InsertInvoiceMeterRecord(ByVal dtMeterRecordDate As String, ByVal dblStartGallons As Double, ByVal dblEndGallons As Double, ByVal dblTotalizerReg As Double, ByVal strMeterSaleTicket As String, ByVal strMeterTruckNo As String, ByVal strMeterDriverNo As String, ByVal intMeterNo As Integer, ByVal strMeterUsedInID As String, ByVal strItemID As String, ByVal strType As String, ByVal StrTicketNo As String, ByVal dblStartGallons1 As Double, ByVal dblEndGallons1 As Double, ByVal dblTotalizerRegister1 As Double, ByVal strmeterItemId1 As String, ByVal strmeterRecordTime As String, ByVal strMeterSaleTicket1 As String, ByRef strErrMsg As String) As Object

        Try

            Dim objCmd As SqlCommand
            Dim Params(17) As SqlParameter
            Dim strProc As String

            'Initialize the parameter
            strProc = "InsertInvoiceMeterRecord"

            ' The record date arrives as a String and goes out as Char(20), so its format is
            ' whatever the caller built; no date conversion or range check happens here.
            Params(0) = New SqlParameter("@dtMeterRecordDate", SqlDbType.Char, 20)
            Params(0).Value = dtMeterRecordDate

            Params(1) = New SqlParameter("@decStartGallons", SqlDbType.Decimal)
            Params(1).Value = CDbl(dblStartGallons)

            Params(2) = New SqlParameter("@decEndGallons", SqlDbType.Decimal)
            Params(2).Value = dblEndGallons

            Params(3) = New SqlParameter("@decTotalizerReg", SqlDbType.Decimal)
            Params(3).Value = dblTotalizerReg

            Params(4) = New SqlParameter("@chrMeterSaleTicket", SqlDbType.NVarChar, 100)
            Params(4).Value = strMeterSaleTicket

            Params(5) = New SqlParameter("@chrMeterTruckNo", SqlDbType.NVarChar, 50)
            Params(5).Value = strMeterTruckNo

            Params(6) = New SqlParameter("@chrMeterDriverNo", SqlDbType.Char, 10)
            Params(6).Value = strMeterDriverNo

            Params(7) = New SqlParameter("@intMeterNo", SqlDbType.Int)
            Params(7).Value = intMeterNo

            Params(8) = New SqlParameter("@chrMeterUsedInId", SqlDbType.NVarChar, 50)
            Params(8).Value = strMeterUsedInID

            Params(9) = New SqlParameter("@chrItemId", SqlDbType.NVarChar, 20)
            Params(9).Value = strItemID


            Params(10) = New SqlParameter("@chrType", SqlDbType.Char, 3)
            Params(10).Value = strType


            Params(11) = New SqlParameter("@TicketNo", SqlDbType.Char, 15)
            Params(11).Value = StrTicketNo


            ' A second set of start, end and totalizer readings, with its own item ID and sale
            ' ticket below, goes in the same call, so both readings reach the procedure together.
            Params(12) = New SqlParameter("@StartGallons1", SqlDbType.Decimal)
            Params(12).Value = CDbl(dblStartGallons1)

            Params(13) = New SqlParameter("@EndGallons1", SqlDbType.Decimal)
            Params(13).Value = dblEndGallons1

            Params(14) = New SqlParameter("@TotalizerRegister1", SqlDbType.Decimal)
            Params(14).Value = dblTotalizerRegister1

            ' The second item ID is Char(15) while the first is NVarChar(20), so an item ID of 16
            ' to 20 characters fits the first slot but is cut in the second.
            Params(15) = New SqlParameter("@ItemId1", SqlDbType.Char, 15)
            Params(15).Value = strmeterItemId1

            ' The record time is a separate fifteen-character string, independent of the date
            ' string above.
            Params(16) = New SqlParameter("@meterRecordTime", SqlDbType.Char, 15)
            Params(16).Value = strmeterRecordTime

            Params(17) = New SqlParameter("@chrMeterSaleTicket1", SqlDbType.Char, 100)
            Params(17).Value = strMeterSaleTicket1


            If Me.ExecuteNonQuery(strProc, CommandType.StoredProcedure, Params, strErrMsg) Then


            Else
                Throw New Exception(strErrMsg)
            End If

            ' This line is reached only when the helper reports success; the True is boxed because
            ' of the Object return type.
            Return True

        Catch e As Exception
            strErrMsg = e.Message
            WriteLog("ClsInvoice: Error Message:" & e.Message & "Error Description :" & e.StackTrace & " Line No: " & FindLineNumber(e))
            Return False
        End Try

    End Function


    ''' <summary>
    ''' Same parameter list and handling as InsertInvoiceMeterRecord, differing only in the
    ''' procedure name, so any change to a parameter's name, type or size must be made in both
    ''' methods to keep the two procedures fed alike.
    ''' </summary>
    Public Function InsertInvoiceMeterRecordBED(ByVal dtMeterRecordDate As String, ByVal dblStartGallons As Double, ByVal dblEndGallons As Double, ByVal dblTotalizerReg As Double, ByVal strMeterSaleTicket As String, ByVal strMeterTruckNo As String, ByVal strMeterDriverNo As String, ByVal intMeterNo As Integer, ByVal strMeterUsedInID As String, ByVal strItemID As String, ByVal strType As String, ByVal StrTicketNo As String, ByVal dblStartGallons1 As Double, ByVal dblEndGallons1 As Double, ByVal dblTotalizerRegister1 As Double, ByVal strmeterItemId1 As String, ByVal strmeterRecordTime As String, ByVal strMeterSaleTicket1 As String, ByRef strErrMsg As String) As Object

        Try

            Dim objCmd As SqlCommand
            Dim Params(17) As SqlParameter
            Dim strProc As String

            'Initialize the parameter
            strProc = "InsertInvoiceMeterRecordBED"

            Params(0) = New SqlParameter("@dtMeterRecordDate", SqlDbType.Char, 20)
            Params(0).Value = dtMeterRecordDate

            Params(1) = New SqlParameter("@decStartGallons", SqlDbType.Decimal)
            Params(1).Value = CDbl(dblStartGallons)

            Params(2) = New SqlParameter("@decEndGallons", SqlDbType.Decimal)
            Params(2).Value = dblEndGallons

            Params(3) = New SqlParameter("@decTotalizerReg", SqlDbType.Decimal)
            Params(3).Value = dblTotalizerReg

            Params(4) = New SqlParameter("@chrMeterSaleTicket", SqlDbType.NVarChar, 100)
            Params(4).Value = strMeterSaleTicket

            Params(5) = New SqlParameter("@chrMeterTruckNo", SqlDbType.NVarChar, 50)
            Params(5).Value = strMeterTruckNo

            Params(6) = New SqlParameter("@chrMeterDriverNo", SqlDbType.Char, 10)
            Params(6).Value = strMeterDriverNo

            Params(7) = New SqlParameter("@intMeterNo", SqlDbType.Int)
            Params(7).Value = intMeterNo

            Params(8) = New SqlParameter("@chrMeterUsedInId", SqlDbType.NVarChar, 50)
            Params(8).Value = strMeterUsedInID

            Params(9) = New SqlParameter("@chrItemId", SqlDbType.NVarChar, 20)
            Params(9).Value = strItemID


            Params(10) = New SqlParameter("@chrType", SqlDbType.Char, 3)
            Params(10).Value = strType


            Params(11) = New SqlParameter("@TicketNo", SqlDbType.Char, 15)
            Params(11).Value = StrTicketNo


            Params(12) = New SqlParameter("@StartGallons1", SqlDbType.Decimal)
            Params(12).Value = CDbl(dblStartGallons1)

            Params(13) = New SqlParameter("@EndGallons1", SqlDbType.Decimal)
            Params(13).Value = dblEndGallons1

            Params(14) = New SqlParameter("@TotalizerRegister1", SqlDbType.Decimal)
            Params(14).Value = dblTotalizerRegister1

            Params(15) = New SqlParameter("@ItemId1", SqlDbType.Char, 15)
            Params(15).Value = strmeterItemId1

            Params(16) = New SqlParameter("@meterRecordTime", SqlDbType.Char, 15)
            Params(16).Value = strmeterRecordTime

            Params(17) = New SqlParameter("@chrMeterSaleTicket1", SqlDbType.Char, 100)
            Params(17).Value = strMeterSaleTicket1


            ' Failure handling matches the other writers: a False from the helper becomes an
            ' exception, which is logged and returned as a boxed False.
            If Me.ExecuteNonQuery(strProc, CommandType.StoredProcedure, Params, strErrMsg) Then


            Else
                Throw New Exception(strErrMsg)
            End If

            Return True

        Catch e As Exception
            strErrMsg = e.Message
            WriteLog("ClsInvoice: Error Message:" & e.Message & "Error Description :" & e.StackTrace & " Line No: " & FindLineNumber(e))
            Return False
        End Try

    End Function

#End Region

End Class
