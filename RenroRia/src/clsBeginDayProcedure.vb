' Wraps the stored procedures used at the start of a driver's day: tank wagon inventory, vehicle
' inspections, inspections keyed by billing date and location, route choice and viewing, hose and
' piping inspections, tank inventory items and the bill of lading. Each data method builds a
' SqlParameter array and calls one stored procedure by name through helpers inherited from clsDAL.
' GetDataSet fills a named table in the caller's DataSet, ExecuteNonQuery runs updates and
' output-count queries, and ExecuteScalar runs one count query. Results come back through ByRef
' arguments and a Boolean, with error text in strErrMsg. Several Check/Insert/Get/Update groups
' share the same keys, but the class enforces no calling order between them.
Imports System.Data
Imports System.Data.SqlClient
''' <summary>
''' Keeps no state of its own apart from the disposedValue flag. All database access, logging and
''' line-number lookup come from the inherited clsDAL members, so a change to those helpers affects
''' every method here at once.
''' </summary>
Public Class clsBeginDayProcedure
   Inherits clsDAL
   Implements IDisposable


    ''' <summary>
    ''' Fills a table named "InventoryList" in dsCustomer for one driver. Unlike
    ''' GetVehicleInspectionData, it does not remove an existing table of that name first, so what
    ''' happens to earlier rows depends on GetDataSet. The ByRef DataSet lets the caller keep using
    ''' the same instance after the call.
    ''' </summary>
    Function GetTankWagonInventory(ByVal strDriverId As String, ByRef dsCustomer As DataSet, ByRef strErrMsg As String) As Boolean
        Try
            Dim strSql As String = ""
            Dim sqlParams(0) As SqlParameter
            ' The driver id goes out as a fixed Char parameter of size 10. That is wider than the
            ' size 3 used for the driver id in GetInventory and the route and tank methods below.
            sqlParams(0) = New SqlParameter("@chrDriverID", SqlDbType.Char, 10, 1)
            sqlParams(0).Value = strDriverId
            strSql = "GetTankWagonInventory"
            ' A False result from the helper is turned into an exception carrying the helper's own
            ' strErrMsg text. Every failure, from the helper or from a thrown error, then goes
            ' through the single Catch block below.
            If GetDataSet(strSql, CommandType.StoredProcedure, sqlParams, dsCustomer, strErrMsg, "InventoryList") = False Then
                Throw New Exception(strErrMsg)
            End If
            Return True
        Catch ex As Exception
            ' On any failure the message is copied back to the caller and logged with its stack
            ' trace and the value of FindLineNumber. The method then returns False instead of
            ' letting the exception escape. The same pattern closes every data method in the
            ' class.
            strErrMsg = ex.Message
            WriteLog("ClsBeginDayProcedure: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Sends one truck id to a stored procedure that returns no rows. Success means only that
    ''' ExecuteNonQuery reported True, not that any row changed.
    ''' </summary>
    Public Function UpdateTruckID(ByVal strTruckID As String, ByRef strErrMsg As String) As Boolean
        Try
            Dim strSql As String = "UpdateTruckID"
            Dim arSqlParams(0) As SqlParameter
            ' Declared Char with size 30, so SqlClient sends at most 30 characters of strTruckID.
            arSqlParams(0) = New SqlParameter("@chrTruckID", SqlDbType.Char, 30, 1)
            arSqlParams(0).Value = strTruckID
            If Not ExecuteNonQuery(strSql, CommandType.StoredProcedure, arSqlParams, strErrMsg, 0) Then
                Throw New Exception(strErrMsg)
            End If
            Return True
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsBeginDayProcedure: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Builds the vehicle inspection table for one billing date and one driver. It also passes
    ''' three co-op text values through to the procedure. The results land in dsCustomer as
    ''' "tblVehicleInspection", which this method first removes so that each call rebuilds that
    ''' table.
    ''' </summary>
    Public Function GetVehicleInspectionData(ByVal dtBillingDate As Date, ByVal strDriverID As String, ByVal strCoopName As String, ByVal strCoopAdr1 As String, ByVal strCoopAdr2 As String, ByRef dsCustomer As DataSet, ByRef strErrMsg As String) As Boolean
        Try
            'Kill All Datatables if it already exists  
            If dsCustomer.Tables.Contains("tblVehicleInspection") = True Then
                ' Removing the old table inside the Try means that a dsCustomer of Nothing fails
                ' here. The method then logs the error and returns False rather than throwing to
                ' the caller.
                dsCustomer.Tables.Remove("tblVehicleInspection")
            End If

            Dim strSql As String = ""
            Dim sqlParams(4) As SqlParameter
            sqlParams(0) = New SqlParameter("@dtBillingDate", SqlDbType.DateTime, 1)
            sqlParams(0).Value = dtBillingDate
            sqlParams(1) = New SqlParameter("@chrLocNo", SqlDbType.Char, 3, 1)
            ' The driver id is sent under the parameter name @chrLocNo as three characters.
            ' InsertVehicleInspectionRecord and UpdateVehicleInspectionData use the same name and
            ' size, so all three address the same key.
            sqlParams(1).Value = strDriverID

            ' The co-op name and both address lines are each sent as Char parameters of size 30.
            ' None of them is read back by this method.
            sqlParams(2) = New SqlParameter("@chrCoopName", SqlDbType.Char, 30, 1)
            sqlParams(2).Value = strCoopName
            sqlParams(3) = New SqlParameter("@chrCoopAdr1", SqlDbType.Char, 30, 1)
            sqlParams(3).Value = strCoopAdr1
            sqlParams(4) = New SqlParameter("@chrCoopAdr2", SqlDbType.Char, 30, 1)
            sqlParams(4).Value = strCoopAdr2

            strSql = "GetVehicleInspectionData"
            ' The table name given here must match the one removed above, or the removal step
            ' would not clear earlier results.
            If GetDataSet(strSql, CommandType.StoredProcedure, sqlParams, dsCustomer, strErrMsg, "tblVehicleInspection") = False Then
                Throw New Exception(strErrMsg)
            End If
            Return True
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsBeginDayProcedure: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

    Function InsertVehicleInspectionRecord(ByVal dtBillingDate As Date, ByVal strInspectionTime As String, ByVal strDriverID As String, ByVal dblOdometer As Decimal, ByRef strErrMsg As String) As Boolean
        Try
            Dim strSql As String = "InsertVehicleInspectionRecord"
            Dim arSqlParams(3) As SqlParameter
            arSqlParams(0) = New SqlParameter("@dtBillingDate", SqlDbType.DateTime, 1)
            arSqlParams(0).Value = dtBillingDate
            arSqlParams(1) = New SqlParameter("@tmInspectionTime", SqlDbType.Char, 5, 1)
            ' The inspection time travels as a five-character Char, which fits an hours:minutes
            ' string such as "07:30" exactly.
            arSqlParams(1).Value = strInspectionTime
            arSqlParams(2) = New SqlParameter("@chrLocNo", SqlDbType.Char, 3, 1)
            arSqlParams(2).Value = strDriverID
            ' The odometer is a Decimal in VB and goes out as SqlDbType.Decimal, so no
            ' floating-point conversion happens on the way to the procedure.
            arSqlParams(3) = New SqlParameter("@numOdometer", SqlDbType.Decimal, 10, 1)
            arSqlParams(3).Value = dblOdometer

            If Not ExecuteNonQuery(strSql, CommandType.StoredProcedure, arSqlParams, strErrMsg, 0) Then
                Throw New Exception(strErrMsg)
            End If
            Return True
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsBeginDayProcedure: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Counts vehicle inspection records for a billing date only; no driver or location is passed.
    ''' The count comes back through an output parameter read after ExecuteNonQuery. The caller gets
    ''' the number through intRecordCount and uses the Boolean only for success.
    ''' </summary>
    Public Function CheckVehicleInspectionRecord(ByVal dtBillingDate As Date, ByRef intRecordCount As Integer, ByRef strErrMsg As String) As Boolean
        Try
            Dim strSql As String = "CheckVehicleInspectionRecord"
            Dim arSqlParams(1) As SqlParameter
            arSqlParams(0) = New SqlParameter("@dtBillingDate", SqlDbType.DateTime, 1)
            arSqlParams(0).Value = dtBillingDate
            arSqlParams(1) = New SqlParameter("@intRecordCount", SqlDbType.Int)
            ' Marking the parameter as Output is what lets the procedure's assignment to
            ' @intRecordCount be read from the parameter object once the command has run.
            arSqlParams(1).Direction = ParameterDirection.Output
            arSqlParams(1).Value = Nothing
            If Not ExecuteNonQuery(strSql, CommandType.StoredProcedure, arSqlParams, strErrMsg, 0) Then
                Throw New Exception(strErrMsg)
            End If
            ' The output value is converted to Integer on assignment. If the procedure leaves it
            ' NULL, the conversion from DBNull throws, and the Catch returns False with that
            ' message.
            intRecordCount = arSqlParams(1).Value
            Return True
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsBeginDayProcedure: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Sets one inspection column per call. The column is named by the caller through strColumnName
    ''' and receives a flag and a text value together, so each checkbox or note on an inspection
    ''' form costs one round trip. Which of the two values the procedure uses for a given column is
    ''' decided inside the procedure.
    ''' </summary>
    Public Function UpdateVehicleInspectionData(ByVal dtBillingDate As Date, ByVal strDriverID As String, ByVal BitValue As Boolean, ByVal strColumnName As String, ByVal strTaxValue As String, ByRef strErrMsg As String) As Boolean
        Try
            Dim strSql As String = "UpdateVehicleInspectionData"
            Dim arSqlParams(4) As SqlParameter
            arSqlParams(0) = New SqlParameter("@dtBillingDate", SqlDbType.DateTime, 1)
            arSqlParams(0).Value = dtBillingDate
            arSqlParams(1) = New SqlParameter("@chrLocNo", SqlDbType.Char, 3, 1)
            arSqlParams(1).Value = strDriverID
            arSqlParams(2) = New SqlParameter("@bitValue", SqlDbType.Char, 1, 1)
            ' The Boolean is mapped to the integer 1 or 0 and sent in a one-character Char
            ' parameter. For example, True becomes 1 and reaches the procedure as the character
            ' "1".
            arSqlParams(2).Value = IIf(BitValue = True, 1, 0)
            arSqlParams(3) = New SqlParameter("@chrColumnName", SqlDbType.Char, 50, 1)
            arSqlParams(3).Value = strColumnName
            ' The strTaxValue argument feeds @chrTextValue with room for 120 characters, which is
            ' more than the 50 allowed for the same parameter name in
            ' UpdateHosePipingInspectionData.
            arSqlParams(4) = New SqlParameter("@chrTextValue", SqlDbType.Char, 120, 1)
            arSqlParams(4).Value = strTaxValue
            If Not ExecuteNonQuery(strSql, CommandType.StoredProcedure, arSqlParams, strErrMsg, 0) Then
                Throw New Exception(strErrMsg)
            End If
            Return True
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsBeginDayProcedure: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

    Function CheckTranDayMonthInspectionRecord(ByVal dtBillingDate As DateTime, ByVal strDriverID As String, ByRef intRecordCount As Integer, ByRef strErrMsg As String) As Boolean
        Try
            Dim strSql As String = "CheckTranDayMonthInspectionRecord"

            Dim arSqlParams(2) As SqlParameter
            arSqlParams(0) = New SqlParameter("@dtbillingDate", SqlDbType.DateTime)
            arSqlParams(0).Value = dtBillingDate
            arSqlParams(1) = New SqlParameter("@chrLocation", SqlDbType.Char, 3)
            arSqlParams(1).Value = strDriverID
            arSqlParams(2) = New SqlParameter("@intRecordCount", SqlDbType.Int)
            ' No initial value is set before execution. Only the value written by the procedure is
            ' read back below.
            arSqlParams(2).Direction = ParameterDirection.Output

            If ExecuteNonQuery(strSql, CommandType.StoredProcedure, arSqlParams, strErrMsg, 0) = False Then
                Throw New Exception(strErrMsg)
            End If
            ' Read only after ExecuteNonQuery succeeds. A NULL output makes this conversion throw,
            ' which leads to a False return.
            intRecordCount = arSqlParams(2).Value
            Return True
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsBeginDayProcedure: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Inserts the record for a billing date and location, keyed the same way as
    ''' CheckTranDayMonthInspectionRecord and GetTranDayMonthInspectionData. Duplicate handling for
    ''' a date and location already present is left to the stored procedure.
    ''' </summary>
    Function InsertTranDayMonthInspectionRecord(ByVal dtBillingDate As DateTime, ByVal strDriverID As String, ByRef strErrMsg As String) As Boolean
        Try
            Dim strSql As String = "InsertTranDayMonthInspectionRecord"

            Dim arSqlParams(1) As SqlParameter
            arSqlParams(0) = New SqlParameter("@dtbillingDate", SqlDbType.DateTime)
            arSqlParams(0).Value = dtBillingDate
            arSqlParams(1) = New SqlParameter("@chrLocation", SqlDbType.Char, 3)
            arSqlParams(1).Value = strDriverID

            If ExecuteNonQuery(strSql, CommandType.StoredProcedure, arSqlParams, strErrMsg, 0) = False Then
                Throw New Exception(strErrMsg)
            End If

            Return True
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsBeginDayProcedure: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Loads the data for a billing date and location into dsGetTDM as "tblTDMInspection", after
    ''' dropping any earlier table of that name.
    ''' </summary>
    Function GetTranDayMonthInspectionData(ByVal dtBillingDate As DateTime, ByVal strDriverID As String, ByRef dsGetTDM As DataSet, ByRef strErrMsg As String) As Boolean

        'Kill All Datatables if it already exists  
        If dsGetTDM.Tables.Contains("tblTDMInspection") = True Then
            dsGetTDM.Tables.Remove("tblTDMInspection")
        End If

        Try
            Dim strSql As String = "GetTranDayMonthInspectionData"
            Dim arSqlParams(1) As SqlParameter
            arSqlParams(0) = New SqlParameter("@dtbillingDate", SqlDbType.DateTime)
            arSqlParams(0).Value = dtBillingDate
            arSqlParams(1) = New SqlParameter("@chrLocation", SqlDbType.Char, 3)
            arSqlParams(1).Value = strDriverID

            ' The table name matches the one removed above, so repeated calls replace the table
            ' rather than adding a second one.
            If GetDataSet(strSql, CommandType.StoredProcedure, arSqlParams, dsGetTDM, strErrMsg, "tblTDMInspection") = False Then
                Throw New Exception(strErrMsg)
            End If

            Return True
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsBeginDayProcedure: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Updates one named column of the record for a date and location with a flag only. Unlike
    ''' UpdateVehicleInspectionData, it takes no text value, and its arguments put the column name
    ''' before the flag.
    ''' </summary>
    Function UpdateTranDayMonthInspectionData(ByVal dtBillingDate As DateTime, ByVal strDriverID As String, ByVal strColumnName As String, ByVal bitValue As Boolean, ByRef strErrMsg As String) As Boolean
        Try
            Dim strSql As String = "UpdateTranDayMonthInspectionData"

            Dim arSqlParams(3) As SqlParameter
            arSqlParams(0) = New SqlParameter("@dtbillingDate", SqlDbType.DateTime)
            arSqlParams(0).Value = dtBillingDate
            arSqlParams(1) = New SqlParameter("@chrLocation", SqlDbType.Char, 3)
            arSqlParams(1).Value = strDriverID
            arSqlParams(2) = New SqlParameter("@chrColumnName", SqlDbType.Char, 50)
            arSqlParams(2).Value = strColumnName
            arSqlParams(3) = New SqlParameter("@bitvalue", SqlDbType.Char, 1)
            ' True is sent as 1 and False as 0, in a one-character Char parameter.
            arSqlParams(3).Value = IIf(bitValue = True, 1, 0)

            If ExecuteNonQuery(strSql, CommandType.StoredProcedure, arSqlParams, strErrMsg, 0) = False Then
                Throw New Exception(strErrMsg)
            End If

            Return True
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsBeginDayProcedure: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Fills "RoutesLocations" in the caller's DataSet with no parameters, so Nothing is handed to
    ''' GetDataSet in place of an array.
    ''' </summary>
    Function GetRoutesLocations(ByRef dsRoutesLocations As DataSet, ByRef strErrMsg As String) As Boolean
        Try
            Dim strSql As String = ""
            strSql = "GetRoutesLocations"
            If GetDataSet(strSql, CommandType.StoredProcedure, Nothing, dsRoutesLocations, strErrMsg, "RoutesLocations") = False Then
                Throw New Exception(strErrMsg)
            End If
            Return True
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsBeginDayProcedure: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

    Function UpdateLastUsedRoutesLocation(ByVal strLastUsedRoutesLocation As String, ByRef strErrMsg As String) As Boolean
        Try
            Dim strSql As String = "UpdateLastUsedRoutesLocation"

            Dim arSqlParams(0) As SqlParameter
            arSqlParams(0) = New SqlParameter("@chrLocNo", SqlDbType.Char, 3)
            arSqlParams(0).Value = strLastUsedRoutesLocation

            If ExecuteNonQuery(strSql, CommandType.StoredProcedure, arSqlParams, strErrMsg, 0) = False Then
                Throw New Exception(strErrMsg)
            End If

            Return True
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsBeginDayProcedure: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Fills "RouteList" for a driver id and a location value, each sent as three characters.
    ''' </summary>
    Function GetRouteList(ByVal strDriverID As String, ByVal strLocationValue As String, ByRef dsRouteList As DataSet, ByRef strErrMsg As String) As Boolean
        Try
            Dim strSql As String = ""
            strSql = "GetRouteList"
            Dim arSqlParams(1) As SqlParameter
            arSqlParams(0) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            arSqlParams(0).Value = strDriverID
            arSqlParams(1) = New SqlParameter("@chrLoc", SqlDbType.Char, 3)
            arSqlParams(1).Value = strLocationValue

            If GetDataSet(strSql, CommandType.StoredProcedure, arSqlParams, dsRouteList, strErrMsg, "RouteList") = False Then
                Throw New Exception(strErrMsg)
            End If
            Return True
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsBeginDayProcedure: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

    Function GetRouteListCount(ByRef intRowCount As Integer, ByRef strErrMsg As String) As Boolean
        Try
            Dim strSql As String = "GetRouteListCount"

            Dim arSqlParams(0) As SqlParameter
            arSqlParams(0) = New SqlParameter("@intRowCount", SqlDbType.Int)
            arSqlParams(0).Direction = ParameterDirection.Output

            If ExecuteNonQuery(strSql, CommandType.StoredProcedure, arSqlParams, strErrMsg, 0) = False Then
                Throw New Exception(strErrMsg)
            End If

            ' A NULL output value cannot be converted to Integer and would send the method down
            ' the False path.
            intRowCount = arSqlParams(0).Value

            Return True
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsBeginDayProcedure: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Runs a parameterless delete procedure. Since nothing narrows it from this side, every call
    ''' affects whatever rows the procedure itself selects.
    ''' </summary>
    Function DeleteDriverRoutes(ByRef strErrMsg As String) As Boolean
        Try
            Dim strSql As String = ""
            strSql = "DeleteDriverRoutes"
            If ExecuteNonQuery(strSql, CommandType.StoredProcedure, Nothing, strErrMsg, 0) = False Then
                Throw New Exception(strErrMsg)
            End If

            Return True
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsBeginDayProcedure: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Passes three VarChar(500) strings, two integer day limits, an integer will-call value and a
    ''' 30-character host type to the insert procedure. The first three parameter names and sizes
    ''' match GetRouteSelection, and the last three match the route view methods.
    ''' </summary>
    Function InsertDriverRoutes(ByVal strDmDriv As String, ByVal strDmrTpr As String, ByVal strRmRte As String, ByVal intMinDDay As Integer, ByVal intMaxDDay As Integer, ByVal intWillCall As Integer, ByVal strHostType As String, ByRef strErrMsg As String) As Boolean
        Try
            Dim strSql As String = "InsertDriverRoutes"

            Dim arSqlParams(6) As SqlParameter
            ' VarChar with size 500 sends the string as given, up to 500 characters, without the
            ' padding a fixed Char implies.
            arSqlParams(0) = New SqlParameter("@chrDmDriv", SqlDbType.VarChar, 500)
            arSqlParams(0).Value = strDmDriv
            arSqlParams(1) = New SqlParameter("@chrDmrTpr", SqlDbType.VarChar, 500)
            arSqlParams(1).Value = strDmrTpr
            arSqlParams(2) = New SqlParameter("@chrRmRte", SqlDbType.VarChar, 500)
            arSqlParams(2).Value = strRmRte
            arSqlParams(3) = New SqlParameter("@intMinDDay", SqlDbType.Int)
            arSqlParams(3).Value = intMinDDay
            arSqlParams(4) = New SqlParameter("@intMaxDDay", SqlDbType.Int)
            arSqlParams(4).Value = intMaxDDay
            arSqlParams(5) = New SqlParameter("@intWillCall", SqlDbType.Int)
            arSqlParams(5).Value = intWillCall
            arSqlParams(6) = New SqlParameter("@chrHostType", SqlDbType.Char, 30)
            arSqlParams(6).Value = strHostType

            If ExecuteNonQuery(strSql, CommandType.StoredProcedure, arSqlParams, strErrMsg, 0) = False Then
                Throw New Exception(strErrMsg)
            End If

            Return True
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsBeginDayProcedure: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Fills "RouteSelection" using the same three 500-character parameters that InsertDriverRoutes
    ''' sends, so a caller can pass identical strings to both.
    ''' </summary>
    Function GetRouteSelection(ByVal strDmDriv As String, ByVal strDmrTpr As String, ByVal strRmRte As String, ByRef dsRouteSelection As DataSet, ByRef strErrMsg As String) As Boolean
        Try
            Dim strSql As String = ""
            Dim sqlParams(2) As SqlParameter
            sqlParams(0) = New SqlParameter("@chrDmDriv", SqlDbType.VarChar, 500)
            sqlParams(0).Value = strDmDriv
            sqlParams(1) = New SqlParameter("@chrDmrTpr", SqlDbType.VarChar, 500)
            sqlParams(1).Value = strDmrTpr
            sqlParams(2) = New SqlParameter("@chrRmRte", SqlDbType.VarChar, 500)
            sqlParams(2).Value = strRmRte

            strSql = "GetRouteSelection"
            If GetDataSet(strSql, CommandType.StoredProcedure, sqlParams, dsRouteSelection, strErrMsg, "RouteSelection") = False Then
                Throw New Exception(strErrMsg)
            End If
            Return True
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsBeginDayProcedure: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Records two one-character settings. Each string is cut to its first character by the size-1
    ''' Char parameter, so for example "AB" would arrive as "A".
    ''' </summary>
    Function UpdateRouteLastUsed(ByVal strLastRouteOrder As String, ByVal strLastTanksToInclude As String, ByRef strErrMsg As String) As Boolean
        Try
            Dim strSql As String = "UpdateRouteLastUsed"

            Dim arSqlParams(1) As SqlParameter
            arSqlParams(0) = New SqlParameter("@chrLastRouteOrder", SqlDbType.Char, 1)
            arSqlParams(0).Value = strLastRouteOrder
            arSqlParams(1) = New SqlParameter("@chrLastTanksToInclude", SqlDbType.Char, 1)
            arSqlParams(1).Value = strLastTanksToInclude

            If ExecuteNonQuery(strSql, CommandType.StoredProcedure, arSqlParams, strErrMsg, 0) = False Then
                Throw New Exception(strErrMsg)
            End If

            Return True
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsBeginDayProcedure: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Fills a table literally named "dsGetRouteView" inside the dataset that carries the same
    ''' name. The procedure is filtered by a will-call integer, a host type and a one-character sort
    ''' order.
    ''' </summary>
    Function GetRouteView(ByVal intWillCall As Integer, ByVal chrHostType As String, ByVal chrSortOrder As String, ByRef dsGetRouteView As DataSet, ByRef strErrMsg As String) As Boolean
        Try
            Dim strSql As String = ""
            Dim sqlParams(2) As SqlParameter
            sqlParams(0) = New SqlParameter("@intWillCall", SqlDbType.Int)
            sqlParams(0).Value = intWillCall
            sqlParams(1) = New SqlParameter("@chrHostType", SqlDbType.Char, 30)
            sqlParams(1).Value = chrHostType
            sqlParams(2) = New SqlParameter("@chrSortOrder", SqlDbType.Char, 1)
            sqlParams(2).Value = chrSortOrder

            strSql = "GetRouteView"
            If GetDataSet(strSql, CommandType.StoredProcedure, sqlParams, dsGetRouteView, strErrMsg, "dsGetRouteView") = False Then
                Throw New Exception(strErrMsg)
            End If
            Return True
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsBeginDayProcedure: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Sends the same three parameters as GetRouteView, but the result goes into a table named
    ''' "Table". A caller that binds master and detail grids must look for that name rather than
    ''' "dsGetRouteView".
    ''' </summary>
    Function GetRouteViewMasterDetailGrid(ByVal intWillCall As Integer, ByVal chrHostType As String, ByVal chrSortOrder As String, ByRef dsGetRouteView As DataSet, ByRef strErrMsg As String) As Boolean
        Try
            Dim strSql As String = ""
            Dim sqlParams(2) As SqlParameter
            sqlParams(0) = New SqlParameter("@intWillCall", SqlDbType.Int)
            sqlParams(0).Value = intWillCall
            sqlParams(1) = New SqlParameter("@chrHostType", SqlDbType.Char, 30)
            sqlParams(1).Value = chrHostType
            sqlParams(2) = New SqlParameter("@chrSortOrder", SqlDbType.Char, 1)
            sqlParams(2).Value = chrSortOrder

            strSql = "GetRouteViewMasterDetailGrid"
            If GetDataSet(strSql, CommandType.StoredProcedure, sqlParams, dsGetRouteView, strErrMsg, "Table") = False Then
                Throw New Exception(strErrMsg)
            End If
            Return True
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsBeginDayProcedure: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Uses the same three parameters as GetRouteView and loads the result into "tblRoutePrint".
    ''' </summary>
    Function GetRouteViewNoDS(ByVal intWillCall As Integer, ByVal chrHostType As String, ByVal chrSortOrder As String, ByRef dsGetRouteView As DataSet, ByRef strErrMsg As String) As Boolean
        Try
            Dim strSql As String = ""
            Dim sqlParams(2) As SqlParameter
            sqlParams(0) = New SqlParameter("@intWillCall", SqlDbType.Int)
            sqlParams(0).Value = intWillCall
            sqlParams(1) = New SqlParameter("@chrHostType", SqlDbType.Char, 30)
            sqlParams(1).Value = chrHostType
            sqlParams(2) = New SqlParameter("@chrSortOrder", SqlDbType.Char, 1)
            sqlParams(2).Value = chrSortOrder

            strSql = "GetRouteViewNoDS"
            If GetDataSet(strSql, CommandType.StoredProcedure, sqlParams, dsGetRouteView, strErrMsg, "tblRoutePrint") = False Then
                Throw New Exception(strErrMsg)
            End If
            Return True
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsBeginDayProcedure: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Calls a different procedure but passes the same table name, "tblRoutePrint", as
    ''' GetRouteViewNoDS. Callers reading that table cannot tell from its name which of the two
    ''' produced it.
    ''' </summary>
    Function GetRouteViewDS(ByVal intWillCall As Integer, ByVal chrHostType As String, ByVal chrSortOrder As String, ByRef dsGetRouteView As DataSet, ByRef strErrMsg As String) As Boolean
        Try
            Dim strSql As String = ""
            Dim sqlParams(2) As SqlParameter
            sqlParams(0) = New SqlParameter("@intWillCall", SqlDbType.Int)
            sqlParams(0).Value = intWillCall
            sqlParams(1) = New SqlParameter("@chrHostType", SqlDbType.Char, 30)
            sqlParams(1).Value = chrHostType
            sqlParams(2) = New SqlParameter("@chrSortOrder", SqlDbType.Char, 1)
            sqlParams(2).Value = chrSortOrder

            strSql = "GetRouteViewDS"
            If GetDataSet(strSql, CommandType.StoredProcedure, sqlParams, dsGetRouteView, strErrMsg, "tblRoutePrint") = False Then
                Throw New Exception(strErrMsg)
            End If
            Return True
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsBeginDayProcedure: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function
    Function CheckHosePipingInspectionRecord(ByVal dtBillingDate As DateTime, ByRef intRecordCount As Integer, ByRef strErrMsg As String) As Boolean
        Try
            Dim strSql As String = "CheckHosePipingInspectionRecord"

            Dim arSqlParams(1) As SqlParameter
            arSqlParams(0) = New SqlParameter("@dtBillingDate", SqlDbType.DateTime)
            arSqlParams(0).Value = dtBillingDate
            arSqlParams(1) = New SqlParameter("@intRecordCount", SqlDbType.Int)
            arSqlParams(1).Value = Nothing
            ' Setting Value to Nothing before marking the parameter as Output has no effect on
            ' what is read back. Only the value the procedure writes is used.
            arSqlParams(1).Direction = ParameterDirection.Output

            If ExecuteNonQuery(strSql, CommandType.StoredProcedure, arSqlParams, strErrMsg, 0) = False Then
                Throw New Exception(strErrMsg)
            End If
            ' Converted to Integer only after a successful call. A NULL here ends in the Catch and
            ' a False result.
            intRecordCount = arSqlParams(1).Value
            Return True
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsBeginDayProcedure: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Inserts a hose and piping inspection record keyed only by billing date.
    ''' CheckHosePipingInspectionRecord uses the same key to count such records.
    ''' </summary>
    Function InsertHosePipingInspectionRecord(ByVal dtBillingDate As DateTime, ByRef strErrMsg As String) As Boolean
        Try
            Dim strSql As String = "InsertHosePipingInspectionRecord"

            Dim arSqlParams(0) As SqlParameter
            arSqlParams(0) = New SqlParameter("@dtBillingDate", SqlDbType.DateTime)
            arSqlParams(0).Value = dtBillingDate

            If ExecuteNonQuery(strSql, CommandType.StoredProcedure, arSqlParams, strErrMsg, 0) = False Then
                Throw New Exception(strErrMsg)
            End If

            Return True
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsBeginDayProcedure: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Loads hose and piping inspection data for a billing date into "tblHosePipingInspectionData".
    ''' This method does not remove an earlier table of that name first.
    ''' </summary>
    Function GetHosePipingInspectionData(ByVal dtBillingDate As DateTime, ByRef dsHosePipingInspection As DataSet, ByRef strErrMsg As String) As Boolean
        Try
            Dim strSql As String = ""
            Dim sqlParams(0) As SqlParameter
            sqlParams(0) = New SqlParameter("@dtBillingDate", SqlDbType.DateTime)
            sqlParams(0).Value = dtBillingDate

            strSql = "GetHosePipingInspectionData"
            If GetDataSet(strSql, CommandType.StoredProcedure, sqlParams, dsHosePipingInspection, strErrMsg, "tblHosePipingInspectionData") = False Then
                Throw New Exception(strErrMsg)
            End If
            Return True
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsBeginDayProcedure: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Updates one named hose and piping column with both a text value and a flag. Its arguments
    ''' put the flag before the text and the column name, an order different from both other update
    ''' methods, so callers must match this signature exactly.
    ''' </summary>
    Function UpdateHosePipingInspectionData(ByVal dtBillingDate As DateTime, ByVal blnCheckValue As Boolean, ByVal strTExtValue As String, ByVal strColumnName As String, ByRef strErrMsg As String) As Boolean
        Try
            Dim strSql As String = "UpdateHosePipingInspectionData"

            Dim arSqlParams(3) As SqlParameter
            arSqlParams(0) = New SqlParameter("@dtBillingDate", SqlDbType.DateTime)
            arSqlParams(0).Value = dtBillingDate
            ' The text value is limited to 50 characters here.
            arSqlParams(1) = New SqlParameter("@chrTextValue", SqlDbType.Char, 50)
            arSqlParams(1).Value = strTExtValue
            arSqlParams(2) = New SqlParameter("@chrColumnName", SqlDbType.Char, 50)
            arSqlParams(2).Value = strColumnName
            arSqlParams(3) = New SqlParameter("@bitValue", SqlDbType.Char, 1)
            ' Maps True to 1 and False to 0 before sending it as one character.
            arSqlParams(3).Value = IIf(blnCheckValue = True, 1, 0)

            If ExecuteNonQuery(strSql, CommandType.StoredProcedure, arSqlParams, strErrMsg, 0) = False Then
                Throw New Exception(strErrMsg)
            End If

            Return True
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsBeginDayProcedure: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Fills "tblInventory" for a three-character driver id. The caller's DataSet argument is named
    ''' as a schema holder, but it receives whatever rows the procedure returns.
    ''' </summary>
    Function GetInventory(ByVal strDriverID As String, ByRef dsInventorySchema As DataSet, ByRef strErrMsg As String) As Boolean
        Try
            Dim strSql As String = ""
            strSql = "GetInventory"
            Dim arSqlParams(0) As SqlParameter
            arSqlParams(0) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            arSqlParams(0).Value = strDriverID

            If GetDataSet(strSql, CommandType.StoredProcedure, arSqlParams, dsInventorySchema, strErrMsg, "tblInventory") = False Then
                Throw New Exception(strErrMsg)
            End If
            Return True
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsBeginDayProcedure: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' This checks whether an inventory item exists for a driver, and the count is returned
    ''' through intRecordCount.
    ''' </summary>
    Function CheckTankInventoryItem(ByVal strDriverID As String, ByVal strItemID As String, ByRef intRecordCount As Integer, ByRef strErrMsg As String) As Boolean
        Try
            Dim strSql As String = "CheckTankInventoryItem"

            Dim arSqlParams(2) As SqlParameter
            arSqlParams(0) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            arSqlParams(0).Value = strDriverID
            arSqlParams(1) = New SqlParameter("@chrItemID", SqlDbType.Char, 15)
            arSqlParams(1).Value = strItemID
            arSqlParams(2) = New SqlParameter("@intRecordCount", SqlDbType.Int)
            ' intRecordCount is sent in and the count the procedure selects is written back into it
            ' after a successful call.
            arSqlParams(2).Value = intRecordCount
            Dim strCount As String = ""

            ' Runs the procedure through ExecuteScalar, which hands back its first result as text
            ' in strCount rather than through an output parameter as the other Check methods do.
            If ExecuteScalar(strSql, CommandType.StoredProcedure, arSqlParams, strCount, strErrMsg) = False Then
                Throw New Exception(strErrMsg)
            End If
            ' Val reads the leading number from the text. "2" gives 2, and text with no leading
            ' digits gives 0, so the caller sees 0 rather than an error in that case.
            intRecordCount = Val(strCount)
            Return True
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsBeginDayProcedure: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Adds an item for a driver, keyed by the same three-character driver id and 15-character item
    ''' id that CheckTankInventoryItem uses.
    ''' </summary>
    Function InsertTankInventoryItem(ByVal strDriverID As String, ByVal strItemID As String, ByRef strErrMsg As String) As Boolean
        Try
            Dim strSql As String = "InsertTankInventoryItem"
            Dim arSqlParams(1) As SqlParameter
            arSqlParams(0) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            arSqlParams(0).Value = strDriverID
            arSqlParams(1) = New SqlParameter("@chrItemID", SqlDbType.Char, 15)
            arSqlParams(1).Value = strItemID

            If ExecuteNonQuery(strSql, CommandType.StoredProcedure, arSqlParams, strErrMsg, 0) = False Then
                Throw New Exception(strErrMsg)
            End If
            Return True
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsBeginDayProcedure: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Writes the full inventory state of one item for a driver. That state covers opening,
    ''' closing, loaded, returned and actual quantities, plus ticket, bp number, load date and load
    ''' time. The Double quantities are sent as Decimal parameters, so SqlClient converts each one
    ''' to decimal before it reaches the procedure.
    ''' </summary>
    Function UpdateTankInventory(ByVal strDriverID As String, ByVal strItemID As String, ByVal dblOpenInv As Double, ByVal dblCloseInv As Double, ByVal strTicketNo As String, ByVal strBpNo As String, ByVal dtLoadDate As Date, ByVal strLoadTime As String, ByVal dblLoaded As Double, ByVal dblReturned As Double, ByVal dblActualInv As Double, ByRef strErrMsg As String) As Boolean

        Try
            Dim strSql As String = "UpdateTankInventory"

            Dim arSqlParams(10) As SqlParameter
            ' For a stored procedure call, SqlClient matches parameters by name. The order of this
            ' array therefore need not follow the method's argument order or the procedure's
            ' declaration.
            arSqlParams(0) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            arSqlParams(0).Value = strDriverID
            arSqlParams(1) = New SqlParameter("@chrItemID", SqlDbType.Char, 15)
            arSqlParams(1).Value = strItemID
            arSqlParams(2) = New SqlParameter("@chrBpNo", SqlDbType.Char, 3)
            arSqlParams(2).Value = strBpNo
            ' The load time allows eight characters, enough for an hours:minutes:seconds string
            ' such as "14:05:30".
            arSqlParams(3) = New SqlParameter("@chrLoadTime", SqlDbType.Char, 8)
            arSqlParams(3).Value = strLoadTime
            arSqlParams(4) = New SqlParameter("@dtLoadDate", SqlDbType.DateTime)
            arSqlParams(4).Value = dtLoadDate
            arSqlParams(5) = New SqlParameter("@numOpenInv", SqlDbType.Decimal)
            arSqlParams(5).Value = dblOpenInv
            arSqlParams(6) = New SqlParameter("@numClosInv", SqlDbType.Decimal)
            arSqlParams(6).Value = dblCloseInv
            arSqlParams(7) = New SqlParameter("@numLoaded", SqlDbType.Decimal)
            arSqlParams(7).Value = dblLoaded
            arSqlParams(8) = New SqlParameter("@numReturned", SqlDbType.Decimal)
            arSqlParams(8).Value = dblReturned
            arSqlParams(9) = New SqlParameter("@numActualInv", SqlDbType.Decimal)
            arSqlParams(9).Value = dblActualInv
            ' The ticket number is sent in a nine-character Char, the same size GetBillOfLading
            ' uses for @chrTicketNo.
            arSqlParams(10) = New SqlParameter("@chrTicketNo", SqlDbType.Char, 9)
            arSqlParams(10).Value = strTicketNo


            If ExecuteNonQuery(strSql, CommandType.StoredProcedure, arSqlParams, strErrMsg, 0) = False Then
                Throw New Exception(strErrMsg)
            End If

            Return True
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsBeginDayProcedure: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Builds the bill of lading table "tblGetBillOfLading" from twelve inputs: driver id and name,
    ''' ticket, origin, load date and time, company and address lines, two phone values and a
    ''' location id. All are sent as input parameters, and the shared names and sizes let callers
    ''' reuse values passed to UpdateTankInventory.
    ''' </summary>
    Function GetBillOfLading(ByVal strDriverID As String, ByVal strDriverName As String, ByVal strTicketNo As String, ByVal strShipOrigin As String, ByVal strLoadTime As String _
                             , ByVal dtLoadDate As Date, ByVal strCompName As String, ByVal strAddr1 As String, ByVal strAddr2 As String, ByVal strEmergePhone As String, ByVal strCtOrPersPhone As String _
                             , ByVal strLocationID As String, ByRef dsGetBillOfLading As DataSet, ByRef strErrMsg As String) As Boolean
        Try
            Dim strSql As String = ""
            strSql = "GetBillOfLading"

            Dim arSqlParams(11) As SqlParameter
            arSqlParams(0) = New SqlParameter("@chrDriverID", SqlDbType.Char, 3)
            arSqlParams(0).Value = strDriverID
            arSqlParams(1) = New SqlParameter("@chrDriverName", SqlDbType.Char, 30)
            arSqlParams(1).Value = strDriverName
            arSqlParams(2) = New SqlParameter("@chrTicketNo", SqlDbType.Char, 9)
            arSqlParams(2).Value = strTicketNo
            arSqlParams(3) = New SqlParameter("@chrShipOrigin", SqlDbType.Char, 30)
            arSqlParams(3).Value = strShipOrigin
            arSqlParams(4) = New SqlParameter("@chrLoadTime", SqlDbType.Char, 8)
            arSqlParams(4).Value = strLoadTime
            arSqlParams(5) = New SqlParameter("@dtLoadDate", SqlDbType.DateTime)
            arSqlParams(5).Value = dtLoadDate
            arSqlParams(6) = New SqlParameter("@chrCompName", SqlDbType.Char, 30)
            arSqlParams(6).Value = strCompName
            arSqlParams(7) = New SqlParameter("@chrAddr1", SqlDbType.Char, 30)
            arSqlParams(7).Value = strAddr1
            arSqlParams(8) = New SqlParameter("@chrAddr2", SqlDbType.Char, 30)
            arSqlParams(8).Value = strAddr2
            arSqlParams(9) = New SqlParameter("@chrEmergePhone", SqlDbType.Char, 30)
            arSqlParams(9).Value = strEmergePhone
            ' This contact phone field allows 50 characters, while the emergency phone beside it
            ' allows 30.
            arSqlParams(10) = New SqlParameter("@chrCtOrPersPhone", SqlDbType.Char, 50)
            arSqlParams(10).Value = strCtOrPersPhone
            arSqlParams(11) = New SqlParameter("@chrLocationID", SqlDbType.Char, 3)
            arSqlParams(11).Value = strLocationID

            If GetDataSet(strSql, CommandType.StoredProcedure, arSqlParams, dsGetBillOfLading, strErrMsg, "tblGetBillOfLading") = False Then
                Throw New Exception(strErrMsg)
            End If

            Return True
        Catch ex As Exception
            strErrMsg = ex.Message
            WriteLog("ClsBeginDayProcedure: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function

#Region "Dispose"
    ' To detect redundant calls
    Private disposedValue As Boolean

    ' IDisposable
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        ' The flag stops the body from running twice. The disposing branch currently releases
        ' nothing, since the class holds no resources of its own.
        If Not Me.disposedValue Then
            If disposing Then
            End If
        End If
        ' Set after the check, whether or not disposing was True, so any later Dispose call skips
        ' the body.
        Me.disposedValue = True
    End Sub

    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(ByVal disposing As Boolean) above.
        Dispose(True)
        ' Tells the garbage collector not to run a finalizer for this instance, since
        ' Dispose(True) has already been called.
        GC.SuppressFinalize(Me)
    End Sub
#End Region

End Class
