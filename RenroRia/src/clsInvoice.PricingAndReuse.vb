' Wraps a set of stored procedures for customer, item-pricing, driver, ticket and reuse data, one
' Boolean function per procedure, with results handed back through ByRef arguments. Each method
' builds a SqlParameter array, runs the procedure through the inherited ExecuteNonQuery or
' GetDataSet, and reads output parameters only after that call returns True. A False from the
' helper is turned into an exception, so one Catch per method sets strErrMsg, writes a log entry
' and returns False. The methods here keep no state between calls, so they can run in any order.
' Callers must check the Boolean, because on failure the ByRef outputs keep whatever value they
' had. Option Strict Off lets several outputs be assigned straight from Object.
Option Strict Off
Option Explicit On

Imports System.Data.SqlClient

Partial Public Class clsInvoice
	Inherits clsDAL

	''' <summary>
	''' Sends the customer ID as Char(15) and reads back a Char(50) name. A customer with no name,
	''' where the procedure leaves the output NULL, still returns True, with an empty string.
	''' </summary>
	Function GetCustomerName(ByVal strCustomerID As String, ByRef strCustomerName As String, ByRef strErrMsg As String) As Boolean

		Try
			Dim strSQL As String
			Dim cmdToExecute As SqlCommand
			Dim arParams(1) As SqlClient.SqlParameter
			strSQL = "GetCustomerName"

			arParams(0) = New SqlClient.SqlParameter("@chrCustomerId", SqlDbType.Char, 15)
			arParams(0).Value = strCustomerID

			arParams(1) = New SqlClient.SqlParameter("@chrCustomerName", SqlDbType.Char, 50)
			arParams(1).Direction = ParameterDirection.Output

			' The helper's own message in strErrMsg is replaced in the Catch by this fixed text,
			' so callers of this method never see the database error itself.
			If ExecuteNonQuery(strSQL, CommandType.StoredProcedure, arParams, strErrMsg, 0) = False Then
				Throw New Exception("An error has occurred selecting the customer name.")
			End If

			If Not IsDBNull(arParams(1).Value) Then
				' Trim strips the padding a fixed-length Char output can carry, so a short name
				' comes back without trailing spaces.
				strCustomerName = Trim(CStr(arParams(1).Value))
				Return True
			Else
				strCustomerName = ""
				Return True
			End If

		Catch ex As Exception
			' Each method ends with this same Catch, so any exception raised inside the Try,
			' including a failed conversion of an output value, ends as False with the exception
			' message in strErrMsg.
			strErrMsg = ex.Message
			WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

			Return False
		End Try

	End Function

	''' <summary>
	''' Returns the customer's two-character state code through strCustomerName. The ID is sent as
	''' Char(10) here, whereas GetCustomerName uses Char(15). A NULL state gives True with an empty
	''' string.
	''' </summary>
	Function GetCustomerStateName(ByVal strCustomerID As String, ByRef strCustomerName As String, ByRef strErrMsg As String) As Boolean

		Try
			Dim strSQL As String
			Dim cmdToExecute As SqlCommand
			Dim arParams(1) As SqlClient.SqlParameter
			strSQL = "GetCustomerStateName"

			arParams(0) = New SqlClient.SqlParameter("@cust_id", SqlDbType.Char, 10)
			arParams(0).Value = strCustomerID

			arParams(1) = New SqlClient.SqlParameter("@state", SqlDbType.Char, 2)
			arParams(1).Direction = ParameterDirection.Output

			If ExecuteNonQuery(strSQL, CommandType.StoredProcedure, arParams, strErrMsg, 0) = False Then
				Throw New Exception("An error has occurred selecting the customer name.")
			End If

			If Not IsDBNull(arParams(1).Value) Then
				strCustomerName = Trim(CStr(arParams(1).Value))
				Return True
			Else
				strCustomerName = ""
				Return True
			End If

		Catch ex As Exception
			strErrMsg = ex.Message
			WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

			Return False
		End Try

	End Function

	''' <summary>
	''' Driver, customer, item and booking flag go in; price, lien, terms and taxable flag come
	''' back. blnConsignment is ByRef but is bound as an input value and never written back, so the
	''' caller's value is unchanged after the call.
	''' </summary>
	Function GetItemPrice(ByVal strDriverID As String, ByVal strCustomerID As String, ByVal strItemID As String, _
	ByVal blnBooking As Boolean, ByRef strItemPrice As String, ByRef strLien As String, ByRef strTerms As String, _
	ByRef blnConsignment As Boolean, ByRef strTaxable As String, ByRef strErrMsg As String) As Boolean

		Try
			Dim strSQL As String
			Dim cmdToExecute As SqlCommand
			Dim arParams(8) As SqlClient.SqlParameter
			strSQL = "GetItemPrice"

			arParams(0) = New SqlClient.SqlParameter("@chrDriverID", SqlDbType.Char, 3)
			arParams(0).Value = strDriverID

			arParams(1) = New SqlClient.SqlParameter("@chrCustomerID", SqlDbType.Char, 10)
			arParams(1).Value = strCustomerID

			arParams(2) = New SqlClient.SqlParameter("@chrItemID", SqlDbType.Char, 15)
			arParams(2).Value = strItemID

			arParams(3) = New SqlClient.SqlParameter("@bitBooking", SqlDbType.Bit)
			arParams(3).Value = blnBooking

			arParams(4) = New SqlClient.SqlParameter("@chrItemPrice", SqlDbType.Char, 10)
			arParams(4).Direction = ParameterDirection.Output

			arParams(5) = New SqlClient.SqlParameter("@chrLien", SqlDbType.Char, 1)
			arParams(5).Direction = ParameterDirection.Output

			arParams(6) = New SqlClient.SqlParameter("@chrTerms", SqlDbType.Char, 2)
			arParams(6).Direction = ParameterDirection.Output

			' The Direction is left at its default of Input, so the consignment bit is only passed
			' to the procedure.
			arParams(7) = New SqlClient.SqlParameter("@bitConsignment", SqlDbType.Bit)
			arParams(7).Value = blnConsignment

			arParams(8) = New SqlClient.SqlParameter("@chrTaxable", SqlDbType.Char, 1)
			arParams(8).Direction = ParameterDirection.Output

			If ExecuteNonQuery(strSQL, CommandType.StoredProcedure, arParams, strErrMsg, 0) = False Then
				Throw New Exception("An error has occurred selecting the item prices data.")
			End If

			' Under Option Strict Off the Object value is converted to String implicitly. A NULL
			' price raises a conversion error, which the Catch turns into a False return.
			strItemPrice = arParams(4).Value

			' The lien is normalised to a numeric string: NULL, blank or non-numeric all become
			' "0". A numeric character such as "7" passes through CInt to 7 and is stored back as
			' "7". With a Char(1) output, that limits it to a single digit.
			If IsDBNull(arParams(5).Value) Then
				strLien = CStr(0)
			Else
				If Trim(CStr(arParams(5).Value)) = "" Or Not IsNumeric(arParams(5).Value) Then
					strLien = CStr(0)
				Else
					strLien = CInt(arParams(5).Value)
				End If
			End If

			If IsDBNull(arParams(6).Value) Then
				strTerms = ""
			Else
				' Unlike the lien, the terms value is not trimmed, so any padding in the
				' two-character code reaches the caller.
				strTerms = CStr(arParams(6).Value)
			End If

			' Assigned without a NULL check, the same as the price, so a NULL taxable flag makes
			' the whole call return False.
			strTaxable = arParams(8).Value

			Return True

		Catch ex As Exception
			strErrMsg = ex.Message
			WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

			Return False
		End Try

	End Function

	''' <summary>
	''' Fills the caller's DataSet with the procedure's rows under the table name "tblDiscounts", so
	''' callers must look the table up by that name.
	''' </summary>
	Function GetItemDiscounts(ByVal strDriverID As String, ByVal strItemID As String, ByRef dsDiscount As DataSet, ByRef strErrMsg As String) As Boolean

		Try
			Dim strSQL As String = "  "
            ' The "  " placed in strSQL just above is overwritten here before any use.
            strSQL = "GetItemDiscounts"

            Dim arParams(1) As SqlClient.SqlParameter

            arParams(0) = New SqlClient.SqlParameter("@chrDriverID", SqlDbType.Char, 3)
			arParams(0).Value = strDriverID

			arParams(1) = New SqlClient.SqlParameter("@chrItemID", SqlDbType.Char, 15)
			arParams(1).Value = strItemID

			' Rethrowing strErrMsg keeps the helper's message as the text the caller receives,
			' unlike the fixed messages used by the ExecuteNonQuery methods above.
			If GetDataSet(strSQL, CommandType.StoredProcedure, arParams, dsDiscount, strErrMsg, "tblDiscounts") = False Then
				Throw New Exception(strErrMsg)
			End If

			Return True

		Catch ex As Exception
			strErrMsg = ex.Message
			WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

			Return False
		End Try

	End Function

	''' <summary>
	''' Reads the item's one-character taxable flag for a driver. A NULL result gives True with an
	''' empty string instead of failing, unlike the taxable output of GetItemPrice.
	''' </summary>
	Function GetItemTaxableValue(ByVal strDriverID As String, ByVal strItemID As String, ByRef strTaxableValue As String, ByRef strErrMsg As String) As Boolean
		Try
			Dim strSQL As String
			Dim cmdToExecute As SqlCommand
			Dim arParams(2) As SqlClient.SqlParameter
			strSQL = "GetItemTaxableValue"

			arParams(0) = New SqlClient.SqlParameter("@chrDriverID", SqlDbType.Char, 3)
			arParams(0).Value = strDriverID

			arParams(1) = New SqlClient.SqlParameter("@chrItemID", SqlDbType.Char, 15)
			arParams(1).Value = strItemID

			arParams(2) = New SqlClient.SqlParameter("@chrTaxableValue", SqlDbType.Char, 1)
			arParams(2).Direction = ParameterDirection.Output

			If ExecuteNonQuery(strSQL, CommandType.StoredProcedure, arParams, strErrMsg, 0) = False Then
				Throw New Exception("An error has occurred selecting the item's taxable value.")
			End If

			If IsDBNull(arParams(2).Value) Then
				strTaxableValue = ""
			Else
				strTaxableValue = CStr(arParams(2).Value)
			End If

			Return True

		Catch ex As Exception
			strErrMsg = ex.Message
			WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

			Return False
		End Try
	End Function

	''' <summary>
	''' Returns the customer's one-character sales tax status. A NULL status is reported as an empty
	''' string with True.
	''' </summary>
	Function GetCustomerTaxStatus(ByVal strCustomerID As String, ByRef strCustomerStatus As String, ByRef strErrMsg As String) As Boolean

		Try
			Dim strSQL As String
			Dim cmdToExecute As SqlCommand
			Dim arParams(1) As SqlClient.SqlParameter
			strSQL = "GetCustomerTaxStatus"

			arParams(0) = New SqlClient.SqlParameter("@chrCustomerID", SqlDbType.Char, 15)
			arParams(0).Value = strCustomerID

			arParams(1) = New SqlClient.SqlParameter("@chrCustomerStatus", SqlDbType.Char, 1)
			arParams(1).Direction = ParameterDirection.Output

			If ExecuteNonQuery(strSQL, CommandType.StoredProcedure, arParams, strErrMsg, 0) = False Then
				Throw New Exception("An error has occurred selecting the customer sales tax status value.")
			End If

			If Not IsDBNull(arParams(1).Value) Then
				strCustomerStatus = CStr(arParams(1).Value)
			Else
				strCustomerStatus = ""
			End If

			Return True

		Catch ex As Exception
			strErrMsg = ex.Message
			WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

			Return False
		End Try

	End Function

	''' <summary>
	''' Only writes. It sends a Char(9) ticket ID and a Char(10) type and returns no value beyond
	''' success or failure.
	''' </summary>
	Function UpdateTicketNumber(ByVal strTicketID As String, ByVal strType As String, ByRef strErrMsg As String) As Boolean

		Try
			Dim strSQL As String
			Dim cmdToExecute As SqlCommand
			Dim arParams(1) As SqlClient.SqlParameter
			strSQL = "UpdateTicketNumber"

			arParams(0) = New SqlClient.SqlParameter("@chrTicketID", SqlDbType.Char, 9)
			arParams(0).Value = strTicketID

			arParams(1) = New SqlClient.SqlParameter("@chrType", SqlDbType.Char, 10)
			arParams(1).Value = strType

			If ExecuteNonQuery(strSQL, CommandType.StoredProcedure, arParams, strErrMsg, 0) = False Then
				Throw New Exception("An error has occurred updating the ticket number value.")
			End If

			Return True

		Catch ex As Exception
			strErrMsg = ex.Message
			WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

			Return False
		End Try

	End Function

	''' <summary>
	''' Removes the route entry for a customer and tank, passing them as Char(10) and Char(5). The
	''' error text mentions updating even though the procedure deletes.
	''' </summary>
	Function DeleteFromRouteTable(ByVal strCustomerID As String, ByVal strTankID As String, ByRef strErrMsg As String) As Boolean

		Try
			Dim strSQL As String
			Dim cmdToExecute As SqlCommand
			Dim arParams(1) As SqlClient.SqlParameter
			strSQL = "DeleteFromRouteTable"

			arParams(0) = New SqlClient.SqlParameter("@chrCustomerID", SqlDbType.Char, 10)
			arParams(0).Value = strCustomerID

			arParams(1) = New SqlClient.SqlParameter("@chrTankID", SqlDbType.Char, 5)
			arParams(1).Value = strTankID

			If ExecuteNonQuery(strSQL, CommandType.StoredProcedure, arParams, strErrMsg, 0) = False Then
				Throw New Exception("An error has occurred updating the route table.")
			End If

			Return True

		Catch ex As Exception
			strErrMsg = ex.Message
			WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

			Return False
		End Try

	End Function

	''' <summary>
	''' Despite the name it has no output parameter and runs through ExecuteNonQuery, so any rows
	''' the procedure selects are discarded. Its only effect is what the procedure does on the
	''' server for this ticket.
	''' </summary>
	Function GetReUseFuelTaxes(ByVal strTicketID As String, ByRef strErrMsg As String) As Boolean
		Try
			Dim strSQL As String
			Dim cmdToExecute As SqlCommand
			' Dim arParams(0) makes a one-element array, which holds the single ticket parameter.
			Dim arParams(0) As SqlClient.SqlParameter
			strSQL = "GetReUseFuelTaxes"

			arParams(0) = New SqlClient.SqlParameter("@chrTicketID", SqlDbType.Char, 9)
			arParams(0).Value = strTicketID

			If ExecuteNonQuery(strSQL, CommandType.StoredProcedure, arParams, strErrMsg, 0) = False Then
				Throw New Exception("An error has occurred selecting the re-use fuel taxes data.")
			End If

			Return True

		Catch ex As Exception
			strErrMsg = ex.Message
			WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

			Return False
		End Try
	End Function

	''' <summary>
	''' Runs the same way as GetReUseFuelTaxes, for the same Char(9) ticket, and also returns only
	''' success or failure.
	''' </summary>
	Function GetReUseTicket(ByVal strTicketID As String, ByRef strErrMsg As String) As Boolean
		Try
			Dim strSQL As String
			Dim cmdToExecute As SqlCommand
			Dim arParams(0) As SqlClient.SqlParameter
			strSQL = "GetReUseTicket"

			arParams(0) = New SqlClient.SqlParameter("@chrTicketID", SqlDbType.Char, 9)
			arParams(0).Value = strTicketID

			If ExecuteNonQuery(strSQL, CommandType.StoredProcedure, arParams, strErrMsg, 0) = False Then
				Throw New Exception("An error has occurred selecting the re-use ticket detail data.")
			End If

			Return True

		Catch ex As Exception
			strErrMsg = ex.Message
			WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

			Return False
		End Try
	End Function

	''' <summary>
	''' Returns the driver's name and a confirmation bit for a three-character driver ID.
	''' </summary>
	Function GetDriverConfirmation(ByVal strDrivernumber As String, ByRef blnConfirm As Boolean, ByRef strDriverName As String, ByRef strErrMsg As String) As Boolean

		Try
			Dim strSQL As String
			Dim cmdToExecute As SqlCommand
			Dim arParams(2) As SqlClient.SqlParameter
			strSQL = "GetDriverConfirmation"

			arParams(0) = New SqlClient.SqlParameter("@chrDriverID", SqlDbType.Char, 3)
			arParams(0).Value = strDrivernumber

			arParams(1) = New SqlClient.SqlParameter("@chrDriverName", SqlDbType.Char, 30)
			arParams(1).Direction = ParameterDirection.Output

			arParams(2) = New SqlClient.SqlParameter("@bitConfirm", SqlDbType.Bit, 1)
			arParams(2).Direction = ParameterDirection.Output

			If ExecuteNonQuery(strSQL, CommandType.StoredProcedure, arParams, strErrMsg, 0) = False Then
				Throw New Exception("An error has occurred selecting the driver confimation.")
			End If

			' The confirmation bit is read before the name. CBool on a NULL bit throws, so a NULL
			' flag fails the call, while a NULL name only becomes an empty string.
			blnConfirm = CBool(arParams(2).Value)

			If Not IsDBNull(arParams(1).Value) Then
				' The name is not trimmed, so padding from the Char(30) output is kept.
				strDriverName = CStr(arParams(1).Value)
				Return True
			Else
				strDriverName = ""
				Return True
			End If


		Catch ex As Exception
			strErrMsg = ex.Message
			WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

			Return False
		End Try

	End Function

	''' <summary>
	''' Here the ByRef result comes first in the argument list, ahead of the customer ID, unlike
	''' most methods in this class.
	''' </summary>
	Function GetCustomerStatusCode(ByRef strStatusCode As String, ByVal strCustomerID As String, ByRef strErrMsg As String) As Boolean
		Try
			Dim strSQL As String = ""
			Dim cmdToExecute As SqlCommand
			Dim arParams(1) As SqlClient.SqlParameter
			strSQL = "GetCustomerStatusCode"

			arParams(0) = New SqlClient.SqlParameter("@chrCustomerID", SqlDbType.Char, 10)
			arParams(0).Value = strCustomerID

			arParams(1) = New SqlClient.SqlParameter("@chrStatusCode", SqlDbType.Char, 1)
			arParams(1).Direction = ParameterDirection.Output

			If ExecuteNonQuery(strSQL, CommandType.StoredProcedure, arParams, strErrMsg, 0) = False Then
				Throw New Exception(strErrMsg)
			End If

			' Assigned from Object with no NULL check, so a NULL status code makes the method
			' return False.
			strStatusCode = arParams(1).Value

			Return True

		Catch ex As Exception
			strErrMsg = ex.Message
			WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

			Return False
		End Try
	End Function

	''' <summary>
	''' Returns the Int output for the ticket through intRecordCount. A NULL count fails in CInt and
	''' gives False, not zero.
	''' </summary>
	Function GetReuseSplitData(ByRef intRecordCount As Integer, ByVal strTicketID As String, ByRef strErrMsg As String) As Boolean
		Try
			Dim strSQL As String = ""
			Dim cmdToExecute As SqlCommand
			Dim arParams(1) As SqlClient.SqlParameter
			strSQL = "GetReuseSplitData"

			arParams(0) = New SqlClient.SqlParameter("@chrTicketID", SqlDbType.Char, 9)
			arParams(0).Value = strTicketID

			arParams(1) = New SqlClient.SqlParameter("@intRecordCount", SqlDbType.Int)
			arParams(1).Direction = ParameterDirection.Output

			If ExecuteNonQuery(strSQL, CommandType.StoredProcedure, arParams, strErrMsg, 0) = False Then
				Throw New Exception(strErrMsg)
			End If

			intRecordCount = CInt(arParams(1).Value)

			Return True

		Catch ex As Exception
			strErrMsg = ex.Message
			WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

			Return False
		End Try
	End Function


	''' <summary>
	''' Looks up a sales tax rate by its two-character ID and returns it as a Double.
	''' </summary>
	Function GetReuseSalesTaxData(ByRef dblSalesTax As Double, ByVal strSalesTaxID As String, ByRef strErrMsg As String) As Boolean
		Try
			Dim strSQL As String = ""
			Dim cmdToExecute As SqlCommand
			Dim arParams(1) As SqlClient.SqlParameter
			strSQL = "GetReuseSalesTaxData"

			arParams(0) = New SqlClient.SqlParameter("@chrSalesTaxID", SqlDbType.Char, 2)
			arParams(0).Value = strSalesTaxID

			arParams(1) = New SqlClient.SqlParameter("@decSalesTax", SqlDbType.Decimal)
			arParams(1).Direction = ParameterDirection.Output
			' Scale and precision must be set on a Decimal output, or the returned rate may lose
			' its fractional digits. With precision 11 and scale 7 there are four digits before
			' the point and seven after, so 8.25 comes back as 8.2500000.
			arParams(1).Scale = 7
			arParams(1).Precision = 11

			If ExecuteNonQuery(strSQL, CommandType.StoredProcedure, arParams, strErrMsg, 0) = False Then
				Throw New Exception(strErrMsg)
			End If

			' CDbl turns the Decimal into a Double, and a NULL rate throws here, so the method
			' returns False.
			dblSalesTax = CDbl(arParams(1).Value)

			Return True

		Catch ex As Exception
			strErrMsg = ex.Message
			WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

			Return False
		End Try
	End Function

	''' <summary>
	''' Returns a two-character booking terms code for an item and customer.
	''' </summary>
	Public Function GetCustomerBookingTerms(ByVal strItemID As String, ByVal strCustomerID As String, ByRef strReturnValue As String, ByRef strErrMsg As String) As Boolean
		Try
			Dim strSQL As String = ""
			Dim cmdToExecute As SqlCommand
			Dim arParams(2) As SqlClient.SqlParameter
			strSQL = "GetCustomerBookingTerms"

			arParams(0) = New SqlClient.SqlParameter("@chrItemID", SqlDbType.Char, 15)
			arParams(0).Value = strItemID

			arParams(1) = New SqlClient.SqlParameter("@chrCustomerID", SqlDbType.Char, 10)
			' Only this method trims the customer ID before sending it; the other methods pass IDs
			' exactly as received.
			arParams(1).Value = Trim(strCustomerID)

			arParams(2) = New SqlClient.SqlParameter("@chrReturnValue", SqlDbType.Char, 2)
			arParams(2).Direction = ParameterDirection.Output

			If ExecuteNonQuery(strSQL, CommandType.StoredProcedure, arParams, strErrMsg, 0) = False Then
				Throw New Exception(strErrMsg)
			End If

			' Trim removes padding from the two-character result. A NULL result cannot convert to
			' a string, so the call returns False.
			strReturnValue = Trim(arParams(2).Value)

			Return True
		Catch ex As Exception
			strErrMsg = ex.Message
			WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

			Return False
		End Try
	End Function

	''' <summary>
	''' Inserts an inventory record for a driver and item. The driver ID is declared Char(10) here,
	''' whereas other driver parameters in this class are Char(3).
	''' </summary>
	Function InsertInventoryItem(ByVal strDriverID As String, ByVal strItemID As String, ByRef strErrMsg As String) As Boolean
		Try
			Dim strSQL As String
			Dim cmdToExecute As SqlCommand
			Dim arParams(1) As SqlClient.SqlParameter
			strSQL = "InsertInventoryItem"

			arParams(0) = New SqlClient.SqlParameter("@chrDriverID", SqlDbType.Char, 10)
			arParams(0).Value = strDriverID

			arParams(1) = New SqlClient.SqlParameter("@chrItemID", SqlDbType.Char, 15)
			arParams(1).Value = strItemID

			' Rethrowing strErrMsg keeps the helper's message for the caller, the same as
			' GetItemDiscounts.
			If ExecuteNonQuery(strSQL, CommandType.StoredProcedure, arParams, strErrMsg, 0) = False Then
				Throw New Exception(strErrMsg)
			End If

			Return True

		Catch ex As Exception
			strErrMsg = ex.Message
			WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

			Return False
		End Try
	End Function

End Class
