Imports System.Data.SqlClient
Imports RenroRia
Imports System.Threading
Imports System.ComponentModel
Imports System.IO.Ports
Imports System.IO


Partial Public Class InvoiceMeter
    Inherits _Base


    ''' <summary>
    ''' Runs one sale against the ECount meters on the UI thread. It clears the previous delivery
    ''' data and opens the port. It puts each selected meter into host mode, with a preset when one
    ''' is given. It then loops until the operator aborts, or until a cancel-read request arrives
    ''' after every selected meter has finished. comPort is late bound, so Settings, RThreshold,
    ''' PortOpen and Output are resolved only at run time, and a wrong member name fails when the
    ''' line runs, not at compile time. Replies are taken through PollCommDevice(MSComm1), and every
    ''' acceptance check reads clsMeterInterface.strReturnValue after that call.
    ''' </summary>
    Public Sub ProcessECountMeters(ByVal comPort As Object)

        ' Row index shared by both clearing loops. Each loop runs it from 0 up to the last row of
        ' its own reading array.
        Dim idx As Integer

        ' Meter 1 host-mode command text. It is assigned and sent only on a non-zero preset path;
        ' the no-preset paths send a fixed literal instead.
        Dim strECountCommand1 As String

        ' Meter 2 counterpart of strECountCommand1, built and sent the same way but only on the
        ' meter 2 preset paths.
        Dim strECountCommand2 As String



        ' The delivery fields of both meters are cleared before anything is sent. A meter that is
        ' not read this sale then has empty fields instead of the previous sale's values.
        Try


            'Initialization of variables and arrays that is used for the ECount Meters


            clsMeterInterface.strStartTime1 = ""

            clsMeterInterface.strEndTime1 = ""

            clsMeterInterface.strProductCode1 = ""

            clsMeterInterface.strTruckNumber1 = ""
            clsMeterInterface.strDriverNumber1 = ""

            clsMeterInterface.strSaleNumber1 = ""

            clsMeterInterface.strNetVolume1 = ""

            clsMeterInterface.strGrossVolume1 = ""

            clsMeterInterface.strNetTotalizer1 = ""


            clsMeterInterface.strStartTime2 = ""

            clsMeterInterface.strEndTime2 = ""

            clsMeterInterface.strProductCode2 = ""

            clsMeterInterface.strTruckNumber2 = ""

            clsMeterInterface.strDriverNumber2 = ""

            clsMeterInterface.strSaleNumber2 = ""

            clsMeterInterface.strNetVolume2 = ""

            clsMeterInterface.strGrossVolume2 = ""

            clsMeterInterface.strNetTotalizer2 = ""


            ' The reading strings are blanked together with the delivery fields. Nothing later in
            ' this routine assigns them again.
            clsMeterInterface.strMeterReading1 = ""

            clsMeterInterface.strMeterReading2 = ""

            ' MSComm settings string: 9600 baud, no parity, 8 data bits, 1 stop bit.
            comPort.Settings = "9600,N,8,1"

            ' RThreshold = 1 makes the control raise its receive event for every character that
            ' arrives; 0 would turn that event off.
            comPort.RThreshold = 1

            ' MSComm raises an error when a port it already has open is opened again. So the port
            ' is opened only when closed, and an already open port is reused as it is.
            If comPort.PortOpen = False Then


                ' If the port cannot be opened, the exception goes to the outer Catch. No meter is
                ' then put into host mode and the form stays open.
                comPort.PortOpen = True

            End If


            ' Reset, delivery-started and preset flags are set for a new delivery. The preset
            ' flags are set to True again only when a non-zero preset is sent below.
            clsMeterInterface.boolResetFlag1 = True

            clsMeterInterface.boolResetFlag2 = True

            ' The DelStarted flags are only ever cleared in this routine. Nothing here sets them
            ' back to True.
            clsMeterInterface.boolECountMeter1DelStarted = False

            clsMeterInterface.boolECountMeter2DelStarted = False

            clsMeterInterface.boolMeter1Preset = False

            clsMeterInterface.boolMeter2Preset = False


            ' UBound(..., 1) is the last row index. Columns 0 to 2 of every row are cleared, so
            ' each array needs at least three columns or this line throws.
            For idx = 0 To UBound(clsMeterInterface.arrECountMeterReading1, 1)
                clsMeterInterface.arrECountMeterReading1(idx, 0) = ""
                clsMeterInterface.arrECountMeterReading1(idx, 1) = ""
                clsMeterInterface.arrECountMeterReading1(idx, 2) = ""
            Next idx

            For idx = 0 To UBound(clsMeterInterface.arrECountMeterReading2, 1)
                clsMeterInterface.arrECountMeterReading2(idx, 0) = ""
                clsMeterInterface.arrECountMeterReading2(idx, 1) = ""
                clsMeterInterface.arrECountMeterReading2(idx, 2) = ""
            Next idx


            ' The row counters go back to 0 with the cleared arrays. This routine never changes
            ' them afterwards, so any later value comes from code outside it.
            clsMeterInterface.intECountMeter1Row = 0

            clsMeterInterface.intECountMeter2Row = 0

            'Initialization completed


            If boolUseMeter1 = True And boolUseMeter2 = False Then

                ' Label6 and Label7 are hidden and disabled in every mode; only the summary box of
                ' each selected meter is shown. When ShowLCProgress is "N" after trimming, the
                ' nested block hides both boxes again, so that setting overrides the mode.
                Label6.Visible = False

                Label7.Visible = False

                ' In every mode meter 1 is paired with the gasoline summary box and meter 2 with
                ' the distillate box. With meter 1 alone, only the gasoline box is shown and
                ' enabled.
                txtGasolineSummary.Visible = True

                txtDistillateSummary.Visible = False

                Label6.Enabled = False

                Label7.Enabled = False

                txtGasolineSummary.Enabled = True

                txtDistillateSummary.Enabled = False

                If Trim(objConfiguration.ShowLCProgress) = "N" Then

                    ' The hiding block repeats the same eight assignments in all three modes. With
                    ' ShowLCProgress set to "N", the form therefore looks the same whichever
                    ' meters are selected.
                    Label6.Visible = False

                    Label7.Visible = False

                    txtGasolineSummary.Visible = False

                    txtDistillateSummary.Visible = False

                    Label6.Enabled = False

                    Label7.Enabled = False

                    txtGasolineSummary.Enabled = False

                    txtDistillateSummary.Enabled = False

                End If

                ' An unused meter is marked finished from the start, so the both-finished test at
                ' a cancel-read depends only on the selected meter. If it were left False, a
                ' cancel-read would never be acted on.
                clsMeterInterface.boolMeter1Finished = False

                clsMeterInterface.boolMeter2Finished = True

            ElseIf boolUseMeter1 = False And boolUseMeter2 = True Then

                Label6.Visible = False

                Label7.Visible = False

                txtGasolineSummary.Visible = False

                ' With meter 2 alone, only the distillate summary box is shown and enabled before
                ' the ShowLCProgress check.
                txtDistillateSummary.Visible = True

                Label6.Enabled = False

                Label7.Enabled = False

                txtGasolineSummary.Enabled = False

                txtDistillateSummary.Enabled = True

                If Trim(objConfiguration.ShowLCProgress) = "N" Then

                    Label6.Visible = False

                    Label7.Visible = False

                    txtGasolineSummary.Visible = False

                    txtDistillateSummary.Visible = False

                    Label6.Enabled = False

                    Label7.Enabled = False

                    txtGasolineSummary.Enabled = False

                    txtDistillateSummary.Enabled = False

                End If

                ' Meter 1 is unused in this mode, so it is marked finished for the same reason.
                clsMeterInterface.boolMeter1Finished = True

                clsMeterInterface.boolMeter2Finished = False

            ElseIf boolUseMeter1 = True And boolUseMeter2 = True Then

                Label6.Visible = False

                Label7.Visible = False

                ' With both meters selected, both summary boxes are shown and enabled first, and
                ' may then be hidden by the ShowLCProgress check below.
                txtGasolineSummary.Visible = True

                txtDistillateSummary.Visible = True

                Label6.Enabled = False

                Label7.Enabled = False

                txtGasolineSummary.Enabled = True

                txtDistillateSummary.Enabled = True

                If Trim(objConfiguration.ShowLCProgress) = "N" Then

                    Label6.Visible = False

                    Label7.Visible = False

                    txtGasolineSummary.Visible = False

                    txtDistillateSummary.Visible = False

                    Label6.Enabled = False

                    Label7.Enabled = False

                    txtGasolineSummary.Enabled = False

                    txtDistillateSummary.Enabled = False

                End If

                ' With both meters selected, both must report finished before a cancel-read is
                ' acted on.
                clsMeterInterface.boolMeter1Finished = False

                clsMeterInterface.boolMeter2Finished = False

            End If


            ' This routine only shows the meter pictures and never hides one, so a picture already
            ' visible on the form stays visible.
            If boolUseMeter1 = True Then

                ' Meter 1 uses the gasoline picture and its label.
                lblGasolinePicture.Visible = True

                picGasoline.Visible = True

            End If

            If boolUseMeter2 = True Then

                ' Meter 2 uses the distillate picture and its label. With both meters selected,
                ' both picture blocks run.
                lblDistillatePicture.Visible = True

                picDistillate.Visible = True

            End If

            If boolUseMeter1 = True And boolUseMeter2 = False Then


                ' Meter 1 alone. The three setup blocks are mutually exclusive by the use flags,
                ' so exactly one runs when at least one meter is selected. With neither selected,
                ' none runs and no meter is put into host mode. Worst case per meter is 1 s after
                ' the prefix, up to six one-second tries, then 1 s more: about 8 seconds.
                WriteLog(Now & ":Meter1 is ready to Communicate." & vbCrLf & Now & ":If preset is true, send the host command with the preset amount.")

                CloseFile()

                ' A preset that is Nothing skips the trim and the conversion and goes to the
                ' no-preset branch at the end of this block. Nothing, blank and zero therefore all
                ' lead to the same fixed host-mode command.
                If strECountMeter1Preset IsNot Nothing Then

                    ' A preset counts only when it is non-blank and CInt gives a non-zero value.
                    ' CInt rounds, so "0.4" is treated as no preset, and "12.5" tests as 12
                    ' (banker's rounding). Only this test uses the rounded value; the command
                    ' below is built from the string. Text that CInt cannot convert throws and
                    ' ends the routine through the outer Catch.
                    If strECountMeter1Preset.Trim() <> "" AndAlso CInt(strECountMeter1Preset.Trim()) <> 0 Then

                        ' The decimal point is removed only after the non-zero test, so the test
                        ' and the command see different numbers. "12.5" passes the test as 12,
                        ' becomes "125" here, and goes out as "E0100125101". The field itself is
                        ' changed, so it keeps the dot-free text after this call.
                        strECountMeter1Preset = strECountMeter1Preset.Replace(".", "")

                        strECountMeter1Preset.PadLeft(5, "0"c)

                        ' boolMeter1PresetReached is cleared and boolMeter1Preset set only on this
                        ' path. With no preset, Preset stays False from the initialisation above,
                        ' and PresetReached keeps whatever value it had.
                        clsMeterInterface.boolMeter1PresetReached = False

                        clsMeterInterface.boolMeter1Preset = True

                        ' Builds the eleven-character host-mode command: "E01", then the trimmed
                        ' preset left-padded with zeros to five characters, then "101". A preset
                        ' of "250" gives "E0100250101". PadLeft never shortens, so a preset longer
                        ' than five characters makes the command longer by the same amount.
                        strECountCommand1 = "E01" & strECountMeter1Preset.Trim.PadLeft(5, "0"c) & "101"

                        ' The prefix is sent once, before the retry loop. A retry resends only the
                        ' command, not the prefix.
                        Try

                            ' In this routine, Chr(31) & Chr(2) is sent ahead of every meter 1
                            ' command and Chr(31) & Chr(3) ahead of every meter 2 command. The
                            ' sleep that follows separates it from the command. If sending it
                            ' fails, only a message is shown and the command is still sent.
                            comPort.Output = Chr(31) & Chr(2)

                        Catch ex As Exception

                            ' MessageBox.Show is modal. The routine waits here until the operator
                            ' closes the box, and only then do the pause and the command follow.
                            MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                            WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex)) 'write to the log file

                            CloseFile()

                        End Try


                        Call Threading.Thread.Sleep(1000)

                        ' This retry loop pattern is used for every command in this routine. The
                        ' counter is a field, not a local. The loop runs while the counter is at
                        ' most 5, so starting from 0 a command is sent at most six times, with a
                        ' one-second wait before each reply check. If no accepted reply arrives,
                        ' the routine carries on with the next step. Apart from the log lines,
                        ' nothing marks the command as refused.
                        While intSendingCommand <= 5

                            ' A failed send is caught here and still counts as a try. The pause,
                            ' the poll and the reply check run as if the command had gone out, and
                            ' the counter still goes up.
                            Try


                                WriteLog(Now & ": " & "Setting preset, volume, product. Forcing host mode. " & strECountCommand1) 'write to the log file

                                CloseFile()

                                ' The built command is written exactly as it stands, with no line
                                ' ending added.
                                comPort.Output = strECountCommand1

                            Catch ex As Exception

                                ' This box is shown inside the retry loop. If every send fails,
                                ' the operator may have to close six of these boxes for one
                                ' command.
                                MessageBox.Show("Host Mode: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex)) 'write to the log file

                                CloseFile()

                            End Try

                            ' The reply is checked only after this one-second pause, so the pause
                            ' is all the time the meter gets to answer each try. Shortening it
                            ' gives the meter less time before PollCommDevice and the check run.
                            Call Threading.Thread.Sleep(1000)


                            ' DoEvents lets queued window messages run while this routine holds
                            ' the UI thread, so the form repaints and takes input during the
                            ' retries.
                            Application.DoEvents()

                            ' Commands go out through the comPort argument, but the reply is read
                            ' through the form's MSComm1 control.
                            PollCommDevice(MSComm1)


                            ' The reply is logged before it is tested, so a refused attempt still
                            ' leaves its raw text in the log.
                            WriteLog(Now & ": Meter1: E command Results " & Convert.ToString(clsMeterInterface.strReturnValue))

                            ' E is accepted on the first character of the trimmed reply alone. An
                            ' empty reply counts as not accepted, so the command is sent again.
                            If Not Convert.ToString(clsMeterInterface.strReturnValue).Trim.StartsWith("E", StringComparison.Ordinal) Then

                                WriteLog(Now & ": Meter1: E command did not accept. trying again to send the command")

                            Else

                                ' An accepted reply leaves the loop before the counter is
                                ' increased. At this point the counter equals the number of
                                ' refused tries, until the reset below.
                                Exit While

                            End If

                            ' Reached only after a refused reply. After the sixth refusal the
                            ' counter becomes 6 and the While test fails.
                            intSendingCommand = intSendingCommand + 1

                        End While

                        ' The counter must go back to 0 after every retry loop, because the next
                        ' loop starts from whatever value is left. Without this reset a later
                        ' command would get fewer attempts, or none at all.
                        intSendingCommand = 0


                        ' This extra second follows only the preset command. The no-preset
                        ' branches have no such pause, so their worst case is 1 + 6 = 7 seconds
                        ' instead of 8.
                        Call Threading.Thread.Sleep(1000)

                    Else

                        ' With a blank or zero preset, the meter is still put into host mode with
                        ' the fixed command "E0100000001". It has the same eleven-character
                        ' layout, with a zero preset and "001" in the last field instead of "101".
                        Try

                            ' Meter 1 prefix for the blank-or-zero preset case. As on the preset
                            ' path, a failed send does not stop the command that follows.
                            comPort.Output = Chr(31) & Chr(2)

                        Catch ex As Exception

                            MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                            WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex)) 'write to the log file

                        End Try

                        Call Threading.Thread.Sleep(1000)

                        While intSendingCommand <= 5

                            Try

                                ' The log text spells out the fixed command, so this line must
                                ' change together with the literal sent below it.
                                WriteLog(Now & ": " & "Setting preset, volume, product. Forcing host mode.E0100000001")

                                CloseFile()

                                ' The fixed no-preset command. Like the preset command, it is
                                ' accepted only when the reply starts with E.
                                comPort.Output = "E0100000001"

                            Catch ex As Exception

                                ' This caption differs from the preset path's "Host Mode", so the
                                ' message shows which branch failed.
                                MessageBox.Show("Line Feed: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

                            End Try

                            ' One second is all the meter gets before the poll on each try, the
                            ' same as on the preset path.
                            Call Threading.Thread.Sleep(1000)

                            Application.DoEvents()

                            PollCommDevice(MSComm1)

                            WriteLog(Now & ": Meter1: E command Results " & Convert.ToString(clsMeterInterface.strReturnValue))

                            ' Any reply whose trimmed text starts with a capital E ends the loop,
                            ' whatever follows it. "E" alone is enough, and a lower-case "e" is
                            ' refused because the comparison is ordinal.
                            If Not Convert.ToString(clsMeterInterface.strReturnValue).Trim.StartsWith("E", StringComparison.Ordinal) Then

                                WriteLog(Now & ": Meter1: E command did not accept. trying again to send the command")

                            Else

                                Exit While

                            End If

                            intSendingCommand = intSendingCommand + 1

                        End While

                        ' The reset ends meter 1 setup on this branch, with no extra pause after
                        ' it.
                        intSendingCommand = 0

                    End If

                Else

                    ' Same no-preset host-mode sequence for a preset string that is Nothing.
                    Try

                        ' Reached only when strECountMeter1Preset is Nothing. Trim is never called
                        ' on it, so this case does not throw.
                        comPort.Output = Chr(31) & Chr(2)

                    Catch ex As Exception

                        MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                        WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex)) 'write to the log file

                    End Try


                    ' One-second gap after the prefix, as in the other branches.
                    Call Threading.Thread.Sleep(1000)

                    While intSendingCommand <= 5

                        Try

                            WriteLog(Now & ": " & "Setting preset, volume, product. Forcing host mode.E0100000001")

                            CloseFile()

                            ' The same fixed command as the blank-or-zero case. The two branches
                            ' differ only in how they were reached.
                            comPort.Output = "E0100000001"

                        Catch ex As Exception

                            MessageBox.Show("Line Feed: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                            WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

                        End Try

                        Call Threading.Thread.Sleep(1000)

                        Application.DoEvents()

                        PollCommDevice(MSComm1)

                        WriteLog(Now & ": Meter1: E command Results " & Convert.ToString(clsMeterInterface.strReturnValue))

                        ' Same E acceptance test; a reply still empty after trimming is refused
                        ' and the command is sent again.
                        If Not Convert.ToString(clsMeterInterface.strReturnValue).Trim.StartsWith("E", StringComparison.Ordinal) Then

                            WriteLog(Now & ": Meter1: E command did not accept. trying again to send the command")

                        Else

                            Exit While

                        End If

                        intSendingCommand = intSendingCommand + 1

                    End While

                    ' The counter is back at 0 before the polling loop begins.
                    intSendingCommand = 0

                End If

            End If

            ' Meter 2 alone: the same steps as for meter 1, with the Chr(3) prefix and the meter 2
            ' preset, flags and command.
            If boolUseMeter1 = False And boolUseMeter2 = True Then


                ' This line is logged whether or not a preset follows.
                WriteLog(Now & ":Meter2 is ready to Communicate." & vbCrLf & Now & ":If preset is true, send the host command with the preset amount.")

                CloseFile()

                If strECountMeter2Preset IsNot Nothing Then

                    ' Meter 2 follows the same rule as meter 1. Blank, or a value that rounds to
                    ' zero, means no preset. Text that CInt cannot convert throws to the outer
                    ' Catch before anything is sent to meter 2.
                    If strECountMeter2Preset.Trim() <> "" AndAlso CInt(strECountMeter2Preset.Trim()) <> 0 Then

                        ' As for meter 1, the dot is removed only after the test, and the field
                        ' keeps the dot-free text. "7.25" tests as 7, becomes "725", and the
                        ' command is "E0100725101".
                        strECountMeter2Preset = strECountMeter2Preset.Replace(".", "")

                        strECountMeter2Preset.PadLeft(5, "0"c)

                        ' Cleared only on the preset path, like meter 1's flag. With no preset,
                        ' the previous value stays.
                        clsMeterInterface.boolMeter2PresetReached = False

                        clsMeterInterface.boolMeter2Preset = True

                        ' Same command layout for meter 2; a preset of "1200" gives "E0101200101".
                        strECountCommand2 = "E01" & strECountMeter2Preset.Trim.PadLeft(5, "0"c) & "101"

                        ' As for meter 1, a failed prefix is shown and logged, and the command
                        ' loop runs anyway.
                        Try

                            comPort.Output = Chr(31) & Chr(3)

                        Catch ex As Exception

                            MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                            WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex)) 'write to the log file

                            CloseFile()

                        End Try

                        Call Threading.Thread.Sleep(1000)

                        While intSendingCommand <= 5

                            Try

                                WriteLog(Now & ":" & "Setting preset, volume, product. Forcing host mode." & strECountCommand2)

                                CloseFile()

                                ' Sent once per try, so after six refusals meter 2 has received
                                ' this command six times.
                                comPort.Output = strECountCommand2

                            Catch ex As Exception

                                MessageBox.Show("Host Mode: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex)) 'write to the log file

                                CloseFile()

                            End Try

                            Call Threading.Thread.Sleep(1000)

                            Application.DoEvents()

                            ' Meter 2's reply is read through the same MSComm1 control as meter
                            ' 1's; only the prefix sent earlier tells the two meters apart.
                            PollCommDevice(MSComm1)


                            ' Logged under Meter2 before the acceptance test, so refused replies
                            ' appear in the log as well.
                            WriteLog(Now & ": Meter2: E command Results " & Convert.ToString(clsMeterInterface.strReturnValue))

                            ' Same first-character acceptance test as for meter 1, with an empty
                            ' reply counted as not accepted.
                            If Not Convert.ToString(clsMeterInterface.strReturnValue).Trim.StartsWith("E", StringComparison.Ordinal) Then

                                WriteLog(Now & ": Meter2: E command did not accept. trying again to send the command")

                            Else

                                Exit While

                            End If

                            intSendingCommand = intSendingCommand + 1

                        End While

                        ' The counter is reset before the trailing pause, so it is 0 before the
                        ' polling loop starts.
                        intSendingCommand = 0


                        ' Trailing second after the meter 2 preset command, matching the meter 1
                        ' preset path. The worst case is 1 + 6 + 1 = 8 seconds.
                        Call Threading.Thread.Sleep(1000)

                    Else

                        Try

                            ' Meter 2 prefix for the blank-or-zero preset case.
                            comPort.Output = Chr(31) & Chr(3)

                        Catch ex As Exception

                            MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                            WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex)) 'write to the log file

                            CloseFile()

                        End Try

                        Call Threading.Thread.Sleep(1000)


                        While intSendingCommand <= 5

                            Try

                                WriteLog(Now & ":" & "Setting preset, volume, product. Forcing host mode.E0100000001")

                                CloseFile()

                                ' The no-preset command for meter 2 is the same literal as for
                                ' meter 1. Only the prefix sent before it differs.
                                comPort.Output = "E0100000001"

                            Catch ex As Exception

                                MessageBox.Show("Line Feed: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

                                CloseFile()

                            End Try

                            Call Threading.Thread.Sleep(1000)

                            Application.DoEvents()

                            PollCommDevice(MSComm1)

                            WriteLog(Now & ": Meter2: E command Results " & Convert.ToString(clsMeterInterface.strReturnValue))

                            ' Same first-character test as before: any trimmed reply starting with
                            ' E ends the loop.
                            If Not Convert.ToString(clsMeterInterface.strReturnValue).Trim.StartsWith("E", StringComparison.Ordinal) Then

                                WriteLog(Now & ": Meter2: E command did not accept. trying again to send the command")

                            Else

                                Exit While

                            End If

                            intSendingCommand = intSendingCommand + 1

                        End While

                        ' No trailing pause on this branch, so meter 2 setup takes at most 7
                        ' seconds here.
                        intSendingCommand = 0

                    End If


                Else

                    Try

                        ' Reached when strECountMeter2Preset is Nothing. Here the log line comes
                        ' first, inside the same Try as the prefix.
                        WriteLog(Now & ":" & "Setting preset, volume, product. Forcing host mode.")

                        CloseFile()

                        comPort.Output = Chr(31) & Chr(3)

                    Catch ex As Exception

                        ' On this path a failed prefix is only shown, not written to the log.
                        MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                    End Try

                    Call Threading.Thread.Sleep(1000)

                    While intSendingCommand <= 5

                        Try

                            WriteLog(Now & ":" & "Setting preset, volume, product. Forcing host mode.E0100000001")

                            CloseFile()

                            ' The fixed no-preset command for meter 2.
                            comPort.Output = "E0100000001"

                        Catch ex As Exception

                            MessageBox.Show("Line Feed: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                            WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

                            CloseFile()

                        End Try

                        Call Threading.Thread.Sleep(1000)

                        Application.DoEvents()

                        PollCommDevice(MSComm1)

                        WriteLog(Now & ": Meter2: E command Results " & Convert.ToString(clsMeterInterface.strReturnValue))

                        If Not Convert.ToString(clsMeterInterface.strReturnValue).Trim.StartsWith("E", StringComparison.Ordinal) Then

                            WriteLog(Now & ": Meter2: E command did not accept. trying again to send the command")

                        Else

                            Exit While

                        End If

                        intSendingCommand = intSendingCommand + 1

                    End While

                    ' The counter is 0 again when the polling loop starts.
                    intSendingCommand = 0

                End If


            End If

            ' Both meters. Meter 1 is fully set up, including all its retries, before anything is
            ' sent to meter 2.
            If boolUseMeter1 = True And boolUseMeter2 = True Then


                ' The two preset checks below are made separately. One meter can receive a preset
                ' command while the other receives the fixed no-preset command.
                WriteLog(Now & ":Meter1 and Meter2 are ready to Communicate." & vbCrLf & Now & ":If preset is true, send the host command with the preset amount.")

                CloseFile()

                ' A meter 1 preset of Nothing leads to the fixed command, whatever meter 2's
                ' preset is.
                If strECountMeter1Preset IsNot Nothing Then

                    ' Same test as in the single-meter block. A preset that cannot be converted
                    ' throws to the outer Catch before either meter has received a host-mode
                    ' command.
                    If strECountMeter1Preset.Trim() <> "" AndAlso CInt(strECountMeter1Preset.Trim()) <> 0 Then

                        ' Unlike the single-meter block, no Replace runs on this path. A preset of
                        ' "12.5" passes the test as 12, is padded to "012.5", and gives the
                        ' command "E01012.5101".
                        clsMeterInterface.boolMeter1PresetReached = False

                        clsMeterInterface.boolMeter1Preset = True

                        ' Same command layout as in the single-meter block; the preset is trimmed
                        ' and padded only inside this expression.
                        strECountCommand1 = "E01" & strECountMeter1Preset.Trim.PadLeft(5, "0"c) & "101"

                        ' Meter 1's prefix opens the both-meters setup. Meter 2 is not addressed
                        ' until meter 1's loop and its trailing pause are over.
                        Try

                            comPort.Output = Chr(31) & Chr(2)

                        Catch ex As Exception

                            MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                            WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex)) 'write to the log file

                        End Try

                        Call Threading.Thread.Sleep(1000)


                        While intSendingCommand <= 5

                            Try

                                ' The logged text includes the built command, so the log shows
                                ' exactly what was sent on each try.
                                WriteLog(Now & ":" & "Meter1: Setting preset, volume, product. Forcing host mode." & strECountCommand1)

                                CloseFile()

                                ' Sent once per try, up to six times, before meter 2's setup
                                ' begins.
                                comPort.Output = strECountCommand1

                            Catch ex As Exception

                                MessageBox.Show("Host Mode: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex)) 'write to the log file

                                CloseFile()

                            End Try

                            Call Threading.Thread.Sleep(1000)

                            Application.DoEvents()

                            ' Reply for meter 1. Meter 2 has not yet received anything, so a reply
                            ' now answers meter 1's command.
                            PollCommDevice(MSComm1)

                            WriteLog(Now & ": Meter1: E command Results " & Convert.ToString(clsMeterInterface.strReturnValue))

                            If Not Convert.ToString(clsMeterInterface.strReturnValue).Trim.StartsWith("E", StringComparison.Ordinal) Then

                                WriteLog(Now & ": Meter1: E command did not accept. trying again to send the command")

                            Else

                                Exit While

                            End If

                            intSendingCommand = intSendingCommand + 1

                        End While

                        intSendingCommand = 0


                        ' Trailing second of meter 1's preset path. Meter 2 setup starts after it.
                        Call Threading.Thread.Sleep(1000)

                    Else

                        ' Blank or zero meter 1 preset with both meters selected.
                        Try

                            comPort.Output = Chr(31) & Chr(2)

                        Catch ex As Exception

                            MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                            WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex)) 'write to the log file

                            CloseFile()

                        End Try


                        Call Threading.Thread.Sleep(1000)


                        While intSendingCommand <= 5

                            Try

                                WriteLog(Now & ":" & "Meter1: Setting preset, volume, product. Forcing host mode.E0100000001")

                                CloseFile()

                                ' Fixed command for meter 1, sent after the Chr(2) prefix.
                                comPort.Output = "E0100000001"

                            Catch ex As Exception

                                MessageBox.Show("Line Feed: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

                                CloseFile()

                            End Try

                            Call Threading.Thread.Sleep(1000)

                            Application.DoEvents()

                            PollCommDevice(MSComm1)

                            WriteLog(Now & ": Meter1: E command Results " & Convert.ToString(clsMeterInterface.strReturnValue))

                            If Not Convert.ToString(clsMeterInterface.strReturnValue).Trim.StartsWith("E", StringComparison.Ordinal) Then

                                WriteLog(Now & ": Meter1: E command did not accept. trying again to send the command")

                            Else

                                Exit While

                            End If

                            intSendingCommand = intSendingCommand + 1

                        End While

                        ' Meter 1 is done on this branch; meter 2's loop starts with the counter
                        ' at 0.
                        intSendingCommand = 0

                    End If

                Else

                    ' Meter 1 preset is Nothing with both meters selected.
                    Try

                        comPort.Output = Chr(31) & Chr(2)

                    Catch ex As Exception

                        MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                        WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex)) 'write to the log file

                        CloseFile()

                    End Try


                    Call Threading.Thread.Sleep(1000)


                    While intSendingCommand <= 5

                        Try

                            WriteLog(Now & ":" & "Meter1: Setting preset, volume, product. Forcing host mode.E0100000001")

                            CloseFile()

                            ' The same fixed command as the blank-or-zero branch.
                            comPort.Output = "E0100000001"

                        Catch ex As Exception

                            MessageBox.Show("Line Feed: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                            WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

                            CloseFile()

                        End Try

                        Call Threading.Thread.Sleep(1000)

                        Application.DoEvents()

                        PollCommDevice(MSComm1)

                        WriteLog(Now & ": Meter1: E command Results " & Convert.ToString(clsMeterInterface.strReturnValue))

                        If Not Convert.ToString(clsMeterInterface.strReturnValue).Trim.StartsWith("E", StringComparison.Ordinal) Then

                            WriteLog(Now & ": Meter1: E command did not accept. trying again to send the command")

                        Else

                            Exit While

                        End If

                        intSendingCommand = intSendingCommand + 1

                    End While

                    ' Meter 1 setup is complete, and meter 2's loop starts with the counter at 0.
                    intSendingCommand = 0

                End If


                ' Meter 2 setup starts only after meter 1's retry loop has ended and the counter
                ' has been reset to 0.
                If strECountMeter2Preset IsNot Nothing Then

                    ' Meter 2 preset test. If CInt throws here, meter 1 is already in host mode
                    ' when the outer Catch runs, and nothing is sent to meter 2.
                    If strECountMeter2Preset.Trim() <> "" AndAlso CInt(strECountMeter2Preset.Trim()) <> 0 Then

                        clsMeterInterface.boolMeter2PresetReached = False

                        ' As for meter 1 on this path, no decimal point is removed. "0.6" rounds
                        ' to 1 and passes the test, is padded to "000.6", and gives "E01000.6101".
                        clsMeterInterface.boolMeter2Preset = True

                        ' Meter 2 command, built the same way as meter 1's.
                        strECountCommand2 = "E01" & strECountMeter2Preset.Trim.PadLeft(5, "0"c) & "101"

                        Try

                            ' Meter 2's prefix, sent only after meter 1's setup has finished.
                            comPort.Output = Chr(31) & Chr(3)

                        Catch ex As Exception

                            MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                            WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex)) 'write to the log file

                            CloseFile()

                        End Try

                        Call Threading.Thread.Sleep(1000)

                        While intSendingCommand <= 5

                            Try

                                WriteLog(Now & ":" & "Meter2: Setting preset, volume, product. Forcing host mode." & strECountCommand2) 'write to the log file

                                CloseFile()

                                ' Sent once per try. A refused reply leads to another try after
                                ' one second.
                                comPort.Output = strECountCommand2

                            Catch ex As Exception

                                MessageBox.Show("Host Mode: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex)) 'write to the log file

                            End Try

                            Call Threading.Thread.Sleep(1000)


                            Application.DoEvents()

                            PollCommDevice(MSComm1)


                            WriteLog(Now & ": Meter2: E command Results " & Convert.ToString(clsMeterInterface.strReturnValue))

                            If Not Convert.ToString(clsMeterInterface.strReturnValue).Trim.StartsWith("E", StringComparison.Ordinal) Then

                                WriteLog(Now & ": Meter2: E command did not accept. trying again to send the command")

                            Else

                                Exit While

                            End If

                            intSendingCommand = intSendingCommand + 1

                        End While

                        intSendingCommand = 0

                        ' Last pause of the meter 2 preset path. The worst case for the whole
                        ' both-meters setup with two presets is 8 + 8 = 16 seconds.
                        Call Threading.Thread.Sleep(1000)

                    Else

                        ' Blank or zero meter 2 preset with both meters selected.
                        Try

                            comPort.Output = Chr(31) & Chr(3)

                        Catch ex As Exception

                            MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                            WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex)) 'write to the log file

                        End Try

                        Call Threading.Thread.Sleep(1000)


                        While intSendingCommand <= 5

                            Try

                                WriteLog(Now & ":Meter2: " & "Setting preset, volume, product. Forcing host mode.E0100000001")

                                CloseFile()

                                ' Fixed command for meter 2.
                                comPort.Output = "E0100000001"

                            Catch ex As Exception

                                MessageBox.Show("Line Feed: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

                                CloseFile()

                            End Try

                            Call Threading.Thread.Sleep(1000)

                            Application.DoEvents()

                            PollCommDevice(MSComm1)

                            WriteLog(Now & ": Meter2: E command Results " & Convert.ToString(clsMeterInterface.strReturnValue))

                            If Not Convert.ToString(clsMeterInterface.strReturnValue).Trim.StartsWith("E", StringComparison.Ordinal) Then

                                WriteLog(Now & ": Meter2: E command did not accept. trying again to send the command")

                            Else

                                Exit While

                            End If

                            intSendingCommand = intSendingCommand + 1

                        End While

                        intSendingCommand = 0

                    End If

                Else

                    ' Meter 2 preset is Nothing with both meters selected.
                    Try

                        comPort.Output = Chr(31) & Chr(3)

                    Catch ex As Exception

                        MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                        WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex)) 'write to the log file

                        CloseFile()

                    End Try

                    Call Threading.Thread.Sleep(1000)

                    While intSendingCommand <= 5

                        Try

                            WriteLog(Now & ":Meter2: " & "Setting preset, volume, product. Forcing host mode.E0100000001")

                            CloseFile()

                            ' The same fixed command as the blank-or-zero branch for meter 2.
                            comPort.Output = "E0100000001"

                        Catch ex As Exception

                            MessageBox.Show("Line Feed: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                            WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

                            CloseFile()

                        End Try

                        Call Threading.Thread.Sleep(1000)

                        Application.DoEvents()

                        PollCommDevice(MSComm1)


                        WriteLog(Now & ": Meter2: E command Results " & Convert.ToString(clsMeterInterface.strReturnValue))

                        If Not Convert.ToString(clsMeterInterface.strReturnValue).Trim.StartsWith("E", StringComparison.Ordinal) Then

                            WriteLog(Now & ": Meter2: E command did not accept. trying again to send the command")

                        Else

                            Exit While

                        End If

                        intSendingCommand = intSendingCommand + 1

                    End While

                    ' Setup is over, and the polling loop starts with the counter at 0.
                    intSendingCommand = 0

                End If

            End If


            ' Each pass checks, in this order: the abort flag, a pending cancel-read, queued UI
            ' events and the ESC interrupt. It then sends one status request, J, to each selected
            ' meter that has not finished. The loop ends only through Exit Sub on abort or ESC,
            ' through Exit While once a cancel-read finds every selected meter finished, or
            ' through an exception.
            While 1 = 1

                ' Abort sends K and then N to each selected meter, each command with its own
                ' prefix, pause and retry loop. The reply must equal the command letter followed
                ' by ChrW(124) after trimming. This is an exact match, stricter than the
                ' first-character test used for E and T.
                If boolAbortPressed = True Then

                    'meter 1 is used.

                    If boolUseMeter1 = True And boolUseMeter2 = False Then

                        ' Abort with meter 1 alone. K goes first. N follows once K's loop ends,
                        ' whether K was accepted or not.
                        Try

                            comPort.Output = Chr(31) & Chr(2)

                        Catch ex As Exception

                            MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                            WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex)) 'write to the log file

                            CloseFile()

                        End Try

                        ' Each command gets one second after its prefix and one second per try.
                        ' The K and N pair for one meter can take up to 2 × (1 + 6) = 14 seconds.
                        Call Threading.Thread.Sleep(1000)


                        While intSendingCommand <= 5

                            Try

                                WriteLog(Now & ":Meter1: " & "sending the K command. It will close the valves")

                                CloseFile()

                                ' K is sent as a single character with no line ending.
                                comPort.Output = "K"

                            Catch ex As Exception

                                MessageBox.Show("Line Feed: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

                                CloseFile()

                            End Try

                            Call Threading.Thread.Sleep(1000)

                            Application.DoEvents()

                            PollCommDevice(MSComm1)

                            ' Logged before the exact-match test, so the log shows any extra
                            ' characters that made a reply fail.
                            WriteLog(Now & ": Meter1: K command Results " & Convert.ToString(clsMeterInterface.strReturnValue))

                            ' Because the comparison is exact, any extra character left after
                            ' trimming counts as a refusal and K is sent again.
                            If Convert.ToString(clsMeterInterface.strReturnValue).Trim <> "K" & ChrW(124) Then

                                WriteLog(Now & ": Meter1: K command did not accept. trying again to send the command")

                            Else

                                Exit While

                            End If

                            ' After six refusals the routine moves on to N. Apart from the log,
                            ' nothing marks K as refused.
                            intSendingCommand = intSendingCommand + 1

                        End While

                        intSendingCommand = 0

                        Try

                            ' The prefix is sent again before N; each command in this routine goes
                            ' out after its own prefix.
                            comPort.Output = Chr(31) & Chr(2)

                        Catch ex As Exception

                            MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                            WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex)) 'write to the log file

                            CloseFile()

                        End Try

                        Call Threading.Thread.Sleep(1000)

                        While intSendingCommand <= 5

                            Try

                                WriteLog(Now & ":" & "Meter1: " & "sending the N command.It ends Host Mode Delivery")

                                CloseFile()

                                ' N is sent only after K's loop is over.
                                comPort.Output = "N"

                            Catch ex As Exception

                                MessageBox.Show("Line Feed: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

                                CloseFile()

                            End Try

                            Call Threading.Thread.Sleep(1000)

                            Application.DoEvents()

                            PollCommDevice(MSComm1)

                            WriteLog(Now & ": Meter1: N command Results " & Convert.ToString(clsMeterInterface.strReturnValue))


                            ' N is accepted only on an exact match with "N" followed by ChrW(124).
                            If Convert.ToString(clsMeterInterface.strReturnValue).Trim <> "N" & ChrW(124) Then

                                WriteLog(Now & ": Meter1: N command did not accept. trying again to send the command")

                            Else

                                Exit While

                            End If

                            intSendingCommand = intSendingCommand + 1

                        End While

                        ' Reset so that the abort cleanup below starts with the counter at 0.
                        intSendingCommand = 0

                    End If


                    ' Meter 2 alone: K then N with the Chr(3) prefix, with the same exact-match
                    ' test.
                    If boolUseMeter1 = False And boolUseMeter2 = True Then

                        Try

                            ' Abort with meter 2 alone: K and N both go out after the Chr(3)
                            ' prefix.
                            comPort.Output = Chr(31) & Chr(3)

                        Catch ex As Exception

                            MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                            WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex)) 'write to the log file

                            CloseFile()

                        End Try

                        Call Threading.Thread.Sleep(1000)


                        While intSendingCommand <= 5

                            Try

                                WriteLog(Now & ":Meter2: " & "sending the K command. It will close the valves")

                                CloseFile()

                                ' K for meter 2.
                                comPort.Output = "K"

                            Catch ex As Exception

                                MessageBox.Show("Line Feed: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

                                CloseFile()

                            End Try

                            Call Threading.Thread.Sleep(1000)

                            Application.DoEvents()

                            PollCommDevice(MSComm1)

                            WriteLog(Now & ": Meter2: K command Results " & Convert.ToString(clsMeterInterface.strReturnValue))

                            ' Exact match with "K" followed by ChrW(124), as for meter 1.
                            If Convert.ToString(clsMeterInterface.strReturnValue).Trim <> "K" & ChrW(124) Then

                                WriteLog(Now & ": Meter2: K command did not accept. trying again to send the command")

                            Else

                                Exit While

                            End If

                            intSendingCommand = intSendingCommand + 1

                        End While

                        ' Reset between K and N for meter 2.
                        intSendingCommand = 0

                        Try

                            comPort.Output = Chr(31) & Chr(3)

                        Catch ex As Exception

                            MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                            WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex)) 'write to the log file

                            CloseFile()

                        End Try

                        Call Threading.Thread.Sleep(1000)

                        While intSendingCommand <= 5

                            Try

                                WriteLog(Now & ":Meter2: " & "sending the N command.It ends Host Mode Delivery")

                                CloseFile()

                                ' N for meter 2.
                                comPort.Output = "N"

                            Catch ex As Exception

                                MessageBox.Show("Line Feed: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

                                CloseFile()

                            End Try

                            Call Threading.Thread.Sleep(1000)

                            Application.DoEvents()

                            PollCommDevice(MSComm1)

                            WriteLog(Now & ": Meter2: N command Results " & Convert.ToString(clsMeterInterface.strReturnValue))

                            If Convert.ToString(clsMeterInterface.strReturnValue).Trim <> "N" & ChrW(124) Then

                                WriteLog(Now & ": Meter2: N command did not accept. trying again to send the command")

                            Else

                                Exit While

                            End If

                            intSendingCommand = intSendingCommand + 1

                        End While

                        ' Meter 2's abort sequence is complete; the shared cleanup follows.
                        intSendingCommand = 0

                    End If

                    ' Both meters. Meter 1 gets K and N before anything is sent to meter 2, so
                    ' meter 2 waits through all of meter 1's pauses. That is up to 2 × (1 s + 6
                    ' tries × 1 s) = 14 seconds before meter 2 receives K.
                    If boolUseMeter1 = True And boolUseMeter2 = True Then

                        Try

                            ' Abort with both meters. The order is meter 1 K, meter 1 N, meter 2
                            ' K, meter 2 N, each with its own prefix. All four loops can take up
                            ' to 4 × 7 = 28 seconds.
                            comPort.Output = Chr(31) & Chr(2)

                        Catch ex As Exception

                            MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                            WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex)) 'write to the log file

                            CloseFile()

                        End Try

                        Call Threading.Thread.Sleep(1000)


                        While intSendingCommand <= 5

                            Try

                                WriteLog(Now & ":Meter1: " & "sending the K command. It will close the valves")

                                CloseFile()

                                ' K for meter 1, the first of the four abort commands.
                                comPort.Output = "K"

                            Catch ex As Exception

                                MessageBox.Show("Line Feed: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

                                CloseFile()

                            End Try


                            Call Threading.Thread.Sleep(1000)

                            Application.DoEvents()

                            PollCommDevice(MSComm1)

                            WriteLog(Now & ": Meter1: K command Results " & Convert.ToString(clsMeterInterface.strReturnValue))

                            If Convert.ToString(clsMeterInterface.strReturnValue).Trim <> "K" & ChrW(124) Then

                                WriteLog(Now & ": Meter1: K command did not accept. trying again to send the command")

                            Else

                                Exit While

                            End If

                            intSendingCommand = intSendingCommand + 1

                        End While

                        intSendingCommand = 0

                        Try

                            comPort.Output = Chr(31) & Chr(2)

                        Catch ex As Exception

                            MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                            WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex)) 'write to the log file

                            CloseFile()

                        End Try

                        Call Threading.Thread.Sleep(1000)

                        While intSendingCommand <= 5

                            Try

                                WriteLog(Now & ":Meter1: " & "sending the N command.It ends Host Mode Delivery")

                                CloseFile()

                                ' N for meter 1. Meter 2 still has not received K.
                                comPort.Output = "N"

                            Catch ex As Exception

                                MessageBox.Show("Line Feed: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

                                CloseFile()

                            End Try

                            Call Threading.Thread.Sleep(1000)

                            Application.DoEvents()

                            PollCommDevice(MSComm1)

                            WriteLog(Now & ": Meter1: N command Results " & Convert.ToString(clsMeterInterface.strReturnValue))

                            If Convert.ToString(clsMeterInterface.strReturnValue).Trim <> "N" & ChrW(124) Then

                                WriteLog(Now & ": Meter1: N command did not accept. trying again to send the command")

                            Else

                                Exit While

                            End If

                            intSendingCommand = intSendingCommand + 1

                        End While

                        intSendingCommand = 0

                        Try

                            ' Meter 2 is addressed only now, after both of meter 1's loops have
                            ' ended.
                            comPort.Output = Chr(31) & Chr(3)

                        Catch ex As Exception

                            MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                            WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex)) 'write to the log file

                            CloseFile()

                        End Try

                        Call Threading.Thread.Sleep(1000)

                        While intSendingCommand <= 5

                            Try

                                WriteLog(Now & ":Meter2: " & "sending the K command. It will close the valves")

                                CloseFile()

                                ' K for meter 2.
                                comPort.Output = "K"

                            Catch ex As Exception

                                MessageBox.Show("Line Feed: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

                                CloseFile()

                            End Try


                            Call Threading.Thread.Sleep(1000)

                            Application.DoEvents()

                            PollCommDevice(MSComm1)

                            WriteLog(Now & ": Meter2: K command Results " & Convert.ToString(clsMeterInterface.strReturnValue))

                            If Convert.ToString(clsMeterInterface.strReturnValue).Trim <> "K" & ChrW(124) Then

                                WriteLog(Now & ": Meter2: K command did not accept. trying again to send the command")

                            Else

                                Exit While

                            End If

                            intSendingCommand = intSendingCommand + 1

                        End While

                        intSendingCommand = 0

                        Try

                            comPort.Output = Chr(31) & Chr(3)

                        Catch ex As Exception

                            MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                            WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex)) 'write to the log file

                            CloseFile()

                        End Try

                        Call Threading.Thread.Sleep(1000)

                        While intSendingCommand <= 5

                            Try

                                WriteLog(Now & ":Meter2: " & "sending the N command.It ends Host Mode Delivery")

                                CloseFile()

                                ' N for meter 2, the last of the four abort commands.
                                comPort.Output = "N"

                            Catch ex As Exception

                                MessageBox.Show("Line Feed: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

                                CloseFile()

                            End Try


                            Call Threading.Thread.Sleep(1000)

                            Application.DoEvents()

                            PollCommDevice(MSComm1)

                            WriteLog(Now & ": Meter2: N command Results " & Convert.ToString(clsMeterInterface.strReturnValue))

                            If Convert.ToString(clsMeterInterface.strReturnValue).Trim <> "N" & ChrW(124) Then

                                WriteLog(Now & ": Meter2: N command did not accept. trying again to send the command")

                            Else

                                Exit While

                            End If

                            intSendingCommand = intSendingCommand + 1

                        End While

                        ' All four abort loops are done; the shutdown steps follow.
                        intSendingCommand = 0

                    End If


                    ' Abort ends the sale here. The port is closed, MeterValues and MeterBlock are
                    ' dropped, the last-used data is written and the form closes. No T or X0 is
                    ' sent on this path, so no delivery record is read and ProcessECountAmounts is
                    ' not called. Exit Sub leaves before the cleanup after the loop, so
                    ' boolStatusRequest, boolCancelRead and strReturnValue keep their current
                    ' values.
                    comPort.PortOpen = False

                    ' MeterValues and MeterBlock are set to Nothing only on the abort and ESC
                    ' paths. The normal exit after the loop leaves them as they are.
                    clsMeterInterface.MeterValues = Nothing

                    clsMeterInterface.MeterBlock = Nothing

                    ' WriteLastUsed runs before the form is closed, on both the abort and ESC
                    ' paths.
                    WriteLastUsed()

                    ' The form is told to close while this routine is still running. Exit Sub
                    ' follows at once, so no further meter commands are sent.
                    Me.Close()

                    Exit Sub


                End If

                ' A cancel-read request is acted on only when every selected meter is marked
                ' finished. Otherwise the flag is cleared at once and polling goes on, so a
                ' request that arrives early is dropped, not deferred. It has to be raised again
                ' after the meters finish.
                If clsMeterInterface.boolCancelRead = True Then


                    ' For each selected meter, the delivery record is read with T first, and the
                    ' ticket is finalised with X0 afterwards.
                    If clsMeterInterface.boolMeter1Finished = True And clsMeterInterface.boolMeter2Finished = True Then

                        ' Cancel-read with meter 1 alone: T and then X0, both for meter 1.
                        If boolUseMeter1 = True And boolUseMeter2 = False Then

                            Try

                                ' The Chr(2) prefix addresses meter 1 before T.
                                comPort.Output = Chr(31) & Chr(2)

                            Catch ex As Exception

                                ' On this path a failed prefix is shown but not logged, and the T
                                ' loop still runs.
                                MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                            End Try

                            Call Threading.Thread.Sleep(1000)


                            While intSendingCommand <= 5

                                Try

                                    WriteLog(Now & ": Meter1: sending the T command.The data returned by the T command will persist between power cycles and is available until the next delivery.")

                                    CloseFile()

                                    ' T requests the delivery record that is parsed after the
                                    ' loop.
                                    comPort.Output = "T"

                                Catch ex As Exception

                                    MessageBox.Show("Issue Print: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                    ' This handler logs only the message, without the stack trace
                                    ' the other handlers include.
                                    WriteLog(Now & ":" & ex.Message)

                                    CloseFile()

                                End Try

                                Call Threading.Thread.Sleep(1000)

                                Application.DoEvents()

                                PollCommDevice(MSComm1)

                                ' The raw reply is logged on every try, accepted or not.
                                WriteLog(Now & ": " & Convert.ToString(clsMeterInterface.strReturnValue))

                                CloseFile()

                                ' T is accepted on the first character only, like E. The reply is
                                ' parsed below only when it was accepted; otherwise the fields
                                ' stay empty.
                                If Not Convert.ToString(clsMeterInterface.strReturnValue).Trim.StartsWith("T", StringComparison.Ordinal) Then

                                    WriteLog(Now & ": Meter1: T command did not accept. trying again to send the command")

                                Else

                                    ' On acceptance, strReturnValue still holds the T reply, and
                                    ' the parsing step below reads it.
                                    Exit While

                                End If

                                intSendingCommand = intSendingCommand + 1

                            End While

                            ' After the reset, strReturnValue holds the last reply of the loop,
                            ' and the test below decides whether it is parsed.
                            intSendingCommand = 0


                            ' Fixed-position layout of the T reply, counted from 1 as Mid does.
                            ' Start time is read from position 2 for 12 characters and end time
                            ' from 13 for 12. Then come product code 25-28, truck 29-34, driver
                            ' 35-40, sale number 41-50, net volume 51-60, gross volume 61-70 and
                            ' net totalizer 71-80. The reply needs at least 80 characters for
                            ' every field to be filled. Mid does not throw on a short reply;
                            ' fields past its end come back shorter or empty.
                            If Convert.ToString(clsMeterInterface.strReturnValue).Trim.StartsWith("T", StringComparison.Ordinal) Then
                            ' Mid reads the raw strReturnValue, not the trimmed text used by the
                            ' test. Positions are counted from the raw reply's first character,
                            ' including any leading whitespace.
                            clsMeterInterface.strStartTime1 = Mid(clsMeterInterface.strReturnValue, 2, 12)

                            clsMeterInterface.strEndTime1 = Mid(clsMeterInterface.strReturnValue, 13, 12)

                            ' Product code, four characters. A reply of exactly 28 characters
                            ' fills it and leaves every later field empty.
                            clsMeterInterface.strProductCode1 = Mid(clsMeterInterface.strReturnValue, 25, 4)

                            ' Truck number, six characters from position 29.
                            clsMeterInterface.strTruckNumber1 = Mid(clsMeterInterface.strReturnValue, 29, 6)

                            clsMeterInterface.strDriverNumber1 = Mid(clsMeterInterface.strReturnValue, 35, 6)

                            ' Sale number, ten characters from position 41.
                            clsMeterInterface.strSaleNumber1 = Mid(clsMeterInterface.strReturnValue, 41, 10)

                            ' Net volume is kept as text. No conversion happens in this routine,
                            ' so a non-numeric slice is stored unchanged.
                            clsMeterInterface.strNetVolume1 = Mid(clsMeterInterface.strReturnValue, 51, 10)

                            clsMeterInterface.strGrossVolume1 = Mid(clsMeterInterface.strReturnValue, 61, 10)

                            ' Net totalizer, the last ten characters of an 80-character record.
                            clsMeterInterface.strNetTotalizer1 = Mid(clsMeterInterface.strReturnValue, 71, 10)

                            End If

                            ' Logged whether or not the record was parsed. After a refused T, the
                            ' fields are the empty strings set at the start of this routine.
                            WriteLog(Now & "Meter1 Data" & Space(5) & "Start Time: " & clsMeterInterface.strStartTime1 & Space(5) & "End Time:" & clsMeterInterface.strEndTime1 _
                            & Space(5) & "Truck No: " & clsMeterInterface.strTruckNumber1 & Space(5) & "Driver No:" & clsMeterInterface.strDriverNumber1)

                            CloseFile()

                            ' The start reading is the fixed text 0.0. The end reading logged is
                            ' the gross volume slice.
                            WriteLog("Meter Start Reading: 0.0" & Space(5) & "Meter End Reading: :" & clsMeterInterface.strGrossVolume1)

                            CloseFile()

                            ' Pause between reading the record and the finalising command.
                            Call Threading.Thread.Sleep(1000)

                            Try

                                ' The prefix is sent again, because X0 has its own prefix, pause
                                ' and retry loop.
                                comPort.Output = Chr(31) & Chr(2)

                            Catch ex As Exception

                                MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex)) 'write to the log file

                                CloseFile()

                            End Try

                            Call Threading.Thread.Sleep(1000)


                            While intSendingCommand <= 5

                                Try

                                    WriteLog(Now & "Meter1: " & Space(5) & "Finalize and Print: X0")

                                    CloseFile()

                                    ' X0 is sent once T's loop has ended, even when all six T
                                    ' tries were refused.
                                    comPort.Output = "X0"

                                Catch ex As Exception

                                    MessageBox.Show("Issue Print: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                    WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

                                    CloseFile()

                                End Try

                                Call Threading.Thread.Sleep(1000)

                                Application.DoEvents()

                                ' The reply to X0 replaces the T reply in strReturnValue. The
                                ' record was already copied into the meter 1 fields above.
                                PollCommDevice(MSComm1)

                                WriteLog(Now & ": " & Convert.ToString(clsMeterInterface.strReturnValue))

                                CloseFile()

                                ' X0 counts as accepted only when the trimmed reply is exactly
                                ' "X1" followed by ChrW(124).
                                If Convert.ToString(clsMeterInterface.strReturnValue).Trim <> "X1" & ChrW(124) Then

                                    WriteLog(Now & ": Meter1: X command did not accept. trying again to send the command")

                                Else

                                    ' Any other reply is refused, including "X0" followed by
                                    ' ChrW(124).
                                    Exit While

                                End If

                                intSendingCommand = intSendingCommand + 1

                            End While

                            ' After this reset the routine goes on to ProcessECountMeterBlock
                            ' below.
                            intSendingCommand = 0


                        End If

                        ' Meter 2 alone: the same T-then-X0 sequence, sent with the Chr(3) prefix.
                        If boolUseMeter1 = False And boolUseMeter2 = True Then

                            ' Cancel-read with meter 2 alone. The Chr(3) prefix addresses meter 2
                            ' before T.
                            Try

                                comPort.Output = Chr(31) & Chr(3)

                            Catch ex As Exception

                                MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex)) 'write to the log file

                                CloseFile()

                            End Try

                            Call Threading.Thread.Sleep(1000)


                            While intSendingCommand <= 5

                                Try

                                    WriteLog(Now & ": Meter2: sending the T command.The data returned by the T command will persist between power cycles and is available until the next delivery.")

                                    CloseFile()

                                    ' T for meter 2.
                                    comPort.Output = "T"

                                Catch ex As Exception

                                    MessageBox.Show("Issue Print: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                    WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

                                    CloseFile()

                                End Try


                                Call Threading.Thread.Sleep(1000)

                                Application.DoEvents()

                                ' Meter 2's record arrives through the same MSComm1 poll used for
                                ' meter 1.
                                PollCommDevice(MSComm1)

                                WriteLog(Now & ": " & Convert.ToString(clsMeterInterface.strReturnValue))

                                CloseFile()


                                If Not Convert.ToString(clsMeterInterface.strReturnValue).Trim.StartsWith("T", StringComparison.Ordinal) Then

                                    WriteLog(Now & ": Meter2: T command did not accept. trying again to send the command")

                                Else

                                    Exit While

                                End If

                                intSendingCommand = intSendingCommand + 1

                            End While

                            ' After the reset, strReturnValue holds the last T reply, accepted or
                            ' not. The test below decides whether it is parsed into the meter 2
                            ' fields.
                            intSendingCommand = 0

                            ' Same fixed positions as the meter 1 record.
                            If Convert.ToString(clsMeterInterface.strReturnValue).Trim.StartsWith("T", StringComparison.Ordinal) Then
                            ' The same slices as meter 1, written to the meter 2 fields and
                            ' counted from the start of the raw reply.
                            clsMeterInterface.strStartTime2 = Mid(clsMeterInterface.strReturnValue, 2, 12)

                            clsMeterInterface.strEndTime2 = Mid(clsMeterInterface.strReturnValue, 13, 12)

                            clsMeterInterface.strProductCode2 = Mid(clsMeterInterface.strReturnValue, 25, 4)

                            clsMeterInterface.strTruckNumber2 = Mid(clsMeterInterface.strReturnValue, 29, 6)

                            clsMeterInterface.strDriverNumber2 = Mid(clsMeterInterface.strReturnValue, 35, 6)

                            clsMeterInterface.strSaleNumber2 = Mid(clsMeterInterface.strReturnValue, 41, 10)

                            clsMeterInterface.strNetVolume2 = Mid(clsMeterInterface.strReturnValue, 51, 10)

                            clsMeterInterface.strGrossVolume2 = Mid(clsMeterInterface.strReturnValue, 61, 10)

                            clsMeterInterface.strNetTotalizer2 = Mid(clsMeterInterface.strReturnValue, 71, 10)

                            End If

                            ' Logged even when no record was parsed, in which case the meter 2
                            ' fields are empty.
                            WriteLog(Now & "Meter2 Data" & Space(5) & "Start Time: " & clsMeterInterface.strStartTime2 & Space(5) & "End Time:" & clsMeterInterface.strEndTime2 _
                            & Space(5) & "Truck No: " & clsMeterInterface.strTruckNumber2 & Space(5) & "Driver No:" & clsMeterInterface.strDriverNumber2)

                            CloseFile()

                            ' The end reading logged is meter 2's gross volume slice.
                            WriteLog("Meter Start Reading: 0.0" & Space(5) & "Meter End Reading: :" & clsMeterInterface.strGrossVolume2)

                            CloseFile()


                            Call Threading.Thread.Sleep(1000)


                            Try

                                ' The prefix is sent again before meter 2's X0.
                                comPort.Output = Chr(31) & Chr(3)

                            Catch ex As Exception

                                MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex)) 'write to the log file

                                CloseFile()

                            End Try

                            Call Threading.Thread.Sleep(1000)


                            While intSendingCommand <= 5

                                Try

                                    WriteLog(Now & "Meter2 " & Space(5) & "Finalize and Print: X0")

                                    CloseFile()

                                    ' X0 for meter 2. It is accepted only on the exact reply "X1"
                                    ' followed by ChrW(124).
                                    comPort.Output = "X0"

                                Catch ex As Exception

                                    MessageBox.Show("Issue Print: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                    WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

                                    CloseFile()

                                End Try

                                Call Threading.Thread.Sleep(1000)

                                Application.DoEvents()

                                PollCommDevice(MSComm1)

                                WriteLog(Now & ": " & Convert.ToString(clsMeterInterface.strReturnValue))

                                CloseFile()

                                ' Same exact-match test as for meter 1's X0.
                                If Convert.ToString(clsMeterInterface.strReturnValue).Trim <> "X1" & ChrW(124) Then

                                    WriteLog(Now & ": Meter2: X command did not accept. trying again to send the command")

                                Else

                                    Exit While

                                End If

                                intSendingCommand = intSendingCommand + 1

                            End While

                            ' After this reset the shared processing below runs.
                            intSendingCommand = 0


                        End If

                        ' Both meters: T for meter 1, T for meter 2, then X0 for meter 1 and X0
                        ' for meter 2. Both records are read before either meter is finalised, and
                        ' each command goes out after the prefix of the meter it is meant for.
                        If boolUseMeter1 = True And boolUseMeter2 = True Then

                            ' Cancel-read with both meters. Worst case for the whole sequence is
                            ' 1+6+1+1+6+1+1+6+1+6 = 30 seconds of pauses.
                            Try

                                comPort.Output = Chr(31) & Chr(2)

                            Catch ex As Exception

                                MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex)) 'write to the log file

                                CloseFile()

                            End Try

                            Call Threading.Thread.Sleep(1000)


                            While intSendingCommand <= 5

                                Try

                                    WriteLog(Now & ": " & "Meter1: sending the T command.The data returned by the T command will persist between power cycles and is available until the next delivery.")

                                    CloseFile()

                                    ' T for meter 1, the first of the four commands in this phase.
                                    comPort.Output = "T"

                                Catch ex As Exception

                                    MessageBox.Show("Issue Print: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                    WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

                                    CloseFile()

                                End Try

                                Call Threading.Thread.Sleep(1000)

                                Application.DoEvents()

                                PollCommDevice(MSComm1)

                                ' Logged before the acceptance test, as in the single-meter
                                ' blocks.
                                WriteLog(Now & ": " & Convert.ToString(clsMeterInterface.strReturnValue))

                                CloseFile()

                                If Not Convert.ToString(clsMeterInterface.strReturnValue).Trim.StartsWith("T", StringComparison.Ordinal) Then

                                    WriteLog(Now & ": Meter1: T command did not accept. trying again to send the command")

                                Else

                                    Exit While

                                End If

                                intSendingCommand = intSendingCommand + 1

                            End While

                            ' If meter 1's T was refused, its fields keep the empty strings from
                            ' the start of the routine, and meter 2 is still read.
                            intSendingCommand = 0


                            ' Parsed straight after meter 1's T loop, before meter 2 is polled.
                            ' The same strReturnValue is checked after every PollCommDevice call.
                            If Convert.ToString(clsMeterInterface.strReturnValue).Trim.StartsWith("T", StringComparison.Ordinal) Then
                            ' Meter 1's slices, taken from the raw reply before the next poll
                            ' replaces it.
                            clsMeterInterface.strStartTime1 = Mid(clsMeterInterface.strReturnValue, 2, 12)

                            clsMeterInterface.strEndTime1 = Mid(clsMeterInterface.strReturnValue, 13, 12)

                            clsMeterInterface.strProductCode1 = Mid(clsMeterInterface.strReturnValue, 25, 4)

                            clsMeterInterface.strTruckNumber1 = Mid(clsMeterInterface.strReturnValue, 29, 6)

                            clsMeterInterface.strDriverNumber1 = Mid(clsMeterInterface.strReturnValue, 35, 6)

                            clsMeterInterface.strSaleNumber1 = Mid(clsMeterInterface.strReturnValue, 41, 10)

                            clsMeterInterface.strNetVolume1 = Mid(clsMeterInterface.strReturnValue, 51, 10)

                            clsMeterInterface.strGrossVolume1 = Mid(clsMeterInterface.strReturnValue, 61, 10)

                            clsMeterInterface.strNetTotalizer1 = Mid(clsMeterInterface.strReturnValue, 71, 10)

                            End If


                            ' Meter 1's summary is logged before meter 2 is addressed.
                            WriteLog(Now & ": Meter1 Data" & Space(5) & "Start Time: " & clsMeterInterface.strStartTime1 & Space(5) & "End Time:" & clsMeterInterface.strEndTime1 _
                             & Space(5) & "Truck No: " & clsMeterInterface.strTruckNumber1 & Space(5) & "Driver No:" & clsMeterInterface.strDriverNumber1)

                            CloseFile()

                            WriteLog("Meter Start Reading: 0.0" & Space(5) & "Meter End Reading: :" & clsMeterInterface.strGrossVolume1)

                            CloseFile()


                            ' Queued UI events are handled here, between meter 1's record and
                            ' meter 2's prefix.
                            Application.DoEvents()

                            Call Threading.Thread.Sleep(1000)

                            Try

                                ' Meter 2 is addressed for T only after meter 1's record has been
                                ' parsed and logged.
                                comPort.Output = Chr(31) & Chr(3)

                            Catch ex As Exception

                                MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex)) 'write to the log file

                                CloseFile()

                            End Try

                            Call Threading.Thread.Sleep(1000)


                            While intSendingCommand <= 5

                                Try

                                    WriteLog(Now & ": " & "Meter2: sending the T command.The data returned by the T command will persist between power cycles and is available until the next delivery.")

                                    CloseFile()

                                    ' T for meter 2.
                                    comPort.Output = "T"

                                Catch ex As Exception

                                    MessageBox.Show("Issue Print: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                    WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

                                    CloseFile()

                                End Try


                                Call Threading.Thread.Sleep(1000)

                                Application.DoEvents()

                                PollCommDevice(MSComm1)

                                WriteLog(Now & ": " & Convert.ToString(clsMeterInterface.strReturnValue))

                                CloseFile()


                                ' Same first-character test as meter 1's T; an empty reply counts
                                ' as not accepted.
                                If Not Convert.ToString(clsMeterInterface.strReturnValue).Trim.StartsWith("T", StringComparison.Ordinal) Then

                                    WriteLog(Now & ": Meter2: T command did not accept. trying again to send the command")

                                Else

                                    Exit While

                                End If

                                intSendingCommand = intSendingCommand + 1

                            End While

                            ' The counter is reset, and the last T reply for meter 2 is still in
                            ' strReturnValue.
                            intSendingCommand = 0

                            ' Parsed before the X0 steps, which also check strReturnValue after
                            ' each poll.
                            If Convert.ToString(clsMeterInterface.strReturnValue).Trim.StartsWith("T", StringComparison.Ordinal) Then
                            ' Meter 2's slices, taken from the same fixed positions as meter 1's.
                            clsMeterInterface.strStartTime2 = Mid(clsMeterInterface.strReturnValue, 2, 12)

                            clsMeterInterface.strEndTime2 = Mid(clsMeterInterface.strReturnValue, 13, 12)

                            clsMeterInterface.strProductCode2 = Mid(clsMeterInterface.strReturnValue, 25, 4)

                            clsMeterInterface.strTruckNumber2 = Mid(clsMeterInterface.strReturnValue, 29, 6)

                            clsMeterInterface.strDriverNumber2 = Mid(clsMeterInterface.strReturnValue, 35, 6)

                            clsMeterInterface.strSaleNumber2 = Mid(clsMeterInterface.strReturnValue, 41, 10)

                            clsMeterInterface.strNetVolume2 = Mid(clsMeterInterface.strReturnValue, 51, 10)

                            clsMeterInterface.strGrossVolume2 = Mid(clsMeterInterface.strReturnValue, 61, 10)

                            clsMeterInterface.strNetTotalizer2 = Mid(clsMeterInterface.strReturnValue, 71, 10)

                            End If


                            ' Meter 2's summary. It is logged even if T was refused.
                            WriteLog(Now & ": Meter2 Data" & Space(5) & "Start Time: " & clsMeterInterface.strStartTime2 & Space(5) & "End Time:" & clsMeterInterface.strEndTime2 _
                             & Space(5) & "Truck No: " & clsMeterInterface.strTruckNumber2 & Space(5) & "Driver No:" & clsMeterInterface.strDriverNumber2)

                            CloseFile()

                            WriteLog("Meter Start Reading: 0.0" & Space(5) & "Meter End Reading: :" & clsMeterInterface.strGrossVolume2)

                            CloseFile()


                            ' Pause before the finalising phase, which starts again with meter 1.
                            Call Threading.Thread.Sleep(1000)

                            Try

                                ' Back to meter 1's prefix: X0 is sent to meter 1 before meter 2.
                                comPort.Output = Chr(31) & Chr(2)

                            Catch ex As Exception

                                MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex)) 'write to the log file

                                CloseFile()

                            End Try

                            Call Threading.Thread.Sleep(1000)


                            ' Meter 1 is finalised first, then meter 2. Both records were read
                            ' above.
                            While intSendingCommand <= 5

                                Try

                                    WriteLog(Now & "Meter1 " & Space(5) & "Finalize and Print: X0")

                                    CloseFile()

                                    ' X0 for meter 1.
                                    comPort.Output = "X0"

                                Catch ex As Exception

                                    MessageBox.Show("Issue Print: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                    WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

                                    CloseFile()

                                End Try

                                Call Threading.Thread.Sleep(1000)

                                Application.DoEvents()

                                PollCommDevice(MSComm1)

                                WriteLog(Now & ": " & Convert.ToString(clsMeterInterface.strReturnValue))

                                CloseFile()

                                If Convert.ToString(clsMeterInterface.strReturnValue).Trim <> "X1" & ChrW(124) Then

                                    WriteLog(Now & ": Meter1: X command did not accept. trying again to send the command")

                                Else

                                    Exit While

                                End If

                                intSendingCommand = intSendingCommand + 1


                            End While

                            ' Meter 1's X0 loop is over, accepted or not.
                            intSendingCommand = 0


                            Try

                                ' Switch to meter 2 for its X0.
                                comPort.Output = Chr(31) & Chr(3)

                            Catch ex As Exception

                                MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex)) 'write to the log file

                                CloseFile()

                            End Try

                            Call Threading.Thread.Sleep(1000)


                            ' Meter 2's X0 is sent only after meter 1's X0 loop has ended and its
                            ' counter has been reset.
                            While intSendingCommand <= 5

                                Try

                                    WriteLog(Now & "Meter2 " & Space(5) & "Finalize and Print: X0")

                                    CloseFile()

                                    ' X0 for meter 2, the last command of this phase.
                                    comPort.Output = "X0"

                                Catch ex As Exception

                                    MessageBox.Show("Issue Print: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                    WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

                                    CloseFile()

                                End Try

                                Call Threading.Thread.Sleep(1000)

                                Application.DoEvents()

                                PollCommDevice(MSComm1)

                                WriteLog(Now & ": " & Convert.ToString(clsMeterInterface.strReturnValue))

                                CloseFile()

                                If Convert.ToString(clsMeterInterface.strReturnValue).Trim <> "X1" & ChrW(124) Then

                                    WriteLog(Now & ": Meter2: X command did not accept. trying again to send the command")

                                Else

                                    Exit While

                                End If

                                intSendingCommand = intSendingCommand + 1

                            End While

                            ' Every selected meter has now had T and X0, and the shared processing
                            ' below runs once for the sale.
                            intSendingCommand = 0


                        End If

                        ' Reached only after every selected meter has been read and finalised.
                        ' comPort is still open when it is handed on to ProcessECountAmounts.
                        ProcessECountMeterBlock()

                        ' boolCancelRead is still True while this call runs, and strReturnValue
                        ' holds the last X0 reply. Both are cleared only after the loop.
                        ProcessECountAmounts(comPort)

                        ' Only the meter 1 current reading is cleared before the loop is left.
                        clsMeterInterface.strCurrentReading1 = ""

                        ' Leaving the loop this way runs the normal cleanup below.
                        Exit While

                    Else

                        ' For example, with both meters selected and only meter 1 finished, the
                        ' request is cleared here, and meter 2 goes on being polled with J on the
                        ' passes that follow.
                        clsMeterInterface.boolCancelRead = False

                    End If

                End If

                ' Events handled here run before the ESC test in the same pass. Any flag that such
                ' an event changes is therefore seen without waiting a full pass.
                Application.DoEvents()

                ' The ESC path needs both boolInterrupt and boolEscPressed. Answering No clears
                ' only boolEscPressed, so the question is not asked again until that flag is set
                ' once more; boolInterrupt keeps its value. Answering Yes sends K then N to each
                ' selected meter, as the abort path does, and leaves the routine the same way.
                If boolInterrupt = True Then

                    If boolEscPressed = True Then

                        ' The question is modal, so polling stops until the operator answers.
                        If MessageBox.Show("You have pressed the ESC key which will allow you to abort the delivery." & ControlChars.CrLf & _
                         "Do you want to abort?", "Warning!", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then

                            ' The log records that ESC caused the abort before any command is
                            ' sent.
                            WriteLog(Now & ": Meter Aborted by ESC Key")

                            CloseFile()

                            If boolUseMeter1 = True And boolUseMeter2 = False Then

                                Try

                                    ' A failed prefix on this path is shown but not logged.
                                    comPort.Output = Chr(31) & Chr(2)

                                Catch ex As Exception

                                    MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                End Try

                                Call Threading.Thread.Sleep(1000)


                                While intSendingCommand <= 5

                                    Try

                                        WriteLog(Now & ":Meter1: " & "sending the K command. It will close the valves")

                                        CloseFile()

                                        ' K for meter 1 on the ESC path. It is accepted only on
                                        ' the exact reply.
                                        comPort.Output = "K"

                                    Catch ex As Exception

                                        MessageBox.Show("Line Feed: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                        WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

                                        CloseFile()

                                    End Try

                                    Call Threading.Thread.Sleep(1000)

                                    Application.DoEvents()

                                    PollCommDevice(MSComm1)

                                    WriteLog(Now & ": Meter1: K command Results " & Convert.ToString(clsMeterInterface.strReturnValue))

                                    If Convert.ToString(clsMeterInterface.strReturnValue).Trim <> "K" & ChrW(124) Then

                                        WriteLog(Now & ": Meter1: K command did not accept. trying again to send the command")

                                    Else

                                        Exit While

                                    End If

                                    intSendingCommand = intSendingCommand + 1

                                End While

                                ' Reset between K and N for meter 1.
                                intSendingCommand = 0

                                Try

                                    WriteLog(Now & ":Meter1: " & "sending the N command.It ends Host Mode Delivery")

                                    CloseFile()

                                    comPort.Output = Chr(31) & Chr(2)

                                Catch ex As Exception

                                    MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                    WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

                                    CloseFile()

                                End Try

                                Call Threading.Thread.Sleep(1000)

                                While intSendingCommand <= 5

                                    Try

                                        WriteLog(Now & ":Meter1: " & "sending the N command.It ends Host Mode Delivery")

                                        CloseFile()

                                        ' N for meter 1, sent after its own prefix and pause.
                                        comPort.Output = "N"

                                    Catch ex As Exception

                                        MessageBox.Show("Line Feed: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                        WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

                                        CloseFile()

                                    End Try

                                    Call Threading.Thread.Sleep(1000)

                                    Application.DoEvents()

                                    PollCommDevice(MSComm1)

                                    WriteLog(Now & ": Meter1: N command Results " & Convert.ToString(clsMeterInterface.strReturnValue))

                                    If Convert.ToString(clsMeterInterface.strReturnValue).Trim() <> "N" & ChrW(124) Then

                                        WriteLog(Now & ": Meter1: N command did not accept. trying again to send the command")

                                    Else

                                        Exit While

                                    End If

                                    intSendingCommand = intSendingCommand + 1

                                End While

                                ' Meter 1's ESC sequence is complete.
                                intSendingCommand = 0

                            End If


                            ' Meter 2 alone: K then N with the Chr(3) prefix, as in the abort
                            ' path.
                            If boolUseMeter1 = False And boolUseMeter2 = True Then

                                ' ESC with meter 2 alone: K and N both go out after the Chr(3)
                                ' prefix.
                                Try

                                    comPort.Output = Chr(31) & Chr(3)

                                Catch ex As Exception

                                    MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                    WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex)) 'write to the log file

                                    CloseFile()

                                End Try

                                Call Threading.Thread.Sleep(1000)

                                While intSendingCommand <= 5

                                    Try

                                        WriteLog(Now & ":Meter2: " & "sending the K command. It will close the valves")

                                        CloseFile()

                                        ' K for meter 2.
                                        comPort.Output = "K"

                                    Catch ex As Exception

                                        MessageBox.Show("Line Feed: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                        WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

                                        CloseFile()

                                    End Try

                                    Call Threading.Thread.Sleep(1000)

                                    Application.DoEvents()

                                    PollCommDevice(MSComm1)

                                    WriteLog(Now & ": Meter2: K command Results " & Convert.ToString(clsMeterInterface.strReturnValue))

                                    If Convert.ToString(clsMeterInterface.strReturnValue).Trim <> "K" & ChrW(124) Then

                                        WriteLog(Now & ": Meter2: K command did not accept. trying again to send the command")

                                    Else

                                        Exit While

                                    End If

                                    intSendingCommand = intSendingCommand + 1

                                End While

                                intSendingCommand = 0

                                Try

                                    comPort.Output = Chr(31) & Chr(3)

                                Catch ex As Exception

                                    MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                    WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex)) 'write to the log file

                                    CloseFile()

                                End Try

                                Call Threading.Thread.Sleep(1000)

                                While intSendingCommand <= 5

                                    Try

                                        WriteLog(Now & ":Meter2: " & "sending the N command.It ends Host Mode Delivery")

                                        CloseFile()

                                        ' N for meter 2.
                                        comPort.Output = "N"

                                    Catch ex As Exception

                                        MessageBox.Show("Line Feed: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                        WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

                                        CloseFile()

                                    End Try

                                    Call Threading.Thread.Sleep(1000)

                                    Application.DoEvents()

                                    PollCommDevice(MSComm1)

                                    WriteLog(Now & ": Meter2: N command Results " & Convert.ToString(clsMeterInterface.strReturnValue))

                                    If Convert.ToString(clsMeterInterface.strReturnValue).Trim() <> "N" & ChrW(124) Then

                                        WriteLog(Now & ": Meter2: N command did not accept. trying again to send the command")

                                    Else

                                        Exit While

                                    End If

                                    intSendingCommand = intSendingCommand + 1

                                End While

                                ' Meter 2's ESC sequence is complete.
                                intSendingCommand = 0

                            End If

                            ' Both meters: meter 1 gets K and N before meter 2 receives anything,
                            ' with the same worst-case wait as in the abort path.
                            If boolUseMeter1 = True And boolUseMeter2 = True Then

                                ' Same four-step order as the abort path: meter 1 K and N, then
                                ' meter 2 K and N. Up to 28 seconds of pauses in all.
                                Try

                                    comPort.Output = Chr(31) & Chr(2)

                                Catch ex As Exception

                                    MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                    WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex)) 'write to the log file

                                    CloseFile()

                                End Try

                                Call Threading.Thread.Sleep(1000)


                                While intSendingCommand <= 5

                                    Try

                                        WriteLog(Now & ":Meter1: " & "sending the K command. It will close the valves")

                                        CloseFile()

                                        ' K for meter 1, the first of the four ESC commands.
                                        comPort.Output = "K"

                                    Catch ex As Exception

                                        MessageBox.Show("Line Feed: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                        WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

                                        CloseFile()

                                    End Try

                                    Call Threading.Thread.Sleep(1000)

                                    Application.DoEvents()

                                    PollCommDevice(MSComm1)

                                    WriteLog(Now & ": Meter1: K command Results " & Convert.ToString(clsMeterInterface.strReturnValue))

                                    If Convert.ToString(clsMeterInterface.strReturnValue).Trim <> "K" & ChrW(124) Then

                                        WriteLog(Now & ": Meter1: K command did not accept. trying again to send the command")

                                    Else

                                        Exit While

                                    End If

                                    intSendingCommand = intSendingCommand + 1

                                End While

                                intSendingCommand = 0

                                Try

                                    comPort.Output = Chr(31) & Chr(2)

                                Catch ex As Exception

                                    MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                    WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex)) 'write to the log file

                                    CloseFile()

                                End Try

                                Call Threading.Thread.Sleep(1000)

                                While intSendingCommand <= 5

                                    Try

                                        WriteLog(Now & ":Meter1: " & "sending the N command.It ends Host Mode Delivery")

                                        CloseFile()

                                        ' N for meter 1. Meter 2 is still waiting for K.
                                        comPort.Output = "N"

                                    Catch ex As Exception

                                        MessageBox.Show("Line Feed: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                        WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

                                        CloseFile()

                                    End Try

                                    Call Threading.Thread.Sleep(1000)

                                    Application.DoEvents()

                                    PollCommDevice(MSComm1)

                                    WriteLog(Now & ": Meter1: N command Results " & Convert.ToString(clsMeterInterface.strReturnValue))

                                    If Convert.ToString(clsMeterInterface.strReturnValue).Trim <> "N" & ChrW(124) Then

                                        WriteLog(Now & ": Meter1: N command did not accept. trying again to send the command")

                                    Else

                                        Exit While

                                    End If

                                    intSendingCommand = intSendingCommand + 1

                                End While

                                intSendingCommand = 0

                                Try

                                    ' Meter 2 is addressed only after both of meter 1's loops have
                                    ' ended.
                                    comPort.Output = Chr(31) & Chr(3)

                                Catch ex As Exception

                                    MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                    WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex)) 'write to the log file

                                    CloseFile()

                                End Try


                                Call Threading.Thread.Sleep(1000)

                                While intSendingCommand <= 5

                                    Try

                                        WriteLog(Now & ":Meter2: " & "sending the K command. It will close the valves")

                                        CloseFile()

                                        ' K for meter 2.
                                        comPort.Output = "K"

                                    Catch ex As Exception

                                        MessageBox.Show("Line Feed: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                        WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

                                        CloseFile()

                                    End Try


                                    Call Threading.Thread.Sleep(1000)

                                    Application.DoEvents()

                                    PollCommDevice(MSComm1)

                                    WriteLog(Now & ": Meter2: K command Results " & Convert.ToString(clsMeterInterface.strReturnValue))

                                    If Convert.ToString(clsMeterInterface.strReturnValue).Trim <> "K" & ChrW(124) Then

                                        WriteLog(Now & ": Meter2: K command did not accept. trying again to send the command")

                                    Else

                                        Exit While

                                    End If

                                    intSendingCommand = intSendingCommand + 1

                                End While

                                intSendingCommand = 0

                                Try

                                    comPort.Output = Chr(31) & Chr(3)

                                Catch ex As Exception

                                    MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                    WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex)) 'write to the log file

                                    CloseFile()

                                End Try

                                Call Threading.Thread.Sleep(1000)

                                While intSendingCommand <= 5

                                    Try

                                        WriteLog(Now & ":Meter2: " & "sending the N command.It ends Host Mode Delivery")

                                        CloseFile()

                                        ' N for meter 2, the last of the four ESC commands.
                                        comPort.Output = "N"

                                    Catch ex As Exception

                                        MessageBox.Show("Line Feed: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                        WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

                                        CloseFile()

                                    End Try


                                    Call Threading.Thread.Sleep(1000)

                                    Application.DoEvents()

                                    PollCommDevice(MSComm1)

                                    WriteLog(Now & ": Meter2: N command Results " & Convert.ToString(clsMeterInterface.strReturnValue))

                                    If Convert.ToString(clsMeterInterface.strReturnValue).Trim <> "N" & ChrW(124) Then

                                        WriteLog(Now & ": Meter2: N command did not accept. trying again to send the command")

                                    Else

                                        Exit While

                                    End If

                                    intSendingCommand = intSendingCommand + 1

                                End While

                                ' All ESC loops are done, and the same shutdown as the abort path
                                ' follows.
                                intSendingCommand = 0

                            End If

                            ' Same ending as the abort path, so the cleanup after the loop is
                            ' skipped here too.
                            comPort.PortOpen = False

                            ' MeterValues and MeterBlock are dropped before WriteLastUsed runs.
                            clsMeterInterface.MeterValues = Nothing

                            clsMeterInterface.MeterBlock = Nothing

                            ' Last-used data is written on the ESC path as well.
                            WriteLastUsed()

                            Me.Close()

                            Exit Sub

                        Else

                            boolEscPressed = False

                        End If

                    End If

                End If

                ' Status polling. boolStatusRequest is set on every pass, and in this routine it
                ' is cleared only in the cleanup after the loop. For each unfinished meter, its
                ' Active flag is set and the other meter's flag cleared before J is sent. Its flag
                ' is cleared again after PollCommDevice, so each poll runs with exactly one meter
                ' marked active. Pauses here are 100 ms instead of 1000 ms: with both meters
                ' unfinished, one pass sleeps 100 + 2 × 100 + 2 × 100 = 500 ms, plus event
                ' handling.
                clsMeterInterface.boolStatusRequest = True

                ' This pause runs on every pass, even when no meter is polled. Once every selected
                ' meter is finished, a pass is just this 100 ms plus event handling until a
                ' cancel-read arrives.
                Call Threading.Thread.Sleep(100)


                If boolUseMeter1 = True And boolUseMeter2 = False Then

                    ' Skipped once meter 1 is marked finished. The loop then only waits for abort,
                    ' ESC or a cancel-read.
                    If Not (clsMeterInterface.boolMeter1Finished) Then

                        ' Meter 1 is marked active and meter 2 inactive before its J goes out.
                        clsMeterInterface.boolMeter1Active = True

                        clsMeterInterface.boolMeter2Active = False

                        ' Only a COMException is caught for this prefix. Any other exception from
                        ' the send reaches the outer Catch and ends the routine.
                        Try

                            comPort.Output = Chr(31) & Chr(2)

                        Catch ex As System.Runtime.InteropServices.COMException

                            MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                            WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

                            CloseFile()

                        End Try

                        Call Threading.Thread.Sleep(100)

                        Try

                            WriteLog(Now & ": " & "Meter1: sending the J command.")

                            CloseFile()

                            ' J has no acceptance test and no retry. One J is sent to each
                            ' unfinished meter per pass.
                            comPort.Output = "J"

                        Catch ex As Exception

                            MessageBox.Show("Status: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                            WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex)) 'write to log file

                            CloseFile()

                        End Try

                        Call Threading.Thread.Sleep(100)


                        ' With meter 1 alone, the poll runs before UI events are handled, so
                        ' boolMeter1Active is still True while those events run.
                        PollCommDevice(MSComm1)

                        Application.DoEvents()

                        ' The If only guards the clear; the flag is False after this step in every
                        ' case.
                        If clsMeterInterface.boolMeter1Active = True Then

                            clsMeterInterface.boolMeter1Active = False

                        End If

                    End If

                End If


                ' Meter 2 alone: status polling with the Chr(3) prefix, skipped once meter 2 is
                ' marked finished.
                If boolUseMeter1 = False And boolUseMeter2 = True Then

                    ' Skipped once meter 2 is marked finished.
                    If Not (clsMeterInterface.boolMeter2Finished) Then

                        clsMeterInterface.boolMeter2Active = True

                        clsMeterInterface.boolMeter1Active = False

                        Try

                            ' Here any exception from the prefix is caught, not only a
                            ' COMException.
                            comPort.Output = Chr(31) & Chr(3)

                        Catch ex As Exception

                            MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                            WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

                            CloseFile()

                        End Try

                        Call Threading.Thread.Sleep(100)

                        Try

                            WriteLog(Now & ":Meter2: " & "sending the J command.")

                            CloseFile()

                            ' J for meter 2.
                            comPort.Output = "J"

                        Catch ex As Exception

                            MessageBox.Show("Status: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                            WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex)) 'write to log file

                            CloseFile()

                        End Try

                        Call Threading.Thread.Sleep(100)

                        ' With meter 2 alone, UI events are handled before the poll, the reverse
                        ' of the meter 1 alone order.
                        Application.DoEvents()


                        PollCommDevice(MSComm1)

                        If clsMeterInterface.boolMeter2Active = True Then

                            ' Meter 2 is inactive again before the next pass.
                            clsMeterInterface.boolMeter2Active = False

                        End If

                    End If

                End If


                ' Both meters: each finished meter is skipped on its own. Once one meter finishes,
                ' only the other is polled.
                If boolUseMeter1 = True And boolUseMeter2 = True Then

                    ' With both meters selected, each meter's Finished flag is checked on its own.
                    ' A finished meter 1 is skipped while meter 2 is still polled.
                    If Not (clsMeterInterface.boolMeter1Finished) Then

                        ' Meter 1 is marked the only active meter before its J.
                        clsMeterInterface.boolMeter1Active = True


                        clsMeterInterface.boolMeter2Active = False

                        Try

                            comPort.Output = Chr(31) & Chr(2)

                        Catch ex As Exception

                            MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                            WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

                            CloseFile()

                        End Try

                        Call Threading.Thread.Sleep(100)

                        Try

                            WriteLog(Now & ":Meter1: " & "sending the J command.")

                            CloseFile()

                            ' J for meter 1.
                            comPort.Output = "J"

                        Catch ex As Exception

                            MessageBox.Show("Status: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                            WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex)) 'write to log file

                            CloseFile()

                        End Try


                        Call Threading.Thread.Sleep(100)

                        Application.DoEvents()

                        ' Meter 1's reply is polled before meter 2 is addressed in the same pass.
                        PollCommDevice(MSComm1)

                        If clsMeterInterface.boolMeter1Active = True Then

                            clsMeterInterface.boolMeter1Active = False

                        End If

                    End If

                    ' Meter 2 is polled in the same pass, right after meter 1, with the Active
                    ' flags swapped before its J is sent.
                    If Not (clsMeterInterface.boolMeter2Finished) Then

                        ' Meter 2 becomes the only active meter before its prefix goes out.
                        clsMeterInterface.boolMeter2Active = True

                        clsMeterInterface.boolMeter1Active = False


                        Try

                            WriteLog(Now & ":Meter1: " & "sending the J command.")

                            CloseFile()

                            ' The Chr(3) prefix addresses meter 2 for the J that follows.
                            comPort.Output = Chr(31) & Chr(3)

                        Catch ex As Exception

                            MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                            WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

                            CloseFile()

                        End Try


                        Call Threading.Thread.Sleep(100)

                        Try

                            WriteLog(Now & ":Meter2: " & "sending the J command.")

                            CloseFile()

                            ' J for meter 2.
                            comPort.Output = "J"

                        Catch ex As Exception

                            MessageBox.Show("Status: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                            WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex)) 'write to log file

                            CloseFile()

                        End Try

                        Call Threading.Thread.Sleep(100)

                        Application.DoEvents()

                        ' Meter 2's reply is polled separately from meter 1's. When both are
                        ' unfinished, meter 1's poll always comes first.
                        PollCommDevice(MSComm1)

                        If clsMeterInterface.boolMeter2Active = True Then

                            ' Neither meter is marked active between passes.
                            clsMeterInterface.boolMeter2Active = False

                        End If

                    End If

                End If

            End While

            ' Normal exit after a completed cancel-read. The status and cancel flags and the last
            ' reply are cleared so they do not carry over into the next sale.
            clsMeterInterface.boolStatusRequest = False

            clsMeterInterface.boolCancelRead = False

            clsMeterInterface.strReturnValue = ""

            ' The port is closed here only when it is still open.
            If comPort.PortOpen = True Then

                comPort.PortOpen = False

            End If

            ' Runs after ProcessECountAmounts has returned, so the amounts are handled before the
            ' form closes.
            Me.Close()

        Catch Excep As Exception

            ' Any exception not handled by an inner Try ends the routine here. That includes a
            ' preset that CInt cannot convert. This
            ' path shows and logs the error only. It does not close the port, clear the status
            ' flags or close the form, as the normal exit below the loop does.
            MessageBox.Show(Excep.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            ' Written after the modal error box has been closed.
            WriteLog("Error Message:" & Excep.Message & "Error Description :" & Excep.StackTrace & " Line No: " & FindLineNumber(Excep)) 'write to the log file

            CloseFile()

        End Try

    End Sub



End Class
