' Reads and updates driver, customer and location data by calling named SQL Server stored
' procedures through the GetDataSet and ExecuteNonQuery helpers. Every public method follows one
' pattern: build zero to two three-character char parameters, run the procedure, and turn a False
' result from the helper into an exception carrying strErrmsg. A single Catch block in each method
' then shows the error, logs it and returns False. Read methods hand results back through a ByRef
' DataSet. Write methods return only the success flag. No state is shared between calls apart from
' the disposal flag.
Imports System.IO
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.SqlClient
''' <summary>
''' Callers get a Boolean success flag from each query method, with the reason for a failure in the
''' ByRef strErrmsg argument, so the result must be checked before the DataSet is used.
''' </summary>
Public Class clsDisplayFile
    Inherits clsDAL
    Implements IDisposable


#Region "Portal Views"
    ''' <summary>
    ''' Runs GetFuelTaxesView for one driver and fills dsDisplay, asking the helper to name the
    ''' result "Table". The caller reads the rows only after a True return.
    ''' </summary>
    Public Function GetFuelTaxesView(ByVal strdriverid As String, ByRef dsDisplay As DataSet, ByRef strErrmsg As String) As Boolean
        Try

            Dim sCommand As String = "GetFuelTaxesView"
            Dim prmParams(0) As SqlParameter
            ' The driver id is sent as a fixed three-character char value. An id of a different
            ' length does not reach the procedure as a distinct three-character code, so callers
            ' should pass three-character ids.
            prmParams(0) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            prmParams(0).Value = strdriverid
            ' The helper reports failure by returning False and writing the reason into strErrmsg.
            ' Rethrowing sends that case through the same Catch path as exceptions raised inside
            ' the method, so it is shown and logged the same way.
            If Not GetDataSet(sCommand, CommandType.StoredProcedure, prmParams, dsDisplay, strErrmsg, "Table") Then
                Throw New Exception(strErrmsg)
            End If
            Return True
        Catch ex As Exception
            ' MsgBox opens a modal dialog, so the calling thread waits until the user dismisses it
            ' before False is returned.
            MsgBox("Error extracting view data. " & ex.Message, MsgBoxStyle.OkOnly, "Error!")
            ' The log entry joins the message, stack trace and FindLineNumber's result. If the
            ' exception came from somewhere other than the helper, strErrmsg keeps whatever value
            ' the caller passed in.
            Me.WriteLog("ClsDisplayFile: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function
  'Get the fuel taxes view File
    Public Function GetProductPricesView(ByVal strdriverid As String, ByRef dsDisplay As DataSet, ByRef strErrmsg As String) As Boolean
        Try

            ' Same shape as GetFuelTaxesView. Only the procedure name differs, keyed on the same
            ' three-character driver id.
            Dim sCommand As String = "GetProductPricesView"
            Dim prmParams(0) As SqlParameter
            prmParams(0) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            prmParams(0).Value = strdriverid
            If Not GetDataSet(sCommand, CommandType.StoredProcedure, prmParams, dsDisplay, strErrmsg, "Table") Then
                Throw New Exception(strErrmsg)
            End If
            Return True
        Catch ex As Exception
            MsgBox("Error extracting view data. " & ex.Message, MsgBoxStyle.OkOnly, "Error!")
            Me.WriteLog("ClsDisplayFile: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function
  'Get the product prices view
    Public Function GetSplitsLocations(ByRef dsDisplay As DataSet, ByRef strErrmsg As String) As Boolean
        Try
            Dim sCommand As String = "GetSplitsLocations"
            ' Passing Nothing means the procedure takes no arguments. The result is named
            ' "tblLocations" rather than "Table", so callers must read the table under that name.
            If Not GetDataSet(sCommand, CommandType.StoredProcedure, Nothing, dsDisplay, strErrmsg, "tblLocations") Then
                Throw New Exception(strErrmsg)
            End If
            Return True
        Catch ex As Exception
            MsgBox("An error has occurred selecting the location data." & ex.Message, MsgBoxStyle.OkOnly, "Error!")
            Me.WriteLog("ClsDisplayFile: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function
  'Gets the splits location list
    Public Function UpdateLastUsedSplitsLocation(ByVal strLastUsedBookingLocation As String, ByRef strErrmsg As String) As Boolean
        Try
            ' Writes rather than reads. The argument is named after bookings, but its value is
            ' bound to the splits parameter @chrLastUsedSplitsLocation.
            Dim prmParams(0) As SqlParameter
            Dim sCommand As String = "UpdateLastUsedSplitsLocation"
            'Setup parameters
            prmParams(0) = New SqlParameter("@chrLastUsedSplitsLocation", SqlDbType.Char, 3)
            prmParams(0).Value = strLastUsedBookingLocation

            ' ExecuteNonQuery returns only success or failure, so no DataSet is involved. A False
            ' result goes through the same rethrow path as the reads.
            If Not ExecuteNonQuery(sCommand, CommandType.StoredProcedure, prmParams, strErrmsg) Then
                Throw New Exception(strErrmsg)
            End If
            Return True
        Catch ex As Exception
            MsgBox("An error has occurred updating the location data." & ex.Message, MsgBoxStyle.OkOnly, "Error!")
            Me.WriteLog("ClsDisplayFile: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function
  'Updates the last used splits location on the drivers table
    Public Function GetCustomerSplitsView(ByVal strLocation As String, ByRef dsDisplay As DataSet, ByRef strErrmsg As String) As Boolean
        Try

            ' Keyed on a three-character location code instead of a driver id. The location chosen
            ' in the splits drop-down feeds this view.
            Dim sCommand As String = "GetCustomerSplitsView"
            Dim prmParams(0) As SqlParameter
            prmParams(0) = New SqlParameter("@chrLocation", SqlDbType.Char, 3)
            prmParams(0).Value = strLocation
            If Not GetDataSet(sCommand, CommandType.StoredProcedure, prmParams, dsDisplay, strErrmsg, "Table") Then
                Throw New Exception(strErrmsg)
            End If
            Return True
        Catch ex As Exception
            MsgBox("Error extracting view data. " & ex.Message, MsgBoxStyle.OkOnly, "Error!")
            Me.WriteLog("ClsDisplayFile: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function
  'Gets customer splits
    Public Function GetCustomerBookingsView(ByVal strDriverID As String, ByVal strLocation As String,
                                           ByRef dsCustomerBookingsView As DataSet, ByRef strErrmsg As String) As Boolean
        Try

            Dim sCommand As String = "GetCustomerBookingsView"
            ' Two slots, indices 0 and 1. SqlClient binds stored-procedure parameters by name, so
            ' their order in the array does not decide which value goes where.
            Dim prmParams(1) As SqlParameter
            prmParams(0) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            prmParams(0).Value = strDriverID
            prmParams(1) = New SqlParameter("@chrLocation", SqlDbType.Char, 3)
            prmParams(1).Value = strLocation
            If Not GetDataSet(sCommand, CommandType.StoredProcedure, prmParams, dsCustomerBookingsView, strErrmsg, "Table") Then
                Throw New Exception(strErrmsg)
            End If
            Return True
        Catch ex As Exception
            ' Unlike its neighbours, this method shows no message box. A failure is only logged
            ' and reported through the return value and strErrmsg, so the caller must surface it.
            Me.WriteLog("ClsDisplayFile: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function
  ' customer bookings view
    Public Function GetCustomerSpecialPricingView(ByRef dsCustomerSpecialPricingView As DataSet, ByVal strdriverid As String, ByRef strErrmsg As String) As Boolean
        ' The argument order differs from the other views: the DataSet comes first and the driver
        ' id second. Positional callers must follow this order.
        Try

            Dim sCommand As String = "GetCustomerSpecialPricingView"
            Dim prmParams(0) As SqlParameter
            prmParams(0) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            prmParams(0).Value = strdriverid
            If Not GetDataSet(sCommand, CommandType.StoredProcedure, prmParams, dsCustomerSpecialPricingView, strErrmsg, "Table") Then
                Throw New Exception(strErrmsg)
            End If
            Return True
        Catch ex As Exception
            MsgBox("Error extracting view data. " & ex.Message, MsgBoxStyle.OkOnly, "Error!")
            Me.WriteLog("ClsDisplayFile: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function
  'Get the customer special pricing view
    Public Function GetFuelTaxExemptView(ByRef dsGetFuelTaxExemptView As DataSet, ByRef strErrmsg As String) As Boolean
        Try

            Dim sCommand As String = "GetFuelTaxExemptView"
            ' No parameters are sent, so every caller receives the same result set whatever driver
            ' is active.
            If Not GetDataSet(sCommand, CommandType.StoredProcedure, Nothing, dsGetFuelTaxExemptView, strErrmsg, "Table") Then
                Throw New Exception(strErrmsg)
            End If
            Return True
        Catch ex As Exception
            MsgBox("Error extracting view data. " & ex.Message, MsgBoxStyle.OkOnly, "Error!")
            Me.WriteLog("ClsDisplayFile: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function
  'Gets the fuel tax exempt view
    Public Function GetAvailableDiscountsView(ByVal strDriverID As String,
                                             ByRef dsAvailableDiscountsView As DataSet, ByRef strErrmsg As String) As Boolean
        Try

            Dim sCommand As String = "GetAvailableDiscountsView"
            Dim prmParams(0) As SqlParameter
            ' Same single driver-id parameter as the other per-driver views, with the result
            ' returned under "Table".
            prmParams(0) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            prmParams(0).Value = strDriverID
            If Not GetDataSet(sCommand, CommandType.StoredProcedure, prmParams, dsAvailableDiscountsView, strErrmsg, "Table") Then
                Throw New Exception(strErrmsg)
            End If
            Return True
        Catch ex As Exception
            MsgBox("Error extracting view data. " & ex.Message, MsgBoxStyle.OkOnly, "Error!")
            Me.WriteLog("ClsDisplayFile: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function
  'Gets available discounts available to this customer
    Public Function GetTermsCodesView(ByVal strDriverID As String,
                                     ByRef dsTermsCodesView As DataSet, ByRef strErrmsg As String) As Boolean
        Try

            Dim sCommand As String = "GetTermsCodesView"
            Dim prmParams(0) As SqlParameter
            ' Driver-scoped like GetAvailableDiscountsView. Only the procedure name and the target
            ' DataSet change.
            prmParams(0) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            prmParams(0).Value = strDriverID
            If Not GetDataSet(sCommand, CommandType.StoredProcedure, prmParams, dsTermsCodesView, strErrmsg, "Table") Then
                Throw New Exception(strErrmsg)
            End If
            Return True
        Catch ex As Exception
            MsgBox("Error extracting view data. " & ex.Message, MsgBoxStyle.OkOnly, "Error!")
            Me.WriteLog("ClsDisplayFile: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function
  'Gets the available terms codes for this customer
    Public Function GetInventoryView(ByVal strDriverID As String,
                                    ByRef dsInventoryView As DataSet, ByRef strErrmsg As String) As Boolean
        Try

            Dim sCommand As String = "GetInventoryView"
            Dim prmParams(0) As SqlParameter
            ' The three-character limit applies here too: the driver id is passed as a fixed-width
            ' char(3).
            prmParams(0) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            prmParams(0).Value = strDriverID
            If Not GetDataSet(sCommand, CommandType.StoredProcedure, prmParams, dsInventoryView, strErrmsg, "Table") Then
                Throw New Exception(strErrmsg)
            End If
            Return True
        Catch ex As Exception
            MsgBox("Error extracting view data. " & ex.Message, MsgBoxStyle.OkOnly, "Error!")
            Me.WriteLog("ClsDisplayFile: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function
#End Region

#Region "Bookings"
    Public Function GetBookingsLocations(ByRef dsGetBookingsLocations As DataSet, ByRef strErrmsg As String) As Boolean
        Try
            ' Parallel to GetSplitsLocations but calls the bookings procedure. Both return the
            ' locations under "tblLocations", so the same drop-down binding code can read either.
            Dim sCommand As String = "GetBookingsLocations"
            If Not GetDataSet(sCommand, CommandType.StoredProcedure, Nothing, dsGetBookingsLocations, strErrmsg, "tblLocations") Then
                Throw New Exception(strErrmsg)
            End If
            Return True
        Catch ex As Exception
            MsgBox("Error extracting view data. " & ex.Message, MsgBoxStyle.OkOnly, "Error!")
            Me.WriteLog("ClsDisplayFile: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function
  'Gets bookings locations for the locatio dropdowns
    Public Function UpdateLastUsedBookingsLocation(ByVal strLastUsedBookingLocation As String, ByRef strErrmsg As String) As Boolean
        Try
            Dim prmParams(0) As SqlParameter
            Dim sCommand As String = "UpdateLastUsedBookingsLocation"
            'Setup parameters
            prmParams(0) = New SqlParameter("@chrLastUsedBookingsLocation", SqlDbType.Char, 3)
            prmParams(0).Value = strLastUsedBookingLocation

            If Not ExecuteNonQuery(sCommand, CommandType.StoredProcedure, prmParams, strErrmsg) Then
                Throw New Exception(strErrmsg)
            End If
            Return True
        Catch ex As Exception
            MsgBox("An error has occurred updating the location data." & ex.Message, MsgBoxStyle.OkOnly, "Error!")
            Me.WriteLog("ClsDisplayFile: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function
#End Region

#Region " IDisposable Support "
    ''' <summary>
    ''' Set once the first Dispose call has run, so later calls skip the cleanup branch.
    ''' </summary>
    Private disposedValue As Boolean ' To detect redundant calls

    ' IDisposable
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        ' The guard makes Dispose idempotent: a second call does nothing beyond re-setting the
        ' flag.
        If Not Me.disposedValue Then
            ' disposing is True only when reached from the public Dispose(). The branch is empty
            ' because this class holds no disposable fields of its own.
            If disposing Then

            End If

        End If
        ' Assigned outside the If, so the flag ends True whether this is the first call or a
        ' repeat.
        Me.disposedValue = True
    End Sub

#Region " IDisposable Support "
    ' Do not change or add Overridable to these methods.
    ' Put cleanup code in Dispose(ByVal disposing As Boolean).
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Passes True so a derived class that overrides the Overridable Dispose(Boolean) can
        ' release managed resources on this path.
        Dispose(True)
        ' This class declares no Finalize. The call only affects a derived class that adds a
        ' finalizer, telling the garbage collector not to run it after explicit disposal.
        GC.SuppressFinalize(Me)
    End Sub
#End Region

#End Region

End Class
