' Wraps invoice-related stored procedures so that each public function runs one procedure through
' the inherited ExecuteNonQuery or GetDataSet helper and reports success as a Boolean. Inputs
' become typed SqlParameter arrays. Scalar results come back through Output parameters copied into
' ByRef arguments, and row sets land in the caller's DataSet under a fixed table name for each
' procedure. Every function has the same failure path: a False from the helper becomes an
' exception, and the Catch copies its message into strErrMsg, writes a log entry with stack trace
' and line number, and returns False. Several fetches drop their named table from the DataSet
' before refilling it, so one DataSet can be reused across calls.
Imports System.Data.SqlClient
Imports System.Data.SqlDbType

Partial Public Class clsInvoice
    Inherits clsDAL
    Implements IDisposable

    Private disposedValue As Boolean

#Region "15052009"



    ''' <summary>
    ''' Looks up the product code paired with an item and meter through an output parameter. Because
    ''' the output is Char(20), the value is fixed-width, so a shorter code comes back padded with
    ''' trailing spaces. On failure strmeterProductCode keeps whatever the caller passed in.
    ''' </summary>
    Public Function GetMeterProductCode(ByVal strItemNo As String, ByVal intMeterNo As Integer, ByRef strmeterProductCode As String, ByRef strErrMsg As String) As Boolean
        Try
            Dim SprocName As String = "GetMeterProductCode"
            ' VB array bounds are upper indices, so args(2) gives three slots, indices 0 to 2, one
            ' per parameter below.
            Dim args(2) As SqlParameter

            args(0) = New SqlParameter("@Item", SqlDbType.Char, 20)
            args(0).Value = strItemNo

            args(1) = New SqlParameter("@meterno", SqlDbType.Int)
            args(1).Value = intMeterNo

            args(2) = New SqlParameter("@MeterProductcode", SqlDbType.Char, 20)
            args(2).Direction = ParameterDirection.Output
            ' An output parameter needs no input value; it is read back only after the procedure
            ' has run.
            args(2).Value = Nothing

            ' Turning the helper's False into an exception sends every failure through the single
            ' Catch below, which does the logging and the False return.
            If Not ExecuteNonQuery(SprocName, CommandType.StoredProcedure, args, strErrMsg) Then
                Throw New Exception(strErrMsg)
            End If
            strmeterProductCode = args(2).Value

            Return True

        Catch ex As Exception

            strErrMsg = ex.Message
            ' Log entries from this function carry the ClsBeginDayProcedure prefix rather than
            ' ClsInvoice, so search the log under that name.
            WriteLog("ClsBeginDayProcedure: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False

        End Try
    End Function
    ''' <summary>
    ''' Loads the meter products for one driver into tblmeterProducts of dsItems. The old table is
    ''' removed before the Try, so a Nothing dsItems raises a NullReferenceException to the caller
    ''' instead of being logged and returning False.
    ''' </summary>
    Public Function GetMeterProductDetails(ByVal strDriverId As String, ByRef dsItems As DataSet, ByRef strErrMsg As String) As Boolean
        ' Removing any earlier tblmeterProducts first means that, if this fetch fails, the caller
        ' finds no table left over from a previous call.
        If dsItems.Tables.Contains("tblmeterProducts") Then
            dsItems.Tables.Remove("tblmeterProducts")

        End If

        Try
            Dim SprocName As String = ""
            SprocName = "GetMeterProductDetails"
            Dim args(0) As SqlParameter

            args(0) = New SqlParameter("@driverId", SqlDbType.Char, 3)
            args(0).Value = strDriverId

            If Not GetDataSet(SprocName, CommandType.StoredProcedure, args, dsItems, strErrMsg, "tblmeterProducts") Then
                Throw New Exception(strErrMsg)
            End If

            Return True
        Catch ex As Exception

            strErrMsg = ex.Message
            WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False

        End Try
    End Function
#End Region

    ''' <summary>
    ''' Fetches items for a driver into tblGetItems, filtered by a lowest fuel ID and a select type
    ''' whose accepted values are decided by the procedure. As in the meter fetch, the table is
    ''' dropped outside the Try, so a Nothing dataset throws to the caller.
    ''' </summary>
    Public Function GetItems(ByVal strDriverID As String, ByVal strLowestFuelID As String, ByVal strSelectType As String, ByRef dsItems As DataSet, ByRef strErrMsg As String) As Boolean
        If dsItems.Tables.Contains("tblGetItems") Then
            dsItems.Tables.Remove("tblGetItems")
        End If
        Try
            Dim SprocName As String = ""
            SprocName = "GetItems"
            Dim args(2) As SqlParameter

            args(0) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            args(0).Value = strDriverID

            args(1) = New SqlParameter("@chrLowestFuelID", SqlDbType.Char, 35)
            args(1).Value = strLowestFuelID

            args(2) = New SqlParameter("@chrSelectType", SqlDbType.Char, 10)
            args(2).Value = strSelectType

            If Not GetDataSet(SprocName, CommandType.StoredProcedure, args, dsItems, strErrMsg, "tblGetItems") Then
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
    ''' Uses the same drop-then-fill pattern as GetItems, keyed only by driver, and fills
    ''' tblFavoriteItems of dsFavItems.
    ''' </summary>
    Public Function GetFavoriteItemsList(ByVal strDriverID As String, ByRef dsFavItems As DataSet, ByRef strErrMsg As String) As Boolean
        If dsFavItems.Tables.Contains("tblFavoriteItems") Then
            dsFavItems.Tables.Remove("tblFavoriteItems")
        End If
        Try
            Dim SprocName As String = ""
            SprocName = "GetFavoriteItemsList"
            Dim args(0) As SqlParameter

            args(0) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            args(0).Value = strDriverID


            If Not GetDataSet(SprocName, CommandType.StoredProcedure, args, dsFavItems, strErrMsg, "tblFavoriteItems") Then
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
    ''' Reads the sales-tax list into tblSalesTax, passing Nothing as the argument array because the
    ''' procedure takes no parameters. No earlier table is removed, so what a repeated call leaves
    ''' in dsSalesTax depends on how GetDataSet treats an existing table of that name.
    ''' </summary>
    Public Function GetSalesTaxList(ByRef dsSalesTax As DataSet, ByRef strErrMsg As String) As Boolean
        Try
            Dim SprocName As String = "GetSalesTaxList"
            If Not GetDataSet(SprocName, CommandType.StoredProcedure, Nothing, dsSalesTax, strErrMsg, "tblSalesTax") Then

                ' A fixed message replaces the helper's, so after a failure strErrMsg and the log
                ' hold this text rather than the detail the helper put in strErrMsg.
                Throw New Exception("An error has occurred selecting the configuration data.")
            End If

            Return True

        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Fetches into tblFuelTaxes with no parameters. Unlike GetSalesTaxList, it drops the old table
    ''' first, and a failure reports the same fixed configuration message.
    ''' </summary>
    Public Function GetFuelTaxItems(ByRef dsinvoice As DataSet, ByRef strErrMsg As String) As Boolean
        If dsinvoice.Tables.Contains("tblFuelTaxes") Then
            dsinvoice.Tables.Remove("tblFuelTaxes")
        End If

        Try
            Dim SprocName As String = "GetFuelTaxItems"
            If Not GetDataSet(SprocName, CommandType.StoredProcedure, Nothing, dsinvoice, strErrMsg, "tblFuelTaxes") Then

                Throw New Exception("An error has occurred selecting the configuration data.")
            End If

            Return True

        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function
    Public Function CheckItemproductcode(ByVal strMeterNo As Integer, ByVal strItemID As String, ByRef intRecordCount As Integer, ByRef strErrMsg As String) As Boolean
        Try
            Dim SprocName As String = "CheckItemproductcode"
            Dim args(2) As SqlParameter

            args(0) = New SqlParameter("@Inv_Item", SqlDbType.Char, 20)
            args(0).Value = strItemID

            args(1) = New SqlParameter("@meterno", SqlDbType.Int)
            args(1).Value = strMeterNo

            args(2) = New SqlParameter("@intRecordCount", SqlDbType.Int)
            args(2).Direction = ParameterDirection.Output
            args(2).Value = Nothing


            If Not ExecuteNonQuery(SprocName, CommandType.StoredProcedure, args, strErrMsg) Then
                Throw New Exception(strErrMsg)
            End If

            ' If the procedure leaves the output null, converting DBNull to the Integer throws,
            ' and the Catch returns False with intRecordCount unchanged.
            intRecordCount = args(2).Value

            Return True

        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsBeginDayProcedure: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False

        End Try
    End Function
    ''' <summary>
    ''' Writes a product code for an item and meter pair. Nothing is read back, so True only means
    ''' ExecuteNonQuery reported no error.
    ''' </summary>
    Public Function InsertItemdetails(ByVal strmetrno As Integer, ByVal strItemis As String, ByVal strProductCode As String, ByRef strErrMsg As String) As Boolean
        Try
            Dim SprocName As String = "InsertItemdetails"
            Dim args(2) As SqlParameter

            args(0) = New SqlParameter("@Inv_Item", SqlDbType.Char, 20)
            args(0).Value = strItemis

            args(1) = New SqlParameter("@meterno", SqlDbType.Int)
            args(1).Value = strmetrno

            args(2) = New SqlParameter("@Meter_Product_Code", SqlDbType.Char, 20)
            args(2).Value = strProductCode

            If Not ExecuteNonQuery(SprocName, CommandType.StoredProcedure, args, strErrMsg) Then
                Throw New Exception(strErrMsg)
            End If

            Return True
        Catch ex As Exception
            strErrMsg = ex.Message
            ' Like the other product-code functions, this one logs under the ClsBeginDayProcedure
            ' prefix.
            WriteLog("ClsBeginDayProcedure: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False

        End Try
    End Function
    ''' <summary>
    ''' Sends the same three parameters as InsertItemdetails to a different procedure, so the two
    ''' differ only in what the server does with the pair.
    ''' </summary>
    Public Function UpdateItemDetails(ByVal strmetrno As Integer, ByVal strItemis As String, ByVal strProductCode As String, ByRef strErrMsg As String) As Boolean
        Try
            Dim SprocName As String = "UpdateItemDetails"
            Dim args(2) As SqlParameter

            args(0) = New SqlParameter("@Inv_Item", SqlDbType.Char, 20)
            args(0).Value = strItemis

            args(1) = New SqlParameter("@meterno", SqlDbType.Int)
            args(1).Value = strmetrno

            args(2) = New SqlParameter("@Meter_Product_Code", SqlDbType.Char, 20)
            args(2).Value = strProductCode

            If Not ExecuteNonQuery(SprocName, CommandType.StoredProcedure, args, strErrMsg) Then
                Throw New Exception(strErrMsg)
            End If

            Return True
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsBeginDayProcedure: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False

        End Try
    End Function
    ''' <summary>
    ''' Removes a row by the item and meter pair alone, so it needs only a two-slot argument array
    ''' and no product code.
    ''' </summary>
    Public Function DeleteItemproductcode(ByVal strmetrno As Integer, ByVal strItemis As String, ByRef strErrMsg As String) As Boolean
        Try
            Dim SprocName As String = "DeleteItemproductcode"
            Dim args(1) As SqlParameter

            args(0) = New SqlParameter("@Inv_Item", SqlDbType.Char, 20)
            args(0).Value = strItemis

            args(1) = New SqlParameter("@meterno", SqlDbType.Int)
            args(1).Value = strmetrno

            If Not ExecuteNonQuery(SprocName, CommandType.StoredProcedure, args, strErrMsg) Then
                Throw New Exception(strErrMsg)
            End If

            Return True
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsBeginDayProcedure: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False

        End Try
    End Function
    ''' <summary>
    ''' Fetches into tblFuelTaxExemptions of dsInvoice with no parameters. No earlier table is
    ''' removed, and a failure reports the shared fixed configuration message.
    ''' </summary>
    Public Function GetFuelTaxExemptions(ByRef dsInvoice As DataSet, ByRef strErrMsg As String) As Boolean
        Try
            Dim SprocName As String = "GetFuelTaxExemptions"
            If Not GetDataSet(SprocName, CommandType.StoredProcedure, Nothing, dsInvoice, strErrMsg, "tblFuelTaxExemptions") Then

                Throw New Exception("An error has occurred selecting the configuration data.")
            End If

            Return True

        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Fetches customer name rows into the CName table for a customer number of up to 15
    ''' characters. Here the old table is removed inside the Try, so a Nothing dsCName is caught,
    ''' logged and reported as False rather than thrown.
    ''' </summary>
    Public Function GetCustomerNameForRecriptofpayment(ByVal strCNumber As String, ByRef dsCName As DataSet, ByRef strErrMsg As String) As Boolean
        Try
            Dim SprocName As String = ""
            SprocName = "GetCustomerNameForRecriptofpayment"

            Dim args(0) As SqlParameter

            args(0) = New SqlParameter("@chrCNumber", SqlDbType.Char, 15, 1)
            args(0).Value = strCNumber

            If dsCName.Tables.Contains("CName") Then
                dsCName.Tables.Remove("CName")
            End If

            If Not GetDataSet(SprocName, CommandType.StoredProcedure, args, dsCName, strErrMsg, "CName") Then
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
    ''' Loads a driver's inventory into tblInventory without removing an earlier copy, unlike
    ''' GetItems and GetFavoriteItemsList.
    ''' </summary>
    Public Function GetTicketInventory(ByVal strDriverID As String, ByRef dsInvoice As DataSet, ByRef strErrMsg As String) As Boolean
        Try
            Dim SprocName As String = ""
            SprocName = "GetTicketInventory"
            Dim args(0) As SqlParameter

            args(0) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            args(0).Value = strDriverID

            If Not GetDataSet(SprocName, CommandType.StoredProcedure, args, dsInvoice, strErrMsg, "tblInventory") Then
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
    ''' Reads status codes into tblStatusCodes with no parameters; a failure reports the shared
    ''' fixed message instead of the helper's text.
    ''' </summary>
    Public Function GetStatusCodeItems(ByRef dsInvoice As DataSet, ByRef strErrMsg As String) As Boolean
        Try
            Dim SprocName As String = "GetStatusCodeItems"
            If Not GetDataSet(SprocName, CommandType.StoredProcedure, Nothing, dsInvoice, strErrMsg, "tblStatusCodes") Then

                Throw New Exception("An error has occurred selecting the configuration data.")
            End If

            Return True

        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Fetches the CustomerList rows for one customer and, in the same call, two outputs: a credit
    ''' amount and a one-character lien flag. The outputs are read only after GetDataSet returns
    ''' True, so on a failed fetch dblCredit and strLien keep the caller's values.
    ''' </summary>
    Public Function GetCustomerCashOnlyStatus(ByVal strCustomerID As String, ByRef dblCredit As Double, ByRef strLien As String, ByRef dsItems As DataSet, ByRef strErrMsg As String) As Boolean
        Try
            Dim SprocName As String = ""
            SprocName = "GetCustomerCashOnlyStatus"
            Dim args(2) As SqlParameter

            args(0) = New SqlParameter("@chrCustomerID", SqlDbType.Char, 10)
            args(0).Value = strCustomerID

            args(1) = New SqlParameter("@decCredit", SqlDbType.Decimal)
            args(1).Value = Nothing
            ' Precision 14 with scale 2 allows 12 digits before the decimal point and 2 after it,
            ' for example 123456789012.34.
            args(1).Precision = 14
            args(1).Scale = 2
            args(1).Direction = ParameterDirection.Output

            args(2) = New SqlParameter("@chrLien", SqlDbType.Char, 1)
            args(2).Value = Nothing
            args(2).Direction = ParameterDirection.Output

            If Not GetDataSet(SprocName, CommandType.StoredProcedure, args, dsItems, strErrMsg, "CustomerList") Then
                Throw New Exception(strErrMsg)
            End If

            ' A null credit output makes CDbl throw, which sends the call to the Catch and returns
            ' False even though the CustomerList rows were already filled.
            dblCredit = CDbl(args(1).Value)

            ' The lien flag is normalised. A digit such as 1 passes through CInt and is stored
            ' back into the string as 1. A non-numeric character such as Y, or a blank, becomes 0.
            ' A null leaves strLien unchanged.
            If Not IsDBNull(args(2).Value) Then
                If IsNumeric(args(2).Value) Then
                    strLien = CInt(args(2).Value)
                Else
                    strLien = 0
                End If
            End If

            Return True

        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Fills notes for a customer into a table named Table. The ID is sent as Char(15), where the
    ''' other customer lookups here use Char(10).
    ''' </summary>
    Public Function GetCustomerNotes(ByVal strCustomerNumber As String, ByRef dsCustomerNotes As DataSet, ByRef strErrMsg As String) As Boolean
        Try
            Dim SprocName As String = ""
            SprocName = "GetCustomerNotes"

            Dim args(0) As SqlParameter

            args(0) = New SqlParameter("@chrCustomerID", SqlDbType.Char, 15)
            args(0).Value = strCustomerNumber

            If Not GetDataSet(SprocName, CommandType.StoredProcedure, args, dsCustomerNotes, strErrMsg, "Table") Then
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
    ''' Fills tblPrepaidSalesTaxValue and returns a one-character tax flag through strTax. The flag
    ''' is copied as returned, without the null and numeric handling that the lien flag gets.
    ''' </summary>
    Public Function GetPrepaidSalesTaxValue(ByVal strCustomerNumber As String, ByRef strTax As String, ByRef dsInvoice As DataSet, ByRef strErrMsg As String) As Boolean
        Try
            Dim SprocName As String = ""
            SprocName = "GetPrepaidSalesTaxValue"

            Dim args(1) As SqlParameter

            args(0) = New SqlParameter("@chrCustomerID", SqlDbType.Char, 10)
            args(0).Value = strCustomerNumber

            args(1) = New SqlParameter("@chrTax", SqlDbType.Char, 1)
            args(1).Direction = ParameterDirection.Output
            args(1).Value = Nothing

            If Not GetDataSet(SprocName, CommandType.StoredProcedure, args, dsInvoice, strErrMsg, "tblPrepaidSalesTaxValue") Then
                Throw New Exception(strErrMsg)
            End If

            strTax = args(1).Value

            Return True

        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Calls the procedure CheckBookingCutomer with an NVarChar customer number and reads back a
    ''' single-character NVarChar result into strNumberofCustomer. Unlike the Char parameters
    ''' elsewhere, these are Unicode and not space-padded.
    ''' </summary>
    Public Function CheckBookingCustomer(ByVal strCustomerNumber As String, ByRef strNumberofCustomer As String, ByRef strErrMsg As String) As Boolean
        Try
            Dim SprocName As String = ""
            SprocName = "CheckBookingCutomer"

            Dim args(1) As SqlParameter

            args(0) = New SqlParameter("@chrCustomerNumber", SqlDbType.NVarChar, 50)
            args(0).Value = strCustomerNumber

            args(1) = New SqlParameter("@chrNumberofCustomer", SqlDbType.NVarChar, 1)
            args(1).Direction = ParameterDirection.Output
            args(1).Value = Nothing

            If Not ExecuteNonQuery(SprocName, CommandType.StoredProcedure, args, strErrMsg) Then
                Throw New Exception(strErrMsg)
            End If

            strNumberofCustomer = args(1).Value

            Return True

        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Fetches AR rows into tblGetCustomerARBalance and returns the total balance and the over-90
    ''' amount as two Decimal outputs with precision 14 and scale 2. Although both ByRef targets
    ''' have the dbl prefix, they are Decimal, so a value such as 1234.56 is kept exactly, with no
    ''' floating-point rounding.
    ''' </summary>
    Public Function GetCustomerARBalance(ByVal strCustomerID As String, ByRef dblBalance As Decimal, ByRef dblOver90 As Decimal, ByRef dsInvoice As DataSet, ByRef strErrMsg As String) As Boolean
        Dim strSPName As String = ""
        Try
            strSPName = "GetCustomerARBalance"

            Dim args(2) As SqlParameter

            args(0) = New SqlParameter("@chrCustID", SqlDbType.Char, 10)
            args(0).Value = strCustomerID

            args(1) = New SqlParameter("@decBalance", SqlDbType.Decimal)
            args(1).Direction = ParameterDirection.Output
            args(1).Value = Nothing
            args(1).Precision = 14
            args(1).Scale = 2

            args(2) = New SqlParameter("@decOver90", SqlDbType.Decimal)
            args(2).Direction = ParameterDirection.Output
            args(2).Value = Nothing
            args(2).Precision = 14
            args(2).Scale = 2

            If Not GetDataSet(strSPName, CommandType.StoredProcedure, args, dsInvoice, strErrMsg, "tblGetCustomerARBalance") Then
                Throw New Exception(strErrMsg)
            End If

            ' Assigning a null output to a Decimal throws into the Catch. If only the over-90
            ' value is null, dblBalance has already been set by the time False is returned.
            dblBalance = args(1).Value
            dblOver90 = args(2).Value

            Return True
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

End Class
