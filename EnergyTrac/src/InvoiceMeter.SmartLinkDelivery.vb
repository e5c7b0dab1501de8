' Runs a metered delivery on a SmartLink register over a serial port. A polling loop sends the X
' command until the reply shows an error marker or a "P", or five minutes pass. The user is then
' asked to accept the delivery. On acceptance, the M reply is parsed into start and delivered
' gallons per register and published to clsMeterInterface as tilde-separated MeterValues and a
' printable MeterBlock. F then finishes the delivery, T supplies the shift totalizers, and a meter
' record is saved. Replies are read from the shared strSmartlinkInput field, which these methods
' never assign, so each command is followed by a sleep before the field is read.
#Region "Options"

#End Region

#Region "Imports"
Imports System.Math
Imports System.Threading
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Mask
Imports System.Management
Imports RenroRia
#End Region

Partial Public Class InvoiceMeter
    Inherits _Base

#Region "Shared Variables"

#End Region

#Region "Smartlink Meter Functions"
    ''' <summary>
    ''' Waits for the register to report the end of pumping, then asks the user to accept. A refusal
    ''' or an ESC abort finishes the delivery on the meter and closes the form without readings.
    ''' Acceptance hands off to ProcessSmartLinkMeterBlock.
    ''' </summary>
    Private Sub GetDeliveryDataSmartLink(ByVal comport As Object)
        Try

            Dim dblStartTime As Double
            Dim intStatus As Integer

            ' Timer counts seconds since midnight, so the timeout test below has to handle the day
            ' wrapping.
            dblStartTime = DateAndTime.Timer

            Do
                ' The abort flag is checked on every pass before anything is sent, so an abort
                ' closes the port without finishing the delivery on the meter.
                If boolAbortPressed Then    ' close window when user clicks abort
                    comport.PortOpen = False

                    clsMeterInterface.MeterValues = Nothing
                    clsMeterInterface.MeterBlock = Nothing

                    WriteLastUsed()
                    Me.Close()
                    Exit Sub
                End If

                sendXCommandToSmartLink(comport)

                ' Setting InBufferCount to 0 discards unread serial bytes before the 2-second wait
                ' for the reply.
                comport.InBufferCount = 0 'flush the input buffer
                clsMeterInterface.FakeSleep(2)

                ' DoEvents lets pending key and button handlers run, so the abort and ESC flags
                ' tested here can change during the loop.
                Application.DoEvents()
                If boolInterrupt Then
                    If boolEscPressed Then
                        ' On Yes, M and then F are sent so the meter finishes the delivery before
                        ' the port closes. On No, the ESC flag is cleared so only a new keypress
                        ' asks again.
                        If MessageBox.Show("You have pressed the ESC key which will allow you to abort the delivery." & vbCrLf & "Do you want to abort?", "Warning!", Windows.Forms.MessageBoxButtons.YesNo, Windows.Forms.MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                            sendMCommandToSmartLink(comport)
                            sendFCommandToSmartLink(comport)

                            comport.PortOpen = False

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

                strWork = strSmartlinkInput
                ' A "Z*" anywhere in the reply, compared case-insensitively, is treated as a
                ' communication failure. The loop ends, but the acceptance prompt below still
                ' follows.
                If (InStr(strWork, "Z*", CompareMethod.Text) > 0) Then
                    MessageBox.Show("There was a problem with meter communications. You may not be able to retreive the meter readings and may be forced to enter a manual ticket.", "Error!", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error)
                    intStatus = 1
                    Exit Do
                End If

                ' Adding 86400 before the Mod keeps elapsed time positive across midnight. For
                ' example, a start of 86390 and a current Timer of 10 give (10 - 86390 + 86400)
                ' Mod 86400 = 20 seconds. The limit of 300 is five minutes.
                If ((DateAndTime.Timer - dblStartTime + 86400) Mod 86400 > 300) Then
                    intStatus = 1
                    Exit Do
                End If

                ' Any "P" in the reply ends polling. The comparison is Text, so a lowercase "p"
                ' matches too.
                If InStr(strWork, "P", CompareMethod.Text) > 0 And intStatus = 0 Then
                    intStatus = 1
                    Exit Do
                End If
            Loop

            ' All three loop exits (error marker, timeout, "P") reach this point, so every one of
            ' them leads to the acceptance prompt.
            lblMessage.Text = "Delivery in Progress....."
            WriteLog(Date.Now & ":Delivery in Progress.....")
            Application.DoEvents()

            ' Hides and disables the emergency label and the third button once polling has ended.
            lblEmergency.Visible = False
            lblEmergency.Enabled = False
            btnCommand3.Visible = False
            btnCommand3.Enabled = False

            If MessageBox.Show("You may opt to cancel the metered delivery due to, for example, a meter malfunction. If you choose to cancel, you may still create a manual invoice or transfer.  " & vbCrLf & _
                                                "Do you want to accept this metered delivery?", "Warning!", Windows.Forms.MessageBoxButtons.YesNo, Windows.Forms.MessageBoxIcon.Warning) = Windows.Forms.DialogResult.No Then
                WriteLog(Date.Now & ": Delivery is NOT Accepted.")

                ' Declining repeats the ESC abort sequence. M and F are sent, the port is closed
                ' and the meter data is cleared, so no readings reach callers.
                sendMCommandToSmartLink(comport)
                sendFCommandToSmartLink(comport)

                comport.PortOpen = False

                clsMeterInterface.MeterValues = Nothing
                clsMeterInterface.MeterBlock = Nothing

                WriteLastUsed()
                Me.Close()
                Exit Sub
            Else    'accept meter reading
                WriteLog(Date.Now & ": Delivery is Accepted.")
            End If

            ' Parsing, finishing, saving and closing the form all happen in
            ' ProcessSmartLinkMeterBlock.
            ProcessSmartLinkMeterBlock(comport)
        Catch ex As Exception
            ' Errors here are logged and shown, but this handler neither closes the port nor
            ' closes the form.
            WriteLog(ex.Message)
            MessageBox.Show("There was a problem with meter communications: " & ex.Message, "Error!", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub sendXCommandToSmartLink(ByVal comport As Object)
        Try
            WriteLog(Date.Now & ":Sending X command to meter. It will Check each register to see if pumping is going on and also check to see if the Remote Print button had been pressed.")
            ' Writes through MSComm1 rather than the comport argument, as the M and T senders also
            ' do. Only F uses comport.
            MSComm1.Output = strX1
        Catch ex As Exception
            WriteLog(ex.Message)
        End Try
    End Sub

    Private Sub sendMCommandToSmartLink(ByVal comport As Object)
        Try
            WriteLog(Date.Now & ": Sending M command. It will get the delivery information from both registers. The information includes time, date, product code, net volume and" & _
                                  "gross volume.")
            MSComm1.Output = strM1
        Catch ex As Exception
            WriteLog(ex.Message)
        End Try
        ' The 3-second wait runs even if the write failed, which gives the meter time to reply
        ' before callers read strSmartlinkInput.
        Call clsMeterInterface.FakeSleep(3)
    End Sub

    Private Sub sendFCommandToSmartLink(ByVal comport As Object)
        Try
            WriteLog(Date.Now & ": Sending F command. It will Finish out the delivery by adding the current delivery volumes to the shift totals and then clearing them out for the next delivery.")
            ' Unlike the other senders, F goes out through the comport parameter.
            comport.Output = strF1
        Catch ex As Exception
            WriteLog(ex.Message)
        End Try
        Call clsMeterInterface.FakeSleep(3)
    End Sub

    Private Sub sendTCommandToSmartLink(ByVal comport As Object)
        Try
            WriteLog(Date.Now & ": Sending T command. It will get Shift Totalizer including current delivery.")
            ' Sends a literal "T" and waits only 1 second before the caller reads the totalizer
            ' reply.
            MSComm1.Output = "T"
        Catch ex As Exception
            WriteLog(ex.Message)
        End Try
        clsMeterInterface.FakeSleep(1)
    End Sub

    Private Sub ProcessSmartLinkMeterBlock(ByVal comport As Object)
        Try
            ' Nine slots, 0 to 8. Slots 2–4 or 5–7 stay Nothing when that register delivered
            ' nothing.
            Dim strOutput(8) As String

            sendMCommandToSmartLink(comport)
            Application.DoEvents()

            strWork = strSmartlinkInput
            WriteLog(Date.Now & ": M Results: " & strWork)
            strWork1 = strWork
            ' Two reply layouts, chosen by length. A 47-character reply carries only finish
            ' fields, at 22 and 40, and start is taken as 0. Any other length has start at 30 and
            ' 56 and finish at 22 and 48, and delivered = finish - start. Fields are hundredths:
            ' finish "00012345" is 123.45, start "00002345" is 23.45, so 100 was delivered.
            If Len(strWork) = 47 Then
                sngBparta1 = 0
                sngBparta2 = Val(Mid(strWork, 22, 8)) / 100 - sngBparta1
                sngBpartb1 = 0
                sngBpartb2 = Val(Mid(strWork, 40, 8)) / 100 - sngBpartb1
            Else
                sngBparta1 = Val(Mid(strWork, 30, 8)) / 100
                sngBparta2 = Val(Mid(strWork, 22, 8)) / 100 - sngBparta1
                sngBpartb1 = Val(Mid(strWork, 56, 8)) / 100
                sngBpartb2 = Val(Mid(strWork, 48, 8)) / 100 - sngBpartb1
            End If

            ' Three slots, of which the first two are filled. Each holds item~name~first
            ' value~second value.
            Dim metervalues(2) As String

            If Len(Trim(strMeter1Item)) > 0 Then
                metervalues(0) = Trim(strMeter1Item) & "~" & Trim(strMeter1ItemName)
            Else
                metervalues(0) = "N/A~N/A"
            End If

            ' With a zero start, the delivered amount goes first and "0.00" second; otherwise
            ' start comes first, then delivered. For example, start 0 and delivered 100 give
            ' "~100~0.00".
            If sngBparta1 = 0 Then
                metervalues(0) &= "~" & Trim(sngBparta2) & "~0.00"
            Else
                metervalues(0) &= "~" & Trim(sngBparta1) & "~" & Trim(sngBparta2)
            End If

            If Len(Trim(strMeter2Item)) > 0 Then
                metervalues(1) = Trim(strMeter2Item) & "~" & Trim(strMeter2ItemName)
            Else
                metervalues(1) = "N/A~N/A"
            End If

            If sngBpartb1 = 0 Then
                metervalues(1) &= "~" & Trim(sngBpartb2) & "~0.00"
            Else
                metervalues(1) &= "~" & Trim(sngBpartb1) & "~" & Trim(sngBpartb2)
            End If

            clsMeterInterface.MeterValues = metervalues


            strOutput(0) = "MIDWEST COMPUTER REGISTER"
            ' Date and time are cut from fixed positions 2–11 of the M reply, two characters per
            ' part.
            strOutput(1) = "DATE " & Mid(strWork, 2, 2) & "/" & Mid(strWork, 4, 2) & "/" & Mid(strWork, 6, 2) & "  TIME " & Mid(strWork, 8, 2) & ":" & Mid(strWork, 10, 2) ' date/time

            ' Register 1 lines and its reading are only written when gallons were delivered.
            ' Otherwise strSmartLinkReading1 keeps whatever value it already held.
            If sngBparta2 > 0 Then
                If intNumMeters = 2 Then
                    ' For GENGAS, the label depends on the meter count: "GASOLINE" with two
                    ' meters, "LP GAS" otherwise. Other items use the first 14 characters of the
                    ' item name.
                    If UCase(Trim(strMeter1Item)) = "GENGAS" Then
                        strOutput(2) = Mid(Trim(strMeter1Item), 1, 10) & " GASOLINE      "
                    Else
                        strOutput(2) = Mid(Trim(strMeter1Item), 1, 10) & " " & Mid(Trim(strMeter1ItemName), 1, 14)
                    End If
                Else
                    If UCase(Trim(strMeter1Item)) = "GENGAS" Then
                        strOutput(2) = Mid(Trim(strMeter1Item), 1, 10) & " LP GAS       "
                    Else
                        strOutput(2) = Mid(Trim(strMeter1Item), 1, 10) & " " & Mid(Trim(strMeter1ItemName), 1, 14)
                    End If
                End If
                strOutput(3) = "GALLONS START 1       0.0"
                ' Finish = start + delivered, right-aligned in 9 characters. Str adds a leading
                ' space. A value of 100 has no point, so it becomes "    100.0"; 123.45 becomes "
                ' 123.45".
                strWork = Strings.Right(Space(8) + Str(sngBparta1 + sngBparta2), 9)
                If InStr(strWork, ".", CompareMethod.Binary) = 0 Then strWork = Strings.Right(strWork, 7) & ".0"
                strOutput(4) = "GALLONS FINISH. " & strWork
                strSmartLinkReading1 = strWork
            End If

            If sngBpartb2 > 0 Then
                ' The register 2 label for GENDIS does not depend on the meter count.
                If UCase(Trim(strMeter2Item)) = "GENDIS" Then
                    strOutput(5) = Mid(Trim(strMeter2Item), 1, 10) & " DISTILLATE    "
                Else
                    strOutput(5) = Mid(Trim(strMeter2Item), 1, 10) & " " & Mid(Trim(strMeter2ItemName), 1, 14)
                End If
                strOutput(6) = "GALLONS START 2       0.0"
                strWork = Strings.Right(Space(8) + Str(sngBpartb1 + sngBpartb2), 9)
                If InStr(strWork, ".", CompareMethod.Binary) = 0 Then strWork = Strings.Right(strWork, 7) & ".0"
                strOutput(7) = "GALLONS FINISH. " & strWork
                strSmartLinkReading2 = strWork
            End If

            clsMeterInterface.MeterBlock = strOutput

            ' F is sent only after MeterBlock is built, then T. The T reply is read after its
            ' 1-second wait.
            sendFCommandToSmartLink(comport)
            Application.DoEvents()
            sendTCommandToSmartLink(comport)
            Application.DoEvents()

            ' Totalizer fields sit at positions 30–37 and 46–53 of the T reply, in tenths:
            ' "00123456" becomes 12345.6. The format uses one decimal and no grouping so the later
            ' CDbl calls can parse it. Mid yields "" when the reply is too short.
            strSmartLinkTotalizer1 = Mid(strSmartlinkInput, 30, 8)

            WriteLog(Date.Now & ": T command Output : " & strSmartlinkInput)

            If Not (strSmartLinkTotalizer1 Is Nothing) Then
                If Not (strSmartLinkTotalizer1 = "") Then
                    strSmartLinkTotalizer1 = FormatNumber(CDbl(strSmartLinkTotalizer1) / 10, 1, TriState.False, TriState.False, TriState.False)
                End If
            End If

            strSmartLinkTotalizer2 = Mid(strSmartlinkInput, 46, 8)

            If Not (strSmartLinkTotalizer2 Is Nothing) Then
                If Not (strSmartLinkTotalizer2 = "") Then
                    strSmartLinkTotalizer2 = FormatNumber(CDbl(strSmartLinkTotalizer2) / 10, 1, TriState.False, TriState.False, TriState.False)
                End If
            End If

            Call clsMeterInterface.FakeSleep(1)

            ' The port is closed before the database insert, so an insert failure cannot leave it
            ' open.
            comport.PortOpen = False

            lblMessage.Text = "Register(s) gallons read..."
            WriteLog(Date.Now & ": Register(s) gallons read...")
            clsMeterInterface.FakeSleep(2)
            Application.DoEvents()

            WriteLastUsed()

            ' Empty readings and totalizers default to "0.0" so the CDbl conversions in the insert
            ' calls do not throw on empty text.
            If strSmartLinkReading1 = "" Then strSmartLinkReading1 = "0.0"
            If strSmartLinkReading2 = "" Then strSmartLinkReading2 = "0.0"
            If strSmartLinkTotalizer1 = "" Then strSmartLinkTotalizer1 = "0.0"
            If strSmartLinkTotalizer2 = "" Then strSmartLinkTotalizer2 = "0.0"


            ' A meter record is saved only when MeterType is 1. The setting picks the document
            ' type and numbering: "Transfer" gives TRN and "LFT" gives LFT, both using the
            ' transfer number; "INV" uses the invoice number; "DEL" uses the delivery document
            ' number. Any other value inserts nothing.
            If Startup.objConfiguration.MeterType = 1 Then
                WriteLog(Date.Now & ": Inserting record in meter table")
                If Startup.objConfiguration.MeterTypeInvoiceOrTransfer = "Transfer" Then
                    ' Both registers go into one record. The time is passed as HH:mm with zero
                    ' padding, so 9 hours and 5 minutes become "09:05".
                    If Not objclsInvoice.InsertInvoiceMeterRecord(Startup.objConfiguration.BillingDate, 0, CDbl(strSmartLinkReading1), CDbl(strSmartLinkTotalizer1), "",
                                                               "", "", Startup.objConfiguration.MeterType, "", Mid(Trim(strMeter1Item), 1, 10), "TRN",
                                                               CheckLastTransferNumber(), 0, CDbl(strSmartLinkReading2), CDbl(strSmartLinkTotalizer2),
                                                               Mid(Trim(strMeter2Item), 1, 10),
                                                               Hour(Now).ToString.Trim.PadLeft(2, "0"c) & ":" & Minute(Now).ToString.Trim.PadLeft(2, "0"c), "", strErrMsg) Then
                        ' A failed insert throws into the catch below, which logs it, tells the
                        ' user and closes the form.
                        Throw New Exception(strErrMsg)
                    End If
                ElseIf Startup.objConfiguration.MeterTypeInvoiceOrTransfer = "LFT" Then
                    ' Same call as the Transfer branch, but with LFT, sharing the transfer
                    ' numbering.
                    If Not objclsInvoice.InsertInvoiceMeterRecord(Startup.objConfiguration.BillingDate, 0, CDbl(strSmartLinkReading1), CDbl(strSmartLinkTotalizer1), "",
                                                               "", "", Startup.objConfiguration.MeterType, "", Mid(Trim(strMeter1Item), 1, 10), "LFT",
                                                                  CheckLastTransferNumber(), 0, CDbl(strSmartLinkReading2), CDbl(strSmartLinkTotalizer2),
                                                               Mid(Trim(strMeter2Item), 1, 10),
                                                                Hour(Now).ToString.Trim.PadLeft(2, "0"c).PadLeft(2, "0"c) & ":" & Minute(Now).ToString.Trim.PadLeft(2, "0"c), "", strErrMsg) Then
                        Throw New Exception(strErrMsg)
                    End If
                ElseIf Startup.objConfiguration.MeterTypeInvoiceOrTransfer = "INV" Then
                    ' Invoice branch: document type INV, numbered by CheckLastInvoiceNumber.
                    If Not objclsInvoice.InsertInvoiceMeterRecord(Startup.objConfiguration.BillingDate, 0, CDbl(strSmartLinkReading1), CDbl(strSmartLinkTotalizer1), "",
                                                               "", "", Startup.objConfiguration.MeterType, "", Mid(Trim(strMeter1Item), 1, 10), "INV",
                                                                  CheckLastInvoiceNumber(), 0, CDbl(strSmartLinkReading2), CDbl(strSmartLinkTotalizer2),
                                                               Mid(Trim(strMeter2Item), 1, 10),
                                                                Hour(Now).ToString.Trim.PadLeft(2, "0"c).PadLeft(2, "0"c) & ":" & Minute(Now).ToString.Trim.PadLeft(2, "0"c), "", strErrMsg) Then
                        Throw New Exception(strErrMsg)
                    End If
                ElseIf Startup.objConfiguration.MeterTypeInvoiceOrTransfer = "DEL" Then
                    ' Delivery branch: document type DEL, numbered by CheckLastDeliveryDocNumber.
                    If Not objclsInvoice.InsertInvoiceMeterRecord(Startup.objConfiguration.BillingDate, 0, CDbl(strSmartLinkReading1), CDbl(strSmartLinkTotalizer1), "",
                                                               "", "", Startup.objConfiguration.MeterType, "", Mid(Trim(strMeter1Item), 1, 10), "DEL",
                                                                  CheckLastDeliveryDocNumber(), 0, CDbl(strSmartLinkReading2), CDbl(strSmartLinkTotalizer2),
                                                               Mid(Trim(strMeter2Item), 1, 10),
                                                                 Hour(Now).ToString.Trim.PadLeft(2, "0"c).PadLeft(2, "0"c) & ":" & Minute(Now).ToString.Trim.PadLeft(2, "0"c), "", strErrMsg) Then
                        Throw New Exception(strErrMsg)
                    End If
                End If
            End If
            WriteLog(Date.Now & ": Inserted record in meter table")

            WriteLog(Date.Now & ": Meter Comm is Complete...")

            ' On success the form closes here, after the meter values and block have been
            ' published to clsMeterInterface.
            Me.Close()
        Catch ex As Exception
            ' Any failure in this method, including parsing, commands or the insert, is reported
            ' as an unsaved record, and the form still closes.
            WriteLog(ex.Message)
            MessageBox.Show("The meter record was not saved: " & ex.Message, "Error!", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error)
            Me.Close()
        End Try
    End Sub
#End Region

End Class
