' Wraps configuration stored procedures in Boolean functions that share one pattern: build an
' SqlParameter array, pass it to the inherited ExecuteNonQuery, GetDataSet or
' GetDataSet_OverwriteExistingTable helper, and turn a False result into an exception. Each catch
' copies the message into the ByRef strErrMsg, writes the message, stack trace and FindLineNumber
' result through WriteLog, and returns False. Callers therefore test the return value and do not
' need to catch anything. GetRecentCustomers delegates to UpdateRecentCustomers and only logs its
' failure. ValidateFileName strips characters from a string, and the Dispose pair follows the
' usual IDisposable pattern.
Imports System
Imports System.Data
Imports System.Data.SqlClient


Partial Public Class clsConfiguration : Inherits clsDAL : Implements IDisposable

#Region " DataCruncherServer.config Config Data "

    ''' <summary>
    ''' Links a substitute item to a sale item, sending both codes as Char(15). SQL Server pads
    ''' shorter codes with trailing spaces to that fixed width.
    ''' </summary>
    Public Function InsertSubstituteItem(ByVal strSubstituteItem As String, ByVal strSaleItem As String, ByRef strErrMsg As String) As Boolean
        Try
            Dim sqlParams() As SqlParameter
            Dim strProcName As String

            strProcName = "InsertSubstituteItem"

            ReDim sqlParams(1)

            sqlParams(0) = New SqlParameter("@chrSubstituteItem", SqlDbType.Char, 15)
            sqlParams(0).Value = strSubstituteItem

            sqlParams(1) = New SqlParameter("@chrSaleItem", SqlDbType.Char, 15)
            sqlParams(1).Value = strSaleItem

            ' A False from ExecuteNonQuery becomes an exception so that one catch handles helper
            ' failures and thrown errors alike. The catch then replaces whatever strErrMsg held
            ' with this fixed message.
            If Not ExecuteNonQuery(strProcName, CommandType.StoredProcedure, sqlParams, strErrMsg, 0) Then
                Throw New Exception("An error has occurred inserting the substitute inventory item cross reference value.")
            End If

            Return True

        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsConfiguration: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

            Return False
        End Try
    End Function
    ''' <summary>
    ''' Takes no parameters, so the procedure alone decides which rows go into the table named
    ''' tblFavoriteItems in the caller's DataSet.
    ''' </summary>
    Public Function GetFavoriteItemsEdit(ByRef dsEditFavoriteItems As DataSet, ByRef strErrMsg As String) As Boolean
        Try

            Dim strProcName As String

            strProcName = "GetFavoriteItemsEdit"

            If Not GetDataSet(strProcName, CommandType.StoredProcedure, Nothing, dsEditFavoriteItems, strErrMsg, "tblFavoriteItems") Then
                Throw New Exception("An error has occurred selecting the configuration data.")
            End If

            Return True
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsConfiguration: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

            Return False
        End Try
    End Function
    ''' <summary>
    ''' Passes Nothing for the parameters, so the caller has no way to narrow which favorite rows
    ''' the procedure removes.
    ''' </summary>
    Public Function DeleteFavoriteItems(ByRef strErrMsg As String) As Boolean
        Try

            Dim strProcName As String

            strProcName = "DeleteFavoriteItems"

            If Not ExecuteNonQuery(strProcName, CommandType.StoredProcedure, Nothing, strErrMsg, 0) Then
                Throw New Exception("An error has occurred inserting the substitute inventory item cross reference value.")
            End If

            Return True
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsConfiguration: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

            Return False
        End Try
    End Function
    ''' <summary>
    ''' Sends one favorite item: the ID as Char(15), the description as Char(30) and the sort order
    ''' as Int.
    ''' </summary>
    Public Function UpdateFavoriteItems(ByVal strItemID As String, ByVal strItemDesc As String, ByVal intSortOrder As Integer, ByRef strErrMsg As String) As Boolean
        Try
            Dim sqlParams() As SqlParameter
            Dim strProcName As String

            strProcName = "UpdateFavoriteItems"

            ReDim sqlParams(2)

            sqlParams(0) = New SqlParameter("@chrItemID", SqlDbType.Char, 15)
            sqlParams(0).Value = strItemID

            sqlParams(1) = New SqlParameter("@chrItemDesc", SqlDbType.Char, 30)
            sqlParams(1).Value = strItemDesc

            sqlParams(2) = New SqlParameter("@intSortOrder", SqlDbType.Int)
            sqlParams(2).Value = intSortOrder

            If Not ExecuteNonQuery(strProcName, CommandType.StoredProcedure, sqlParams, strErrMsg, 0) Then
                ' Unlike most methods here, this one rethrows the helper's own strErrMsg, so the
                ' caller sees the database-side text rather than a fixed message.
                Throw New Exception(strErrMsg)
            End If

            Return True

        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsConfiguration: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Sends the range as a single Int parameter. The value is passed through unchecked, so zero or
    ''' negative values reach the procedure as they are.
    ''' </summary>
    Public Function UpdateRecentCustomers(ByVal intRecentCustomerRange As Integer, ByRef strErrMsg As String) As Boolean
        Try
            Dim sqlParams() As SqlParameter
            Dim strProcName As String

            strProcName = "UpdateRecentCustomers"

            ReDim sqlParams(0)

            sqlParams(0) = New SqlParameter("@intRecentCustomerRange", SqlDbType.Int)
            sqlParams(0).Value = intRecentCustomerRange

            If Not ExecuteNonQuery(strProcName, CommandType.StoredProcedure, sqlParams, strErrMsg, 0) Then
                Throw New Exception("An error has occurred inserting the substitute inventory item cross reference value.")
            End If

            Return True
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsConfiguration: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Gives the caller no success flag. A failure from UpdateRecentCustomers is rethrown only so
    ''' that it reaches WriteLog in the catch below.
    ''' </summary>
    Public Sub GetRecentCustomers(ByVal intRecentCustomerRange As Integer)
        Try

            If Not UpdateRecentCustomers(intRecentCustomerRange, strErrMsg) Then
                Throw New Exception(strErrMsg)
            End If

        Catch ex As Exception
            WriteLog("ClsConfiguration: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
    'DataCruncher Config Drivers tab
    Public Function GetDriverRouteList(ByRef dsRouteList As DataSet, ByRef strErrMsg As String) As Boolean
        Try

            Dim strProcName As String

            strProcName = "GetDriverRouteList"

            ' Uses GetDataSet_OverwriteExistingTable rather than GetDataSet, loading rows under
            ' the table name tblRouteList in the caller's DataSet.
            If Not GetDataSet_OverwriteExistingTable(strProcName, CommandType.StoredProcedure, Nothing, dsRouteList, strErrMsg, "tblRouteList") Then
                Throw New Exception("An error has occurred selecting the Route List")
            End If

            Return True
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsConfiguration: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

            Return False
        End Try
    End Function

    ''' <summary>
    ''' Has no As clause, so the function's return type is Object, and the True or False it returns
    ''' arrives boxed.
    ''' </summary>
    Public Function UpdateVersionNumber(ByRef strErrmsg As String)
        Try
            Dim strProcName As String

            strProcName = "UpdateVersionNumber"

            If Not ExecuteNonQuery(strProcName, CommandType.StoredProcedure, Nothing, strErrmsg, 0) Then
                Throw New Exception("An error has occurred updating the version number.")
            End If

            Return True
        Catch ex As Exception
            strErrmsg = ex.Message
            WriteLog("ClsConfiguration: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

            Return False
        End Try
    End Function

    Public Function CheckInvoiceCount(ByRef intInvoiceCount As Integer, ByRef strErrMsg As String) As Boolean
        Try
            Dim sqlParams() As SqlParameter
            Dim strProcName As String

            strProcName = "CheckInvoiceCount"

            ReDim sqlParams(0)

            sqlParams(0) = New SqlParameter("@intInvoiceCount", SqlDbType.Int)
            ' This is an output-only parameter: no value is sent, and the count is read from it
            ' after the procedure has run.
            sqlParams(0).Direction = ParameterDirection.Output

            If Not ExecuteNonQuery(strProcName, CommandType.StoredProcedure, sqlParams, strErrMsg, 0) Then
                Throw New Exception("An error has occurred getting the Invoice Record Count.")
            End If
            ' If the procedure leaves the output as NULL, CInt on DBNull throws. The catch then
            ' logs it and returns False, and intInvoiceCount keeps its previous value.
            intInvoiceCount = CInt(sqlParams(0).Value)

            Return True
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsConfiguration: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

            Return False
        End Try
    End Function

#End Region
    ''' <summary>
    ''' Reads and writes blnTrialversion directly, with no validation on either side.
    ''' </summary>
    Public Property TrialVersion() As Boolean
        Get
            Return blnTrialversion
        End Get
        Set(ByVal value As Boolean)
            blnTrialversion = value
        End Set
    End Property
#Region " Dispose and GC "


    ''' <summary>
    ''' Remove characters that cannot be in a valid Windows filename string
    ''' </summary>
    ''' <param name="strInputString">String that is to be validated and returned.</param>
    ''' <returns>Validated string.</returns>
    Public Function ValidateFileName(ByVal strInputString As String) As String
        ' strOutput starts as the input, so a string with none of the listed characters comes back
        ' unchanged.
        Dim strOutput As String = strInputString
        Try

            ' Each test checks the original input while each Replace works on the already-stripped
            ' strOutput. Removing characters never creates new ones, so the result is the same as
            ' chaining every Replace. Example: "a/b:c?.txt" becomes "abc.txt".
            If strInputString.Contains("?") Then
                strOutput = strOutput.Replace("?", "")
            End If
            If strInputString.Contains("/") Then
                strOutput = strOutput.Replace("/", "")
            End If
            If strInputString.Contains("\") Then
                strOutput = strOutput.Replace("\", "")
            End If
            If strInputString.Contains(":") Then
                strOutput = strOutput.Replace(":", "")
            End If
            If strInputString.Contains("<") Then
                strOutput = strOutput.Replace("<", "")
            End If
            If strInputString.Contains("*") Then
                strOutput = strOutput.Replace("*", "")
            End If
            If strInputString.Contains("""") Then
                strOutput = strOutput.Replace("""", "")
            End If
            If strInputString.Contains(">") Then
                strOutput = strOutput.Replace(">", "")
            End If
            If strInputString.Contains("|") Then
                strOutput = strOutput.Replace("|", "")
            End If

            Return strOutput
        Catch ex As Exception
            ' A Nothing input makes the first Contains throw. After logging, control runs off the
            ' end of the function, so the caller receives Nothing.
            WriteLog("ClsConfiguration: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Function


    ' IDisposable
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        ' The disposedValue check makes repeated Dispose calls do nothing extra, and the disposing
        ' branch releases nothing.
        If Not Me.disposedValue Then
            If disposing Then
            End If
        End If
        Me.disposedValue = True
    End Sub

#Region " IDisposable Support "
    ' Do not change or add Overridable to these methods.
    ' Put cleanup code in Dispose(ByVal disposing As Boolean).
    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        ' Tells the garbage collector not to run a finalizer for this instance, since cleanup has
        ' already gone through Dispose(True).
        GC.SuppressFinalize(Me)
    End Sub
#End Region

#End Region

End Class
