' Waits for a pump meter's reply to appear in clsMeterInterface.strReturnValue and, for a status
' request, decodes its six bytes into delivery flags and a volume reading held in
' clsMeterInterface and on the form. PollCommDevice stops on any of these: cancelled reading once
' both meters are finished, a "Z*" reply, any non-blank reply, or about five seconds with no
' reply. Byte 0 sets the status flags and drives the delivery and ticket rules for each active
' meter, which append readings to arrECountMeterReading1 or arrECountMeterReading2 and can end the
' method early. Bytes 1 to 4 are then joined digit by digit into a decimal reading, which goes to
' strCurrentReading, strMeterReading and a summary text box. The reading recorded by the byte 0
' rules is whatever strCurrentReading held before this decoding, because the new reading is
' assembled only after byte 0 is handled.
Imports RenroRia.clsMeterInterface
Imports RenroRia
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports System.Threading
Partial Public Class InvoiceMeter
    Inherits _Base

#Region "Metermode functions"

    '*******************************************************
    '*** Read Status and Volume Data from the Pump Meter ***
    '*******************************************************

    Private Sub PollCommDevice(ByVal comPort As Object)


        ' Integer value of one reply character. It is set from a "&H" hex string that VB converts
        ' implicitly, and then written out as eight binary digits.
        Dim MeterStatusByteInt As Integer
        Dim MeterStatusByteCount As Short
        ' Seven slots, indices 0 to 6, for the bit strings of the reply. A reply is decoded only
        ' when it is exactly six characters long, so index 6 always stays empty.
        Dim MeterStatusArr(6) As String

        ' Counts the 100 ms waits for a reply; the loop gives up once this passes 50.
        Dim meterCycleCount As Integer

        ' Digit strings for reply bytes 3, 1, 2 and 4. They start as "0" because a reading is
        ' assembled on every pass of the byte loop, including passes before these bytes are
        ' decoded, and each pass must still give a parsable number.
        Dim strByte3Digits As String = "0"
        Dim strByte1Digits As String = "0"
        Dim strByte2Digits As String = "0"
        Dim strByte4Digit As String = "0"
        ' Assembled reading, rebuilt from the digit strings on every pass of the byte loop.
        Dim strReading As String = ""



        Dim i As Short
        ' Scratch value reused for nibble values and for round-tripping digit strings through
        ' CInt.
        Dim k As Integer

        ' Value of the high nibble of byte 1.
        Dim ite As Integer

        ' Any exception inside the loop is shown in a message box and logged, and then the method
        ' ends.
        Try
            Do
                ' Setting boolCancelRead alone does not end the wait; the loop stops here only
                ' when both boolMeter1Finished and boolMeter2Finished are also set.
                If clsMeterInterface.boolCancelRead = True Then
                    If clsMeterInterface.boolMeter1Finished = True And clsMeterInterface.boolMeter2Finished = True Then
                        Exit Do
                    End If
                End If

                ' A "Z*" reply is swapped for thirteen zeros and ends the poll without decoding,
                ' so the caller finds a zero string instead.
                If clsMeterInterface.strReturnValue = "Z*" Then
                    clsMeterInterface.strReturnValue = "0000000000000"
                    Exit Do
                End If

                ' A blank reply means nothing has arrived yet, so the loop keeps waiting; a
                ' non-blank one is handled once and then ends the loop.
                If clsMeterInterface.strReturnValue.Trim <> "" Then
                    ' Only status replies are decoded. Any other non-blank reply is left as it is
                    ' in strReturnValue for the caller.
                    If clsMeterInterface.boolStatusRequest = True Then
                        ' Clears the slots so no bit string from an earlier reply carries over
                        ' into this one.
                        For MeterStatusByteCount = 0 To MeterStatusArr.Length - 1
                            MeterStatusArr(MeterStatusByteCount) = ""
                        Next
                        For i = 1 To Len(clsMeterInterface.strReturnValue)
                            If i <= MeterStatusArr.Length Then
                                ' A reply of any length other than six leaves the method at its
                                ' first character. strReturnValue, the status flags and the
                                ' readings then all keep their earlier values.
                                If Len(clsMeterInterface.strReturnValue) = 6 Then
                                    ' Hex gives the character's code in hex, for example "12" for
                                    ' code 18. The "&H12" string is then converted to the Integer
                                    ' 18.
                                    MeterStatusByteInt = "&H" & Hex(Asc(Mid(clsMeterInterface.strReturnValue, i, 1)))
                                    ' The bit string runs from most to least significant bit and
                                    ' is padded to eight digits, so 18 becomes "00010010".
                                    MeterStatusArr(i - 1) = Convert.ToString(MeterStatusByteInt, 2).PadLeft(8, "0")
                                Else
                                    Exit Sub
                                End If
                            Else
                                Exit For
                            End If
                        Next
                        ' strReturnValue is rebuilt from the bit strings, each preceded by a
                        ' space, for example " 10100000 00010010 ...". The empty seventh slot adds
                        ' a trailing space, so after decoding the caller sees binary text, not the
                        ' raw reply.
                        clsMeterInterface.strReturnValue = ""
                        For MeterStatusByteCount = 0 To MeterStatusArr.Length - 1
                            clsMeterInterface.strReturnValue = clsMeterInterface.strReturnValue & " " & MeterStatusArr(MeterStatusByteCount)
                            ' Byte 0 holds the status flags. In the bit string, Mid position 1 is
                            ' the most significant bit.
                            If MeterStatusByteCount = 0 Then
                                ' intMeterTypeEcount picks which flag set is written: 1 fills the
                                ' unsuffixed flags, 2 fills the flags ending in 1, and any other
                                ' value sets neither.
                                If intMeterTypeEcount = 1 Then
                                    ' Bit positions from the top: 1 host mode, 2 ticket pending, 3
                                    ' delivery active, 4 product flowing, 5 valves open, 6 preset,
                                    ' 7 print key, 8 time-out. For example, "00101000" sets only
                                    ' delivery active and valves open.
                                    If Mid(MeterStatusArr(MeterStatusByteCount), 3, 1) = "1" Then
                                        blnDeliveryActiveEcount = True
                                    Else
                                        blnDeliveryActiveEcount = False
                                    End If
                                    If Mid(MeterStatusArr(MeterStatusByteCount), 4, 1) = "1" Then
                                        blnProductFlowingEcount = True
                                    Else
                                        blnProductFlowingEcount = False
                                    End If
                                    If Mid(MeterStatusArr(MeterStatusByteCount), 5, 1) = "1" Then
                                        blnValvesOpenEcount = True
                                    Else
                                        blnValvesOpenEcount = False
                                    End If
                                    If Mid(MeterStatusArr(MeterStatusByteCount), 6, 1) = "1" Then
                                        blnPresetEcount = True
                                    Else
                                        blnPresetEcount = False
                                    End If
                                    If Mid(MeterStatusArr(MeterStatusByteCount), 7, 1) = "1" Then
                                        blnPrintKeyPressedEcount = True
                                    Else
                                        blnPrintKeyPressedEcount = False
                                    End If
                                    If Mid(MeterStatusArr(MeterStatusByteCount), 8, 1) = "1" Then
                                        blnTimeOutEcount = True
                                    Else
                                        blnTimeOutEcount = False
                                    End If
                                    If Mid(MeterStatusArr(MeterStatusByteCount), 2, 1) = "1" Then
                                        blnTicketPendingEcount = True
                                    Else
                                        blnTicketPendingEcount = False
                                    End If
                                    If Mid(MeterStatusArr(MeterStatusByteCount), 1, 1) = "1" Then
                                        blnHostModeStatusEcount = True
                                    Else
                                        blnHostModeStatusEcount = False
                                    End If
                                    ' Logs the six raw bit strings, then logs the decoded flags as
                                    ' a second entry, with a CloseFile call after each entry.
                                    WriteLog((DateTime.Now) & " J Result: " & MeterStatusArr(0) & " " & MeterStatusArr(1) & " " & MeterStatusArr(2) & " " & MeterStatusArr(3) & " " & MeterStatusArr(4) & " " & MeterStatusArr(5))
                                    CloseFile()
                                    WriteLog((DateTime.Now) & " J Result: " & vbNewLine & _
                                              "     HostModeStatusEcount = " & blnHostModeStatusEcount & vbNewLine & _
                                              "     TicketPendingEcount = " & blnTicketPendingEcount & vbNewLine & _
                                              "     TimeOutEcount = " & blnTimeOutEcount & vbNewLine & _
                                              "     PrintKeyPressedEcount = " & blnPrintKeyPressedEcount & vbNewLine & _
                                              "     PresetEcount = " & blnPresetEcount & vbNewLine & _
                                              "     ValvesOpenEcount = " & blnValvesOpenEcount & vbNewLine & _
                                              "     ProductFlowingEcount = " & blnProductFlowingEcount & vbNewLine & _
                                              "     DeliveryActiveEcount = " & blnDeliveryActiveEcount & vbNewLine)
                                End If
                                ' Same bit mapping as above, written to the suffixed flag set.
                                If intMeterTypeEcount = 2 Then
                                    If Mid(MeterStatusArr(MeterStatusByteCount), 3, 1) = "1" Then
                                        blnDeliveryActiveEcount1 = True
                                    Else
                                        blnDeliveryActiveEcount1 = False
                                    End If
                                    If Mid(MeterStatusArr(MeterStatusByteCount), 4, 1) = "1" Then
                                        blnProductFlowingEcount1 = True
                                    Else
                                        blnProductFlowingEcount1 = False
                                    End If
                                    If Mid(MeterStatusArr(MeterStatusByteCount), 5, 1) = "1" Then
                                        blnValvesOpenEcount1 = True
                                    Else
                                        blnValvesOpenEcount1 = False
                                    End If
                                    If Mid(MeterStatusArr(MeterStatusByteCount), 6, 1) = "1" Then
                                        blnPresetEcount1 = True
                                    Else
                                        blnPresetEcount1 = False
                                    End If
                                    If Mid(MeterStatusArr(MeterStatusByteCount), 7, 1) = "1" Then
                                        blnPrintKeyPressedEcount1 = True
                                    Else
                                        blnPrintKeyPressedEcount1 = False
                                    End If
                                    If Mid(MeterStatusArr(MeterStatusByteCount), 8, 1) = "1" Then
                                        blnTimeOutEcount1 = True
                                    Else
                                        blnTimeOutEcount1 = False
                                    End If
                                    If Mid(MeterStatusArr(MeterStatusByteCount), 2, 1) = "1" Then
                                        blnTicketPendingEcount1 = True
                                    Else
                                        blnTicketPendingEcount1 = False
                                    End If
                                    If Mid(MeterStatusArr(MeterStatusByteCount), 1, 1) = "1" Then
                                        blnHostModeStatusEcount1 = True
                                    Else
                                        blnHostModeStatusEcount1 = False
                                    End If
                                    WriteLog((DateTime.Now) & " J Result: " & MeterStatusArr(0) & " " & MeterStatusArr(1) & " " & MeterStatusArr(2) & " " & MeterStatusArr(3) & " " & MeterStatusArr(4) & " " & MeterStatusArr(5))
                                    CloseFile()
                                    WriteLog((DateTime.Now) & " J Result: " & vbNewLine & _
                                              "     HostModeStatusEcount = " & blnHostModeStatusEcount1 & vbNewLine & _
                                              "     TicketPendingEcount = " & blnTicketPendingEcount1 & vbNewLine & _
                                              "     TimeOutEcount = " & blnTimeOutEcount1 & vbNewLine & _
                                              "     PrintKeyPressedEcount = " & blnPrintKeyPressedEcount1 & vbNewLine & _
                                              "     PresetEcount = " & blnPresetEcount1 & vbNewLine & _
                                              "     ValvesOpenEcount = " & blnValvesOpenEcount1 & vbNewLine & _
                                              "     ProductFlowingEcount = " & blnProductFlowingEcount1 & vbNewLine & _
                                              "     DeliveryActiveEcount = " & blnDeliveryActiveEcount1 & vbNewLine)
                                End If
                                CloseFile()

                                ' The meter 1 rules always read the unsuffixed flags and the meter
                                ' 2 rules the suffixed ones, whatever intMeterTypeEcount was. When
                                ' both meters are active, both blocks can run in one pass unless
                                ' meter 1 returns first.
                                If clsMeterInterface.boolMeter1Active Then
                                    ' boolResetFlag1 stays set while a ticket is still pending,
                                    ' which keeps the ticket check further down from finishing the
                                    ' meter. It clears on the first status where the pending bit
                                    ' is off.
                                    If (clsMeterInterface.boolResetFlag1 And Not blnTicketPendingEcount) Then
                                        clsMeterInterface.boolResetFlag1 = False
                                    End If
                                    ' A delivery counts as started once the valves are seen open.
                                    ' This code never clears the flag, so it stays set for later
                                    ' polls.
                                    If (Not clsMeterInterface.boolECountMeter1DelStarted And blnValvesOpenEcount) Then
                                        clsMeterInterface.boolECountMeter1DelStarted = True
                                    End If
                                    ' With a preset, a delivery counts as complete when the
                                    ' product has stopped, the delivery is still active and the
                                    ' valves are closed. Reading is then cancelled, the reading is
                                    ' recorded and the method returns.
                                    If (clsMeterInterface.boolMeter1Preset) Then
                                        If (Not blnProductFlowingEcount And blnDeliveryActiveEcount And Not blnValvesOpenEcount) Then
                                            clsMeterInterface.boolCancelRead = True
                                            ' Recording rule, shared by every path below: the
                                            ' first reading fills row 0 when both its columns are
                                            ' empty, and a later reading appends a row only if it
                                            ' differs from the last row. For example, rows holding
                                            ' "12.5" with a new reading of "12.5" add nothing,
                                            ' while "13.0" goes into row 1 and the count becomes
                                            ' 2.
                                            If clsMeterInterface.intECountMeter1Row = 0 And (clsMeterInterface.arrECountMeterReading1(0, 1) = "" And clsMeterInterface.arrECountMeterReading1(0, 2) = "") Then
                                                ' The reading string is compared with 0.0 as a
                                                ' number, so zero readings such as ".0" or "0.0" are
                                                ' never stored.
                                                If (clsMeterInterface.strCurrentReading1 <> 0.0 And clsMeterInterface.strCurrentReading1 <> 0.0) Then
                                                    clsMeterInterface.arrECountMeterReading1(0, 1) = clsMeterInterface.strCurrentReading1
                                                    clsMeterInterface.arrECountMeterReading1(0, 2) = clsMeterInterface.strCurrentReading1
                                                    clsMeterInterface.intECountMeter1Row = clsMeterInterface.intECountMeter1Row + 1
                                                End If
                                            Else
                                                ' Row intECountMeter1Row - 1 is the last stored
                                                ' reading; both its columns are compared with the
                                                ' current reading.
                                                If clsMeterInterface.arrECountMeterReading1(clsMeterInterface.intECountMeter1Row - 1, 1) <> clsMeterInterface.strCurrentReading1 Or clsMeterInterface.arrECountMeterReading1(clsMeterInterface.intECountMeter1Row - 1, 2) <> clsMeterInterface.strCurrentReading1 Then
                                                    If (clsMeterInterface.strCurrentReading1 <> 0.0 And clsMeterInterface.strCurrentReading1 <> 0.0) Then
                                                        clsMeterInterface.arrECountMeterReading1(clsMeterInterface.intECountMeter1Row, 1) = clsMeterInterface.strCurrentReading1
                                                        clsMeterInterface.arrECountMeterReading1(clsMeterInterface.intECountMeter1Row, 2) = clsMeterInterface.strCurrentReading1
                                                        clsMeterInterface.intECountMeter1Row = clsMeterInterface.intECountMeter1Row + 1
                                                    End If
                                                End If
                                            End If
                                            ' Returning here skips bytes 1 to 6 entirely, so
                                            ' strCurrentReading, strMeterReading and the text
                                            ' boxes keep their values from before this reply.
                                            Exit Sub
                                        End If
                                    Else
                                        ' Without a preset, every poll after a started delivery
                                        ' that finds the valves closed records a new, differing
                                        ' reading. Unlike the preset path, it neither cancels
                                        ' reading nor returns, so decoding goes on.
                                        If clsMeterInterface.boolECountMeter1DelStarted Then
                                            If Not blnValvesOpenEcount Then
                                                ' Only this path first checks that the reading is
                                                ' present and not blank before comparing it with
                                                ' 0.0.
                                                If Not (clsMeterInterface.strCurrentReading1 Is Nothing) And Not clsMeterInterface.strCurrentReading1.Trim = "" Then
                                                    If (clsMeterInterface.strCurrentReading1 <> 0.0 And clsMeterInterface.strCurrentReading1 <> 0.0) Then
                                                        If clsMeterInterface.intECountMeter1Row = 0 And (clsMeterInterface.arrECountMeterReading1(0, 1) = "" And clsMeterInterface.arrECountMeterReading1(0, 2) = "") Then
                                                            If (clsMeterInterface.strCurrentReading1 <> 0.0 And clsMeterInterface.strCurrentReading1 <> 0.0) Then
                                                                clsMeterInterface.arrECountMeterReading1(0, 1) = clsMeterInterface.strCurrentReading1
                                                                clsMeterInterface.arrECountMeterReading1(0, 2) = clsMeterInterface.strCurrentReading1
                                                                clsMeterInterface.intECountMeter1Row = clsMeterInterface.intECountMeter1Row + 1
                                                            End If
                                                        Else
                                                            If clsMeterInterface.arrECountMeterReading1(clsMeterInterface.intECountMeter1Row - 1, 1) <> clsMeterInterface.strCurrentReading1 Or clsMeterInterface.arrECountMeterReading1(clsMeterInterface.intECountMeter1Row - 1, 2) <> clsMeterInterface.strCurrentReading1 Then
                                                                If (clsMeterInterface.strCurrentReading1 <> 0.0 And clsMeterInterface.strCurrentReading1 <> 0.0) Then
                                                                    clsMeterInterface.arrECountMeterReading1(clsMeterInterface.intECountMeter1Row, 1) = clsMeterInterface.strCurrentReading1
                                                                    clsMeterInterface.arrECountMeterReading1(clsMeterInterface.intECountMeter1Row, 2) = clsMeterInterface.strCurrentReading1
                                                                    clsMeterInterface.intECountMeter1Row = clsMeterInterface.intECountMeter1Row + 1
                                                                End If
                                                            End If
                                                        End If
                                                    End If

                                                End If
                                            End If
                                        End If
                                    End If
                                    ' A pending ticket, when not held back by the reset flag,
                                    ' finishes meter 1. It cancels reading, sets
                                    ' boolMeter1Finished, records the reading and returns.
                                    If Not clsMeterInterface.boolResetFlag1 Then
                                        If blnTicketPendingEcount Then
                                            clsMeterInterface.boolCancelRead = True
                                            clsMeterInterface.boolMeter1Finished = True
                                            If clsMeterInterface.intECountMeter1Row = 0 And (clsMeterInterface.arrECountMeterReading1(0, 1) = "" And clsMeterInterface.arrECountMeterReading1(0, 2) = "") Then
                                                If (clsMeterInterface.strCurrentReading1 <> 0.0 And clsMeterInterface.strCurrentReading1 <> 0.0) Then
                                                    clsMeterInterface.arrECountMeterReading1(0, 1) = clsMeterInterface.strCurrentReading1
                                                    clsMeterInterface.arrECountMeterReading1(0, 2) = clsMeterInterface.strCurrentReading1
                                                    clsMeterInterface.intECountMeter1Row = clsMeterInterface.intECountMeter1Row + 1
                                                End If
                                            Else
                                                If clsMeterInterface.arrECountMeterReading1(clsMeterInterface.intECountMeter1Row - 1, 1) <> clsMeterInterface.strCurrentReading1 Or clsMeterInterface.arrECountMeterReading1(clsMeterInterface.intECountMeter1Row - 1, 2) <> clsMeterInterface.strCurrentReading1 Then
                                                    If (clsMeterInterface.strCurrentReading1 <> 0.0 And clsMeterInterface.strCurrentReading1 <> 0.0) Then
                                                        clsMeterInterface.arrECountMeterReading1(clsMeterInterface.intECountMeter1Row, 1) = clsMeterInterface.strCurrentReading1
                                                        clsMeterInterface.arrECountMeterReading1(clsMeterInterface.intECountMeter1Row, 2) = clsMeterInterface.strCurrentReading1
                                                        clsMeterInterface.intECountMeter1Row = clsMeterInterface.intECountMeter1Row + 1
                                                    End If
                                                End If
                                            End If
                                            Exit Sub
                                        End If
                                    End If
                                End If
                                ' Meter 2 follows the same rules as meter 1, using the suffixed
                                ' flags, its own reset, delivery, preset and finished flags,
                                ' arrECountMeterReading2 and intECountMeter2Row.
                                If clsMeterInterface.boolMeter2Active Then
                                    If (clsMeterInterface.boolResetFlag2 And Not blnTicketPendingEcount1) Then
                                        clsMeterInterface.boolResetFlag2 = False
                                    End If
                                    If (Not clsMeterInterface.boolECountMeter2DelStarted And blnValvesOpenEcount1) Then
                                        clsMeterInterface.boolECountMeter2DelStarted = True
                                    End If
                                    If (clsMeterInterface.boolMeter2Preset) Then
                                        ' Preset completion for meter 2: product stopped, delivery
                                        ' still active and valves closed.
                                        If (Not blnProductFlowingEcount1 And (blnDeliveryActiveEcount1) And Not blnValvesOpenEcount1) Then
                                            clsMeterInterface.boolCancelRead = True
                                            If clsMeterInterface.intECountMeter2Row = 0 And (clsMeterInterface.arrECountMeterReading2(0, 1) = "" And clsMeterInterface.arrECountMeterReading2(0, 2) = "") Then
                                                If (clsMeterInterface.strCurrentReading2 <> 0.0 And clsMeterInterface.strCurrentReading2 <> 0.0) Then
                                                    clsMeterInterface.arrECountMeterReading2(0, 1) = clsMeterInterface.strCurrentReading2
                                                    clsMeterInterface.arrECountMeterReading2(0, 2) = clsMeterInterface.strCurrentReading2
                                                    clsMeterInterface.intECountMeter2Row = clsMeterInterface.intECountMeter2Row + 1
                                                End If
                                            Else
                                                If clsMeterInterface.arrECountMeterReading2(clsMeterInterface.intECountMeter2Row - 1, 1) <> clsMeterInterface.strCurrentReading2 Or clsMeterInterface.arrECountMeterReading2(clsMeterInterface.intECountMeter2Row - 1, 2) <> clsMeterInterface.strCurrentReading2 Then
                                                    If (clsMeterInterface.strCurrentReading2 <> 0.0 And clsMeterInterface.strCurrentReading2 <> 0.0) Then
                                                        clsMeterInterface.arrECountMeterReading2(clsMeterInterface.intECountMeter2Row, 1) = clsMeterInterface.strCurrentReading2
                                                        clsMeterInterface.arrECountMeterReading2(clsMeterInterface.intECountMeter2Row, 2) = clsMeterInterface.strCurrentReading2
                                                        clsMeterInterface.intECountMeter2Row = clsMeterInterface.intECountMeter2Row + 1
                                                    End If
                                                End If
                                            End If
                                            Exit Sub
                                        End If
                                    Else
                                        ' Without a preset, meter 2 records each differing reading
                                        ' once its delivery has started and its valves are closed.
                                        If clsMeterInterface.boolECountMeter2DelStarted Then
                                            If Not blnValvesOpenEcount1 Then
                                                If Not (clsMeterInterface.strCurrentReading2 Is Nothing) And Not clsMeterInterface.strCurrentReading2.Trim = "" Then
                                                    If (clsMeterInterface.strCurrentReading2 <> 0.0 And clsMeterInterface.strCurrentReading2 <> 0.0) Then
                                                        If clsMeterInterface.intECountMeter2Row = 0 And (clsMeterInterface.arrECountMeterReading2(0, 1) = "" And clsMeterInterface.arrECountMeterReading2(0, 2) = "") Then
                                                            If (clsMeterInterface.strCurrentReading2 <> 0.0 And clsMeterInterface.strCurrentReading2 <> 0.0) Then
                                                                clsMeterInterface.arrECountMeterReading2(0, 1) = clsMeterInterface.strCurrentReading2
                                                                clsMeterInterface.arrECountMeterReading2(0, 2) = clsMeterInterface.strCurrentReading2
                                                                clsMeterInterface.intECountMeter2Row = clsMeterInterface.intECountMeter2Row + 1
                                                            End If
                                                        Else
                                                            If clsMeterInterface.arrECountMeterReading2(clsMeterInterface.intECountMeter2Row - 1, 1) <> clsMeterInterface.strCurrentReading2 Or clsMeterInterface.arrECountMeterReading2(clsMeterInterface.intECountMeter2Row - 1, 2) <> clsMeterInterface.strCurrentReading2 Then
                                                                If (clsMeterInterface.strCurrentReading2 <> 0.0 And clsMeterInterface.strCurrentReading2 <> 0.0) Then
                                                                    clsMeterInterface.arrECountMeterReading2(clsMeterInterface.intECountMeter2Row, 1) = clsMeterInterface.strCurrentReading2
                                                                    clsMeterInterface.arrECountMeterReading2(clsMeterInterface.intECountMeter2Row, 2) = clsMeterInterface.strCurrentReading2
                                                                    clsMeterInterface.intECountMeter2Row = clsMeterInterface.intECountMeter2Row + 1
                                                                End If
                                                            End If
                                                        End If
                                                    End If

                                                End If
                                            End If
                                        End If
                                    End If
                                    ' A pending ticket finishes meter 2 unless boolResetFlag2
                                    ' still holds it back.
                                    If Not clsMeterInterface.boolResetFlag2 Then
                                        If blnTicketPendingEcount1 Then
                                            clsMeterInterface.boolCancelRead = True
                                            clsMeterInterface.boolMeter2Finished = True
                                            If clsMeterInterface.intECountMeter2Row = 0 And (clsMeterInterface.arrECountMeterReading2(0, 1) = "" And clsMeterInterface.arrECountMeterReading2(0, 2) = "") Then
                                                If (clsMeterInterface.strCurrentReading2 <> 0.0 And clsMeterInterface.strCurrentReading2 <> 0.0) Then
                                                    clsMeterInterface.arrECountMeterReading2(0, 1) = clsMeterInterface.strCurrentReading2
                                                    clsMeterInterface.arrECountMeterReading2(0, 2) = clsMeterInterface.strCurrentReading2
                                                    clsMeterInterface.intECountMeter2Row = clsMeterInterface.intECountMeter2Row + 1
                                                End If
                                            Else
                                                If clsMeterInterface.arrECountMeterReading2(clsMeterInterface.intECountMeter2Row - 1, 1) <> clsMeterInterface.strCurrentReading2 Or clsMeterInterface.arrECountMeterReading2(clsMeterInterface.intECountMeter2Row - 1, 2) <> clsMeterInterface.strCurrentReading2 Then
                                                    If (clsMeterInterface.strCurrentReading2 <> 0.0 And clsMeterInterface.strCurrentReading2 <> 0.0) Then
                                                        clsMeterInterface.arrECountMeterReading2(clsMeterInterface.intECountMeter2Row, 1) = clsMeterInterface.strCurrentReading2
                                                        clsMeterInterface.arrECountMeterReading2(clsMeterInterface.intECountMeter2Row, 2) = clsMeterInterface.strCurrentReading2
                                                        clsMeterInterface.intECountMeter2Row = clsMeterInterface.intECountMeter2Row + 1
                                                    End If
                                                End If
                                            End If
                                            Exit Sub
                                        End If
                                    End If
                                End If
                            End If
                            ' Bytes 1 to 3 each carry two digits, one per nibble. The high and low
                            ' four bits are each converted to a number and joined as text, so
                            ' "00010010" gives 1 and 2, which makes "12".
                            If MeterStatusByteCount = 1 Then
                                ite = Convert.ToInt32(Mid(MeterStatusArr(MeterStatusByteCount), 1, 4).PadLeft(8, "0"), 2)
                                ' Mid from position 5 takes the low nibble. PadLeft only adds
                                ' leading zeros, which leave the binary value unchanged.
                                strByte1Digits = ite.ToString() & Convert.ToInt32(Mid(MeterStatusArr(MeterStatusByteCount), 5).PadLeft(8, "0"), 2).ToString()
                                If strByte1Digits.Trim <> "" Then
                                    ' Passing through CInt drops a leading zero, so "05" becomes
                                    ' "5"; the padding below puts it back where a fixed width is
                                    ' needed.
                                    k = CInt(strByte1Digits)
                                    strByte1Digits = k.ToString()
                                End If
                            End If
                            If MeterStatusByteCount = 2 Then
                                k = Convert.ToInt32(Mid(MeterStatusArr(MeterStatusByteCount), 1, 4).PadLeft(8, "0"), 2)
                                strByte2Digits = k.ToString() & Convert.ToInt32(Mid(MeterStatusArr(MeterStatusByteCount), 5).PadLeft(8, "0"), 2).ToString()
                                If strByte2Digits.Trim <> "" Then
                                    k = CInt(strByte2Digits)
                                    strByte2Digits = k.ToString()
                                End If
                            End If
                            ' Byte 3 skips the CInt round trip, so a value such as "07" keeps its
                            ' leading zero.
                            If MeterStatusByteCount = 3 Then
                                k = Convert.ToInt32(Mid(MeterStatusArr(MeterStatusByteCount), 1, 4).PadLeft(8, "0"), 2)
                                strByte3Digits = k.ToString() & Convert.ToInt32(Mid(MeterStatusArr(MeterStatusByteCount), 5).PadLeft(8, "0"), 2).ToString()
                            End If
                            ' Only the high nibble of byte 4 is used, giving the single digit
                            ' after the decimal point. For example, "00100000" gives "2".
                            If MeterStatusByteCount = 4 Then
                                k = Convert.ToInt32(Mid(MeterStatusArr(MeterStatusByteCount), 1, 4).PadLeft(8, "0"), 2)
                                strByte4Digit = k.ToString()
                            End If

                            ' These normalisations run on every pass. Byte 3 always ends with at
                            ' least two digits, and a zero becomes "00", so the reading always has
                            ' digits before the point.
                            If strByte3Digits IsNot Nothing And strByte3Digits.Trim <> "" Then
                                If CInt(strByte3Digits) = 0 Then
                                    strByte3Digits = "00"
                                Else
                                    strByte3Digits = strByte3Digits.PadLeft(2, "0")
                                End If
                            End If
                            If strByte1Digits IsNot Nothing And strByte1Digits.Trim <> "" Then
                                If CInt(strByte1Digits) = 0 Then
                                    ' A zero in byte 1 or byte 2 becomes empty so it adds no
                                    ' leading digits, unless a non-empty byte 1 precedes byte 2.
                                    strByte1Digits = ""
                                Else
                                    strByte1Digits = strByte1Digits.PadLeft(2, "0")
                                End If
                            End If
                            ' As with byte 1, a zero byte 2 becomes empty and a nonzero one is
                            ' padded to two digits.
                            If strByte2Digits IsNot Nothing And strByte2Digits.Trim <> "" Then
                                If CInt(strByte2Digits) = 0 Then
                                    strByte2Digits = ""
                                Else
                                    strByte2Digits = strByte2Digits.PadLeft(2, "0")
                                End If
                            End If
                            ' Worked example: bytes 1 to 4 of 0x00, 0x12, 0x34, 0x50 give strByte1Digits
                            ' "", strByte2Digits "12", strByte3Digits "34" and strByte4Digit "5". This line builds
                            ' "34.5", byte 2 is prepended to give "1234.5", and the empty byte 1
                            ' adds nothing.
                            strReading = strByte3Digits.Trim & "." & strByte4Digit.Trim
                            ' When byte 1 is present, byte 2 must supply exactly two digits, even
                            ' "00", so byte 1's digits land in the right place. For example, bytes
                            ' 1 to 4 of 0x01, 0x00, 0x07, 0x20 give "07.2", then "0007.2", then
                            ' "10007.2".
                            If strByte1Digits.Trim <> "" Then
                                strReading = strByte2Digits.Trim.PadLeft(2, "0") & strReading
                            ElseIf strByte2Digits.Trim <> "" Then
                                ' Without byte 1, byte 2 goes in with no leading zero, so "05"
                                ' followed by "34.5" gives "534.5".
                                strReading = CStr(CInt(strByte2Digits)).Trim & strReading
                            End If
                            If strByte1Digits.Trim <> "" Then
                                strReading = CStr(CInt(strByte1Digits)).Trim & strReading
                            End If

                            If strReading IsNot Nothing And strReading.Trim <> "" Then
                                If IsNumeric(strReading) Then
                                    ' A reading whose value rounded by CInt is 303000 or more is
                                    ' replaced by "0.0". For example, "303000.0" becomes "0.0",
                                    ' while "302999.0" is kept.
                                    If CInt(strReading) >= 303000 Then
                                        strReading = "0.0"
                                    End If
                                End If
                            End If

                            ' Strips exactly one leading zero, so "07.2" becomes "7.2", the
                            ' all-zero "00.0" becomes "0.0", and a replaced "0.0" becomes ".0".
                            If Mid(strReading, 1, 1) = "0" Then
                                strReading = Mid(strReading, 2)
                            End If

                            ' The active meters' readings and text boxes are overwritten on every
                            ' pass of the byte loop. Partial readings built before bytes 1 to 4
                            ' are all decoded are stored briefly, and the value left after the
                            ' last pass is the full reading.
                            If clsMeterInterface.boolMeter1Active Then
                                clsMeterInterface.strCurrentReading1 = strReading
                            End If
                            If clsMeterInterface.boolMeter2Active Then
                                clsMeterInterface.strCurrentReading2 = strReading
                            End If

                            ' Strips one more leading zero from both stored readings, including an
                            ' inactive meter's, on every pass. A zero reading is therefore kept as
                            ' ".0", which the recording rule compares as 0 and skips.
                            If Mid(clsMeterInterface.strCurrentReading1.Trim, 1, 1) = "0" Then
                                clsMeterInterface.strCurrentReading1 = Mid(clsMeterInterface.strCurrentReading1.Trim, 2)
                            End If
                            If Mid(clsMeterInterface.strCurrentReading2.Trim, 1, 1) = "0" Then
                                clsMeterInterface.strCurrentReading2 = Mid(clsMeterInterface.strCurrentReading2.Trim, 2)
                            End If

                            ' strMeterReading1 gets the same single-zero strip but turns a bare
                            ' ".0" back into "0.0", so the text box shows "0.0" for a zero
                            ' reading.
                            If clsMeterInterface.boolMeter1Active Then
                                clsMeterInterface.strMeterReading1 = strReading
                                If Mid(clsMeterInterface.strMeterReading1.Trim, 1, 1) = "0" Then
                                    clsMeterInterface.strMeterReading1 = Mid(clsMeterInterface.strMeterReading1.Trim, 2)
                                End If
                                If clsMeterInterface.strMeterReading1 = ".0" Then
                                    clsMeterInterface.strMeterReading1 = "0.0"
                                End If
                                ' Meter 1 shows in txtGasolineSummary and meter 2 in
                                ' txtDistillateSummary. With both active, both boxes show the same
                                ' reading, since it comes from one reply.
                                Me.txtGasolineSummary.Text = clsMeterInterface.strMeterReading1
                            End If
                            If clsMeterInterface.boolMeter2Active Then
                                clsMeterInterface.strMeterReading2 = strReading
                                If Mid(clsMeterInterface.strMeterReading2.Trim, 1, 1) = "0" Then
                                    clsMeterInterface.strMeterReading2 = Mid(clsMeterInterface.strMeterReading2.Trim, 2)
                                End If
                                If clsMeterInterface.strMeterReading2 = ".0" Then
                                    clsMeterInterface.strMeterReading2 = "0.0"
                                End If
                                Me.txtDistillateSummary.Text = clsMeterInterface.strMeterReading2
                            End If
                        Next
                    End If
                    ' Any non-blank reply ends the wait after this single pass, whether or not it
                    ' was decoded.
                    Exit Do
                End If
                ' With no reply, each pass waits 100 ms and the loop gives up after 51 passes,
                ' about 5.1 seconds, leaving strReturnValue blank.
                If meterCycleCount > 50 Then
                    Exit Do
                End If
                ' DoEvents runs pending UI messages while this loop blocks. This keeps the form
                ' responsive and lets any code run from those messages set strReturnValue or the
                ' cancel flags that this loop waits on.
                Application.DoEvents()
                meterCycleCount = meterCycleCount + 1
                Thread.Sleep(100)
            Loop
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' The log entry holds the message, the stack trace and the line number from
            ' FindLineNumber, so the failing step can be traced after the message box is
            ' dismissed.
            WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

        End Try

    End Sub


#End Region

End Class
