' Builds the text for an eCount meter ticket and records the meter readings. ProcessECountAmounts
' reads the two shared reading arrays into two tilde-separated strings and stores them in
' MeterValues. ProcessECountMeterBlock reads the clsMeterInterface fields and the meter item
' settings to lay out a 15-line block. It inserts one meter row through
' objclsInvoice.InsertInvoiceMeterRecord, chosen by
' Startup.objConfiguration.MeterTypeInvoiceOrTransfer, and only then stores the block in
' MeterBlock and clears that setting. Both routines rely on shared fields filled before they are
' called, and both report any exception in a message box instead of passing it up.
Imports System.Management
Imports System.IO.Ports
Imports RenroRia
Imports RenroRia.clsMeterInterface
Imports Energy_Trac.Startup

Partial Public Class InvoiceMeter
    Inherits _Base

#Region "Procedures and Functions"

    ''' <summary>
    ''' Builds "item~name~a0~a1~..." for each meter, where a0 is the first reading and each later
    ''' amount is the change from the row before, all to one decimal. For example, readings "10" and
    ''' "25" give "~10.0~15.0".
    ''' </summary>
    Private Shared Sub ProcessECountAmounts(ByVal comPort As Object)
        Try
            ' Slots 0 and 1 get meter 1 and meter 2; the third slot is not filled here.
            Dim strMeterAmount(2) As String
            Dim intGallons As Integer
            Dim dblChangeInReading As Double
            Dim intMeterIndex As Integer
            Dim strRound As String
            Dim intUpperBound As Integer

            ' With no item code, "N/A~N/A" keeps the amounts in the same tilde positions as a
            ' named item.
            If Len(Trim(strMeter1Item)) > 0 Then
                strMeterAmount(0) = Trim(strMeter1Item) & "~" & Trim(strMeter1ItemName)
            Else
                strMeterAmount(0) = "N/A" & "~" & "N/A"
            End If

            ' UBound with no dimension argument gives the upper bound of the first dimension, so
            ' the loop visits every row. Column 1 of each row holds the reading.
            intUpperBound = UBound(arrECountMeterReading1)

            For intMeterIndex = 0 To intUpperBound
                If intMeterIndex = 0 Then
                    ' An empty reading or the exact text "0" is written as "0.0" and adds nothing
                    ' to the gallon total.
                    If arrECountMeterReading1(intMeterIndex, 1) = "" Or arrECountMeterReading1(intMeterIndex, 1) = "0" Then
                        strRound = "0.0"
                        intGallons = intGallons + 0
                    Else
                        ' FormatNumber with one decimal and the TriState.False options gives no
                        ' digit grouping and no parentheses for negatives, and drops the leading
                        ' zero before the point. For example, "1234.56" becomes "1234.6".
                        strRound = FormatNumber(arrECountMeterReading1(intMeterIndex, 1), 1, TriState.False, TriState.False, TriState.False)
                        intGallons = intGallons + CInt(arrECountMeterReading1(intMeterIndex, 1))
                    End If
                    strMeterAmount(0) = strMeterAmount(0) & "~" & Trim(strRound)
                Else
                    If arrECountMeterReading1(intMeterIndex, 1) = "" Or arrECountMeterReading1(intMeterIndex, 1) = "0" Then
                        strRound = "0.0"
                        intGallons = intGallons + 0
                    Else
                        ' The string reading is converted implicitly for the subtraction, and an
                        ' empty previous reading counts as 0. For example, a previous "120" and a
                        ' current "150.5" give 30.5. A lower reading gives a negative amount such
                        ' as "-5.0".
                        dblChangeInReading = arrECountMeterReading1(intMeterIndex, 1) - If(arrECountMeterReading1(intMeterIndex - 1, 1) = "", 0.0, CDbl(arrECountMeterReading1(intMeterIndex - 1, 1)))
                        strRound = FormatNumber(dblChangeInReading, 1, TriState.False, TriState.False, TriState.False)
                        intGallons = intGallons + CInt(arrECountMeterReading1(intMeterIndex, 1))
                    End If
                    If strRound <> "0.0" Then
                        strMeterAmount(0) = strMeterAmount(0) & "~" & Trim(strRound)
                    Else
                        strMeterAmount(0) = strMeterAmount(0) & "~0.0"
                    End If
                End If
            Next

            ' Meter 2 follows the same rules as meter 1 but uses arrECountMeterReading2. It adds
            ' to the same gallon total.
            If Len(Trim(strMeter2Item)) > 0 Then
                strMeterAmount(1) = Trim(strMeter2Item) & "~" & Trim(strMeter2ItemName)
            Else
                strMeterAmount(1) = "N/A" & "~" & "N/A"
            End If
            intUpperBound = UBound(arrECountMeterReading2)

            For intMeterIndex = 0 To intUpperBound
                If intMeterIndex = 0 Then
                    If arrECountMeterReading2(intMeterIndex, 1) = "" Or arrECountMeterReading2(intMeterIndex, 1) = "0" Then
                        strRound = "0.0"
                        intGallons = intGallons + 0
                    Else
                        strRound = FormatNumber(arrECountMeterReading2(intMeterIndex, 1), 1, TriState.False, TriState.False, TriState.False)
                        intGallons = intGallons + CInt(arrECountMeterReading2(intMeterIndex, 1))
                    End If
                    strMeterAmount(1) = strMeterAmount(1) & "~" & Trim(strRound)

                Else
                    If arrECountMeterReading2(intMeterIndex, 1) = "" Or arrECountMeterReading2(intMeterIndex, 1) = "0" Then
                        strRound = "0.0"
                        intGallons = intGallons + 0
                    Else
                        dblChangeInReading = arrECountMeterReading2(intMeterIndex, 1) - If(arrECountMeterReading2(intMeterIndex - 1, 1) = "", 0.0, CDbl(arrECountMeterReading2(intMeterIndex - 1, 1)))
                        strRound = FormatNumber(dblChangeInReading, 1, TriState.False, TriState.False, TriState.False)
                        intGallons = intGallons + CInt(arrECountMeterReading2(intMeterIndex, 1))
                    End If
                    If strRound <> "0.0" Then
                        strMeterAmount(1) = strMeterAmount(1) & "~" & Trim(strRound)
                    Else
                        strMeterAmount(1) = strMeterAmount(1) & "~0.0"
                    End If

                End If

            Next
            ' MeterValues is set only when both loops finish. On an exception it keeps its earlier
            ' value.
            MeterValues = strMeterAmount

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try

    End Sub

    Private Sub ProcessECountMeterBlock()
        Dim strMeterBlock(14) As String
        Dim decNetTotalizer1 As Decimal
        Dim decNetTotalizer2 As Decimal
        Dim strError As String
        Dim strReading1 As String
        Dim strReading2 As String
        Dim strSaleNumber1 As String = ""
        Dim strSaleNumber2 As String = ""

        Try
            strMeterBlock(0) = "MID:COM eCOUNT"

            If clsMeterInterface.strTruckNumber1.Trim <> "" Then
                strMeterBlock(1) = "TRUCK# " & clsMeterInterface.strTruckNumber1.Trim
            Else
                strMeterBlock(1) = ""
            End If

            If clsMeterInterface.strDriverNumber1.Trim <> "" Then
                strMeterBlock(1) = strMeterBlock(1).Trim & " " & "DRIVER# " & clsMeterInterface.strDriverNumber1.Trim
            Else
                ' With no driver number, the configured DriverID is used. TrimStart removes the
                ' leading space when the truck number was also blank, which gives "DRIVER# id".
                strMeterBlock(1) = (strMeterBlock(1).Trim & " DRIVER# ").TrimStart & Startup.objConfiguration.DriverID
            End If

            ' Hour and Minute are not padded here, so 9:05 prints as "9:5". The time stored with
            ' the record is padded to "09:05".
            strMeterBlock(2) = "DATE " & Now.ToShortDateString.Trim & " TIME " & Hour(Now).ToString.Trim & ":" & Minute(Now).ToString.Trim

            strMeterBlock(4) = ""

            If Not clsMeterInterface.strMeterReading1 Is Nothing AndAlso clsMeterInterface.strMeterReading1.Trim <> "" Then
                If CInt(clsMeterInterface.strMeterReading1) > 0 Then
                    strMeterBlock(5) = "GALLONS START 1       0.0"
                    strMeterBlock(6) = "GALLONS FINISH. " & clsMeterInterface.strMeterReading1.Trim
                    strReading1 = clsMeterInterface.strMeterReading1.Trim
                    ' The GENGAS code is labelled GASOLINE when two meters are set up and LP GAS
                    ' otherwise. Other items show their name. Mid limits the code to 10 characters
                    ' and the name to 14.
                    If intNumMeters = 2 Then
                        If UCase(Trim(strMeter1Item)) = "GENGAS" Then
                            strMeterBlock(7) = "PRODUCT " & Mid(Trim(strMeter1Item), 1, 10) & " GASOLINE      "
                        Else
                            strMeterBlock(7) = "PRODUCT " & Mid(Trim(strMeter1Item), 1, 10) & " " & Mid(Trim(strMeter1ItemName), 1, 14)
                        End If
                    Else
                        If UCase(Trim(strMeter1Item)) = "GENGAS" Then
                            strMeterBlock(7) = "PRODUCT " & Mid(Trim(strMeter1Item), 1, 10) & " LP GAS       "
                        Else
                            strMeterBlock(7) = "PRODUCT " & Mid(Trim(strMeter1Item), 1, 10) & " " & Mid(Trim(strMeter1ItemName), 1, 14)
                        End If
                    End If

                    If Not clsMeterInterface.strNetTotalizer1 Is Nothing Then
                        If clsMeterInterface.strNetTotalizer1.Trim <> "" Then
                            ' The field is in hundredths: one leading zero is removed, then the
                            ' rest is divided by 100. For example, "01234560" becomes "1234560",
                            ' which gives 12345.6.
                            If Mid(clsMeterInterface.strNetTotalizer1, 1, 1) = "0" Then
                                clsMeterInterface.strNetTotalizer1 = Mid(clsMeterInterface.strNetTotalizer1, 2)
                            End If

                            ' The leading zero is removed from the shared field itself, so running
                            ' this routine again on the same value removes another digit. Val
                            ' reads only up to the first character that is not numeric.
                            decNetTotalizer1 = Val(clsMeterInterface.strNetTotalizer1) / 100

                            ' A whole number such as 1234 is printed as "1234.0" so the register
                            ' always shows a decimal place.
                            If InStr(decNetTotalizer1.ToString.Trim, ".", CompareMethod.Text) = 0 Then
                                strMeterBlock(8) = "Totalizer Register 1: " & decNetTotalizer1.ToString.Trim & ".0"
                            Else
                                strMeterBlock(8) = "Totalizer Register 1: " & decNetTotalizer1.ToString.Trim
                            End If

                        Else
                            strMeterBlock(8) = ""
                            decNetTotalizer1 = 0
                        End If
                    Else
                        strMeterBlock(8) = ""
                        decNetTotalizer1 = 0
                    End If
                End If
            Else
                ' A missing reading is stored as "0" through implicit conversion to string.
                strReading1 = 0
            End If

            If Not clsMeterInterface.strMeterReading2 Is Nothing AndAlso clsMeterInterface.strMeterReading2.Trim <> "" Then
                If CInt(clsMeterInterface.strMeterReading2) > 0 Then
                    strMeterBlock(11) = "GALLONS START 2       0.0"
                    strMeterBlock(12) = "GALLONS FINISH. " & clsMeterInterface.strMeterReading2.Trim
                    strReading2 = clsMeterInterface.strMeterReading2.Trim

                    If UCase(Trim(strMeter2Item)) = "GENDIS" Then
                        strMeterBlock(13) = "PRODUCT " & Mid(Trim(strMeter2Item), 1, 10) & " DISTILLATE    "
                    Else
                        strMeterBlock(13) = "PRODUCT " & Mid(Trim(strMeter2Item), 1, 10) & " " & Mid(Trim(strMeter2ItemName), 1, 14)
                    End If


                    If Not clsMeterInterface.strNetTotalizer2 Is Nothing Then
                        If clsMeterInterface.strNetTotalizer2.Trim <> "" Then
                            ' The same rule as meter 1 applies: remove one leading zero from the
                            ' shared field, then divide by 100.
                            If Mid(clsMeterInterface.strNetTotalizer2, 1, 1) = "0" Then
                                clsMeterInterface.strNetTotalizer2 = Mid(clsMeterInterface.strNetTotalizer2, 2)
                            End If

                            decNetTotalizer2 = Val(clsMeterInterface.strNetTotalizer2) / 100
                            If InStr(decNetTotalizer2.ToString.Trim, ".", CompareMethod.Text) = 0 Then
                                strMeterBlock(14) = "Totalizer Register 2: " & decNetTotalizer2.ToString.Trim & ".0"
                            Else
                                strMeterBlock(14) = "Totalizer Register 2: " & decNetTotalizer2.ToString.Trim
                            End If
                        Else
                            decNetTotalizer2 = 0
                        End If
                    Else
                        decNetTotalizer2 = 0
                    End If
                End If
            Else
                strReading2 = 0
            End If

            ' Sale numbers stay "" unless the interface supplies non-blank values.
            If clsMeterInterface.strSaleNumber1.Trim <> "" Then
                strSaleNumber1 = clsMeterInterface.strSaleNumber1
            End If

            If clsMeterInterface.strSaleNumber2.Trim <> "" Then
                strSaleNumber2 = clsMeterInterface.strSaleNumber2
            End If

            WriteLog(Date.Now & ": " & "Inserting record in meter table")

            ' The mode picks the document code and the source of its number. Transfer and LFT both
            ' use CheckLastTransferNumber, INV uses CheckLastInvoiceNumber, and DEL uses
            ' CheckLastDeliveryDocNumber. Start readings are always passed as 0.0. Any other mode
            ' inserts no record, but the block is still published and the mode is still cleared.
            If Startup.objConfiguration.MeterTypeInvoiceOrTransfer = "Transfer" Then
                If Not objclsInvoice.InsertInvoiceMeterRecord(Startup.objConfiguration.BillingDate, 0.0, strReading1, decNetTotalizer1, strSaleNumber1, clsMeterInterface.strTruckNumber1.Trim, clsMeterInterface.strDriverNumber1.Trim, Startup.objConfiguration.MeterType, _
                            "", Mid(Trim(strMeter1Item), 1, 10), "TRN", CheckLastTransferNumber, 0.0, strReading2, decNetTotalizer2, _
                            Mid(Trim(strMeter2Item), 1, 10), Hour(Now).ToString.Trim.PadLeft(2, "0") & ":" & Minute(Now).ToString.Trim.PadLeft(2, "0"), _
                            strSaleNumber2, strError) Then
                    ' A False return becomes an exception carrying strError. This skips setting
                    ' MeterBlock and clearing the mode, and the handler shows and logs the
                    ' message.
                    Throw New System.Exception(strError)
                End If
            ElseIf Startup.objConfiguration.MeterTypeInvoiceOrTransfer = "LFT" Then
                If Not objclsInvoice.InsertInvoiceMeterRecord(Startup.objConfiguration.BillingDate, 0.0, strReading1, decNetTotalizer1, strSaleNumber1, clsMeterInterface.strTruckNumber1.Trim, clsMeterInterface.strDriverNumber1.Trim, Startup.objConfiguration.MeterType, _
                            "", Mid(Trim(strMeter1Item), 1, 10), "LFT", CheckLastTransferNumber, 0.0, strReading2, decNetTotalizer2, _
                            Mid(Trim(strMeter2Item), 1, 10), Hour(Now).ToString.Trim.PadLeft(2, "0") & ":" & Minute(Now).ToString.Trim.PadLeft(2, "0"), _
                            strSaleNumber2, strError) Then
                    Throw New System.Exception(strError)
                End If
            ElseIf Startup.objConfiguration.MeterTypeInvoiceOrTransfer = "INV" Then
                If Not objclsInvoice.InsertInvoiceMeterRecord(Startup.objConfiguration.BillingDate, 0.0, strReading1, decNetTotalizer1, strSaleNumber1, clsMeterInterface.strTruckNumber1.Trim, clsMeterInterface.strDriverNumber1.Trim, Startup.objConfiguration.MeterType, _
                            "", Mid(Trim(strMeter1Item), 1, 10), "INV", CheckLastInvoiceNumber, 0.0, strReading2, decNetTotalizer2, _
                            Mid(Trim(strMeter2Item), 1, 10), Hour(Now).ToString.Trim.PadLeft(2, "0") & ":" & Minute(Now).ToString.Trim.ToString.Trim.PadLeft(2, "0"), _
                            strSaleNumber2, strError) Then
                    Throw New System.Exception(strError)
                End If
            ElseIf Startup.objConfiguration.MeterTypeInvoiceOrTransfer = "DEL" Then
                If Not objclsInvoice.InsertInvoiceMeterRecord(Startup.objConfiguration.BillingDate, 0.0, strReading1, decNetTotalizer1, strSaleNumber1, clsMeterInterface.strTruckNumber1.Trim, clsMeterInterface.strDriverNumber1.Trim, Startup.objConfiguration.MeterType, _
                            "", Mid(Trim(strMeter1Item), 1, 10), "DEL", CheckLastDeliveryDocNumber, 0.0, strReading2, decNetTotalizer2, _
                            Mid(Trim(strMeter2Item), 1, 10), Hour(Now).ToString.Trim.PadLeft(2, "0") & ":" & Minute(Now).ToString.Trim.ToString.Trim.PadLeft(2, "0"), _
                            strSaleNumber2, strError) Then
                    Throw New System.Exception(strError)
                End If
            End If

            WriteLog(Date.Now & ": " & "Inserted record in meter table")
            ' The block is published only after a successful insert, or when no insert was needed.
            MeterBlock = strMeterBlock
            ' Clearing the mode means a later call inserts nothing until the mode is set again.
            Startup.objConfiguration.MeterTypeInvoiceOrTransfer = ""
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' The log entry adds the stack trace and the line number that FindLineNumber gives for
            ' the exception.
            WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

#End Region

End Class
