' Keeps a daily error log file beside the executable and drives a serial conversation with up to
' two meters. The setup routine clears the shared per-meter fields, opens the port and shows or
' hides the progress controls. Each command routine selects a meter with a byte pair, sends a
' one-letter command, polls the device and checks the reply held in strReturnValue. The command
' routines share intSendingCommand as their retry counter and intMeterTypeEcount as the selected
' meter, and reset both to 0 when their loop ends. Every log entry goes through WriteLog, which
' opens and closes the file around each write.
Imports RenroRia.clsMeterInterface
Imports System.IO

Partial Public Class InvoiceMeter
    Inherits _Base

#Region "Private Variables"

#End Region

#Region "Meter Error Log Functions"

    ''' <summary>
    ''' Builds the path Meterlogs\MeterError-&lt;short date&gt;.log under the startup folder,
    ''' replacing "/" in the short date with "_" so the date can be part of a file name; a date
    ''' separator other than "/" is kept as it is. The folder is created on first use, and an
    ''' existing file for the day is appended to. The new streams are left in the shared fileStream
    ''' and streamWriter fields for WriteLog and CloseFile. Any failure is reported only by a
    ''' message box.
    ''' </summary>
    Public Sub OpenFile()
        Dim strFileN As String

        Try
            If Directory.Exists(Application.StartupPath & "\Meterlogs") = False Then
                Directory.CreateDirectory(Application.StartupPath & "\Meterlogs")
            End If

            strFileN = Application.StartupPath & "\Meterlogs\MeterError-" & Replace(Now.ToShortDateString.Trim, "/", "_") & ".log"
            If File.Exists(strFileN) = True Then
                fileStream = New FileStream(strFileN, FileMode.Append, FileAccess.Write)
            Else
                fileStream = New FileStream(strFileN, FileMode.Create, FileAccess.Write)
            End If
            streamWriter = New StreamWriter(fileStream)
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    ''' <summary>
    ''' Each entry is followed by a dashed separator line. Because the file is opened and closed on
    ''' every call, it is not held open between entries, at the cost of reopening it each time.
    ''' </summary>
    Public Sub WriteLog(ByVal strComments As String)
        Try
            OpenFile()
            streamWriter.WriteLine(strComments)
            streamWriter.WriteLine("-------------------------------------------------------------------------------------------------------------------------")
            CloseFile()
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    ''' <summary>
    ''' The writer is closed before the underlying stream so that buffered text is flushed to the
    ''' file first.
    ''' </summary>
    Public Sub CloseFile()
        Try
            streamWriter.Close()
            fileStream.Close()
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

#End Region

#Region "Meter Functions"

    ''' <summary>
    ''' Meant to run before a delivery. It puts every per-meter string, reading array and progress
    ''' flag back in its starting state so values from an earlier delivery are not mixed into the
    ''' next one. Exceptions are swallowed, so a failure part way through leaves the remaining
    ''' fields unchanged with no notice.
    ''' </summary>
    Private Sub setEcountInitialValues(ByVal comPort As Object)

        Dim i As Integer
        Dim intLoop2 As Integer

        Try

            strStartTime1 = ""
            strEndTime1 = ""
            strProductCode1 = ""
            strTruckNumber1 = ""
            strDriverNumber1 = ""
            strSaleNumber1 = ""
            strNetVolume1 = ""
            strGrossVolume1 = ""
            strNetTotalizer1 = ""

            strStartTime2 = ""
            strEndTime2 = ""
            strProductCode2 = ""
            strTruckNumber2 = ""
            strDriverNumber2 = ""
            strSaleNumber2 = ""
            strNetVolume2 = ""
            strGrossVolume2 = ""
            strNetTotalizer2 = ""

            strMeterReading1 = ""
            strMeterReading2 = ""

            '9600,N,8,1 commport settings
            comPort.Settings = "9600,N,8,1"
            ' An RThreshold of 1 makes the comm control raise its receive event as soon as one
            ' character arrives. The port is opened only when it is closed, because opening a port
            ' that is already open raises an error.
            comPort.RThreshold = 1
            If comPort.PortOpen = False Then
                comPort.PortOpen = True
            End If

            boolResetFlag1 = True
            boolResetFlag2 = True
            boolECountMeter1DelStarted = False
            boolECountMeter2DelStarted = False
            boolMeter1Preset = False
            boolMeter2Preset = False

            ' Each reading array has three columns per row. Every row is blanked and both row
            ' cursors go back to 0, so the next reading for each meter is stored from the first
            ' row.
            For i = 0 To UBound(arrECountMeterReading1, 1)
                arrECountMeterReading1(i, 0) = ""
                arrECountMeterReading1(i, 1) = ""
                arrECountMeterReading1(i, 2) = ""
            Next
            For intLoop2 = 0 To UBound(arrECountMeterReading2, 1)
                arrECountMeterReading2(intLoop2, 0) = ""
                arrECountMeterReading2(intLoop2, 1) = ""
                arrECountMeterReading2(intLoop2, 2) = ""
            Next
            intECountMeter1Row = 0
            intECountMeter2Row = 0

            ' The three branches cover meter 1 only, meter 2 only, and both meters. If neither
            ' meter is in use, no branch runs, and the controls and finished flags keep their
            ' earlier values. Label6 and Label7 are hidden in every branch, and a trimmed
            ' ShowLCProgress of "N" hides all four controls. A meter that is not in use starts as
            ' finished, and a meter in use starts as not finished.
            If boolUseMeter1 = True And boolUseMeter2 = False Then
                Label6.Visible = False
                Label7.Visible = False
                txtGasolineSummary.Visible = True
                txtDistillateSummary.Visible = False
                Label6.Enabled = False
                Label7.Enabled = False
                txtGasolineSummary.Enabled = True
                txtDistillateSummary.Enabled = False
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
                boolMeter1Finished = False
                boolMeter2Finished = True
            ElseIf boolUseMeter1 = False And boolUseMeter2 = True Then
                Label6.Visible = False
                Label7.Visible = False
                txtGasolineSummary.Visible = False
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
                boolMeter1Finished = True
                boolMeter2Finished = False
            ElseIf boolUseMeter1 = True And boolUseMeter2 = True Then
                Label6.Visible = False
                Label7.Visible = False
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
                boolMeter1Finished = False
                boolMeter2Finished = False

            End If

            ' The picture and its label are shown for each meter in use even when ShowLCProgress
            ' is "N". This routine only makes them visible and never hides them.
            If boolUseMeter1 = True Then
                lblGasolinePicture.Visible = True
                picGasoline.Visible = True
            End If
            If boolUseMeter2 = True Then
                lblDistillatePicture.Visible = True
                picDistillate.Visible = True
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sends the K command to one meter and retries until the trimmed reply is exactly "K|".
    ''' intInput is the address byte sent after Chr(31): an address of 2 records meter 1 in
    ''' intMeterTypeEcount, and any other value records meter 2. If intSendingCommand is 0 on entry,
    ''' the check at the top allows passes with counts 0 through 5, so there are at most six
    ''' attempts. Reaching the limit ends the loop without any report to the caller.
    ''' </summary>
    Private Sub EcountSendKCommand(ByVal comPort As Object, ByVal intInput As Integer)
        Try
            If intInput = 2 Then
                intMeterTypeEcount = 1
            Else
                intMeterTypeEcount = 2
            End If
            While True
                If intSendingCommand > 5 Then
                    Exit While
                End If
                Try
                    comPort.Output = Chr(31) & Chr(intInput)
                Catch ex As Exception
                    MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    WriteLog(ex.Message)
                    CloseFile()
                End Try
                ' The one-second pauses give the meter time to act on the address before the
                ' command, and on the command before the reply is polled.
                Threading.Thread.Sleep(1000)
                Try
                    WriteLog(DateTime.Now & ":Meter: sending the K command. It will close the valves")
                    CloseFile()
                    If intInput = 2 Then
                        WriteLog(DateTime.Now & "Meter1: K Command")
                    Else
                        WriteLog(DateTime.Now & "Meter2: K Command")
                    End If
                    comPort.Output = "K"
                Catch ex As Exception
                    MessageBox.Show("Line Feed: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    WriteLog(ex.Message)
                    CloseFile()
                End Try

                Threading.Thread.Sleep(1000)

                Application.DoEvents()
                ' The reply is read from strReturnValue after this poll. The poll uses MSComm1,
                ' not the comPort argument.
                PollCommDevice(MSComm1)
                WriteLog(DateTime.Now & ": Meter: K command Results " & Convert.ToString(strReturnValue))
                ' An empty reply and a reply other than "K|" are both logged as rejected and lead
                ' to another pass.
                If strReturnValue.Trim() <> "" Then
                    If Convert.ToString(strReturnValue).Trim() <> "K|" Then
                        WriteLog(DateTime.Now & ": Meter: K command did not accept. trying again to send the command")
                    Else
                        Exit While
                    End If
                Else
                    WriteLog(DateTime.Now & ": Meter: K command did not accept. trying again to send the command")
                End If

                intSendingCommand = intSendingCommand + 1
            End While
            ' Both shared values go back to 0 whether the reply was accepted or the retry limit
            ' was reached. The next command routine therefore starts with a full set of tries and
            ' no meter selected.
            intSendingCommand = 0
            intMeterTypeEcount = 0
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same send-and-retry sequence as the K routine. A reply is accepted only when,
    ''' after trimming, it is 200 characters long, starts with "P" and ends with "|".
    ''' ValidateProductCode later reads two-character codes from this reply and relies on that
    ''' shape.
    ''' </summary>
    Private Sub EcountSendPCommand(ByVal comPort As Object, ByVal intInput As Integer)
        Try
            If intInput = 2 Then
                intMeterTypeEcount = 1
            Else
                intMeterTypeEcount = 2
            End If
            While True
                If intSendingCommand > 5 Then
                    Exit While
                End If
                Try
                    comPort.Output = Chr(31) & Chr(intInput)
                Catch ex As Exception
                    MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    WriteLog(ex.Message)
                    CloseFile()
                End Try
                Threading.Thread.Sleep(1000)
                Try
                    WriteLog(DateTime.Now & ":Meter: sending the P command. It will close the valves")
                    CloseFile()
                    If intInput = 2 Then
                        WriteLog(DateTime.Now & "Meter1: P Command")
                    Else
                        WriteLog(DateTime.Now & "Meter2: P Command")
                    End If
                    comPort.Output = "P"
                Catch ex As Exception
                    MessageBox.Show("Line Feed: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    WriteLog(ex.Message)
                    CloseFile()
                End Try

                Threading.Thread.Sleep(1000)

                Application.DoEvents()
                PollCommDevice(MSComm1)
                WriteLog(DateTime.Now & ": Meter: P command Results " & Convert.ToString(strReturnValue))
                If strReturnValue.Trim() <> "" Then
                    ' For example, a trimmed reply made of "P", then 198 code characters, then "|"
                    ' passes. A reply of 199 characters, or one whose last character is not "|",
                    ' is retried. Substring(199, 1) is reached only after the length check has
                    ' passed, because OrElse stops at the first true test.
                    If strReturnValue.Trim().Length <> 200 OrElse Convert.ToString(strReturnValue).Trim().Substring(0, 1) <> "P" OrElse Convert.ToString(strReturnValue).Trim().Substring(199, 1) <> "|" Then
                        WriteLog(DateTime.Now & ": Meter: P command did not accept. trying again to send the command")
                    Else
                        Exit While
                    End If
                Else
                    WriteLog(DateTime.Now & ": Meter: P command did not accept. trying again to send the command")
                End If
                ' A rejected or empty reply leads to another pass, and the counter limits the
                ' number of tries.
                intSendingCommand = intSendingCommand + 1
            End While
            intSendingCommand = 0
            intMeterTypeEcount = 0
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Looks for strProductcode among the two-character codes in the P reply held in
    ''' strReturnValue. It returns False at once for "00" and True on the first match. It returns
    ''' False when nothing matches, or when reading the reply throws, such as when the reply is
    ''' shorter than the scan needs.
    ''' </summary>
    Private Function ValidateProductCode() As Boolean
        ValidateProductCode = False
        Try
            If strProductcode.Trim() <> "00" Then
                Dim n As Integer = 1
                ' n runs 1, 3, ..., 197, so the scan reads 99 pairs at positions 1 to 198, between
                ' the leading "P" and the trailing "|". For example, with a reply starting "P0107"
                ' and code "07", the match is found at n = 3.
                For n = 1 To 197 Step 2
                    If strProductcode.Trim() = strReturnValue.Trim().Substring(n, 2) Then
                        WriteLog(DateTime.Now & "Meter1: P Command" & strProductcode.Trim() & " is valid product code")
                        Return True
                    End If
                Next

            Else
                WriteLog(DateTime.Now & "Meter1: P Command : Meter Product in the Cross Reference is not found. Sending 01 as product code")
                Return False
            End If
            WriteLog(DateTime.Now & "Meter1: P Command " & strProductcode.Trim() & " is not valid product code. Sending 01 as product code")
            Return False
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Follows the same send-and-retry sequence as the K routine, accepting only a trimmed reply of
    ''' exactly "N|". The log text describes this command as ending host mode delivery.
    ''' </summary>
    Private Sub EcountSendNCommand(ByVal comPort As Object, ByVal intInput As Integer)
        Try
            If intInput = 2 Then
                intMeterTypeEcount = 1
            Else
                intMeterTypeEcount = 2
            End If

            While True
                If intSendingCommand > 5 Then
                    Exit While
                End If
                Try
                    comPort.Output = Chr(31) & Chr(intInput)
                Catch ex As Exception
                    MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    WriteLog(ex.Message)
                    CloseFile()
                End Try
                Threading.Thread.Sleep(1000)
                Try
                    WriteLog(DateTime.Now & ":Meter: sending the N command.It ends Host Mode Delivery")
                    CloseFile()
                    If intInput = 2 Then
                        WriteLog(DateTime.Now & "Meter1: N Command")
                    Else
                        WriteLog(DateTime.Now & "Meter2: N Command")
                    End If
                    WriteLog(DateTime.Now & "Meter1: N Command")
                    comPort.Output = "N"
                Catch ex As Exception
                    MessageBox.Show("Line Feed: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    WriteLog(ex.Message)
                    CloseFile()
                End Try

                Threading.Thread.Sleep(1000)

                Application.DoEvents()
                PollCommDevice(MSComm1)
                WriteLog(DateTime.Now & ": Meter: N command Results " & Convert.ToString(strReturnValue))
                If strReturnValue.Trim() <> "" Then
                    If Convert.ToString(strReturnValue).Trim() <> "N|" Then
                        WriteLog(DateTime.Now & ": Meter: N command did not accept. trying again to send the command")
                    Else
                        Exit While
                    End If
                Else
                    WriteLog(DateTime.Now & ": Meter: N command did not accept. trying again to send the command")
                End If
                intSendingCommand = intSendingCommand + 1
            End While
            intSendingCommand = 0
            intMeterTypeEcount = 0
        Catch ex As Exception
        End Try
    End Sub

#End Region

End Class
