Partial Public Class clsConfiguration : Inherits clsDAL


#Region " Class Level Variables "

#End Region


#Region "Update Product Prices"

    'This function sets the posted price of an item at a location
    Public Function UpdateProductPrices(ByVal strLocNo As String, ByVal strItemNo As String, _
                                        ByVal dmlPostedPrice As Decimal, ByRef strErrMsg As String) _
                                        As Boolean
        ' Every public method in this class keeps the same contract. It returns True on success.
        ' On any failure it puts a message into strErrMsg, writes it to the log and returns False,
        ' so the exception does not reach the caller.
        Try
            'StrProcName will hold the name of the procedure to be executed.
            Dim strProcName As String = "UpdateProductPrices"
            'An SqlParameter array parms is declared to store the parameters to be passed
            'to the stored procedure.
            Dim parms(2) As SqlClient.SqlParameter

            'Populate the parm list
            parms(0) = New SqlClient.SqlParameter("@chrLocNo", SqlDbType.Char, 3)
            ' A string that is Nothing leaves the parameter with no value, which ADO.NET does not
            ' send as SQL NULL. Only DBNull.Value sends NULL.
            parms(0).Value = strLocNo
            ' The location goes as a char of 3 and the item as a char of 15. A shorter value such
            ' as "12" is space padded to the declared width when held as SQL char.
            parms(1) = New SqlClient.SqlParameter("@chrItemNo", SqlDbType.Char, 15)
            parms(1).Value = strItemNo
            parms(2) = New SqlClient.SqlParameter("@numPostedPrice", SqlDbType.Decimal, 14)
            ' The price goes to the procedure exactly as given. No rounding or range check is done
            ' here, so a zero or negative price is passed on unchanged.
            parms(2).Value = dmlPostedPrice

            'Call the ExecuteNonQuery method of the DAL class to Update the posted price in the Database.
            'If the query fails to execute because of some reason, the function returns a false.
            If ExecuteNonQuery(strProcName, CommandType.StoredProcedure, parms, strErrMsg) = False Then
                ' A False from ExecuteNonQuery is turned into an exception so this failure takes
                ' the same logging path as a thrown error. The exception carries the DAL's own
                ' text, so after the catch strErrMsg holds that same text.
                Throw New Exception(strErrMsg)
            End If

            ' Reached only when ExecuteNonQuery returned True.
            Return True
        Catch Ex As Exception
            'Error in setting the posted price in the Database
            'Send this error in the log file and exit the function by returning a value False
            strErrMsg = Ex.Message
            ' The log entry carries the stack trace and the line number from FindLineNumber, which
            ' the message returned to the caller leaves out.
            WriteLog("ClsConfiguration: Error Message:" & Ex.Message & _
                    "Error Description :" & Ex.StackTrace & " Line No: " & _
                    FindLineNumber(Ex))
            Return False
        End Try
    End Function
#End Region

#Region "Update ConfigPage1 Values"

    'This function gets all the data from the Ticket Message Table
    'and stores it in the dataset that is passed to it.
    Public Function GetTicketMessage(ByRef dsLaptopConfigone As DataSet, ByRef strErrMsg As String) As Boolean
        ' The ByRef parameter hides the class field of the same name, so the caller's DataSet is
        ' the one filled. Passing Nothing as the parameter list calls the procedure with no
        ' arguments, and the rows land in a table named tblmessage.
        Try
            'strProcName will hold the name of the procedure to be executed.
            Dim strProcName As String = "GetTicketMessage"

            'Get all the data in the Ticket Message Table.
            ' If the function returns False because of some reason then this
            'method will return False by throwing an error and stating that no
            'Data was found in the Ticket Message Table.
            If GetDataSet(strProcName, CommandType.StoredProcedure, Nothing, dsLaptopConfigone, _
                        strErrMsg, "tblmessage") = False Then
                Throw New Exception(strErrMsg)
            End If


            'Method was executed successfully, so return a value of True
            Return True
        Catch Ex As Exception
            'Error in filling the Dataset with the Data from the Ticket Message table. So
            'send this error to the log file and exit the function by returning a value False
            strErrMsg = Ex.Message
            WriteLog("ClsConfiguration: Error Message:" & Ex.Message & _
                    "Error Description :" & Ex.StackTrace & " Line No: " & _
                    FindLineNumber(Ex))
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Sets one ticket message. strId picks the row and is sent as a char of 25, and strParamValue
    ''' is its text as a char of 400.
    ''' </summary>
    Public Function UpdateTicketMessage(ByVal strId As String, ByVal strParamValue As String, _
                                         ByRef strErrmsg As String) As Boolean
        Try

            'strProcname will hold the nameof the procedure to be executed
            Dim strProcName As String = "UpdateTicketMessage"
            ' Dim parms(1) gives two elements, because Visual Basic arrays are declared by upper
            ' bound. Adding a third parameter means raising the bound to 2.
            Dim parms(1) As SqlClient.SqlParameter
            parms(0) = New SqlClient.SqlParameter("@chrID", SqlDbType.Char, 25)
            parms(0).Value = strId
            parms(1) = New SqlClient.SqlParameter("@vchrParamValue", SqlDbType.Char, 400)
            parms(1).Value = strParamValue

            If ExecuteNonQuery(strProcName, CommandType.StoredProcedure, parms, strErrmsg) = False Then
                ' This fixed sentence replaces whatever ExecuteNonQuery wrote into strErrmsg. The
                ' catch copies Ex.Message back, so both the caller and the log see only this
                ' sentence, not the DAL's detail.
                Throw New Exception("An error has occurred updating the configuration data.")
            End If
            Return True


        Catch Ex As Exception
            strErrmsg = Ex.Message
            WriteLog("ClsConfiguration: Error Message:" & Ex.Message & _
                    "Error Description :" & Ex.StackTrace & " Line No: " & _
                    FindLineNumber(Ex))
            Return False
        End Try

    End Function


#End Region
#Region "Get System Setup Page 2"
    'Function to get Version 4.1 data for page 2, added date
    'rollover hour time field.
    'This function gets all the data from the SystemSetup Table (Page2)
    'and stores it in the dataset that is passed to it.
    Public Function GetSystemSetupPageTwo(ByRef dsSystemSetupPageTwo As DataSet, ByRef strErrMsg As String) As Boolean
        ' Reads system setup page two with no parameters into tblSystemSetupPageTwo. On failure
        ' the DAL's own message is kept.
        Try
            'strProcName will hold the name of the procedure to be executed.
            Dim strProcName As String = "GetSystemSetupPageTwo"

            'Get all the data in the SystemSetup Table (Page2).
            ' If the function returns False because of some reason then this
            'method will return False by throwing an error and stating that no
            'Data was found in the SystemSetup Table (Page2).
            If GetDataSet(strProcName, CommandType.StoredProcedure, Nothing, dsSystemSetupPageTwo, _
                        strErrMsg, "tblSystemSetupPageTwo") = False Then
                ' The system setup page reads rethrow the DAL's own message, so callers get the
                ' specific cause. The laptop page reads further down replace it with a fixed
                ' sentence.
                Throw New Exception(strErrMsg)
            End If


            'Method was executed successfully, so return a value of True
            Return True
        Catch Ex As Exception
            'Error in filling the Dataset with the Data from the SystemSetup T2. So
            'send this error to the log file and exit the function by returning a value False
            strErrMsg = Ex.Message
            WriteLog("ClsConfiguration: Error Message:" & Ex.Message & _
                    "Error Description :" & Ex.StackTrace & " Line No: " & _
                    FindLineNumber(Ex))
            Return False
        End Try
    End Function


#End Region

#Region "Update Interfaces Menu Values"

    'This function gets all the data from the SystemSetup Table
    'and stores it in the dataset that is passed to it.
    Public Function GetSystemSetupPageOne(ByRef dsSystemSetupPageOne As DataSet, ByRef strErrMsg As String) As Boolean
        ' Reads system setup page one with no parameters into tblSystemSetupPageOne. On failure
        ' the DAL's own message is kept.
        Try
            'strProcName will hold the name of the procedure to be executed.
            Dim strProcName As String = "GetSystemSetupPageOne"

            'Get all the data in the SystemSetup Table (Page1).
            ' If the function returns False because of some reason then this
            'function will return False by throwing an error and stating that no
            'Data was found in the SystemSetup Table.
            If GetDataSet(strProcName, CommandType.StoredProcedure, Nothing, dsSystemSetupPageOne, _
                        strErrMsg, "tblSystemSetupPageOne") = False Then
                Throw New Exception(strErrMsg)
            End If


            'Method was executed successfully, so return a value of True
            Return True
        Catch Ex As Exception
            'Error in filling the Dataset with the Data from the SystemSetup table. So
            'send this error to the log file and exit the function by returning a value False
            strErrMsg = Ex.Message
            WriteLog("ClsConfiguration: Error Message:" & Ex.Message & _
                    "Error Description :" & Ex.StackTrace & " Line No: " & _
                    FindLineNumber(Ex))
            Return False
        End Try
    End Function


#End Region

#Region "Get System Setup Page Three"
    'Function to retrieve the price level data for the equipment tab on page three

    Public Function GetSystemLPItems(ByRef dsSystemLPItems As DataSet, ByRef strErrMsg As String) As Boolean
        ' No parameters are passed, so the procedure alone decides which price level rows come
        ' back. They land in tblSystemLPItems.
        Try
            'StrProcName will hold the name of the procedure to be executed.
            Dim strProcName As String = "GetSystemLPItems"
            'If the function returns False because of some reason then this
            'function will return False by throwing an error.
            If GetDataSet(strProcName, CommandType.StoredProcedure, Nothing, dsSystemLPItems, _
                       strErrMsg, "tblSystemLPItems") = False Then
                Throw New Exception(strErrMsg)
            End If

            'Method was executed successfully, so return a value of True
            Return True
        Catch Ex As Exception
            'Error in Executing the Query. So send this error to the log file
            'and exit the function by returning a value False
            strErrMsg = Ex.Message
            WriteLog("ClsConfiguration: Error Message:" & Ex.Message & _
                    "Error Description :" & Ex.StackTrace & " Line No: " & _
                    FindLineNumber(Ex))
            Return False
        End Try
    End Function

#End Region
#Region "Update Interfaces Menu PETRO Values"

    'This function gets the PETRO settings
    Public Function GetSystemSplPetro(ByRef dsSystemSplPetro As DataSet, ByRef strErrMsg As String) As Boolean
        ' Reads the PETRO settings with no parameters into tblSystemSplPetro. On failure the DAL's
        ' own message is kept.
        Try

            'StrProcName will hold the name of the procedure to be executed.
            Dim strProcName As String = "GetSystemSplPetro"
            'If the function returns False because of some reason then this
            'function will return False by throwing an error.
            If GetDataSet(strProcName, CommandType.StoredProcedure, Nothing, dsSystemSplPetro, _
                       strErrMsg, "tblSystemSplPetro") = False Then
                Throw New Exception(strErrMsg)
            End If

            'Method was executed successfully, so return a value of True
            Return True
        Catch Ex As Exception
            'Error in Executing the Query. So send this error to the log file
            'and exit the function by returning a value False
            strErrMsg = Ex.Message
            WriteLog("ClsConfiguration: Error Message:" & Ex.Message & _
                    "Error Description :" & Ex.StackTrace & " Line No: " & _
                    FindLineNumber(Ex))
            Return False
        End Try
    End Function


#End Region

#Region "Get System Setup Page 5"

    'Changes for ETS/LE interface
    Public Function GetSystemSetupPageFive(ByRef dsSystemSetupPageFive As DataSet, ByRef strErrMsg As String) As Boolean
        ' Reads system setup page five into tblSystemSetupPageFive. On failure the DAL's own
        ' message is kept.
        Try

            'strProcName will hold the name of the procedure to be executed.
            Dim strProcName As String = "GetSystemSetupPageFive"

            'Get all the data in the SystemSetup Table (Page5).
            ' If the function returns False because of some reason then this
            'method will return False by throwing an error and stating that no
            'Data was found in the SystemSetup Table.
            If GetDataSet(strProcName, CommandType.StoredProcedure, Nothing, dsSystemSetupPageFive, _
                        strErrMsg, "tblSystemSetupPageFive") = False Then
                Throw New Exception(strErrMsg)
            End If


            'Method was executed successfully, so return a value of True
            Return True
        Catch Ex As Exception
            'Error in filling the Dataset with the Data from the SystemSetup table. So
            'send this error to the log file and exit the function by returning a value False
            strErrMsg = Ex.Message
            WriteLog("ClsConfiguration: Error Message:" & Ex.Message & _
                    "Error Description :" & Ex.StackTrace & " Line No: " & _
                    FindLineNumber(Ex))
            Return False
        End Try
    End Function


#End Region
    'Setup page code for Scan Discount Screen.

#Region "Get System Setup Page Six"

    ''' <summary>
    ''' Reads system setup page six into tblSystemSetupPageSix with no parameters. On failure the
    ''' DAL's own message is kept.
    ''' </summary>
    Public Function GetSystemSetupPageSix(ByRef dsSystemSetupPageSix As DataSet, ByRef strErrMsg As String) As Boolean
        Try

            'strProcName will hold the name of the procedure to be executed.
            Dim strProcName As String = "GetSystemSetupPageSix"

            'Get all the data in the SystemSetup Table (Page6).
            ' If the function returns False because of some reason then this
            'method will return False by throwing an error and stating that no
            'Data was found in the SystemSetupPageSix Table.
            If GetDataSet(strProcName, CommandType.StoredProcedure, Nothing, dsSystemSetupPageSix, _
                        strErrMsg, "tblSystemSetupPageSix") = False Then
                Throw New Exception(strErrMsg)
            End If


            'Method was executed successfully, so return a value of True
            Return True
        Catch Ex As Exception
            'Error in filling the Dataset with the Data from the SystemSetup table. So
            'send this error to the log file and exit the function by returning a value False
            strErrMsg = Ex.Message
            WriteLog("ClsConfiguration: Error Message:" & Ex.Message & _
                    "Error Description :" & Ex.StackTrace & " Line No: " & _
                    FindLineNumber(Ex))
            Return False
        End Try
    End Function


#End Region

#Region "Get System Setup Page Seven"
    'Changes from Version3.7 to Version 4.1

    Public Function GetSystemSetupPageSeven(ByRef dsSystemSetupPageSeven As DataSet, ByRef strErrMsg As String) As Boolean
        ' Same pattern as the other system setup reads: no parameters, table
        ' tblSystemSetupPageSeven, and the DAL's message kept on failure.
        Try

            Dim strProcName As String = "GetSystemSetupPageSeven"

            If GetDataSet(strProcName, CommandType.StoredProcedure, Nothing, dsSystemSetupPageSeven, _
            strErrMsg, "tblSystemSetupPageSeven") = False Then
                Throw New Exception(strErrMsg)
            End If

            Return True
        Catch Ex As Exception
            strErrMsg = Ex.Message
            WriteLog("ClsConfiguration: Error Message:" & Ex.Message & _
            "Error Description :" & Ex.StackTrace & " Line No: " & _
            FindLineNumber(Ex))
            Return False
        End Try
    End Function
#End Region

#Region "Get System Setup Page Eight"

    'this setup page is for the BMS Interface tab
    'Changes from Version3.7 to Version 4.1

    Public Function GetSystemSetupPageEight(ByRef dsSystemSetupPageEight As DataSet, ByRef strErrMsg As String) As Boolean
        ' Reads system setup page eight into tblSystemSetupPageEight. On failure the DAL's own
        ' message is kept.
        Try

            'strProcName will hold the name of the procedure to be executed.
            Dim strProcName As String = "GetSystemSetupPageEight"

            'Get all the data in the SystemSetup Table (Page8).
            ' If the function returns False because of some reason then this
            'method will return False by throwing an error and stating that no
            'Data was found in the SystemSetup Table.
            If GetDataSet(strProcName, CommandType.StoredProcedure, Nothing, dsSystemSetupPageEight, _
                        strErrMsg, "tblSystemSetupPageEight") = False Then
                Throw New Exception(strErrMsg)
            End If


            'Method was executed successfully, so return a value of True
            Return True
        Catch Ex As Exception
            'Error in filling the Dataset with the Data from the SystemSetup table. So
            'send this error to the log file and exit the function by returning a value False
            strErrMsg = Ex.Message
            WriteLog("ClsConfiguration: Error Message:" & Ex.Message & _
                    "Error Description :" & Ex.StackTrace & " Line No: " & _
                    FindLineNumber(Ex))
            Return False
        End Try
    End Function


#End Region

#Region "Get System Setup Page Nine"

    'Changes from Version3.7 to Version 4.1

    Public Function GetSystemSetupPageNine(ByRef dsSystemSetupPageEight As DataSet, ByRef strErrMsg As String) As Boolean
        ' The rows go into a table named tblSystemSetupPageNine inside whatever DataSet the caller
        ' passes as dsSystemSetupPageEight.
        Try

            'strProcName will hold the name of the procedure to be executed.
            Dim strProcName As String = "GetSystemSetupPageNine"

            'Get all the data in the SystemSetup Table (Page9).
            ' If the function returns False because of some reason then this
            'method will return False by throwing an error and stating that no
            'Data was found in the SystemSetup Table.
            If GetDataSet(strProcName, CommandType.StoredProcedure, Nothing, dsSystemSetupPageEight, _
                        strErrMsg, "tblSystemSetupPageNine") = False Then
                Throw New Exception(strErrMsg)
            End If


            'Method was executed successfully, so return a value of True
            Return True
        Catch Ex As Exception
            'Error in filling the Dataset with the Data from the SystemSetup table. So
            'send this error to the log file and exit the function by returning a value False
            strErrMsg = Ex.Message
            WriteLog("ClsConfiguration: Error Message:" & Ex.Message & _
                    "Error Description :" & Ex.StackTrace & " Line No: " & _
                    FindLineNumber(Ex))
            Return False
        End Try
    End Function


#End Region

#Region "Update ConfigPage2 Values"

    'This function sets a configuration value
    Public Function UpdateConfigurationData(ByVal strCharID As String, ByVal strParamValue As String, _
                                  ByRef strErrMsg As String) As Boolean
        ' The value is sent as a char of 75, much narrower than the 400 and 480 used for ticket
        ' and terms text.
        Try
            'StrProcName will hold the name of the procedure to be executed.
            Dim strProcName As String = "UpdateConfigurationData"
            'An SqlParameter array parms is declared to store the parameters to be passed
            'to the stored procedure.
            Dim parms(1) As SqlClient.SqlParameter

            'Populate the parm list
            'Changed size of ID
            parms(0) = New SqlClient.SqlParameter("@chrID", SqlDbType.Char, 25, 1)
            ' This update trims the ID before sending it, while the ticket and terms updates send
            ' theirs as given. A strCharID of Nothing makes Trim raise a NullReferenceException,
            ' which the catch turns into a False result carrying the framework's message.
            parms(0).Value = strCharID.Trim
            parms(1) = New SqlClient.SqlParameter("@chrParamValue", SqlDbType.Char, 75, 1)
            parms(1).Value = strParamValue

            'Call the ExecuteNonQuery method of the DAL class to Update the configuration value in the Database.
            'If the query fails to execute because of some reason, the function returns a false.
            If ExecuteNonQuery(strProcName, CommandType.StoredProcedure, parms, strErrMsg) = False Then
                Throw New Exception(strErrMsg)
            End If

            Return True
        Catch Ex As Exception
            'Error in setting the configuration value in the Database
            'Send this error in the log file and exit the function by returning a value False
            strErrMsg = Ex.Message
            WriteLog("ClsConfiguration: Error Message:" & Ex.Message & _
                    "Error Description :" & Ex.StackTrace & " Line No: " & _
                    FindLineNumber(Ex))
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Sets one terms message by ID. The ID goes as a char of 30 and the text as a char of 480,
    ''' wider than the 25 and 400 used for ticket messages.
    ''' </summary>
    Public Function UpdateTermsMessage(ByVal strCharID As String, ByVal strParamValue As String, _
                               ByRef strErrMsg As String) As Boolean
        Try
            'StrProcName will hold the name of the procedure to be executed.
            Dim strProcName As String = "UpdateTermsMessage"
            'An SqlParameter array parms is declared to store the parameters to be passed
            'to the stored procedure.
            Dim parms(1) As SqlClient.SqlParameter

            'Populate the parm list
            'Changed size of ID
            parms(0) = New SqlClient.SqlParameter("@chrID", SqlDbType.Char, 30, 1)
            ' Unlike UpdateConfigurationData, the ID is not trimmed here, so leading or trailing
            ' spaces are sent as part of it.
            parms(0).Value = strCharID
            parms(1) = New SqlClient.SqlParameter("@vchrParamValue", SqlDbType.Char, 480, 1)
            parms(1).Value = strParamValue

            'Call the ExecuteNonQuery method of the DAL class to Update the terms message in the Database.
            'If the query fails to execute because of some reason, the function returns a false.
            If ExecuteNonQuery(strProcName, CommandType.StoredProcedure, parms, strErrMsg) = False Then
                Throw New Exception(strErrMsg)
            End If

            Return True
        Catch Ex As Exception
            'Error in setting the terms message in the Database
            'Send this error in the log file and exit the function by returning a value False
            strErrMsg = Ex.Message
            WriteLog("ClsConfiguration: Error Message:" & Ex.Message & _
                    "Error Description :" & Ex.StackTrace & " Line No: " & _
                    FindLineNumber(Ex))
            Return False
        End Try
    End Function

#End Region

#Region "Get ConfigPage1 Values"
    'This function Gets all the data from the ConfigPage Table
    'and stores it in the dataset that is passed to it.
    Public Function GetLaptopSetupPageOne(ByRef dsLaptopSetUpone As DataSet, ByRef strErrMsg As String) As Boolean
        ' Reads laptop setup page one into a table named tblConfigPage. GetLaptopSetupPageTwo,
        ' Three and Four, GetPriceLevel and GetPrepaidFuelItems use the same table name. In a
        ' shared DataSet, the table name alone does not show which procedure produced the rows.
        Try
            'strProcName will hold the name of the procedure to be executed.
            Dim strProcName As String = "GetLaptopSetupPageOne"

            'Get all the data in the ConfigPage Table. If the function returns
            'False because of some reason then this method will return False
            'by throwing an error and stating that no Data was found
            'in the ConfigPage Table.
            If GetDataSet(strProcName, CommandType.StoredProcedure, Nothing, dsLaptopSetUpone, _
                        strErrMsg, "tblConfigPage") = False Then
                ' A fixed sentence is thrown here, so the message GetDataSet put in strErrMsg is
                ' overwritten in the catch and never logged.
                Throw New Exception("An error has occurred selecting the configuration data.")
            End If


            'Method was executed successfully, so return a value of True
            Return True
        Catch Ex As Exception
            'Error in filling the Dataset with the Data from the ConfigPage table. So
            'send this error to the log file and exit the function by returning a value False
            strErrMsg = Ex.Message
            WriteLog("ClsConfiguration: Error Message:" & Ex.Message & _
                    "Error Description :" & Ex.StackTrace & " Line No: " & _
                    FindLineNumber(Ex))
            Return False
        End Try
    End Function

#End Region

#Region "Get ConfigPage2 Values"

    'More fields from 4.1 changes, page 3 data.
    Public Function GetLaptopSetupPageTwo(ByRef dsLaptopSetUptwo As DataSet, ByRef strErrMsg As String) As Boolean
        ' Reads laptop setup page two into tblConfigPage. On failure the caller gets the fixed
        ' sentence, not the DAL's text.
        Try
            'strProcName will hold the name of the procedure to be executed.
            Dim strProcName As String = "GetLaptopSetupPageTwo"

            'Get all the data in the ConfigPage Table. If the function returns
            'False because of some reason then this method will return False
            'by throwing an error and stating that no Data was found
            'in the ConfigPage Table.
            If GetDataSet(strProcName, CommandType.StoredProcedure, Nothing, dsLaptopSetUptwo, _
                        strErrMsg, "tblConfigPage") = False Then
                Throw New Exception("An error has occurred selecting the configuration data.")
            End If


            'Method was executed successfully, so return a value of True
            Return True
        Catch Ex As Exception
            'Error in filling the Dataset with the Data from the ConfigPage table. So
            'send this error to the log file and exit the function by returning a value False
            strErrMsg = Ex.Message
            WriteLog("ClsConfiguration: Error Message:" & Ex.Message & _
                    "Error Description :" & Ex.StackTrace & " Line No: " & _
                    FindLineNumber(Ex))
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Reads laptop setup page three into tblConfigPage, with the same fixed failure sentence as
    ''' pages one and two.
    ''' </summary>
    Public Function GetLaptopSetupPageThree(ByRef dsLaptopSetUpthree As DataSet, ByRef strErrMsg As String) As Boolean
        Try
            'strProcName will hold the name of the procedure to be executed.
            Dim strProcName As String = "GetLaptopSetupPageThree"

            'Get all the data in the ConfigPage Table. If the function returns
            'False because of some reason then this method will return False
            'by throwing an error and stating that no Data was found
            'in the ConfigPage Table.
            If GetDataSet(strProcName, CommandType.StoredProcedure, Nothing, dsLaptopSetUpthree, _
                        strErrMsg, "tblConfigPage") = False Then
                Throw New Exception("An error has occurred selecting the configuration data.")
            End If


            'Method was executed successfully, so return a value of True
            Return True
        Catch Ex As Exception
            'Error in filling the Dataset with the Data from the ConfigPage table. So
            'send this error to the log file and exit the function by returning a value False
            strErrMsg = Ex.Message
            WriteLog("ClsConfiguration: Error Message:" & Ex.Message & _
                    "Error Description :" & Ex.StackTrace & " Line No: " & _
                    FindLineNumber(Ex))
            Return False
        End Try
    End Function

#End Region


#Region "Get Laptop Config Display Code for Terms"

    'This function gets the Terms Display Code from the configpage table
    'can be either 1 or 2
    Public Function GetTermsDisplayCode(ByRef strParamValue As String, ByRef strErrMsg As String) As Boolean

        ' Reads the terms display code through ExecuteNonQuery with a single parameter. No result
        ' set is read.
        Try
            'StrProcName will hold the name of the procedure to be executed.
            Dim strProcName As String = "GetTermsDisplayCode"

            'An SqlParameter array parms is declared to store the parameters to be passed
            'to the stored procedure.
            Dim parms(0) As SqlClient.SqlParameter

            'Populate the parm list
            parms(0) = New SqlClient.SqlParameter("@chrParamValue", SqlDbType.Char, 1)
            parms(0).Direction = ParameterDirection.Output
            parms(0).Value = strParamValue


            'Call the ExecuteNonQuery method of the DAL class to Read the terms code
            'in the Database. If the query fails to execute because of some
            'reason, the function returns a false.
            If ExecuteNonQuery(strProcName, CommandType.StoredProcedure, parms, strErrMsg) = False Then
                ' The fixed sentence overwrites the DAL's message in strErrMsg, as in the laptop
                ' page reads.
                Throw New Exception("An error has occurred extracting the terms code data.")
            End If
            strParamValue = parms(0).Value.ToString()

            Return True
        Catch Ex As Exception
            'Error in Reading the terms code from the database. So
            'send this error to the log file and exit the function by returning a value False
            strErrMsg = Ex.Message

            WriteLog("ClsConfiguration: Error Message:" & Ex.Message & _
                    "Error Description :" & Ex.StackTrace & " Line No: " & _
                    FindLineNumber(Ex))
            Return False
        End Try

    End Function
#End Region

#Region "Get Terms Message"

    'This function gets all the data from the Terms Message Table
    'and stores it in the dataset that is passed to it.

    Public Function GetLaptopTermsMessage(ByRef dslaptopTMsg As DataSet, ByVal strErrMsg As String) As Boolean

        ' strErrMsg is ByVal in this method, so the message set in the catch stays local. A caller
        ' learns of a failure only from the False result and the log entry.
        Try
            'strProcName will hold the name of the procedure to be executed.
            Dim strProcName As String = "GetLaptopTermsMessage"

            'Get all the terms message data in the tblTermsMessage Table. If the function returns
            'False because of some reason then this method will return False
            'by throwing an error and stating that no Data was found
            'in the tblTermsMessage Table.
            If GetDataSet(strProcName, CommandType.StoredProcedure, Nothing, dslaptopTMsg, _
                        strErrMsg, "tblTermsMessage") = False Then
                ' The fixed sentence here is what gets logged. The caller gets only the False
                ' result.
                Throw New Exception("An error has occurred selecting the terms message data")
            End If
            'Method was executed successfully, so return a value of True
            Return True
        Catch Ex As Exception
            'Error in filling the Dataset with the Data from the TermsMessage table. So
            'send this error to the log file and exit the function by returning a value False
            strErrMsg = Ex.Message
            WriteLog("ClsConfiguration: Error Message:" & Ex.Message & _
                    "Error Description :" & Ex.StackTrace & " Line No: " & _
                    FindLineNumber(Ex))
            Return False
        End Try
    End Function

#End Region

#Region "Get Price Level Retail for Laptop"

    ''' <summary>
    ''' Runs GetPriceLevelDisplayCode with strParamValue sent as a two-character char parameter. No
    ''' result set is read.
    ''' </summary>
    Public Function GetPriceLevelDisplayCode(ByRef strParamValue As String, ByRef strErrMsg As String) As Boolean

        Try
            'strProcName will hold the name of the procedure to be executed.
            Dim strProcName As String = "GetPriceLevelDisplayCode"
            'An SqlParameter array parms is declared to store the parameters to be passed
            'to the stored procedure.
            Dim parms(0) As SqlClient.SqlParameter

            'Populate the parms list with the appropriate data
            parms(0) = New SqlClient.SqlParameter("@chrParamValue", SqlDbType.Char, 2)
            parms(0).Value = strParamValue

            If ExecuteNonQuery(strProcName, CommandType.StoredProcedure, parms, strErrMsg) = False Then
                ' The fixed sentence replaces the DAL's message, so the caller and the log see
                ' only this text.
                Throw New Exception("An error has occurred extracting the price level code data")
            End If

            'Method was executed successfully, so return a value of True
            Return True
        Catch Ex As Exception
            'Error in Executing the Query. So send this error to the log file
            'and exit the function by returning a value False
            strErrMsg = Ex.Message
            WriteLog("ClsConfiguration: Error Message:" & Ex.Message & _
                    "Error Description :" & Ex.StackTrace & " Line No: " & _
                    FindLineNumber(Ex))
            Return False
        End Try

    End Function
#End Region

#Region "Get Laptop price Level from ConfigPage "

    ''' <summary>
    ''' Reads price levels into tblConfigPage, the same table name the laptop setup page reads use.
    ''' </summary>
    Public Function GetPriceLevel(ByRef dsPricelevel As DataSet, ByRef strErrMsg As String) As Boolean
        Try
            'strProcName will hold the name of the procedure to be executed.
            Dim strProcName As String = "GetPriceLevel"

            'Get all the data in the ConfigPage Table. If the function returns
            'False because of some reason then this method will return False
            'by throwing an error and stating that no Data was found
            'in the ConfigPage Table.
            If GetDataSet(strProcName, CommandType.StoredProcedure, Nothing, dsPricelevel, _
                        strErrMsg, "tblConfigPage") = False Then
                Throw New Exception("An error has occurred selecting the configuration data")
            End If


            'Method was executed successfully, so return a value of True
            Return True
        Catch Ex As Exception
            'Error in filling the Dataset with the Data from the ConfigPage table. So
            'send this error to the log file and exit the function by returning a value False
            strErrMsg = Ex.Message
            WriteLog("ClsConfiguration: Error Message:" & Ex.Message & _
                    "Error Description :" & Ex.StackTrace & " Line No: " & _
                    FindLineNumber(Ex))
            Return False
        End Try
    End Function
#End Region
#Region "Get Prepaid Fuel Display Code"
    'Code for page 4

    'This function gets the Prepaid Fuel Display Code from the configpage table
    'can be either FU or PR
    Public Function GetPrepaidFuelDisplayCode(ByRef strParamValue As String, ByRef strErrMsg As String) As Boolean

        ' Same shape as GetPriceLevelDisplayCode: one two-character parameter, run through
        ' ExecuteNonQuery with no result set read.
        Try
            'StrProcName will hold the name of the procedure to be executed.
            Dim strProcName As String = "GetPrepaidFuelDisplayCode"
            'An SqlParameter array parms is declared to store the parameters to be passed
            'to the stored procedure.
            Dim parms(0) As SqlClient.SqlParameter

            'Populate the parms list with the appropriate data
            parms(0) = New SqlClient.SqlParameter("@chrParamValue", SqlDbType.Char, 2)
            ' Either code named above, FU or PR, fills the size of 2 exactly. A longer value does
            ' not fit the declared width.
            parms(0).Value = strParamValue


            'Call the ExecuteNonQuery method of the DAL class to Read the prepaid fuel code
            'in the Database. If the query fails to execute because of some
            'reason, the function returns a false.
            If ExecuteNonQuery(strProcName, CommandType.StoredProcedure, parms, strErrMsg) = False Then
                Throw New Exception("An error has occurred extracting the prepaid fuel code data.")
            End If

            'Method was executed successfully, so return a value of True
            Return True
        Catch Ex As Exception
            'Error in Reading the prepaid fuel code from the database. So
            'send this error to the log file and exit the function by returning a value False
            strErrMsg = Ex.Message

            WriteLog("ClsConfiguration: Error Message:" & Ex.Message & _
                    "Error Description :" & Ex.StackTrace & " Line No: " & _
                    FindLineNumber(Ex))
            Return False
        End Try

    End Function
#End Region
#Region "Get Laptop prepaid Items from ConfigPage "
    'Code for page 4

    Public Function GetPrepaidFuelItems(ByRef dsprepaidFitems As DataSet, ByRef strErrMsg As String) As Boolean
        ' Reads prepaid fuel items into tblConfigPage. On failure the caller gets the same fixed
        ' sentence as the laptop page reads.
        Try
            'strProcName will hold the name of the procedure to be executed.
            Dim strProcName As String = "GetPrepaidFuelItems"

            'Get all the data in the ConfigPage Table. If the function returns
            'False because of some reason then this method will return False
            'by throwing an error and stating that no Data was found
            'in the ConfigPage Table.
            If GetDataSet(strProcName, CommandType.StoredProcedure, Nothing, dsprepaidFitems, _
                        strErrMsg, "tblConfigPage") = False Then
                Throw New Exception("An error has occurred selecting the configuration data.")
            End If


            'Method was executed successfully, so return a value of True
            Return True
        Catch Ex As Exception
            'Error in filling the Dataset with the Data from the ConfigPage table. So
            'send this error to the log file and exit the function by returning a value False
            strErrMsg = Ex.Message
            WriteLog("ClsConfiguration: Error Message:" & Ex.Message & _
                    "Error Description :" & Ex.StackTrace & " Line No: " & _
                    FindLineNumber(Ex))
            Return False
        End Try
    End Function
#End Region
#Region "Get ConfigPage4 Values"
    'Code for page 4, more fields from 3.7 to 4.1

    Public Function GetLaptopSetupPageFour(ByRef dsLaptopSetUpfour As DataSet, ByRef strErrMsg As String) As Boolean
        ' Reads laptop setup page four into tblConfigPage. The fixed failure sentence is the one
        ' pages one to three use, so the message alone does not tell which page failed.
        Try
            'strProcName will hold the name of the procedure to be executed.
            Dim strProcName As String = "GetLaptopSetupPageFour"
            'Get all the data in the ConfigPage Table. If the function returns
            'False because of some reason then this method will return False
            'by throwing an error and stating that no Data was found
            'in the ConfigPage Table.
            If GetDataSet(strProcName, CommandType.StoredProcedure, Nothing, dsLaptopSetUpfour, _
                        strErrMsg, "tblConfigPage") = False Then
                Throw New Exception("An error has occurred selecting the configuration data.")
            End If
            Return True
        Catch Ex As Exception
            'Error in filling the Dataset with the Data from the ConfigPage table. So
            'send this error to the log file and exit the function by returning a value False
            strErrMsg = Ex.Message
            WriteLog("ClsConfiguration: Error Message:" & Ex.Message & _
                    "Error Description :" & Ex.StackTrace & " Line No: " & _
                    FindLineNumber(Ex))
            Return False
        End Try
    End Function

#End Region

End Class
