' Looks up customer data through stored procedures. Each public function builds its SqlParameter
' array, hands it to the inherited GetDataSet or ExecuteNonQuery helper, and returns True on
' success or False after logging through WriteLog. Lookups fill a caller-supplied DataSet under a
' fixed table name, so several calls can load differently named tables into one DataSet.
' GetCustomerName instead reads a single value from an output parameter. Some catch blocks copy
' ex.Message into the ByRef strErrMsg while others only log, so what strErrMsg holds after a
' failure depends on the function. Dispose follows the usual pattern without releasing anything.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports itextsharp.text
Imports itextsharp.text.pdf
''' <summary>
''' clsDAL supplies the GetDataSet, ExecuteNonQuery, WriteLog and FindLineNumber members that every
''' function here depends on.
''' </summary>
Public Class clsCustomer : Inherits clsDAL : Implements IDisposable
#Region " DC Customers Tab "
#Region "MOVED FROM CLSCRUCNH TO MAKE SEPERATE LOOKUP TABLE ON CUSTOMER TAB"
    ''' <summary>
    ''' Searches customers using a Char(100) criteria string and names the result table
    ''' CustomerList. The empty assignment to strProcName is overwritten before it is ever used.
    ''' </summary>
    Public Function Customer_GetList(ByVal strSearchCriteria As String, ByRef dsCustomer As DataSet, ByRef strErrMsg As String) As Boolean
        Try
            Dim sqlParams() As SqlParameter
            Dim strProcName As String

            strProcName = ""
            ReDim sqlParams(0)
            sqlParams(0) = New SqlParameter("@chrCriteria", SqlDbType.Char, 100)
            sqlParams(0).Value = strSearchCriteria

            strProcName = "GetCustomerList"
            ' On helper failure, the current strErrMsg becomes the exception message, so the catch
            ' writes that same text back into strErrMsg.
            If Not GetDataSet(strProcName, CommandType.StoredProcedure, sqlParams, dsCustomer, strErrMsg, "CustomerList") Then Throw New Exception(strErrMsg)

            Return True
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsCustomer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

            Return False
        End Try
    End Function
    ''' <summary>
    ''' Despite its prefix, strCustomerId is an Integer and goes to an Int parameter, while the
    ''' search and filter strings each go as Char(100). The result uses the same CustomerList table
    ''' name as Customer_GetList, so both target one table when given the same DataSet.
    ''' </summary>
    Public Function GetCustomerListByCust_IdFilter(ByVal strSearchCriteria As String, ByVal strCustomerId As Integer, ByVal strFilter As String, ByRef dsCustomer As DataSet, ByRef strErrMsg As String) As Boolean
        Try
            Dim sqlParams() As SqlParameter
            Dim strProcName As String

            strProcName = ""
            ReDim sqlParams(2)
            sqlParams(0) = New SqlParameter("@chrCriteria", SqlDbType.Char, 100)
            sqlParams(0).Value = strSearchCriteria
            sqlParams(1) = New SqlParameter("@Cust_Id", SqlDbType.Int)
            sqlParams(1).Value = strCustomerId
            sqlParams(2) = New SqlParameter("@FilterCriteria", SqlDbType.Char, 100)
            sqlParams(2).Value = strFilter

            strProcName = "GetCustomerListByCust_IdFilter"
            If Not GetDataSet(strProcName, CommandType.StoredProcedure, sqlParams, dsCustomer, strErrMsg, "CustomerList") Then Throw New Exception(strErrMsg)

            Return True
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsCustomer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

            Return False
        End Try
    End Function
#End Region

#Region "MOVED FROM CLSCRUCNH TO MAKE SEPERATE LOOKUP TABLE ON CUSTOMER TAB"
    ''' <summary>
    ''' Runs GetCustomerInquireMain, the same procedure and parameter as the GetCustomerInquireMain
    ''' function below, but stores the rows as CustomerDetail. Its catch only logs and does not
    ''' touch strErrMsg.
    ''' </summary>
    Public Function Customer_GetDetail(ByVal strCustomerID As String, ByRef dsCustomerDetail As DataSet, ByRef strErrMsg As String) As Boolean
        Try

            Dim sqlParams() As SqlParameter
            Dim strProcName As String

            strProcName = ""
            ReDim sqlParams(0)
            sqlParams(0) = New SqlParameter("@chrCustID", SqlDbType.Char, 10, CInt(1))
            sqlParams(0).Value = strCustomerID

            strProcName = "GetCustomerInquireMain"
            If Not GetDataSet(strProcName, CommandType.StoredProcedure, sqlParams, dsCustomerDetail, strErrMsg, "CustomerDetail") Then Throw New Exception(strErrMsg)

            Return True
        Catch ex As Exception
            WriteLog("ClsCustomer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

            Return False
        End Try
    End Function
    ''' <summary>
    ''' The four sales-view functions each send the customer ID as Char(15) and use distinct table
    ''' names: CustomerHistory, Table, Table2 and Table1. A caller can therefore fill one DataSet
    ''' with all four results.
    ''' </summary>
    Public Function GetCustomerSalesView(ByVal strCustomerID As String, ByRef dsCustomerHistory As DataSet, ByRef strErrMsg As String) As Boolean
        Dim strProcName As String = ""

        Try
            strProcName = "GetCustomerSalesView"
            Dim sqlParams(0) As SqlParameter
            sqlParams(0) = New SqlParameter("@chrCustomerID", SqlDbType.Char, 15)
            sqlParams(0).Value = strCustomerID

            If Not GetDataSet(strProcName, CommandType.StoredProcedure, sqlParams, dsCustomerHistory, strErrMsg, "CustomerHistory") Then Throw New Exception(strErrMsg)

            Return True
        Catch ex As Exception
            WriteLog("ClsCustomer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

            Return False
        End Try
    End Function
    ''' <summary>
    ''' The table name Table here matches nothing fixed elsewhere in this file, so code reading the
    ''' ticket rows must look them up by that exact name.
    ''' </summary>
    Public Function GetCustomerSalesViewticket(ByVal strCustomerID As String, ByRef dsCustomerHistory As DataSet, ByRef strErrMsg As String) As Boolean
        Dim strProcName As String = ""

        Try
            strProcName = "GetCustomerSalesViewTicket"
            Dim sqlParams(0) As SqlParameter
            sqlParams(0) = New SqlParameter("@chrCustomerID", SqlDbType.Char, 15)
            sqlParams(0).Value = strCustomerID

            If Not GetDataSet(strProcName, CommandType.StoredProcedure, sqlParams, dsCustomerHistory, strErrMsg, "Table") Then Throw New Exception(strErrMsg)

            Return True
        Catch ex As Exception
            WriteLog("ClsCustomer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

            Return False
        End Try
    End Function
    Public Function GetCustomerSalesViewComment(ByVal strCustomerID As String, ByRef dsCustomerHistory As DataSet, ByRef strErrMsg As String) As Boolean
        Dim strProcName As String = ""

        Try
            strProcName = "GetCustomerSalesViewComment"
            Dim sqlParams(0) As SqlParameter
            sqlParams(0) = New SqlParameter("@chrCustomerID", SqlDbType.Char, 15)
            sqlParams(0).Value = strCustomerID

            If Not GetDataSet(strProcName, CommandType.StoredProcedure, sqlParams, dsCustomerHistory, strErrMsg, "Table2") Then Throw New Exception(strErrMsg)

            Return True
        Catch ex As Exception
            WriteLog("ClsCustomer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

            Return False
        End Try
    End Function
    ''' <summary>
    ''' Calls CustomerHistoryItemDetails, a procedure whose name differs from the function's, and
    ''' stores its rows as Table1.
    ''' </summary>
    Public Function GetCustomerSalesViewitem(ByVal strCustomerID As String, ByRef dsCustomerHistory As DataSet, ByRef strErrMsg As String) As Boolean
        Dim strProcName As String = ""

        Try
            strProcName = "CustomerHistoryItemDetails"
            Dim sqlParams(0) As SqlParameter
            sqlParams(0) = New SqlParameter("@chrCustomerID", SqlDbType.Char, 15)
            sqlParams(0).Value = strCustomerID

            If Not GetDataSet(strProcName, CommandType.StoredProcedure, sqlParams, dsCustomerHistory, strErrMsg, "Table1") Then Throw New Exception(strErrMsg)
            Return True
        Catch ex As Exception
            WriteLog("ClsCustomer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

            Return False
        End Try
    End Function
    ''' <summary>
    ''' Sends the host type and customer ID as Char(10) and the route customer ID as Char(15),
    ''' returning rows under CustomerTankInfo. Its catch only logs and leaves strErrMsg untouched.
    ''' </summary>
    Public Function GetCustomerRouteView(ByVal strHostType As String, ByVal strCustomerID As String, ByVal strRouteCustomerID As String, ByRef dsCustomerTankInfo As DataSet, ByRef strErrMsg As String) As Boolean
        Try
            Dim sqlParams() As SqlParameter
            Dim strProcName As String

            strProcName = ""
            strProcName = "GetCustomerRouteView"
            ReDim sqlParams(2)

            sqlParams(0) = New SqlParameter("@chrHostType", SqlDbType.Char, 10)
            sqlParams(0).Value = strHostType

            sqlParams(1) = New SqlParameter("@chrCustID", SqlDbType.Char, 10)
            sqlParams(1).Value = strCustomerID

            sqlParams(2) = New SqlParameter("@chrRouteCustomerID", SqlDbType.Char, 15)
            sqlParams(2).Value = strRouteCustomerID

            If Not GetDataSet(strProcName, CommandType.StoredProcedure, sqlParams, dsCustomerTankInfo, strErrMsg, "CustomerTankInfo") Then Throw New Exception(strErrMsg)

            Return True
        Catch ex As Exception
            WriteLog("ClsCustomer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Uses the same procedure and parameter as Customer_GetDetail but stores the rows as
    ''' tblARinformation. Unlike that function, its catch copies ex.Message into strErrMsg.
    ''' </summary>
    Public Function GetCustomerInquireMain(ByVal strCustomerID As String, ByRef dsARinformation As DataSet, ByRef strErrMsg As String) As Boolean
        Try
            Dim sqlParams() As SqlParameter
            Dim strProcName As String

            strProcName = ""
            strProcName = "GetCustomerInquireMain"

            ReDim sqlParams(0)

            sqlParams(0) = New SqlParameter("@chrCustID", SqlDbType.Char, 10)
            sqlParams(0).Value = strCustomerID

            If Not GetDataSet(strProcName, CommandType.StoredProcedure, sqlParams, dsARinformation, strErrMsg, "tblARinformation") Then Throw New Exception(strErrMsg)

            Return True
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsCustomer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

            Return False
        End Try
    End Function
    ''' <summary>
    ''' Sends the customer ID as Char(10), the same width as the detail lookups, and loads the
    ''' summary under tblARSummary.
    ''' </summary>
    Public Function GetCustomerARSummary(ByVal strCustomerID As String, ByRef dsARSummary As DataSet, ByRef strErrMsg As String) As Boolean
        Try
            Dim sqlParams() As SqlParameter
            Dim strProcName As String

            strProcName = ""
            strProcName = "GetCustomerARSummary"

            ReDim sqlParams(0)

            sqlParams(0) = New SqlParameter("@chrCustID", SqlDbType.Char, 10)
            sqlParams(0).Value = strCustomerID

            If Not GetDataSet(strProcName, CommandType.StoredProcedure, sqlParams, dsARSummary, strErrMsg, "tblARSummary") Then Throw New Exception(strErrMsg)

            Return True
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsCustomer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

            Return False
        End Try
    End Function
    ''' <summary>
    ''' strErrMsg is ByVal here, so anything written to it, including the catch's ex.Message, stays
    ''' inside the method. The caller sees only the False result.
    ''' </summary>
    Public Function GetCustomerName(ByVal strCustomerID As String, ByRef strCustomerName As String, ByVal strErrMsg As String) As Boolean
        Try
            Dim sqlParams() As SqlParameter
            Dim strProcName As String = ""

            strProcName = "GetCustomerName"

            ReDim sqlParams(1)

            sqlParams(0) = New SqlParameter("@chrCustomerID", SqlDbType.Char, 15)
            sqlParams(0).Value = strCustomerID

            sqlParams(1) = New SqlParameter("@chrCustomerName", SqlDbType.Char, 50)
            ' For an Output parameter the assigned Value is not sent. The size of 50 gives ADO.NET
            ' room for the returned string.
            sqlParams(1).Direction = ParameterDirection.Output
            sqlParams(1).Value = strCustomerName

            If Not ExecuteNonQuery(strProcName, CommandType.StoredProcedure, sqlParams, strErrMsg, 0) Then Throw New Exception(strErrMsg)

            ' A char(50) result comes back padded with trailing spaces to 50 characters. A NULL
            ' result makes CStr throw, so the method logs the error and returns False.
            strCustomerName = CStr(sqlParams(1).Value)

            Return True
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsCustomer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

            Return False
        End Try
    End Function

#End Region
    '***************************END CUSTOMER DETAILS TAB
#End Region

#Region " Dispose and GC "
    ''' <summary>
    ''' Set once Dispose(Boolean) has run, so later calls skip the disposing block.
    ''' </summary>
    Private disposedValue As Boolean = False        ' To detect redundant calls

    ' IDisposable
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        ' The guard keeps repeated Dispose calls from repeating cleanup, and the disposing branch
        ' releases nothing.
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
        ' Tells the garbage collector not to run a finalizer for this instance once Dispose(True)
        ' has completed.
        GC.SuppressFinalize(Me)
    End Sub
#End Region

#End Region

End Class
