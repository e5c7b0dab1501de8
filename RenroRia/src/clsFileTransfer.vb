' Wraps the stored procedures and a few fixed SQL statements behind a send/receive data transfer.
' Each method builds its own SqlParameter array, calls one of the database helpers inherited from
' clsDAL, and reports back through a Boolean return value. Data and counts go back through ByRef
' arguments, and error text goes back through strErrMsg. Every method turns a helper failure into
' an exception, so that failures and unexpected errors leave through one Catch that logs and
' returns False. The methods share no state apart from the dispose flag, so they can be called in
' any order on one instance.
Imports Microsoft.VisualBasic
Imports System
Imports System.Data
Imports System.Data.SqlClient
''' <summary>
''' Holds no connection or data field of its own. Every database call goes through
''' Me.ExecuteNonQuery, GetDataSet or GetDataSet_OverwriteExistingTable from the base class.
''' </summary>
Public Class clsFileTransfer
    Inherits clsDAL
    Implements IDisposable

    '''' <summary>
    '''' This method gets the sendreceive data 
    '''' </summary>
    '''' <param name="strSendReceiveType"></param>
    '''' <param name="strHostType"></param>
    '''' <param name="dsSendReceive"></param>
    '''' <param name="strErrMsg"></param>
    '''' <returns></returns>
    '''' <remarks></remarks>
    Public Function GetSendReceiveData(ByVal strSendReceiveType As String, _
                                       ByVal strHostType As String, _
                                       ByRef dsSendReceive As DataSet, _
                                       ByRef strErrMsg As String) As Boolean
        ' Fills the caller's DataSet with a table named tblSendReceive. If dsSendReceive is
        ' Nothing, the Contains check raises a NullReferenceException, which the Catch turns into
        ' a False return with the message in strErrMsg.
        Try
            ' Drops any tblSendReceive left from an earlier call before refilling it. The Contains
            ' guard is needed because DataTableCollection.Remove by name throws an
            ' ArgumentException when no table of that name exists.
            If dsSendReceive.Tables.Contains("tblSendReceive") Then
                dsSendReceive.Tables.Remove("tblSendReceive")
            End If
            Dim strProc As String = ""
            strProc = "GetSendReceiveData"

            ' An upper bound of 1 gives two elements, indexes 0 and 1. The parameters are matched
            ' to the procedure by name, not by position.
            Dim sqlParam(1) As SqlParameter
            sqlParam(0) = New SqlParameter("@chrSendReceiveType", SqlDbType.Char, 10)
            sqlParam(0).Value = strSendReceiveType
            sqlParam(1) = New SqlParameter("@chrHostType", SqlDbType.Char, 10)
            sqlParam(1).Value = strHostType

            ' The helper reports failure by returning False and filling strErrMsg. Throwing here
            ' sends that case through the same Catch as unexpected exceptions, so it is logged
            ' once and the text survives as ex.Message.
            If Me.GetDataSet_OverwriteExistingTable(strProc, CommandType.StoredProcedure, sqlParam, dsSendReceive, strErrMsg, "tblSendReceive") = False Then
                Throw New Exception(strErrMsg)
            End If
            Return True

        Catch ex As Exception
            ' On failure, strErrMsg ends up holding the exception message and the caller sees
            ' False. On a helper failure this is the same text the helper wrote, passed back
            ' through the Exception.
            strErrMsg = ex.Message
            ' Records the message, the full stack trace and whatever FindLineNumber returns for
            ' the exception, so failures can be traced after the fact.
            WriteLog("ClsFileTransfer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False

        End Try
    End Function

    '''' <summary>
    '''' This method gets the number of records from each table to decide whether the file has to be split
    '''' </summary>
    '''' <param name="strtablename"></param>
    '''' <param name="intrecordcount"></param>
    '''' <param name="strErrMsg"></param>
    '''' <returns></returns>
    '''' <remarks></remarks>
    Public Function GetSendReceiveCount(ByVal strtablename As String, ByRef intrecordcount As Integer, ByRef strErrMsg As String) As Boolean
        ' The count comes back through an output parameter, not a result set. intrecordcount is
        ' assigned only after a successful call; on any failure it keeps whatever value the caller
        ' passed in.
        Try

            Dim strProc As String = ""
            strProc = "GetSendReceiveCount"

            Dim sqlParam(1) As SqlParameter

            ' The table name goes as fixed-length char of 30. Which table is counted and how is
            ' decided entirely by the GetSendReceiveCount procedure.
            sqlParam(0) = New SqlParameter("@chrTableName", SqlDbType.Char, 30)
            sqlParam(0).Value = strtablename
            sqlParam(1) = New SqlParameter("@intRecordCount", SqlDbType.Int)
            ' Marked as an output, so SqlClient reads the value back into sqlParam(1) after the
            ' procedure runs. The initial Nothing only means no input value is supplied.
            sqlParam(1).Direction = ParameterDirection.Output
            sqlParam(1).Value = Nothing

            If Me.ExecuteNonQuery(strProc, CommandType.StoredProcedure, sqlParam, strErrMsg) = False Then
                Throw New Exception(strErrMsg)
            End If
            ' Read only after ExecuteNonQuery has returned True. The Object is converted
            ' implicitly to Integer; if the procedure returns DBNull, the conversion throws, the
            ' Catch runs, the method returns False and intrecordcount stays unchanged.
            intrecordcount = sqlParam(1).Value
            Return True

        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsFileTransfer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False

        End Try
    End Function

    '''' <summary>
    '''' Insert/Update the records into the corresponding table in the live database
    '''' </summary>
    '''' <param name="strSrcTablename"></param>
    '''' <param name="strDestTablename"></param>
    '''' <param name="strErrMsg"></param>
    '''' <returns></returns>
    '''' <remarks></remarks>
    Public Function UpdateMasterTables(ByVal strSrcTablename As String, _
                                        ByVal strDestTablename As String, _
                                        ByRef strErrMsg As String) As Boolean
        ' Passes only the two table names; which rows are inserted or updated is up to the
        ' UpdateMasterTables procedure. No rows or counts come back, only the success flag.
        Try
            Dim strProc As String = ""
            strProc = "UpdateMasterTables"

            Dim sqlParam(1) As SqlParameter

            ' Source and destination names are sent as char of 30, as in the other table-name
            ' parameters of this class.
            sqlParam(0) = New SqlParameter("@chrSrcTableName", SqlDbType.Char, 30)
            sqlParam(0).Value = strSrcTablename
            sqlParam(1) = New SqlParameter("@chrDestTableName", SqlDbType.Char, 30)
            sqlParam(1).Value = strDestTablename

            If Me.ExecuteNonQuery(strProc, CommandType.StoredProcedure, sqlParam, strErrMsg) = False Then
                Throw New Exception(strErrMsg)
            End If

            Return True

        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsFileTransfer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False

        End Try
    End Function

    '''' <summary>
    '''' Cane be used if future enhancements
    '''' This method executes the stored procedure updatecustomerincludeexclude which updates Data into temptable by
    '''' using customer number lessthan and customer number greater than from tblCustomer
    '''' </summary>
    '''' <param name="strStateInEx"> Two or more State codes separated by characters 'OR'</param>
    '''' <param name="strStateInExOnly">Either 'NO' or 'ONLY'</param>
    '''' <param name="steCustNumLimit"></param>
    '''' <param name="strGreaterlesslimit">Greater than 'G' or Less than 'L'</param>
    '''' <param name="strErrMsg"></param>
    '''' <returns></returns>
    '''' <remarks></remarks>
    Public Function UpdateCustomerIncludeExclude(ByVal strStateInEx As String, _
                                                 ByVal strStateInExOnly As String, _
                                                 ByVal steCustNumLimit As String, _
                                                 ByVal strGreaterlesslimit As String, _
                                                 ByRef strErrMsg As String) As Boolean
        Dim strProc As String = ""
        Try
            strProc = "UpdateCustomerIncludeExclude"

            ' An upper bound of 3 gives four parameters, indexes 0 to 3.
            Dim sqlParam(3) As SqlParameter
            ' Unlike the other three parameters, this one is declared without a size, so no length
            ' is fixed here. That leaves room for the longer list of state codes described in the
            ' summary.
            sqlParam(0) = New SqlParameter("@chrStateInEx", SqlDbType.Char)
            sqlParam(0).Value = strStateInEx
            sqlParam(1) = New SqlParameter("@chrStateInExOnly", SqlDbType.Char, 4)
            sqlParam(1).Value = strStateInExOnly
            ' The customer number limit is sent as char of 15, a string rather than a number.
            ' Whether the comparison treats it as text or as a number is left to the procedure.
            sqlParam(2) = New SqlParameter("@chrCustNumLimit", SqlDbType.Char, 15)
            sqlParam(2).Value = steCustNumLimit
            sqlParam(3) = New SqlParameter("@chrGreaterLessLimit", SqlDbType.Char, 1)
            sqlParam(3).Value = strGreaterlesslimit

            ' A failure here leaves no partial result for the caller. The only output is the
            ' Boolean and, on failure, strErrMsg.
            If Me.ExecuteNonQuery(strProc, CommandType.StoredProcedure, sqlParam, strErrMsg) = False Then
                Throw New Exception(strErrMsg)
            End If

            Return True

        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsFileTransfer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False

        End Try
    End Function

    '''' <summary>
    '''' This method executes the stored procedure CheckPrimaryTables which gets the record count of the tables
    '''' Customer,SalesTax,Terms,Items,Locations,FuelTaxes,
    '''' </summary>
    '''' <param name="intCustomerCount"></param>
    '''' <param name="intSalesTaxCount"></param>
    '''' <param name="intTermsCount"></param>
    '''' <param name="intItemsCount"></param>
    '''' <param name="intLocationsCount"></param>
    '''' <param name="intFuelTaxesCount"></param>
    '''' <param name="strErrMsg"></param>
    '''' <returns></returns>
    '''' <remarks></remarks>
    Public Function CheckPrimaryTables(ByRef intCustomerCount As Integer, _
                                       ByRef intSalesTaxCount As Integer, _
                                       ByRef intTermsCount As Integer, _
                                       ByRef intItemsCount As Integer, _
                                       ByRef intLocationsCount As Integer, _
                                       ByRef intFuelTaxesCount As Integer, _
                                       ByRef strErrMsg As String) As Boolean
        ' All six counts come back as output parameters from one procedure call. None of the ByRef
        ' counts is touched if the call fails, so on False they keep the caller's values.
        Dim strProc As String = ""
        Try
            strProc = "CheckPrimaryTables"

            ' An upper bound of 5 gives six output parameters. The index order 0 to 5 must match
            ' the order used in the reads after the call.
            Dim sqlParam(5) As SqlParameter
            sqlParam(0) = New SqlParameter("@intCustomerCount", SqlDbType.Int)
            sqlParam(0).Direction = ParameterDirection.Output
            sqlParam(0).Value = Nothing
            sqlParam(1) = New SqlParameter("@intSalesTaxCount", SqlDbType.Int)
            sqlParam(1).Direction = ParameterDirection.Output
            sqlParam(1).Value = Nothing
            sqlParam(2) = New SqlParameter("@intTermsCount", SqlDbType.Int)
            sqlParam(2).Direction = ParameterDirection.Output
            sqlParam(2).Value = Nothing
            sqlParam(3) = New SqlParameter("@intItemsCount", SqlDbType.Int)
            sqlParam(3).Direction = ParameterDirection.Output
            sqlParam(3).Value = Nothing
            sqlParam(4) = New SqlParameter("@intLocationsCount", SqlDbType.Int)
            sqlParam(4).Direction = ParameterDirection.Output
            sqlParam(4).Value = Nothing
            sqlParam(5) = New SqlParameter("@intFuelTaxesCount", SqlDbType.Int)
            sqlParam(5).Direction = ParameterDirection.Output
            sqlParam(5).Value = Nothing

            ' This check comes before any output value is read, because the outputs are only
            ' filled when the procedure has actually run.
            If Me.ExecuteNonQuery(strProc, CommandType.StoredProcedure, sqlParam, strErrMsg) = False Then
                Throw New Exception(strErrMsg)
            End If

            ' An output the procedure never sets comes back as DBNull. Each count is therefore
            ' checked and mapped to 0 rather than converted directly. For example, an unset
            ' @intTermsCount gives intTermsCount = 0, while a returned 12 gives 12.
            If Not IsDBNull(sqlParam(0).Value) Then
                intCustomerCount = sqlParam(0).Value
            Else
                intCustomerCount = 0
            End If

            ' The same DBNull-to-0 mapping as above, applied to the sales tax count.
            If Not IsDBNull(sqlParam(1).Value) Then
                intSalesTaxCount = sqlParam(1).Value
            Else
                intSalesTaxCount = 0
            End If

            If Not IsDBNull(sqlParam(2).Value) Then
                intTermsCount = sqlParam(2).Value
            Else
                intTermsCount = 0
            End If

            ' The same mapping for the items count. A caller cannot tell a DBNull output from a
            ' real count of 0.
            If Not IsDBNull(sqlParam(3).Value) Then
                intItemsCount = sqlParam(3).Value
            Else
                intItemsCount = 0
            End If

            If Not IsDBNull(sqlParam(4).Value) Then
                intLocationsCount = sqlParam(4).Value
            Else
                intLocationsCount = 0
            End If

            ' The same mapping for the fuel tax count, the last of the six outputs.
            If Not IsDBNull(sqlParam(5).Value) Then
                intFuelTaxesCount = sqlParam(5).Value
            Else
                intFuelTaxesCount = 0
            End If

            Return True

        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsFileTransfer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False

        End Try
    End Function

    '''' <summary>
    '''' The stored procedure UpdateMasterTablesTab update the records in tab version and throw errors for the locaions
    '''' and customers which already exist
    '''' </summary>
    '''' <param name="strSrcTablename"></param>
    '''' <param name="strDestTablename"></param>
    '''' <param name="blnStatuscodefound"></param>
    '''' <param name="blnbookingTaxableFound"></param>
    '''' <param name="blnlastpaymentfound"></param>
    '''' <param name="blnlocationaddFound"></param>
    '''' <param name="blnsalestaxCodefound"></param>
    '''' <param name="strErrMsg"></param>
    '''' <returns></returns>
    '''' <remarks></remarks>
    Public Function UpdateMasterTablesTab(ByVal strSrcTablename As String, _
                                    ByVal strDestTablename As String, _
                                    ByVal blnStatuscodefound As Boolean, _
                                    ByVal blnbookingTaxableFound As Boolean, _
                                    ByVal blnlastpaymentfound As Boolean, _
                                    ByVal blnlocationaddFound As Boolean, _
                                    ByVal blnsalestaxCodefound As Boolean, _
                                    ByRef strErrMsg As String) As Boolean

        ' Sends two table names and five Boolean flags. What each flag changes is decided by the
        ' UpdateMasterTablesTab procedure. Any error the procedure raises reaches the caller as
        ' strErrMsg and a False return.
        Dim strProc As String = ""
        Try
            strProc = "UpdateMasterTablesTab"

            ' An upper bound of 6 gives seven parameters: two names followed by five bit flags.
            Dim sqlParam(6) As SqlParameter

            sqlParam(0) = New SqlParameter("@chrSrcTableName", SqlDbType.Char, 30)
            sqlParam(0).Value = strSrcTablename
            sqlParam(1) = New SqlParameter("@chrDestTableName", SqlDbType.Char, 30)
            sqlParam(1).Value = strDestTablename
            ' Boolean values are sent as SQL bit, so True becomes 1 and False becomes 0. The flags
            ' are passed through unchanged, in the same order as the method's arguments.
            sqlParam(2) = New SqlParameter("@bitStatusCodeFound", SqlDbType.Bit)
            sqlParam(2).Value = blnStatuscodefound
            sqlParam(3) = New SqlParameter("@bitBookingTaxableFound", SqlDbType.Bit)
            sqlParam(3).Value = blnbookingTaxableFound
            sqlParam(4) = New SqlParameter("@bitLastPaymentFound", SqlDbType.Bit)
            sqlParam(4).Value = blnlastpaymentfound
            sqlParam(5) = New SqlParameter("@bitLocationAddressFound", SqlDbType.Bit)
            sqlParam(5).Value = blnlocationaddFound
            sqlParam(6) = New SqlParameter("@bitSalesTaxCodeFound", SqlDbType.Bit)
            sqlParam(6).Value = blnsalestaxCodefound

            If Me.ExecuteNonQuery(strProc, CommandType.StoredProcedure, sqlParam, strErrMsg) = False Then
                Throw New Exception(strErrMsg)
            End If

            Return True

        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsFileTransfer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False

        End Try

    End Function

    '''' <summary>
    '''' This method is used to import data from file to database
    '''' The original table should be deleted as of today
    '''' The records should be inserted according to the number of columns.
    '''' For example if tblItems has 4 columns i e(Register Number, Product Name, Taxable, Non Taxable)the records should be 
    '''' inserted with @intNoOFColumns =4
    '''' </summary>
    '''' <param name="strSrcTablename">Table to name where the records are inserted </param>
    '''' <param name="strDestTablename">Table to view name from where the records are selected </param>
    '''' <param name="destViewName">View name</param>
    '''' <param name="intColumn">No of columns in the table </param>
    '''' <param name="strErrMsg"></param>
    '''' <returns></returns>
    '''' <remarks></remarks>
    Public Function UpdateMasterTablesDatFile(ByVal strSrcTablename As String, _
                                              ByVal strDestTablename As String, _
                                              ByVal destViewName As String, _
                                              ByVal intColumn As Integer, _
                                              ByRef strErrMsg As String) As Boolean
        Dim strProc As String = ""
        Try
            strProc = "UpdateMasterTablesDatFile"

            ' Four parameters: source table, destination table, view name, all as char of 30, then
            ' the column count.
            Dim sqlParam(3) As SqlParameter

            sqlParam(0) = New SqlParameter("@chrSrcTableName", SqlDbType.Char, 30)
            sqlParam(0).Value = strSrcTablename
            sqlParam(1) = New SqlParameter("@chrDestTableName", SqlDbType.Char, 30)
            sqlParam(1).Value = strDestTablename
            sqlParam(2) = New SqlParameter("@chrDestViewName", SqlDbType.Char, 30)
            sqlParam(2).Value = destViewName
            ' The column count is sent as a plain Int with no range check here. Following the
            ' summary's example, a four-column table is passed as 4.
            sqlParam(3) = New SqlParameter("@intNoOFColumns", SqlDbType.Int)
            sqlParam(3).Value = intColumn

            ' Like the other update methods, this one returns only success or failure. It does not
            ' report how many rows the procedure inserted.
            If Me.ExecuteNonQuery(strProc, CommandType.StoredProcedure, sqlParam, strErrMsg) = False Then
                Throw New Exception(strErrMsg)
            End If

            Return True

        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsFileTransfer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False

        End Try
    End Function

    ''' <summary>
    ''' Sends a driver ID and a minor code to the SetConsolodation procedure and reports only
    ''' whether it ran. The procedure name is spelled exactly as the method name, so the two must
    ''' stay in step.
    ''' </summary>
    Public Function SetConsolodation(ByVal strDriverID As String, _
                                     ByVal strMinorCode As String, _
                                     ByRef strErrMsg As String) As Boolean
        Try
            Dim strProc As String = ""
            strProc = "SetConsolodation"

            Dim sqlParam(1) As SqlParameter
            ' Both codes are declared as char of 3. The values are passed as given, with no
            ' checking here.
            sqlParam(0) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            sqlParam(0).Value = strDriverID
            sqlParam(1) = New SqlParameter("@chrMinorCode", SqlDbType.Char, 3)
            sqlParam(1).Value = strMinorCode

            If Me.ExecuteNonQuery(strProc, CommandType.StoredProcedure, sqlParam, strErrMsg) = False Then
                Throw New Exception(strErrMsg)
            End If
            Return True

        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsFileTransfer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Runs the UpdateCustomerChanges procedure with no parameters, passing Nothing instead of a
    ''' parameter array.
    ''' </summary>
    Public Function UpdateCustomerChanges(ByRef strErrMsg As String) As Boolean
        Try
            Dim strProc As String
            strProc = "UpdateCustomerChanges"

            If Me.ExecuteNonQuery(strProc, CommandType.StoredProcedure, Nothing, strErrMsg) = False Then
                ' This throws a fixed message instead of the helper's strErrMsg. The Catch then
                ' overwrites strErrMsg with this text, so both the caller and the log see the
                ' generic wording rather than the helper's detail.
                Throw New Exception("An error has occurred updating the customer changes. Please contact support.")
            End If

            Return True

        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsFileTransfer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False

        End Try
    End Function

    '''' <summary>
    '''' Returns the result data for the given table name
    '''' </summary>
    '''' <param name="strSendReceiveType"></param>
    '''' <param name="strTableName"></param>
    '''' <param name="strHostType"></param>
    '''' <param name="dsSendReceive"></param>
    '''' <param name="strErrMsg"></param>
    '''' <returns></returns>
    Public Function GetSendReceiveResultData(ByVal strSendReceiveType As String, _
                                           ByVal strTableName As String, _
                                           ByVal strHostType As String, _
                                           ByRef dsSendReceive As DataSet, _
                                           ByRef strErrMsg As String) As Boolean
        ' Filters by send/receive type, table name and host type, and loads the rows into a table
        ' named tblSendReceiveResult in the caller's DataSet.
        Try
            Dim strProc As String = ""
            strProc = "GetSendReceiveResultData"

            ' An upper bound of 2 gives three parameters. The type and host type use char of 10,
            ' the same as in GetSendReceiveData.
            Dim sqlParam(2) As SqlParameter
            sqlParam(0) = New SqlParameter("@chrSendReceiveType", SqlDbType.Char, 10)
            sqlParam(0).Value = strSendReceiveType
            sqlParam(1) = New SqlParameter("@chrTableName", SqlDbType.Char, 30)
            sqlParam(1).Value = strTableName
            sqlParam(2) = New SqlParameter("@chrHostType", SqlDbType.Char, 10)
            sqlParam(2).Value = strHostType

            ' Unlike GetSendReceiveData and GetConfigSettings, this method removes no existing
            ' table first and calls plain GetDataSet. How a repeated call on the same DataSet
            ' behaves therefore depends on that helper.
            If GetDataSet(strProc, _
                            CommandType.StoredProcedure, _
                            sqlParam, _
                            dsSendReceive, _
                            strErrMsg, _
                            "tblSendReceiveResult") = False Then
                Throw New Exception(strErrMsg)
            End If

            Return True

        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsFileTransfer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False

        End Try
    End Function

    '''' <summary>
    '''' Returns the configuration settings.
    '''' </summary>
    '''' <param name="dsSendReceive"></param>
    '''' <param name="strErrMsg"></param>
    '''' <returns></returns>
    '''' <remarks></remarks>
    Public Function GetConfigSettings(ByRef dsSendReceive As DataSet, ByRef strErrMsg As String) As Boolean
        ' Takes no filter. The GetConfigSettings procedure's rows go into tblConfigSettings
        ' through the same overwrite helper that GetSendReceiveData uses.
        Dim strProc As String = ""
        Try
            strProc = "GetConfigSettings"

            ' Nothing is passed because the procedure takes no parameters.
            If GetDataSet_OverwriteExistingTable(strProc, CommandType.StoredProcedure, Nothing, dsSendReceive, strErrMsg, "tblConfigSettings") = False Then
                Throw New Exception(strErrMsg)
            End If
            Return True

        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsFileTransfer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False

        End Try
    End Function

    '''' <summary>
    '''' Function used to check the last running version.This also used to download the updates.
    '''' </summary>
    '''' <param name="dsVersion"></param>
    '''' <param name="strErrMsg"></param>
    '''' <returns></returns>
    '''' <remarks></remarks>
    Public Function GetchrParamValue(ByRef dsVersion As DataSet, ByRef strErrMsg As String) As Boolean
        Dim strProc As String = ""
        Try
            ' This is fixed SQL text with the key written as a literal, so no parameters are
            ' needed. If no tblMstConfig row has chrID 'versionnumber', the tblVersion table has
            ' zero rows and the method still returns True; callers must check the row count.
            strProc = "Select chrParamValue From tblMstConfig Where chrID = 'versionnumber'"

            ' CommandType.Text is used because strProc holds a statement here, not a procedure
            ' name.
            If GetDataSet(strProc, CommandType.Text, Nothing, dsVersion, strErrMsg, "tblVersion") = False Then
                Throw New Exception(strErrMsg)
            End If

            Return True

        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsFileTransfer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False

        End Try
    End Function

    ''' <summary>
    ''' Resets the rollback_flag configuration row to 'N'. An UPDATE that matches no row is not an
    ''' SQL error, so a missing row does not in itself make this return False.
    ''' </summary>
    Public Function UpdateRollBackFlag(ByRef strErrMsg As String) As Boolean
        Dim strProc As String
        Try
            ' The statement and its values are fixed, so the method cannot set any value other
            ' than 'N'.
            strProc = "Update tblMstConfig Set chrParamValue = 'N' Where chrID = 'rollback_flag'"

            If Me.ExecuteNonQuery(strProc, CommandType.Text, Nothing, strErrMsg) = False Then
                Throw New Exception(strErrMsg)
            End If

            Return True

        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsFileTransfer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False

        End Try
    End Function

    ''' <summary>
    ''' Blanks the rollback_version configuration row. As with the flag, a missing row means nothing
    ''' is changed and no SQL error is raised.
    ''' </summary>
    Public Function UpdateRollBackVersion(ByRef strErrMsg As String) As Boolean
        Dim strProc As String
        Try
            ' This writes an empty string, not NULL. Readers of chrParamValue will see a blank
            ' value rather than a DBNull.
            strProc = "Update tblMstConfig Set chrParamValue = '' Where chrID = 'rollback_version'"

            If Me.ExecuteNonQuery(strProc, CommandType.Text, Nothing, strErrMsg) = False Then
                Throw New Exception(strErrMsg)
            End If

            Return True

        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsFileTransfer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False

        End Try
    End Function

#Region "IDisposable Support"
    ''' <summary>
    ''' Set to True on the first Dispose, so later calls pass through without repeating any work.
    ''' </summary>
    Private disposedValue As Boolean ' To detect redundant calls

    ' IDisposable
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        ' Only the first call gets past this check. The disposing branch holds no cleanup because
        ' the class keeps no resources of its own.
        If Not Me.disposedValue Then
            If disposing Then
            End If
        End If
        ' Set whether disposing is True or False, which marks the instance as disposed after any
        ' call.
        Me.disposedValue = True
    End Sub

    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(disposing As Boolean) above.
        Dispose(True)
        ' Tells the runtime that this instance needs no finalization once Dispose has run.
        GC.SuppressFinalize(Me)
    End Sub
#End Region

End Class
