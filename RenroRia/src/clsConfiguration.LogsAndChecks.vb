' Configuration and status helpers that share the inherited data-access helpers and a few
' connection, command, adapter and dataset fields. Most methods build SqlParameter arrays, run a
' stored procedure or statement through the inherited ExecuteNonQuery or GetDataSet, and reduce
' output parameters to a Boolean, a count or a Y/N flag. CheckPrimaryTables and
' GetSpecialPetroItem instead reuse the shared sqlCommand, so DataConnection and DataCommand must
' have run before them. Failures are logged through WriteLog with the stack trace and line number
' rather than rethrown, and callers get False, zero, "N" or Nothing. WriteEventLog, WriteMeterLog
' and ErrorControl write to the Windows event log.
Imports System.Reflection
Imports Microsoft.VisualBasic
Imports System.Security.Cryptography
Imports System.Diagnostics
Imports System.Runtime.InteropServices
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports System.Data.SqlClient
Imports ICSharpCode.SharpZipLib.Zip

Partial Public Class clsConfiguration
    Inherits clsDAL
#Region " Global Vars "
    'Common variables 
    'Billing Date
#End Region

#Region " Public Propertys "
    'Inspection Variable
    Public Sub UpdateBillingDate(ByVal strBillingDate As String)
        ' Only the configuration row keyed 'bill_date' is changed; the value is stored as text,
        ' trimmed of surrounding spaces.
        Dim strSql As String = "Update tblMstConfig Set chrParamValue = @chrParamValue Where chrID = 'bill_date'"
        Dim params(0) As SqlParameter
        params(0) = New SqlParameter("@chrParamValue", strBillingDate.Trim())
        Try
            ' A False result from the inherited helper is turned into an exception so its message
            ' reaches the log in the catch below; nothing is returned to the caller either way.
            If ExecuteNonQuery(strSql, CommandType.Text, params, strErrMsg, 0) = False Then Throw New Exception(strErrMsg)
        Catch Ex As Exception
            WriteLog("ClsConfiguration: Error Message:" & Ex.Message & "Error Description :" & Ex.StackTrace & " Line No: " & FindLineNumber(Ex))
        End Try
    End Sub
    Private Sub DataConnection()
        Try
            sqlConn = New SqlConnection
            ' This only builds the connection object. Nothing here opens it; the methods that use
            ' sqlCommand open it on demand.
            sqlConn.ConnectionString = "server=(local);uid=sa;pwd=<password>;database=ET2000"
        Catch Ex As Exception
            WriteLog("ClsConfiguration: Error Message:" & Ex.Message & "Error Description :" & Ex.StackTrace & " Line No: " & FindLineNumber(Ex))
        End Try
    End Sub
    Private Sub DataCommand()
        Try
            sqlCommand = New SqlCommand
            ' This binds to whatever sqlConn holds at this moment, so DataConnection has to run
            ' first. The 300-second timeout applies to every procedure later run through this
            ' shared command.
            sqlCommand.Connection = sqlConn
            sqlCommand.CommandTimeout = 300
        Catch Ex As Exception
            WriteLog("ClsConfiguration: Error Message:" & Ex.Message & "Error Description :" & Ex.StackTrace & " Line No: " & FindLineNumber(Ex))
        End Try
    End Sub
    Private Sub DataAdapter()
        Try
            sqlDA = New SqlDataAdapter
            ' The adapter keeps a reference to the shared command, so it selects with whatever
            ' CommandText was last set on sqlCommand. DataCommand must run before this.
            sqlDA.SelectCommand = sqlCommand
        Catch Ex As Exception
            WriteLog("ClsConfiguration: Error Message:" & Ex.Message & "Error Description :" & Ex.StackTrace & " Line No: " & FindLineNumber(Ex))
        End Try
    End Sub
    Private Sub DataSet()
        Try
            ' Both datasets are replaced with empty ones, discarding any data loaded earlier.
            dsLaptopConfig = New DataSet
            dsListData = New DataSet
        Catch Ex As Exception
            WriteLog("ClsConfiguration: Error Message:" & Ex.Message & "Error Description :" & Ex.StackTrace & " Line No: " & FindLineNumber(Ex))
        End Try
    End Sub
    Public Function LoadAssembly(ByVal strAssemblyName As String, ByVal strType As String) As Object
        Try
            'Loading the Assembly Object to use it in our application 
            Dim VarAssembly As [Assembly] = [Assembly].Load(strAssemblyName)
            ' strType must be the namespace-qualified type name. If it is not found, GetType
            ' returns Nothing, CreateInstance then throws, and the function returns Nothing after
            ' logging.
            Dim VarObject As Type = VarAssembly.GetType(strType)
            ' The type needs a public parameterless constructor, because no arguments are passed.
            Return Activator.CreateInstance(VarObject)
        Catch Ex As Exception
            WriteLog("ClsConfiguration: Error Message:" & Ex.Message & "Error Description :" & Ex.StackTrace & " Line No: " & FindLineNumber(Ex))
        End Try
    End Function
    Public Function CheckCurrentBOL() As Boolean
        Try
            Dim params(2) As SqlParameter
            Dim strSql As String = ""

            ' The driver ID is sent as a fixed three-character value.
            params(0) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            params(0).Value = strDriverID
            params(1) = New SqlParameter("@dtBillingDate", SqlDbType.DateTime)
            params(1).Value = BillingDate

            params(2) = New SqlParameter("@intBOLCount", SqlDbType.Int)
            ' The procedure reports the number of matching BOL records for this driver and billing
            ' date through this output parameter.
            params(2).Direction = ParameterDirection.Output

            strSql = "CheckCurrentBOL"
            If ExecuteNonQuery(strSql, CommandType.StoredProcedure, params, strErrMsg, 0) = False Then Throw New Exception(strErrMsg)

            ' A NULL count or zero both mean no current BOL; any other count means one exists.
            If Not IsDBNull(params(2).Value) Then
                If params(2).Value = 0 Then
                    Return False
                Else
                    Return True
                End If
            Else
                Return False
            End If

        Catch ex As Exception
            ' Along with the log entry, the message is kept in strErrMsg so the caller can tell a
            ' failure apart from a genuine False.
            strErrMsg = ex.Message
            WriteLog("ClsConfiguration: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function
    Public Sub WriteEventLog(ByVal strMessage As String, ByVal strType As String)
        Try
            ' CreateEventSource registers the source in a log of the same name. Registering it
            ' usually needs administrative rights, so a failure here lands in the catch and goes
            ' to WriteLog instead.
            If Not System.Diagnostics.EventLog.SourceExists("LorveBex") Then
                System.Diagnostics.EventLog.CreateEventSource("LorveBex", "LorveBex")
            End If

            ' This is checked again so nothing is written when the source could not be registered.
            If System.Diagnostics.EventLog.SourceExists("LorveBex") Then
                Dim EventLogObject As New EventLog
                EventLogObject.Source = "LorveBex"

                ' The match is case-sensitive. Any type other than exactly "Error", "Information"
                ' or "Warning" is written as Information.
                Select Case strType
                    Case "Error"
                        EventLogObject.WriteEntry(strMessage, EventLogEntryType.Error)
                    Case "Information"
                        EventLogObject.WriteEntry(strMessage, EventLogEntryType.Information)
                    Case "Warning"
                        EventLogObject.WriteEntry(strMessage, EventLogEntryType.Warning)
                    Case Else
                        EventLogObject.WriteEntry(strMessage, EventLogEntryType.Information)
                End Select
            End If
        Catch ex As Exception
            WriteLog("ClsConfiguration: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
    Public Sub WriteMeterLog(ByVal strMessage As String, ByVal strType As String)
        Try
            ' This is the same pattern as WriteEventLog, but with its own "MeterLog" source and
            ' log, so meter entries stay separate from the others.
            If Not System.Diagnostics.EventLog.SourceExists("MeterLog") Then
                System.Diagnostics.EventLog.CreateEventSource("MeterLog", "MeterLog")
            End If

            If System.Diagnostics.EventLog.SourceExists("MeterLog") Then
                Dim EventLogObject As New EventLog
                EventLogObject.Source = "MeterLog"

                Select Case strType
                    Case "Error"
                        EventLogObject.WriteEntry(strMessage, EventLogEntryType.Error)
                    Case "Information"
                        EventLogObject.WriteEntry(strMessage, EventLogEntryType.Information)
                    Case "Warning"
                        EventLogObject.WriteEntry(strMessage, EventLogEntryType.Warning)
                    Case Else
                        EventLogObject.WriteEntry(strMessage, EventLogEntryType.Information)
                End Select
            End If
        Catch ex As Exception
            WriteLog("ClsConfiguration: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
    Public Sub ErrorControl(ByVal strModule As String, ByVal strMethod As String, ByVal strMessage As String)
        Dim strUserMessage As String
        Dim strLogMessage As String

        Try
            ' Chr(13) gives the line breaks in the dialog. The user text and the log text are
            ' built separately, so only the log gets the shorter form.
            strUserMessage = "An error has occurred in module " & Trim(strModule) & ", method " & Trim(strMethod) & "." & Chr(13) & _
                "The error message is " & Trim(strMessage) & "." & Chr(13) & Chr(13) & _
                "The error has been logged." & Chr(13) & Chr(13) & _
                "Please call support for assistance with resolving this problem."

            strLogMessage = "An error has occurred in module: " & Trim(strModule) & ", method: " & Trim(strMethod) & "." & Chr(13) & _
                "Error message: " & Trim(strMessage) & "."

            ' MsgBox blocks until the user presses OK, so the event-log entry is written only
            ' after the dialog is dismissed.
            MsgBox(strUserMessage, MsgBoxStyle.OkOnly, "Error!")
            WriteEventLog(strLogMessage, "Error")
        Catch ex As Exception
            WriteLog("ClsConfiguration: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try


    End Sub
    ''' <summary>
    ''' This rounds half away from zero. Example: -2.5 with 0 places becomes 2.5, then 2.5 + 0.5 =
    ''' 3, Int gives 3, and negating gives -3. Another example: 1.2345 with 2 places becomes 123.45,
    ''' plus 0.5 is 123.95, Int gives 123, and dividing gives 1.23.
    ''' </summary>
    Public Function Rounder(ByVal dblAmount As Double, ByVal intDecimalPlaces As Integer)
        Dim blnNegative As Boolean = False
        Dim dblResult As Double

        Try
            ' The sign is removed first because Int floors toward negative infinity. Adding 0.5
            ' and flooring a negative number directly would round -2.5 to -2.
            If dblAmount < 0 Then
                blnNegative = True
            End If

            If blnNegative = True Then
                dblAmount = Math.Abs(dblAmount)
            End If

            ' The amount is scaled by 10^places and passed through text and back before 0.5 is
            ' added. Flooring and then dividing by the same power restores the original scale.
            dblResult = Int(Val(CStr(dblAmount * (10 ^ intDecimalPlaces))) + 0.5) / (10 ^ intDecimalPlaces)

            If blnNegative = True Then
                dblResult = dblResult * (-1)
            End If

            Return dblResult
        Catch Ex As Exception
            WriteLog("ClsConfiguration: Error Message:" & Ex.Message & "Error Description :" & Ex.StackTrace & " Line No: " & FindLineNumber(Ex))
        End Try
    End Function
    Public Sub CheckInspection()
        Try
            Dim bitInspectionDone As Boolean

            Dim strSql As String = "CheckInspection"
            Dim params(2) As SqlParameter

            params(0) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            ' Output @bitInspectionDone reports whether an inspection is recorded for this driver
            ' and billing date.
            params(0).Value = DriverID
            params(1) = New SqlParameter("@dtBillingDate", SqlDbType.DateTime)
            params(1).Value = BillingDate

            params(2) = New SqlParameter("@bitInspectionDone", SqlDbType.Bit)
            params(2).Direction = ParameterDirection.Output
            Try
                If ExecuteNonQuery(strSql, CommandType.StoredProcedure, params, strErrMsg, 0) = False Then Throw New Exception(strErrMsg)
                ' CBool on a NULL output throws, and the inner catch sets "N". Because the flag is
                ' still False afterwards, every failure path leaves strInspectionDone as "N".
                bitInspectionDone = CBool(params(2).Value)
            Catch Ex As Exception
                strErrMsg = Ex.Message
                WriteLog("ClsConfiguration: Error Message:" & Ex.Message & "Error Description :" & Ex.StackTrace & " Line No: " & FindLineNumber(Ex))
                strInspectionDone = "N"
            End Try
            If Not IsDBNull(bitInspectionDone) Then
                If bitInspectionDone = False Then
                    strInspectionDone = "N"
                Else
                    ' strInspectionDone is "Y" only when the procedure returned a true bit.
                    strInspectionDone = "Y"
                End If
            Else
                strInspectionDone = "N"
            End If
        Catch Ex As Exception
            WriteLog("ClsConfiguration: Error Message:" & Ex.Message & "Error Description :" & Ex.StackTrace & " Line No: " & FindLineNumber(Ex))
        End Try
    End Sub
    Public Sub CheckPrimaryTables(ByRef intCustomerCount As Integer, _
                ByRef intSalesTaxCount As Integer, _
                ByRef intTermsCount As Integer, _
                ByRef intItemsCount As Integer, _
                ByRef intLocationsCount As Integer, _
                ByRef intFuelTaxesCount As Integer, _
                ByRef boolCountProcessed As Boolean)

        ' This flag is cleared only when the procedure call itself throws. Errors outside that
        ' call are logged, but the flag stays True.
        boolCountProcessed = True
        Try
            Try
                ' A failed open is only logged. Execution continues, so the procedure call below
                ' then fails and reports boolCountProcessed = False. The connection is left open
                ' afterwards for later calls.
                If sqlConn.State <> ConnectionState.Open Then
                    sqlConn.Open()
                End If
            Catch Ex As Exception
                WriteLog("ClsConfiguration: Error Message:" & Ex.Message & "Error Description :" & Ex.StackTrace & " Line No: " & FindLineNumber(Ex))
            End Try
            sqlCommand.CommandType = CommandType.StoredProcedure
            sqlCommand.CommandText = "CheckPrimaryTables"
            ' The command object is shared across methods, so parameters from an earlier call must
            ' be cleared before these are added.
            sqlCommand.Parameters.Clear()

            ' All six counts come back as output parameters from a single call. Their names must
            ' match the procedure's parameter names exactly, because they are read back by name
            ' below.
            sqlCommand.Parameters.Add("@intCustomerCount", SqlDbType.Int).Direction = ParameterDirection.Output
            sqlCommand.Parameters.Add("@intSalesTaxCount", SqlDbType.Int).Direction = ParameterDirection.Output
            sqlCommand.Parameters.Add("@intTermsCount", SqlDbType.Int).Direction = ParameterDirection.Output
            sqlCommand.Parameters.Add("@intItemsCount", SqlDbType.Int).Direction = ParameterDirection.Output
            sqlCommand.Parameters.Add("@intLocationsCount", SqlDbType.Int).Direction = ParameterDirection.Output
            sqlCommand.Parameters.Add("@intFuelTaxesCount", SqlDbType.Int).Direction = ParameterDirection.Output

            Try
                sqlCommand.ExecuteNonQuery()
            Catch Ex As Exception
                strErrMsg = Ex.Message
                WriteLog("ClsConfiguration: Error Message:" & Ex.Message & "Error Description :" & Ex.StackTrace & " Line No: " & FindLineNumber(Ex))
                boolCountProcessed = False
                Exit Sub
            End Try

            ' A NULL count is reported as 0, so a caller cannot tell "no rows" from "no value
            ' returned".
            If Not IsDBNull(sqlCommand.Parameters("@intCustomerCount").Value) Then
                intCustomerCount = CType(sqlCommand.Parameters("@intCustomerCount").Value, Int32)
            Else
                intCustomerCount = 0
            End If
            If Not IsDBNull(sqlCommand.Parameters("@intSalesTaxCount").Value) Then
                intSalesTaxCount = CType(sqlCommand.Parameters("@intSalesTaxCount").Value, Int32)
            Else
                intSalesTaxCount = 0
            End If
            If Not IsDBNull(sqlCommand.Parameters("@intTermsCount").Value) Then
                intTermsCount = CType(sqlCommand.Parameters("@intTermsCount").Value, Int32)
            Else
                intTermsCount = 0
            End If
            If Not IsDBNull(sqlCommand.Parameters("@intItemsCount").Value) Then
                intItemsCount = CType(sqlCommand.Parameters("@intItemsCount").Value, Int32)
            Else
                intItemsCount = 0
            End If
            If Not IsDBNull(sqlCommand.Parameters("@intLocationsCount").Value) Then
                intLocationsCount = CType(sqlCommand.Parameters("@intLocationsCount").Value, Int32)
            Else
                intLocationsCount = 0
            End If
            If Not IsDBNull(sqlCommand.Parameters("@intFuelTaxesCount").Value) Then
                intFuelTaxesCount = CType(sqlCommand.Parameters("@intFuelTaxesCount").Value, Int32)
            Else
                intFuelTaxesCount = 0
            End If
        Catch Ex As Exception
            WriteLog("ClsConfiguration: Error Message:" & Ex.Message & "Error Description :" & Ex.StackTrace & " Line No: " & FindLineNumber(Ex))
        End Try
    End Sub
    Public Function GetSpecialPetroItem(ByVal strItemID As String) As Boolean
        Try
            Try
                If sqlConn.State <> ConnectionState.Open Then
                    sqlConn.Open()
                End If
            Catch Ex As Exception
                WriteLog("ClsConfiguration: Error Message:" & Ex.Message & "Error Description :" & Ex.StackTrace & " Line No: " & FindLineNumber(Ex))
            End Try

            sqlCommand.CommandType = CommandType.StoredProcedure
            sqlCommand.CommandText = "GetSpecialPetroItem"
            sqlCommand.Parameters.Clear()
            ' The item ID is sent as a fixed ten-character value on the shared command.
            sqlCommand.Parameters.Add("@chrItemID", SqlDbType.Char, 10).Value = strItemID
            sqlCommand.Parameters.Add("@intSPCount", SqlDbType.Int).Direction = ParameterDirection.Output
            Try
                sqlCommand.ExecuteNonQuery()
            Catch Ex As Exception
                strErrMsg = Ex.Message
                WriteLog("ClsConfiguration: Error Message:" & Ex.Message & "Error Description :" & Ex.StackTrace & " Line No: " & FindLineNumber(Ex))
                Return False
            End Try

            If Not IsDBNull(sqlCommand.Parameters("@intSPCount")) Then
                ' A count of zero means the item is not a special petro item; any other count
                ' means it is.
                If sqlCommand.Parameters("@intSPCount").Value = 0 Then
                    Return False
                Else
                    Return True
                End If
            Else
                Return False
            End If
        Catch Ex As Exception
            WriteLog("ClsConfiguration: Error Message:" & Ex.Message & "Error Description :" & Ex.StackTrace & " Line No: " & FindLineNumber(Ex))
        End Try
    End Function
    Public Function UpdateBillDateOdometer(ByVal strBillingDate As String, ByVal intOdometerReading As String, ByVal strErrMsg As String) As Boolean
        Dim strSql As String = "UpdateBillDateOdometer"
        ' The procedure receives two key/value pairs: the configuration keys 'bill_date' and
        ' 'odometer_reading', each with its new value.
        Dim params(3) As SqlParameter

        Try
            params(0) = New SqlParameter("@chrBillDate", SqlDbType.Char, 25)
            params(0).Value = "bill_date"
            params(1) = New SqlParameter("@chrBillDateValue", SqlDbType.Char, 30)
            params(1).Value = strBillingDate
            params(2) = New SqlParameter("@chrOdometer", SqlDbType.Char, 25)
            params(2).Value = "odometer_reading"
            params(3) = New SqlParameter("@chrOdometerValue", SqlDbType.Char, 30)
            ' The odometer reading is passed as text into a 30-character parameter, the same as
            ' the billing date.
            params(3).Value = intOdometerReading

            If ExecuteNonQuery(strSql, CommandType.StoredProcedure, params, strErrMsg, 0) = False Then Throw New Exception(strErrMsg)

            Return True
        Catch Ex As Exception
            strErrMsg = Ex.Message
            WriteLog("ClsConfiguration: Error Message:" & Ex.Message & "Error Description :" & Ex.StackTrace & " Line No: " & FindLineNumber(Ex))
            Return False
        End Try
    End Function
    Public Function UpdateBeginEndDayFlags(ByVal strErrMsg As String) As Boolean
        Dim strSql As String = "UpdateBeginEndDayFlags"
        Dim params(0) As SqlParameter

        Try
            params(0) = New SqlParameter("@chrType", SqlDbType.Char, 10)
            ' The type is always "Begin" here, so this method only ever sends the Begin variant of
            ' the flag update.
            params(0).Value = "Begin"

            If ExecuteNonQuery(strSql, CommandType.StoredProcedure, params, strErrMsg, 0) = False Then Throw New Exception(strErrMsg)

            Return True
        Catch Ex As Exception
            strErrMsg = Ex.Message
            WriteLog("ClsConfiguration: Error Message:" & Ex.Message & "Error Description :" & Ex.StackTrace & " Line No: " & FindLineNumber(Ex))
            Return False
        End Try
    End Function
    Public Function GetProductPrices(ByVal strDriverID As String, ByRef dsProductPrices As DataSet, ByRef strErrMsg As String) As Boolean
        Try
            Dim strSql As String = ""
            Dim params(0) As SqlParameter

            params(0) = New SqlParameter("@chrLocNo", SqlDbType.Char, 3)
            ' The driver ID is what gets passed as the procedure's location-number parameter.
            params(0).Value = strDriverID

            strSql = "GetProductPrices"
            ' The last argument names the table the results are loaded into, so callers read them
            ' from the "ProductPrices" table of dsProductPrices.
            If GetDataSet(strSql, CommandType.StoredProcedure, params, dsProductPrices, strErrMsg, "ProductPrices") = False Then Throw New Exception(strErrMsg)

            Return True
        Catch ex As Exception
            ' strErrMsg is ByRef here, so the caller receives this message along with the False
            ' result.
            strErrMsg = ex.Message
            WriteLog("ClsConfiguration: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function
#End Region

End Class
