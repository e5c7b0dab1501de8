' Handles the second (distillate) meter's preset entry and then the confirmation that starts the
' delivery. The typed amount is turned into a preset in a form that depends on intRegisterType: a
' padded six-digit string for type 1, a digit string in tenths for types 3 and 4, and a scaled
' integer for the electronic register (type 2 and any other value). For the electronic register,
' the preset, product code and product name are written through the LCP02 calls. After the user
' confirms the summary, the code either issues run commands or keys the presets out over MSComm1,
' then hands off to ProcessMeters. Shared fields such as strAF, strBF, strRtrnA, strRtrnB,
' objNumDecimals and objCompType carry values between this method and the rest of the class; any
' failure ends in LCP02Close, WriteLastUsed and closing the form.
Imports RenroRia.clsMeterInterface

Partial Public Class InvoiceMeter
    Inherits _Base

#Region "TXT Distillate Processing"
    Public Sub txtDistillate_Process()
        Try

            ' Receives the preset that the electronic register reads back, so it can be compared
            ' with the amount the user typed.
            Dim lngEcountMeter As Long
            Dim f As System.Windows.Forms.Form
            Dim aMeterValue1 As Decimal
            Dim lngEnteredAmt As Long
            Dim intDecimalPos As Integer
            Dim intSwitchStatus1, intSwitchStatus2 As Integer

            Me.Cursor = Cursors.Default
            Dim boolCancelPreset As Boolean

            boolCancelPreset = False

            ' Logs the raw text before any parsing, and keeps it in strMeter2Value. A plain "N"
            ' (in either case) turns meter 2 off and clears its item number and name.
            objConfiguration.WriteMeterLog(Trim$(Date.Now) & Space(1) & "Meter 2 text" & Space(1) & Trim$(txtDistillate.Text), "Information")
            strMeter2Value = txtDistillate.Text
            If UCase(txtDistillate.Text) <> "N" Then
                boolUseMeter2 = True
            Else
                boolUseMeter2 = False
                strMeter2Item = ""
                strMeter2ItemName = ""
            End If

            ' Only the type 2 register is asked for its decimal count and compensation type here.
            ' Those two values decide how the preset is scaled and which preset field is written
            ' further down. Either read failing is fatal: the LCR link is closed, the last-used
            ' data is saved, and the form closes.
            If intRegisterType = 2 Then
                bytLCRNode = intMeterSelect
                WriteLog(Date.Now & " :Sending Command to lcr Meter2 To get the no of decimals")
                bytReturnStatus = LCP02GetField(bytLCRNode, LCRF_Decimals_WM, objNumDecimals, bytDevStatus, LCRM_WAIT)
                WriteLog(Date.Now & " :bytReturnStatus =" & bytReturnStatus)
                If bytReturnStatus <> 0 Then
                    objConfiguration.WriteMeterLog(Trim$(Date.Now) & Space(1) & "LCR GetField Command error, rc=" & Str$(bytReturnStatus), "Error")
                    MessageBox.Show("LCR GetField Command error, rc= " & Str$(bytReturnStatus) & " This is a fatal error and processing cannot continue. Contact support for assistance.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                    bytReturnStatus = LCP02Close()
                    If bytReturnStatus <> 0 Then
                        MessageBox.Show("LCP02Close error, rc =" & Str$(bytReturnStatus), "Error!", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                    End If
                    WriteLastUsed()
                    Me.Close()
                    Exit Sub
                End If
                WriteLog(Date.Now & " :no of decimals =" & objNumDecimals)
                bytLCRNode = intMeterSelect
                WriteLog(Date.Now & " :Sending Command to lcr Meter1 To get the Compensation Type")
                bytReturnStatus = LCP02GetField(bytLCRNode, LCRF_CompensationType_WM, objCompType, bytDevStatus, LCRM_WAIT)
                WriteLog(Date.Now & " :bytReturnStatus =" & bytReturnStatus)

                If bytReturnStatus <> 0 Then
                    objConfiguration.WriteMeterLog(Trim$(Date.Now) & Space(1) & "LCR GetField Command error, rc=" & Str$(bytReturnStatus), "Error")
                    MessageBox.Show("LCR GetField Command error, rc=" & Str$(bytReturnStatus) & " This is a fatal error and processing cannot continue. Contact support for assistance.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                    bytReturnStatus = LCP02Close()
                    If bytReturnStatus <> 0 Then
                        MessageBox.Show("LCP02Close error, rc =" & Str$(bytReturnStatus), "Error!", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                    End If
                    WriteLastUsed()
                    Me.Close()
                    Exit Sub
                End If

            End If

            ' strRtrnB holds the working copy of the entry and is reshaped in place by each
            ' register branch. A blank entry, a carriage return or "N" means no preset for meter
            ' 2.
            strRtrnB = txtDistillate.Text
            If intRegisterType = 1 Then
                If strRtrnB = vbCr Or Len(strRtrnB) = 0 Or UCase(strRtrnB) = "N" Then
                    strBF = "000000"
                    ' Lowercase "n" is changed to uppercase so that the case-sensitive strRtrnB <>
                    ' "N" test in the mechanical send step skips meter 2.
                    If strRtrnB = "n" Then
                        strRtrnB = "N"
                    End If
                ElseIf UCase(strRtrnB) = "X" Then
                    ' "X" gives up on metered delivery altogether. The meter count is zeroed, a
                    ' closing message is shown for two seconds, the serial port is closed, and the
                    ' form closes before the method returns.
                    intNumMeters = 0
                    lblGasoline.Text = "Closing the meter interface and returning to the program..."
                    Refresh()
                    Application.DoEvents()
                    FakeSleep(2)

                    MSComm1.PortOpen = False
                    WriteLastUsed()
                    Me.Close()

                    objConfiguration.WriteMeterLog(Trim$(Date.Now) & Space(1) & "Meter 1 preset sent: Preset Amt = " & strAF, "Error")
                    Exit Sub
                Else

                    'Removes Decimal

                    intX = InStr(strRtrnB, ".")
                    ' Builds the six-digit preset in hundredths for the type 1 register. A whole
                    ' number gets two zeros appended, so "25" becomes "002500". With a point, the
                    ' point is removed and the digits are padded to hundredths, so "12.5" becomes
                    ' "125" and then "001250".
                    If intX = 0 Then
                        ' Each length check is independent, so only entries of 1 to 4 digits with
                        ' no point set strBF. Any other length leaves strBF as it was.
                        If Len(strRtrnB) = 4 Then
                            strBF = strRtrnB & "00"
                        End If
                        If Len(strRtrnB) = 3 Then
                            strBF = "0" & strRtrnB & "00"
                        End If
                        If Len(strRtrnB) = 2 Then
                            strBF = "00" & strRtrnB & "00"
                        End If
                        If Len(strRtrnB) = 1 Then
                            strBF = "000" & strRtrnB & "00"
                        End If

                    Else
                        ' Joins the digits on both sides of the point, so "1.25" becomes "125".
                        ' The padding below then treats the result as if it were in tenths.
                        strRtrnB = Mid(strRtrnB, 1, intX - 1) & Mid(strRtrnB, intX + 1, Len(strRtrnB) - intX)
                        If Len(strRtrnB) = 4 Then
                            strBF = "0" & strRtrnB & "0"
                        End If
                        If Len(strRtrnB) = 3 Then
                            strBF = "00" & strRtrnB & "0"
                        End If
                        If Len(strRtrnB) = 2 Then
                            strBF = "000" & strRtrnB & "0"
                        End If
                        If Len(strRtrnB) = 1 Then
                            strBF = "0000" & strRtrnB & "0"
                        End If
                        ' Len(strRtrnB) - intX works out to the number of digits after the point
                        ' minus one. When there are two decimals, the trailing zero added above
                        ' was one too many, so the string is shifted right. For example, "1.25"
                        ' first becomes "001250" and then "000125".
                        If Len(strRtrnB) - intX = 1 Then
                            strBF = "0" & Mid(strBF, 1, 5)
                        End If
                    End If

                    ' When the user typed a point, the field is rewritten from the padded preset
                    ' in hundredths. "12.50" gives "001250", and 1250 / 100 shows as "12.5".
                    If InStr(txtDistillate.Text, ".", CompareMethod.Text) > 0 Then
                        txtDistillate.Text = Trim$(Str$(Val(strBF) / 100))
                    End If


                End If

                objConfiguration.WriteMeterLog(Trim$(Date.Now) & Space(1) & "Meter 2 preset sent: Preset Amt = " & strBF, "Information")
            ElseIf intRegisterType = 3 Then
                If strRtrnB = vbCr Or Len(strRtrnB) = 0 Or UCase(strRtrnB) = "N" Then
                    strBF = "000000"
                    If strRtrnB = "n" Then
                        strRtrnB = "N"
                    End If

                ElseIf UCase(strRtrnB) = "X" Then
                    intNumMeters = 0
                    lblGasoline.Text = "Closing the meter interface and returning to the program..."
                    Refresh()
                    Application.DoEvents()
                    FakeSleep(2)

                    MSComm1.PortOpen = False
                    WriteLastUsed()
                    Me.Close()

                    objConfiguration.WriteMeterLog(Trim$(Date.Now) & Space(1) & "Meter 1 preset sent: Preset Amt = " & strAF, "Error")
                    Exit Sub
                Else
                    ' Types 3 and 4 keep the preset in tenths with no padding. "25" becomes "250"
                    ' and "12.5" becomes "125".
                    intX = InStr(strRtrnB, ".") 'Removes Decimal

                    If intX = 0 Then
                        strRtrnB = strRtrnB & "0"
                    Else
                        strRtrnB = Mid(strRtrnB, 1, intX - 1) & Mid(strRtrnB, intX + 1, Len(strRtrnB) - intX)
                    End If
                    strBF = strRtrnB
                End If
                ' strAF is the meter 1 preset string, which this method only reads. A value of "N"
                ' for either meter is stored as "0" in the ECount preset fields.
                If strAF <> "N" Then
                    strECountMeter1Preset = strAF
                Else
                    strECountMeter1Preset = "0"
                End If
                If strBF <> "N" Then
                    strECountMeter2Preset = strBF
                Else
                    strECountMeter2Preset = "0"
                End If
            ElseIf intRegisterType = 4 Then
                If strRtrnB = vbCr Or Len(strRtrnB) = 0 Or UCase(strRtrnB) = "N" Then
                    strBF = "000000"
                    If strRtrnB = "n" Then
                        strRtrnB = "N"
                    End If

                ElseIf UCase(strRtrnB) = "X" Then
                    intNumMeters = 0
                    lblGasoline.Text = "Closing the meter interface and returning to the program..."
                    Refresh()
                    Application.DoEvents()
                    FakeSleep(2)

                    MSComm1.PortOpen = False
                    WriteLastUsed()
                    Me.Close()

                    objConfiguration.WriteMeterLog(Trim$(Date.Now) & Space(1) & "Meter 1 preset sent: Preset Amt = " & strAF, "Error")
                    Exit Sub
                Else
                    ' Same conversion as type 3: append one zero to a whole number, or drop the
                    ' point from a decimal entry.
                    intX = InStr(strRtrnB, ".") 'Removes Decimal

                    If intX = 0 Then
                        strRtrnB = strRtrnB & "0"
                    Else
                        strRtrnB = Mid(strRtrnB, 1, intX - 1) & Mid(strRtrnB, intX + 1, Len(strRtrnB) - intX)
                    End If
                    strBF = strRtrnB
                End If
                If strAF <> "N" Then
                    strECountMeter1Preset = strAF
                Else
                    strECountMeter1Preset = "0"
                End If
                If strBF <> "N" Then
                    strECountMeter2Preset = strBF
                Else
                    strECountMeter2Preset = "0"
                End If
            Else
                ' Electronic register path. Unlike the mechanical branches, there is no "X" check
                ' here, so "X" falls through to the numeric parsing.
                If strRtrnB = vbCr Or Len(strRtrnB) = 0 Or UCase(strRtrnB) = "N" Then
                    strBF = "000000"
                    If strRtrnB = "n" Then
                        strRtrnB = "N"
                    End If
                Else
                    intDecimalPos = InStr(strRtrnB, ".") 'Removes Decimal

                    If intDecimalPos = 0 Then 'Removes Decimal
                        ' strBF gets the digits with the point removed. strRtrnB keeps the point
                        ' because Val below has to read it as a decimal number.
                        strBF = strRtrnB
                    Else
                        strBF = Mid(strRtrnB, 1, intDecimalPos - 1) & Mid(strRtrnB, intDecimalPos + 1, Len(strRtrnB) - intDecimalPos)
                    End If
                    txtDistillate.Text = strRtrnB
                End If
                ' Scales the entry to the register's fixed-point count using objNumDecimals. "25"
                ' with 0 decimals becomes 2500, "12.5" with 1 decimal becomes 125, and with 2
                ' decimals the value is used as is. "N" gives Val 0, and so does a decimal count
                ' outside 0 to 2; in both cases nothing is sent to the meter.
                Select Case objNumDecimals
                    Case 0
                        lngNetPresetAmt = Val(strRtrnB) * 100
                    Case 1
                        lngNetPresetAmt = Val(strRtrnB) * 10
                    Case 2
                        lngNetPresetAmt = Val(strRtrnB)
                    Case Else
                        lngNetPresetAmt = 0
                End Select

                If lngNetPresetAmt <> 0 Then
                    ' Compensation type 0 writes the gross preset field; any other value writes
                    ' the net preset field.
                    If objCompType = 0 Then

                        ''now put LCP02MustSetField for valvecode for preset amount
                        WriteLog(Date.Now & " :Sending preset command to Meter2")
                        bytReturnStatus = LCP02MustSetField(bytLCRNode, LCRF_GrossPreset_PL, lngNetPresetAmt, bytDevStatus, 1, 0)
                        WriteLog(Date.Now & " :bytReturnStatus =" & bytReturnStatus)
                    Else
                        WriteLog(Date.Now & " :Sending preset command to Meter2")
                        bytReturnStatus = LCP02MustSetField(bytLCRNode, LCRF_NetPreset_PL, lngNetPresetAmt, bytDevStatus, 1, 0)
                        WriteLog(Date.Now & " :bytReturnStatus =" & bytReturnStatus)
                    End If

                    WriteLog(Date.Now & " :Meter 2 preset sent: Comp. type = " & Trim$(objCompType) & "; Preset Amt = " & Trim$(lngNetPresetAmt))
                    strMeter2Sent = Trim$(lngNetPresetAmt)
                    ' If the preset write fails, the user can say Yes to carry on without a preset
                    ' and rely on the delivered value. No closes the LCR link and the form.
                    If bytReturnStatus <> 0 Then
                        objConfiguration.WriteMeterLog(Trim$(Date.Now) & Space(1) & "LCR Set Field Command error (preset #2), rc=" & Str$(bytReturnStatus), "Error")
                        If MessageBox.Show("LCR Set Field Command error (preset #2), rc=" & Str$(bytReturnStatus) & " The preset could not be sent to the meter and therefore will not close the valve. BE SURE TO MONITOR THE DELIVERY! You may continue to use the delivered value in the invoice or close the meter application and enter the value manually." & vbCrLf & "Do you want to use the delivered value?", "Error!", MessageBoxButtons.YesNo, MessageBoxIcon.Stop) = Windows.Forms.DialogResult.Yes Then
                            'This is all we can do. Display a messagebox to let the user know what the status is and allow them to either accept the post-delivery information or exit and enter it manually...
                            'This means they don't have to exit out of everything to process it manually.
                        Else
                            bytReturnStatus = LCP02Close()
                            If bytReturnStatus <> 0 Then
                                MessageBox.Show("LCP02Close error, rc =" & Str$(bytReturnStatus), "Error!", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                            End If
                            WriteLastUsed()
                            Me.Close()
                            Exit Sub
                        End If
                    End If

                    ' The preset is read back from a field number chosen by the same compensation
                    ' type as the write, so that the readback matches the field that was just set.
                    If objCompType = 0 Then
                        bytReturnStatus = LCP02MustGetField(bytLCRNode, 5, lngEcountMeter, bytDevStatus, 1, 0)
                    Else
                        bytReturnStatus = LCP02MustGetField(bytLCRNode, 6, lngEcountMeter, bytDevStatus, 1, 0)
                    End If
                    objConfiguration.WriteMeterLog(Trim$(Date.Now) & Space(1) & "Meter 2 preset returned" & Space(1) & Trim$(lngEcountMeter), "Information")
                    strMeter2Confirm = Trim$(lngEcountMeter)
                    If bytReturnStatus <> 0 Then
                        WriteLog(Trim$(Date.Now) & Space(1) & "LCR Get Field Command error (preset #2 confirm), rc=" & Str$(bytReturnStatus))
                        If MessageBox.Show("LCR Get Field Command error (preset #2 confirm), rc= " & Str$(bytReturnStatus) & " The preset could not be returned from the meter and may not close the valve at the expected amount. BE SURE TO MONITOR THE DELIVERY! You may continue to use the delivered value in the invoice or close the meter application and enter the value manually. " & vbCrLf & "Do you want to use the delivered value?", "Error!", MessageBoxButtons.YesNo, MessageBoxIcon.Stop) = Windows.Forms.DialogResult.Yes Then
                            'We can't get confirmation, but we can still try to close the meters in the event it doesn't work, we just can't accurately confirm the amount. Gives them a chance to continue without having to exit everything.
                        Else
                            bytReturnStatus = LCP02Close()
                            If bytReturnStatus <> 0 Then
                                MessageBox.Show("LCP02Close error, rc =" & Str$(bytReturnStatus), "Error!", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                            End If
                            WriteLastUsed()
                            Me.Close()
                            Exit Sub
                        End If
                    Else
                        ' Recomputes the entered amount from the textbox, which was set to
                        ' strRtrnB above, using the same decimal scaling. For example, "12.5" with
                        ' 1 decimal gives 125, which must equal the readback. A non-numeric entry
                        ' makes CDec throw, and the outer handler reports it.
                        aMeterValue1 = CDec(txtDistillate.Text)
                        Select Case objNumDecimals
                            Case 0
                                lngEnteredAmt = aMeterValue1 * 100
                            Case 1
                                lngEnteredAmt = aMeterValue1 * 10
                            Case 2
                                lngEnteredAmt = aMeterValue1
                            Case Else
                                lngEnteredAmt = 0
                        End Select
                        If lngEcountMeter <> lngEnteredAmt Then
                            WriteLog(Date.Now & " :The amount returned from the meter preset does not match the amount you entered for meter #2.")
                            ' Yes returns with focus in the distillate box so the user can type
                            ' again. No product data is sent and no run starts. No accepts the
                            ' meter's value.
                            If MessageBox.Show("The amount returned from the meter preset does not match the amount you entered for meter #2. You may accept the preset value or re-enter the amount. Do you want to re-enter the amount?", "Warning!", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                                txtDistillate.Focus()
                                Return
                            End If
                        End If
                    End If

                End If
                ' The product code and name are written whenever this branch runs, including when
                ' no preset was sent. Failures are only reported and do not stop processing.
                Dim itemno As String
                Dim bytProdutcode(4) As Byte
                ' Uses the last four characters of the item number. The five-byte buffer (indexes
                ' 0 to 4) leaves room for a terminating zero after four characters.
                itemno = Strings.Right(Trim$(strMeter2Item), 4)

                StringToASCIIZ(Trim$(itemno), bytProdutcode)
                bytReturnStatus = LCP02SetField(bytLCRNode, LCRF_ProductCode_DL, bytProdutcode(0), bytDevStatus, LCRM_WAIT)
                If bytReturnStatus <> 0 Then
                    objConfiguration.WriteMeterLog(Trim$(Date.Now) & Space(1) & "LCR Set Field Command error (Product Code #2), rc=" & Str$(bytReturnStatus), "Error")

                    MessageBox.Show("LCR Set Field Command error (Product Code #2), rc=" & Str$(bytReturnStatus), "Error!", MessageBoxButtons.OK, MessageBoxIcon.Stop)

                End If

                Dim itemname As String
                Dim bytProduceName1(18) As Byte

                ' The product name is cut to 18 characters to fit the 19-byte (0 to 18)
                ' null-terminated buffer, which is passed by its first element.
                itemname = Mid$(Trim$(strMeter2ItemName), 1, 18)
                StringToASCIIZ(Trim$(itemname), bytProduceName1)
                bytReturnStatus = LCP02SetField(bytLCRNode, LCRF_ProductDescriptor_DL, bytProduceName1(0), bytDevStatus, LCRM_WAIT)
                If bytReturnStatus <> 0 Then
                    objConfiguration.WriteMeterLog(Trim$(Date.Now) & Space(1) & "LCR Set Field Command error (Product Description #2), rc =" & Str$(bytReturnStatus), "Error")

                    MessageBox.Show("LCR Set Field Command error (Product Description #2), rc =" & Str$(bytReturnStatus), "Error!", MessageBoxButtons.OK, MessageBoxIcon.Stop)

                End If
            End If
            ' Hides both entry boxes and reuses lblGasoline as a summary of both presets for the
            ' confirmation below. Meter 2 is only included when two meters are configured.
            txtGasoline.Visible = False
            txtDistillate.Visible = False
            lblDistillate.Text = ""
            lblGasoline.Text = ""

            Application.DoEvents()

            'Preset Amounts
            If UCase(txtGasoline.Text) <> "N" Then
                ' strRtrnA is meter 1's reshaped entry. A zero or non-numeric value is reported as
                ' "NO Preset".
                If Val(strRtrnA) > 0 Then
                    lblGasoline.Text = "Preset for" & strReg1Name & "Accepted for " & txtGasoline.Text & " gallons..." & vbCrLf & "Product: " & Trim$(strMeter1Item) & " " & Trim$(strMeter1ItemName)
                Else
                    lblGasoline.Text = "NO Preset entered for" & strReg1Name & "Register ..." & vbCrLf & "Product: " & Trim$(strMeter1Item) & " " & Trim$(strMeter1ItemName)
                End If
            End If
            If intNumMeters = 2 Then
                If UCase(txtDistillate.Text) <> "N" Then
                    If Val(strRtrnB) > 0 Then
                        lblGasoline.Text = lblGasoline.Text & vbCrLf & "Preset for" & strReg2Name & "Accepted for " & txtDistillate.Text & " gallons..." _
                    & vbCrLf & "Product: " & Trim$(strMeter2Item) & " " & Trim$(strMeter2ItemName)
                    Else
                        lblGasoline.Text = lblGasoline.Text & vbCrLf & "NO Preset entered for" & strReg2Name & "Register ..." _
                    & vbCrLf & "Product: " & Trim$(strMeter2Item) & " " & Trim$(strMeter2ItemName)
                    End If
                End If
            End If
            'End of Preset Amounts
            If Not lblGasoline.Visible Then
                lblGasoline.Visible = True
            End If
            Refresh()
            FakeSleep(3)
            ' The summary stays on screen for three seconds before the user is asked to confirm
            ' it. No clears both entries and starts the preset questions again through
            ' AskLCPreset.
            If MessageBox.Show("Press  Enter or 'Y' if correct or an 'N' to re-do" & vbCrLf & "Is Information Correct?", "Information!", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                '            ********************
                If intRegisterType = 2 Then
                    If UCase(txtGasoline.Text) <> "N" Then

                        'Now Sending Run command for Meter1
                        'Having issues with the run command on a new ECR set up. Wont kick off the push button properly.
                        bytLCRNode = 1
                        Try

                            WriteLog(Date.Now & ":Sending LCP02IssueCommand to meter. " & 1 & "," & 1)
                            bytReturnStatus = LCP02IssueCommand(bytLCRNode, LCRC_RUN, LCRM_WAIT)

                        Catch ex As Exception
                            ' An exception from the run call is only logged. The status check
                            ' below then sees whatever value bytReturnStatus already held.
                            WriteLog(ex.Message)
                        End Try
                        If bytReturnStatus <> 0 Then
                            objConfiguration.WriteMeterLog(Trim$(Date.Now) & Space(1) & "LCR Issue Command error, rc=" & Str$(bytReturnStatus), "Error")

                            ' Yes closes the link, clears meter 1's entry and calls LCRThere to
                            ' reconnect, then exits. No saves the last-used data and closes the
                            ' form.
                            If MessageBox.Show("LCR Issue Command error, rc= " & Str$(bytReturnStatus) & " The run command has failed. You have the option to retry or exit. Click Enter to retry or Close to exit.", "Error!", MessageBoxButtons.YesNo, MessageBoxIcon.Stop) = Windows.Forms.DialogResult.Yes Then
                                bytReturnStatus = LCP02Close()
                                If bytReturnStatus <> 0 Then
                                    MessageBox.Show("LCP02Close error, rc =" & Str$(bytReturnStatus), "Error!", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                                End If
                                strRtrnA = ""
                                txtGasoline.Visible = False
                                lblGasoline.Text = "Please wait.....retrying connection"
                                Refresh()
                                LCRThere()
                                Exit Sub
                            Else
                                WriteLastUsed()
                                Me.Close()
                                Exit Sub
                            End If
                        Else
                            ' A successful run command marks processing as started.
                            boolStartProcessing = True
                        End If
                    End If
                    If UCase(txtDistillate.Text) <> "N" Then
                        'Now Sending Run command for Meter2
                        'Having issues with the run command on a new ECR set up. Wont kick off the push button properly.
                        bytLCRNode = 2
                        Try

                            WriteLog(Date.Now & ":Sending LCP02IssueCommand to meter. " & 1 & "," & 1)
                            bytReturnStatus = LCP02IssueCommand(bytLCRNode, LCRC_RUN, LCRM_WAIT)

                        Catch ex As Exception
                            WriteLog(ex.Message)
                        End Try
                        If bytReturnStatus <> 0 Then
                            objConfiguration.WriteMeterLog(Trim$(Date.Now) & Space(1) & "LCR Issue Command error, rc=" & Str$(bytReturnStatus), "Error")

                            ' Meter 2's retry works the same way as meter 1's, except that
                            ' strRtrnB is cleared before reconnecting.
                            If MessageBox.Show("LCR Issue Command error, rc= " & Str$(bytReturnStatus) & " The run command has failed. You have the option to retry or exit. Clock Enter to retry or Close to exit.", "Error!", MessageBoxButtons.YesNo, MessageBoxIcon.Stop) = Windows.Forms.DialogResult.Yes Then
                                bytReturnStatus = LCP02Close()
                                If bytReturnStatus <> 0 Then
                                    MessageBox.Show("LCP02Close error, rc =" & Str$(bytReturnStatus), "Error!", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                                End If
                                strRtrnB = ""
                                txtGasoline.Visible = False
                                lblGasoline.Text = "Please wait.....retrying connection"
                                Refresh()
                                LCRThere()
                                Exit Sub
                            Else
                                WriteLastUsed()
                                Me.Close()
                                Exit Sub
                            End If
                        Else
                            boolStartProcessing = True
                        End If
                    End If

                Else
                    'OK so it's a mechanical register.
                    'All we want to do below is send the preset amnt to the flowdata meter by way of the
                    'transmission unit and to the cardinal meter by way of the cardinal register and then start the cycle
                    If intRegisterType = 3 Then
                        'all done...let it go!
                    Else
                        ' Mechanical register of type 1 or 4. Each preset is keyed out over the
                        ' serial port. Type 3 sends nothing here; its presets were stored in the
                        ' ECount fields above.
                        If UCase(txtGasoline.Text) <> "N" Then
                            'Meter One Here!!


                            If strAF <> "N" Then

                                lblRegisterMessage.Visible = True
                                Try
                                    WriteLog(Date.Now & ": Sending A command. It will Send a preset amount for meter1.")
                                    ' strA1 selects meter 1's preset on the register. After one
                                    ' second, the six characters of strAF follow, one per second.
                                    MSComm1.Output = strA1
                                Catch ex As Exception
                                    WriteLog(ex.Message)
                                End Try
                                FakeSleep(1)
                                Application.DoEvents()

                                For intX = 1 To 6
                                    strP1 = Mid$(strAF, intX, 1)
                                    Try
                                        WriteLog(Date.Now & ": Sending " & strP1 & " command.")
                                        MSComm1.Output = strP1
                                    Catch ex As Exception
                                        WriteLog(ex.Message)
                                    End Try
                                    FakeSleep(1)
                                Next

                                FakeSleep(2)
                                Application.DoEvents()
                                ' Whatever strSmartlinkInput holds after the two-second pause is
                                ' taken as the meter's reply.
                                strRtrnA = strSmartlinkInput
                                WriteLog(Date.Now & ":  Meter output : " & strSmartlinkInput)
                                lblRegisterMessage.Visible = False
                            End If
                            objConfiguration.WriteMeterLog(Trim$(Date.Now) & Space(1) & "Meter 1 preset returned = " & strRtrnA, "Information")
                            ' The two values are compared numerically, so "002500" and "2500"
                            ' match. Yes on a mismatch returns for re-entry, and nothing further
                            ' is started.
                            If Val(strAF) <> Val(strRtrnA) Then
                                objConfiguration.WriteMeterLog(Trim$(Date.Now) & Space(1) & "The amount returned from the meter preset does not" & vbCr & "match the amount you entered for meter #1.", "Error")
                                If MessageBox.Show("The amount returned from the meter preset does not match the amount you entered for meter #1. You may accept the preset value or re-enter the amount.  Do you want to re-enter the amount?", "Warning!", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                                    txtGasoline.Focus()
                                    Return
                                End If

                            End If
                        End If

                        If UCase(txtDistillate.Text) <> "N" Then
                            'Meter Two Here!!

                            If strRtrnB <> "N" Then
                                lblRegisterMessage.Visible = True
                                Try
                                    WriteLog(Date.Now & ": Sending B command. It will Send a preset amount for meter2.")
                                    MSComm1.Output = strB1
                                Catch ex As Exception
                                    WriteLog(ex.Message)
                                End Try
                                FakeSleep(1)
                                Application.DoEvents()
                                For intX = 1 To 6
                                    strP1 = Mid$(strBF, intX, 1)
                                    Try
                                        WriteLog(Date.Now & ": Sending " & strP1 & " command.")
                                        MSComm1.Output = strP1
                                    Catch ex As Exception
                                        WriteLog(ex.Message)
                                    End Try
                                    FakeSleep(1)
                                Next
                                FakeSleep(2)
                                Application.DoEvents()
                                ' The meter's reply overwrites strRtrnB, so the entered digits
                                ' survive only in strBF for the comparison below.
                                strRtrnB = strSmartlinkInput
                                WriteLog(Date.Now & ":  Meter output : " & strSmartlinkInput)
                                lblRegisterMessage.Visible = False
                            End If
                            objConfiguration.WriteMeterLog(Trim$(Date.Now) & Space(1) & "Meter 2 preset returned = " & strRtrnB, "Information")
                            ' For example, strBF "002500" is accepted when the reply's numeric
                            ' value is 2500.
                            If Val(strBF) <> Val(strRtrnB) Then
                                objConfiguration.WriteMeterLog(Trim$(Date.Now) & Space(1) & "The amount returned from the meter preset does not" & vbCr & "match the amount you entered for meter #2.", "Error")
                                If MessageBox.Show("The amount returned from the meter preset does not match the amount you entered for meter #2. You may accept the preset value or re-enter the amount.  Do you want to re-enter the amount?", "Warning!", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                                    txtDistillate.Focus()
                                    Return
                                End If
                            End If
                        End If
                    End If
                End If
                'INCLUDED HERE FOR ALL MECHANICAL METERS .
                ActionFlag = 4
                ' Processing is marked as started for every register type once the presets are
                ' settled.
                Refresh()
                FakeSleep(3)
                boolStartProcessing = True
                ' On the electronic register, the user is told to turn the red switch. The switch
                ' position is read for each meter that is in use.
                If intRegisterType = 2 Then
                    lblMessage.Text = "Turn Red Switch on the meter(s) to RUN to begin delivery - Press the ESC key to abort the delivery before pumping"
                    Refresh()
                    Application.DoEvents()
                    If boolUseMeter1 Then
                        If intNumMeters = 1 Then
                            lblGasolinePicture.Text = "SINGLE METER FUEL OR LP GAS"
                        Else
                            lblGasolinePicture.Text = "Gasoline"
                        End If
                        intSwitchStatus1 = GetSwitchStatus(1)
                    End If
                    If boolUseMeter2 Then
                        intSwitchStatus2 = GetSwitchStatus(2)
                    End If
                Else
                    If intNumMeters = 1 Then
                        lblGasolinePicture.Text = "SINGLE METER FUEL OR LP GAS"
                    Else
                    End If
                    lblMessage.Text = "Waiting for delivery to start - Press the ESC key to abort the delivery before pumping"
                    Refresh()
                    Application.DoEvents()
                End If
                FakeSleep(4)

                ' This check comes after presets and run commands have already been sent. If both
                ' meters are "N", the entries are cleared and the user is asked again.
                If UCase(Trim$(txtGasoline.Text)) = "N" And UCase(Trim$(txtDistillate.Text)) = "N" Then
                    MessageBox.Show("You have entered 'N' for both meters.  Both cannot be set to 'N'. If you want to cancel the metered delivery and enter the quantity manually, enter 'X' in one of the fields.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                    lblDistillate.Text = ""
                    txtGasoline.Text = ""
                    txtDistillate.Text = ""
                    txtGasoline.Visible = False
                    txtDistillate.Visible = False
                    AskLCPreset()

                    Exit Sub
                End If
                ' The abort flag is cleared before ProcessMeters runs the delivery, so an earlier
                ' abort cannot end this one.
                boolAbortPressed = False
                '            ********************
                If intRegisterType = 3 Then
                    ' Every register type reaches the same ProcessMeters call with the form's
                    ' serial port.
                    ProcessMeters(Me.MSComm1)
                Else
                    If intRegisterType = 4 Then
                        ProcessMeters(Me.MSComm1)


                    Else
                        If intRegisterType = 3 Then
                            ProcessMeters(Me.MSComm1)
                        Else
                            ProcessMeters(Me.MSComm1)
                        End If


                        '               ********************
                    End If
                End If
            Else
                lblDistillate.Text = ""
                txtGasoline.Text = ""
                txtDistillate.Text = ""
                txtGasoline.Visible = False
                txtDistillate.Visible = False

                AskLCPreset()

            End If
        Catch ex As Exception
            ' Any exception above is shown to the user and logged with its stack trace and the
            ' line number from FindLineNumber. The form is left open.
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Me.WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

        End Try
    End Sub
#End Region

End Class
