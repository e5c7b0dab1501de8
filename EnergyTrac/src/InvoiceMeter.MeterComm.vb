' Drives one metered delivery from start to a stored meter record, for the InvoiceMeter form.
' ProcessMeterComm reads form-level flags such as boolAbortPressed, boolEscPressed, boolInterrupt
' and boolPrintCheck between Application.DoEvents calls, so events raised on the form decide when
' a delivery aborts. On the LCP02 path it captures register amounts into two local arrays and
' waits for each register's delivery status to return to 0. It then turns those arrays into
' tilde-separated lines. On the serial path it parses the replies to the M and T commands by
' character position. Both paths publish their lines through clsMeterInterface.MeterValues and
' pass readings to objclsInvoice.InsertInvoiceMeterRecord.
Imports RenroRia

Partial Public Class InvoiceMeter
    Inherits _Base
    '*****************************************************************************************************************************************************************
    ' Function: ProcessMeterComm
    ' Purpose: This function will keep reading the meter and also check
    '          to see if the Smartlink Remote Print button had been pressed.
    '          The information will then be used to complete the process
    ' Passed Parameters : the communication port.
    ' Returns: N/A.
    '******************************************************************************************************************************************************************/
    Public Sub ProcessMeterComm(ByVal comPort As Object)
        ' This routine runs the whole metered delivery. When intRegisterType is 2 it polls the
        ' LCP02 registers through clsMeterInterface. Otherwise it drives the meter with command
        ' strings on the serial port. Either way it builds the reading lines, stores a meter
        ' record and closes the form. Every abort and fatal switch error sets MeterValues and
        ' MeterBlock to Nothing before closing, so no partial reading is left in clsMeterInterface.
        Dim blnEnableNo1 As Boolean
        Dim blnEnableNo2 As Boolean
        Dim intGetSwitchMeter1 As Integer
        Dim blnTmpAttempt As Boolean
        Dim dblTimeOut As Double
        ' Register number passed to LCP02IssueCommand when a confirmed ESC stops a delivery. It is
        ' set to 1 or 2 just before each call.
        Dim bytMeterNumber As Byte
        Dim intDiff As Integer
        Dim intMeter1Status As Integer = 0
        Dim intMeter2Status As Integer = 0
        ' Each register's captures, one row per capture. Column 1 holds the gross amount and
        ' column 2 the net amount, both as strings returned by clsMeterInterface; column 0 is
        ' never written here. Rows 0 to 100 exist, and the build loops further down walk all 101
        ' rows, so rows that were never filled are read there as empty strings.
        Dim m_iIntAttListOfMeter1(100, 2) As String
        Dim m_iIntAttListOfMeter2(100, 2) As String
        ' Per-register latch for state 2. Once a capture is made it stays True until that register
        ' reports state 1 again, so a switch that stays in state 2 over many polls adds at most
        ' one row.
        Dim blnMeterPrintStatus As Boolean = False
        Dim blnMeterPrintStatus2 As Boolean = False
        ' Number of rows filled in each capture array, which is also the index of the next free
        ' row. The last capture sits at count minus one, and the duplicate checks compare new
        ' amounts against that row.
        Dim m_iIntNoOfAttemptsOfMeter1 As Integer
        Dim m_iIntNoOfAttemptsOfMeter2 As Integer
        Dim intGetSwitchMeter2 As Integer
        Dim strSaleNumberX1 As String
        ' Holds one tilde-separated line per register. It is published through
        ' clsMeterInterface.MeterValues once the delivery is accepted.
        Dim strReading() As String
        Dim i As Integer
        Dim intWrkRead As Integer
        Dim strWrkReading As String
        Dim strWrkGasNo As String
        ' Printable voucher lines, built only on the serial path and published through
        ' clsMeterInterface.MeterBlock.
        Dim strArrayVouchInfo() As String

        Try

            ' Both counters start at 0. The first state-2 capture depends on this to choose row 0.
            m_iIntNoOfAttemptsOfMeter1 = 0
            m_iIntNoOfAttemptsOfMeter2 = 0
            boolPrintCheck = False ' reset this to initial values so that this will not be used by other areas.
            ' blnTmpAttempt keeps the LCP02 outer loop running. It is cleared only once both
            ' blnEnableNo flags are True at the end of a pass.
            blnTmpAttempt = True

            ' Logs the six meter string fields as they stand before any polling starts, with the
            ' current time in front.
            Startup.objConfiguration.WriteMeterLog(Trim(DateTime.Now) & Space(1) & "Final Values" & Space(1) & Trim(strMeter1Value) & Space(1) & Trim(strMeter2Value) & Space(1) & Trim(strMeter1Sent) & Space(1) & Trim(strMeter2Sent) & Space(1) & Trim(strMeter1Confirm) & Space(1) & Trim(strMeter2Confirm), "Information")

            ' blnEnableNo1 and blnEnableNo2 mean that a register counts as finished. A register
            ' not in use starts as finished, so the test that ends the LCP02 loop waits only on
            ' the registers in use. Example: with meter 1 alone the flags start as False and True;
            ' the wait after register 1's delivery sets the first to True, and the outer loop
            ' ends.
            If (boolUseMeter1 = True And boolUseMeter2 = False) Then
                blnEnableNo1 = False
                blnEnableNo2 = True
            ElseIf (boolUseMeter1 = False And boolUseMeter2 = True) Then
                blnEnableNo1 = True
                blnEnableNo2 = False
            ElseIf (boolUseMeter1 = True And boolUseMeter2 = True) Then
                blnEnableNo1 = False
                blnEnableNo2 = False
            End If

            ' An intRegisterType of 2 selects the LCP02 register interface. Any other value takes
            ' the serial command path in the Else branch.
            If intRegisterType = 2 Then

                ' Each pass runs at most one of the three branches below, because their
                ' boolUseMeter tests exclude each other. The pass ends by checking whether both
                ' registers now count as finished.
                Do While blnTmpAttempt

                    ' The emergency label and btnCommand3 stay visible for the whole LCP02
                    ' delivery and are hidden again once the outer loop ends. Focus goes to the
                    ' button on every pass.
                    lblEmergency.Visible = True
                    lblEmergency.Enabled = True

                    btnCommand3.Visible = True
                    btnCommand3.Enabled = True

                    btnCommand3.Focus()

                    ' Single-register case for register 1. Only its progress text box is shown,
                    ' and the configuration check below can hide that as well.
                    If (boolUseMeter1 = True And boolUseMeter2 = False) Then

                        WriteLog(DateTime.Now & ":Meter1 is ready to Communicate.")

                        Label6.Visible = False
                        Label7.Visible = False
                        txtGasolineSummary.Visible = True
                        txtDistillateSummary.Visible = False

                        Label6.Enabled = False
                        Label7.Enabled = False
                        txtGasolineSummary.Enabled = True
                        txtDistillateSummary.Enabled = False

                        'Check meter config to see if LC progress should display
                        If Trim(Startup.objConfiguration.ShowLCProgress) = "N" Then
                            ' A trimmed ShowLCProgress of "N" hides every progress control and
                            ' overrides the choice made just above. Polling still runs and still
                            ' writes the hidden text box.
                            Label6.Visible = False
                            Label7.Visible = False
                            txtGasolineSummary.Visible = False
                            txtDistillateSummary.Visible = False

                            Label6.Enabled = False
                            Label7.Enabled = False
                            txtGasolineSummary.Enabled = False
                            txtDistillateSummary.Enabled = False

                        End If

                        ' Repaints the form before polling starts. Nothing else repaints it until
                        ' the first DoEvents call inside the loop.
                        Me.Refresh()

                        ' Polling loop for register 1. It ends by Exit Do only on a state 3 that
                        ' follows a state 1. Otherwise it ends by Exit Sub on abort, on a
                        ' confirmed ESC, or on a switch status of 999.
                        Do While True
                            ' An abort clears the published readings first and then closes the
                            ' LCP02 interface. If the close throws, the error is logged and
                            ' CloseFile is called, and the form still closes.
                            If boolAbortPressed Then
                                clsMeterInterface.MeterValues = Nothing
                                clsMeterInterface.MeterBlock = Nothing
                                WriteLastUsed()
                                Try
                                    WriteLog(DateTime.Now & ":Closing the meter operation.")
                                    bytReturnStatus = clsMeterInterface.LCP02Close()
                                Catch ex As Exception
                                    WriteLog(ex.Message)
                                    CloseFile()
                                End Try
                                Me.Close()
                                Exit Sub
                            End If

                            ' DoEvents lets pending window messages run between polls. The abort
                            ' and ESC flags tested in this loop are only looked at after it.
                            Application.DoEvents()

                            'If the net amount is not zero show it, otherwise show the gross amount
                            If Val(clsMeterInterface.GetMeterNetAmount(1)) / 10 <> 0 Then
                                ' Shows the running amount, preferring net over gross. Register
                                ' values are in tenths: a net of "12345" shows as 1234.5, and Str
                                ' puts a space in front of a positive number. When the net is zero
                                ' or does not parse, Val gives 0 and the gross amount is shown
                                ' instead.
                                txtGasolineSummary.Text = Str(Val(clsMeterInterface.GetMeterNetAmount(1)) / 10)
                            Else
                                txtGasolineSummary.Text = Str(Val(clsMeterInterface.GetMeterGrossAmount(1)) / 10)
                            End If
                            txtGasolineSummary.Refresh()

                            ' The ESC prompt needs both boolInterrupt and boolEscPressed to be
                            ' set. A state-1 report below clears boolInterrupt, so once pumping is
                            ' reported the prompt stays off until something sets that flag again.
                            If boolInterrupt = True Then
                                If boolEscPressed = True Then
                                    ' Yes stops every register in use with LCRC_STOP and
                                    ' LCRM_WAIT, closes the interface, clears the published
                                    ' readings and closes the form. If any single stop or close
                                    ' fails, it is logged and CloseFile is called, and the
                                    ' remaining steps still run.
                                    If MessageBox.Show("You have pressed the Close key which will allow you to abort the delivery." & vbNewLine & "Do you want to abort?", "Warning!", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                                        If boolUseMeter1 = True Then
                                            bytMeterNumber = 1
                                            Try
                                                WriteLog(DateTime.Now & ":Sending LCP02IssueCommand to meter. " & 1 & "," & 1)
                                                bytReturnStatus = clsMeterInterface.LCP02IssueCommand(bytMeterNumber, clsMeterInterface.LCRC_STOP, clsMeterInterface.LCRM_WAIT)
                                            Catch ex As Exception
                                                WriteLog(ex.Message)
                                                CloseFile()
                                            End Try
                                        End If
                                        If boolUseMeter2 = True Then
                                            bytMeterNumber = 2
                                            Try
                                                WriteLog(DateTime.Now & ":Sending LCP02IssueCommand to meter. " & 1 & "," & 1)
                                                bytReturnStatus = clsMeterInterface.LCP02IssueCommand(bytMeterNumber, clsMeterInterface.LCRC_STOP, clsMeterInterface.LCRM_WAIT)
                                            Catch ex As Exception
                                                WriteLog(ex.Message)
                                                CloseFile()
                                            End Try
                                        End If

                                        Try
                                            WriteLog(DateTime.Now & ":Closing the meter operation.")
                                            bytReturnStatus = clsMeterInterface.LCP02Close()
                                        Catch ex As Exception
                                            WriteLog(ex.Message)
                                            CloseFile()
                                        End Try

                                        clsMeterInterface.MeterValues = Nothing

                                        clsMeterInterface.MeterBlock = Nothing
                                        WriteLastUsed()
                                        WriteLastUsed()
                                        Me.Close()
                                        Exit Sub
                                    End If

                                    ' No keeps the delivery running. Clearing boolEscPressed stops
                                    ' the prompt from coming back on the next poll.
                                    boolEscPressed = False
                                End If

                            End If

                            ' If GetSwitchStatus throws, the error is logged, CloseFile is called,
                            ' and intGetSwitchMeter1 keeps its previous value (0 before the first
                            ' successful read). The checks below then act on that kept value.
                            Try
                                intGetSwitchMeter1 = GetSwitchStatus(1)
                            Catch ex As Exception
                                WriteLog(ex.Message)
                                CloseFile()
                            End Try

                            ' 999 is the only switch value treated as fatal. This LCP02Close call
                            ' has no Try of its own, so if it throws, the outer Catch handles it.
                            If intGetSwitchMeter1 = 999 Then

                                MessageBox.Show("A fatal error has occurred during the switch position check and processing cannot continue. (Meter #1) You will have to enter the meter reading in the invoice.", "Fatal Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                clsMeterInterface.MeterBlock = Nothing

                                clsMeterInterface.MeterValues = Nothing
                                WriteLastUsed()
                                WriteLog(DateTime.Now + ": Closing the meter operation.")
                                bytReturnStatus = clsMeterInterface.LCP02Close()
                                Me.Close()
                                Exit Sub
                            End If

                            'Register 1 is pumping so set the variable and move on....
                            If intGetSwitchMeter1 = 1 Then

                                ' State 1 arms the capture. boolPrintCheck lets states 2 and 3 be
                                ' acted on, and clearing blnMeterPrintStatus allows the next state
                                ' 2 to add one row.
                                boolPrintCheck = True
                                boolInterrupt = False
                                blnMeterPrintStatus = False
                                lblMessage.Text = "Delivery in Progress....."
                                WriteLog(DateTime.Now + ": Delivery in Progress.....")
                                Application.DoEvents()

                            ElseIf intGetSwitchMeter1 = 2 And boolPrintCheck = True Then

                                ' Captures on state 2, at most once per state-1 arming. Trace: the
                                ' first state 2 with gross 500 writes row 0, and the count becomes
                                ' 1. A repeated state 2 is skipped by the latch. After another
                                ' state 1, a state 2 with gross 800 differs from row 0 and goes to
                                ' row 1, with count 2. Had it still been 500, nothing would be
                                ' added.
                                If blnMeterPrintStatus = False Then
                                    'here we are going to put the data we have just read into the array
                                    'making sure that we do not put it in twice...
                                    If m_iIntNoOfAttemptsOfMeter1 = 0 And (m_iIntAttListOfMeter1(0, 1) = "" And m_iIntAttListOfMeter1(0, 2) = "") Then

                                        ' Row 0 is written only while the count is 0 and both of
                                        ' its cells are still empty.
                                        m_iIntAttListOfMeter1(0, 1) = clsMeterInterface.GetMeterGrossAmount(1)
                                        m_iIntAttListOfMeter1(0, 2) = clsMeterInterface.GetMeterNetAmount(1)

                                        'and keep track of how many times we have done it
                                        m_iIntNoOfAttemptsOfMeter1 = m_iIntNoOfAttemptsOfMeter1 + 1

                                    ElseIf m_iIntAttListOfMeter1(m_iIntNoOfAttemptsOfMeter1 - 1, 1) <> clsMeterInterface.GetMeterGrossAmount(1) Or m_iIntAttListOfMeter1(m_iIntNoOfAttemptsOfMeter1 - 1, 2) <> clsMeterInterface.GetMeterNetAmount(1) Then
                                        'or put the new value in our array if they are different.

                                        m_iIntAttListOfMeter1(m_iIntNoOfAttemptsOfMeter1, 1) = clsMeterInterface.GetMeterGrossAmount(1)
                                        m_iIntAttListOfMeter1(m_iIntNoOfAttemptsOfMeter1, 2) = clsMeterInterface.GetMeterNetAmount(1)

                                        'and keep track of how many times we have done it
                                        m_iIntNoOfAttemptsOfMeter1 = m_iIntNoOfAttemptsOfMeter1 + 1
                                    End If

                                    ' The latch is set even when the reading matched the last row
                                    ' and nothing was added.
                                    blnMeterPrintStatus = True

                                End If

                            ElseIf intGetSwitchMeter1 = 3 And boolPrintCheck = True Then
                                'Register 1 finished pumping. Get the information and move on....
                                If m_iIntNoOfAttemptsOfMeter1 > 0 Then
                                    'here we are going to put the data we have just read into the array
                                    'if it is not already there
                                    If m_iIntAttListOfMeter1(m_iIntNoOfAttemptsOfMeter1 - 1, 1) <> clsMeterInterface.GetMeterGrossAmount(1) Or m_iIntAttListOfMeter1(m_iIntNoOfAttemptsOfMeter1 - 1, 2) <> clsMeterInterface.GetMeterNetAmount(1) Then

                                        ' On state 3 the final amounts go to the next free row,
                                        ' but only if they differ from the last capture, and the
                                        ' count is not advanced. Example: rows 0 and 1 hold 500
                                        ' and 800 and the final reading is 950, so row 2 gets 950
                                        ' and the count stays 2.
                                        m_iIntAttListOfMeter1(m_iIntNoOfAttemptsOfMeter1, 1) = clsMeterInterface.GetMeterGrossAmount(1)
                                        m_iIntAttListOfMeter1(m_iIntNoOfAttemptsOfMeter1, 2) = clsMeterInterface.GetMeterNetAmount(1)

                                        strSaleNumberX1 = clsMeterInterface.GetMeterSale(1)
                                    End If

                                Else

                                    ' With no state-2 capture at all, the final amounts land in
                                    ' row 0. That is then the only row the build loop finds
                                    ' filled.
                                    m_iIntAttListOfMeter1(m_iIntNoOfAttemptsOfMeter1, 1) = clsMeterInterface.GetMeterGrossAmount(1)
                                    m_iIntAttListOfMeter1(m_iIntNoOfAttemptsOfMeter1, 2) = clsMeterInterface.GetMeterNetAmount(1)

                                End If
                                ' A state 3 after arming is the normal end of register 1's
                                ' polling.
                                Exit Do
                            End If
                        Loop

                        ' Hides register 1's picture, label and progress box now that its reading
                        ' has been taken.
                        picGasoline.Visible = False
                        lblGasolinePicture.Visible = False
                        Label6.Visible = False
                        txtGasolineSummary.Visible = False
                        Label6.Enabled = False
                        txtGasolineSummary.Enabled = False

                        'Wait until the delivery of register 1 is done
                        Do While True
                            ' Busy-waits until register 1's delivery status reads 0, then marks
                            ' that register finished. This wait has no abort check, DoEvents or
                            ' delay, so the form does not repaint while it runs.
                            intMeter1Status = clsMeterInterface.GetDeliveryStatus(1)
                            If intMeter1Status = 0 Then
                                blnEnableNo1 = True
                                Exit Do
                            End If
                        Loop
                    End If

                    'Now we will pump from meter 2 which will keep on getting the information from the register until the delivery is finished
                    If boolUseMeter1 = False And boolUseMeter2 = True Then
                        ' Single-register case for register 2. It reuses boolPrintCheck and
                        ' blnMeterPrintStatus, the same flags register 1's single case uses; the
                        ' two cases never run in the same pass.
                        Label6.Visible = False
                        Label7.Visible = False
                        txtGasolineSummary.Visible = False
                        txtDistillateSummary.Visible = True


                        Label6.Enabled = False
                        Label7.Enabled = False
                        txtGasolineSummary.Enabled = False
                        txtDistillateSummary.Enabled = True
                        'Check meter config to see if LC progress should display
                        If Trim(Startup.objConfiguration.ShowLCProgress) = "N" Then
                            Label6.Visible = False
                            Label7.Visible = False
                            txtGasolineSummary.Visible = False
                            txtDistillateSummary.Visible = False
                            Label6.Enabled = False
                            Label7.Enabled = False
                            txtGasolineSummary.Enabled = False
                            txtDistillateSummary.Enabled = False
                        End If
                        Do While True
                            ' Same abort handling as register 1's loop, except that LCP02Close is
                            ' called with no Try and no log line.
                            If boolAbortPressed Then
                                clsMeterInterface.MeterValues = Nothing
                                clsMeterInterface.MeterBlock = Nothing
                                WriteLastUsed()
                                bytReturnStatus = clsMeterInterface.LCP02Close()
                                Me.Close()
                                Exit Sub
                            End If

                            Application.DoEvents()

                            ' Same net-before-gross display rule as register 1, here for register
                            ' 2 and written into the distillate box.
                            If Not (Val(clsMeterInterface.GetMeterNetAmount(2)) / 10 = 0) Then
                                txtDistillateSummary.Text = Str(Val(clsMeterInterface.GetMeterNetAmount(2)) / 10)
                            Else
                                txtDistillateSummary.Text = Str(Val(clsMeterInterface.GetMeterGrossAmount(2)) / 10)
                            End If

                            txtDistillateSummary.Refresh()

                            If boolInterrupt = True Then
                                If boolEscPressed = True Then
                                    ' A confirmed ESC stops each register in use. In this loop a
                                    ' failed stop command is only logged; CloseFile is not called.
                                    If MessageBox.Show("You have pressed the ESC key which will allow you to abort the delivery." & vbNewLine & "Do you want to abort?", "Warning!", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                                        If boolUseMeter1 = True Then
                                            bytMeterNumber = 1
                                            Try
                                                WriteLog(DateTime.Now & ":Sending LCP02IssueCommand to meter. " & 1 & "," & 1)
                                                bytReturnStatus = clsMeterInterface.LCP02IssueCommand(bytMeterNumber, clsMeterInterface.LCRC_STOP, clsMeterInterface.LCRM_WAIT)
                                            Catch ex As Exception
                                                WriteLog(ex.Message)
                                            End Try
                                        End If

                                        If boolUseMeter2 = True Then
                                            bytMeterNumber = 2
                                            Try
                                                WriteLog(DateTime.Now & ":Sending LCP02IssueCommand to meter. " & 1 & "," & 1)
                                                bytReturnStatus = clsMeterInterface.LCP02IssueCommand(bytMeterNumber, clsMeterInterface.LCRC_STOP, clsMeterInterface.LCRM_WAIT)
                                            Catch ex As Exception
                                                WriteLog(ex.Message)
                                            End Try
                                        End If

                                        bytReturnStatus = clsMeterInterface.LCP02Close()


                                        clsMeterInterface.MeterValues = Nothing

                                        clsMeterInterface.MeterBlock = Nothing
                                        WriteLastUsed()
                                        Me.Close()

                                        Exit Sub
                                    End If

                                    boolEscPressed = False
                                End If

                            End If

                            ' This GetSwitchStatus call has no Try of its own. If it throws, the
                            ' delivery ends through the outer Catch instead of continuing with the
                            ' previous value.
                            intGetSwitchMeter2 = GetSwitchStatus(2)

                            ' A status of 999 ends the delivery with the readings cleared, as for
                            ' register 1.
                            If intGetSwitchMeter2 = 999 Then

                                MessageBox.Show("A fatal error has occurred during the switch position check and processing cannot continue. (Meter #2) You will have to enter the meter reading in the invoice.", "Fatal Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                clsMeterInterface.MeterBlock = Nothing
                                clsMeterInterface.MeterValues = Nothing
                                WriteLastUsed()
                                bytReturnStatus = clsMeterInterface.LCP02Close()
                                Me.Close()
                                Exit Sub
                            End If


                            ' Register 2's states work as in register 1's loop: 1 arms, 2 captures
                            ' once per arming, and 3 writes the final amounts and ends polling.
                            If intGetSwitchMeter2 = 1 Then

                                boolPrintCheck = True
                                boolInterrupt = False
                                blnMeterPrintStatus = False
                                lblMessage.Text = "Delivery in Progress....."
                                WriteLog(DateTime.Now + ": Delivery in Progress.....")
                                Application.DoEvents()

                            ElseIf intGetSwitchMeter2 = 2 And boolPrintCheck = True Then

                                If blnMeterPrintStatus = False Then
                                    'here we are going to put the data we have just read into the array
                                    'making sure that we do not put it in twice...
                                    If m_iIntNoOfAttemptsOfMeter2 = 0 And (m_iIntAttListOfMeter2(0, 1) = "" And m_iIntAttListOfMeter2(0, 2) = "") Then

                                        m_iIntAttListOfMeter2(0, 1) = clsMeterInterface.GetMeterGrossAmount(2)
                                        m_iIntAttListOfMeter2(0, 2) = clsMeterInterface.GetMeterNetAmount(2)

                                        'and keep track of how many times we have done it
                                        m_iIntNoOfAttemptsOfMeter2 = m_iIntNoOfAttemptsOfMeter2 + 1

                                    ElseIf m_iIntAttListOfMeter2(m_iIntNoOfAttemptsOfMeter2 - 1, 1) <> clsMeterInterface.GetMeterGrossAmount(2) Or m_iIntAttListOfMeter2(m_iIntNoOfAttemptsOfMeter2 - 1, 2) <> clsMeterInterface.GetMeterNetAmount(2) Then
                                        'or put the new value in our array if they are different.

                                        m_iIntAttListOfMeter2(m_iIntNoOfAttemptsOfMeter2, 1) = clsMeterInterface.GetMeterGrossAmount(2)
                                        m_iIntAttListOfMeter2(m_iIntNoOfAttemptsOfMeter2, 2) = clsMeterInterface.GetMeterNetAmount(2)

                                        'and keep track of how many times we have done it
                                        m_iIntNoOfAttemptsOfMeter2 = m_iIntNoOfAttemptsOfMeter2 + 1
                                    End If

                                    blnMeterPrintStatus = True

                                End If

                            ElseIf intGetSwitchMeter2 = 3 And boolPrintCheck = True Then

                                ' The final write for register 2 uses the same rule as register 1.
                                ' Amounts go to the next free row only when they differ from the
                                ' last capture, and to row 0 when nothing was captured.
                                If m_iIntNoOfAttemptsOfMeter2 > 0 Then
                                    'here we are going to put the data we have just read into the array
                                    'if it is not already there
                                    If m_iIntAttListOfMeter2(m_iIntNoOfAttemptsOfMeter2 - 1, 1) <> clsMeterInterface.GetMeterGrossAmount(2) Or m_iIntAttListOfMeter2(m_iIntNoOfAttemptsOfMeter2 - 1, 2) <> clsMeterInterface.GetMeterNetAmount(2) Then

                                        m_iIntAttListOfMeter2(m_iIntNoOfAttemptsOfMeter2, 1) = clsMeterInterface.GetMeterGrossAmount(2)
                                        m_iIntAttListOfMeter2(m_iIntNoOfAttemptsOfMeter2, 2) = clsMeterInterface.GetMeterNetAmount(2)
                                    End If

                                Else

                                    m_iIntAttListOfMeter2(m_iIntNoOfAttemptsOfMeter2, 1) = clsMeterInterface.GetMeterGrossAmount(2)
                                    m_iIntAttListOfMeter2(m_iIntNoOfAttemptsOfMeter2, 2) = clsMeterInterface.GetMeterNetAmount(2)

                                End If

                                Exit Do
                            End If
                        Loop

                        ' Hides register 2's picture, label and progress box.
                        picDistillate.Visible = False
                        lblDistillatePicture.Visible = False
                        Label7.Visible = False
                        txtDistillateSummary.Visible = False
                        Label7.Enabled = False
                        txtDistillateSummary.Enabled = False

                        'Wait until the delivery of register 2 is done
                        Do While True
                            ' Busy-waits for register 2's delivery status to read 0 before marking
                            ' it finished. There is no abort check inside this wait.
                            intMeter2Status = clsMeterInterface.GetDeliveryStatus(2)
                            If intMeter2Status = 0 Then
                                blnEnableNo2 = True
                                Exit Do
                            End If
                        Loop
                    End If

                    ' Clearing both arming flags means that the two-register loop, and any later
                    ' pass of the outer loop, acts on states 2 and 3 only after a fresh state 1
                    ' for that register.
                    boolPrintCheck = False
                    boolPrintCheck2 = False

                    'Now we will pump from both meters, getting the information from both registers
                    'until both deliveries are finished.
                    If boolUseMeter1 = True And boolUseMeter2 = True Then
                        ' Two-register case. Both progress boxes are shown unless the
                        ' configuration hides them.
                        Label6.Visible = False
                        Label7.Visible = False
                        txtGasolineSummary.Visible = True
                        txtDistillateSummary.Visible = True

                        Label6.Enabled = False
                        Label7.Enabled = False
                        txtGasolineSummary.Enabled = True
                        txtDistillateSummary.Enabled = True


                        If Trim(Startup.objConfiguration.ShowLCProgress) = "N" Then
                            Label6.Visible = False
                            Label7.Visible = False
                            txtGasolineSummary.Visible = False
                            txtDistillateSummary.Visible = False

                            Label6.Enabled = False
                            Label7.Enabled = False
                            txtGasolineSummary.Enabled = False
                            txtDistillateSummary.Enabled = False
                        End If

                        ' Polls both registers on each pass. Register 1 uses boolPrintCheck and
                        ' blnMeterPrintStatus, and register 2 uses boolPrintCheck2 and
                        ' blnMeterPrintStatus2, so each register is armed and captured on its own.
                        ' The loop ends only when both have reported state 3 after arming.
                        Do While True
                            If boolAbortPressed Then
                                clsMeterInterface.MeterValues = Nothing
                                clsMeterInterface.MeterBlock = Nothing
                                WriteLastUsed()
                                bytReturnStatus = clsMeterInterface.LCP02Close()
                                Me.Close()
                                Exit Sub
                            End If

                            Application.DoEvents()

                            ' Both boxes get the net amount in tenths, or the gross when the net
                            ' reads as zero. Unlike the single cases they are not refreshed here,
                            ' so they repaint on a later DoEvents.
                            If Not (Val(clsMeterInterface.GetMeterNetAmount(1)) / 10 = 0) Then
                                txtGasolineSummary.Text = Str(Val(clsMeterInterface.GetMeterNetAmount(1)) / 10)
                            Else
                                txtGasolineSummary.Text = Str(Val(clsMeterInterface.GetMeterGrossAmount(1)) / 10)
                            End If


                            If Not (Val(clsMeterInterface.GetMeterNetAmount(2)) / 10 = 0) Then
                                txtDistillateSummary.Text = Str(Val(clsMeterInterface.GetMeterNetAmount(2)) / 10)
                            Else
                                txtDistillateSummary.Text = Str(Val(clsMeterInterface.GetMeterGrossAmount(2)) / 10)
                            End If

                            If boolInterrupt = True Then
                                If boolEscPressed = True Then
                                    If MessageBox.Show("You have pressed the ESC key which will allow you to abort the delivery." & vbNewLine & "Do you want to abort?", "Warning!", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                                        If boolUseMeter1 = True Then
                                            bytMeterNumber = 1
                                            Try
                                                WriteLog(DateTime.Now & ":Sending LCP02IssueCommand to meter. " & 1 & "," & 1)
                                                bytReturnStatus = clsMeterInterface.LCP02IssueCommand(bytMeterNumber, clsMeterInterface.LCRC_STOP, clsMeterInterface.LCRM_WAIT)
                                            Catch ex As Exception
                                                WriteLog(ex.Message)
                                            End Try
                                        End If

                                        If boolUseMeter2 = True Then
                                            bytMeterNumber = 2
                                            Try
                                                WriteLog(DateTime.Now & ":Sending LCP02IssueCommand to meter. " & 1 & "," & 1)
                                                bytReturnStatus = clsMeterInterface.LCP02IssueCommand(bytMeterNumber, clsMeterInterface.LCRC_STOP, clsMeterInterface.LCRM_WAIT)
                                            Catch ex As Exception
                                                WriteLog(ex.Message)
                                            End Try
                                        End If

                                        bytReturnStatus = clsMeterInterface.LCP02Close()

                                        clsMeterInterface.MeterValues = Nothing

                                        clsMeterInterface.MeterBlock = Nothing
                                        WriteLastUsed()
                                        Me.Close()

                                        Exit Sub
                                    End If

                                    boolEscPressed = False
                                End If

                            End If

                            ' Register 1 is read first in each poll. A 999 here ends the delivery
                            ' before register 2 is read in that poll.
                            intGetSwitchMeter1 = GetSwitchStatus(1)

                            If intGetSwitchMeter1 = 999 Then

                                MessageBox.Show("A fatal error has occurred during the switch position check and processing cannot continue. (Meter #1) You will have to enter the meter reading in the invoice.", "Fatal Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                clsMeterInterface.MeterBlock = Nothing
                                clsMeterInterface.MeterValues = Nothing
                                WriteLastUsed()
                                bytReturnStatus = clsMeterInterface.LCP02Close()
                                Me.Close()
                                Exit Sub
                            End If

                            ' Register 1's state 1 arms only register 1's flags. boolInterrupt is
                            ' shared, so a state 1 from either register turns the ESC prompt off.
                            If intGetSwitchMeter1 = 1 Then

                                boolPrintCheck = True
                                boolInterrupt = False
                                blnMeterPrintStatus = False
                                lblMessage.Text = "Delivery in Progress....."
                                Application.DoEvents()

                            ElseIf intGetSwitchMeter1 = 2 And boolPrintCheck = True Then


                                ' In the two-register loop blnMeterPrintStatus is register 1's and
                                ' blnMeterPrintStatus2 register 2's: each register's state-1 report
                                ' clears its own flag, and a capture on it sets it.
                                If blnMeterPrintStatus = False Then


                                    'here we are going to put the data we have just read into the array
                                    'making sure that we do not put it in twice...
                                    If m_iIntNoOfAttemptsOfMeter1 = 0 And (m_iIntAttListOfMeter1(0, 1) = "" And m_iIntAttListOfMeter1(0, 2) = "") Then

                                        m_iIntAttListOfMeter1(0, 1) = clsMeterInterface.GetMeterGrossAmount(1)
                                        m_iIntAttListOfMeter1(0, 2) = clsMeterInterface.GetMeterNetAmount(1)

                                        'and keep track of how many times we have done it
                                        m_iIntNoOfAttemptsOfMeter1 = m_iIntNoOfAttemptsOfMeter1 + 1

                                    ElseIf m_iIntAttListOfMeter1(m_iIntNoOfAttemptsOfMeter1 - 1, 1) <> clsMeterInterface.GetMeterGrossAmount(1) Or m_iIntAttListOfMeter1(m_iIntNoOfAttemptsOfMeter1 - 1, 2) <> clsMeterInterface.GetMeterNetAmount(1) Then
                                        'or put the new value in our array if they are different.

                                        m_iIntAttListOfMeter1(m_iIntNoOfAttemptsOfMeter1, 1) = clsMeterInterface.GetMeterGrossAmount(1)
                                        m_iIntAttListOfMeter1(m_iIntNoOfAttemptsOfMeter1, 2) = clsMeterInterface.GetMeterNetAmount(1)

                                        'and keep track of how many times we have done it
                                        m_iIntNoOfAttemptsOfMeter1 = m_iIntNoOfAttemptsOfMeter1 + 1
                                    End If

                                    blnMeterPrintStatus = True

                                End If

                            ElseIf intGetSwitchMeter1 = 3 And boolPrintCheck = True Then
                                'here we are going to put the data we have just read into the array
                                'if it is not already there
                                If m_iIntNoOfAttemptsOfMeter1 > 0 Then
                                    'and this reading and the one before it are different...
                                    If m_iIntAttListOfMeter1(m_iIntNoOfAttemptsOfMeter1 - 1, 1) <> clsMeterInterface.GetMeterGrossAmount(1) Or m_iIntAttListOfMeter1(m_iIntNoOfAttemptsOfMeter1 - 1, 2) <> clsMeterInterface.GetMeterNetAmount(1) Then

                                        m_iIntAttListOfMeter1(m_iIntNoOfAttemptsOfMeter1, 1) = clsMeterInterface.GetMeterGrossAmount(1)
                                        m_iIntAttListOfMeter1(m_iIntNoOfAttemptsOfMeter1, 2) = clsMeterInterface.GetMeterNetAmount(1)
                                    End If

                                Else

                                    m_iIntAttListOfMeter1(m_iIntNoOfAttemptsOfMeter1, 1) = clsMeterInterface.GetMeterGrossAmount(1)
                                    m_iIntAttListOfMeter1(m_iIntNoOfAttemptsOfMeter1, 2) = clsMeterInterface.GetMeterNetAmount(1)
                                End If

                                ' Unlike the single cases, state 3 does not leave the loop here.
                                ' It marks register 1 finished, and polling continues until
                                ' register 2 is finished too. If register 1 still reports state 3
                                ' on later polls, the same row is written again.
                                blnEnableNo1 = True
                            End If

                            ' Register 2 is read after register 1 on every poll, including polls
                            ' where register 1 has already finished.
                            intGetSwitchMeter2 = GetSwitchStatus(2)

                            If intGetSwitchMeter2 = 999 Then

                                MessageBox.Show("A fatal error has occurred during the switch position check and processing cannot continue. (Meter #2) You will have to enter the meter reading in the invoice.", "Fatal Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                clsMeterInterface.MeterBlock = Nothing
                                clsMeterInterface.MeterValues = Nothing
                                WriteLastUsed()
                                bytReturnStatus = clsMeterInterface.LCP02Close()
                                Me.Close()
                                Exit Sub
                            End If

                            ' Register 2's arming uses its own flags, boolPrintCheck2 and
                            ' blnMeterPrintStatus2, so it does not disturb register 1's capture
                            ' state.
                            If intGetSwitchMeter2 = 1 Then
                                'Need to set this True so that it is reset for the next loop
                                boolPrintCheck2 = True
                                boolInterrupt = False
                                blnMeterPrintStatus2 = False

                                lblMessage.Text = "Delivery in Progress....."
                                Application.DoEvents()

                            ElseIf intGetSwitchMeter2 = 2 And boolPrintCheck2 = True Then


                                If blnMeterPrintStatus2 = False Then


                                    'here we are going to put the data we have just read into the array
                                    'making sure that we do not put it in twice...

                                    If m_iIntNoOfAttemptsOfMeter2 = 0 And (m_iIntAttListOfMeter2(0, 1) = "" And m_iIntAttListOfMeter2(0, 2) = "") Then
                                        m_iIntAttListOfMeter2(0, 1) = clsMeterInterface.GetMeterGrossAmount(2)
                                        m_iIntAttListOfMeter2(0, 2) = clsMeterInterface.GetMeterNetAmount(2)

                                        'and keep track of how many times we have done it
                                        m_iIntNoOfAttemptsOfMeter2 = m_iIntNoOfAttemptsOfMeter2 + 1

                                    ElseIf m_iIntAttListOfMeter2(m_iIntNoOfAttemptsOfMeter2 - 1, 1) <> clsMeterInterface.GetMeterGrossAmount(2) Or m_iIntAttListOfMeter2(m_iIntNoOfAttemptsOfMeter2 - 1, 2) <> clsMeterInterface.GetMeterNetAmount(2) Then
                                        'or put the new value in our array if they are different.
                                        m_iIntAttListOfMeter2(m_iIntNoOfAttemptsOfMeter2, 1) = clsMeterInterface.GetMeterGrossAmount(2)
                                        m_iIntAttListOfMeter2(m_iIntNoOfAttemptsOfMeter2, 2) = clsMeterInterface.GetMeterNetAmount(2)

                                        'and keep track of how many times we have done it
                                        m_iIntNoOfAttemptsOfMeter2 = m_iIntNoOfAttemptsOfMeter2 + 1

                                    End If

                                    blnMeterPrintStatus2 = True

                                End If

                            ElseIf intGetSwitchMeter2 = 3 And boolPrintCheck2 = True Then

                                If m_iIntNoOfAttemptsOfMeter2 > 0 Then

                                    'here we are going to put the data we have just read into the array
                                    'if it is not already there

                                    If m_iIntAttListOfMeter2(m_iIntNoOfAttemptsOfMeter2 - 1, 1) <> clsMeterInterface.GetMeterGrossAmount(2) Or m_iIntAttListOfMeter2(m_iIntNoOfAttemptsOfMeter2 - 1, 2) <> clsMeterInterface.GetMeterNetAmount(2) Then

                                        m_iIntAttListOfMeter2(m_iIntNoOfAttemptsOfMeter2, 1) = clsMeterInterface.GetMeterGrossAmount(2)
                                        m_iIntAttListOfMeter2(m_iIntNoOfAttemptsOfMeter2, 2) = clsMeterInterface.GetMeterNetAmount(2)

                                    End If

                                Else
                                    m_iIntAttListOfMeter2(m_iIntNoOfAttemptsOfMeter2, 1) = clsMeterInterface.GetMeterGrossAmount(2)
                                    m_iIntAttListOfMeter2(m_iIntNoOfAttemptsOfMeter2, 2) = clsMeterInterface.GetMeterNetAmount(2)

                                End If

                                ' Marks register 2 finished. As with register 1, later polls that
                                ' still report state 3 rewrite the same row.
                                blnEnableNo2 = True

                            End If

                            'Both registers finished, reset the flags and move on
                            If (blnEnableNo1 = True And blnEnableNo2 = True) Then
                                ' The finished flags are cleared on leaving. The wait below then
                                ' sets them again only from GetDeliveryStatus, so the outer loop's
                                ' exit test depends on both deliveries reading status 0.
                                blnEnableNo1 = False
                                blnEnableNo2 = False
                                Exit Do
                            End If
                        Loop

                        ' Hides every picture, label and progress box for both registers.
                        picGasoline.Visible = False
                        picDistillate.Visible = False
                        lblGasolinePicture.Visible = False
                        lblDistillatePicture.Visible = False
                        Label6.Visible = False
                        Label7.Visible = False
                        txtGasolineSummary.Visible = False
                        txtDistillateSummary.Visible = False
                        Label6.Enabled = False
                        Label7.Enabled = False
                        txtGasolineSummary.Enabled = False
                        txtDistillateSummary.Enabled = False

                        'Wait until the deliveries of both registers are done
                        Do While True
                            ' Waits until both delivery statuses have read 0. A register that
                            ' reads 0 once stays marked finished even if a later read differs.
                            intMeter1Status = clsMeterInterface.GetDeliveryStatus(1)
                            If intMeter1Status = 0 Then blnEnableNo1 = True
                            intMeter2Status = clsMeterInterface.GetDeliveryStatus(2)
                            If intMeter2Status = 0 Then blnEnableNo2 = True
                            If blnEnableNo1 And blnEnableNo2 Then
                                Exit Do
                            End If
                        Loop
                    End If

                    ' The outer loop ends when both registers are marked finished. In the
                    ' two-register case the wait above ensures this. In a single case, the
                    ' register not in use was marked finished at the start.
                    If blnEnableNo1 And blnEnableNo2 Then blnTmpAttempt = False

                Loop

                ' Hides the emergency controls once the LCP02 delivery has finished.
                lblEmergency.Visible = False
                lblEmergency.Enabled = False
                btnCommand3.Visible = False
                btnCommand3.Enabled = False
            Else

                ' Serial path. The emergency controls are hidden, and the pictures and labels of
                ' the registers in use are shown before polling starts.
                If boolUseMeter1 = True Or boolUseMeter2 = True Then
                    lblEmergency.Visible = False
                    lblEmergency.Enabled = False
                    btnCommand3.Visible = False
                    btnCommand3.Enabled = False

                    btnCommand3.Focus()
                End If

                If boolUseMeter1 Then
                    lblGasolinePicture.Visible = True
                    lblGasolinePicture.Refresh()
                    picGasoline.Visible = True
                End If
                If boolUseMeter2 Then
                    lblDistillatePicture.Visible = True
                    lblDistillatePicture.Refresh()
                    picDistillate.Visible = True
                End If

                ' DateAndTime.Timer counts seconds since midnight. This start time limits the
                ' polling loop below to 300 seconds.
                dblTimeOut = DateAndTime.Timer

                ' Polling loop for the serial meter. Each pass sends the X command, sets the input
                ' buffer count to 0, calls FakeSleep(2) and then inspects strSmartlinkInput, which
                ' this routine only reads. The loop ends on a reply containing "Z*", on the
                ' 300-second limit, or on a reply containing "P"; each of these sets
                ' intMeter1Status to 1.
                Do While True
                    ' Abort on the serial path closes the port before clearing the published
                    ' readings. Nothing is sent to the meter first.
                    If boolAbortPressed Then
                        comPort.PortOpen = False
                        clsMeterInterface.MeterValues = Nothing
                        clsMeterInterface.MeterBlock = Nothing
                        WriteLastUsed()
                        Me.Close()
                        Exit Sub
                    End If
                    Try
                        WriteLog(DateTime.Now + ":Sending X command to meter. It will Check each register to see if pumping is going on and also check to see if the Remote Print button had been pressed.")
                        MSComm1.Output = strX1

                    Catch ex As Exception

                        WriteLog(ex.Message)
                    End Try

                    comPort.InBufferCount = 0
                    clsMeterInterface.FakeSleep(2)
                    Application.DoEvents()
                    If boolInterrupt = True Then
                        If boolEscPressed = True Then
                            ' A confirmed ESC on the serial path sends M and then F, each followed
                            ' by FakeSleep(3), and then closes the port. The reply to M is not
                            ' read here.
                            If MessageBox.Show("You have pressed the ESC key which will allow you to abort the delivery." & vbNewLine & "Do you want to abort?", "Warning!", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then

                                Try
                                    WriteLog(DateTime.Now + ": Sending M command. It will get the delivery information from both registers. The information includes time, date, product code, net volume andgross volume.")
                                    MSComm1.Output = strM1
                                Catch ex As Exception
                                    WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
                                End Try

                                clsMeterInterface.FakeSleep(3)

                                Try
                                    WriteLog(DateTime.Now + ": Sending F command. It will Finish out the delivery by adding the current delivery volumes to the shift totals and then clearing them out for the next delivery.")
                                    comPort.Output = strF1
                                Catch ex As Exception
                                    WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
                                End Try

                                clsMeterInterface.FakeSleep(3)


                                comPort.PortOpen = False

                                clsMeterInterface.MeterValues = Nothing
                                clsMeterInterface.MeterBlock = Nothing
                                WriteLastUsed()
                                Me.Close()
                                Exit Sub
                            End If
                            boolEscPressed = False
                        End If
                    End If

                    ' InStr with CompareMethod.Text ignores case, so "z*" or "p" in the reply also
                    ' match. The "Z*" test runs before the timeout and "P" tests, so an error
                    ' reply takes priority when both appear.
                    strWork = strSmartlinkInput
                    If InStr(strWork, "Z*", CompareMethod.Text) > 0 Then
                        MessageBox.Show("There was a problem with meter communications. You may not be able to retreive the meter readings and may be forced to enter a manual ticket.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        intMeter1Status = 1
                        Exit Do
                    End If
                    'This is a fault proofing measure.
                    'It allows to abort the Remote Print button process if it takes too long
                    If DateAndTime.Timer > dblTimeOut + 300 Then
                        ' Example: polling that started at Timer 36000 gives up once Timer passes
                        ' 36300. The delivery is then offered for acceptance as it would be after
                        ' a normal finish.
                        intMeter1Status = 1
                        Exit Do
                    End If

                    ' intMeter1Status is still 0 whenever this line is reached, because every
                    ' earlier path that sets it to 1 leaves the loop.
                    If InStr(strWork, "P", CompareMethod.Text) > 0 And intMeter1Status = 0 Then
                        intMeter1Status = 1
                        Exit Do
                    End If
                Loop

                ' However the loop ended, the user now chooses whether to keep the delivery.
                lblMessage.Text = "Delivery in Progress....."
                Application.DoEvents()
                lblEmergency.Visible = False
                lblEmergency.Enabled = False
                btnCommand3.Visible = False
                btnCommand3.Enabled = False

                ' Choosing No still sends M and F, as on an ESC abort, then closes the port,
                ' clears the published readings and closes the form without storing a meter
                ' record.
                If MessageBox.Show("You may opt to cancel the metered delivery due to, for example, a meter malfunction. If you choose to cancel, you may still create a manual invoice or transfer.  " & vbNewLine & "Do you want to accept this metered delivery?", "Warning!", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.No Then
                    Try

                        WriteLog(DateTime.Now + ": Sending M command. It will get the delivery information from both registers. The information includes time, date, product code, net volume andgross volume.")
                        MSComm1.Output = strM1
                    Catch ex As Exception
                        WriteLog(ex.Message)
                    End Try

                    clsMeterInterface.FakeSleep(3)


                    Try

                        WriteLog(DateTime.Now + ": Sending F command. It will Finish out the delivery by adding the current delivery volumes to the shift totals and then clearing them out for the next delivery.")
                        comPort.Output = strF1
                    Catch ex As Exception
                        WriteLog(ex.Message)
                    End Try

                    clsMeterInterface.FakeSleep(3)

                    comPort.PortOpen = False

                    clsMeterInterface.MeterValues = Nothing
                    clsMeterInterface.MeterBlock = Nothing
                    WriteLastUsed()
                    Me.Close()
                    Exit Sub
                End If
            End If

            ' Second stage: build the reading lines and store the record, split again by register
            ' type.
            If intRegisterType = 2 Then

                ' ReDim strReading(2) gives three elements. Only 0 and 1 are filled, so element 2
                ' is Nothing when the array is published.
                ReDim strReading(2)

                ' A blank item code or name is replaced by "N/A" in the field itself. Later uses
                ' of strMeter1Item, including the record insert, therefore see "N/A" too.
                If Trim(strMeter1Item) = "" Then strMeter1Item = "N/A"
                If Trim(strMeter1ItemName) = "" Then strMeter1ItemName = "N/A"

                ' Line format: item~name~first~d1~d2 and so on. The first reading field is row 0
                ' in tenths, shown with one decimal, and each later field is the difference from
                ' the previous row. Example: rows "1234" and "1500" give "123.4" and then "26.6",
                ' since (1500 - 1234) / 10 = 26.6.
                strReading(0) = Trim(strMeter1Item) & "~" & Trim(strMeter1ItemName)
                intWrkRead = 0
                intWrkRead = 0
                ' UBound of the first dimension is 100, so all 101 rows are visited. Every row
                ' appends exactly one field, and an empty or "0" row appends "0.0", so the line
                ' always carries 101 reading fields after the item and name.
                For i = 0 To UBound(m_iIntAttListOfMeter1)
                    ' An objCompType of 0 reads column 1 (gross). Any other value reads column 2
                    ' (net).
                    If objCompType = 0 Then

                        If i = 0 Then

                            If m_iIntAttListOfMeter1(i, 1) = "" Or m_iIntAttListOfMeter1(i, 1) = "0" Then
                                strWrkReading = "0.0"
                                intWrkRead = intWrkRead + 0

                            Else
                                ' FormatNumber with one decimal and three TriState.False options
                                ' gives no leading zero, no parentheses for negatives and no digit
                                ' grouping. So "12345" becomes "1234.5", and "5" becomes ".5".
                                strWrkReading = FormatNumber(CInt(m_iIntAttListOfMeter1(i, 1)) / 10, 1, TriState.False, TriState.False, TriState.False)
                                intWrkRead = intWrkRead + CInt(m_iIntAttListOfMeter1(i, 1))
                            End If

                            strReading(0) = strReading(0) & "~" & Trim(strWrkReading)

                        Else
                            If m_iIntAttListOfMeter1(i, 1) = "" Or m_iIntAttListOfMeter1(i, 1) = "0" Then
                                strWrkGasNo = "0.0"
                                intWrkRead = intWrkRead + 0
                            Else

                                ' The difference uses the raw previous row, not the previous
                                ' printed field. Each field is therefore the amount added since
                                ' the previous capture.
                                intDiff = CInt(CDbl(m_iIntAttListOfMeter1(i, 1)) - CInt(m_iIntAttListOfMeter1(i - 1, 1)))
                                strWrkGasNo = FormatNumber(intDiff / 10, 1, TriState.False, TriState.False, TriState.False)
                                intWrkRead = intWrkRead + CInt(m_iIntAttListOfMeter1(i, 1))

                            End If
                            If strWrkGasNo <> "0.0" Then
                                strReading(0) = strReading(0) & "~" & Trim(strWrkGasNo)
                            Else
                                strReading(0) = strReading(0) & "~" & "0.0"
                            End If
                        End If

                    Else
                        If i = 0 Then

                            If m_iIntAttListOfMeter1(i, 2) = "" Or m_iIntAttListOfMeter1(i, 2) = "0" Then

                                strWrkReading = "0.0"
                                intWrkRead = intWrkRead + 0

                            Else
                                strWrkReading = FormatNumber(CInt(m_iIntAttListOfMeter1(i, 2)) / 10, 1, TriState.False, TriState.False, TriState.False)
                                intWrkRead = intWrkRead + CInt(m_iIntAttListOfMeter1(i, 2))

                            End If
                            strReading(0) = strReading(0) & "~" & Trim(strWrkReading)

                        Else
                            If m_iIntAttListOfMeter1(i, 2) = "" Or m_iIntAttListOfMeter1(i, 2) = "0" Then

                                strWrkGasNo = "0.0"
                                intWrkRead = intWrkRead + 0

                            Else
                                intDiff = CInt(CDbl(m_iIntAttListOfMeter1(i, 2)) - CInt(m_iIntAttListOfMeter1(i - 1, 2)))
                                strWrkGasNo = FormatNumber(intDiff / 10, 1, TriState.False, TriState.False, TriState.False)
                                intWrkRead = intWrkRead + CInt(m_iIntAttListOfMeter1(i, 2))

                            End If
                            If strWrkGasNo <> "0.0" Then
                                strReading(0) = strReading(0) & "~" & Trim(strWrkGasNo)
                            Else
                                strReading(0) = strReading(0) & "~" & "0.0"
                            End If

                        End If
                    End If
                Next
                ' Register 2's line is built the same way from the second capture array. A blank
                ' item or name for register 2 also becomes "N/A" in the field itself.
                If Trim(strMeter2Item) = "" Then strMeter2Item = "N/A"
                If Trim(strMeter2ItemName) = "" Then strMeter2ItemName = "N/A"

                strReading(1) = Trim(strMeter2Item) & "~" & Trim(strMeter2ItemName)
                intWrkRead = 0
                intWrkRead = 0
                ' Same 101-row walk for register 2, with the same choice between column 1 and
                ' column 2 by objCompType.
                For i = 0 To UBound(m_iIntAttListOfMeter2)
                    If objCompType = 0 Then

                        If i = 0 Then

                            If m_iIntAttListOfMeter2(i, 1) = "" Or m_iIntAttListOfMeter2(i, 1) = "0" Then
                                strWrkReading = "0.0"
                                intWrkRead = intWrkRead + 0
                            Else

                                strWrkReading = FormatNumber(CInt(m_iIntAttListOfMeter2(i, 1)) / 10, 1, TriState.False, TriState.False, TriState.False)
                                intWrkRead = intWrkRead + CInt(m_iIntAttListOfMeter2(i, 1))
                            End If
                            strReading(1) = strReading(1) & "~" & Trim(strWrkReading)

                        Else
                            If m_iIntAttListOfMeter2(i, 1) = "" Or m_iIntAttListOfMeter2(i, 1) = "0" Then
                                strWrkGasNo = "0.0"
                                intWrkRead = intWrkRead + 0
                            Else

                                intDiff = CInt(CDbl(m_iIntAttListOfMeter2(i, 1)) - CInt(m_iIntAttListOfMeter2(i - 1, 1)))
                                strWrkGasNo = FormatNumber(intDiff / 10, 1, TriState.False, TriState.False, TriState.False)

                                intWrkRead = intWrkRead + CInt(m_iIntAttListOfMeter2(i, 2))

                            End If
                            If strWrkGasNo <> "0.0" Then
                                strReading(1) = strReading(1) & "~" & Trim(strWrkGasNo)

                            Else

                                strReading(1) = strReading(1) & "~" & "0.0"
                            End If
                        End If

                    Else
                        If i = 0 Then

                            If m_iIntAttListOfMeter2(i, 2) = "" Or m_iIntAttListOfMeter2(i, 2) = "0" Then
                                strWrkReading = "0.0"
                                intWrkRead = intWrkRead + 0
                            Else

                                strWrkReading = FormatNumber(CInt(m_iIntAttListOfMeter2(i, 2)) / 10, 1, TriState.False, TriState.False, TriState.False)
                                intWrkRead = intWrkRead + CInt(m_iIntAttListOfMeter2(i, 2))

                            End If
                            strReading(1) = strReading(1) & "~" & Trim(strWrkReading)

                        Else
                            If m_iIntAttListOfMeter2(i, 2) = "" Or m_iIntAttListOfMeter2(i, 2) = "0" Then
                                strWrkGasNo = "0.0"
                                intWrkRead = intWrkRead + 0
                            Else
                                intDiff = CInt(CDbl(m_iIntAttListOfMeter2(i, 2)) - CInt(m_iIntAttListOfMeter2(i - 1, 2)))
                                strWrkGasNo = FormatNumber(intDiff / 10, 1, TriState.False, TriState.False, TriState.False)
                                intWrkRead = intWrkRead + CInt(m_iIntAttListOfMeter2(i, 2))

                            End If
                            If strWrkGasNo <> "0.0" Then
                                strReading(1) = strReading(1) & "~" & Trim(strWrkGasNo)
                            Else
                                strReading(1) = strReading(1) & "~" & "0.0"
                            End If
                        End If
                    End If
                Next

                'Get the meter readings: the net amount if it is not zero, otherwise the gross amount
                If Val(clsMeterInterface.GetMeterNetAmount(1)) / 10 <> 0 Then

                    ' dblMeterReading1 stays in raw tenths here and is divided by 10 only when
                    ' passed to the insert. Example: a net of "0" and a gross of "4321" take the
                    ' gross branch, so 4321 is kept and 432.1 is stored. A Nothing or empty value
                    ' gives 0.
                    If (clsMeterInterface.GetMeterNetAmount(1) Is Nothing) = False Then
                        If clsMeterInterface.GetMeterNetAmount(1) <> "" Then

                            dblMeterReading1 = CDbl(clsMeterInterface.GetMeterNetAmount(1))
                        Else
                            dblMeterReading1 = 0
                        End If
                    Else
                        dblMeterReading1 = 0
                    End If
                Else
                    If (clsMeterInterface.GetMeterGrossAmount(1) Is Nothing) = False Then
                        If clsMeterInterface.GetMeterGrossAmount(1) <> "" Then
                            dblMeterReading1 = CDbl(clsMeterInterface.GetMeterGrossAmount(1))
                        Else
                            dblMeterReading1 = 0
                        End If
                    Else
                        dblMeterReading1 = 0
                    End If
                End If

                ' Register 2's reading follows the same net-before-gross rule and goes into
                ' dblMeterReading2, also in tenths.
                If Val(clsMeterInterface.GetMeterNetAmount(2)) / 10 <> 0 Then

                    If (clsMeterInterface.GetMeterNetAmount(2) Is Nothing) = False Then
                        If clsMeterInterface.GetMeterNetAmount(2) <> "" Then
                            dblMeterReading2 = CDbl(clsMeterInterface.GetMeterNetAmount(2))
                        Else
                            dblMeterReading2 = 0
                        End If
                    Else
                        dblMeterReading2 = 0
                    End If

                Else
                    If (clsMeterInterface.GetMeterGrossAmount(2) Is Nothing) = False Then
                        If clsMeterInterface.GetMeterGrossAmount(2) <> "" Then

                            dblMeterReading2 = CDbl(clsMeterInterface.GetMeterGrossAmount(2))
                        Else
                            dblMeterReading2 = 0
                        End If
                    Else
                        dblMeterReading2 = 0
                    End If

                End If


                '*****Totalizer1
                If (clsMeterInterface.GetTotalizer(1) Is Nothing) = False Then

                    ' If the totalizer fails to convert, the error is logged and dblTotalizer1
                    ' keeps the value it held before. A Nothing or empty totalizer sets it to 0.
                    ' The value stays in tenths until the insert divides it by 10.
                    If clsMeterInterface.GetTotalizer(1) <> "" Then
                        Try
                            WriteLog(DateTime.Now + ": Sending LCP02MustGetField to get  Totalizer for meter" & 1)
                            dblTotalizer1 = CDbl(clsMeterInterface.GetTotalizer(1))
                            WriteLog(DateTime.Now + ": Totalizer1: " & dblTotalizer1)
                        Catch ex As Exception
                            WriteLog(ex.Message)
                        End Try

                    Else
                        dblTotalizer1 = 0
                    End If
                Else
                    dblTotalizer1 = 0
                End If

                '*****Totalizer2
                If (clsMeterInterface.GetTotalizer(2) Is Nothing) = False Then

                    ' Register 2's totalizer follows the same rule into dblTotalizer2.
                    If clsMeterInterface.GetTotalizer(2) <> "" Then
                        Try
                            WriteLog(DateTime.Now + ": Sending LCP02MustGetField to get  Totalizer for meter" & 2)
                            dblTotalizer2 = CDbl(clsMeterInterface.GetTotalizer(2))
                            WriteLog(DateTime.Now + ": Totalizer2: " & dblTotalizer2)
                        Catch ex As Exception
                            WriteLog(ex.Message)
                        End Try
                    Else
                        dblTotalizer2 = 0
                    End If
                Else
                    dblTotalizer2 = 0
                End If

                '****Sale ticket--- meter 1
                If (clsMeterInterface.GetMeterSale(1) Is Nothing) = False Then
                    ' The sale number is taken as a string with no conversion. A Nothing value
                    ' gives an empty string.
                    Try
                        WriteLog(DateTime.Now + ": Sending LCP02MustGetField to get  Sale ticket Number for meter" & 1)
                        strMeterSaleNo1 = clsMeterInterface.GetMeterSale(1)
                        WriteLog(DateTime.Now + ": Sale ticket Number1: " & strMeterSaleNo1)
                    Catch ex As Exception
                        WriteLog(ex.Message)
                    End Try
                Else
                    strMeterSaleNo1 = ""
                End If


                '****Sale ticket--- meter 2
                If (clsMeterInterface.GetMeterSale(2) Is Nothing) = False Then
                    Try
                        WriteLog(DateTime.Now + ": Sending LCP02MustGetField to get  Sale ticket Number for meter" & 2)
                        strMeterSaleNo2 = clsMeterInterface.GetMeterSale(2)
                        WriteLog(DateTime.Now + ": Sale ticket Number2: " & strMeterSaleNo2)
                    Catch ex As Exception
                        WriteLog(ex.Message)
                    End Try
                Else
                    strMeterSaleNo2 = ""
                End If

                WriteLog(DateTime.Now + ": Inserting record in meter table")

                ' MeterTypeInvoiceOrTransfer picks the document code and the numbering call:
                ' "Transfer" gives TRN and "LFT" gives LFT, both numbered by
                ' CheckLastTransferNumber; "INV" uses CheckLastInvoiceNumber and "DEL" uses
                ' CheckLastDeliveryDocNumber. Any other value inserts no record. Readings and
                ' totalizers are divided by 10, item codes are cut to 10 characters, and the time
                ' is padded as HH:mm, so 9:05 becomes "09:05".
                If Startup.objConfiguration.MeterTypeInvoiceOrTransfer = "Transfer" Then
                    If Not objclsInvoice.InsertInvoiceMeterRecord(Startup.objConfiguration.BillingDate, 0, dblMeterReading1 / 10, dblTotalizer1 / 10, strMeterSaleNo1, "", clsMeterInterface.strDriverNumber1.Trim, Startup.objConfiguration.MeterType, _
                                                             "", Mid(Trim(strMeter1Item), 1, 10), "TRN", CheckLastTransferNumber(), 0, dblMeterReading2 / 10, dblTotalizer2 / 10, Mid(Trim(strMeter2Item), 1, 10), Hour(Now).ToString.Trim.PadLeft(2, "0"c) & ":" & Minute(Now).ToString.Trim.PadLeft(2, "0"c), strMeterSaleNo2, strErrMsg) Then
                        ' A failed insert throws to the outer handler. That skips setting
                        ' MeterValues; the handler closes the LCP02 interface and the form.
                        Throw (New Exception(strErrMsg))
                    End If
                ElseIf Startup.objConfiguration.MeterTypeInvoiceOrTransfer = "LFT" Then

                    If Not objclsInvoice.InsertInvoiceMeterRecord(Startup.objConfiguration.BillingDate, 0, dblMeterReading1 / 10, dblTotalizer1 / 10, strMeterSaleNo1, "", clsMeterInterface.strDriverNumber1.Trim, Startup.objConfiguration.MeterType, _
                            "", Mid(Trim(strMeter1Item), 1, 10), "LFT", CheckLastTransferNumber(), 0, dblMeterReading2 / 10, dblTotalizer2 / 10, Mid(Trim(strMeter2Item), 1, 10), Hour(Now).ToString.Trim.PadLeft(2, "0"c) & ":" & Minute(Now).ToString.Trim.PadLeft(2, "0"c), strMeterSaleNo2, strErrMsg) Then
                        Throw (New Exception(strErrMsg))
                    End If
                ElseIf Startup.objConfiguration.MeterTypeInvoiceOrTransfer = "INV" Then

                    If Not objclsInvoice.InsertInvoiceMeterRecord(Startup.objConfiguration.BillingDate, 0, dblMeterReading1 / 10, dblTotalizer1 / 10, strMeterSaleNo1, "", clsMeterInterface.strDriverNumber1.Trim, Startup.objConfiguration.MeterType, _
                   "", Mid(Trim(strMeter1Item), 1, 10), "INV", CheckLastInvoiceNumber(), 0, dblMeterReading2 / 10, dblTotalizer2 / 10, Mid(Trim(strMeter2Item), 1, 10), Hour(Now).ToString.Trim.PadLeft(2, "0"c) & ":" & Minute(Now).ToString.Trim.PadLeft(2, "0"c), strMeterSaleNo2, strErrMsg) Then
                        Throw (New Exception(strErrMsg))
                    End If
                ElseIf Startup.objConfiguration.MeterTypeInvoiceOrTransfer = "DEL" Then

                    If Not objclsInvoice.InsertInvoiceMeterRecord(Startup.objConfiguration.BillingDate, 0, dblMeterReading1 / 10, dblTotalizer1 / 10, strMeterSaleNo1, "", clsMeterInterface.strDriverNumber1.Trim, Startup.objConfiguration.MeterType, _
                 "", Mid(Trim(strMeter1Item), 1, 10), "DEL", CheckLastDeliveryDocNumber(), 0, dblMeterReading2 / 10, dblTotalizer2 / 10, Mid(Trim(strMeter2Item), 1, 10), Hour(Now).ToString.Trim.PadLeft(2, "0"c) & ":" & Minute(Now).ToString.Trim.PadLeft(2, "0"c), strMeterSaleNo2, strErrMsg) Then
                        Throw (New Exception(strErrMsg))
                    End If
                End If

                WriteLog(DateTime.Now + ": Inserted record in meter table")

                'Next Build the meter information array and block and return to the program
                clsMeterInterface.MeterValues = strReading
                ' The LCP02 path publishes only the reading lines. MeterBlock stays Nothing, and
                ' intNumMeters is reset to 0.
                clsMeterInterface.MeterBlock = Nothing
                intNumMeters = 0

                lblGasoline.Text = "Closing the meter interface and returning to the program..."

                ' There is a FakeSleep(2) pause before LCP02Close. A non-zero return code is shown
                ' to the user, but the routine carries on to the shared steps and closes the form.
                clsMeterInterface.FakeSleep(2)

                bytReturnStatus = clsMeterInterface.LCP02Close()
                If bytReturnStatus <> 0 Then
                    MessageBox.Show("LCP02Close error, rc =" & Str(bytReturnStatus), "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                End If

            Else
                'Use this code for non-LCP2 systems.

                Try

                    ' Serial path. The reply to M is read from strSmartlinkInput after
                    ' FakeSleep(3) and DoEvents, then logged and copied to strWork1.
                    WriteLog(DateTime.Now + ": Sending M command. It will get the delivery information from both registers. The information includes time, date, product code, net volume andgross volume.")
                    MSComm1.Output = strM1

                Catch ex As Exception
                    WriteLog(ex.Message)
                End Try

                clsMeterInterface.FakeSleep(3)
                Application.DoEvents()

                strWork = strSmartlinkInput

                WriteLog(DateTime.Now + ": M Results: " + strWork)

                strWork1 = strWork

                ' Reply fields are read by character position and divided by 100. A 47-character
                ' reply gives only finish values, from characters 22 to 29 for register 1 and 40
                ' to 47 for register 2, with start values of 0. Any other length reads a start and
                ' a finish per register, and the second value becomes finish minus start. Example:
                ' "00150000" at 22 and "00100000" at 30 give 1500 and 1000, so sngBparta2 is 500.
                If Len(strWork) = 47 Then
                    sngBparta1 = 0
                    sngBparta2 = Val(Mid$(strWork, 22, 8)) / 100 - sngBparta1

                    sngBpartb1 = 0
                    sngBpartb2 = Val(Mid$(strWork, 40, 8)) / 100 - sngBpartb1


                Else
                    sngBparta1 = Val(Mid$(strWork, 30, 8)) / 100
                    sngBparta2 = Val(Mid$(strWork, 22, 8)) / 100 - sngBparta1

                    sngBpartb1 = Val(Mid$(strWork, 56, 8)) / 100
                    sngBpartb2 = Val(Mid$(strWork, 48, 8)) / 100 - sngBpartb1
                End If

                ReDim strReading(2)
                ' An empty item code gives "N/A~N/A" even when a name is set. Unlike the LCP02
                ' path, the item fields themselves are not changed.
                If Len(Trim(strMeter1Item)) > 0 Then
                    strReading(0) = Trim(strMeter1Item) & "~" & Trim(strMeter1ItemName)
                Else
                    strReading(0) = "N/A" & "~" & "N/A"
                End If


                ' With a zero start, the delivered amount is written followed by "0.00". Otherwise
                ' the start is written followed by the delivered amount. Trim converts each number
                ' with its default formatting, so 500 prints as "500".
                If sngBparta1 = 0 Then
                    strReading(0) = strReading(0) & "~" & Trim(sngBparta2) & "~0.00"
                Else
                    strReading(0) = strReading(0) & "~" & Trim(sngBparta1) & "~" & Trim(sngBparta2)
                End If
                If Len(Trim(strMeter2Item)) > 0 Then
                    strReading(1) = Trim(strMeter2Item) & "~" & Trim(strMeter2ItemName)
                Else
                    strReading(1) = "N/A" & "~" & "N/A"
                End If

                If sngBpartb1 = 0 Then
                    strReading(1) = strReading(1) & "~" & Trim(sngBpartb2) & "~0.00"
                Else
                    strReading(1) = strReading(1) & "~" & Trim(sngBpartb1) & "~" & Trim(sngBpartb2)
                End If

                clsMeterInterface.MeterValues = strReading

                ReDim strArrayVouchInfo(8)
                strArrayVouchInfo(0) = "MIDWEST COMPUTER REGISTER"
                ' The date is built from reply characters 2–3, 4–5 and 6–7, and the time from 8–9
                ' and 10–11. They are laid out as DATE aa/bb/cc  TIME dd:ee.
                strArrayVouchInfo(1) = "DATE " & Mid$(strWork, 2, 2) & "/" & Mid$(strWork, 4, 2) & "/" & Mid$(strWork, 6, 2) & "  TIME " & Mid$(strWork, 8, 2) & ":" & Mid$(strWork, 10, 2)

                If sngBparta2 > 0 Then
                    ' When intNumMeters is 2, a GENGAS item is labelled GASOLINE; for any other
                    ' count it is labelled LP GAS. Other items use the first 10 characters of the
                    ' code and the first 14 of the name.
                    If intNumMeters = 2 Then
                        If UCase(Trim(strMeter1Item)) = "GENGAS" Then
                            strArrayVouchInfo(2) = Mid$(Trim(strMeter1Item), 1, 10) & " GASOLINE      "


                        Else
                            strArrayVouchInfo(2) = Mid$(Trim(strMeter1Item), 1, 10) & " " & Mid$(Trim(strMeter1ItemName), 1, 14)

                        End If


                    Else
                        If UCase(Trim(strMeter1Item)) = "GENGAS" Then
                            strArrayVouchInfo(2) = Mid$(Trim(strMeter1Item), 1, 10) & " LP GAS       "

                        Else
                            strArrayVouchInfo(2) = Mid$(Trim(strMeter1Item), 1, 10) & " " & Mid$(Trim(strMeter1ItemName), 1, 14)
                        End If

                    End If
                    strArrayVouchInfo(3) = "GALLONS START 1       0.0"

                    ' Formats the finish reading as a 9-character field. Str puts a space in front
                    ' of a positive number, Right$ pads the text to 9, and a whole number gets
                    ' ".0" while keeping that width. Example: 1500 becomes "   1500.0" and 1500.5
                    ' becomes "   1500.5". The same text is stored in strSmartLinkReading1.
                    strWork = Strings.Right$(Space(8) & Str(sngBparta1 + sngBparta2), 9)
                    If InStr(strWork, ".") = 0 Then strWork = Strings.Right$(strWork, 7) + ".0"
                    strArrayVouchInfo(4) = "GALLONS FINISH. " & strWork
                    strSmartLinkReading1 = strWork
                End If
                If sngBpartb2 > 0 Then

                    ' Register 2's item line. A GENDIS item is labelled DISTILLATE; any other item
                    ' has its code and name cut to 10 and 14 characters.
                    If UCase(Trim(strMeter2Item)) = "GENDIS" Then
                        strArrayVouchInfo(5) = Mid$(Trim(strMeter2Item), 1, 10) & " DISTILLATE    "

                    Else
                        strArrayVouchInfo(5) = Mid$(Trim(strMeter2Item), 1, 10) & " " & Mid$(Trim(strMeter2ItemName), 1, 14)
                    End If


                    strArrayVouchInfo(6) = "GALLONS START 2       0.0"

                    strWork = Strings.Right$(Space(8) & Str(sngBpartb1 + sngBpartb2), 9)
                    If InStr(strWork, ".") = 0 Then strWork = Strings.Right$(strWork, 7) + ".0"

                    strArrayVouchInfo(7) = "GALLONS FINISH. " & strWork
                    strSmartLinkReading2 = strWork

                End If


                ' Unlike the LCP02 path, the serial path publishes a voucher block as well as the
                ' reading lines.
                clsMeterInterface.MeterBlock = strArrayVouchInfo

                ' F is sent only after the M reply has been parsed, and T after F. Each is
                ' followed by FakeSleep(3) and DoEvents before the next step.
                Try

                    WriteLog(DateTime.Now + ": Sending F command. It will Finish out the delivery by adding the current delivery volumes to the shift totals and then clearing them out for the next delivery.")
                    comPort.Output = strF1
                Catch ex As Exception
                    WriteLog(ex.Message)
                End Try

                clsMeterInterface.FakeSleep(3)

                Application.DoEvents()

                MSComm1.Output = "T"

                clsMeterInterface.FakeSleep(3)

                Application.DoEvents()

                ' Totalizers come from the T reply by position, characters 22 to 29 for register 1
                ' and 38 to 45 for register 2. They are shown in tenths with one decimal and no
                ' grouping. Example: "00123456" becomes "12345.6".
                strSmartLinkTotalizer1 = Mid(strSmartlinkInput, 22, 8)

                WriteLog(DateTime.Now + ": T command Output : " + strSmartlinkInput)

                If (strSmartLinkTotalizer1 Is Nothing) = False Then
                    If strSmartLinkTotalizer1 <> "" Then
                        strSmartLinkTotalizer1 = FormatNumber(CDbl(strSmartLinkTotalizer1) / 10, 1, TriState.False, TriState.False, TriState.False)
                    End If
                End If


                strSmartLinkTotalizer2 = Mid(strSmartlinkInput, 38, 8)
                If (strSmartLinkTotalizer2 Is Nothing) = False Then
                    If strSmartLinkTotalizer2 <> "" Then
                        strSmartLinkTotalizer2 = FormatNumber(CDbl(strSmartLinkTotalizer2) / 10, 1, TriState.False, TriState.False, TriState.False)
                    End If
                End If

                clsMeterInterface.FakeSleep(1)

                ' The port is closed only after the T reply has been read.
                comPort.PortOpen = False

            End If


            ' The remaining steps run after both the LCP02 path and the serial path.
            lblMessage.Text = "Register(s) gallons read..."

            clsMeterInterface.FakeSleep(2)
            Application.DoEvents()

            WriteLastUsed()

            ' Any reading or totalizer string that is still empty becomes "0.0" before the CDbl
            ' calls in the insert below. strSmartLinkReading1 and strSmartLinkReading2 are set
            ' above only when a register delivered more than 0.
            If strSmartLinkReading1 = "" Then strSmartLinkReading1 = "0.0"
            If strSmartLinkReading2 = "" Then strSmartLinkReading2 = "0.0"
            If strSmartLinkTotalizer1 = "" Then strSmartLinkTotalizer1 = "0.0"
            If strSmartLinkTotalizer2 = "" Then strSmartLinkTotalizer2 = "0.0"

            WriteLog(DateTime.Now + ": Inserting record in meter table")


            ' This insert happens only when MeterType is 1. It uses the same document-code choice
            ' as the LCP02 insert, but the readings and totalizers are passed without another
            ' division by 10, and the driver and sale fields are empty.
            If Startup.objConfiguration.MeterType = 1 Then

                If Startup.objConfiguration.MeterTypeInvoiceOrTransfer = "Transfer" Then
                    If Not objclsInvoice.InsertInvoiceMeterRecord(Startup.objConfiguration.BillingDate, 0, CDbl(strSmartLinkReading1), CDbl(strSmartLinkTotalizer1), "", "", "", Startup.objConfiguration.MeterType, "", Mid(Trim(strMeter1Item), 1, 10), "TRN", CheckLastTransferNumber(), 0, CDbl(strSmartLinkReading2), CDbl(strSmartLinkTotalizer2), Mid(Trim(strMeter2Item), 1, 10), Hour(Now).ToString.Trim.PadLeft(2, "0"c) & ":" & Minute(Now).ToString.Trim.PadLeft(2, "0"c), "", strErrMsg) Then
                        Throw (New Exception(strErrMsg))
                    End If
                ElseIf Startup.objConfiguration.MeterTypeInvoiceOrTransfer = "LFT" Then
                    If Not objclsInvoice.InsertInvoiceMeterRecord(Startup.objConfiguration.BillingDate, 0, CDbl(strSmartLinkReading1), CDbl(strSmartLinkTotalizer1), "", "", "", Startup.objConfiguration.MeterType, "", Mid(Trim(strMeter1Item), 1, 10), "LFT", CheckLastTransferNumber(), 0, CDbl(strSmartLinkReading2), CDbl(strSmartLinkTotalizer2), Mid(Trim(strMeter2Item), 1, 10), Hour(Now).ToString.Trim.PadLeft(2, "0"c) & ":" & Minute(Now).ToString.Trim.PadLeft(2, "0"c), "", strErrMsg) Then
                        Throw (New Exception(strErrMsg))
                    End If
                ElseIf Startup.objConfiguration.MeterTypeInvoiceOrTransfer = "INV" Then
                    If Not objclsInvoice.InsertInvoiceMeterRecord(Startup.objConfiguration.BillingDate, 0, CDbl(strSmartLinkReading1), CDbl(strSmartLinkTotalizer1), "", "", "", Startup.objConfiguration.MeterType, "", Mid(Trim(strMeter1Item), 1, 10), "INV", CheckLastInvoiceNumber(), 0, CDbl(strSmartLinkReading2), CDbl(strSmartLinkTotalizer2), Mid(Trim(strMeter2Item), 1, 10), Hour(Now).ToString.Trim.PadLeft(2, "0"c) & ":" & Minute(Now).ToString.Trim.PadLeft(2, "0"c), "", strErrMsg) Then
                        Throw (New Exception(strErrMsg))
                    End If
                ElseIf Startup.objConfiguration.MeterTypeInvoiceOrTransfer = "DEL" Then
                    If Not objclsInvoice.InsertInvoiceMeterRecord(Startup.objConfiguration.BillingDate, 0, CDbl(strSmartLinkReading1), CDbl(strSmartLinkTotalizer1), "", "", "", Startup.objConfiguration.MeterType, "", Mid(Trim(strMeter1Item), 1, 10), "DEL", CheckLastDeliveryDocNumber(), 0, CDbl(strSmartLinkReading2), CDbl(strSmartLinkTotalizer2), Mid(Trim(strMeter2Item), 1, 10), Hour(Now).ToString.Trim.PadLeft(2, "0"c) & ":" & Minute(Now).ToString.Trim.PadLeft(2, "0"c), "", strErrMsg) Then
                        Throw (New Exception(strErrMsg))
                    End If
                End If
            End If

            ' On success the routine logs and closes the form. MeterValues, and on the serial path
            ' MeterBlock, stay set after the form closes.
            WriteLog(DateTime.Now + ": Inserted record in meter table")
            Me.Close()


        Catch ex As Exception
            ' Any failure is shown and logged here, then the LCP02 interface or the port is closed
            ' and the form closes. MeterValues and MeterBlock are left as they are.
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            ' intRegisterType decides what gets closed: the LCP02 interface, or on the serial path
            ' the port, and the port only if it is still open.
            If intRegisterType = 2 Then
                bytReturnStatus = clsMeterInterface.LCP02Close()
            ElseIf comPort.PortOpen = True Then
                comPort.PortOpen = False
            End If
            Me.Close()
        End Try

    End Sub


End Class
