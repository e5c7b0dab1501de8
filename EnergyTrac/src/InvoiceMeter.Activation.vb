' Prepares an invoice form for a meter delivery, loads item lists, stops a delivery, reads
' register switch state and saves last-used meter values. ActivateForm reads the meter count and
' register type from Startup.objConfiguration into class fields that btnCommand3_Click and the
' labels rely on, then either opens MSComm1 and probes the register or calls LCRThere. LoadItems
' fills the shared dsInterface through objclsMeterInterface and puts favorite items at the top of
' tblGetItems. The stop handler halts the meters, calls WriteLastUsed and sets boolAbortPressed,
' while GetSwitchStatus turns LCR status bits into a code and a picture. Failures are shown in
' message boxes and logged through WriteLog and FindLineNumber rather than passed to callers.
Imports RenroRia
Partial Public Class InvoiceMeter
    Inherits _Base

#Region "Event form declarations "
#End Region

#Region "Private Sub"
    ''' <summary>
    ''' Sends both configured last-used meter values to objclsMeterInterface.UpdateMetersLastUsed. A
    ''' False return is turned into an exception carrying the status text, so the failure is
    ''' reported here and the caller gets no result. btnCommand3_Click calls this after a stop.
    ''' </summary>
    Public Sub WriteLastUsed()
        Dim meter1LastUsed As String
        Dim meter2LastUsed As String
        Dim strHoldStatus As String = ""

        ' Or evaluates both sides, so Trim also runs when the value is Nothing; the Visual Basic
        ' Trim returns an empty string for Nothing, so no exception arises. A whitespace-only
        ' value such as "   " is passed on as "".
        If Startup.objConfiguration.Meter1LastUsed Is Nothing Or Trim(Startup.objConfiguration.Meter1LastUsed) = "" Then
            meter1LastUsed = ""
        Else
            meter1LastUsed = Startup.objConfiguration.Meter1LastUsed
        End If
        If Startup.objConfiguration.Meter2LastUsed Is Nothing Or Trim(Startup.objConfiguration.Meter2LastUsed) = "" Then
            meter2LastUsed = ""
        Else
            meter2LastUsed = Startup.objConfiguration.Meter2LastUsed
        End If

        ' strHoldStatus is filled by the update call and becomes the exception message when the
        ' call reports failure.
        Try
            If Not objclsMeterInterface.UpdateMetersLastUsed(meter1LastUsed, meter2LastUsed, strHoldStatus) Then
                Throw New Exception(strHoldStatus)
            End If

        Catch oException As Exception
            MessageBox.Show("An error has occurred updating the meter last used data. " & oException.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Error Message:" & oException.Message & "Error Description :" & oException.StackTrace + " Line No: " + FindLineNumber(oException))
        End Try
    End Sub

    ''' <summary>
    ''' Hides and disables the delivery summary controls and the stop button, sets the register
    ''' names and, when no meter is connected yet, sets up the link to the register.
    ''' </summary>
    Private Sub ActivateForm()
        Dim nIteration As Integer

        Try
            Label6.Visible = False
            Label7.Visible = False
            txtGasolineSummary.Visible = False
            txtDistillateSummary.Visible = False
            lblEmergency.Visible = False
            lblGasolinePicture.Visible = False
            lblDistillatePicture.Visible = False
            btnCommand3.Visible = False
            Label6.Enabled = False
            Label7.Enabled = False
            txtGasolineSummary.Enabled = False
            txtDistillateSummary.Enabled = False
            lblEmergency.Enabled = False
            btnCommand3.Enabled = False

            ' These class-level fields are read later: btnCommand3_Click uses intRegisterType = 2
            ' to choose the LCR stop path.
            intNumMeters = Startup.objConfiguration.NumberOfMeters
            intRegisterType = Startup.objConfiguration.MeterType

            ' For example, NumberOfMeters = 1 gives the single-meter name; any other value,
            ' including 2, names register 1 GASOLINE. Register 2 is named DISTILLATE in every
            ' case.
            If intNumMeters = 1 Then
                strReg1Name = " SINGLE METER FUEL OR LP GAS "
            Else
                strReg1Name = " GASOLINE "
            End If
            strReg2Name = " DISTILLATE "

            btnCommand1.Visible = False
            btnCommand2.Visible = False

            ' Port setup and probing are skipped when boolMeterConnected is already True.
            If boolMeterConnected = False Then

                ' Register type 1 opens COM1 at 9600 baud, no parity, 8 data bits, 1 stop bit.
                ' Each step has its own Try, so a failed step shows its message and the next step
                ' still runs; SmartLinkThere is called even if the port did not open.
                If intRegisterType = 1 Then
                    Try
                        MSComm1.CommPort = 1
                    Catch Ex As Exception
                        MessageBox.Show("CommPort = 1 " & Ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        WriteLog("Error Message:" & Ex.Message & "Error Description :" & Ex.StackTrace + " Line No: " + FindLineNumber(Ex))
                    End Try
                    Try
                        MSComm1.Settings = "9600" & ",N,8,1"
                    Catch Ex As Exception
                        MessageBox.Show("Baud Rate, etc. " & Ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        WriteLog("Error Message:" & Ex.Message & "Error Description :" & Ex.StackTrace + " Line No: " + FindLineNumber(Ex))
                    End Try
                    Try
                        MSComm1.PortOpen = True
                    Catch Ex As Exception
                        MessageBox.Show("Open Port " & Ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        WriteLog("Error Message:" & Ex.Message & "Error Description :" & Ex.StackTrace + " Line No: " + FindLineNumber(Ex))
                    End Try
                    SmartLinkThere()
                ElseIf intRegisterType = 2 Then
                    ' Type 2 does not configure MSComm1 here; the LCR work in this file goes
                    ' through clsMeterInterface calls instead of the serial control.
                    LCRThere()
                Else
                    ' Any other register type uses the same COM1 setup as type 1 but finishes with
                    ' AskLCPreset.
                    Try
                        MSComm1.CommPort = 1
                    Catch Ex As Exception
                        MessageBox.Show("CommPort = 1 " & Ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        WriteLog("Error Message:" & Ex.Message & "Error Description :" & Ex.StackTrace + " Line No: " + FindLineNumber(Ex))
                    End Try
                    Try
                        MSComm1.Settings = "9600" & ",N,8,1"
                    Catch Ex As Exception
                        MessageBox.Show("Baud Rate, etc. " & Ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        WriteLog("Error Message:" & Ex.Message & "Error Description :" & Ex.StackTrace + " Line No: " + FindLineNumber(Ex))
                    End Try
                    Try
                        MSComm1.PortOpen = True
                    Catch Ex As Exception
                        MessageBox.Show("Open Port " & Ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        WriteLog("Error Message:" & Ex.Message & "Error Description :" & Ex.StackTrace + " Line No: " + FindLineNumber(Ex))
                    End Try
                    AskLCPreset()
                End If
            End If

            ' After whichever branch ran, every entry of the shared MeterBlock array is set to an
            ' empty string. This is skipped when the array has not been allocated.
            If Not RenroRia.clsMeterInterface.MeterBlock Is Nothing Then
                For nIteration = 0 To RenroRia.clsMeterInterface.MeterBlock.Length - 1
                    RenroRia.clsMeterInterface.MeterBlock(nIteration) = ""
                Next nIteration
            End If

        Catch oException As Exception
            MessageBox.Show(oException.Message, "Error", _
                     MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            WriteLog("Error Message:" & oException.Message & "Error Description :" & oException.StackTrace + " Line No: " + FindLineNumber(oException))
        End Try
    End Sub

    ''' <summary>
    ''' Fills dsInterface with the item list and then the driver's favorites, and copies the
    ''' favorites to the top of tblGetItems.
    ''' </summary>
    Private Sub LoadItems()

        Dim strReturn As String = ""
        Dim strDriverID As String
        Dim strLowestFuelID As String
        Dim strHighestBuelID As String
        Dim strItemID As String

        Try

            strDriverID = Startup.objConfiguration.DriverID

            strLowestFuelID = Startup.objConfiguration.LowestFuelID
            strHighestBuelID = Startup.objConfiguration.HighestFuelItem
            strItemID = "Nada"

            Try
                ' GetMeterItems fills dsInterface. A failure is reported, and execution still goes
                ' on to load the favorites.
                If Not objclsMeterInterface.GetMeterItems(strDriverID, strLowestFuelID, strHighestBuelID, strItemID, dsInterface, strReturn) Then
                    Throw New Exception(strReturn)
                End If
            Catch oException As Exception
                MessageBox.Show("An error has occurred selecting the items data. " & oException.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                WriteLog("Error Message:" & oException.Message & "Error Description :" & oException.StackTrace + " Line No: " + FindLineNumber(oException))
            End Try

            strDriverID = Startup.objConfiguration.DriverID

            Try
                ' This call has its own Try, so a failure in the item load above does not prevent
                ' it.
                If Not objclsMeterInterface.GetFavoriteItemsList(strDriverID, dsInterface, strReturn) Then
                    Throw New Exception(strReturn)

                End If
            Catch oException As Exception
                MessageBox.Show("An error has occurred selecting the items data. " & oException.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                WriteLog("Error Message:" & oException.Message & "Error Description :" & oException.StackTrace + " Line No: " + FindLineNumber(oException))
            End Try

            ' If tblFavoriteItems or tblGetItems is missing from dsInterface, the exception
            ' reaches the outer Catch, which only logs it and shows no message.
            If dsInterface.Tables("tblFavoriteItems").Rows.Count > 0 Then
                Dim nIteration As Integer
                Dim nIteration1 As Integer
                Dim rowItem As DataRow
                nIteration1 = 0
                ' nIteration1 stays 0, so each favorite is inserted above the one before it.
                ' Favorites A then B end up as B, A, followed by the original items.
                For nIteration = 0 To dsInterface.Tables("tblFavoriteItems").Rows.Count - 1
                    rowItem = dsInterface.Tables("tblGetItems").NewRow
                    dsInterface.Tables("tblGetItems").Rows.InsertAt(rowItem, nIteration1)
                    ' Columns 0 and 2 take the favorite's column 0, and column 1 takes its column
                    ' 1. Column 3 takes column 1 with the first len(column 0) characters removed
                    ' and trimmed, e.g. "123" and "123 Diesel" give "Diesel". If column 1 is
                    ' shorter than column 0, Substring throws, the outer Catch logs it and the
                    ' remaining favorites are not copied.
                    dsInterface.Tables("tblGetItems").Rows(nIteration1)(0) = dsInterface.Tables("tblFavoriteItems").Rows(nIteration)(0)
                    dsInterface.Tables("tblGetItems").Rows(nIteration1)(1) = dsInterface.Tables("tblFavoriteItems").Rows(nIteration)(1)
                    dsInterface.Tables("tblGetItems").Rows(nIteration1)(2) = dsInterface.Tables("tblFavoriteItems").Rows(nIteration)(0)
                    dsInterface.Tables("tblGetItems").Rows(nIteration1)(3) = dsInterface.Tables("tblFavoriteItems").Rows(nIteration)(1).ToString.Substring(dsInterface.Tables("tblFavoriteItems").Rows(nIteration)(0).ToString.Length).Trim
                Next nIteration
            End If

        Catch ex As Exception
            WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace + " Line No: " + FindLineNumber(ex))
        End Try

    End Sub

#End Region

#Region "Event Handlers"
    Private Sub frmMainForm_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        '***********************************************************************
        'Event Name: Form_Unload
        'Descripton: This event fires when the form is about to be closed.
        'Return: None
        '***********************************************************************
        Try

            ' Releases the form's reference to the dataset. Any later use of dsInterface on this
            ' instance would find Nothing.
            dsInterface = Nothing
        Catch ex As Exception
            WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace + " Line No: " + FindLineNumber(ex))
        End Try

    End Sub

    Private Sub btnCommand3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCommand3.Click

        '***********************************************************************
        'Event Name: Stop Delivery
        'Descripton: This event fires when the stop button is pressed.  It stops the meters in use.
        '***********************************************************************
        Dim bytResponse As Byte
        ' Holds the last stop failure. If both meters fail, the message for meter 2 replaces the
        ' one for meter 1.
        Dim strStopError As String = ""
        Try
            ' On LCR registers each meter in use gets a stop command with LCRM_WAIT. bytResponse
            ' carries the device number, 1 or 2.
            If intRegisterType = 2 Then
                If boolUseMeter1 Then
                    bytResponse = 1
                    Try
                        WriteLog(System.DateTime.Now & ":Sending LCP02IssueCommand to meter. " & 1 & "," & 1)
                        bytReturnStatus = clsMeterInterface.LCP02IssueCommand(bytResponse, clsMeterInterface.LCRC_STOP, clsMeterInterface.LCRM_WAIT)
                        ' A non-zero return code counts as a failure. Str puts a leading space
                        ' before a positive number, so code 5 reads "rc= 5".
                        If bytReturnStatus <> 0 Then strStopError = "LCR Issue Command error, rc=" & Str(bytReturnStatus)
                    Catch exError As Exception
                        WriteLog("Error Message:" & exError.Message & "Error Description :" & exError.StackTrace + " Line No: " + FindLineNumber(exError))
                        strStopError = exError.Message
                    End Try

                End If

                If boolUseMeter2 Then
                    bytResponse = 2
                    Try
                        WriteLog(System.DateTime.Now & ":Sending LCP02IssueCommand to meter. " & 1 & "," & 1)
                        bytReturnStatus = clsMeterInterface.LCP02IssueCommand(bytResponse, clsMeterInterface.LCRC_STOP, clsMeterInterface.LCRM_WAIT)
                        If bytReturnStatus <> 0 Then strStopError = "LCR Issue Command error, rc=" & Str(bytReturnStatus)
                    Catch exError As Exception
                        WriteLog(exError.Message)
                        strStopError = exError.Message
                    End Try

                End If

                ' A failed stop is shown by the Catch below instead, and the abort flag stays unset.
                If strStopError <> "" Then Throw New Exception(strStopError & " The stop command has failed.")
                MessageBox.Show("The delivery has been STOPPED! You MUST go to the LC Register(s) and turn the Red Switch(s) to Print", "MeterInterface", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Else
                ' On the other register types, the M command string strM1 is written to MSComm1.
                ' The code then waits through FakeSleep(3) and lets queued events run with
                ' DoEvents before copying strSmartlinkInput into strWork and logging it.
                If boolUseMeter1 Or boolUseMeter2 Then
                    Try
                        WriteLog(System.DateTime.Now & ": Sending M command. It will get the delivery information from both registers. The information includes time, date, product code, net volume andgross volume.")
                        MSComm1.Output = strM1
                    Catch Ex As Exception
                        WriteLog("Error Message:" & Ex.Message & "Error Description :" & Ex.StackTrace + " Line No: " + FindLineNumber(Ex))
                    End Try
                    clsMeterInterface.FakeSleep(3)
                    System.Windows.Forms.Application.DoEvents()
                    strWork = strSmartlinkInput
                    WriteLog(System.DateTime.Now & ": Meter output of M command is : " & strSmartlinkInput)
                End If

                MessageBox.Show("The delivery has been STOPPED! You MUST remove power to the Smartlink before using the register(s) again", "MeterInterface", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

            ' On the LCR path this runs only when no stop error was raised. On the other path it
            ' runs even if writing to the port failed, because that error is only logged.
            WriteLastUsed()

            ' Set last, so the flag is set only when everything above completed without throwing.
            boolAbortPressed = True
        Catch oException As Exception
            MessageBox.Show(oException.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            WriteLog("Error Message:" & oException.Message & "Error Description :" & oException.StackTrace + " Line No: " + FindLineNumber(oException))
        End Try
    End Sub

    ''' <summary>
    ''' Returns 999 when the status call fails or bit 7 of the response byte is set. Otherwise it
    ''' returns 1, 2 or 3 from bits 0 and 1, or 0 when bit 0 and bit 1 are both clear. Device 1
    ''' updates the gasoline picture and any other device number updates the distillate picture.
    ''' </summary>
    Function GetSwitchStatus(ByVal device As Byte) As Integer

        '***********************************************************************
        'Event Name: GetSwitchStatus
        'Descripton: This event gets the switch status of an LCR or Smartlink register. 
        '***********************************************************************
        Dim strStatus() As String
        Dim strThing As String
        Dim strProblem As String
        ' This local keeps the result of this call apart from the class-level bytReturnStatus that
        ' btnCommand3_Click sets.
        Dim bytReturnStatus As Byte
        Dim bytResponseByte As Byte
        Dim lngRecStatus As Long
        Dim lngTotalizer As Long
        Dim nIteration As Integer
        Dim nIteration2 As Integer
        Dim lrsSource As RenroRia.clsMeterInterface.LCRStatus
        Try
            Try
                WriteLog(System.DateTime.Now & ":Getting the status from an LCR.:" & device)
                ' If this call throws, CloseFile runs and both bytes keep their default of 0. The
                ' checks below then find no bits set, and the function returns 0.
                bytReturnStatus = clsMeterInterface.LCP02MustGetStatus(device, lrsSource, bytResponseByte, lngTotalizer, lngRecStatus)
            Catch ex As Exception
                WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace + " Line No: " + FindLineNumber(ex))
                CloseFile()
            End Try

            If bytReturnStatus <> 0 Then
                GetSwitchStatus = 999
                Exit Function
            End If

            ' Bit 7 has the value 128, so a response of 129 returns 999 before any picture is
            ' changed.
            If (bytResponseByte And (2 ^ 7)) <> 0 Then
                GetSwitchStatus = 999
                Exit Function
            End If

            ' Gives elements 0 through 3, all Nothing, so a clear bit leaves its entry unequal to
            ' "Set".
            ReDim strStatus(3)
            nIteration2 = bytResponseByte
            ' All eight bit positions are visited, but only bits 0, 1 and 2 are recorded. For
            ' example, response 3 marks entries 0 and 1.
            For nIteration = 0 To 7
                If nIteration = 0 Or nIteration = 1 Or nIteration = 2 Then
                    If (nIteration2 And (2 ^ nIteration)) > 0 Then
                        Select Case nIteration
                            Case 0
                                strStatus(0) = "Set"
                            Case 1
                                strStatus(1) = "Set"
                            Case 2
                                strStatus(2) = "Set"
                        End Select
                    End If
                End If
            Next nIteration

            ' Response 1 gives code 1 and run.bmp, 2 gives code 2 and stop.bmp, and 3 gives code 3
            ' and print.bmp. The images load from the application folder; if a file is missing,
            ' the Catch reports it and the code already assigned is still returned.
            If strStatus(0) = "Set" And Not strStatus(1) = "Set" Then
                GetSwitchStatus = 1
                If device = 1 Then
                    lblGasolinePicture.Visible = True
                    picGasoline.Visible = True
                    picGasoline.Image = New System.Drawing.Bitmap(System.IO.Path.Combine(Application.StartupPath, "run.bmp"))
                Else
                    lblDistillatePicture.Visible = True
                    picDistillate.Visible = True
                    picDistillate.Image = New System.Drawing.Bitmap(System.IO.Path.Combine(Application.StartupPath, "run.bmp"))
                End If
            ElseIf Not strStatus(0) = "Set" And strStatus(1) = "Set" Then
                GetSwitchStatus = 2
                If device = 1 Then
                    lblGasolinePicture.Visible = True
                    picGasoline.Visible = True
                    picGasoline.Image = New System.Drawing.Bitmap(System.IO.Path.Combine(Application.StartupPath, "stop.bmp"))
                Else
                    lblDistillatePicture.Visible = True
                    picDistillate.Visible = True
                    picDistillate.Image = New System.Drawing.Bitmap(System.IO.Path.Combine(Application.StartupPath, "stop.bmp"))
                End If
            ElseIf strStatus(0) = "Set" And strStatus(1) = "Set" Then
                GetSwitchStatus = 3
                If device = 1 Then
                    lblGasolinePicture.Visible = True
                    picGasoline.Visible = True
                    picGasoline.Image = New System.Drawing.Bitmap(System.IO.Path.Combine(Application.StartupPath, "print.bmp"))
                Else
                    lblDistillatePicture.Visible = True
                    picDistillate.Visible = True
                    picDistillate.Image = New System.Drawing.Bitmap(System.IO.Path.Combine(Application.StartupPath, "print.bmp"))
                End If
            End If

        Catch oException As Exception
            MessageBox.Show(oException.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            WriteLog("Error Message:" & oException.Message & "Error Description :" & oException.StackTrace + " Line No: " + FindLineNumber(oException))
        End Try


    End Function

#End Region
End Class
