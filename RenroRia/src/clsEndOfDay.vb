' Wraps a set of stored procedures used at end of day. Each query or update method (Dispose aside)
' runs the stored procedure of the same name, ignoring letter case, through helpers inherited from
' clsDAL. Query methods build a typed SqlParameter array and load the result into a named
' DataTable inside a DataSet that the caller owns and passes ByRef; update and delete methods run
' a non-query. Every data method reports a True/False result plus a ByRef error string and logs
' the exception with its stack trace. Several methods write to the same table name, so the order
' in which a caller runs them decides which rows that table finally holds.
Imports System.Data.SqlClient

Partial Public Class clsEndOfDay
    Inherits clsDAL
    Implements System.IDisposable

    ''' <summary>
    ''' Set by Dispose(disposing) once disposal has run. Nothing else in this class reads it, so the
    ''' query and update methods still run after Dispose.
    ''' </summary>
    Private disposedValue As Boolean

    ''' <summary>
    ''' Loads the transfer print detail into dsInvoice as table tblTransfersPrintDetail. It passes
    ''' the name and two address lines, billing date and time, driver and the nine balance figures
    ''' to the procedure so its rows can carry them. Returns True on success. On failure it returns
    ''' False with StrErrmsg set, and the old table has already been removed from dsInvoice by then.
    ''' </summary>
    Public Function GetTransfersPrintDetail(ByVal strCoopName As String, _
                                         ByVal strCoopAddr1 As String, _
                                         ByVal strCoopAddr2 As String, _
                                         ByVal dtBillingDate As Date, _
                                         ByVal strBillingTime As String, _
                                         ByVal strDriver As String, _
                                         ByVal strDriverId As String, _
                                         ByVal dblBalYesterday As Double, _
                                         ByVal dblReturned As Double, _
                                         ByVal dblTotalSales As Double, _
                                         ByVal dblTotalTransfers As Double, _
                                         ByVal dblTotalAccountFor As Double, _
                                         ByVal dblAmountLoaded As Double, _
                                         ByVal dblBalEndOfDay As Double, _
                                         ByVal dblActualInventory As Double, _
                                         ByVal dblOverShort As Double, _
                                         ByRef dsInvoice As DataSet, _
                                         ByRef StrErrmsg As String) As Boolean

        Dim sParameters() As System.Data.SqlClient.SqlParameter
        Dim strSql As String

        Try

            ' Reading dsInvoice.Tables is the first use of the DataSet, so a Nothing dataset
            ' raises NullReferenceException here, and the Catch below turns it into a False result
            ' with that message. Removing any earlier copy means the fill below starts with no
            ' table of this name.
            If dsInvoice.Tables.Contains("tblTransfersPrintDetail") Then
                dsInvoice.Tables.Remove("tblTransfersPrintDetail")
            End If
            ' Name of the stored procedure, sent with CommandType.StoredProcedure, so it must
            ' match the database object as the server resolves names.
            strSql = "GetTransfersPrintDetail"
            ' VB array bounds are upper indices, not counts: 15 here yields 16 elements, matching
            ' the 16 parameters assigned below. Adding a parameter means raising this bound;
            ' otherwise assigning index 16 throws IndexOutOfRangeException, which the Catch turns
            ' into a False return.
            ReDim sParameters(15)
            ' Char parameters are fixed-length. SQL Server pads a shorter value with trailing
            ' spaces to 35 characters, and SqlParameter cuts a longer string to the 35 given as
            ' Size, so a 40-character value arrives as its first 35.
            sParameters(0) = New System.Data.SqlClient.SqlParameter("@chrCoopName", SqlDbType.Char, 35)
            sParameters(0).Value = strCoopName
            sParameters(1) = New System.Data.SqlClient.SqlParameter("@chrCoopAddr1", SqlDbType.Char, 35)
            sParameters(1).Value = strCoopAddr1
            sParameters(2) = New System.Data.SqlClient.SqlParameter("@chrCoopAddr2", SqlDbType.Char, 35)
            sParameters(2).Value = strCoopAddr2
            ' Billing time travels as text limited to five characters, separate from the date
            ' parameter, so the procedure receives the two pieces apart rather than as one
            ' combined DateTime.
            sParameters(3) = New System.Data.SqlClient.SqlParameter("@chrBillingTime", SqlDbType.Char, 5)
            sParameters(3).Value = strBillingTime
            ' A Date that was never assigned holds the minimum .NET value, which lies below the
            ' lowest value SQL datetime accepts, so such a value is rejected when the command
            ' runs.
            sParameters(4) = New System.Data.SqlClient.SqlParameter("@dtBillingDate", SqlDbType.DateTime)
            sParameters(4).Value = dtBillingDate
            ' The Double amounts go to Decimal parameters with no Precision or Scale set, unlike
            ' UpdateEODInventory, so SqlClient derives both from each converted value. A NaN or
            ' infinite Double has no decimal form and makes the call fail.
            sParameters(5) = New System.Data.SqlClient.SqlParameter("@decBalYesterday", SqlDbType.Decimal)
            sParameters(5).Value = dblBalYesterday
            sParameters(6) = New System.Data.SqlClient.SqlParameter("@decReturned", SqlDbType.Decimal)
            sParameters(6).Value = dblReturned
            sParameters(7) = New System.Data.SqlClient.SqlParameter("@decTotalSales", SqlDbType.Decimal)
            sParameters(7).Value = dblTotalSales
            sParameters(8) = New System.Data.SqlClient.SqlParameter("@decTotalTransfers", SqlDbType.Decimal)
            sParameters(8).Value = dblTotalTransfers
            sParameters(9) = New System.Data.SqlClient.SqlParameter("@decTotalAccountFor", SqlDbType.Decimal)
            sParameters(9).Value = dblTotalAccountFor
            sParameters(10) = New System.Data.SqlClient.SqlParameter("@decAmountLoaded", SqlDbType.Decimal)
            sParameters(10).Value = dblAmountLoaded
            sParameters(11) = New System.Data.SqlClient.SqlParameter("@decBalEndOfDay", SqlDbType.Decimal)
            sParameters(11).Value = dblBalEndOfDay
            sParameters(12) = New System.Data.SqlClient.SqlParameter("@decActualInventory", SqlDbType.Decimal)
            sParameters(12).Value = dblActualInventory
            sParameters(13) = New System.Data.SqlClient.SqlParameter("@decOverShort", SqlDbType.Decimal)
            sParameters(13).Value = dblOverShort
            ' Driver ID is held to three characters. An ID of 7 is padded by the server to three
            ' characters, and a four-character ID loses its last character.
            sParameters(14) = New System.Data.SqlClient.SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            sParameters(14).Value = strDriverId
            ' The driver name is set last, yet SqlClient binds stored procedure parameters by
            ' name. The array order therefore need not follow the procedure's declared order, but
            ' each name must match the procedure exactly.
            sParameters(15) = New System.Data.SqlClient.SqlParameter("@chrDriver", SqlDbType.Char, 40)
            sParameters(15).Value = strDriver
            ' Fills the table named tblTransfersPrintDetail. When the helper reports failure, the
            ' fixed message thrown here reaches the Catch, which copies it into StrErrmsg and so
            ' replaces whatever text the helper had put there.
            If Not GetDataSet_OverwriteExistingTable(strSql, CommandType.StoredProcedure, sParameters, dsInvoice, StrErrmsg, "tblTransfersPrintDetail") Then _
              Throw New Exception("An error has occurred selecting the invoice print data.")

            Return True

        Catch ex As Exception

            ' Any failure inside the Try ends here, including the helper's False result turned
            ' into an exception above. The caller gets the exception text in StrErrmsg and a False
            ' result.
            StrErrmsg = ex.Message
            ' The log line joins the message, the stack trace and the line reported by
            ' FindLineNumber, prefixed with the class name so entries from this class can be
            ' picked out of the log.
            WriteLog("ClsEndOfDay: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False

        End Try

    End Function

    ''' <summary>
    ''' Loads the result of GetMTDGallonSummary into dsInvoice under the table name
    ''' tblSalesJournalGalPrintDetail. GetSalesJournalGalPrintDetail fills the same name, so
    ''' whichever of the two runs last determines that table's rows. It takes the same name, address
    ''' and balance arguments as GetTransfersPrintDetail plus a system date, a report flag and an
    ''' integer key.
    ''' </summary>
    Public Function GetMTDGallonSummary(ByVal strCoopName As String, _
                                         ByVal strCoopAddr1 As String, _
                                         ByVal strCoopAddr2 As String, _
                                         ByVal dtBillingDate As Date, _
                                         ByVal strBillingTime As String, _
                                         ByVal strDriver As String, _
                                         ByVal strDriverId As String, _
                                         ByVal dblBalYesterday As Double, _
                                         ByVal dblReturned As Double, _
                                         ByVal dblTotalSales As Double, _
                                         ByVal dblTotalTransfers As Double, _
                                         ByVal dblTotalAccountFor As Double, _
                                         ByVal dblAmountLoaded As Double, _
                                         ByVal dblBalEndOfDay As Double, _
                                         ByVal dblActualInventory As Double, _
                                         ByVal dblOverShort As Double, _
                                         ByVal dtSystemDate As Date, _
                                         ByVal blnNewReport As Integer, _
                                         ByVal intkey As Integer, _
                                         ByRef dsInvoice As DataSet, _
                                         ByRef StrErrmsg As String) As Boolean

        Dim sParameters() As System.Data.SqlClient.SqlParameter
        Dim strSql As String

        Try

            ' Removes the table shared with GetSalesJournalGalPrintDetail before the fill, so rows
            ' left there by that method are discarded first.
            If dsInvoice.Tables.Contains("tblSalesJournalGalPrintDetail") Then
                dsInvoice.Tables.Remove("tblSalesJournalGalPrintDetail")
            End If
            strSql = "GetMTDGallonSummary"
            ' 19 slots, indices 0 to 18: the 16 parameters of the transfer print plus system date,
            ' report flag and key.
            ReDim sParameters(18)
            sParameters(0) = New System.Data.SqlClient.SqlParameter("@chrCoopName", SqlDbType.Char, 35)
            sParameters(0).Value = strCoopName
            sParameters(1) = New System.Data.SqlClient.SqlParameter("@chrCoopAddr1", SqlDbType.Char, 35)
            sParameters(1).Value = strCoopAddr1
            sParameters(2) = New System.Data.SqlClient.SqlParameter("@chrCoopAddr2", SqlDbType.Char, 35)
            sParameters(2).Value = strCoopAddr2
            sParameters(3) = New System.Data.SqlClient.SqlParameter("@chrBillingTime", SqlDbType.Char, 5)
            sParameters(3).Value = strBillingTime
            sParameters(4) = New System.Data.SqlClient.SqlParameter("@dtBillingDate", SqlDbType.DateTime)
            sParameters(4).Value = dtBillingDate
            sParameters(5) = New System.Data.SqlClient.SqlParameter("@decBalYesterday", SqlDbType.Decimal)
            sParameters(5).Value = dblBalYesterday
            sParameters(6) = New System.Data.SqlClient.SqlParameter("@decReturned", SqlDbType.Decimal)
            sParameters(6).Value = dblReturned
            sParameters(7) = New System.Data.SqlClient.SqlParameter("@decTotalSales", SqlDbType.Decimal)
            sParameters(7).Value = dblTotalSales
            sParameters(8) = New System.Data.SqlClient.SqlParameter("@decTotalTransfers", SqlDbType.Decimal)
            sParameters(8).Value = dblTotalTransfers
            sParameters(9) = New System.Data.SqlClient.SqlParameter("@decTotalAccountFor", SqlDbType.Decimal)
            sParameters(9).Value = dblTotalAccountFor
            sParameters(10) = New System.Data.SqlClient.SqlParameter("@decAmountLoaded", SqlDbType.Decimal)
            sParameters(10).Value = dblAmountLoaded
            sParameters(11) = New System.Data.SqlClient.SqlParameter("@decBalEndOfDay", SqlDbType.Decimal)
            sParameters(11).Value = dblBalEndOfDay
            sParameters(12) = New System.Data.SqlClient.SqlParameter("@decActualInventory", SqlDbType.Decimal)
            sParameters(12).Value = dblActualInventory
            sParameters(13) = New System.Data.SqlClient.SqlParameter("@decOverShort", SqlDbType.Decimal)
            sParameters(13).Value = dblOverShort
            sParameters(14) = New System.Data.SqlClient.SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            sParameters(14).Value = strDriverId
            sParameters(15) = New System.Data.SqlClient.SqlParameter("@chrDriver", SqlDbType.Char, 40)
            sParameters(15).Value = strDriver
            ' Sent alongside the billing date as a second DateTime. The two are independent
            ' arguments, and this code applies no check relating one to the other.
            sParameters(16) = New System.Data.SqlClient.SqlParameter("@dtSystemDate", SqlDbType.DateTime)
            sParameters(16).Value = dtSystemDate
            ' blnNewReport is declared Integer yet bound to a Bit parameter, so the integer the
            ' caller passes is converted to a bit when the command runs.
            sParameters(17) = New System.Data.SqlClient.SqlParameter("@bitNewReport", SqlDbType.Bit)
            sParameters(17).Value = blnNewReport
            ' intkey is passed straight through as SQL int; this method does not interpret it.
            sParameters(18) = New System.Data.SqlClient.SqlParameter("@intKey", SqlDbType.Int)
            sParameters(18).Value = intkey
            ' As in GetTransfersPrintDetail, a failed fill reaches the caller as the fixed invoice
            ' message rather than the helper's own text, because the Catch copies ex.Message over
            ' StrErrmsg.
            If Not GetDataSet_OverwriteExistingTable(strSql, CommandType.StoredProcedure, sParameters, dsInvoice, StrErrmsg, "tblSalesJournalGalPrintDetail") Then _
              Throw New Exception("An error has occurred selecting the invoice print data.")

            Return True

        Catch ex As Exception

            StrErrmsg = ex.Message
            WriteLog("ClsEndOfDay: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False

        End Try

    End Function
    ''' <summary>
    ''' Runs UpdateClosingInventory for one driver as a non-query call, with the driver ID as its
    ''' only parameter. No rows come back, only success or failure.
    ''' </summary>
    Public Function UpdateClosingInventory(ByVal strDriverID As String,
                                           ByRef strErrMsg As String) As Boolean
        Try

            Dim sParameters() As System.Data.SqlClient.SqlParameter
            Dim strSql As String = "UpdateClosingInventory"

            ' Bound 0 gives a one-element array for the single parameter.
            ReDim sParameters(0)
            sParameters(0) = New System.Data.SqlClient.SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            sParameters(0).Value = strDriverID
            ' Rethrowing whatever text the helper left in strErrMsg routes it through the Catch,
            ' which logs it and hands the same text back. The two print queries above substitute a
            ' fixed message instead.
            If Not ExecuteNonQuery(strSql, CommandType.StoredProcedure, sParameters, strErrMsg, 0) Then
                Throw New Exception(strErrMsg)
            End If
            Return True

        Catch ex As Exception

            strErrMsg = ex.Message
            WriteLog("ClsEndOfDay: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False

        End Try

    End Function
    ''' <summary>
    ''' Runs UpdateBeginEndDayFlags with a type code of up to ten characters. The code does not
    ''' check the value, so any text is sent and the procedure decides what it means.
    ''' </summary>
    Public Function UpdateBeginEndDayFlags(ByVal strType As String, ByRef strErrMsg As String) As Boolean
        Try
            Dim sParameters() As System.Data.SqlClient.SqlParameter
            Dim strSql As String = "UpdateBeginEndDayFlags"

            ReDim sParameters(0)
            sParameters(0) = New System.Data.SqlClient.SqlParameter("@chrType", SqlDbType.Char, 10)
            sParameters(0).Value = strType
            If Not ExecuteNonQuery(strSql, CommandType.StoredProcedure, sParameters, strErrMsg, 0) Then
                Throw New Exception(strErrMsg)
            End If
            Return True

        Catch ex As Exception

            strErrMsg = ex.Message
            WriteLog("ClsEndOfDay: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False

        End Try
    End Function
    ''' <summary>
    ''' Runs UpdateInspectionFlag with no parameters and no returned rows.
    ''' </summary>
    Public Function UpdateInspectionFlag(ByRef strErrMsg As String) As Boolean
        Try

            Dim strSql As String = "UpdateInspectionFlag"

            ' Nothing is passed in place of a parameter array, so no parameters are attached; a
            ' procedure that required parameters would reject the call.
            If Not ExecuteNonQuery(strSql, CommandType.StoredProcedure, Nothing, strErrMsg, 0) Then
                Throw New Exception(strErrMsg)
            End If
            Return True

        Catch ex As Exception

            strErrMsg = ex.Message
            WriteLog("ClsEndOfDay: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False

        End Try
    End Function
    ''' <summary>
    ''' Runs DeleteRouteData, again with no parameters, so this side narrows the deletion by neither
    ''' driver nor date. Compare DeleteMonthEndData, which sends a driver ID.
    ''' </summary>
    Public Function DeleteRouteData(ByRef strErrMsg As String) As Boolean
        Try

            Dim strSql As String = "DeleteRouteData"

            If Not ExecuteNonQuery(strSql, CommandType.StoredProcedure, Nothing, strErrMsg, 0) Then
                Throw New Exception(strErrMsg)
            End If
            Return True

        Catch ex As Exception

            strErrMsg = ex.Message
            WriteLog("ClsEndOfDay: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False

        End Try
    End Function
    ''' <summary>
    ''' Runs DeleteMonthEndData scoped by a three-character driver ID. No check is made on the ID
    ''' before it is sent.
    ''' </summary>
    Public Function DeleteMonthEndData(ByVal strDriverID As String, ByRef strErrMsg As String) As Boolean
        Try

            Dim sParameters() As System.Data.SqlClient.SqlParameter
            Dim strSql As String = "DeleteMonthEndData"
            ReDim sParameters(0)
            sParameters(0) = New System.Data.SqlClient.SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            sParameters(0).Value = strDriverID
            If Not ExecuteNonQuery(strSql, CommandType.StoredProcedure, sParameters, strErrMsg, 0) Then
                Throw New Exception(strErrMsg)
            End If
            Return True

        Catch ex As Exception

            strErrMsg = ex.Message
            WriteLog("ClsEndOfDay: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False

        End Try
    End Function
    ''' <summary>
    ''' Loads the sales for one billing date into table tblSales of dsSalesJournal through the plain
    ''' GetDataSet helper.
    ''' </summary>
    Public Function GetSalesJournalSales(ByVal dtbillingdate As Date, ByRef dsSalesJournal As DataSet, ByRef strErrMsg As String) As Boolean
        Try

            Dim sParameters() As System.Data.SqlClient.SqlParameter
            Dim strSql As String = ""
            strSql = "GetSalesJournalSales"
            ReDim sParameters(0)
            sParameters(0) = New System.Data.SqlClient.SqlParameter("@dtBillingDate", SqlDbType.DateTime)
            sParameters(0).Value = dtbillingdate

            ' Unlike GetSalesJournalTransfers, this call neither removes an existing tblSales nor
            ' uses the overwrite helper, so how a second call on the same DataSet treats earlier
            ' rows depends on GetDataSet.
            If Not GetDataSet(strSql, CommandType.StoredProcedure, sParameters, dsSalesJournal, strErrMsg, "tblSales") Then
                Throw New Exception(strErrMsg)
            End If
            Return True

        Catch ex As Exception

            strErrMsg = ex.Message
            WriteLog("ClsEndOfDay: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False

        End Try
    End Function
    ''' <summary>
    ''' Loads the transfers for one billing date into tblTransfers through
    ''' GetDataSet_OverwriteExistingTable, the same helper the print queries pair with an explicit
    ''' Remove. Here no Remove comes before it.
    ''' </summary>
    Public Function GetSalesJournalTransfers(ByVal dtbillingdate As Date, ByRef dsSalesJournal As DataSet, ByRef strErrMsg As String) As Boolean
        Try

            Dim sParameters() As System.Data.SqlClient.SqlParameter
            Dim strSql As String = ""

            strSql = "GetSalesJournalTransfers"
            ReDim sParameters(0)
            sParameters(0) = New System.Data.SqlClient.SqlParameter("@dtBillingDate", SqlDbType.DateTime)
            sParameters(0).Value = dtbillingdate
            ' On failure the helper's text in strErrMsg is rethrown unchanged, so the Catch logs
            ' it and returns the same text.
            If Not GetDataSet_OverwriteExistingTable(strSql, CommandType.StoredProcedure, sParameters, dsSalesJournal, strErrMsg, "tblTransfers") Then
                Throw New Exception(strErrMsg)
            End If
            Return True

        Catch ex As Exception

            strErrMsg = ex.Message
            WriteLog("ClsEndOfDay: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False

        End Try
    End Function

    ''' <summary>
    ''' Declared without an As clause, so it returns Object holding True or False, and callers
    ''' receive a boxed Boolean. The billing date arrives as a string and is sent as NVarChar(40)
    ''' text, not as a DateTime, so its format is whatever the caller built.
    ''' </summary>
    Public Function GetPrintdetailmeterReconcilation1(ByVal strBillingDate As String, ByRef dsSalesJournal As DataSet, ByRef strErrmsg As String)
        Try

            Dim sParameters() As System.Data.SqlClient.SqlParameter
            Dim strSql As String = ""
            strSql = "GetPrintDetailMeterReconcilation1"
            ReDim sParameters(0)
            ' Up to 40 characters of the date text are sent. No parsing or validation happens
            ' here; the text goes to the procedure as is.
            sParameters(0) = New System.Data.SqlClient.SqlParameter("@BillingDate", SqlDbType.NVarChar, 40)
            sParameters(0).Value = strBillingDate
            ' The result lands in tblPrintDetailMeterReconcilation1, a table no other method here
            ' fills, so this call can run before or after its sibling without disturbing that
            ' sibling's table.
            If Not GetDataSet_OverwriteExistingTable(strSql, CommandType.StoredProcedure, sParameters, dsSalesJournal, strErrmsg, "tblPrintDetailMeterReconcilation1") Then
                Throw New Exception(strErrmsg)
            End If
            Return True

        Catch ex As Exception

            strErrmsg = ex.Message
            WriteLog("ClsEndOfDay: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False

        End Try
    End Function

    ''' <summary>
    ''' Same shape as GetPrintdetailmeterReconcilation1 and also returns Object, but runs the second
    ''' procedure and fills tblPrintDetailMeterReconcilation2. The two results sit side by side in
    ''' dsSalesJournal.
    ''' </summary>
    Public Function GetPrintdetailmeterReconcilation2(ByVal strBillingDate As String, ByRef dsSalesJournal As DataSet, ByRef strErrmsg As String)
        Try

            Dim sParameters() As System.Data.SqlClient.SqlParameter
            Dim strSql As String = ""
            strSql = "GetPrintDetailMeterReconcilation2"
            ReDim sParameters(0)
            sParameters(0) = New System.Data.SqlClient.SqlParameter("@BillingDate", SqlDbType.NVarChar, 40)
            sParameters(0).Value = strBillingDate
            If Not GetDataSet_OverwriteExistingTable(strSql, CommandType.StoredProcedure, sParameters, dsSalesJournal, strErrmsg, "tblPrintDetailMeterReconcilation2") Then
                Throw New Exception(strErrmsg)
            End If
            Return True

        Catch ex As Exception

            strErrmsg = ex.Message
            WriteLog("ClsEndOfDay: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False

        End Try
    End Function

    ''' <summary>
    ''' Loads inventory lines for one driver and billing date into tblInventory, with a flag that
    ''' the procedure receives as a bit. Like GetSalesJournalSales, it uses plain GetDataSet and
    ''' removes nothing first.
    ''' </summary>
    Public Function GetSalesJournalInventory(ByVal strDriverid As String, ByVal dtbillingdate As Date, ByVal blnCurrentBOL As Boolean, ByRef dsSalesJournal As DataSet, ByRef strErrMsg As String) As Boolean
        Try

            Dim sParameters() As System.Data.SqlClient.SqlParameter
            Dim strSql As String = ""
            strSql = "GetSalesJournalInventory"
            ReDim sParameters(2)
            sParameters(0) = New System.Data.SqlClient.SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            sParameters(0).Value = strDriverid
            sParameters(1) = New System.Data.SqlClient.SqlParameter("@dtBillingDate", SqlDbType.DateTime)
            sParameters(1).Value = dtbillingdate
            ' Boolean True goes to the bit as 1 and False as 0.
            sParameters(2) = New System.Data.SqlClient.SqlParameter("@bitCurrentBOL", SqlDbType.Bit)
            sParameters(2).Value = blnCurrentBOL
            If Not GetDataSet(strSql, CommandType.StoredProcedure, sParameters, dsSalesJournal, strErrMsg, "tblInventory") Then
                Throw New Exception(strErrMsg)
            End If
            Return True

        Catch ex As Exception

            strErrMsg = ex.Message
            WriteLog("ClsEndOfDay: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False

        End Try
    End Function
    ''' <summary>
    ''' Writes one item's figures for a driver through UpdateEODInventory: opening inventory, actual
    ''' inventory and a daily amount, each as a two-decimal number. Each call handles a single item
    ''' ID, and no rows are returned.
    ''' </summary>
    Public Function UpdateEODInventory(ByVal strDriverId As String, _
                                       ByVal strItemId As String, _
                                       ByVal dblOpenInv As Double, _
                                       ByVal dblActualInv As Double, _
                                       ByVal dblDailyLG As Double, _
                                       ByRef strErrmsg As String) As Boolean

        Dim sParameters() As System.Data.SqlClient.SqlParameter
        Dim strSql As String
        Try

            strSql = ""
            strSql = "UpdateEODInventory"
            ' Five parameters, indices 0 to 4.
            ReDim sParameters(4)
            sParameters(0) = New System.Data.SqlClient.SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            sParameters(0).Value = strDriverId
            ' Item ID is fixed at 15 characters, the same width GetSubstituteXRef uses, so a value
            ' that fits one fits the other.
            sParameters(1) = New System.Data.SqlClient.SqlParameter("@chrItemID", SqlDbType.Char, 15)
            sParameters(1).Value = strItemId
            ' The 14 passed to the constructor is the Size; the Precision and Scale set next shape
            ' the decimal. Precision 14 with scale 2 allows 12 digits before the point and 2
            ' after, so 123456789012.34 is the widest value that fits.
            sParameters(2) = New System.Data.SqlClient.SqlParameter("@decOpenInv", SqlDbType.Decimal, 14)
            sParameters(2).Scale = 2
            sParameters(2).Precision = 14
            sParameters(2).Value = dblOpenInv
            sParameters(3) = New System.Data.SqlClient.SqlParameter("@decActualInv", SqlDbType.Decimal, 14)
            sParameters(3).Scale = 2
            sParameters(3).Precision = 14
            sParameters(3).Value = dblActualInv
            ' The daily amount uses the same decimal(14,2) shape, so all three figures arrive with
            ' matching scale.
            sParameters(4) = New System.Data.SqlClient.SqlParameter("@decDailyLG", SqlDbType.Decimal, 14)
            sParameters(4).Scale = 2
            sParameters(4).Precision = 14
            sParameters(4).Value = dblDailyLG
            ' Any helper failure is rethrown with the helper's own text, so the caller sees that
            ' text rather than a fixed message.
            If Not ExecuteNonQuery(strSql, CommandType.StoredProcedure, sParameters, strErrmsg, 0) Then
                Throw New Exception(strErrmsg)
            End If
            Return True

        Catch ex As Exception

            strErrmsg = ex.Message
            WriteLog("ClsEndOfDay: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False

        End Try
    End Function
    ''' <summary>
    ''' Loads the cross-reference rows for one item on one billing date into tblSubstituteXRef using
    ''' plain GetDataSet. Nothing is removed first, so repeated calls for different items rely on
    ''' how GetDataSet handles an existing table.
    ''' </summary>
    Public Function GetSubstituteXRef(ByVal dtbillingdate As Date, ByVal strItemId As String, ByRef dsSalesJournal As DataSet, ByRef strErrMsg As String) As Boolean
        Try

            Dim sParameters() As System.Data.SqlClient.SqlParameter
            Dim strSql As String = ""
            strSql = "GetSubstituteXRef"
            ReDim sParameters(1)
            sParameters(0) = New System.Data.SqlClient.SqlParameter("@dtBillingDate", SqlDbType.DateTime)
            sParameters(0).Value = dtbillingdate
            sParameters(1) = New System.Data.SqlClient.SqlParameter("@chrItemID", SqlDbType.Char, 15)
            sParameters(1).Value = strItemId
            If Not GetDataSet(strSql, CommandType.StoredProcedure, sParameters, dsSalesJournal, strErrMsg, "tblSubstituteXRef") Then
                Throw New Exception(strErrMsg)
            End If
            Return True

        Catch ex As Exception

            strErrMsg = ex.Message
            WriteLog("ClsEndOfDay: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False

        End Try
    End Function
    ''' <summary>
    ''' Loads the gallon print detail into tblSalesJournalGalPrintDetail from 19 arguments: driver
    ''' ID and name, name and two address lines, billing time and date, system date, the nine
    ''' balance figures, a print flag and a host type. It shares that table name with
    ''' GetMTDGallonSummary, and whichever runs later leaves its rows.
    ''' </summary>
    Public Function GetSalesJournalGalPrintDetail(ByVal strDriverId As String, _
                                              ByVal strDriver As String, _
                                              ByVal strCoopName As String, _
                                              ByVal strCoopAddr1 As String, _
                                              ByVal strCoopAddr2 As String, _
                                              ByVal strBillingtime As String, _
                                              ByVal dtbillingdate As Date, _
                                              ByVal dtSystemDate As Date, _
                                              ByVal dblBalYesterday As Double, _
                                              ByVal dblReturned As Double, _
                                              ByVal dblTotalSales As Double, _
                                              ByVal dblTotalTransfers As Double, _
                                              ByVal dblTotalAccountfor As Double, _
                                              ByVal dblAmountLoaded As Double, _
                                              ByVal dblBalEndOfDay As Double, _
                                              ByVal dblActualInventory As Double, _
                                              ByVal dblOverShort As Double, _
                                              ByVal blnMTDPrint As Boolean, _
                                              ByVal strHostType As String, _
                                              ByRef dsSalesJournal As DataSet, _
                                              ByRef strErrMsg As String) As Boolean
        Dim sParameters() As System.Data.SqlClient.SqlParameter
        ' This removal runs before the Try, so a Nothing dsSalesJournal throws
        ' NullReferenceException out to the caller instead of returning False. In
        ' GetTransfersPrintDetail, by contrast, the removal sits inside the Try.
        If dsSalesJournal.Tables.Contains("tblSalesJournalGalPrintDetail") Then
            dsSalesJournal.Tables.Remove("tblSalesJournalGalPrintDetail")
        End If
        Dim strSql As String = ""
        Try


            strSql = "GetSalesJournalGalPrintDetail"
            ' 19 elements, indices 0 to 18. Here the driver parameters come first, an order
            ' different from GetMTDGallonSummary, which does not matter because binding is by
            ' parameter name.
            ReDim sParameters(18)
            sParameters(0) = New System.Data.SqlClient.SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            sParameters(0).Value = strDriverId
            sParameters(1) = New System.Data.SqlClient.SqlParameter("@chrDriver", SqlDbType.Char, 40)
            sParameters(1).Value = strDriver
            sParameters(2) = New System.Data.SqlClient.SqlParameter("@chrCoopName", SqlDbType.Char, 35)
            sParameters(2).Value = strCoopName
            sParameters(3) = New System.Data.SqlClient.SqlParameter("@chrCoopAddr1", SqlDbType.Char, 35)
            sParameters(3).Value = strCoopAddr1
            sParameters(4) = New System.Data.SqlClient.SqlParameter("@chrCoopAddr2", SqlDbType.Char, 35)
            sParameters(4).Value = strCoopAddr2
            sParameters(5) = New System.Data.SqlClient.SqlParameter("@chrBillingTime", SqlDbType.Char, 5)
            sParameters(5).Value = strBillingtime
            sParameters(6) = New System.Data.SqlClient.SqlParameter("@dtBillingDate", SqlDbType.DateTime)
            sParameters(6).Value = dtbillingdate
            sParameters(7) = New System.Data.SqlClient.SqlParameter("@dtSystemDate", SqlDbType.DateTime)
            sParameters(7).Value = dtSystemDate
            sParameters(8) = New System.Data.SqlClient.SqlParameter("@decBalYesterday", SqlDbType.Decimal)
            sParameters(8).Value = dblBalYesterday
            sParameters(9) = New System.Data.SqlClient.SqlParameter("@decReturned", SqlDbType.Decimal)
            sParameters(9).Value = dblReturned
            sParameters(10) = New System.Data.SqlClient.SqlParameter("@decTotalSales", SqlDbType.Decimal)
            sParameters(10).Value = dblTotalSales
            sParameters(11) = New System.Data.SqlClient.SqlParameter("@decTotalTransfers", SqlDbType.Decimal)
            sParameters(11).Value = dblTotalTransfers
            sParameters(12) = New System.Data.SqlClient.SqlParameter("@decTotalAccountFor", SqlDbType.Decimal)
            sParameters(12).Value = dblTotalAccountfor
            sParameters(13) = New System.Data.SqlClient.SqlParameter("@decAmountLoaded", SqlDbType.Decimal)
            sParameters(13).Value = dblAmountLoaded
            sParameters(14) = New System.Data.SqlClient.SqlParameter("@decBalEndOfDay", SqlDbType.Decimal)
            sParameters(14).Value = dblBalEndOfDay
            sParameters(15) = New System.Data.SqlClient.SqlParameter("@decActualInventory", SqlDbType.Decimal)
            sParameters(15).Value = dblActualInventory
            sParameters(16) = New System.Data.SqlClient.SqlParameter("@decOverShort", SqlDbType.Decimal)
            sParameters(16).Value = dblOverShort
            ' @bitMTDPrint takes a real Boolean, while GetMTDGallonSummary carries its report flag
            ' as an Integer.
            sParameters(17) = New System.Data.SqlClient.SqlParameter("@bitMTDPrint", SqlDbType.Bit)
            sParameters(17).Value = blnMTDPrint
            ' Host type is limited to ten characters, and the code does not check the value before
            ' sending it.
            sParameters(18) = New System.Data.SqlClient.SqlParameter("@chrHostType", SqlDbType.Char, 10)
            sParameters(18).Value = strHostType
            ' The overwrite helper again follows an explicit Remove, so the table is absent when
            ' the fill starts. On failure the helper's own message is rethrown, not the fixed
            ' invoice text used by the summary method.
            If Not GetDataSet_OverwriteExistingTable(strSql, CommandType.StoredProcedure, sParameters, dsSalesJournal, strErrMsg, "tblSalesJournalGalPrintDetail") Then
                Throw New Exception(strErrMsg)
            End If
            Return True

        Catch ex As Exception

            strErrMsg = ex.Message
            WriteLog("ClsEndOfDay: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False

        End Try
    End Function

    ''' <summary>
    ''' Loads sales print detail into tblSalesJournalSalesPrintDetail with the same 19 arguments as
    ''' the gallon print, but uses plain GetDataSet and removes nothing first.
    ''' GetSalesJournalSalesGridDetail removes and refills the same table name, so calling the grid
    ''' method afterwards discards these rows.
    ''' </summary>
    Public Function GetSalesJournalSalesPrintDetail(ByVal strDriverId As String, _
                                             ByVal strDriver As String, _
                                             ByVal strCoopName As String, _
                                             ByVal strCoopAddr1 As String, _
                                             ByVal strCoopAddr2 As String, _
                                             ByVal strBillingtime As String, _
                                             ByVal dtbillingdate As Date, _
                                             ByVal dtSystemDate As Date, _
                                             ByVal dblBalYesterday As Double, _
                                             ByVal dblReturned As Double, _
                                             ByVal dblTotalSales As Double, _
                                             ByVal dblTotalTransfers As Double, _
                                             ByVal dblTotalAccountfor As Double, _
                                             ByVal dblAmountLoaded As Double, _
                                             ByVal dblBalEndOfDay As Double, _
                                             ByVal dblActualInventory As Double, _
                                             ByVal dblOverShort As Double, _
                                             ByVal blnMTDPrint As Boolean, _
                                             ByVal strHostType As String, _
                                             ByRef dsSalesJournal As DataSet, _
                                             ByRef strErrMsg As String) As Boolean
        Dim strSql As String = ""
        Try

            strSql = "GetSalesJournalSalesPrintDetail"
            ' Declaring the array with an explicit bound inside the Try gives the same 19 slots as
            ' the ReDim form used by the earlier methods.
            Dim sParameters(18) As System.Data.SqlClient.SqlParameter
            sParameters(0) = New System.Data.SqlClient.SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            sParameters(0).Value = strDriverId
            sParameters(1) = New System.Data.SqlClient.SqlParameter("@chrDriver", SqlDbType.Char, 40)
            sParameters(1).Value = strDriver
            sParameters(2) = New System.Data.SqlClient.SqlParameter("@chrCoopName", SqlDbType.Char, 35)
            sParameters(2).Value = strCoopName
            sParameters(3) = New System.Data.SqlClient.SqlParameter("@chrCoopAddr1", SqlDbType.Char, 35)
            sParameters(3).Value = strCoopAddr1
            sParameters(4) = New System.Data.SqlClient.SqlParameter("@chrCoopAddr2", SqlDbType.Char, 35)
            sParameters(4).Value = strCoopAddr2
            sParameters(5) = New System.Data.SqlClient.SqlParameter("@chrBillingTime", SqlDbType.Char, 5)
            sParameters(5).Value = strBillingtime
            sParameters(6) = New System.Data.SqlClient.SqlParameter("@dtBillingDate", SqlDbType.DateTime)
            sParameters(6).Value = dtbillingdate
            sParameters(7) = New System.Data.SqlClient.SqlParameter("@dtSystemDate", SqlDbType.DateTime)
            sParameters(7).Value = dtSystemDate
            sParameters(8) = New System.Data.SqlClient.SqlParameter("@decBalYesterday", SqlDbType.Decimal)
            sParameters(8).Value = dblBalYesterday
            sParameters(9) = New System.Data.SqlClient.SqlParameter("@decReturned", SqlDbType.Decimal)
            sParameters(9).Value = dblReturned
            sParameters(10) = New System.Data.SqlClient.SqlParameter("@decTotalSales", SqlDbType.Decimal)
            sParameters(10).Value = dblTotalSales
            sParameters(11) = New System.Data.SqlClient.SqlParameter("@decTotalTransfers", SqlDbType.Decimal)
            sParameters(11).Value = dblTotalTransfers
            sParameters(12) = New System.Data.SqlClient.SqlParameter("@decTotalAccountFor", SqlDbType.Decimal)
            sParameters(12).Value = dblTotalAccountfor
            sParameters(13) = New System.Data.SqlClient.SqlParameter("@decAmountLoaded", SqlDbType.Decimal)
            sParameters(13).Value = dblAmountLoaded

            sParameters(14) = New System.Data.SqlClient.SqlParameter("@decBalEndOfDay", SqlDbType.Decimal)
            sParameters(14).Value = dblBalEndOfDay
            sParameters(15) = New System.Data.SqlClient.SqlParameter("@decActualInventory", SqlDbType.Decimal)
            sParameters(15).Value = dblActualInventory
            sParameters(16) = New System.Data.SqlClient.SqlParameter("@decOverShort", SqlDbType.Decimal)
            sParameters(16).Value = dblOverShort
            sParameters(17) = New System.Data.SqlClient.SqlParameter("@bitMTDPrint", SqlDbType.Bit)
            sParameters(17).Value = blnMTDPrint
            sParameters(18) = New System.Data.SqlClient.SqlParameter("@chrHostType", SqlDbType.Char, 10)
            sParameters(18).Value = strHostType

            ' The target table name is shared with the grid method below. How a repeat call here
            ' treats rows from an earlier call depends on GetDataSet.
            If Not GetDataSet(strSql, CommandType.StoredProcedure, sParameters, dsSalesJournal, strErrMsg, "tblSalesJournalSalesPrintDetail") Then
                Throw New Exception(strErrMsg)
            End If
            Return True

        Catch ex As Exception

            strErrMsg = ex.Message
            WriteLog("ClsEndOfDay: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False

        End Try
    End Function
    ''' <summary>
    ''' Runs GetSalesJournalSalesGridDetail but stores its rows under
    ''' tblSalesJournalSalesPrintDetail, the print method's table name. Code reading that table sees
    ''' whichever of the two procedures ran last.
    ''' </summary>
    Public Function GetSalesJournalSalesGridDetail(ByVal strDriverId As String, _
                                             ByVal strDriver As String, _
                                             ByVal strCoopName As String, _
                                             ByVal strCoopAddr1 As String, _
                                             ByVal strCoopAddr2 As String, _
                                             ByVal strBillingtime As String, _
                                             ByVal dtbillingdate As Date, _
                                             ByVal dtSystemDate As Date, _
                                             ByVal dblBalYesterday As Double, _
                                             ByVal dblReturned As Double, _
                                             ByVal dblTotalSales As Double, _
                                             ByVal dblTotalTransfers As Double, _
                                             ByVal dblTotalAccountfor As Double, _
                                             ByVal dblAmountLoaded As Double, _
                                             ByVal dblBalEndOfDay As Double, _
                                             ByVal dblActualInventory As Double, _
                                             ByVal dblOverShort As Double, _
                                             ByVal blnMTDPrint As Boolean, _
                                             ByVal strHostType As String, _
                                             ByRef dsSalesJournal As DataSet, _
                                             ByRef strErrMsg As String) As Boolean
        ' The removal is outside the Try, as in the gallon print method, so a Nothing DataSet
        ' escapes as an exception. Dropping the print method's table first keeps its rows out of
        ' the grid result stored under the same name.
        If dsSalesJournal.Tables.Contains("tblSalesJournalSalesPrintDetail") Then
            dsSalesJournal.Tables.Remove("tblSalesJournalSalesPrintDetail")
        End If
        Dim strSql As String = ""
        Try

            strSql = "GetSalesJournalSalesGridDetail"
            ' Same 19-parameter list as the print method; from this side the two procedures differ
            ' only by name.
            Dim sParameters(18) As System.Data.SqlClient.SqlParameter
            sParameters(0) = New System.Data.SqlClient.SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            sParameters(0).Value = strDriverId
            sParameters(1) = New System.Data.SqlClient.SqlParameter("@chrDriver", SqlDbType.Char, 40)
            sParameters(1).Value = strDriver
            sParameters(2) = New System.Data.SqlClient.SqlParameter("@chrCoopName", SqlDbType.Char, 35)
            sParameters(2).Value = strCoopName
            sParameters(3) = New System.Data.SqlClient.SqlParameter("@chrCoopAddr1", SqlDbType.Char, 35)
            sParameters(3).Value = strCoopAddr1
            sParameters(4) = New System.Data.SqlClient.SqlParameter("@chrCoopAddr2", SqlDbType.Char, 35)
            sParameters(4).Value = strCoopAddr2
            sParameters(5) = New System.Data.SqlClient.SqlParameter("@chrBillingTime", SqlDbType.Char, 5)
            sParameters(5).Value = strBillingtime
            sParameters(6) = New System.Data.SqlClient.SqlParameter("@dtBillingDate", SqlDbType.DateTime)
            sParameters(6).Value = dtbillingdate
            sParameters(7) = New System.Data.SqlClient.SqlParameter("@dtSystemDate", SqlDbType.DateTime)
            sParameters(7).Value = dtSystemDate
            sParameters(8) = New System.Data.SqlClient.SqlParameter("@decBalYesterday", SqlDbType.Decimal)
            sParameters(8).Value = dblBalYesterday
            sParameters(9) = New System.Data.SqlClient.SqlParameter("@decReturned", SqlDbType.Decimal)
            sParameters(9).Value = dblReturned
            sParameters(10) = New System.Data.SqlClient.SqlParameter("@decTotalSales", SqlDbType.Decimal)
            sParameters(10).Value = dblTotalSales
            sParameters(11) = New System.Data.SqlClient.SqlParameter("@decTotalTransfers", SqlDbType.Decimal)
            sParameters(11).Value = dblTotalTransfers
            sParameters(12) = New System.Data.SqlClient.SqlParameter("@decTotalAccountFor", SqlDbType.Decimal)
            sParameters(12).Value = dblTotalAccountfor
            sParameters(13) = New System.Data.SqlClient.SqlParameter("@decAmountLoaded", SqlDbType.Decimal)
            sParameters(13).Value = dblAmountLoaded
            sParameters(14) = New System.Data.SqlClient.SqlParameter("@decBalEndOfDay", SqlDbType.Decimal)
            sParameters(14).Value = dblBalEndOfDay
            sParameters(15) = New System.Data.SqlClient.SqlParameter("@decActualInventory", SqlDbType.Decimal)
            sParameters(15).Value = dblActualInventory
            sParameters(16) = New System.Data.SqlClient.SqlParameter("@decOverShort", SqlDbType.Decimal)
            sParameters(16).Value = dblOverShort
            sParameters(17) = New System.Data.SqlClient.SqlParameter("@bitMTDPrint", SqlDbType.Bit)
            sParameters(17).Value = blnMTDPrint
            sParameters(18) = New System.Data.SqlClient.SqlParameter("@chrHostType", SqlDbType.Char, 10)
            sParameters(18).Value = strHostType

            ' Plain GetDataSet follows the removal above, so the table it fills starts out absent.
            If Not GetDataSet(strSql, CommandType.StoredProcedure, sParameters, dsSalesJournal, strErrMsg, "tblSalesJournalSalesPrintDetail") Then
                Throw New Exception(strErrMsg)
            End If
            Return True

        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsEndOfDay: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Loads receipt print detail into tblSalesJournalReceiptPrintDetail with the same 19
    ''' arguments. No other method here uses that table name, and nothing is removed before the
    ''' plain GetDataSet call.
    ''' </summary>
    Public Function GetSalesJournalReceiptPrintDetail(ByVal strDriverId As String, _
                                              ByVal strDriver As String, _
                                              ByVal strCoopName As String, _
                                              ByVal strCoopAddr1 As String, _
                                              ByVal strCoopAddr2 As String, _
                                              ByVal strBillingtime As String, _
                                              ByVal dtbillingdate As Date, _
                                              ByVal dtSystemDate As Date, _
                                              ByVal dblBalYesterday As Double, _
                                              ByVal dblReturned As Double, _
                                              ByVal dblTotalSales As Double, _
                                              ByVal dblTotalTransfers As Double, _
                                              ByVal dblTotalAccountfor As Double, _
                                              ByVal dblAmountLoaded As Double, _
                                              ByVal dblBalEndOfDay As Double, _
                                              ByVal dblActualInventory As Double, _
                                              ByVal dblOverShort As Double, _
                                              ByVal blnMTDPrint As Boolean, _
                                              ByVal strHostType As String, _
                                              ByRef dsSalesJournal As DataSet, _
                                              ByRef strErrMsg As String) As Boolean
        Dim strSql As String = ""
        Try


            strSql = "GetSalesJournalReceiptPrintDetail"
            Dim sParameters(18) As System.Data.SqlClient.SqlParameter
            sParameters(0) = New System.Data.SqlClient.SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            sParameters(0).Value = strDriverId
            sParameters(1) = New System.Data.SqlClient.SqlParameter("@chrDriver", SqlDbType.Char, 40)
            sParameters(1).Value = strDriver
            sParameters(2) = New System.Data.SqlClient.SqlParameter("@chrCoopName", SqlDbType.Char, 35)
            sParameters(2).Value = strCoopName
            sParameters(3) = New System.Data.SqlClient.SqlParameter("@chrCoopAddr1", SqlDbType.Char, 35)
            sParameters(3).Value = strCoopAddr1
            sParameters(4) = New System.Data.SqlClient.SqlParameter("@chrCoopAddr2", SqlDbType.Char, 35)
            sParameters(4).Value = strCoopAddr2
            sParameters(5) = New System.Data.SqlClient.SqlParameter("@chrBillingTime", SqlDbType.Char, 5)
            sParameters(5).Value = strBillingtime
            sParameters(6) = New System.Data.SqlClient.SqlParameter("@dtBillingDate", SqlDbType.DateTime)
            sParameters(6).Value = dtbillingdate
            sParameters(7) = New System.Data.SqlClient.SqlParameter("@dtSystemDate", SqlDbType.DateTime)
            sParameters(7).Value = dtSystemDate
            sParameters(8) = New System.Data.SqlClient.SqlParameter("@decBalYesterday", SqlDbType.Decimal)
            sParameters(8).Value = dblBalYesterday
            sParameters(9) = New System.Data.SqlClient.SqlParameter("@decReturned", SqlDbType.Decimal)
            sParameters(9).Value = dblReturned
            sParameters(10) = New System.Data.SqlClient.SqlParameter("@decTotalSales", SqlDbType.Decimal)
            sParameters(10).Value = dblTotalSales
            sParameters(11) = New System.Data.SqlClient.SqlParameter("@decTotalTransfers", SqlDbType.Decimal)
            sParameters(11).Value = dblTotalTransfers
            sParameters(12) = New System.Data.SqlClient.SqlParameter("@decTotalAccountFor", SqlDbType.Decimal)
            sParameters(12).Value = dblTotalAccountfor
            sParameters(13) = New System.Data.SqlClient.SqlParameter("@decAmountLoaded", SqlDbType.Decimal)
            sParameters(13).Value = dblAmountLoaded

            sParameters(14) = New System.Data.SqlClient.SqlParameter("@decBalEndOfDay", SqlDbType.Decimal)
            sParameters(14).Value = dblBalEndOfDay
            sParameters(15) = New System.Data.SqlClient.SqlParameter("@decActualInventory", SqlDbType.Decimal)
            sParameters(15).Value = dblActualInventory
            sParameters(16) = New System.Data.SqlClient.SqlParameter("@decOverShort", SqlDbType.Decimal)
            sParameters(16).Value = dblOverShort
            sParameters(17) = New System.Data.SqlClient.SqlParameter("@bitMTDPrint", SqlDbType.Bit)
            sParameters(17).Value = blnMTDPrint
            sParameters(18) = New System.Data.SqlClient.SqlParameter("@chrHostType", SqlDbType.Char, 10)
            sParameters(18).Value = strHostType
            ' On failure the helper's text is rethrown, so the Catch logs it and returns it in
            ' strErrMsg.
            If Not GetDataSet(strSql, CommandType.StoredProcedure, sParameters, dsSalesJournal, strErrMsg, "tblSalesJournalReceiptPrintDetail") Then
                Throw New Exception(strErrMsg)
            End If
            Return True

        Catch ex As Exception

            strErrMsg = ex.Message
            WriteLog("ClsEndOfDay: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False

        End Try
    End Function
    ''' <summary>
    ''' Loads remittance print detail into tblSalesJournalRemittancePrintDetail with the same 19
    ''' arguments and error handling as the receipt method; only the procedure and table names
    ''' differ.
    ''' </summary>
    Public Function GetSalesJournalRemittancePrintDetail(ByVal strDriverId As String, _
                                              ByVal strDriver As String, _
                                              ByVal strCoopName As String, _
                                              ByVal strCoopAddr1 As String, _
                                              ByVal strCoopAddr2 As String, _
                                              ByVal strBillingtime As String, _
                                              ByVal dtbillingdate As Date, _
                                              ByVal dtSystemDate As Date, _
                                              ByVal dblBalYesterday As Double, _
                                              ByVal dblReturned As Double, _
                                              ByVal dblTotalSales As Double, _
                                              ByVal dblTotalTransfers As Double, _
                                              ByVal dblTotalAccountfor As Double, _
                                              ByVal dblAmountLoaded As Double, _
                                              ByVal dblBalEndOfDay As Double, _
                                              ByVal dblActualInventory As Double, _
                                              ByVal dblOverShort As Double, _
                                              ByVal blnMTDPrint As Boolean, _
                                              ByVal strHostType As String, _
                                              ByRef dsSalesJournal As DataSet, _
                                              ByRef strErrMsg As String) As Boolean
        Dim strSql As String = ""
        Try


            strSql = "GetSalesJournalRemittancePrintDetail"
            Dim sParameters(18) As System.Data.SqlClient.SqlParameter
            sParameters(0) = New System.Data.SqlClient.SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            sParameters(0).Value = strDriverId
            sParameters(1) = New System.Data.SqlClient.SqlParameter("@chrDriver", SqlDbType.Char, 40)
            sParameters(1).Value = strDriver
            sParameters(2) = New System.Data.SqlClient.SqlParameter("@chrCoopName", SqlDbType.Char, 35)
            sParameters(2).Value = strCoopName
            sParameters(3) = New System.Data.SqlClient.SqlParameter("@chrCoopAddr1", SqlDbType.Char, 35)
            sParameters(3).Value = strCoopAddr1
            sParameters(4) = New System.Data.SqlClient.SqlParameter("@chrCoopAddr2", SqlDbType.Char, 35)
            sParameters(4).Value = strCoopAddr2
            sParameters(5) = New System.Data.SqlClient.SqlParameter("@chrBillingTime", SqlDbType.Char, 5)
            sParameters(5).Value = strBillingtime
            sParameters(6) = New System.Data.SqlClient.SqlParameter("@dtBillingDate", SqlDbType.DateTime)
            sParameters(6).Value = dtbillingdate
            sParameters(7) = New System.Data.SqlClient.SqlParameter("@dtSystemDate", SqlDbType.DateTime)
            sParameters(7).Value = dtSystemDate
            sParameters(8) = New System.Data.SqlClient.SqlParameter("@decBalYesterday", SqlDbType.Decimal)
            sParameters(8).Value = dblBalYesterday
            sParameters(9) = New System.Data.SqlClient.SqlParameter("@decReturned", SqlDbType.Decimal)
            sParameters(9).Value = dblReturned
            sParameters(10) = New System.Data.SqlClient.SqlParameter("@decTotalSales", SqlDbType.Decimal)
            sParameters(10).Value = dblTotalSales
            sParameters(11) = New System.Data.SqlClient.SqlParameter("@decTotalTransfers", SqlDbType.Decimal)
            sParameters(11).Value = dblTotalTransfers
            sParameters(12) = New System.Data.SqlClient.SqlParameter("@decTotalAccountFor", SqlDbType.Decimal)
            sParameters(12).Value = dblTotalAccountfor
            sParameters(13) = New System.Data.SqlClient.SqlParameter("@decAmountLoaded", SqlDbType.Decimal)
            sParameters(13).Value = dblAmountLoaded
            sParameters(14) = New System.Data.SqlClient.SqlParameter("@decBalEndOfDay", SqlDbType.Decimal)
            sParameters(14).Value = dblBalEndOfDay
            sParameters(15) = New System.Data.SqlClient.SqlParameter("@decActualInventory", SqlDbType.Decimal)
            sParameters(15).Value = dblActualInventory
            sParameters(16) = New System.Data.SqlClient.SqlParameter("@decOverShort", SqlDbType.Decimal)
            sParameters(16).Value = dblOverShort
            sParameters(17) = New System.Data.SqlClient.SqlParameter("@bitMTDPrint", SqlDbType.Bit)
            sParameters(17).Value = blnMTDPrint
            sParameters(18) = New System.Data.SqlClient.SqlParameter("@chrHostType", SqlDbType.Char, 10)
            sParameters(18).Value = strHostType
            ' The target table is used by no other method here. Repeated calls on one DataSet rely
            ' on GetDataSet for any earlier table of this name.
            If Not GetDataSet(strSql, CommandType.StoredProcedure, sParameters, dsSalesJournal, strErrMsg, "tblSalesJournalRemittancePrintDetail") Then
                Throw New Exception(strErrMsg)
            End If
            Return True

        Catch ex As Exception

            strErrMsg = ex.Message
            WriteLog("ClsEndOfDay: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False

        End Try
    End Function
#Region " IDisposable Support "
    ' Put cleanup code in Dispose(ByVal disposing As Boolean).
    Protected Overridable Overloads Sub Dispose(ByVal disposing As Boolean)
        ' Guards the cleanup branch so it runs at most once per instance. The disposing branch
        ' holds no code, so this method releases nothing held by this class.
        If Not Me.disposedValue Then
            If disposing Then
            End If
        End If
        ' Set after the checks whether or not disposing was True, so a call with False also marks
        ' the instance disposed.
        Me.disposedValue = True
    End Sub

#Region " IDisposable Support "
    ' Do not change or add Overridable to these methods.
    ' Put cleanup code in Dispose(ByVal disposing As Boolean).
    Public Overloads Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(ByVal disposing As Boolean) above.
        Dispose(True)
        ' Dispose(True) has already run the cleanup path, so the runtime is told not to run
        ' finalization for this instance.
        GC.SuppressFinalize(Me)
    End Sub
#End Region

#End Region

End Class
