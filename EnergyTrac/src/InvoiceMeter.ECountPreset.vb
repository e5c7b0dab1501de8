' Programs preset volumes into up to two Ecount meters over a serial port object, one meter at a
' time. SetpresetEcount calls EcountSendECommand for meter 1 (input 2) and then for meter 2 (input
' 3), each only while that meter's use flag is set. For each meter, EcountSendECommand looks up a
' product code and sends a P command. It then forces host mode and sends an E command carrying the
' product and preset, and polls for a reply that begins with "E", retrying and asking the user
' after every five failures. The two methods share class fields for the retry counter, the current
' meter type, the product code, the reply text and the per-meter preset and use flags.
Imports RenroRia.clsMeterInterface
Partial Public Class InvoiceMeter
    Inherits Energy_Trac._Base

#Region "Ecount Meter Process"

    ''' <summary>
    ''' Sends one meter's E command and retries until the meter answers with a reply starting with
    ''' "E". intInput 2 selects meter 1 and any other value selects meter 2; the same number also
    ''' becomes the second character of the host-mode prefix. A non-zero preset takes the first
    ''' branch, while a blank, zero or Nothing preset sends a command with an all-zero preset.
    ''' Exceptions are either handled inside the loops or logged by the outer handler, so none leave
    ''' the method.
    ''' </summary>
    Private Sub EcountSendECommand(ByVal comPort As Object, ByVal intInput As Integer, ByVal strPresetValue As String)
        Dim strEcountEcmd As String = ""

        Try
            ' intMeterTypeEcount is shared state read by the product-code lookups below. It stays
            ' at 1 or 2 until it is cleared at the end of the Try block, so an exception leaves it
            ' set.
            If intInput = 2 Then
                intMeterTypeEcount = 1
            Else
                intMeterTypeEcount = 2
            End If
            If Not IsNothing(strPresetValue) Then
                ' CInt rounds, so a preset such as 0.4 counts as zero and takes the zero-preset
                ' branch. A non-numeric preset makes CInt throw, and the outer handler logs it
                ' without sending anything.
                If strPresetValue.Trim <> "" AndAlso CInt(strPresetValue.Trim) <> 0 Then
                    ' Dropping the decimal point turns "12.5" into "125", which the command later
                    ' pads to "00125", so "12.5" and "125" produce the same digits.
                    strPresetValue = strPresetValue.Replace(".", "")
                    strPresetValue.PadLeft(5, "0")
                    If intMeterTypeEcount = 1 Then
                        ' Before the command goes out, this marks the meter as having an active
                        ' preset that has not yet been reached. The zero-preset branch leaves
                        ' these flags as they are.
                        boolMeter1PresetReached = False
                        boolMeter1Preset = True
                    Else
                        boolMeter2PresetReached = False
                        boolMeter2Preset = True
                    End If
                    If intMeterTypeEcount = 1 Then
                        ' A failed lookup throws here, outside the retry loop, so the outer
                        ' handler logs it and no command is sent for this meter.
                        If Not objclsInvoice.GetMeterProductCode(strMeter1Item.Trim, intMeterTypeEcount, strProductcode, strErrMsg) Then
                            Throw New Exception(strErrMsg)
                        End If
                        ' The P command goes out before the product code is checked. When
                        ' ValidateProductCode returns False, "01" is used in place of the
                        ' looked-up code.
                        EcountSendPCommand(comPort, intInput)
                        If ValidateProductCode() Then
                            ' The layout is E, a 2-digit product code, a 5-digit preset, then
                            ' "101". For example, product "7" with preset "250" gives
                            ' "E0700250101". Padding happens here because the PadLeft result
                            ' above is never assigned.
                            strEcountEcmd = "E" & strProductcode.Trim.PadLeft(2, "0") & strPresetValue.Trim.PadLeft(5, "0") & "101"
                        Else
                            strEcountEcmd = "E" & "01" & strPresetValue.Trim.PadLeft(5, "0") & "101"
                        End If
                    Else
                        ' These are the same steps as for meter 1, using the meter 2 item.
                        If Not objclsInvoice.GetMeterProductCode(strMeter2Item.Trim, intMeterTypeEcount, strProductcode, strErrMsg) Then
                            Throw New Exception(strErrMsg)
                        End If
                        EcountSendPCommand(comPort, intInput)
                        If ValidateProductCode() Then
                            strEcountEcmd = "E" & strProductcode.Trim.PadLeft(2, "0") & strPresetValue.Trim.PadLeft(5, "0") & "101"
                        Else
                            strEcountEcmd = "E" & "01" & strPresetValue.Trim.PadLeft(5, "0") & "101"
                        End If
                    End If

                    ' The E command is built once, before this loop, so each retry resends the
                    ' same text. Inside the loop the counter is either reset to 0 or the loop ends
                    ' once it reaches 5. This exit test therefore matters only when the shared
                    ' counter enters at 5 or more; in that case the loop ends after at most one
                    ' try and shows no prompt.
                    While True
                        If intSendingCommand > 5 Then
                            Exit While
                        End If

                        Try
                            ' Sends Chr(31) followed by Chr(intInput), which is Chr(2) for meter 1
                            ' or Chr(3) for meter 2. A failure here is reported, but the loop
                            ' still goes on to send the E command.
                            comPort.Output = Chr(31) & Chr(intInput)

                        Catch ex As Exception
                            MessageBox.Show("Connection: " & ex.Message, "Error!", _
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
                            WriteLog(ex.Message)
                            CloseFile()
                        End Try
                        ' --- Wait...meter takes awhile to switch to host mode.
                        System.Threading.Thread.Sleep(1000)

                        Try
                            WriteLog(DateTime.Now & ": Setting preset, volume, product. Forcing host mode. " & strEcountEcmd)
                            CloseFile()
                            If intInput = 2 Then
                                WriteLog(DateTime.Now & "Meter1: Setting Preset")
                            Else
                                WriteLog(DateTime.Now & "Meter2: Setting Preset")
                            End If

                            comPort.Output = strEcountEcmd

                        Catch ex As Exception
                            MessageBox.Show("Host Mode: " & ex.Message, "Error!", _
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
                            WriteLog(ex.Message)
                            CloseFile()
                        End Try

                        ' --- Wait for meter to process request.
                        System.Threading.Thread.Sleep(3000)
                        ' DoEvents lets the form handle pending messages between the blocking
                        ' sleeps. Each try takes at least four seconds: one after the prefix and
                        ' three after the command.
                        System.Windows.Forms.Application.DoEvents()

                        ' PollCommDevice is given MSComm1, not comPort, and the reply is then read
                        ' from the shared strReturnValue. If strReturnValue is Nothing, the Trim
                        ' below throws and the outer handler ends the method.
                        PollCommDevice(MSComm1)
                        WriteLog(DateTime.Now & ": Meter: E command Results " & Convert.ToString(strReturnValue))
                        If strReturnValue.Trim <> "" Then
                            ' Only the first character after trimming is checked. A reply starting
                            ' with "E" is accepted, while anything else, or an empty reply, counts
                            ' as a failed try. Substring is reached only for non-blank text, so it
                            ' cannot run past the end.
                            If Convert.ToString(strReturnValue).Trim.Substring(0, 1) <> "E" Then
                                WriteLog(DateTime.Now & ": Meter1: E command did not accept. trying again to send the command")
                            Else
                                Exit While
                            End If
                        Else
                            WriteLog(DateTime.Now & ": Meter: E command did not accept. trying again to send the command")
                        End If
                        intSendingCommand = intSendingCommand + 1
                        ' The prompt appears after the fifth failed attempt. Yes resets the
                        ' counter for five more attempts. No clears the meter's use flag and ends
                        ' the loop.
                        If intSendingCommand = 5 Then
                            If intInput = 2 Then
                                If MessageBox.Show("Preset did not accept for meter 1. Do you want to try again?", "Error", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = Windows.Forms.DialogResult.Yes Then
                                    Application.DoEvents()
                                    intSendingCommand = 0
                                Else
                                    Application.DoEvents()
                                    ' Declining clears boolUseMeter1, so this meter is treated as
                                    ' unused by anything that reads that flag afterwards. Meter 2
                                    ' is still processed by SetpresetEcount.
                                    boolUseMeter1 = False
                                    Exit While
                                End If
                            Else
                                If MessageBox.Show("Preset did not accept for meter 2. Do you want to try again?", "Error", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = Windows.Forms.DialogResult.Yes Then
                                    Application.DoEvents()
                                    intSendingCommand = 0
                                Else
                                    Application.DoEvents()
                                    boolUseMeter2 = False
                                    Exit While
                                End If
                            End If
                        End If
                    End While

                    ' Resets the shared counter so the next meter's call starts from 0, then
                    ' pauses one second before returning.
                    intSendingCommand = 0
                    System.Threading.Thread.Sleep(1000)

                Else
                    ' Zero-preset path. Unlike the branch above, the product lookup and P command
                    ' are repeated on every try. A lookup failure is caught by the inner handler,
                    ' so the loop keeps retrying instead of ending. The preset flags are not
                    ' changed here.
                    While True
                        If intSendingCommand > 5 Then
                            Exit While
                        End If

                        Try
                            comPort.Output = Chr(31) & Chr(intInput)
                        Catch ex As Exception
                            MessageBox.Show("Connection: " & ex.Message, "Error!", _
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
                            WriteLog(ex.Message)
                            CloseFile()
                        End Try
                        System.Threading.Thread.Sleep(1000)

                        Try
                            ' The log text always reads E0100000001, even when a looked-up product
                            ' code is sent below.
                            WriteLog(DateTime.Now & ": Setting preset, volume, product. Forcing host mode.E0100000001")
                            CloseFile()
                            If intMeterTypeEcount = 1 Then
                                If Not objclsInvoice.GetMeterProductCode(strMeter1Item.Trim, intMeterTypeEcount, strProductcode, strErrMsg) Then
                                    Throw New Exception(strErrMsg)
                                End If
                            Else
                                If Not objclsInvoice.GetMeterProductCode(strMeter2Item.Trim, intMeterTypeEcount, strProductcode, strErrMsg) Then
                                    Throw New Exception(strErrMsg)
                                End If
                            End If
                            EcountSendPCommand(comPort, intInput)
                            If ValidateProductCode() Then
                                ' Sends E, the two-digit product code and "00000001". For example,
                                ' product "7" gives "E0700000001". This is the same 11-character
                                ' length as the preset form, but the preset digits are zero and
                                ' the command ends in "001" instead of "101".
                                comPort.Output = "E" & strProductcode.Trim.PadLeft(2, "0") & "00000001"
                            Else
                                comPort.Output = "E0100000001"
                            End If

                        Catch ex As Exception
                            MessageBox.Show("Line Feed: " & ex.Message, "Error!", _
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
                            WriteLog(ex.Message)
                            CloseFile()
                        End Try

                        System.Threading.Thread.Sleep(3000)
                        System.Windows.Forms.Application.DoEvents()
                        ' The reply check, the retry count and the five-try prompt work the same
                        ' way as in the preset loop above.
                        PollCommDevice(MSComm1)
                        WriteLog(DateTime.Now & ": Meter: E command Results " & Convert.ToString(strReturnValue))
                        If strReturnValue.Trim <> "" Then
                            If Convert.ToString(strReturnValue).Trim.Substring(0, 1) <> "E" Then
                                WriteLog(DateTime.Now & ": Meter1: E command did not accept. trying again to send the command")
                            Else
                                Exit While
                            End If
                        Else
                            WriteLog(DateTime.Now & ": Meter: E command did not accept. trying again to send the command")
                        End If
                        intSendingCommand = intSendingCommand + 1
                        If intSendingCommand = 5 Then
                            If intInput = 2 Then
                                If MessageBox.Show("Preset did not accept for meter 1. Do you want to try again?", "Error", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = Windows.Forms.DialogResult.Yes Then
                                    Application.DoEvents()
                                    intSendingCommand = 0
                                Else
                                    Application.DoEvents()
                                    boolUseMeter1 = False
                                    Exit While
                                End If
                            Else
                                If MessageBox.Show("Preset did not accept for meter 2. Do you want to try again?", "Error", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = Windows.Forms.DialogResult.Yes Then
                                    Application.DoEvents()
                                    intSendingCommand = 0
                                Else
                                    Application.DoEvents()
                                    boolUseMeter2 = False
                                    Exit While
                                End If
                            End If
                        End If

                    End While

                    ' Resets the shared counter for the next call. Unlike the preset path, there
                    ' is no extra one-second pause here.
                    intSendingCommand = 0
                End If
            Else
                ' Reached when the preset is Nothing; this branch behaves exactly like the
                ' zero-preset loop above.
                While True
                    If intSendingCommand > 5 Then
                        Exit While
                    End If

                    Try
                        comPort.Output = Chr(31) & Chr(intInput)
                    Catch ex As Exception
                        MessageBox.Show("Connection: " & ex.Message, "Error!", _
                        MessageBoxButtons.OK, MessageBoxIcon.Error)
                        WriteLog(ex.Message)
                        CloseFile()
                    End Try
                    System.Threading.Thread.Sleep(1000)

                    Try
                        WriteLog(DateTime.Now & ": Setting preset, volume, product. Forcing host mode.E0100000001")
                        CloseFile()
                        If intMeterTypeEcount = 1 Then
                            If Not objclsInvoice.GetMeterProductCode(strMeter1Item.Trim, intMeterTypeEcount, strProductcode, strErrMsg) Then
                                Throw New Exception(strErrMsg)
                            End If
                        Else
                            If Not objclsInvoice.GetMeterProductCode(strMeter2Item.Trim, intMeterTypeEcount, strProductcode, strErrMsg) Then
                                Throw New Exception(strErrMsg)
                            End If
                        End If
                        EcountSendPCommand(comPort, intInput)
                        If ValidateProductCode() Then
                            comPort.Output = "E" & strProductcode.Trim.PadLeft(2, "0") & "00000001"
                        Else
                            comPort.Output = "E0100000001"
                        End If
                    Catch ex As Exception
                        MessageBox.Show("Line Feed: " & ex.Message, "Error!", _
                        MessageBoxButtons.OK, MessageBoxIcon.Error)
                        WriteLog(ex.Message)
                        CloseFile()
                    End Try

                    System.Threading.Thread.Sleep(3000)
                    System.Windows.Forms.Application.DoEvents()
                    PollCommDevice(MSComm1)
                    WriteLog(DateTime.Now & ": Meter: E command Results " & Convert.ToString(strReturnValue))
                    If strReturnValue.Trim <> "" Then
                        If Convert.ToString(strReturnValue).Trim.Substring(0, 1) <> "E" Then
                            WriteLog(DateTime.Now & ": Meter1: E command did not accept. trying again to send the command")
                        Else
                            Exit While
                        End If
                    Else
                        WriteLog(DateTime.Now & ": Meter: E command did not accept. trying again to send the command")
                    End If
                    intSendingCommand = intSendingCommand + 1
                    If intSendingCommand = 5 Then
                        If intInput = 2 Then
                            If MessageBox.Show("Preset did not accept for meter 1. Do you want to try again?", "Error", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = Windows.Forms.DialogResult.Yes Then
                                Application.DoEvents()
                                intSendingCommand = 0
                            Else
                                Application.DoEvents()
                                boolUseMeter1 = False
                                Exit While
                            End If
                        Else
                            If MessageBox.Show("Preset did not accept for meter 2. Do you want to try again?", "Error", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = Windows.Forms.DialogResult.Yes Then
                                Application.DoEvents()
                                intSendingCommand = 0
                            Else
                                Application.DoEvents()
                                boolUseMeter2 = False
                                Exit While
                            End If
                        End If
                    End If

                End While
                intSendingCommand = 0
            End If
            ' This runs only when the Try block completes without an exception.
            intMeterTypeEcount = 0
        Catch ex As Exception
            ' Catches product lookup failures thrown outside the loops, CInt failures on a bad
            ' preset and a Nothing reply. It logs the stack trace and message and returns without
            ' retrying or resetting the meter type.
            WriteLog(DateTime.Now & " " & ex.StackTrace & " " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Presets meter 1 first, then meter 2, each only if its use flag is set; meter 1 is sent with
    ''' input 2 and meter 2 with input 3. Both meters share the retry counter, but each call resets
    ''' it to 0 when its loop ends, so meter 2 starts fresh after meter 1.
    ''' </summary>
    Private Sub SetpresetEcount(ByVal comPort As Object)
        Try
            If boolUseMeter1 Then
                EcountSendECommand(comPort, 2, strECountMeter1Preset)
            End If

            If boolUseMeter2 Then
                EcountSendECommand(comPort, 3, strECountMeter2Preset)
            End If

        Catch ex As Exception
            WriteLog(DateTime.Now & " " & ex.StackTrace & " " & ex.Message)
        End Try
    End Sub

#End Region
End Class
