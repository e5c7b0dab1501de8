' Wraps the invoice stored procedures for customer tanks, bookings, splits, terms, substitute
' items, tax indicators, transaction types and ticket comments behind calls that return True or
' False, using the inherited data layer. Each method builds a SqlParameter array sized to the
' procedure's arguments. It then either loads rows into a caller-owned DataSet under a fixed table
' name through GetDataSet or GetDataSet_OverwriteExistingTable, or runs ExecuteNonQuery and copies
' output parameters back through ByRef arguments. A helper failure is rethrown with the helper's
' message, caught, logged, and returned as False with strErrMsg set; ByRef outputs are assigned
' only on the True path, so callers must check the result before reading them. Several methods
' share one DataSet through distinct table names, while GetPrepaidSalesTaxItem and
' GetTicketComment both target tblTermsList.
#Region "Imports"

Imports System.Data
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic

#End Region

Partial Public Class clsInvoice
    Inherits clsDAL

    '***************************************************************************
    'Procedure	Name	:	GetCustomerTankList
    'Purpose		    :	Get lists of tanks belonging to the specified customer
    'Input		        :	strCustomerID as string,ByRef strErrMsg As String
    'Output		        :	dsInvoice
    '***************************************************************************
    Public Function GetCustomerTankList(ByVal strCustomerID As String, ByVal strDriverID As String, ByVal strSummit As String, ByRef dsInvoice As DataSet, ByRef strErrMsg As String) As Boolean
        ' Returns True once the tank rows are in dsInvoice under tblTanks; on any failure it
        ' returns False with the message in strErrMsg.
        Try
            Dim strQuery As String = ""
            Dim arrParams() As SqlParameter

            strQuery = "GetCustomerTankList"
            ' ReDim with an upper bound of 2 gives three slots, indices 0 to 2, one per procedure
            ' argument; adding an argument means raising this bound, or the new index is out of
            ' range.
            ReDim arrParams(2)

            ' The customer ID travels as fixed-length Char of size 10, while the driver ID and
            ' summit flag below use sizes 3 and 1.
            arrParams(0) = New SqlParameter("@chrCustID", SqlDbType.Char, 10)
            arrParams(0).Value = strCustomerID

            arrParams(1) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            arrParams(1).Value = strDriverID

            arrParams(2) = New SqlParameter("@chrSummit", SqlDbType.Char, 1)
            arrParams(2).Value = strSummit

            ' GetDataSet reports failure by returning False and filling strErrMsg; throwing that
            ' message routes it into the Catch, so logging and the False return happen in one
            ' place.
            If Not GetDataSet(strQuery, CommandType.StoredProcedure, arrParams, dsInvoice, strErrMsg, "tblTanks") Then
                Throw New Exception(strErrMsg)
            Else
                Return True
            End If
        Catch ex As Exception
            strErrMsg = ex.Message
            ' The log line joins the message, the stack trace and the line number from
            ' FindLineNumber; for a rethrown helper failure, ex.Message is the helper's original
            ' text.
            WriteLog("ClsInvoice: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
            Return False
        End Try

    End Function

    '***************************************************************************
    'Procedure	Name	:	GetCustomerBookings
    'Purpose		    :	Get lists of bookings to be invoiced for the specified customer
    'Input		        :	strCustomerID as string,ByRef strErrMsg As String
    '              :	dsInvoice
    '***************************************************************************
    Public Function GetCustomerBookings(ByVal strDriverID As String, ByVal strCustomerID As String, ByVal strItemId As String, ByRef dsInvoice As DataSet, ByRef strErrMsg As String) As Boolean
        ' The driver ID comes first in this signature, unlike GetCustomerTankList, so positional
        ' callers must pass the arguments in this order.
        Try
            Dim strQuery As String = ""
            Dim arrParams() As SqlParameter

            strQuery = "GetCustomerBookings"
            ReDim arrParams(2)

            arrParams(0) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            arrParams(0).Value = strDriverID

            ' Customer and item IDs are declared with size 15 here, against size 10 for the
            ' customer ID in the tank and split methods.
            arrParams(1) = New SqlParameter("@chrCustomerID", SqlDbType.Char, 15)
            arrParams(1).Value = strCustomerID

            arrParams(2) = New SqlParameter("@chrItemID", SqlDbType.Char, 15)
            arrParams(2).Value = strItemId

            ' The table name tblBookings keeps this result apart from tblTanks when one DataSet is
            ' passed to both calls.
            If Not GetDataSet(strQuery, CommandType.StoredProcedure, arrParams, dsInvoice, strErrMsg, "tblBookings") Then
                Throw New Exception(strErrMsg)
            Else
                Return True
            End If
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsInvoice: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
            Return False
        End Try

    End Function


    '***************************************************************************
    'Procedure	Name	:	GetCustomerSplits
    'Purpose		    :	Get lists of splits belonging to the specified customer
    'Input		        :	strCustomerID as string, ByRef strErrMsg As String
    'Output		        :	dsInvoice
    '***************************************************************************
    Public Function GetCustomerSplits(ByVal strCustomerID As String, ByVal strDriverID As String, ByRef dsInvoice As DataSet, ByRef strErrMsg As String) As Boolean
        ' Has the same two-argument shape as GetCustomerSplitsInfo, but names its result
        ' tblCustomerSplits, the name that GetCustomerSplitsByLot also writes.
        Try
            Dim strQuery As String = ""
            Dim arrParams() As SqlParameter

            strQuery = "GetCustomerSplits"
            ' An upper bound of 1 gives two slots: customer ID, then driver ID.
            ReDim arrParams(1)

            arrParams(0) = New SqlParameter("@chrCustomerID", SqlDbType.Char, 10)
            arrParams(0).Value = strCustomerID

            arrParams(1) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            arrParams(1).Value = strDriverID

            ' Uses plain GetDataSet, unlike GetCustomerSplitsByLot, which loads the same table
            ' name through GetDataSet_OverwriteExistingTable.
            If Not GetDataSet(strQuery, CommandType.StoredProcedure, arrParams, dsInvoice, strErrMsg, "tblCustomerSplits") Then
                Throw New Exception(strErrMsg)
            Else
                Return True
            End If

        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsInvoice: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
            Return False
        End Try

    End Function

    '***************************************************************************
    'Procedure	Name	:	GetCustomerSplitsInfo
    'Purpose		    :	Get Customer Splits info
    'Output		        :	dsInvoice
    '***************************************************************************
    Public Function GetCustomerSplitsInfo(ByVal strCustomerID As String, ByVal strDriverID As String, ByRef dsInvoice As DataSet, ByRef strErrMsg As String) As Boolean
        ' Differs from GetCustomerSplits only in the procedure it calls and the table name
        ' tblCustomerSplitsInfo, so both results can sit in one DataSet under separate names.
        Try
            Dim strQuery As String = ""
            Dim arrParams() As SqlParameter

            strQuery = "GetCustomerSplitsInfo"
            ReDim arrParams(1)

            ' The customer ID at size 10 and the driver ID at size 3 match the widths used in
            ' GetCustomerSplits.
            arrParams(0) = New SqlParameter("@chrCustomerID", SqlDbType.Char, 10)
            arrParams(0).Value = strCustomerID

            arrParams(1) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            arrParams(1).Value = strDriverID

            If Not GetDataSet(strQuery, CommandType.StoredProcedure, arrParams, dsInvoice, strErrMsg, "tblCustomerSplitsInfo") Then
                Throw New Exception(strErrMsg)
            Else
                Return True
            End If

        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsInvoice: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
            Return False
        End Try

    End Function

    '***************************************************************************
    'Procedure	Name	:	GetCustomerSplitsByLot
    'Purpose		    :	Get lists of splits belonging to the specified lot
    'Input		        :	strLotID as String , ByRef strErrMsg As String
    'Output		        :	dsInvoice
    '***************************************************************************
    Public Function GetCustomerSplitsByLot(ByVal strLotID As String, ByVal strCustomerID As String, ByRef dsCustomerSplitByLot As DataSet, ByRef strErrMsg As String) As Boolean
        ' Fills dsCustomerSplitByLot, its own ByRef dataset parameter, instead of a dsInvoice; on
        ' True, the lot's split rows are in tblCustomerSplits.
        Try
            Dim strQuery As String = ""
            Dim arrParams() As SqlParameter


            strQuery = "GetCustomerSplitsByLot"
            ReDim arrParams(1)

            ' The lot ID and customer ID are both fixed-length Char of size 10, in the same order
            ' as the signature.
            arrParams(0) = New SqlParameter("@chrLotID", SqlDbType.Char, 10)
            arrParams(0).Value = strLotID

            arrParams(1) = New SqlParameter("@chrCustomerID", SqlDbType.Char, 10)
            arrParams(1).Value = strCustomerID

            ' Calls GetDataSet_OverwriteExistingTable instead of GetDataSet; its table name
            ' tblCustomerSplits is the one GetCustomerSplits fills, so a caller reusing one
            ' dataset for both calls targets the same table.
            If Not GetDataSet_OverwriteExistingTable(strQuery, CommandType.StoredProcedure, arrParams, dsCustomerSplitByLot, strErrMsg, "tblCustomerSplits") Then
                Throw New Exception(strErrMsg)
            Else
                Return True
            End If

        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsInvoice: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
            Return False
        End Try

    End Function

    '***************************************************************************
    'Procedure	Name	:	UpdateLastUsedSalesTax
    'Purpose		    :	Update last used sales tax
    'Input		        :	strLastUsedSalesTax As String
    'Output		        :	True/False
    '***************************************************************************
    Public Function UpdateLastUsedSalesTax(ByVal strLastUsedSalesTax As String, ByRef strErrMsg As String) As Boolean
        ' Writes a single value and reads nothing back, so ExecuteNonQuery is used and no DataSet
        ' is involved.
        Dim arrParams() As SqlParameter
        Dim strQuery As String
        Try
            strQuery = "UpdateLastUsedSalesTax"
            ' An upper bound of 0 gives exactly one slot.
            ReDim arrParams(0)

            ' The sales tax value is sent as fixed-length Char of size 30.
            arrParams(0) = New SqlParameter("@chrLastUsedSalesTax", SqlDbType.Char, 30)
            arrParams(0).Value = strLastUsedSalesTax


            ' Passes 0 as the last argument, as every ExecuteNonQuery call in this file does.
            If Not ExecuteNonQuery(strQuery, CommandType.StoredProcedure, arrParams, strErrMsg, 0) Then
                Throw New Exception(strErrMsg)
            Else
                Return True
            End If


        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsInvoice: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
            Return False
        End Try
    End Function


    '***************************************************************************
    'Procedure  : DeleteMeterRecord
    'Purpose    : Get the records that need to be deleted
    '***************************************************************************
    Public Function DeleteMeterRecord(ByVal strTicketno As String, ByVal strBillingDate As String, ByVal strtranType As String, ByRef strErrMsg As String) As Boolean
        ' Identifies the meter rows by three values together: ticket number, billing date and
        ' transaction type.
        Dim arrParams() As SqlParameter
        Dim strQuery As String
        Try
            strQuery = "DeleteMeterRecord"
            ReDim arrParams(2)
            arrParams(0) = New SqlParameter("@TicketNo", SqlDbType.Char, 15)
            arrParams(0).Value = strTicketno
            ' The billing date goes out as text, Char of size 50, not as a date type, so no date
            ' conversion happens here; its format is whatever the caller supplies.
            arrParams(1) = New SqlParameter("@BillingDate", SqlDbType.Char, 50)
            arrParams(1).Value = strBillingDate
            ' The transaction type has size 3; GetTranType returns a transaction type for a ticket
            ' number.
            arrParams(2) = New SqlParameter("@trantype", SqlDbType.Char, 3)
            arrParams(2).Value = strtranType


            ' True means the procedure ran without error, not that any row was deleted; no row
            ' count is read back.
            If Not ExecuteNonQuery(strQuery, CommandType.StoredProcedure, arrParams, strErrMsg, 0) Then
                Throw New Exception(strErrMsg)
            Else
                Return True
            End If

        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsInvoice: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
            Return False
        End Try
    End Function

    '***********************************************************
    'Procedure Name : GetSalesStateName
    'Purpose        : to retrieve sales state name for a sartes state code 
    'Inputs         : as of sales state code
    'Outputs        : sales state name
    '***********************************************************

    Public Function GetSalesStateName(ByVal strStateCode As String, ByRef strStateName As String, ByRef strErrMsg As String) As Boolean
        Dim strQuery As String
        Dim sqlParams() As SqlParameter
        Try
            strQuery = ""
            ' Two slots: the input state code at index 0 and the output name at index 1, which is
            ' read after the call.
            ReDim sqlParams(1)

            ' NVarChar is used here, unlike the Char parameters in the customer methods, so the
            ' state code is sent as variable-length Unicode of up to 50 characters.
            sqlParams(0) = New SqlParameter("@chrStateCode", SqlDbType.NVarChar, 50)
            sqlParams(0).Value = strStateCode


            ' An output string parameter needs an explicit size; 200 sets how many characters of
            ' the name can come back.
            sqlParams(1) = New SqlParameter("@chrStateName", SqlDbType.NVarChar, 200)
            sqlParams(1).Direction = ParameterDirection.Output

            ' The name comes from the GetInvoiceSalesTaxList procedure through its @chrStateName
            ' output.
            strQuery = "GetInvoiceSalesTaxList"
            If Not ExecuteNonQuery(strQuery, CommandType.StoredProcedure, sqlParams, strErrMsg, 0) Then
                Throw New Exception(strErrMsg)
            Else
                ' strStateName is assigned only after a successful call; on False it keeps the
                ' caller's prior value.
                strStateName = CType(sqlParams(1).Value, String)
                Return True
            End If

        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsInvoice: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
            Return False
        End Try
    End Function

    '***********************************************************
    'Procedure Name : GetTranType
    'Purpose        : get transaction type
    'Inputs         : as of ticketno
    'Outputs        : tran type
    '***********************************************************

    Public Function GetTranType(ByVal strTicketNo As String, ByRef strTranType As String, ByRef strErrMsg As String) As Boolean
        Dim strQuery As String
        Dim sqlParams() As SqlParameter
        Try
            strQuery = ""
            ReDim sqlParams(1)

            ' The ticket number is NVarChar of size 15 and the output type is NVarChar of size 20,
            ' which limits the returned text.
            sqlParams(0) = New SqlParameter("@ticket_no", SqlDbType.NVarChar, 15)
            sqlParams(0).Value = strTicketNo


            sqlParams(1) = New SqlParameter("@chrTranType", SqlDbType.NVarChar, 20)
            sqlParams(1).Direction = ParameterDirection.Output

            strQuery = "GetTranType"
            If Not ExecuteNonQuery(strQuery, CommandType.StoredProcedure, sqlParams, strErrMsg, 0) Then
                Throw New Exception(strErrMsg)
            Else
                ' The DBNull check maps a missing transaction type to an empty string, so a ticket
                ' with no type still returns True with strTranType set to "".
                If Not IsDBNull(sqlParams(1).Value) Then
                    strTranType = CType(sqlParams(1).Value, String)
                Else
                    strTranType = ""
                End If
                Return True
            End If

        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsInvoice: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
            Return False
        End Try
    End Function


    '***************************************************************************
    'Procedure  : GetComment
    'Purpose    : Get comment for edit
    '***************************************************************************
    Public Function GetComment(ByVal strTicketNumber As String, ByVal strTicketType As String, ByRef strComment As String, ByRef strErrMsg As String) As Boolean

        Dim arrParams() As SqlParameter
        Dim strQuery As String
        Try
            strQuery = ""
            ' Three slots: ticket number and comment type as inputs, and the comment text as the
            ' output at index 2.
            ReDim arrParams(2)

            arrParams(0) = New SqlParameter("@chrTicketNumber", SqlDbType.NVarChar, 50)
            arrParams(0).Value = strTicketNumber


            ' strTicketType feeds @chrCommentType, a three-character code.
            arrParams(1) = New SqlParameter("@chrCommentType", SqlDbType.NVarChar, 3)
            arrParams(1).Value = strTicketType


            ' An output size of 200 caps the returned comment; GetTicketComment reads comment text
            ' through a Char output of size 240 instead.
            arrParams(2) = New SqlParameter("@chrComment", SqlDbType.NVarChar, 200)
            arrParams(2).Direction = ParameterDirection.Output

            strQuery = "GetComment"
            If Not ExecuteNonQuery(strQuery, CommandType.StoredProcedure, arrParams, strErrMsg, 0) Then
                Throw New Exception(strErrMsg)
            Else
                ' strComment is set only on success; on False it keeps the caller's prior value.
                strComment = CType(arrParams(2).Value, String)
                Return True
            End If

        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsInvoice: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
            Return False
        End Try
    End Function

    '***************************************************************************
    'Procedure  : DeleteComment
    'Purpose    : To Delete the Comments 
    '***************************************************************************
    Public Function DeleteComment(ByVal strTicketNumber As String, ByRef strErrMsg As String) As Boolean

        ' Only the ticket number is sent, with no comment type as in GetComment, so the procedure
        ' receives the ticket alone.
        Dim arrParams() As SqlParameter
        Dim strQuery As String
        Try
            strQuery = ""
            ReDim arrParams(0)

            arrParams(0) = New SqlParameter("@chrTicketNumber", SqlDbType.NVarChar, 50)
            arrParams(0).Value = strTicketNumber

            strQuery = "DeleteComment"
            ' True reports that the call ran; no count of removed comments is returned.
            If Not ExecuteNonQuery(strQuery, CommandType.StoredProcedure, arrParams, strErrMsg, 0) Then
                Throw New Exception(strErrMsg)
            Else
                Return True
            End If

        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsInvoice: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
            Return False
        End Try
    End Function

    '***************************************************************************
    'Procedure	Name	        :	GetTermsList
    'Purpose		                    :	Get lists of terms for a cash sale
    'Output		                        :	dsInvoice
    '***************************************************************************
    Public Function GetTermsList(ByVal strDriverID As String, ByVal strCash As String, ByRef dsInvoice As DataSet, ByRef strErrMsg As String) As Boolean
        ' Loads the terms for a driver into tblTerms, passing the one-character cash flag through
        ' to the procedure.
        Try
            Dim strQuery As String = ""
            Dim arrParams() As SqlParameter

            strQuery = "GetTermsList"
            ReDim arrParams(1)

            arrParams(0) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            arrParams(0).Value = strDriverID

            arrParams(1) = New SqlParameter("@chrCash", SqlDbType.Char, 1)
            arrParams(1).Value = strCash

            ' Uses the overwrite helper, so calling again with another cash flag targets the same
            ' tblTerms name in dsInvoice.
            If Not GetDataSet_OverwriteExistingTable(strQuery, CommandType.StoredProcedure, arrParams, dsInvoice, strErrMsg, "tblTerms") Then
                Throw New Exception(strErrMsg)
            Else
                Return True
            End If

        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsInvoice: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
            Return False
        End Try

    End Function


    '***************************************************************************
    'Procedure	Name	:	GetTermsList1
    'Purpose	:	Get lists of terms for a cash sale
    'Output		:	dsInvoice
    '***************************************************************************
    Public Function GetTermsList1(ByVal strDriverID As String, ByVal strCash As String, ByRef dsInvoice As DataSet, ByRef strErrMsg As String) As Boolean
        ' Runs the same procedure with identical parameters as GetTermsList; only the target table
        ' differs, tblTermsCheck, so a second terms result can sit beside tblTerms in one DataSet.
        Try
            Dim strQuery As String = ""
            Dim arrParams() As SqlParameter

            ' The procedure name is GetTermsList; there is no separate procedure for this variant.
            strQuery = "GetTermsList"
            ReDim arrParams(1)

            arrParams(0) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            arrParams(0).Value = strDriverID

            arrParams(1) = New SqlParameter("@chrCash", SqlDbType.Char, 1)
            arrParams(1).Value = strCash

            If Not GetDataSet_OverwriteExistingTable(strQuery, CommandType.StoredProcedure, arrParams, dsInvoice, strErrMsg, "tblTermsCheck") Then
                Throw New Exception(strErrMsg)
            Else
                Return True
            End If

        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsInvoice: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
            Return False
        End Try

    End Function


    '***************************************************************************
    'Procedure	Name	:	CheckSubstituteItem
    'Purpose		    :	Attempts to return a substitute item
    'Input		        :	strItemID , strDriverID
    'Output		        :	Success: True/False; strSubstituteItem
    '***************************************************************************
    Public Function CheckSubstituteItem(ByVal strItemID As String, ByVal strDriverID As String, ByRef strSubstituteItem As String, ByRef strSubstituteDesc As String, ByRef dsInvoice As DataSet, ByRef strErrMsg As String) As Boolean
        ' Returns the substitute through two output parameters and puts any rows in
        ' tblCheckSubstituteItem; both outputs are set only when the helper succeeds.
        Dim strQuery As String = ""

        Try

            strQuery = "CheckSubstituteItem"
            ' Dim with an upper bound of 3 declares the four slots directly, so no ReDim is needed
            ' here.
            Dim arrParams(3) As SqlParameter

            'Set the Parameters
            arrParams(0) = New SqlParameter("@chrItemID", SqlDbType.Char, 10)
            arrParams(0).Value = strItemID

            arrParams(1) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            arrParams(1).Value = strDriverID

            ' Output sizes of 15 and 30 cap the substitute item ID and the description that come
            ' back.
            arrParams(2) = New SqlParameter("@chrSubstituteItem", SqlDbType.Char, 15)
            arrParams(2).Direction = ParameterDirection.Output

            arrParams(3) = New SqlParameter("@chrSubstituteDesc", SqlDbType.Char, 30)
            arrParams(3).Direction = ParameterDirection.Output

            'Get the Dataset

            If Not GetDataSet(strQuery, CommandType.StoredProcedure, arrParams, dsInvoice, strErrMsg, "tblCheckSubstituteItem") Then
                Throw New Exception(strErrMsg)
            Else
                ' The outputs are read after GetDataSet returns and converted with CStr into the
                ' ByRef strings.
                strSubstituteItem = CStr(arrParams(2).Value)
                strSubstituteDesc = CStr(arrParams(3).Value)
                Return True
            End If


        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsInvoice: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
            Return False
        End Try
    End Function

    '***************************************************************************
    'Procedure	Name	:	GetPercentOrGal
    'Purpose		    :	Attempts to determine wheeter item is percent based
    'Input		        :	strItemID
    'Output		        :	Success: True/False; blnConfirm
    '***************************************************************************
    Public Function GetPercentOrGal(ByVal strItemID As String, ByRef blnConfirm As Boolean, ByRef dsInvoice As DataSet, ByRef strErrMsg As String) As Boolean
        ' Returns whether an item is percent-based as blnConfirm, read from a Bit output; any rows
        ' land in tblGetPercentOrGal.
        Dim strQuery As String = ""

        Try

            strQuery = "GetPercentOrGal"
            Dim arrParams(1) As SqlParameter

            'Set the Parameters
            arrParams(0) = New SqlParameter("@chrItemID", SqlDbType.Char, 100)
            ' The item ID is declared as Char of size 100 here, against 10 or 15 for item IDs in
            ' the other methods.
            arrParams(0).Value = strItemID

            arrParams(1) = New SqlParameter("@bitConfirm", SqlDbType.Bit)
            ' Bit needs no size; the output value is turned into blnConfirm with CBool after the
            ' call.
            arrParams(1).Direction = ParameterDirection.Output
            arrParams(1).Value = Nothing


            'Get the Dataset
            If Not GetDataSet(strQuery, CommandType.StoredProcedure, arrParams, dsInvoice, strErrMsg, "tblGetPercentOrGal") Then
                Throw New Exception(strErrMsg)
            Else
                blnConfirm = CBool(arrParams(1).Value)
                Return True
            End If


        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsInvoice: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
            Return False
        End Try
    End Function

    '***************************************************************************
    'Procedure  Name     :   GetTermsValues
    'Purpose                         :   Attempts to return a percentage and term type
    'Input                              :   strItemID, strTerms
    'Output                             :   True/False, strTermType, dblTermPercent
    '***************************************************************************
    Public Function GetTermsValues(ByVal strItemID As String, ByVal strTerms As String, ByRef strTermType As String, ByRef dblTermPercent As [Decimal], ByRef strErrMsg As String) As Boolean
        ' Returns a term type code and a percentage through two output parameters and no result
        ' set, which is why it uses ExecuteNonQuery.
        Dim arrParams() As SqlParameter
        Dim strQuery As String
        Try
            strQuery = ""

            strQuery = "GetTermsValues"
            ' Four slots: the two inputs at indexes 0 and 1, then the two outputs at indexes 2 and
            ' 3.
            ReDim arrParams(3)

            arrParams(0) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            arrParams(0).Value = strItemID

            arrParams(1) = New SqlParameter("@chrTerms", SqlDbType.Char, 2)
            ' The terms code is Char of size 2.
            arrParams(1).Value = strTerms

            arrParams(2) = New SqlParameter("@chrTermType", SqlDbType.Char, 1)
            arrParams(2).Direction = ParameterDirection.Output

            arrParams(3) = New SqlParameter("@decTermPercent", SqlDbType.Decimal)
            arrParams(3).Direction = ParameterDirection.Output
            ' Precision 6 with scale 4 leaves two digits before the decimal point, so the largest
            ' value is 99.9999; a term percent of 2.5 comes back as 2.5000.
            arrParams(3).Scale = 4
            arrParams(3).Precision = 6

            If Not ExecuteNonQuery(strQuery, CommandType.StoredProcedure, arrParams, strErrMsg, 0) Then
                Throw New Exception(strErrMsg)
            Else
                ' Both outputs are converted only on success; the ByRef dblTermPercent is typed
                ' Decimal, so CDec keeps all four decimal places.
                strTermType = CStr(arrParams(2).Value)
                dblTermPercent = CDec(arrParams(3).Value)
                Return True
            End If

        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsInvoice: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
            Return False
        End Try
    End Function

    '***************************************************************************
    'Procedure	Name	:	GetPrepaidSalesTaxItem
    'Function		    :	Return sales tax ind for prepaid truck
    'Input		        :	strItemID
    '               :   dsInvoice, strErrMsg
    'Output		        :	Sales tax Ind
    '***************************************************************************
    Public Function GetPrepaidSalesTaxItem(ByVal strItemID As String, ByRef strReturnValue As String, ByRef dsInvoice As DataSet, ByRef strErrMsg As String) As Boolean
        ' Returns a one-character sales tax indicator for an item through an output parameter and
        ' loads any rows into tblTermsList in dsInvoice.
        Dim strQuery As String = ""

        Try

            strQuery = "GetPrepaidSalesTaxItem"
            Dim arrParams(1) As SqlParameter

            'Set the Parameters
            arrParams(0) = New SqlParameter("@chrItemID", SqlDbType.Char, 15)
            arrParams(0).Value = strItemID

            ' Size 1 matches the single-character indicator; setting Value to Nothing before the
            ' call leaves the procedure to fill it.
            arrParams(1) = New SqlParameter("@chrReturnValue", SqlDbType.Char, 1)
            arrParams(1).Value = Nothing
            arrParams(1).Direction = ParameterDirection.Output

            'Get the Dataset
            If Not GetDataSet(strQuery, CommandType.StoredProcedure, arrParams, dsInvoice, strErrMsg, "tblTermsList") Then
                Throw New Exception(strErrMsg)
            Else
                ' The indicator is read only on success; tblTermsList is also the table name that
                ' GetTicketComment clears and refills.
                strReturnValue = CStr(arrParams(1).Value)
                Return True
            End If


        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsInvoice: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
            Return False
        End Try
    End Function

    '****************************************************************************
    'Procedure	Name	                            :	GetTicketComment
    'Purpose		                                    :	Gets any comment record associated with the ticket number
    'Input				                                :	strCommentType, strTicketNo
    'Output				                                :	success: True/ false; strTicketComment; dsInvoice
    '*****************************************************************************
    Public Function GetTicketComment(ByVal strCommentType As String, ByVal strTicketNo As String, ByRef strTicketComment As String, ByRef dsInvoice As DataSet, ByRef strErrMsg As String) As Boolean
        ' Reads the comment for a ticket and comment type through a Char output of size 240, and
        ' loads the procedure's rows into tblTermsList.
        Dim strQuery As String = ""
        Dim arrParams() As SqlParameter

        ' Removing any existing tblTermsList first, such as one left by GetPrepaidSalesTaxItem,
        ' frees that name for this call's rows. This line sits before the Try, so a Nothing
        ' dsInvoice raises to the caller instead of returning False.
        If dsInvoice.Tables.Contains("tblTermsList") Then dsInvoice.Tables.Remove("tblTermsList")
        Try
            strQuery = ""
            strQuery = "GetTicketComment"

            ReDim arrParams(2)

            arrParams(0) = New SqlParameter("@chrCommentType", SqlDbType.Char, 3)
            arrParams(0).Value = strCommentType

            ' The ticket number here is Char of size 9, narrower than the 15 or 50 used for ticket
            ' numbers in the other methods.
            arrParams(1) = New SqlParameter("@chrTicketNo", SqlDbType.Char, 9)
            arrParams(1).Value = strTicketNo

            ' An output size of 240 caps the comment text; Value is set to Nothing before the
            ' call.
            arrParams(2) = New SqlParameter("@chrTicketComment", SqlDbType.Char, 240)
            arrParams(2).Direction = ParameterDirection.Output
            arrParams(2).Value = Nothing

            If Not GetDataSet(strQuery, CommandType.StoredProcedure, arrParams, dsInvoice, strErrMsg, "tblTermsList") Then
                Throw New Exception(strErrMsg)
            Else
                ' strTicketComment is set only on success; on False it keeps the caller's prior
                ' value.
                strTicketComment = CStr(arrParams(2).Value)
                Return True
            End If
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsInvoice: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
            Return False
        End Try

    End Function


End Class
