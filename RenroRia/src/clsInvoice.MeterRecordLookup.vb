' Runs a stored procedure that loads meter record rows for a record ID and type code into a
' caller-supplied DataSet, and reports failure through a Boolean result and a by-reference message
' string. The class also follows the standard dispose pattern.
Option Strict Off
Imports System.Data.SqlClient
Imports System.Data
Imports System.Math

Partial Public Class clsInvoice
    Inherits clsDAL
    Implements IDisposable

#Region "Member variables"

#End Region

#Region "Function to get data from the Meter Record table"

    ''' <summary>
    ''' With Option Strict Off and no declared return type, the result is an Object that holds a
    ''' boxed True or False.
    ''' </summary>
    Public Function GetMeterRecord(ByVal intMeterRecordID As Integer, ByVal strType As String, ByRef dsMeterRecord As DataSet, ByRef strErrmsg As String)
        Try

            Dim strSPName As String
            ' Declaring sqlParam(1) gives two slots, indices 0 and 1, one for each parameter.
            Dim sqlParam(1) As SqlParameter
            strSPName = "GetMeterRecord"


            sqlParam(0) = New SqlParameter("@intMeterRecordID", SqlDbType.Int)
            sqlParam(0).Value = intMeterRecordID

            sqlParam(1) = New SqlParameter("@chrType", SqlDbType.Char, 3)
            sqlParam(1).Value = strType

            ' When GetDataSet fails, it fills strErrmsg first, and the throw sends that text
            ' through the Catch block, which logs it and returns False.
            If Not GetDataSet(strSPName, CommandType.StoredProcedure, sqlParam, dsMeterRecord, strErrmsg, "tblMeterRecord") Then
                Throw New Exception(strErrmsg)
            End If

            Return True

        Catch ex As Exception
            strErrmsg = ex.Message
            WriteLog("ClsInvoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try

    End Function

#End Region


#Region " IDisposable Support "
    ' Put cleanup code in Dispose(ByVal disposing As Boolean).
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
            End If
        End If
        ' The flag is set whether or not disposing is True, so later calls skip the cleanup
        ' branch.
        Me.disposedValue = True
    End Sub

    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(ByVal disposing As Boolean) above.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region

End Class
