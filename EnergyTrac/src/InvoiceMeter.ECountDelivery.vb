' Runs a metered delivery on one or two meters over a late-bound serial port object, and then
' hands the readings on to the form's billing steps. GetEcountDeliveryData first checks that a
' meter is reachable. It then polls meter status every 100 ms and waits for one of three flags: an
' abort, a cancel-read request or a confirmed ESC key. When one of these fires, each meter in use
' is stopped if needed and its ticket reply is read with the T command. setMeterDataEcount parses
' that reply from clsMeterInterface.strReturnValue into fixed-width fields. If a meter has a
' nonzero reading, ProcessECountMeterBlock and ProcessECountAmounts run; if not, the form closes
' without billing.
Imports System.Threading
Imports RenroRia
Imports DevExpress.XtraEditors
Partial Public Class InvoiceMeter
    Inherits _Base

    ''' <summary>
    ''' comPort is typed Object, so PortOpen and any other member is resolved at run time. Every
    ''' exit path either closes the form or falls through to the cleanup after the loop, and the
    ''' port is closed in all of them, including the Catch block.
    ''' </summary>
    Private Sub GetEcountDeliveryData(ByVal comPort As Object)
        Try
            ' This first status read fills the host-mode flags tested just below. The meter
            ' command calls in this method always pass 2 for meter 1 and 3 for meter 2.
            GetEcountStatus(comPort)

            ' With one meter, that meter's host-mode flag alone decides whether to go on. Giving
            ' up clears MeterValues and MeterBlock so that no stale meter data reaches the manual
            ' delivery.
            If Startup.objConfiguration.NumberOfMeters = 1 Then
                If Not blnHostModeStatusEcount Then
                    MessageBox.Show("Meter is not able to communicate. Please proceed with manual delivery.", "Information!", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    comPort.PortOpen = False
                    clsMeterInterface.MeterValues = Nothing
                    clsMeterInterface.MeterBlock = Nothing
                    WriteLastUsed()
                    Me.Close()
                    Exit Sub
                End If
            Else
                ' With two meters, the method gives up only when neither meter is in host mode.
                ' For example, if meter 1 is offline and meter 2 is online, the delivery goes on.
                If Not blnHostModeStatusEcount Then
                    If Not blnHostModeStatusEcount1 Then
                        MessageBox.Show("Meter is not able to communicate. Please proceed with manual delivery.", "Information!", MessageBoxButtons.OK, MessageBoxIcon.Information)

                        comPort.PortOpen = False
                        clsMeterInterface.MeterValues = Nothing
                        clsMeterInterface.MeterBlock = Nothing
                        WriteLastUsed()
                        Me.Close()
                        Exit Sub
                    End If
                End If
            End If


            ' The polling loop. Each pass checks abort first, then cancel-read through ElseIf,
            ' then the ESC interrupt, and finally requests a fresh status after a 100 ms sleep. It
            ' is left only through Exit While, which leads to billing, or Exit Sub, which closes
            ' the form without billing.
            While True
                ' Abort path. boolStatusRequest is cleared first, so that the commands below are
                ' not mixed with status polling.
                If boolAbortPressed Then
                    clsMeterInterface.boolStatusRequest = False
                    ' If meter 1's valves are already closed, a K command is sent and the method
                    ' waits 1 s. It then reads status once with boolStatusRequest set, and sends N
                    ' only if product is no longer flowing.
                    If boolUseMeter1 Then
                        GetEcountStatus(comPort)
                        If Not blnValvesOpenEcount Then

                            clsMeterInterface.boolStatusRequest = False

                            ' boolStatusRequest is switched on only around the following
                            ' GetEcountStatus, and off again before N is sent.
                            EcountSendKCommand(comPort, 2)
                            Thread.Sleep(1000)
                            clsMeterInterface.boolStatusRequest = True
                            GetEcountStatus(comPort)
                            clsMeterInterface.boolStatusRequest = False

                            If Not blnProductFlowingEcount Then
                                EcountSendNCommand(comPort, 2)

                            End If


                        End If
                    End If

                    If boolUseMeter2 Then
                        GetEcountStatus(comPort)
                        If Not blnValvesOpenEcount1 Then

                            clsMeterInterface.boolStatusRequest = False

                            EcountSendKCommand(comPort, 3)
                            Thread.Sleep(1000)
                            clsMeterInterface.boolStatusRequest = True
                            GetEcountStatus(comPort)
                            clsMeterInterface.boolStatusRequest = False

                            If Not blnProductFlowingEcount1 Then
                                EcountSendNCommand(comPort, 3)

                            End If


                        End If
                    End If

                    ' For each meter in use, the order is T, then parse, then log, then X.
                    ' setMeterDataEcount reads whatever strReturnValue holds at that moment, so it
                    ' must come straight after EcountSendTCommand.
                    If boolUseMeter1 Then
                        EcountSendTCommand(comPort, 2)

                        setMeterDataEcount(1)

                        WriteLog(Date.Now & "Meter1 Data" & Space(5) & "Start Time: " & clsMeterInterface.strStartTime1 & Space(5) & "End Time:" & clsMeterInterface.strEndTime1 & Space(5) & "Truck No: " & clsMeterInterface.strTruckNumber1 & Space(5) & "Driver No:" & clsMeterInterface.strDriverNumber1)
                        CloseFile()

                        ' The start reading is always logged as the literal 0.0. The end reading
                        ' is the gross volume parsed from the T reply.
                        WriteLog("Meter Start Reading: 0.0" & Space(5) & "Meter End Reading: :" & clsMeterInterface.strGrossVolume1)
                        CloseFile()

                        ' Meter 1 waits 2 s in total before X, while meter 2 waits 1 s.
                        Thread.Sleep(1000)
                        Thread.Sleep(1000)

                        EcountSendXCommand(comPort, 2)
                    End If

                    If boolUseMeter2 Then
                        EcountSendTCommand(comPort, 3)

                        setMeterDataEcount(2)

                        WriteLog(Date.Now & "Meter2 Data" & Space(5) & "Start Time: " & clsMeterInterface.strStartTime2 & Space(5) & "End Time:" & clsMeterInterface.strEndTime2 & Space(5) & "Truck No: " & clsMeterInterface.strTruckNumber2 & Space(5) & "Driver No:" & clsMeterInterface.strDriverNumber2)
                        CloseFile()

                        WriteLog("Meter Start Reading: 0.0" & Space(5) & "Meter End Reading: :" & clsMeterInterface.strGrossVolume2)
                        CloseFile()

                        Thread.Sleep(1000)

                        EcountSendXCommand(comPort, 3)
                    End If


                    ' Meter 1's reading is tested first, and meter 2's only if meter 1's is zero.
                    ' If either is nonzero, billing runs once for the block. If both are zero, the
                    ' form closes without billing.
                    If clsMeterInterface.strMeterReading1 <> 0 Then
                        ProcessECountMeterBlock()

                        ProcessECountAmounts(comPort)

                        clsMeterInterface.strCurrentReading1 = ""

                        Exit While

                    ElseIf clsMeterInterface.strMeterReading2 <> 0 Then
                        ProcessECountMeterBlock()
                        ProcessECountAmounts(comPort)

                        clsMeterInterface.strCurrentReading1 = ""

                        Exit While
                    Else
                        ' Nothing was read, so the same teardown as the offline case is used:
                        ' close the port, clear the meter data, record the last used state and
                        ' close the form.
                        comPort.PortOpen = False
                        clsMeterInterface.MeterValues = Nothing
                        clsMeterInterface.MeterBlock = Nothing
                        WriteLastUsed()
                        Me.Close()
                        Exit Sub
                    End If

                ElseIf clsMeterInterface.boolCancelRead Then
                    ' A cancel-read request is acted on only when both meter-finished flags are
                    ' set. In that case billing runs without testing the readings, unlike the
                    ' abort path.
                    If clsMeterInterface.boolMeter1Finished And clsMeterInterface.boolMeter2Finished Then
                        If boolUseMeter1 Then

                            EcountSendTCommand(comPort, 2)

                            setMeterDataEcount(1)

                            WriteLog(Date.Now & "Meter1 Data" & Space(5) & "Start Time: " & clsMeterInterface.strStartTime1 & Space(5) & "End Time:" & clsMeterInterface.strEndTime1 & Space(5) & "Truck No: " & clsMeterInterface.strTruckNumber1 & Space(5) & "Driver No:" & clsMeterInterface.strDriverNumber1)
                            CloseFile()

                            WriteLog("Meter Start Reading: 0.0" & Space(5) & "Meter End Reading: :" & clsMeterInterface.strGrossVolume1)
                            CloseFile()

                            Thread.Sleep(1000)
                            Thread.Sleep(1000)

                            EcountSendXCommand(comPort, 2)
                        End If
                        If boolUseMeter2 Then

                            EcountSendTCommand(comPort, 3)

                            setMeterDataEcount(2)

                            WriteLog(Date.Now & "Meter2 Data" & Space(5) & "Start Time: " & clsMeterInterface.strStartTime2 & Space(5) & "End Time:" & clsMeterInterface.strEndTime2 & Space(5) & "Truck No: " & clsMeterInterface.strTruckNumber2 & Space(5) & "Driver No:" & clsMeterInterface.strDriverNumber2)
                            CloseFile()

                            WriteLog("Meter Start Reading: 0.0" & Space(5) & "Meter End Reading: :" & clsMeterInterface.strGrossVolume2)
                            CloseFile()

                            Thread.Sleep(1000)

                            EcountSendXCommand(comPort, 3)
                        End If

                        ProcessECountMeterBlock()

                        ProcessECountAmounts(comPort)

                        clsMeterInterface.strCurrentReading1 = ""
                        Exit While
                    Else
                        ' If either meter has not finished, the request is dropped and the loop
                        ' keeps polling. The caller has to set boolCancelRead again later.
                        clsMeterInterface.boolCancelRead = False
                    End If
                End If
                ' The ESC prompt appears only when both boolInterrupt and boolEscPressed are set.
                If boolInterrupt Then
                    If boolEscPressed Then
                        ' Yes stops each meter in use and reads its ticket. No clears
                        ' boolEscPressed so that the prompt does not come back on the next 100 ms
                        ' pass.
                        If MessageBox.Show("You have pressed the ESC key which will allow you to abort the delivery." & vbNewLine & "Do you want to abort?", "Warning!", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                            WriteLog(Date.Now & ": Meter Aborted by ESC Key")
                            CloseFile()
                            If boolUseMeter1 Then
                                GetEcountStatus(comPort)
                                If blnValvesOpenEcount Then
                                    EcountSendKCommand(comPort, 2)

                                    Thread.Sleep(1000)
                                End If
                                GetEcountStatus(comPort)
                                ' N is sent only when the meter is idle but its delivery is still
                                ' active. Here the flow, valves-open and delivery-active flags
                                ' come from the status read just above, after the K command and
                                ' its 1 s wait.
                                If Not blnProductFlowingEcount And Not blnValvesOpenEcount And blnDeliveryActiveEcount Then
                                    EcountSendNCommand(comPort, 2)
                                End If
                                GetEcountStatus(comPort)
                            End If
                            If boolUseMeter2 Then
                                GetEcountStatus(comPort)
                                If blnValvesOpenEcount1 Then
                                    EcountSendKCommand(comPort, 3)

                                    Thread.Sleep(1000)
                                End If
                                GetEcountStatus(comPort)
                                If Not blnProductFlowingEcount1 And Not blnValvesOpenEcount1 And blnDeliveryActiveEcount1 Then
                                    EcountSendNCommand(comPort, 3)
                                End If
                                GetEcountStatus(comPort)
                            End If
                            ' The ticket is read only for a meter whose delivery is still active
                            ' or whose ticket is pending. This avoids sending T to a meter with
                            ' nothing to report.
                            If boolUseMeter1 And (blnDeliveryActiveEcount Or blnTicketPendingEcount) Then


                                EcountSendTCommand(comPort, 2)
                                setMeterDataEcount(1)
                                WriteLog(Date.Now & "Meter1 Data" & Space(5) & "Start Time: " & clsMeterInterface.strStartTime1 & Space(5) & "End Time:" & clsMeterInterface.strEndTime1 & Space(5) & "Truck No: " & clsMeterInterface.strTruckNumber1 & Space(5) & "Driver No:" & clsMeterInterface.strDriverNumber1)
                                CloseFile()

                                WriteLog("Meter Start Reading: 0.0" & Space(5) & "Meter End Reading: :" & clsMeterInterface.strGrossVolume1)
                                CloseFile()

                                Thread.Sleep(1000)
                                Thread.Sleep(1000)

                                EcountSendXCommand(comPort, 2)

                            End If

                            If boolUseMeter2 And (blnDeliveryActiveEcount1 Or blnTicketPendingEcount1) Then

                                EcountSendTCommand(comPort, 3)
                                setMeterDataEcount(2)
                                WriteLog(Date.Now & "Meter2 Data" & Space(5) & "Start Time: " & clsMeterInterface.strStartTime2 & Space(5) & "End Time:" & clsMeterInterface.strEndTime2 & Space(5) & "Truck No: " & clsMeterInterface.strTruckNumber2 & Space(5) & "Driver No:" & clsMeterInterface.strDriverNumber2)
                                CloseFile()

                                WriteLog("Meter Start Reading: 0.0" & Space(5) & "Meter End Reading: :" & clsMeterInterface.strGrossVolume2)
                                CloseFile()

                                Thread.Sleep(1000)

                                EcountSendXCommand(comPort, 3)
                            End If

                            ' Each meter's reading is checked only if that meter is in use. The
                            ' first meter with a nonzero reading triggers billing and leaves the
                            ' loop.
                            If boolUseMeter1 Then
                                If clsMeterInterface.strMeterReading1 <> 0 Then
                                    ProcessECountMeterBlock()

                                    ProcessECountAmounts(comPort)

                                    clsMeterInterface.strCurrentReading1 = ""
                                    Exit While
                                End If
                            End If
                            If boolUseMeter2 Then
                                If clsMeterInterface.strMeterReading2 <> 0 Then
                                    ProcessECountMeterBlock()
                                    ProcessECountAmounts(comPort)

                                    clsMeterInterface.strCurrentReading1 = ""
                                    Exit While
                                End If
                            End If
                            ' The ESC abort recorded no reading on any meter, so the form closes
                            ' without billing.
                            comPort.PortOpen = False
                            clsMeterInterface.MeterValues = Nothing
                            clsMeterInterface.MeterBlock = Nothing
                            WriteLastUsed()
                            Me.Close()
                            Exit Sub
                        Else
                            boolEscPressed = False
                        End If
                    End If
                End If

                ' The status refresh at the end of every pass drives the next check. With the 100
                ' ms sleep, status is polled about ten times a second plus the time of the call
                ' itself.
                clsMeterInterface.boolStatusRequest = True
                Thread.Sleep(100)
                GetEcountStatus(comPort)
            End While
            ' Normal exit after billing. The shared flags and the last reply are reset so that the
            ' next delivery does not see stale values.
            clsMeterInterface.boolStatusRequest = False
            clsMeterInterface.boolCancelRead = False
            clsMeterInterface.strReturnValue = ""

            ' The port is closed only if it is still open, because a billing step may already have
            ' closed it.
            If comPort.PortOpen = True Then comPort.PortOpen = False
            Me.Close()

        Catch ex As Exception
            ' Any exception shows the message, logs the stack trace and closes the port. The form
            ' stays open, unlike the other exit paths.
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            WriteLog(Date.Now & " " & ex.StackTrace & " " & ex.Message)
            CloseFile()
            If comPort.PortOpen = True Then comPort.PortOpen = False
        End Try

    End Sub


    ''' <summary>
    ''' Cuts the T-command reply in clsMeterInterface.strReturnValue into fields at fixed 1-based
    ''' positions, with a two-character gap between fields. Any value other than 1 fills the meter 2
    ''' fields.
    ''' </summary>
    Private Sub setMeterDataEcount(intMeterNo As Integer)

        If intMeterNo = 1 Then
            ' The start time comes from characters 2–11, the end time from 14–23 and the product
            ' code from 26–27. Because Mid returns an empty string when the start is past the end,
            ' a short reply leaves the later fields empty instead of throwing.
            clsMeterInterface.strStartTime1 = Mid(clsMeterInterface.strReturnValue, 2, 10)
            clsMeterInterface.strEndTime1 = Mid(clsMeterInterface.strReturnValue, 14, 10)
            clsMeterInterface.strProductCode1 = Mid(clsMeterInterface.strReturnValue, 26, 2)
            clsMeterInterface.strTruckNumber1 = Mid(clsMeterInterface.strReturnValue, 30, 4)
            clsMeterInterface.strDriverNumber1 = Mid(clsMeterInterface.strReturnValue, 36, 4)
            clsMeterInterface.strSaleNumber1 = Mid(clsMeterInterface.strReturnValue, 42, 6)
            ' The net volume comes from characters 50–57, the gross volume from 60–67 and the net
            ' totalizer from 70–77. The gross volume is the value logged as the end reading.
            clsMeterInterface.strNetVolume1 = Mid(clsMeterInterface.strReturnValue, 50, 8)
            clsMeterInterface.strGrossVolume1 = Mid(clsMeterInterface.strReturnValue, 60, 8)
            clsMeterInterface.strNetTotalizer1 = Mid(clsMeterInterface.strReturnValue, 70, 8)
        Else
            clsMeterInterface.strStartTime2 = Mid(clsMeterInterface.strReturnValue, 2, 10)
            clsMeterInterface.strEndTime2 = Mid(clsMeterInterface.strReturnValue, 14, 10)
            clsMeterInterface.strProductCode2 = Mid(clsMeterInterface.strReturnValue, 26, 2)
            clsMeterInterface.strTruckNumber2 = Mid(clsMeterInterface.strReturnValue, 30, 4)
            clsMeterInterface.strDriverNumber2 = Mid(clsMeterInterface.strReturnValue, 36, 4)
            clsMeterInterface.strSaleNumber2 = Mid(clsMeterInterface.strReturnValue, 42, 6)
            clsMeterInterface.strNetVolume2 = Mid(clsMeterInterface.strReturnValue, 50, 8)
            clsMeterInterface.strGrossVolume2 = Mid(clsMeterInterface.strReturnValue, 60, 8)
            clsMeterInterface.strNetTotalizer2 = Mid(clsMeterInterface.strReturnValue, 70, 8)
        End If
    End Sub

End Class
