Imports RenroRia.clsMeterInterface

Partial Public Class InvoiceMeter
    Inherits _Base

#Region "TXT Gasoline Processing"
    ''' <summary>
    ''' Handles the meter 1 entry, as txtDistillate_Process does for meter 2. It parses the typed
    ''' quantity into the form each register type expects (strAF); for the LCR (type 2) it sends
    ''' the preset and the product to register 1. With two meters the meter 2 preset is asked for
    ''' next (ActionFlag 3); with one, meter 2 is set to N and txtDistillate_Process shows the
    ''' summary and starts the delivery.
    ''' </summary>
    Public Sub txtGasoline_Process()
        ' Any exception thrown below, including CDec failing on a non-numeric entry at the
        ' read-back check, ends up in the Catch. The Catch shows and logs the error, and the form
        ' stays open with no further meter steps.
        Try
            Dim lngEcountMeter As Long
            Dim aMeterValue1 As Decimal
            Dim lngEnteredAmt As Long
            Dim intDecimalPos As Integer

            Me.Cursor = Cursors.Default

            objConfiguration.WriteMeterLog(Trim$(Date.Now) & Space(1) & "Meter 1 text" & Space(1) & Trim$(txtGasoline.Text), "Information")
            ' strMeter1Value keeps the text exactly as typed. The text box itself may be rewritten
            ' further down.
            strMeter1Value = txtGasoline.Text
            ' The comparison is case-insensitive, so "n" or "N" marks meter 1 unused. Any other
            ' text, blank included, marks it used. Clearing the item and name here means the
            ' product fields sent later get empty strings.
            If UCase(txtGasoline.Text) <> "N" Then
                boolUseMeter1 = True
            Else
                boolUseMeter1 = False
                strMeter1Item = ""
                strMeter1ItemName = ""
            End If

            ' Only the LCR reads the decimals and the compensation type from the register. These
            ' two values later choose the preset scale and the preset field.
            If intRegisterType = 2 Then
                ' intMeterSelect becomes the node that every later LCR call in this method
                ' addresses.
                bytLCRNode = intMeterSelect
                WriteLog(Date.Now & " :Sending Command to lcr Meter1 To get the no of decimals")
                bytReturnStatus = LCP02GetField(bytLCRNode, LCRF_Decimals_WM, objNumDecimals, bytDevStatus, LCRM_WAIT)
                WriteLog(Date.Now & " :bytReturnStatus =" & bytReturnStatus)
                If bytReturnStatus <> 0 Then
                    objConfiguration.WriteMeterLog(Trim$(Date.Now) & Space(1) & "LCR GetField Command error, rc=" & Str$(bytReturnStatus), "Error")
                    MessageBox.Show("LCR GetField Command error, rc= " & Str$(bytReturnStatus) & " This is a fatal error and processing cannot continue. Contact support for assistance.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                    ' The LCR link is closed before the form closes. A close failure is only
                    ' shown; the exit goes ahead regardless.
                    bytReturnStatus = LCP02Close()
                    If bytReturnStatus <> 0 Then
                        MessageBox.Show("LCP02Close error, rc =" & Str$(bytReturnStatus), "Error!", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                    End If
                    ' WriteLastUsed runs before Me.Close on every fatal path in this method.
                    WriteLastUsed()
                    Me.Close()
                    Exit Sub
                End If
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

            ' strRtrnA is the working copy that each branch reshapes into strAF. An empty entry, a
            ' bare carriage return, or N gives "000000" in every branch.
            strRtrnA = txtGasoline.Text
            If intRegisterType = 1 Then
                ' Six digits in hundredths, as for meter 2: "25" gives "002500", "12.5" gives
                ' "001250". No preset is sent as six zeros.
                If strRtrnA = vbCr Or Len(strRtrnA) = 0 Or UCase(strRtrnA) = "N" Then
                    strAF = "000000"
                    ' Only the lowercase "n" is rewritten to "N", and only in strRtrnA. strAF is
                    ' already set to the no-preset value.
                    If strRtrnA = "n" Then
                        strRtrnA = "N"
                    End If
                Else
                    intX = InStr(strRtrnA, ".")
                    If intX = 0 Then
                        strAF = Strings.Right("0000" & strRtrnA, 4) & "00"
                    Else
                        ' The decimal point is removed, so "12.5" becomes "125" with intX still 3.
                        ' The check below then counts the digits that followed the point, minus
                        ' one.
                        strRtrnA = Mid(strRtrnA, 1, intX - 1) & Mid(strRtrnA, intX + 1, Len(strRtrnA) - intX)
                        strAF = Strings.Right("00000" & strRtrnA, 5) & "0"
                        ' With two digits after the point, the digits are already hundredths. For
                        ' example, "12.55" gives "1255", and 4 - 3 = 1, so strAF becomes "001255".
                        If Len(strRtrnA) - intX = 1 Then
                            strAF = Strings.Right("000000" & strRtrnA, 6)
                        End If
                    End If
                    If InStr(txtGasoline.Text, ".", CompareMethod.Text) > 0 Then
                        ' The text box is rewritten only when a point was typed. "001250" / 100
                        ' gives "12.5", so the box shows the value that was actually encoded.
                        txtGasoline.Text = Trim$(Str$(Val(strAF) / 100))
                    End If
                End If
                objConfiguration.WriteMeterLog(Trim$(Date.Now) & Space(1) & "Meter 1 preset sent: Preset Amt = " & strAF, "Information")
            ElseIf intRegisterType = 3 Or intRegisterType = 4 Then
                ' Tenths with no padding: "25" gives "250", "12.5" gives "125".
                If strRtrnA = vbCr Or Len(strRtrnA) = 0 Or UCase(strRtrnA) = "N" Then
                    strAF = "000000"
                    If strRtrnA = "n" Then
                        strRtrnA = "N"
                    End If
                Else
                    intX = InStr(strRtrnA, ".")
                    If intX = 0 Then
                        ' Appending a zero turns whole units into tenths.
                        strRtrnA = strRtrnA & "0"
                    Else
                        ' The point is removed without padding. "12.55" therefore becomes "1255"
                        ' as it stands.
                        strRtrnA = Mid(strRtrnA, 1, intX - 1) & Mid(strRtrnA, intX + 1, Len(strRtrnA) - intX)
                    End If
                    strAF = strRtrnA
                End If
            Else
                If strRtrnA = vbCr Or Len(strRtrnA) = 0 Or UCase(strRtrnA) = "N" Then
                    strAF = "000000"
                    If strRtrnA = "n" Then
                        strRtrnA = "N"
                    End If
                Else
                    intDecimalPos = InStr(strRtrnA, ".")
                    If intDecimalPos = 0 Then
                        strAF = strRtrnA
                    Else
                        strAF = Mid(strRtrnA, 1, intDecimalPos - 1) & Mid(strRtrnA, intDecimalPos + 1, Len(strRtrnA) - intDecimalPos)
                    End If
                    txtGasoline.Text = strRtrnA
                End If
                ' The typed quantity is scaled by the register's decimals, as for meter 2.
                Select Case objNumDecimals
                    Case 0
                        ' With no register decimals, the typed value is multiplied by 100. For
                        ' example, "25" gives 2500 and "12.5" gives 1250. An "N" gives Val = 0.
                        lngNetPresetAmt = Val(strRtrnA) * 100
                    Case 1
                        lngNetPresetAmt = Val(strRtrnA) * 10
                    Case 2
                        lngNetPresetAmt = Val(strRtrnA)
                    Case Else
                        ' A decimals value outside 0 to 2 gives 0. That skips the preset entirely,
                        ' just as an empty entry or an N does.
                        lngNetPresetAmt = 0
                End Select

                ' Only a nonzero amount is sent and then read back. The product code and name
                ' below are sent either way.
                If lngNetPresetAmt <> 0 Then
                    ' Compensation type 0 takes the preset in field 5, any other in field 6.
                    WriteLog(Date.Now & " :Sending preset command to Meter1")
                    If objCompType = 0 Then
                        bytReturnStatus = LCP02MustSetField(bytLCRNode, LCRF_GrossPreset_PL, lngNetPresetAmt, bytDevStatus, 1, 0)
                    Else
                        bytReturnStatus = LCP02MustSetField(bytLCRNode, LCRF_NetPreset_PL, lngNetPresetAmt, bytDevStatus, 1, 0)
                    End If
                    WriteLog(Date.Now & " :bytReturnStatus =" & bytReturnStatus)
                    WriteLog(Date.Now & " :Meter 1 preset sent: Comp. type = " & Trim$(objCompType) & "; Preset Amt = " & Trim$(lngNetPresetAmt))
                    ' strMeter1Sent is recorded before the status is checked, so it holds the
                    ' amount even when the send failed.
                    strMeter1Sent = Trim$(lngNetPresetAmt)
                    If bytReturnStatus <> 0 Then
                        objConfiguration.WriteMeterLog(Trim$(Date.Now) & Space(1) & "LCR Set Field Command error (preset #1), rc=" & Str$(bytReturnStatus), "Error")
                        ' Answering Yes continues to the read-back and the product fields.
                        ' Answering No closes the link and the form.
                        If MessageBox.Show("LCR Set Field Command error (preset #1), rc=" & Str$(bytReturnStatus) & " The preset could not be sent to the meter and therefore will not close the valve. BE SURE TO MONITOR THE DELIVERY! You may continue to use the delivered value in the invoice or close the meter application and enter the value manually." & vbCrLf & "Do you want to use the delivered value?", "Error!", MessageBoxButtons.YesNo, MessageBoxIcon.Stop) = Windows.Forms.DialogResult.No Then
                            bytReturnStatus = LCP02Close()
                            If bytReturnStatus <> 0 Then
                                MessageBox.Show("LCP02Close error, rc =" & Str$(bytReturnStatus), "Error!", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                            End If
                            WriteLastUsed()
                            Me.Close()
                            Exit Sub
                        End If
                    End If

                    ' The preset is read back from the field it went to and checked against the entry.
                    If objCompType = 0 Then
                        bytReturnStatus = LCP02MustGetField(bytLCRNode, 5, lngEcountMeter, bytDevStatus, 1, 0)
                    Else
                        bytReturnStatus = LCP02MustGetField(bytLCRNode, 6, lngEcountMeter, bytDevStatus, 1, 0)
                    End If
                    objConfiguration.WriteMeterLog(Trim$(Date.Now) & Space(1) & "Meter 1 preset returned" & Space(1) & Trim$(lngEcountMeter), "Information")
                    ' strMeter1Confirm holds whatever was read back, even when the read failed.
                    strMeter1Confirm = Trim$(lngEcountMeter)
                    If bytReturnStatus <> 0 Then
                        WriteLog(Trim$(Date.Now) & Space(1) & "LCR Get Field Command error (preset #1 confirm), rc=" & Str$(bytReturnStatus))
                        If MessageBox.Show("LCR Get Field Command error (preset #1 confirm), rc= " & Str$(bytReturnStatus) & " The preset could not be returned from the meter and may not close the valve at the expected amount. BE SURE TO MONITOR THE DELIVERY! You may continue to use the delivered value in the invoice or close the meter application and enter the value manually. " & vbCrLf & "Do you want to use the delivered value?", "Error!", MessageBoxButtons.YesNo, MessageBoxIcon.Stop) = Windows.Forms.DialogResult.No Then
                            bytReturnStatus = LCP02Close()
                            If bytReturnStatus <> 0 Then
                                MessageBox.Show("LCP02Close error, rc =" & Str$(bytReturnStatus), "Error!", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                            End If
                            WriteLastUsed()
                            Me.Close()
                            Exit Sub
                        End If
                    Else
                        ' The entry is re-scaled with the same factors as lngNetPresetAmt. For
                        ' example, with one decimal, 25 gives 250, which is compared with the
                        ' value read back.
                        aMeterValue1 = CDec(txtGasoline.Text)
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
                        ' The comparison is exact. Any difference between the amount read back and
                        ' the scaled entry raises the prompt.
                        If lngEcountMeter <> lngEnteredAmt Then
                            WriteLog(Date.Now & " :The amount returned from the meter preset does not match the amount you entered for meter #1.")
                            If MessageBox.Show("The amount returned from the meter preset does not match the amount you entered for meter #1. You may accept the preset value or re-enter the amount. Do you want to re-enter the amount?", "Warning!", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                                txtGasoline.Focus()
                                ' Returning here leaves ActionFlag and meter 2 untouched, so the
                                ' next entry is processed again as meter 1. The product fields are
                                ' not sent on this path.
                                Return
                            End If
                        End If
                    End If
                End If

                ' Product code (last four characters of the item) and name (18 characters).
                Dim itemno As String
                ' Upper bound 4 gives five bytes: up to four characters plus one more for the
                ' terminator of the ASCIIZ string.
                Dim bytProdutcode(4) As Byte
                ' Only the last four characters of the trimmed item are used. An empty item, as
                ' set when meter 1 is N, gives an empty code.
                itemno = Strings.Right(Trim$(strMeter1Item), 4)
                StringToASCIIZ(Trim$(itemno), bytProdutcode)
                ' The first element is passed as the start of the buffer. A failure here is only
                ' reported, and processing continues.
                bytReturnStatus = LCP02SetField(bytLCRNode, LCRF_ProductCode_DL, bytProdutcode(0), bytDevStatus, LCRM_WAIT)
                If bytReturnStatus <> 0 Then
                    objConfiguration.WriteMeterLog(Trim$(Date.Now) & Space(1) & "LCR Set Field Command error (Product Code #1), rc=" & Str$(bytReturnStatus), "Error")
                    MessageBox.Show("LCR Set Field Command error (Product Code #1), rc=" & Str$(bytReturnStatus), "Error!", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                End If

                Dim itemname As String
                ' Nineteen bytes hold up to eighteen name characters plus the terminator.
                Dim bytProduceName1(18) As Byte
                itemname = Mid$(Trim$(strMeter1ItemName), 1, 18)
                StringToASCIIZ(Trim$(itemname), bytProduceName1)
                bytReturnStatus = LCP02SetField(bytLCRNode, LCRF_ProductDescriptor_DL, bytProduceName1(0), bytDevStatus, LCRM_WAIT)
                If bytReturnStatus <> 0 Then
                    objConfiguration.WriteMeterLog(Trim$(Date.Now) & Space(1) & "LCR Set Field Command error (Product Description #1), rc =" & Str$(bytReturnStatus), "Error")
                    MessageBox.Show("LCR Set Field Command error (Product Description #1), rc =" & Str$(bytReturnStatus), "Error!", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                End If
            End If

            ' Either the device count or the configured meter count being 2 leads to the meter 2
            ' prompt.
            If bytNumDevices = 2 Or intNumMeters = 2 Then
                ' Meter 2's preset is asked for in the same words as meter 1's (AskLCPreset).
                ActionFlag = 3
                txtGasoline.Visible = False
                lblDistillate.Visible = True
                txtDistillate.Visible = True
                ' The meter 2 box is prefilled with the earlier meter 2 entry held in strRtrnB.
                txtDistillate.Text = strRtrnB
                strWork = "Enter a PRESET for the" & strReg2Name & "Register in" & vbCrLf & "gallons"
                strWork = strWork & " OR Enter 0 or leave blank for no preset OR" & vbCrLf
                strWork = strWork & "Enter an N to NOT use this Register OR" & vbCrLf
                strWork = strWork & "Enter an X to cancel meter use: "
                lblDistillate.Text = strWork
                ' DoEvents lets the newly shown label and box paint before focus moves to them.
                Application.DoEvents()
                txtDistillate.Focus()
            Else
                ' With one meter, meter 2 is forced to N and its handler runs at once. Control
                ' therefore passes straight on to the summary and the start of the delivery.
                txtDistillate.Text = "N"
                txtDistillate_Process()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ' FindLineNumber(ex) adds the failing line to the log next to the message and stack
            ' trace.
            Me.WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
#End Region

End Class
