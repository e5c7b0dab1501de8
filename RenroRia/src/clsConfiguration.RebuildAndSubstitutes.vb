' Wraps stored procedures and one backup command in clsConfiguration methods that mostly return
' Boolean. Each method builds a SqlParameter array and passes it to the inherited GetDataSet,
' GetDataSet_OverwriteExistingTable or ExecuteNonQuery helper. Failures inside each Try are logged
' with their stack trace, copied into the ByRef error string and turned into a False result, so
' callers must test that result rather than wait for an exception; CreateZip instead rethrows.
' Query methods fill a caller-owned DataSet under a fixed table name, so one DataSet can carry
' tables from several calls. The three sales journal rebuild methods take the same nineteen inputs
' in the same order and differ in procedure name and target table. CreateZip sets ZipToWrite, so
' it has to run before other code uses that field.
Option Strict Off
Option Explicit On

Imports System.Data.SqlClient

Partial Public Class clsConfiguration
    Inherits clsDAL
    Implements System.IDisposable

#Region "Sales Journal Rebuild"
    ''' <summary>
    ''' Sends the journal header and the reconciliation figures supplied by the caller to
    ''' GetSalesJournalSalesPrintRebuild and loads the returned rows into dsSalesJournal as
    ''' tblSalesJournalSalesPrintDetail. Returns True only when GetDataSet reports success;
    ''' otherwise it returns False with strErrMsg set.
    ''' </summary>
    Public Function GetSalesJournalSalesPrintRebuild(ByVal strCoopName As String, _
                                                     ByVal strCoopAddr1 As String, _
                                                     ByVal strCoopAddr2 As String, _
                                                     ByVal dtBillingDate As DateTime, _
                                                     ByVal strBillingTime As String, _
                                                     ByVal strDriver As String, _
                                                     ByVal strDriverID As String, _
                                                     ByVal dclBalYesterday As Decimal, _
                                                     ByVal dclReturned As Decimal, _
                                                     ByVal dclTotalSales As Decimal, _
                                                     ByVal dclTotalTransfers As Decimal, _
                                                     ByVal dcTotalAccountFor As Decimal, _
                                                     ByVal dclAmountLoaded As Decimal, _
                                                     ByVal dcldecBalEndOfDay As Decimal, _
                                                     ByVal dclActualInventory As Decimal, _
                                                     ByVal dclOverShort As Decimal, _
                                                     ByVal dtSystemDate As DateTime, _
                                                     ByVal strHostType As String, _
                                                     ByVal blnMTDPrint As Boolean, _
                                                     ByRef dsSalesJournal As DataSet, _
                                                     ByRef strErrMsg As String) As Boolean
        ' Declared outside the Try, unlike in the sibling methods, but assigned only inside it.
        Dim strSQLString As String
        ' VB array bounds are inclusive, so prmArray(18) has 19 slots, indices 0 through 18, one
        ' for each parameter filled below.
        Dim prmArray(18) As SqlParameter
        Try
            ' Removing any earlier detail table means the DataSet holds only this call's rows. If
            ' dsSalesJournal is Nothing, this line throws inside the Try, so the method returns
            ' False with the null-reference message.
            If dsSalesJournal.Tables.Contains("tblSalesJournalSalesPrintDetail") Then dsSalesJournal.Tables.Remove("tblSalesJournalSalesPrintDetail")

            ' The procedure name doubles as the command text because the command type passed below
            ' is StoredProcedure.
            strSQLString = "GetSalesJournalSalesPrintRebuild"

            ' Char parameters carry fixed declared lengths, for example 35 for each cooperative
            ' name and address line, 5 for the billing time and 3 for the driver ID. Longer string
            ' values are cut to that size when sent.
            prmArray(0) = New SqlParameter("@chrCoopName", SqlDbType.Char, 35)
            prmArray(0).Value = strCoopName
            prmArray(1) = New SqlParameter("@chrCoopAddr1", SqlDbType.Char, 35)
            prmArray(1).Value = strCoopAddr1
            prmArray(2) = New SqlParameter("@chrCoopAddr2", SqlDbType.Char, 35)
            prmArray(2).Value = strCoopAddr2
            prmArray(3) = New SqlParameter("@dtBillingDate", SqlDbType.DateTime)
            prmArray(3).Value = dtBillingDate
            prmArray(4) = New SqlParameter("@chrBillingTime", SqlDbType.Char, 5)
            prmArray(4).Value = strBillingTime
            prmArray(5) = New SqlParameter("@chrDriver", SqlDbType.Char, 40)
            prmArray(5).Value = strDriver
            prmArray(6) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            prmArray(6).Value = strDriverID
            ' Nine Decimal figures, indices 7 through 15, are sent here. For a stored procedure
            ' the parameter names, not the array positions, bind each value, so reordering slots
            ' is harmless while renaming one is not.
            prmArray(7) = New SqlParameter("@decBalYesterday", SqlDbType.Decimal, 14)
            prmArray(7).Value = dclBalYesterday
            prmArray(8) = New SqlParameter("@decReturned", SqlDbType.Decimal, 14)
            prmArray(8).Value = dclReturned
            prmArray(9) = New SqlParameter("@decTotalSales", SqlDbType.Decimal, 14)
            prmArray(9).Value = dclTotalSales
            prmArray(10) = New SqlParameter("@decTotalTransfers", SqlDbType.Decimal, 14)
            prmArray(10).Value = dclTotalTransfers
            prmArray(11) = New SqlParameter("@decTotalAccountFor", SqlDbType.Decimal, 14)
            prmArray(11).Value = dcTotalAccountFor
            prmArray(12) = New SqlParameter("@decAmountLoaded", SqlDbType.Decimal, 14)
            prmArray(12).Value = dclAmountLoaded
            prmArray(13) = New SqlParameter("@decBalEndOfDay", SqlDbType.Decimal, 14)
            prmArray(13).Value = dcldecBalEndOfDay
            prmArray(14) = New SqlParameter("@decActualInventory", SqlDbType.Decimal, 14)
            prmArray(14).Value = dclActualInventory
            prmArray(15) = New SqlParameter("@decOverShort", SqlDbType.Decimal, 14)
            prmArray(15).Value = dclOverShort
            ' The system date travels separately from the billing date, so the procedure receives
            ' both moments as distinct DateTime values.
            prmArray(16) = New SqlParameter("@dtSystemDate", SqlDbType.DateTime)
            prmArray(16).Value = dtSystemDate
            prmArray(17) = New SqlParameter("@chrHostType", SqlDbType.Char, 10)
            prmArray(17).Value = strHostType
            ' blnMTDPrint is sent as a SQL bit, with True becoming 1 and False 0.
            prmArray(18) = New SqlParameter("@bitMTDPrint", SqlDbType.Bit)
            prmArray(18).Value = blnMTDPrint

            ' When GetDataSet fails, the throw below replaces whatever it wrote into strErrMsg.
            ' The Catch copies ex.Message, so the caller sees the generic configuration-data text
            ' instead of the helper's message.
            If GetDataSet(strSQLString, CommandType.StoredProcedure, prmArray, dsSalesJournal, strErrMsg, "tblSalesJournalSalesPrintDetail") = False Then
                Throw New Exception("An error has occurred selecting the configuration data.")
            Else
                Return True
            End If
        Catch ex As Exception
            ' After logging, the exception goes no further, and the caller has only the False
            ' result and this message.
            strErrMsg = ex.Message
            WriteLog("ClsConfiguration: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Takes the same nineteen inputs in the same order as the sales print rebuild but calls
    ''' GetSalesJournalReceiptPrintRebuild and loads tblSalesJournalReceiptPrintDetail. It does not
    ''' remove an existing table of that name first, so what happens to earlier rows depends on
    ''' GetDataSet.
    ''' </summary>
    Public Function GetSalesJournalReceiptPrintRebuild(ByVal strCoopName As String, _
                                                       ByVal strCoopAddr1 As String, _
                                                       ByVal strCoopAddr2 As String, _
                                                       ByVal dtBillingDate As DateTime, _
                                                       ByVal strBillingTime As String, _
                                                       ByVal strDriver As String, _
                                                       ByVal strDriverID As String, _
                                                       ByVal dclBalYesterday As Decimal, _
                                                       ByVal dclReturned As Decimal, _
                                                       ByVal dclTotalSales As Decimal, _
                                                       ByVal dclTotalTransfers As Decimal, _
                                                       ByVal dcTotalAccountFor As Decimal, _
                                                       ByVal dclAmountLoaded As Decimal, _
                                                       ByVal dcldecBalEndOfDay As Decimal, _
                                                       ByVal dclActualInventory As Decimal, _
                                                       ByVal dclOverShort As Decimal, _
                                                       ByVal dtSystemDate As DateTime, _
                                                       ByVal strHostType As String, _
                                                       ByVal blnMTDPrint As Boolean, _
                                                       ByRef dsSalesJournal As DataSet, _
                                                       ByRef strErrMsg As String) As Boolean
        Try
            ' Everything from parameter construction onward sits inside the Try, so any exception
            ' while building the array also ends as a False result.
            Dim prmArray(18) As SqlParameter
            Dim strSQLString As String = "GetSalesJournalReceiptPrintRebuild"

            prmArray(0) = New SqlParameter("@chrCoopName", SqlDbType.Char, 35)
            prmArray(0).Value = strCoopName
            prmArray(1) = New SqlParameter("@chrCoopAddr1", SqlDbType.Char, 35)
            prmArray(1).Value = strCoopAddr1
            prmArray(2) = New SqlParameter("@chrCoopAddr2", SqlDbType.Char, 35)
            prmArray(2).Value = strCoopAddr2
            prmArray(3) = New SqlParameter("@dtBillingDate", SqlDbType.DateTime)
            prmArray(3).Value = dtBillingDate
            prmArray(4) = New SqlParameter("@chrBillingTime", SqlDbType.Char, 5)
            prmArray(4).Value = strBillingTime
            prmArray(5) = New SqlParameter("@chrDriver", SqlDbType.Char, 40)
            prmArray(5).Value = strDriver
            prmArray(6) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            prmArray(6).Value = strDriverID
            prmArray(7) = New SqlParameter("@decBalYesterday", SqlDbType.Decimal, 14)
            prmArray(7).Value = dclBalYesterday
            prmArray(8) = New SqlParameter("@decReturned", SqlDbType.Decimal, 14)
            prmArray(8).Value = dclReturned
            prmArray(9) = New SqlParameter("@decTotalSales", SqlDbType.Decimal, 14)
            prmArray(9).Value = dclTotalSales
            prmArray(10) = New SqlParameter("@decTotalTransfers", SqlDbType.Decimal, 14)
            prmArray(10).Value = dclTotalTransfers
            prmArray(11) = New SqlParameter("@decTotalAccountFor", SqlDbType.Decimal, 14)
            prmArray(11).Value = dcTotalAccountFor
            prmArray(12) = New SqlParameter("@decAmountLoaded", SqlDbType.Decimal, 14)
            prmArray(12).Value = dclAmountLoaded
            prmArray(13) = New SqlParameter("@decBalEndOfDay", SqlDbType.Decimal, 14)
            prmArray(13).Value = dcldecBalEndOfDay
            prmArray(14) = New SqlParameter("@decActualInventory", SqlDbType.Decimal, 14)
            prmArray(14).Value = dclActualInventory
            prmArray(15) = New SqlParameter("@decOverShort", SqlDbType.Decimal, 14)
            prmArray(15).Value = dclOverShort
            prmArray(16) = New SqlParameter("@dtSystemDate", SqlDbType.DateTime)
            prmArray(16).Value = dtSystemDate
            prmArray(17) = New SqlParameter("@chrHostType", SqlDbType.Char, 10)
            prmArray(17).Value = strHostType
            prmArray(18) = New SqlParameter("@bitMTDPrint", SqlDbType.Bit)
            prmArray(18).Value = blnMTDPrint

            ' If dsSalesJournal is Nothing, the failure surfaces here or in GetDataSet instead of
            ' at an earlier Contains check, and it is still caught below.
            If GetDataSet(strSQLString, CommandType.StoredProcedure, prmArray, dsSalesJournal, strErrMsg, "tblSalesJournalReceiptPrintDetail") = False Then
                Throw New Exception("An error has occurred selecting the configuration data.")
            Else
                Return True
            End If
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsConfiguration: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Sends the same nineteen values to GetSalesJournalSalesGridRebuild and loads the result under
    ''' tblSalesJournalSalesPrintDetail, the same table name the sales print rebuild uses. Both
    ''' results therefore cannot sit in one DataSet under separate names, and no earlier table is
    ''' removed here first.
    ''' </summary>
    Public Function GetSalesJournalSalesGridRebuild(ByVal strCoopName As String, _
                                                    ByVal strCoopAddr1 As String, _
                                                    ByVal strCoopAddr2 As String, _
                                                    ByVal dtBillingDate As DateTime, _
                                                    ByVal strBillingTime As String, _
                                                    ByVal strDriver As String, _
                                                    ByVal strDriverID As String, _
                                                    ByVal dclBalYesterday As Decimal, _
                                                    ByVal dclReturned As Decimal, _
                                                    ByVal dclTotalSales As Decimal, _
                                                    ByVal dclTotalTransfers As Decimal, _
                                                    ByVal dcTotalAccountFor As Decimal, _
                                                    ByVal dclAmountLoaded As Decimal, _
                                                    ByVal dcldecBalEndOfDay As Decimal, _
                                                    ByVal dclActualInventory As Decimal, _
                                                    ByVal dclOverShort As Decimal, _
                                                    ByVal dtSystemDate As DateTime, _
                                                    ByVal strHostType As String, _
                                                    ByVal blnMTDPrint As Boolean, _
                                                    ByRef dsSalesJournal As DataSet, _
                                                    ByRef strErrMsg As String) As Boolean
        Try
            Dim prmArray(18) As SqlParameter
            Dim strSQLString As String = "GetSalesJournalSalesGridRebuild"

            prmArray(0) = New SqlParameter("@chrCoopName", SqlDbType.Char, 35)
            prmArray(0).Value = strCoopName
            prmArray(1) = New SqlParameter("@chrCoopAddr1", SqlDbType.Char, 35)
            prmArray(1).Value = strCoopAddr1
            prmArray(2) = New SqlParameter("@chrCoopAddr2", SqlDbType.Char, 35)
            prmArray(2).Value = strCoopAddr2
            prmArray(3) = New SqlParameter("@dtBillingDate", SqlDbType.DateTime)
            prmArray(3).Value = dtBillingDate
            prmArray(4) = New SqlParameter("@chrBillingTime", SqlDbType.Char, 5)
            prmArray(4).Value = strBillingTime
            prmArray(5) = New SqlParameter("@chrDriver", SqlDbType.Char, 40)
            prmArray(5).Value = strDriver
            prmArray(6) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            prmArray(6).Value = strDriverID
            prmArray(7) = New SqlParameter("@decBalYesterday", SqlDbType.Decimal, 14)
            prmArray(7).Value = dclBalYesterday
            prmArray(8) = New SqlParameter("@decReturned", SqlDbType.Decimal, 14)
            prmArray(8).Value = dclReturned
            prmArray(9) = New SqlParameter("@decTotalSales", SqlDbType.Decimal, 14)
            prmArray(9).Value = dclTotalSales
            prmArray(10) = New SqlParameter("@decTotalTransfers", SqlDbType.Decimal, 14)
            prmArray(10).Value = dclTotalTransfers
            prmArray(11) = New SqlParameter("@decTotalAccountFor", SqlDbType.Decimal, 14)
            prmArray(11).Value = dcTotalAccountFor
            prmArray(12) = New SqlParameter("@decAmountLoaded", SqlDbType.Decimal, 14)
            prmArray(12).Value = dclAmountLoaded
            prmArray(13) = New SqlParameter("@decBalEndOfDay", SqlDbType.Decimal, 14)
            prmArray(13).Value = dcldecBalEndOfDay
            prmArray(14) = New SqlParameter("@decActualInventory", SqlDbType.Decimal, 14)
            prmArray(14).Value = dclActualInventory
            prmArray(15) = New SqlParameter("@decOverShort", SqlDbType.Decimal, 14)
            prmArray(15).Value = dclOverShort
            prmArray(16) = New SqlParameter("@dtSystemDate", SqlDbType.DateTime)
            prmArray(16).Value = dtSystemDate
            prmArray(17) = New SqlParameter("@chrHostType", SqlDbType.Char, 10)
            prmArray(17).Value = strHostType
            prmArray(18) = New SqlParameter("@bitMTDPrint", SqlDbType.Bit)
            prmArray(18).Value = blnMTDPrint

            ' The table name passed here decides where grid rows land inside dsSalesJournal;
            ' callers read them back by that name.
            If GetDataSet(strSQLString, CommandType.StoredProcedure, prmArray, dsSalesJournal, strErrMsg, "tblSalesJournalSalesPrintDetail") = False Then
                Throw New Exception("An error has occurred selecting the configuration data.")
            Else
                Return True
            End If
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsConfiguration: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function
#End Region

    ''' <summary>
    ''' Calls UpdateLastBackupDate with Nothing as the parameter array, so no date or other value is
    ''' supplied from this side.
    ''' </summary>
    Public Function UpdateLastBackupDate(ByRef strErrmsg As String) As Boolean
        Try
            Dim strSQLString As String = "UpdateLastBackupDate"
            ' On failure the generic Last Backup text overwrites any message ExecuteNonQuery wrote
            ' into strErrmsg.
            If ExecuteNonQuery(strSQLString, CommandType.StoredProcedure, Nothing, strErrmsg) = False Then
                Throw New Exception("An error has occurred updating the Last Backup data.")
            Else
                Return True
            End If
        Catch ex As Exception
            strErrmsg = ex.Message
            WriteLog("ClsConfiguration: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Opens fname and wraps it in a ZIP output stream kept in the ZipToWrite field, so the stream
    ''' outlives this call.
    ''' </summary>
    Public Sub CreateZip(ByVal fname As String)
        ' On failure the error is logged and then raised again to the caller. ZipToWrite keeps
        ' its earlier value, which may be Nothing or a stream from a prior call.
        Try
            ' File.Create makes the file or truncates an existing one, so pointing CreateZip at an
            ' existing archive discards that archive's contents.
            ZipToWrite = New ICSharpCode.SharpZipLib.Zip.ZipOutputStream(System.IO.File.Create(fname))
            ' Level 9 is SharpZipLib's highest compression setting, where 0 stores entries
            ' uncompressed, so smaller output costs more CPU time.
            ZipToWrite.SetLevel(9)
        Catch ex As Exception
            WriteLog("ClsConfiguration: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Runs a T-SQL BACKUP DATABASE as a text command that writes to a file named after
    ''' DatabaseName inside strDBBackupPath.
    ''' </summary>
    Public Function Backupfile(ByVal strDBBackupPath As String, ByRef strErrmsg As String) As Boolean
        Try
            ' WITH INIT overwrites any backup sets already in the target file, so each run leaves
            ' only the newest backup there. The target path is bound through @strBackupFile rather
            ' than joined into the command text.
            Dim strSQL As String = "Backup Database ET2000TS To Disk = @strBackupFile With Init"
            Dim prmArray(0) As SqlParameter
            prmArray(0) = New SqlParameter("@strBackupFile", SqlDbType.NVarChar, 4000)
            ' Plain concatenation builds the path: a folder of "D:\Bak" with DatabaseName "Sales"
            ' gives "D:\Bak\Sales". The NVarChar size of 4000 bounds the full path length sent.
            prmArray(0).Value = strDBBackupPath & "\" & DatabaseName
            ' The helper's own message is rethrown here, so, unlike most methods in this class,
            ' the caller receives ExecuteNonQuery's error text unchanged.
            If ExecuteNonQuery(strSQL, CommandType.Text, prmArray, strErrmsg) = False Then
                Throw New Exception(strErrmsg)
            Else
                Return True
            End If
        Catch ex As Exception
            strErrmsg = ex.Message
            WriteLog("ClsConfiguration: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

#Region "Substitute Items"
    ''' <summary>
    ''' Loads tblItems from GetItems for a driver, a selection type and a lowest fuel ID. Which rows
    ''' each strSelectType value returns is settled by the procedure.
    ''' </summary>
    Public Function GetItems(ByVal strDriverID As String, _
                             ByVal strSelectType As String, _
                             ByVal strLowestFuelID As String, _
                             ByRef dsSubstituteItem As DataSet, _
                             ByRef strErrMsg As String) As Boolean
        Try
            Dim strSQLString As String
            Dim prmArray(2) As SqlParameter

            ' Removing the old table first means a repeated call replaces the item list instead of
            ' mixing rows from two selections.
            If dsSubstituteItem.Tables.Contains("tblItems") Then dsSubstituteItem.Tables.Remove("tblItems")

            strSQLString = "GetItems"

            prmArray(0) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            prmArray(0).Value = strDriverID

            ' strSelectType is declared as Char 10 and strLowestFuelID as Char 35, so longer
            ' values are cut to those lengths when sent.
            prmArray(1) = New SqlParameter("@chrSelectType", SqlDbType.Char, 10)
            prmArray(1).Value = strSelectType

            prmArray(2) = New SqlParameter("@chrLowestFuelID", SqlDbType.Char, 35)
            prmArray(2).Value = strLowestFuelID

            ' Throwing strErrMsg itself lets GetDataSet's error text pass through the Catch, which
            ' copies the same text back into strErrMsg.
            If GetDataSet(strSQLString, CommandType.StoredProcedure, prmArray, dsSubstituteItem, strErrMsg, "tblItems") = False Then
                Throw New Exception(strErrMsg)
            Else
                Return True
            End If

        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsConfiguration: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Passes one item code, declared as Char 15, to InsertInitialSubstituteItem. Nothing comes
    ''' back except success or failure.
    ''' </summary>
    Public Function InsertInitialSubstituteItem(ByVal strInitialItem As String, _
                                                ByRef strErrMsg As String) As Boolean
        Try
            Dim strSQLString As String
            Dim prmArray(0) As SqlParameter

            strSQLString = "InsertInitialSubstituteItem"

            prmArray(0) = New SqlParameter("@chrInitialItem", SqlDbType.Char, 15)
            prmArray(0).Value = strInitialItem

            ' As in the sales methods, a failure replaces the helper's message with the fixed text
            ' below.
            If ExecuteNonQuery(strSQLString, CommandType.StoredProcedure, prmArray, strErrMsg) = False Then
                Throw New Exception("An error has occurred inserting the substitute inventory item cross reference value.")
            Else
                Return True
            End If
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsConfiguration: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Loads tblSaleItems with the sale items tied to one substitute item for a driver.
    ''' </summary>
    Public Function GetSubstituteSaleItems(ByVal strSubstituteItem As String, _
                                           ByVal strDriverID As String, _
                                           ByRef dsSubstituteItem As DataSet, _
                                           ByRef strErrMsg As String) As Boolean
        ' This removal runs before the Try, so a Nothing dsSubstituteItem raises a
        ' NullReferenceException to the caller instead of producing a False result.
        If dsSubstituteItem.Tables.Contains("tblSaleItems") Then dsSubstituteItem.Tables.Remove("tblSaleItems")

        Try
            Dim strSQLString As String
            Dim prmArray(1) As SqlParameter

            strSQLString = "GetSubstituteSaleItems"

            ' The substitute code uses the same Char 15 width as the other item-code parameters in
            ' this region, so codes compare at one fixed length across these procedures.
            prmArray(0) = New SqlParameter("@chrSubstituteItem", SqlDbType.Char, 15)
            prmArray(0).Value = strSubstituteItem
            prmArray(1) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            prmArray(1).Value = strDriverID

            ' Results land under tblSaleItems through GetDataSet_OverwriteExistingTable. Because
            ' the old table was removed above, this call starts with no table of that name.
            If GetDataSet_OverwriteExistingTable(strSQLString, CommandType.StoredProcedure, prmArray, dsSubstituteItem, strErrMsg, "tblSaleItems") = False Then
                Throw New Exception("An error has occurred selecting the configuration data.")
            Else
                Return True
            End If
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsConfiguration: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Deletes by substitute item code alone, whereas DeleteSubstituteSaleItem below targets one
    ''' sale item and substitute pair.
    ''' </summary>
    Public Function DeleteSubstituteItem(ByVal strSubstituteItem As String, _
                                         ByRef strErrMsg As String) As Boolean
        Try
            Dim strSQLString As String
            Dim prmArray(0) As SqlParameter

            strSQLString = "DeleteSubstituteItem"

            ' The code is the only key sent, so every row the procedure matches on this code is
            ' affected.
            prmArray(0) = New SqlParameter("@chrSubstituteItem", SqlDbType.Char, 15)
            prmArray(0).Value = strSubstituteItem

            If ExecuteNonQuery(strSQLString, CommandType.StoredProcedure, prmArray, strErrMsg) = False Then
                Throw New Exception("An error has occurred inserting the substitute inventory item cross reference value.")
            Else
                Return True
            End If

        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsConfiguration: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Removes the pairing of one sale item with one substitute item; both codes are declared as
    ''' Char 15.
    ''' </summary>
    Public Function DeleteSubstituteSaleItem(ByVal strSaleItem As String, _
                                             ByVal strSubstituteItem As String, _
                                             ByRef strErrMsg As String) As Boolean
        Try
            Dim strSQLString As String
            Dim prmArray(1) As SqlParameter

            strSQLString = "DeleteSubstituteSaleItem"

            prmArray(0) = New SqlParameter("@chrSaleItem", SqlDbType.Char, 15)
            prmArray(0).Value = strSaleItem
            prmArray(1) = New SqlParameter("@chrSubstituteItem", SqlDbType.Char, 15)
            prmArray(1).Value = strSubstituteItem

            ' A False result from ExecuteNonQuery becomes a thrown exception, so its message is
            ' replaced by the fixed text in the Catch.
            If ExecuteNonQuery(strSQLString, CommandType.StoredProcedure, prmArray, strErrMsg) = False Then
                Throw New Exception("An error has occurred inserting the substitute inventory item cross reference value.")
            Else
                Return True
            End If

        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsConfiguration: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Loads tblSubstituteItems for one driver into the caller's DataSet.
    ''' </summary>
    Public Function GetSubstituteItems(ByVal strDriverID As String, _
                                       ByRef dsSubstituteItem As DataSet, _
                                       ByRef strErrMsg As String) As Boolean
        ' This also runs outside the Try, so a Nothing DataSet surfaces as an exception to the
        ' caller rather than as False.
        If dsSubstituteItem.Tables.Contains("tblSubstituteItems") Then dsSubstituteItem.Tables.Remove("tblSubstituteItems")

        Try
            Dim strSQLString As String
            Dim prmArray(0) As SqlParameter

            strSQLString = "GetSubstituteItems"

            ' The driver ID is the only filter sent; the procedure decides which substitute items
            ' belong to that driver.
            prmArray(0) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            prmArray(0).Value = strDriverID

            If GetDataSet(strSQLString, CommandType.StoredProcedure, prmArray, dsSubstituteItem, strErrMsg, "tblSubstituteItems") = False Then
                Throw New Exception("An error has occurred selecting the configuration data.")
            Else
                Return True
            End If
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsConfiguration: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Asks CheckSubstituteItemSelect how many records match a substitute item and sale item pair
    ''' and returns that count through intRecordCount. intRecordCount is assigned only on success
    ''' and keeps its incoming value when the call fails.
    ''' </summary>
    Public Function CheckSubstituteItemSelect(ByVal strSubstituteItem As String, _
                                            ByVal strSaleItem As String, _
                                            ByRef intRecordCount As Integer, _
                                           ByRef strErrMsg As String) As Boolean
        Try
            Dim strSQLString As String
            Dim prmArray(2) As SqlParameter
            strSQLString = "CheckSubstituteItemSelect"

            prmArray(0) = New SqlParameter("@chrSubstituteItem", SqlDbType.Char, 15)
            prmArray(0).Value = strSubstituteItem
            prmArray(1) = New SqlParameter("@chrSaleItem", SqlDbType.Char, 15)
            prmArray(1).Value = strSaleItem
            ' The output parameter gets no input Value. After execution its result is read back
            ' from this same SqlParameter object in prmArray.
            prmArray(2) = New SqlParameter("@intRecordCount", SqlDbType.Char, 13)
            prmArray(2).Direction = ParameterDirection.Output

            If Me.ExecuteNonQuery(strSQLString, CommandType.StoredProcedure, prmArray, strErrMsg) = False Then
                Throw New Exception("An error has occurred selecting the sales account data.")
            Else
                ' CInt converts the returned value. A DBNull from the procedure makes CInt throw,
                ' which lands in the Catch and returns False with intRecordCount unchanged.
                intRecordCount = CInt(prmArray(2).Value)

                Return True
            End If
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsConfiguration: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function
#End Region
End Class
