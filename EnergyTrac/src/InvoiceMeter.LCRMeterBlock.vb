' Handles the last stage of an LCR meter session on the InvoiceMeter form, along with two helpers
' used around it. LCRprocessMeterBlock turns both reading tables into the MeterValues strings. It
' then pulls the amount, totalizer and sale number from each enabled meter through
' RenroRia.clsMeterInterface into form fields and writes one record through objclsInvoice. Only
' after that does it publish MeterValues and close the link. GetLCRNoofDecimals reads the decimals
' setting for the node chosen by intMeterSelect and closes the link itself when that read fails.
' SetIntialValuesSmartLink shows or hides controls from boolUseMeter1 and boolUseMeter2, the same
' flags that decide which meters LCRprocessMeterBlock reads.
Partial Public Class InvoiceMeter
    Inherits _Base

    ''' <summary>
    ''' Builds one "~"-joined string per meter for MeterValues. For each enabled meter it then reads
    ''' the amount, totalizer and sale number. It writes one meter record for the configured
    ''' document type and closes the meter link. An exception from an amount read or from the insert
    ''' is logged and passed on to the caller, whose Catch closes the link and the form.
    ''' </summary>
    Private Sub LCRprocessMeterBlock(ByVal arrMeterReading1(,) As String, ByVal arrMeterreading2(,) As String)
        Try
            Dim strVal As String
            Dim intCustomerCnt As Integer
            Dim intTotal As Integer
            Dim intCount As Integer
            Dim intCnt As Integer
            Dim strAmount As String
            Dim strMeter1NetAmt As String
            Dim strMeter1GrossAmt As String
            Dim strMeter2NetAmt As String
            Dim strMeter2GrossAmt As String
            Dim strMeterSaleNum As String
            ' Three slots are declared but only slots 0 and 1 are filled, so slot 2 is still
            ' Nothing when the array is assigned to MeterValues.
            Dim arrMeter(2) As String
            Dim strTotalizer1 As String
            Dim strTotalizer2 As String

            ' A blank item code or name becomes "N/A", so each string starts with two non-empty
            ' fields. The shared fields themselves are changed, so the later insert also receives
            ' "N/A" as the item code.
            If Trim(strMeter1Item) = "" Then
                strMeter1Item = "N/A"
            End If
            If Trim(strMeter1ItemName) = "" Then
                strMeter1ItemName = "N/A"
            End If
            arrMeter(0) = Trim(strMeter1Item) & "~" & Trim(strMeter1ItemName)
            intCustomerCnt = 0
            intTotal = 0
            ' UBound with no rank argument gives the upper bound of the first dimension, so the
            ' loop visits each row once and appends exactly one field per row. A table of two rows
            ' gives "item~name~a~b".
            For intCount = 0 To UBound(arrMeterReading1)
                ' objCompType picks the column: 0 reads column 1, and any other value reads column
                ' 2. Apart from that, the two branches do the same work.
                If (objCompType = 0) Then
                    ' The first row is taken as it stands, in tenths. For example, "125" gives 125
                    ' / 10 = 12.5, formatted with one decimal as "12.5". A blank or "0" cell gives
                    ' "0.0".
                    If intCount = 0 Then
                        If arrMeterReading1(intCount, 1) = "" Or arrMeterReading1(intCount, 1) = "0" Then
                            strAmount = "0.0"
                            intTotal += 0
                        Else
                            ' With TriState.False for leading digit, parentheses and grouping, 5
                            ' formats as ".5", 12345 as "1234.5" and -25 as "-2.5".
                            strAmount = FormatNumber(CInt(arrMeterReading1(intCount, 1)) / 10, 1, TriState.False, TriState.False, TriState.False)
                            intTotal += CInt(arrMeterReading1(intCount, 1))
                        End If
                        arrMeter(0) = arrMeter(0) & "~" & Trim(strAmount)
                    Else
                        ' Later rows hold running values, so the field is the step from the
                        ' previous row. A previous "100" and a current "125" give 25 / 10 = "2.5".
                        ' A blank previous cell counts as 0, while a blank or "0" current cell
                        ' gives "0.0" without looking back.
                        If arrMeterReading1(intCount, 1) = "" Or arrMeterReading1(intCount, 1) = "0" Then
                            strVal = "0.0"
                            intTotal += 0
                        Else
                            ' The difference is stored in the Integer intCnt, so a fractional
                            ' reading is rounded before the division by 10. A non-numeric cell
                            ' throws to the outer Catch, and then no record is written.
                            intCnt = CDbl(arrMeterReading1(intCount, 1)) - If(arrMeterReading1(intCount - 1, 1) = "", 0, CInt(arrMeterReading1(intCount - 1, 1)))
                            strVal = FormatNumber((intCnt) / 10, 1, TriState.False, TriState.False, TriState.False)
                            intTotal += CInt(arrMeterReading1(intCount, 1))
                        End If
                        If strVal <> "0.0" Then
                            arrMeter(0) = arrMeter(0) & "~" & Trim(strVal)
                        Else
                            arrMeter(0) = arrMeter(0) & "~" & "0.0"
                        End If
                    End If
                Else
                    If intCount = 0 Then
                        If arrMeterReading1(intCount, 2) = "" Or arrMeterReading1(intCount, 2) = "0" Then
                            strAmount = "0.0"
                            intTotal += 0
                        Else
                            strAmount = FormatNumber(CInt(arrMeterReading1(intCount, 2)) / 10, 1, TriState.False, TriState.False, TriState.False)
                            intTotal += CInt(arrMeterReading1(intCount, 2))
                        End If
                        arrMeter(0) = arrMeter(0) & "~" & Trim(strAmount)
                    Else
                        If arrMeterReading1(intCount, 2) = "" Or arrMeterReading1(intCount, 2) = "0" Then
                            strVal = "0.0"
                            intTotal += 0
                        Else
                            intCnt = CDbl(arrMeterReading1(intCount, 2)) - If(arrMeterReading1(intCount - 1, 2) = "", 0, CInt(arrMeterReading1(intCount - 1, 2)))
                            strVal = FormatNumber((intCnt) / 10, 1, TriState.False, TriState.False, TriState.False)
                            intTotal += CInt(arrMeterReading1(intCount, 2))
                        End If
                        If strVal <> "0.0" Then
                            arrMeter(0) = arrMeter(0) & "~" & Trim(strVal)
                        Else
                            arrMeter(0) = arrMeter(0) & "~" & "0.0"
                        End If
                    End If
                End If
            Next
            ' Meter 2 is built the same way into slot 1 from arrMeterreading2, with the same
            ' column choice and "N/A" defaults. The two strings therefore differ in length
            ' whenever the tables have different row counts.
            If Trim(strMeter2Item) = "" Then
                strMeter2Item = "N/A"
            End If
            If Trim(strMeter2ItemName) = "" Then
                strMeter2ItemName = "N/A"
            End If
            arrMeter(1) = Trim(strMeter2Item) & "~" & Trim(strMeter2ItemName)
            intCustomerCnt = 0
            intTotal = 0
            For intCount = 0 To UBound(arrMeterreading2)
                If (objCompType = 0) Then
                    If intCount = 0 Then
                        If arrMeterreading2(intCount, 1) = "" Or arrMeterreading2(intCount, 1) = "0" Then
                            strAmount = "0.0"
                            intTotal += 0
                        Else
                            strAmount = FormatNumber(CInt(arrMeterreading2(intCount, 1)) / 10, 1, TriState.False, TriState.False, TriState.False)
                            intTotal += CInt(arrMeterreading2(intCount, 1))
                        End If
                        arrMeter(1) = arrMeter(1) & "~" & Trim(strAmount)
                    Else
                        If arrMeterreading2(intCount, 1) = "" Or arrMeterreading2(intCount, 1) = "0" Then
                            strVal = "0.0"
                            intTotal += 0
                        Else
                            intCnt = CDbl(arrMeterreading2(intCount, 1)) - If(arrMeterreading2(intCount - 1, 1) = "", 0, CInt(arrMeterreading2(intCount - 1, 1)))
                            strVal = FormatNumber((intCnt) / 10, 1, TriState.False, TriState.False, TriState.False)
                            intTotal += CInt(arrMeterreading2(intCount, 1))
                        End If
                        If strVal <> "0.0" Then
                            arrMeter(1) = arrMeter(1) & "~" & Trim(strVal)
                        Else
                            arrMeter(1) = arrMeter(1) & "~" & "0.0"
                        End If
                    End If
                Else
                    If intCount = 0 Then
                        If arrMeterreading2(intCount, 2) = "" Or arrMeterreading2(intCount, 2) = "0" Then
                            strAmount = "0.0"
                            intTotal += 0
                        Else
                            strAmount = FormatNumber(CInt(arrMeterreading2(intCount, 2)) / 10, 1, TriState.False, TriState.False, TriState.False)
                            intTotal += CInt(arrMeterreading2(intCount, 2))
                        End If
                        arrMeter(1) = arrMeter(1) & "~" & Trim(strAmount)
                    Else
                        If arrMeterreading2(intCount, 2) = "" Or arrMeterreading2(intCount, 2) = "0" Then
                            strVal = "0.0"
                            intTotal += 0
                        Else
                            intCnt = CDbl(arrMeterreading2(intCount, 2)) - If(arrMeterreading2(intCount - 1, 2) = "", 0, CInt(arrMeterreading2(intCount - 1, 2)))
                            strVal = FormatNumber((intCnt) / 10, 1, TriState.False, TriState.False, TriState.False)
                            intTotal += CInt(arrMeterreading2(intCount, 2))
                        End If
                        If strVal <> "0.0" Then
                            arrMeter(1) = arrMeter(1) & "~" & Trim(strVal)
                        Else
                            arrMeter(1) = arrMeter(1) & "~" & "0.0"
                        End If
                    End If
                End If
            Next
            ' Meter 1 is read only when boolUseMeter1 is set. Otherwise dblMeterReading1,
            ' dblTotalizer1 and strMeterSaleNo1 keep whatever values they already held, and those
            ' values still go into the insert.
            If boolUseMeter1 Then
                strMeter1NetAmt = RenroRia.clsMeterInterface.GetMeterNetAmount(1)
                ' The net amount is preferred. If Val reads it as zero, as for "0", "" or text
                ' with no leading digits, the gross amount is read instead. A value such as
                ' "00150" passes the test and is used as 150.
                If (Val(strMeter1NetAmt) / 10) <> 0 Then
                    If strMeter1NetAmt Is Nothing = False Then
                        If strMeter1NetAmt <> "" Then
                            ' This is an implicit String-to-Double conversion. A non-numeric
                            ' string throws to the outer Catch, so no record is written and the
                            ' error goes on to the caller.
                            dblMeterReading1 = strMeter1NetAmt
                            WriteLog(System.DateTime.Now & ": 1 Net Amount: " & dblMeterReading1)
                        Else
                            dblMeterReading1 = 0
                        End If
                    Else
                        dblMeterReading1 = 0
                    End If
                Else
                    ' On the gross path, Nothing or an empty string records 0. A zero gross
                    ' reading is not tested further and is stored as 0.
                    strMeter1GrossAmt = RenroRia.clsMeterInterface.GetMeterGrossAmount(1)
                    If strMeter1GrossAmt Is Nothing = False Then
                        If strMeter1GrossAmt <> "" Then
                            dblMeterReading1 = strMeter1GrossAmt
                            WriteLog(System.DateTime.Now & ": 1 Gross Amount: " & dblMeterReading1)
                        Else
                            dblMeterReading1 = 0
                        End If
                    Else
                        dblMeterReading1 = 0
                    End If
                End If
                ' The totalizer and the sale number each have their own Try block, so a failure
                ' there is only logged and the record is still written. The field that failed
                ' keeps its earlier value, because the Catch does not reset it.
                Try
                    strTotalizer1 = RenroRia.clsMeterInterface.GetTotalizer(1)
                    If strTotalizer1 Is Nothing = False Then
                        If strTotalizer1 <> "" Then
                            ' This is an implicit String-to-Double conversion. A non-numeric
                            ' totalizer throws into the inner Catch just below, not into the outer
                            ' one.
                            dblTotalizer1 = strTotalizer1
                        Else
                            dblTotalizer1 = 0
                        End If
                    Else
                        dblTotalizer1 = 0
                    End If

                Catch ex As Exception
                    WriteLog(ex.Message)
                End Try
                Try
                    ' A Nothing sale number is stored as "", so this path never passes Nothing to
                    ' the insert as the sale number.
                    strMeterSaleNum = RenroRia.clsMeterInterface.GetMeterSale(1)
                    If strMeterSaleNum Is Nothing = False Then
                        strMeterSaleNo1 = strMeterSaleNum
                    Else
                        strMeterSaleNo1 = ""
                    End If
                Catch ex As Exception
                    WriteLog(ex.Message)
                End Try
            End If
            ' Meter 2 follows the same sequence and fills dblMeterReading2, dblTotalizer2 and
            ' strMeterSaleNo2.
            If boolUseMeter2 Then
                strMeter2NetAmt = RenroRia.clsMeterInterface.GetMeterNetAmount(2)
                If (Val(strMeter2NetAmt) / 10) <> 0 Then
                    If strMeter2NetAmt Is Nothing = False Then
                        ' The emptiness test calls GetMeterNetAmount(2) a second time. The value
                        ' that is stored is the one read first into strMeter2NetAmt.
                        If RenroRia.clsMeterInterface.GetMeterNetAmount(2) <> "" Then
                            dblMeterReading2 = strMeter2NetAmt
                            WriteLog(System.DateTime.Now & ": 2 Net Amount: " & dblMeterReading2)
                        Else
                            dblMeterReading2 = 0
                        End If
                    Else
                        dblMeterReading2 = 0
                    End If
                Else
                    strMeter2GrossAmt = RenroRia.clsMeterInterface.GetMeterGrossAmount(2)
                    If strMeter2GrossAmt Is Nothing = False Then
                        If strMeter2GrossAmt <> "" Then
                            dblMeterReading2 = strMeter2GrossAmt
                            WriteLog(System.DateTime.Now & ": 2 Gross Amount: " & dblMeterReading2)
                        Else
                            dblMeterReading2 = 0
                        End If
                    Else
                        dblMeterReading2 = 0
                    End If
                End If
                Try
                    strTotalizer2 = RenroRia.clsMeterInterface.GetTotalizer(2)
                    If strTotalizer2 Is Nothing = False Then
                        If strTotalizer2 <> "" Then
                            dblTotalizer2 = strTotalizer2
                        Else
                            dblTotalizer2 = 0
                        End If
                    Else
                        dblTotalizer2 = 0
                    End If
                Catch ex As Exception
                    WriteLog(ex.Message)
                End Try
                Try
                    strMeterSaleNum = RenroRia.clsMeterInterface.GetMeterSale(2)
                    If strMeterSaleNum Is Nothing = False Then
                        strMeterSaleNo2 = strMeterSaleNum
                    Else
                        strMeterSaleNo2 = ""
                    End If
                Catch ex As Exception
                    WriteLog(ex.Message)
                End Try
            End If
            WriteLog(System.DateTime.Now & ": Inserting record in meter table")
            ' The configured document type picks the tag and the source of the document number.
            ' "Transfer" and "LFT" both number from CheckLastTransferNumber, "INV" from
            ' CheckLastInvoiceNumber and "DEL" from CheckLastDeliveryDocNumber. Any other value
            ' writes no record, yet the method still goes on to publish MeterValues and close the
            ' link.
            If Startup.objConfiguration.MeterTypeInvoiceOrTransfer = "Transfer" Then
                ' Amounts and totalizers are divided by 10, and item codes are cut to their first
                ' 10 characters. The time is zero-padded "HH:mm", so 9:05 becomes "09:05". A False
                ' return throws with strErrMsg; the outer Catch logs it and passes it on, so
                ' MeterValues is not set here and the caller closes the link.
                If Not objclsInvoice.InsertInvoiceMeterRecord(Startup.objConfiguration.BillingDate, 0.0, (dblMeterReading1 / 10), (dblTotalizer1 / 10), strMeterSaleNo1, "", RenroRia.clsMeterInterface.strDriverNumber1.Trim(), Startup.objConfiguration.MeterType, "", Mid(Trim(strMeter1Item), 1, 10), "TRN", CheckLastTransferNumber(), 0.0, dblMeterReading2 / 10, dblTotalizer2 / 10, Mid(Trim(strMeter2Item), 1, 10), Hour(Now()).ToString().Trim.PadLeft(2, "0") & ":" & Minute(Now()).ToString().Trim.PadLeft(2, "0"), strMeterSaleNo2, strErrMsg) Then
                    Throw New Exception(strErrMsg)
                End If
            ElseIf Startup.objConfiguration.MeterTypeInvoiceOrTransfer = "LFT" Then
                ' The arguments match the "Transfer" call except for the "LFT" tag, so the amount
                ' and totalizer scaling and the item-code cut are the same.
                If Not objclsInvoice.InsertInvoiceMeterRecord(Startup.objConfiguration.BillingDate, 0.0, dblMeterReading1 / 10, dblTotalizer1 / 10, strMeterSaleNo1, "", RenroRia.clsMeterInterface.strDriverNumber1.Trim(), Startup.objConfiguration.MeterType, "", Mid(Trim(strMeter1Item), 1, 10), "LFT", CheckLastTransferNumber(), 0.0, dblMeterReading2 / 10, _
                            dblTotalizer2 / 10, Mid(Trim(strMeter2Item), 1, 10), Hour(Now()).ToString().Trim.PadLeft(2, "0") & ":" & Minute(Now()).ToString().Trim.PadLeft(2, "0"), strMeterSaleNo2, strErrMsg) Then
                    Throw New Exception(strErrMsg)
                End If
            ElseIf Startup.objConfiguration.MeterTypeInvoiceOrTransfer = "INV" Then
                ' The invoice branch takes its document number from CheckLastInvoiceNumber and
                ' tags the record "INV". A False return throws with strErrMsg, just as the
                ' transfer branch does.
                If Not objclsInvoice.InsertInvoiceMeterRecord(Startup.objConfiguration.BillingDate, 0.0, (dblMeterReading1 / 10), (dblTotalizer1 / 10), strMeterSaleNo1, "", RenroRia.clsMeterInterface.strDriverNumber1.Trim(), Startup.objConfiguration.MeterType, "", Mid(Trim(strMeter1Item), 1, 10), "INV", CheckLastInvoiceNumber(), 0.0, dblMeterReading2 / 10, dblTotalizer2 / 10, Mid(Trim(strMeter2Item), 1, 10), Hour(Now()).ToString().Trim.PadLeft(2, "0") & ":" & Minute(Now()).ToString().Trim.PadLeft(2, "0"), strMeterSaleNo2, strErrMsg) Then
                    Throw New Exception(strErrMsg)
                End If
            ElseIf Startup.objConfiguration.MeterTypeInvoiceOrTransfer = "DEL" Then
                ' The delivery branch takes its number from CheckLastDeliveryDocNumber and tags
                ' the record "DEL". The rest of the argument list is unchanged.
                If Not objclsInvoice.InsertInvoiceMeterRecord(Startup.objConfiguration.BillingDate, 0.0, dblMeterReading1 / 10, dblTotalizer1 / 10, strMeterSaleNo1, "", RenroRia.clsMeterInterface.strDriverNumber1.Trim(), Startup.objConfiguration.MeterType, "", Mid(Trim(strMeter1Item), 1, 10), "DEL", CheckLastDeliveryDocNumber(), 0.0, dblMeterReading2 / 10, dblTotalizer2 / 10, Mid(Trim(strMeter2Item), 1, 10), Hour(Now()).ToString().Trim.PadLeft(2, "0") & ":" & Minute(Now()).ToString().Trim.PadLeft(2, "0"), strMeterSaleNo2, strErrMsg) Then
                    Throw New Exception(strErrMsg)
                End If
            End If
            WriteLog(System.DateTime.Now & ": Inserted record in meter table")
            ' MeterValues is set only once the insert has succeeded or was skipped, because every
            ' insert failure throws before reaching this line.
            RenroRia.clsMeterInterface.MeterValues = arrMeter
            ' MeterBlock is cleared and intNumMeters is reset to 0 before the link is closed.
            RenroRia.clsMeterInterface.MeterBlock = Nothing
            intNumMeters = 0
            ' The status label is set before FakeSleep(2) runs, and both happen before LCP02Close.
            lblGasoline.Text = "Closing the meter interface and returning to the program..."
            RenroRia.clsMeterInterface.FakeSleep(2)

            ' A nonzero close code only shows a message box. It does not throw, so the method
            ' still returns normally with the record already written.
            bytReturnStatus = RenroRia.clsMeterInterface.LCP02Close()
            If bytReturnStatus <> 0 Then
                MessageBox.Show("LCP02Close error, rc =" & Str(bytReturnStatus), "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        Catch ex As Exception
            WriteLog(ex.Message)
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Reads the LCRF_Decimals_WM field for the selected node into objNumDecimals, waiting with
    ''' LCRM_WAIT, and returns True only when LCP02GetField answers 0. On a nonzero code it logs to
    ''' the meter log, shows a fatal message, closes the link, calls WriteLastUsed and returns
    ''' False. The caller should not use the link after a False from that path. An exception also
    ''' returns False, but without logging or closing the link.
    ''' </summary>
    Private Function GetLCRNoofDecimals() As Boolean
        Try
            ' bytLCRNode is a form field, so the node taken from intMeterSelect stays in it after
            ' this call returns.
            bytLCRNode = intMeterSelect
            bytReturnStatus = RenroRia.clsMeterInterface.LCP02GetField(bytLCRNode, RenroRia.clsMeterInterface.LCRF_Decimals_WM, objNumDecimals, bytDevStatus, RenroRia.clsMeterInterface.LCRM_WAIT)
            If bytReturnStatus <> 0 Then
                Startup.objConfiguration.WriteMeterLog(Trim(System.DateTime.Now) & Space(1) & "LCR GetField Command error, rc=" & Str(bytReturnStatus), "Error")
                MessageBox.Show("LCR GetField Command error, rc=" & Str(bytReturnStatus) & " This is a fatal error and processing cannot continue. Contact support for assistance.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' The close status overwrites bytReturnStatus, so the GetField code is gone after
                ' this line and only the message and log above keep it.
                bytReturnStatus = RenroRia.clsMeterInterface.LCP02Close()
                If bytReturnStatus <> 0 Then
                    MessageBox.Show("LCP02Close error, rc =" & Str(bytReturnStatus), "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
                ' WriteLastUsed runs only on this failure path, after the close attempt.
                WriteLastUsed()
                Return False
            Else
                Return True
            End If

        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Adjusts the form for the enabled meters by showing one picture and label per meter. It hides
    ''' the emergency label and btnCommand3 whenever at least one meter is enabled.
    ''' </summary>
    Private Sub SetIntialValuesSmartLink()
        Try

            ' With neither meter enabled, lblEmergency and btnCommand3 are left exactly as they
            ' were.
            If boolUseMeter1 Or boolUseMeter2 Then
                lblEmergency.Visible = False
                lblEmergency.Enabled = False
                btnCommand3.Visible = False
                btnCommand3.Enabled = False
                btnCommand3.Focus()
            End If
            If boolUseMeter1 Then
                lblGasolinePicture.Visible = True
                ' Refresh repaints the label at once rather than waiting for the next paint
                ' message.
                lblGasolinePicture.Refresh()
                picGasoline.Visible = True
            End If

            If boolUseMeter2 Then
                lblDistillatePicture.Visible = True
                ' The distillate label and picture depend only on boolUseMeter2, so both pictures
                ' show when both meters are enabled.
                lblDistillatePicture.Refresh()
                picDistillate.Visible = True
            End If

        Catch ex As Exception
            ' Exceptions are logged and swallowed, so a control error here never reaches the
            ' caller.
            WriteLog(ex.Message)
        End Try
    End Sub

End Class
