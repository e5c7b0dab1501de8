' Wraps SQL Server access for callers that pass SQL text or a procedure name plus an optional
' SqlParameter array and receive results through ByRef arguments. Each query method opens its own
' connection, sets a command timeout, runs the command, and then closes and disposes the
' connection. Errors are not thrown to the caller: each method returns False (or an empty string),
' puts the message in strErrMsg, and appends an entry to a daily log file. The connection string
' is read once, in the constructor, from a file.
Imports System.IO
Imports System.Data.SqlClient

Public Class clsDAL
    '*************************************************************************
    '* Name:     clsDAL
    '* Purpose:  This is a data access layer class used to wrap the standard
    '*           database functionality. This class provides a convenient framework
    '*           for simply connection to and selecting/filtering on records from
    '*           a db table.
    '*******************************************************************************
    Public Shared fileStream As FileStream
    Public Shared streamWriter As StreamWriter
    ''' <summary>
    ''' Set only by the constructor. Every query method throws when it is empty, before it creates
    ''' any connection.
    ''' </summary>
    Private strConnectionString As String
    Public Sub New()
        ' The setting is appended directly to the Program Files folder path, so it must begin with
        ' a path separator. The whole text of that file becomes the connection string. If the file
        ' is missing, the exception escapes the constructor, because nothing here catches it.
        strConnectionString = File.ReadAllText(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles) & My.Settings("ETConnectionString"))
    End Sub
''' <summary>
    ''' Returns the "hostname.dbname" as one string from the section DATA SOURCE of the
    ''' Parameters config file.
    ''' </summary>
    ''' <param name="strErrMsg"></param>
    ''' <returns>Returns empth string when error occurs</returns>
    ''' <remarks></remarks>
    Public Function DataSource(ByRef strErrMsg As String) As String
        Dim blnReturn As Boolean = False
        Dim strReturn As String


        ' Builds "host.database" from the Data Source and Initial Catalog keys. On failure it
        ' returns "" and sets strErrMsg.
        Try

            Dim arrConnectionStr() As String
            Dim strSeparatorChar As Char
            Dim strPart As String

            Dim strDBName As String
            Dim strHostName As String

            '--------------Check connection string-------------
            If strConnectionString = "" Then
                Throw New Exception("The database connection string as not been set.")
            End If
            '--------------Parse out dbname and hostname------

            strHostName = ""
            strDBName = ""
            strSeparatorChar = ";"
            ' The whole string is uppercased before it is split on ";". This makes key matching
            ' case-insensitive, and each value is lowercased again afterwards. Other key
            ' spellings, such as Server or Database, are not recognized.
            arrConnectionStr = strConnectionString.ToString.ToUpper.Split(strSeparatorChar)
            For Each strPart In arrConnectionStr
                If strPart.Trim.StartsWith("DATA SOURCE") Then
                    ' Removes the key name and every "=" in the part. For example, " Data Source =
                    ' SQL01" becomes "sql01", and "Initial Catalog=Sales" becomes "sales", which
                    ' gives "sql01.sales". A value that itself contains "=" loses those
                    ' characters.
                    strHostName = strPart.Replace("DATA SOURCE", "")
                    strHostName = strHostName.Replace("=", "").Trim.ToLower
                End If
                If strPart.Trim.StartsWith("INITIAL CATALOG") Then
                    strDBName = strPart.Replace("INITIAL CATALOG", "")
                    strDBName = strDBName.Replace("=", "").Trim.ToLower
                End If
            Next
            'Return value
            blnReturn = True
            ' If neither key is found, both parts stay empty and the result is ".".
            strReturn = strHostName & "." & strDBName

        Catch ex As Exception
            strErrMsg = ex.Message
            ' The log text carries the same prefix in every method of this class. FindLineNumber
            ' adds the line number when symbols are available.
            WriteLog("ClsBeginDayProcedure: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            strReturn = ""
        Finally
            
        End Try

        Return strReturn

    End Function
    

    '*************************************************************************
    ' Name:     GetDataSet()
    ' Purpose:  This function retrieves a DataSet based on the provided
    '           SQL statement. In addition to the SQL, the function requires
    '           you to provide an optional array of sql parameters.
    '           If a (string) error message was provided, the function will
    '           store the SQL error information there.
    '*************************************************************************
    Public Function GetDataSet(ByVal strSQL As String, _
            ByVal strCommandType As CommandType, _
            ByRef arrSQLParam() As SqlParameter, _
            ByRef objDS As DataSet, _
            ByRef strErrMsg As String, _
            Optional ByVal strTableName As String = "Table" _
            ) As Boolean
        Dim blnReturn As Boolean = False
        Try

            If strConnectionString = "" Then
                Throw New Exception("The database connection string as not been set.")
            End If
            ' The outer Try only catches the empty-connection-string exception and failures while
            ' creating these objects. The inner Try covers the query, so its Finally can reach
            ' conn.
            Dim conn As New SqlConnection(strConnectionString)
            Dim cmd As New SqlCommand(strSQL, conn)
            Dim adapter As New SqlDataAdapter
            Dim param As SqlParameter
            Dim intCommandTimeout As Integer = 0

            Try
               
                cmd.CommandType = strCommandType
                ' A CommandTimeout of 0 lets the query wait without limit. The other query methods
                ' use at least 300 seconds instead.
                cmd.CommandTimeout = intCommandTimeout
                adapter.SelectCommand = cmd

                ' Any existing parameters are cleared, then each SqlParameter in the array is
                ' attached to this command. ADO.NET rejects a parameter object that still belongs
                ' to another command's collection.
                If Not arrSQLParam Is Nothing Then
                    cmd.Parameters.Clear()
                    For Each param In arrSQLParam
                        cmd.Parameters.Add(param)
                    Next
                End If

              
                If IsNothing(objDS) Then objDS = New DataSet
                ' Tables.Add throws if objDS already has a table with this name. A second call
                ' into the same DataSet with the same name therefore returns False.
                ' GetLapTopDataSet and GetDataSet_OverwriteExistingTable handle that case.
                objDS.Tables.Add(strTableName)
                ' Fill opens the closed connection itself and closes it again when it finishes. No
                ' explicit Open is needed here.
                adapter.Fill(objDS, strTableName)

                'Return success indication value.
                blnReturn = True

            Catch ex As Exception

                strErrMsg = "clsDAL.GetDataSet: " & ex.Message
                WriteLog("ClsBeginDayProcedure: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
                'Return success indication value.
                blnReturn = False

            Finally

                ' Runs on success and on failure, so the connection is released even when Fill
                ' throws.
                If Not conn.State = ConnectionState.Closed Then conn.Close()
                If Not IsNothing(adapter) Then adapter.Dispose()
                If Not IsNothing(conn) Then conn.Dispose()

            End Try

        Catch ex As Exception

            ' Uses the same message and log format as the inner handler.
            strErrMsg = "clsDAL.GetDataSet: " & ex.Message
            WriteLog("ClsBeginDayProcedure: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            'Return success indication value.
            blnReturn = False

        End Try

        Return blnReturn
    End Function
    ''' <summary>
    ''' Same as GetDataSet, with two differences: any table of the same name is dropped before the
    ''' new one is added, and the command timeout is at least 300 seconds.
    ''' </summary>
    Public Function GetLapTopDataSet(ByVal strSQL As String, _
           ByVal strCommandType As CommandType, _
           ByRef arrSQLParam() As SqlParameter, _
           ByRef objDS As DataSet, _
           ByRef strErrMsg As String, _
           Optional ByVal strTableName As String = "Table" _
           ) As Boolean
        Dim blnReturn As Boolean = False
        Try

            If strConnectionString = "" Then
                Throw New Exception("The database connection string as not been set.")
            End If
            Dim conn As New SqlConnection(strConnectionString)
            Dim cmd As New SqlCommand(strSQL, conn)
            Dim adapter As New SqlDataAdapter
            Dim param As SqlParameter
            Dim intCommandTimeout As Integer = 0

            Try
                If Not IsNothing(objDS) Then
                    ' Removing the old table lets the following Tables.Add succeed. The result is
                    ' a fresh table, so columns from an earlier query do not carry over.
                    If objDS.Tables.Contains(strTableName) Then objDS.Tables.Remove(strTableName)
                End If
                ' Takes the larger of 300 and the connection's Connect Timeout. The default of 15
                ' gives 300, and "Connect Timeout=600" gives 600.
                If conn.ConnectionTimeout < 300 Then
                    intCommandTimeout = 300
                Else
                    intCommandTimeout = conn.ConnectionTimeout
                End If

                cmd.CommandType = strCommandType
                cmd.CommandTimeout = intCommandTimeout
                adapter.SelectCommand = cmd

                If Not arrSQLParam Is Nothing Then
                    cmd.Parameters.Clear()
                    For Each param In arrSQLParam
                        cmd.Parameters.Add(param)
                    Next
                End If


                If IsNothing(objDS) Then objDS = New DataSet
                objDS.Tables.Add(strTableName)
                adapter.Fill(objDS, strTableName)

                'Return success indication value.
                blnReturn = True

            Catch ex As Exception

                strErrMsg = "clsDAL.GetDataSet: " & ex.Message
                WriteLog("ClsBeginDayProcedure: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
                'Return success indication value.
                blnReturn = False

            Finally

                If Not conn.State = ConnectionState.Closed Then conn.Close()
                If Not IsNothing(adapter) Then adapter.Dispose()
                If Not IsNothing(conn) Then conn.Dispose()

            End Try

        Catch ex As Exception

            strErrMsg = "clsDAL.GetDataSet: " & ex.Message
            WriteLog("ClsBeginDayProcedure: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            'Return success indication value.
            blnReturn = False

        End Try

        Return blnReturn
    End Function

    ''' <summary>
    ''' Keeps an existing table object instead of replacing it, so references already held to
    ''' objDS.Tables(strTableName) see the new rows.
    ''' </summary>
    Public Function GetDataSet_OverwriteExistingTable(ByVal strSQL As String, _
        ByVal strCommandType As CommandType, _
        ByRef arrSQLParam() As SqlParameter, _
        ByRef objDS As DataSet, _
        ByRef strErrMsg As String, _
        Optional ByVal strTableName As String = "Table" _
        ) As Boolean
        Dim blnReturn As Boolean = False
        Try

            If strConnectionString = "" Then
                Throw New Exception("The database connection string as not been set.")
            End If
            Dim conn As New SqlConnection(strConnectionString)
            Dim cmd As New SqlCommand(strSQL, conn)
            Dim adapter As New SqlDataAdapter
            Dim param As SqlParameter
            Dim intCommandTimeout As Integer = 0

            Try
                ' The timeout uses the same rule as GetLapTopDataSet: at least 300 seconds, or
                ' more if Connect Timeout is larger.
                If conn.ConnectionTimeout < 300 Then
                    intCommandTimeout = 300
                Else
                    intCommandTimeout = conn.ConnectionTimeout
                End If

                cmd.CommandType = strCommandType
                cmd.CommandTimeout = intCommandTimeout
                adapter.SelectCommand = cmd

                If Not arrSQLParam Is Nothing Then
                    cmd.Parameters.Clear()
                    For Each param In arrSQLParam
                        cmd.Parameters.Add(param)
                    Next
                End If


                ' A Nothing DataSet is created here and handed back through the ByRef argument.
                If IsNothing(objDS) Then objDS = New DataSet
                If objDS.Tables.Contains(strTableName) = False Then
                    objDS.Tables.Add(strTableName)
                Else
                    objDS.Tables(strTableName).Clear()
                End If
                ' When the table already exists, its rows are cleared first, so after Fill it holds
                ' only the fetched rows.
                adapter.Fill(objDS, strTableName)


                'Return success indication value.
                blnReturn = True

            Catch ex As Exception

                strErrMsg = "clsDAL.GetDataSet: " & ex.Message
                WriteLog("ClsBeginDayProcedure: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
                'Return success indication value.
                blnReturn = False

            Finally

                If Not conn.State = ConnectionState.Closed Then conn.Close()
                If Not IsNothing(adapter) Then adapter.Dispose()
                If Not IsNothing(conn) Then conn.Dispose()

            End Try

        Catch ex As Exception

            strErrMsg = "clsDAL.GetDataSet: " & ex.Message
            WriteLog("ClsBeginDayProcedure: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            'Return success indication value.
            blnReturn = False

        End Try

        Return blnReturn
    End Function
    '*************************************************************************
    ' Name:     ExecuteScalar()
    ' Purpose:  This function retrieves a first value from a dataset.
    '           SQL statement. In addition to the SQL, the function requires
    '           you to provide an optional array of sql parameters.
    '           If a (string) error message was provided, the function will
    '           store the SQL error information there.
    '*************************************************************************
    Public Function ExecuteScalar(ByVal strSQL As String, _
            ByVal strCommandType As CommandType, _
            ByRef arrSQLParam() As SqlParameter, _
            ByRef strValue As String, _
            ByRef strErrMsg As String _
            ) As Boolean
        Dim blnReturn As Boolean = False
        Try

            If strConnectionString = "" Then
                Throw New Exception("The database connection string as not been set.")
            End If
            ' Returns the first column of the first row as text through strValue. The Boolean
            ' result tells success only, not whether a row existed.
            Dim conn As New SqlConnection(strConnectionString)
            Dim cmd As New SqlCommand(strSQL, conn)
            Dim objValue As Object
            Dim param As SqlParameter
            Dim intCommandTimeout As Integer = 0

            objValue = Nothing


            Try
                If conn.ConnectionTimeout < 300 Then
                    intCommandTimeout = 300
                Else
                    intCommandTimeout = conn.ConnectionTimeout
                End If
                cmd.CommandTimeout = intCommandTimeout
                cmd.CommandType = strCommandType

                If Not arrSQLParam Is Nothing Then
                    cmd.Parameters.Clear()
                    For Each param In arrSQLParam
                        cmd.Parameters.Add(param)
                    Next
                End If

                ' Unlike Fill, ExecuteScalar needs an open connection.
                conn.Open()
                objValue = cmd.ExecuteScalar()
                ' ExecuteScalar gives Nothing when no row comes back. A database NULL arrives as
                ' DBNull, whose ToString is also "". So an empty strValue covers no row, NULL and
                ' an empty string alike.
                If IsNothing(objValue) = True Then
                    strValue = ""
                Else
                    strValue = objValue.ToString
                End If
              
                'Return success indication value.
                blnReturn = True
            Catch ex As Exception

                strErrMsg = "clsDAL.ExecuteScalar: " & ex.Message
                WriteLog("ClsBeginDayProcedure: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
                'Return success indication value.
                blnReturn = False

            Finally

                If Not conn.State = ConnectionState.Closed Then conn.Close()
                ' The command is disposed here, while the Fill-based methods dispose the adapter
                ' instead.
                If Not IsNothing(cmd) Then cmd.Dispose()
                If Not IsNothing(conn) Then conn.Dispose()

            End Try
        Catch ex As Exception

            strErrMsg = "clsDAL.ExecuteScalar: " & ex.Message
            WriteLog("ClsBeginDayProcedure: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            'Return success indication value.
            blnReturn = False

        End Try
        Return blnReturn
    End Function

    '*************************************************************************
    ' Name:     ExecuteNonQuery()
    ' Purpose:  This method executes queries, such as UPDATE, DELETE, etc. that
    '           return a row count but do not return actual records. Useful
    '           for delete, insert, update queries, etc..
    '*************************************************************************
    Public Function ExecuteNonQuery(ByVal strSQL As String, _
                ByVal strCommandType As CommandType, _
                ByRef arrSQLParam() As SqlParameter, _
                ByRef strErrMsg As String, _
                Optional ByRef lngRowsAffected As Long = 0 _
            ) As Boolean
        Dim blnReturn As Boolean = False
        Try

            If strConnectionString = "" Then
                Throw New Exception("The database connection string as not been set.")
            End If
            ' The connection and command setup matches ExecuteScalar. Only the execution call and
            ' the output argument differ.
            Dim conn As New SqlConnection(strConnectionString)
            Dim cmd As New SqlCommand(strSQL, conn)
            Dim param As SqlParameter
            Dim intCommandTimeout As Integer = 0
            Try

                If conn.ConnectionTimeout < 300 Then
                    intCommandTimeout = 300
                Else
                    intCommandTimeout = conn.ConnectionTimeout
                End If
                cmd.CommandTimeout = intCommandTimeout
                cmd.CommandType = strCommandType

                If Not arrSQLParam Is Nothing Then
                    cmd.Parameters.Clear()
                    For Each param In arrSQLParam
                        cmd.Parameters.Add(param)
                    Next
                End If

                conn.Open()
                ' The count is what SQL Server reports for INSERT, UPDATE and DELETE. For other
                ' statements ExecuteNonQuery returns -1, and SET NOCOUNT ON in a procedure also
                ' suppresses the count. On failure lngRowsAffected keeps its prior value.
                lngRowsAffected = cmd.ExecuteNonQuery()

                'Return success indication message.
                blnReturn = True
            Catch ex As Exception

                strErrMsg = "clsDAL.ExecuteNonQuery: " & ex.Message
                WriteLog("ClsBeginDayProcedure: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
                'Return success indication message.
                blnReturn = False

            Finally

                If Not conn.State = ConnectionState.Closed Then conn.Close()
                If Not IsNothing(cmd) Then cmd.Dispose()
                If Not IsNothing(conn) Then conn.Dispose()

            End Try

        Catch ex As Exception

            strErrMsg = "clsDAL.ExecuteNonQuery: " & ex.Message
            WriteLog("ClsBeginDayProcedure: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            'Return success indication message.
            blnReturn = False

        End Try
        Return blnReturn
    End Function
    ''' <summary>
    ''' Opens the log file for the current day under an ETLogs folder beside the executable,
    ''' creating the folder when needed. It assigns the shared fields, so CloseFile must follow
    ''' before another OpenFile.
    ''' </summary>
    Public Sub OpenFile()
        Dim path As String
        If Not Directory.Exists(My.Application.Info.DirectoryPath & "\ETLogs") Then

            Directory.CreateDirectory(My.Application.Info.DirectoryPath & "\ETLogs")

        End If

        ' The file name comes from the short date in the current culture, with "/" replaced by
        ' "_". For example, 3/7/2024 gives ETLogs-3_7_2024.log. Date formats that use other
        ' separators keep them in the name.
        path = My.Application.Info.DirectoryPath & "\ETLogs\ETLogs-" & Replace(Now.ToShortDateString.Trim, "/", "_") & ".log"
        ' Appends when the day's file exists, so entries from several runs on one day accumulate
        ' in a single file.
        If File.Exists(path) = True Then
            fileStream = New FileStream(path, FileMode.Append, FileAccess.Write)
        Else
            fileStream = New FileStream(path, FileMode.Create, FileAccess.Write)
        End If
        streamWriter = New StreamWriter(fileStream)
    End Sub


    ''' <summary>
    ''' Each call opens, writes and closes the file. Every entry is therefore flushed at once, at
    ''' the cost of reopening the file for every message. Each entry is the timestamp, the text, and
    ''' a dashed separator line.
    ''' </summary>
    Public Sub WriteLog(ByVal strComments As String)
        OpenFile()
        streamWriter.WriteLine(DateTime.Now & "  " & strComments)
        streamWriter.WriteLine("-------------------------------------------------------------------------------------------------------------------------")
        CloseFile()
    End Sub


    ''' <summary>
    ''' Closing the writer also flushes the entry just written.
    ''' </summary>
    Public Sub CloseFile()
        streamWriter.Close()
        fileStream.Close()
    End Sub

    ''' <summary>
    ''' Returns the line number as text, or a fixed message when the stack trace cannot be read.
    ''' </summary>
    Public Function FindLineNumber(ByVal ex1 As Exception) As String
        Try
            Dim trace As New System.Diagnostics.StackTrace(ex1, True)
            ' The last frame of an exception's stack trace is the method that caught it. That
            ' frame is usually the clsDAL method that logged the error, not the method where the
            ' exception was thrown. Without debug symbols GetFileLineNumber returns 0, so "0"
            ' comes back. An empty trace makes GetFrame return Nothing, and the resulting
            ' exception leads to the fallback text.
            Dim frame As System.Diagnostics.StackFrame = trace.GetFrame(trace.FrameCount - 1)
            Dim LineNum As Int32 = frame.GetFileLineNumber()
            FindLineNumber = Convert.ToString(LineNum)
        Catch ex As Exception
            FindLineNumber = "Line Number not found."
        End Try
    End Function

End Class
