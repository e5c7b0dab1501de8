' Fetches configuration pages, route lists, recent customers, send/receive and rebuild data, and
' sales journal gallon summaries through stored procedures, and writes archive copies of printed
' reports to disk. Each data method fills a SqlParameter array, calls the inherited GetDataSet,
' GetDataSet_OverwriteExistingTable or ExecuteNonQuery helper, and reports the outcome as a
' Boolean with the message in the ByRef strErrMsg. Failures are turned into exceptions inside the
' Try so that one Catch block per method sets strErrMsg and sends the message, stack trace and
' FindLineNumber result to WriteLog. Result rows come back in the ByRef DataSet under a fixed
' table name, which is the name callers must read. PrintArchive does not touch the database: it
' copies a report file into a folder under the application base directory, blanking re-print
' banners for voids and stamping a type banner on the fourth line.
Imports System.Data.SqlClient
Imports System.IO

Partial Public Class clsConfiguration
    Inherits clsDAL
    Implements IDisposable


#Region "Laptop Setup Page Five"

    ''' <summary>
    ''' Gets the Laptop Setup Page five records.
    ''' </summary>
    ''' <remarks>Any modification of data can be made here. That is adding columns etc.</remarks>
    Public Function GetLaptopSetupPageFive(ByRef dsLaptopSetUpFive As DataSet, ByRef strErrMsg As String) As Boolean

        Dim strStoredProcName As String

        Try

            strStoredProcName = "GetLaptopSetupPageFive"

            ' No parameters are sent, so Nothing is passed for the array. Rows land in a table
            ' named tblConfigPage. When the helper fails, the generic text thrown here becomes
            ' strErrMsg in the Catch and replaces whatever message GetDataSet had written.
            If Not GetDataSet(strStoredProcName, CommandType.StoredProcedure, Nothing, dsLaptopSetUpFive, strErrMsg, "tblConfigPage") Then
                Throw New System.Exception("An error has occurred selecting the configuration data.")
            End If

            Return True

        Catch ex As System.Exception

            ' The Catch is the only failure exit: the caller gets the short message through
            ' strErrMsg, while the stack trace goes to the log alone.
            strErrMsg = ex.Message
            WriteLog("ClsConfiguration: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False

        End Try

    End Function

#End Region

    ''' <summary>
    ''' Identical in shape to page five apart from the procedure name. Both methods put their rows
    ''' in a table called tblConfigPage, so callers tell the pages apart by which method filled the
    ''' DataSet.
    ''' </summary>
    Public Function GetLaptopSetupPageSix(ByRef dsLaptopSetUpSix As DataSet, ByRef strErrMsg As String) As Boolean

        Dim strStoredProcName As String

        Try

            strStoredProcName = "GetLaptopSetupPageSix"

            If Not GetDataSet(strStoredProcName, CommandType.StoredProcedure, Nothing, dsLaptopSetUpSix, strErrMsg, "tblConfigPage") Then
                Throw New System.Exception("An error has occurred selecting the configuration data.")
            End If

            Return True

        Catch ex As System.Exception

            strErrMsg = ex.Message
            WriteLog("ClsConfiguration: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False

        End Try

    End Function

#Region "Route Select"

    ''' <summary>
    ''' Returns the count through an output parameter instead of a result set, so ExecuteNonQuery is
    ''' enough and no DataSet is built.
    ''' </summary>
    Public Function GetRouteListCount(ByRef intRowCount As Int32, _
                                ByRef strErrMsg As String) As Boolean

        Dim objParam() As SqlParameter
        Dim strStoredProcName As String

        Try

            strStoredProcName = "GetRouteListCount"

            ReDim objParam(0)

            ' The value starts as Nothing and the direction is Output. The procedure sets it, and
            ' it can only be read back after ExecuteNonQuery returns.
            objParam(0) = New SqlParameter("@intRowCount", SqlDbType.Int)
            objParam(0).Value = Nothing
            objParam(0).Direction = ParameterDirection.Output

            ' Unlike the dataset methods, the helper's own strErrMsg is rethrown, so the caller
            ' sees the database message rather than a generic one.
            If Not ExecuteNonQuery(strStoredProcName, CommandType.StoredProcedure, objParam, strErrMsg) Then
                Throw New System.Exception(strErrMsg)
            End If

            ' If the procedure leaves the output as DBNull, CInt raises an InvalidCastException.
            ' The Catch then returns False with that message, even though the call itself
            ' succeeded.
            intRowCount = CInt(objParam(0).Value)

            ' Assigning to the function name sets the return value just as Return would, and
            ' execution falls through to End Function.
            GetRouteListCount = True

        Catch ex As Exception

            strErrMsg = ex.Message
            WriteLog("ClsConfiguration: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            GetRouteListCount = False

        End Try

    End Function


    ''' <summary>
    ''' Saves the route sort order. The parameter is a fixed ten-character field, so the value
    ''' should fit in ten characters. The procedure's result is not read back; success only means
    ''' the command ran.
    ''' </summary>
    Public Function UpdateRouteSortOrder(ByVal strSortOrder As String, _
                                ByRef strErrMsg As String) As Boolean

        Dim objParam() As SqlParameter
        Dim strStoredProcName As String

        Try

            strStoredProcName = "UpdateRouteSortOrder"

            ReDim objParam(0)

            ' Char with size 10: SqlParameter cuts longer string values to the declared size
            ' before sending.
            objParam(0) = New SqlParameter("@chrSortOrder", SqlDbType.Char, 10)
            objParam(0).Value = strSortOrder

            If Not ExecuteNonQuery(strStoredProcName, CommandType.StoredProcedure, objParam, strErrMsg) Then
                Throw New System.Exception(strErrMsg)
            End If

            UpdateRouteSortOrder = True

        Catch ex As Exception

            strErrMsg = ex.Message
            WriteLog("ClsConfiguration: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            UpdateRouteSortOrder = False

        End Try

    End Function

    ''' <summary>
    ''' Four filters narrow the route list. They are sent as fixed-width character parameters,
    ''' except the integer flag intWillCall.
    ''' </summary>
    Public Function GetRouteSelectList(ByVal intWillCall As Int32, _
                                ByVal strHostType As String, _
                                ByVal strAddressPrint As String, _
                                ByVal strSortOrder As String, _
                                ByRef dsRouteSelectList As DataSet, _
                                ByRef strErrMsg As String) As Boolean

        Dim strStoredProcName As String
        Dim objParam() As SqlParameter

        Try

            strStoredProcName = "GetRouteSelectList"


            ' ReDim objParam(3) gives indices 0 to 3, one slot per parameter below. Adding a
            ' filter means raising this bound first.
            ReDim objParam(3)

            objParam(0) = New SqlParameter("@intWillCall", SqlDbType.Int)
            objParam(0).Value = intWillCall

            objParam(1) = New SqlParameter("@chrHostType", SqlDbType.Char, 30)
            objParam(1).Value = strHostType

            ' A single character is expected for the address-print option.
            objParam(2) = New SqlParameter("@chrAddressPrint", SqlDbType.Char, 1)
            objParam(2).Value = strAddressPrint

            objParam(3) = New SqlParameter("@chrSortOrder", SqlDbType.Char, 10)
            objParam(3).Value = strSortOrder


            ' Rows go to tblGetRouteSelectList. The sort order passed here matches the Char 10
            ' field written by UpdateRouteSortOrder.
            If Not GetDataSet(strStoredProcName, CommandType.StoredProcedure, objParam, dsRouteSelectList, strErrMsg, "tblGetRouteSelectList") Then
                Throw New System.Exception("An error has occurred selecting the configuration data.")
            End If

            Return True

        Catch ex As System.Exception

            strErrMsg = ex.Message
            WriteLog("ClsConfiguration: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False

        End Try

    End Function


#End Region

#Region "Recent Customers"

    ''' <summary>
    ''' Parameterless fetch of recent customers into tblGetRecentCustomerList. Errors follow the
    ''' same Boolean plus strErrMsg pattern as the other readers.
    ''' </summary>
    Public Function GetRecentCustomerList(ByRef dsGetRecentCustomerList As DataSet, _
                                          ByRef strErrMsg As String) As Boolean

        Dim strStoredProcName As String

        Try

            strStoredProcName = "GetRecentCustomerList"

            If Not GetDataSet(strStoredProcName, CommandType.StoredProcedure, Nothing, dsGetRecentCustomerList, strErrMsg, "tblGetRecentCustomerList") Then
                Throw New System.Exception("An error has occurred selecting the configuration data.")
            End If

            Return True

        Catch ex As System.Exception

            strErrMsg = ex.Message
            WriteLog("ClsConfiguration: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False

        End Try

    End Function

#End Region

#Region "Archive Reports"

    ''' <summary>
    ''' The StreamReader is opened in the declaration, outside Try. A missing or locked source file
    ''' therefore throws straight to the caller instead of being logged. Later failures are only
    ''' logged, since the Sub returns nothing.
    ''' </summary>
    Public Sub PrintArchive(ByVal strFile As String, ByVal strType As String, ByVal strDirectory As String, ByVal strName As String)

        Dim srStreamReader As New StreamReader(strFile)
        Dim tableRead As New DataTable
        Dim dtRow As DataRow
        Dim i As Integer
        Dim intSpaceLength As Integer
        Dim strNewFile As String
        Dim strNewDir As String
        Dim sw As StreamWriter
        Dim strLine As String

        Try

            'copy to directory
            strNewDir = System.AppDomain.CurrentDomain.BaseDirectory & "" & strDirectory & "\"
            ' The target folder is strDirectory under the application base directory.
            ' CreateDirectory also builds any missing intermediate folders in that path.
            If Not Directory.Exists(strNewDir) Then
                Directory.CreateDirectory(strNewDir)
            End If

            ' One string column holds every line of the report, in file order.
            tableRead.Columns.Add("PrintLine", System.Type.GetType("System.String"))

            ' Do...Loop While tests after the body runs. The final ReadLine result of Nothing is
            ' still added as a row, so the table always has one more row than the file has lines,
            ' and an empty file still yields one row.
            Do
                strLine = srStreamReader.ReadLine
                ' Only for VOID archives (case and surrounding spaces ignored), a line containing
                ' the re-print marker is blanked entirely, so a voided copy does not carry the
                ' re-print banner. The And evaluates both sides, which works because VB's Trim of
                ' Nothing returns an empty string.
                If UCase(Trim(strType)) = "VOID" Then
                    If Not (strLine Is Nothing) And Not (Trim(strLine) = "") Then
                        ' InStr returns the match position, so any nonzero value counts as True.
                        ' CompareMethod.Text makes the match case-insensitive.
                        If InStr(strLine, "*****RE-PRINT*****", CompareMethod.Text) Then
                            strLine = ""
                        End If
                    End If
                End If

                dtRow = tableRead.NewRow
                dtRow.Item("PrintLine") = strLine
                tableRead.Rows.Add(dtRow)

            Loop While Not (strLine Is Nothing)

            'replace characters not allowed
            strName = Replace(strName, "\", "", 1, -1, CompareMethod.Text)
            ' Together with the backslash removal above, these strip every character Windows
            ' forbids in file names, so strName stays a single file inside strNewDir. For example,
            ' "Route 5/12: Void?" becomes "Route 512 Void".
            strName = Replace(strName, "/", "", 1, -1, CompareMethod.Text)
            strName = Replace(strName, ":", "", 1, -1, CompareMethod.Text)
            strName = Replace(strName, "*", "", 1, -1, CompareMethod.Text)
            strName = Replace(strName, "?", "", 1, -1, CompareMethod.Text)
            strName = Replace(strName, """", "", 1, -1, CompareMethod.Text)
            strName = Replace(strName, "<", "", 1, -1, CompareMethod.Text)
            strName = Replace(strName, ">", "", 1, -1, CompareMethod.Text)
            strName = Replace(strName, "|", "", 1, -1, CompareMethod.Text)

            ' strName is used as given, so any extension must already be part of it.
            strNewFile = strNewDir & strName
            ' An existing archive with the same name is deleted and recreated, so each call
            ' replaces the previous copy rather than appending to it.
            If (File.Exists(strNewFile) = False) Then
                sw = File.CreateText(strNewFile)
            Else
                File.Delete(strNewFile)
                sw = File.CreateText(strNewFile)
            End If

            ' Always true here, because the read loop adds at least the end-of-file row.
            If tableRead.Rows.Count > 0 Then
                For i = 0 To tableRead.Rows.Count - 1
                    ' Index 3 is the fourth line. The banner is appended after that line's own
                    ' text, padded by 66 minus half the length of the six-asterisk form. For
                    ' "VOID", that form has 16 characters, so 66 - 8 = 58 spaces precede
                    ' "*****VOID*****". For "SALES", it has 17 characters, 17/2 = 8.5, and CInt
                    ' rounds to even 8, giving 58 spaces again. The padding is counted from the
                    ' end of the existing text, so the banner sits near the middle of a 132-column
                    ' line only when that line is short.
                    If i = 3 Then
                        intSpaceLength = (132 \ 2) - CInt(Len(Trim("******" & Trim(strType) & "******")) / 2)
                        sw.WriteLine(tableRead.Rows(i).Item("PrintLine") & Space(intSpaceLength) _
                            & "*****" & Trim(strType) & "*****")
                    Else

                        ' Rows holding no value are written as an empty line, so the line count of
                        ' the output follows the table.
                        If Not IsDBNull(tableRead.Rows(i).Item("PrintLine")) Then
                            ' A line that already contains a carriage return or line feed is
                            ' written without adding another newline, which keeps it from gaining
                            ' an extra blank line.
                            If (InStr(CStr(tableRead.Rows(i).Item("PrintLine")), vbCr) > 0 Or _
                                InStr(CStr(tableRead.Rows(i).Item("PrintLine")), vbLf) > 0) Then
                                sw.Write(tableRead.Rows(i).Item("PrintLine"))
                            Else
                                sw.WriteLine(tableRead.Rows(i).Item("PrintLine"))
                            End If
                        Else
                            sw.WriteLine("")
                        End If
                    End If

                Next
            End If

            ' The streams are closed here on success and again in Finally. Calling Close twice on
            ' these stream classes is allowed.
            sw.Close()
            srStreamReader.Close()

        Catch ex As System.Exception

            ' Errors are logged but not reported to the caller. The archive file may be left
            ' partly written.
            WriteLog("ClsConfiguration: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

        Finally

            ' sw is still Nothing if the failure happened before the file was created, hence the
            ' check. The reader always exists by this point, because its construction ran before
            ' Try.
            If sw IsNot Nothing Then sw.Close()
            srStreamReader.Close()

        End Try

    End Sub

#End Region

#Region "Sales Journal - Gallonage"

    ''' <summary>
    ''' Sends nineteen values describing the driver's day to GetMTDGallonSummary: the header text,
    ''' billing date and time, the gallon balances, the system date, a new-report flag and a key.
    ''' The returned rows go into tblSalesJournalGalPrintDetail through dsReprint.
    ''' </summary>
    Public Function GetMTDGallonSummary(ByVal strCoopName As String, _
                                        ByVal strCoopAddr1 As String, _
                                        ByVal strCoopAddr2 As String, _
                                        ByVal strSortOrder As String, _
                                        ByVal dtBillingDate As Date, _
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
                                        ByVal dtSystemDate As Date, _
                                        ByVal blnNewReport As Boolean, _
                                        ByVal intKey As Integer, _
                                        ByRef dsReprint As DataSet, _
                                        ByRef strErrMsg As String) As Boolean

        Dim strStoredProcName As String
        Dim objParam() As SqlParameter

        Try

            strStoredProcName = "GetMTDGallonSummary"

            ' ReDim objParam(18) gives nineteen slots, indices 0 to 18, matching the assignments
            ' below. A new parameter needs the bound raised and the next index used.
            ReDim objParam(18)

            objParam(0) = New SqlParameter("@chrCoopName", SqlDbType.Char, 35)
            objParam(0).Value = strCoopName

            objParam(1) = New SqlParameter("@chrCoopAddr1", SqlDbType.Char, 35)
            objParam(1).Value = strCoopAddr1

            objParam(2) = New SqlParameter("@chrCoopAddr2", SqlDbType.Char, 35)
            objParam(2).Value = strCoopAddr2

            objParam(3) = New SqlParameter("@dtBillingDate", SqlDbType.DateTime)
            objParam(3).Value = dtBillingDate

            objParam(4) = New SqlParameter("@chrBillingTime", SqlDbType.Char, 5)
            objParam(4).Value = strBillingTime

            objParam(5) = New SqlParameter("@chrDriver", SqlDbType.Char, 40)
            objParam(5).Value = strDriver

            objParam(6) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            objParam(6).Value = strDriverID

            ' Each gallon figure is sent as a Decimal with size 14. The caller is expected to pass
            ' the balances already worked out; nothing here checks that they add up.
            objParam(7) = New SqlParameter("@decBalYesterday", SqlDbType.Decimal, 14)
            objParam(7).Value = dclBalYesterday

            objParam(8) = New SqlParameter("@decReturned", SqlDbType.Decimal, 14)
            objParam(8).Value = dclReturned

            objParam(9) = New SqlParameter("@decTotalSales", SqlDbType.Decimal, 14)
            objParam(9).Value = dclTotalSales

            objParam(10) = New SqlParameter("@decTotalTransfers", SqlDbType.Decimal, 14)
            objParam(10).Value = dclTotalTransfers

            objParam(11) = New SqlParameter("@decTotalAccountFor", SqlDbType.Decimal, 14)
            objParam(11).Value = dcTotalAccountFor

            objParam(12) = New SqlParameter("@decAmountLoaded", SqlDbType.Decimal, 14)
            objParam(12).Value = dclAmountLoaded

            objParam(13) = New SqlParameter("@decBalEndOfDay", SqlDbType.Decimal, 14)
            objParam(13).Value = dcldecBalEndOfDay

            objParam(14) = New SqlParameter("@decActualInventory", SqlDbType.Decimal, 14)
            objParam(14).Value = dclActualInventory

            objParam(15) = New SqlParameter("@decOverShort", SqlDbType.Decimal, 14)
            objParam(15).Value = dclOverShort

            objParam(16) = New SqlParameter("@dtSystemDate", SqlDbType.DateTime)
            objParam(16).Value = dtSystemDate

            ' The Boolean maps directly to a SQL bit.
            objParam(17) = New SqlParameter("@bitNewReport", SqlDbType.Bit)
            objParam(17).Value = blnNewReport

            objParam(18) = New SqlParameter("@intKey", SqlDbType.Int)
            objParam(18).Value = intKey

            ' This fills the same table name that GetSalesJournalGalPrintRebuild fills, but
            ' through the plain GetDataSet helper.
            If Not GetDataSet(strStoredProcName, CommandType.StoredProcedure, objParam, dsReprint, strErrMsg, "tblSalesJournalGalPrintDetail") Then
                Throw New System.Exception("An error has occurred selecting the configuration data.")
            End If

            Return True

        Catch ex As System.Exception

            strErrMsg = ex.Message
            WriteLog("ClsConfiguration: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False

        End Try

    End Function

#End Region

#Region "Send Receive and Rebuild"

    ''' <summary>
    ''' Gets the send receive data records
    ''' </summary>
    ''' <param name="dsSendReceive">Dataset with table tblSendReceive</param>
    ''' <param name="strErrMsg">error message</param>
    ''' <returns>If successful True, false otherwise</returns>
    Public Function GetSendReceiveData(ByVal strSendReceiveType As String, ByVal strHostType As String, ByRef dsSendReceive As DataSet, ByRef strErrMsg As String) As Boolean

        Dim strStoredProcName As String
        Dim param() As SqlParameter

        Try

            ' Picks the send/receive rows for one transfer type and host type. Both are sent as
            ' ten-character fields, and the rows land in tblSendReceive.
            strStoredProcName = "GetSendReceiveData"

            'set the parameters
            ReDim param(1)
            param(0) = New SqlClient.SqlParameter("@chrSendReceiveType", SqlDbType.Char, 10)
            param(0).Value = strSendReceiveType

            ' Host type is Char 10 here, while GetRouteSelectList declares it as Char 30. Values
            ' meant for both must fit in ten characters.
            param(1) = New SqlParameter("@chrHostType", SqlDbType.Char, 10)
            param(1).Value = strHostType

            'execute proc
            If Not GetDataSet(strStoredProcName, CommandType.StoredProcedure, param, dsSendReceive, strErrMsg, "tblSendReceive") Then
                ' The generic message replaces the helper's own text in strErrMsg, so the log and
                ' the caller both see this wording.
                Throw New System.Exception("An error has occurred selecting the configuration data.")
            End If

            Return True

        Catch ex As System.Exception

            strErrMsg = ex.Message
            WriteLog("ClsConfiguration: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False

        End Try

    End Function

    ''' <summary>
    ''' Gets the rebuild data records
    ''' </summary>
    ''' <param name="dsSendReceive">Dataset with the table tblSendReceiveResult</param>
    ''' <param name="strErrMsg">error message</param>
    ''' <returns>If succesful True, false otherwise</returns>
    Public Function GetRebuildData(ByVal strSendReceiveType As String, ByVal strTableName As String, ByVal strHostType As String, ByVal dtBillingDate As Date, ByRef dsSendReceive As DataSet, ByRef strErrMsg As String) As Boolean

        Dim strStoredProcName As String
        Dim param() As SqlParameter

        Try

            ' Returns rebuild rows for one send/receive type, table name, host type and billing
            ' date. The DataSet parameter keeps the name dsSendReceive, but the rows go to
            ' tblSendReceiveResult, not tblSendReceive.
            strStoredProcName = "GetRebuildData"

            'set the parameters
            ReDim param(3)
            param(0) = New SqlClient.SqlParameter("@chrSendReceiveType", SqlDbType.Char, 10)
            param(0).Value = strSendReceiveType

            ' The table name is passed to the procedure as a thirty-character value, unchanged.
            param(1) = New SqlClient.SqlParameter("@chrTableName", SqlDbType.Char, 30)
            param(1).Value = strTableName

            param(2) = New SqlParameter("@chrHostType", SqlDbType.Char, 10)
            param(2).Value = strHostType

            ' The billing date is sent as DateTime, so any time portion of the Date goes along
            ' with it.
            param(3) = New SqlParameter("@dtBillingDate", SqlDbType.DateTime)
            param(3).Value = dtBillingDate

            'execute proc
            If Not GetDataSet(strStoredProcName, CommandType.StoredProcedure, param, dsSendReceive, strErrMsg, "tblSendReceiveResult") Then
                Throw New System.Exception("An error has occurred selecting the configuration data.")
            End If

            Return True

        Catch ex As System.Exception

            strErrMsg = ex.Message
            WriteLog("ClsConfiguration: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False

        End Try

    End Function

#End Region

#Region "Sales Journal Gal - Rebuild"

    Public Function GetSalesJournalGalPrintRebuild(ByVal strCoopName As String, _
                                                    ByVal strCoopAddr1 As String, _
                                                    ByVal strCoopAddr2 As String, _
                                                   ByVal dtBillingDate As Date, _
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
                                                    ByVal dtSystemDate As Date, _
                                                    ByVal strHostType As String, _
                                                    ByVal blnMTDPrint As Integer, _
                                                    ByRef dsSalesJournal As DataSet, _
                                                    ByRef strErrMsg As String) As Boolean

        Dim strStoredProcName As String
        Dim param() As SqlParameter

        Try

            ' Takes the same header and gallon figures as GetMTDGallonSummary, but sends a host
            ' type and an MTD print flag where that method sends the new-report flag and the key.
            strStoredProcName = "GetSalesJournalGalPrintRebuild"

            'set the parameters

            ReDim param(18)

            param(0) = New SqlParameter("@chrCoopName", SqlDbType.Char, 35)
            param(0).Value = strCoopName

            param(1) = New SqlParameter("@chrCoopAddr1", SqlDbType.Char, 35)
            param(1).Value = strCoopAddr1

            param(2) = New SqlParameter("@chrCoopAddr2", SqlDbType.Char, 35)
            param(2).Value = strCoopAddr2

            param(3) = New SqlParameter("@dtBillingDate", SqlDbType.DateTime)
            param(3).Value = dtBillingDate

            param(4) = New SqlParameter("@chrBillingTime", SqlDbType.Char, 5)
            param(4).Value = strBillingTime

            param(5) = New SqlParameter("@chrDriver", SqlDbType.Char, 40)
            param(5).Value = strDriver

            param(6) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            param(6).Value = strDriverID

            param(7) = New SqlParameter("@decBalYesterday", SqlDbType.Decimal, 14)
            param(7).Value = dclBalYesterday

            param(8) = New SqlParameter("@decReturned", SqlDbType.Decimal, 14)
            param(8).Value = dclReturned

            param(9) = New SqlParameter("@decTotalSales", SqlDbType.Decimal, 14)
            param(9).Value = dclTotalSales

            param(10) = New SqlParameter("@decTotalTransfers", SqlDbType.Decimal, 14)
            param(10).Value = dclTotalTransfers

            param(11) = New SqlParameter("@decTotalAccountFor", SqlDbType.Decimal, 14)
            param(11).Value = dcTotalAccountFor

            param(12) = New SqlParameter("@decAmountLoaded", SqlDbType.Decimal, 14)
            param(12).Value = dclAmountLoaded

            param(13) = New SqlParameter("@decBalEndOfDay", SqlDbType.Decimal, 14)
            param(13).Value = dcldecBalEndOfDay

            param(14) = New SqlParameter("@decActualInventory", SqlDbType.Decimal, 14)
            param(14).Value = dclActualInventory

            param(15) = New SqlParameter("@decOverShort", SqlDbType.Decimal, 14)
            param(15).Value = dclOverShort

            param(16) = New SqlParameter("@dtSystemDate", SqlDbType.DateTime)
            param(16).Value = dtSystemDate

            param(17) = New SqlParameter("@chrHostType", SqlDbType.Char, 10)
            param(17).Value = strHostType

            ' blnMTDPrint is an Integer despite its prefix. It is converted to the bit type when
            ' the parameter is sent.
            param(18) = New SqlParameter("@bitMTDPrint", SqlDbType.Bit)
            param(18).Value = blnMTDPrint

            'execute proc
            If Not GetDataSet_OverwriteExistingTable(strStoredProcName, CommandType.StoredProcedure, param, dsSalesJournal, strErrMsg, "tblSalesJournalGalPrintDetail") Then
                ' Reached when GetDataSet_OverwriteExistingTable fails. Unlike
                ' GetMTDGallonSummary, which fills tblSalesJournalGalPrintDetail through
                ' GetDataSet, this method uses the overwrite helper for the same table name. Keep
                ' that difference in mind when the same dsSalesJournal is passed to both methods.
                Throw New System.Exception("An error has occurred selecting the configuration data.")
            End If

            Return True

        Catch ex As System.Exception

            strErrMsg = ex.Message
            WriteLog("ClsConfiguration: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False

        End Try

    End Function

#End Region

End Class
