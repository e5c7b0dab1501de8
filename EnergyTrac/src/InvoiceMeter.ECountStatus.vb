' Drives E-Count meters through a serial port object by sending single-letter commands and reading
' the reply that PollCommDevice leaves in clsMeterInterface.strReturnValue. Each exchange first
' selects a meter by writing byte 31 and then an address byte (2 for meter 1, 3 for meter 2). It
' then waits, sends the command, waits again and polls. EcountSendXCommand and EcountSendTCommand
' repeat their exchange until the reply starts with the command letter or the shared
' intSendingCommand counter passes 5, while GetEcountStatus sends J once to each chosen unfinished
' meter. intMeterTypeEcount is set before polling and reset to 0 whenever a method leaves,
' normally or through its outer Catch.
Imports System.Runtime.InteropServices
Imports RenroRia

Partial Public Class InvoiceMeter
    Inherits _Base

    ''' <summary>
    ''' Sends X0 to the meter chosen by intInput, retrying until the trimmed reply begins with X. An
    ''' intInput of 2 sets intMeterTypeEcount to 1, and any other value sets it to 2. The full retry
    ''' count needs intSendingCommand to be 0 on entry: attempts run at counts 0 through 5, six in
    ''' all, and the loop exits once the count reaches 6.
    ''' </summary>
    Private Sub EcountSendXCommand(ByVal comPort As Object, ByVal intInput As Integer)
        Try
            If intInput = 2 Then
                intMeterTypeEcount = 1
            Else
                intMeterTypeEcount = 2
            End If
            ' While (1) converts 1 to True, so the loop ends only through an Exit While, on the
            ' retry limit or on an accepted reply.
            While (1)
                If intSendingCommand > 5 Then
                    Exit While
                End If
                ' A failed select write is reported and logged but does not end the attempt; the
                ' command, the waits and the poll still run, and the attempt still counts toward
                ' the limit.
                Try
                    comPort.Output = Chr(31) & Chr(intInput)
                Catch ex As Exception
                    MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    WriteLog(ex.Message)
                    CloseFile()
                End Try
                ' The one-second pauses after the select bytes and after the command give the
                ' meter time to answer before the next write or the poll.
                System.Threading.Thread.Sleep(1000)
                Try
                    WriteLog(Date.Now & "Meter: " & Space(5) & "Finalize and Print: X0")
                    CloseFile()
                    If intInput = 2 Then
                        WriteLog(Date.Now & "Meter1: X Command")
                    Else
                        WriteLog(Date.Now & "Meter2: X Command")
                    End If
                    comPort.Output = "X0"
                Catch ex As Exception
                    MessageBox.Show("Issue Print: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    WriteLog(ex.Message)
                    CloseFile()
                End Try
                System.Threading.Thread.Sleep(1000)
                ' DoEvents keeps the form's message loop running between the blocking sleeps.
                System.Windows.Forms.Application.DoEvents()
                ' intMeterTypeEcount was set before the loop, so it already holds the chosen meter
                ' while PollCommDevice runs; the reply is read from
                ' clsMeterInterface.strReturnValue rather than from a return value.
                PollCommDevice(MSComm1)
                WriteLog(Date.Now & ": " & Convert.ToString(clsMeterInterface.strReturnValue))
                CloseFile()
                ' The blank check guards Substring(0, 1), which throws on an empty string; a blank
                ' reply counts as a rejection and is retried. Example: a reply of " X0" trims to
                ' "X0", its first character is X, and the loop exits.
                If clsMeterInterface.strReturnValue.Trim <> "" Then
                    If Convert.ToString(clsMeterInterface.strReturnValue).Trim.Substring(0, 1) <> "X" Then
                        WriteLog(Date.Now & ": Meter: X command did not accept. trying again to send the command")
                    Else
                        Exit While
                    End If
                Else
                    WriteLog(Date.Now & ": Meter: X command did not accept. trying again to send the command")
                End If
                ' The counter is a field, so only the reset below clears it; left at 6, the next
                ' call would exit at the limit check without sending anything.
                intSendingCommand = intSendingCommand + 1
            End While
            intSendingCommand = 0
            intMeterTypeEcount = 0
        Catch ex As Exception
            intSendingCommand = 0
            intMeterTypeEcount = 0
            MessageBox.Show("X Command: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog(Date.Now & ":" & ex.Message)
            CloseFile()
        End Try
    End Sub
    ''' <summary>
    ''' Runs the same retry exchange as EcountSendXCommand but sends T and accepts a reply whose
    ''' first non-blank character is T; here a failed select write is shown but not logged.
    ''' </summary>
    Private Sub EcountSendTCommand(ByVal comPort As Object, ByVal intInput As Integer)
        Try
            If intInput = 2 Then
                intMeterTypeEcount = 1
            Else
                intMeterTypeEcount = 2
            End If
            While (1)
                If intSendingCommand > 5 Then
                    Exit While
                End If
                Try
                    comPort.Output = Chr(31) & Chr(intInput)
                Catch ex As Exception
                    MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
                System.Threading.Thread.Sleep(1000)
                Try
                    WriteLog(Date.Now & ": Meter: sending the T command.The data returned by the T command will persist between power cycles and is available until the next delivery.")
                    CloseFile()
                    If intInput = 2 Then
                        WriteLog(Date.Now & "Meter1: T Command")
                    Else
                        WriteLog(Date.Now & "Meter2: T Command")
                    End If
                    comPort.Output = "T"
                Catch ex As Exception
                    MessageBox.Show("Issue Print: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    WriteLog(Date.Now & ":" & ex.Message)
                    CloseFile()
                End Try
                System.Threading.Thread.Sleep(1000)
                System.Windows.Forms.Application.DoEvents()
                PollCommDevice(MSComm1)
                WriteLog(Date.Now & ": " & Convert.ToString(clsMeterInterface.strReturnValue))
                CloseFile()
                If clsMeterInterface.strReturnValue.Trim <> "" Then
                    ' Only the first character after trimming is compared, so any reply that
                    ' starts with T ends the retries.
                    If Convert.ToString(clsMeterInterface.strReturnValue).Trim.Substring(0, 1) <> "T" Then
                        WriteLog(Date.Now & ": Meter: T command did not accept. trying again to send the command")
                    Else
                        Exit While
                    End If
                Else
                    WriteLog(Date.Now & ": Meter: T command did not accept. trying again to send the command")
                End If
                intSendingCommand = intSendingCommand + 1
            End While
            intSendingCommand = 0
            intMeterTypeEcount = 0
        Catch ex As Exception
            intSendingCommand = 0
            intMeterTypeEcount = 0
            MessageBox.Show("T Command: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog(Date.Now & ":" & ex.Message)
            CloseFile()
        End Try
    End Sub
    ''' <summary>
    ''' Sends one J request, with no retry, to each meter enabled by boolUseMeter1 and boolUseMeter2
    ''' whose Finished flag is still False. clsMeterInterface.boolStatusRequest stays True for the
    ''' whole call. If neither meter is enabled, nothing is sent and only the flags are reset.
    ''' </summary>
    Private Sub GetEcountStatus(ByVal comPort As Object)
        'SelectMeters The Meter
        clsMeterInterface.boolStatusRequest = True
        Try
            ' For any pair of the two use flags at most one of the three branches matches; the
            ' both-meters branch handles meter 1 first, then meter 2.
            If boolUseMeter1 = True And boolUseMeter2 = False Then
                If clsMeterInterface.boolMeter1Finished = False Then
                    ' One Active flag is set True and the other False before selecting, and the
                    ' chosen one is cleared after its poll, so at most one meter is marked active
                    ' while PollCommDevice runs.
                    clsMeterInterface.boolMeter1Active = True
                    clsMeterInterface.boolMeter2Active = False

                    Try
                        comPort.Output = Chr(31) & Chr(2)
                    Catch ex As COMException
                        MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        WriteLog(ex.Message)
                        CloseFile()
                    End Try
                    ' Waits here are 100 ms, shorter than the one-second waits used for the X and
                    ' T commands.
                    System.Threading.Thread.Sleep(100)
                    Try
                        WriteLog(Date.Now & ": Meter1: sending the J command.")
                        CloseFile()
                        comPort.Output = "J"
                    Catch ex As Exception
                        MessageBox.Show("Status: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        WriteLog(ex.Message)
                        CloseFile()
                    End Try
                    System.Threading.Thread.Sleep(100)
                    System.Windows.Forms.Application.DoEvents()
                    ' The meter type is set just before each poll here, whereas the X and T
                    ' methods set it once before their loop.
                    intMeterTypeEcount = 1
                    PollCommDevice(MSComm1)
                    ' The If clears the flag only while it is still True; if PollCommDevice has
                    ' already cleared it, nothing changes.
                    If clsMeterInterface.boolMeter1Active = True Then
                        clsMeterInterface.boolMeter1Active = False
                    End If
                End If
            End If
            If boolUseMeter1 = False And boolUseMeter2 = True Then
                If clsMeterInterface.boolMeter2Finished = False Then
                    clsMeterInterface.boolMeter2Active = True
                    clsMeterInterface.boolMeter1Active = False
                    Try
                        comPort.Output = Chr(31) & Chr(3)
                    Catch ex As Exception
                        MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        WriteLog(ex.Message)
                        CloseFile()
                    End Try
                    System.Threading.Thread.Sleep(100)
                    Try
                        WriteLog(Date.Now & ":Meter2: sending the J command.")
                        CloseFile()
                        comPort.Output = "J"
                    Catch ex As Exception
                        MessageBox.Show("Status: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        WriteLog(ex.Message)
                        CloseFile()
                    End Try
                    System.Threading.Thread.Sleep(100)
                    System.Windows.Forms.Application.DoEvents()
                    intMeterTypeEcount = 2
                    PollCommDevice(MSComm1)
                    If clsMeterInterface.boolMeter2Active = True Then
                        clsMeterInterface.boolMeter2Active = False
                    End If
                End If
            End If
            ' With both meters enabled, each half is guarded by its own Finished flag, so a
            ' finished meter 1 is skipped while meter 2 is still queried.
            If boolUseMeter1 = True And boolUseMeter2 = True Then
                If clsMeterInterface.boolMeter1Finished = False Then
                    clsMeterInterface.boolMeter1Active = True
                    clsMeterInterface.boolMeter2Active = False
                    Try
                        comPort.Output = Chr(31) & Chr(2)
                    Catch ex As Exception
                        MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        WriteLog(ex.Message)
                        CloseFile()
                    End Try
                    System.Threading.Thread.Sleep(100)
                    Try
                        WriteLog(Date.Now & ":Meter1: sending the J command.")
                        CloseFile()
                        comPort.Output = "J"
                    Catch ex As Exception
                        MessageBox.Show("Status: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        WriteLog(ex.Message)
                        CloseFile()
                    End Try
                    System.Threading.Thread.Sleep(100)
                    System.Windows.Forms.Application.DoEvents()
                    intMeterTypeEcount = 1
                    PollCommDevice(MSComm1)
                    If clsMeterInterface.boolMeter1Active = True Then
                        clsMeterInterface.boolMeter1Active = False
                    End If
                End If
                ' This block runs after the meter 1 poll whatever that poll returned; no reply
                ' check or retry is made for J.
                If clsMeterInterface.boolMeter2Finished = False Then
                    clsMeterInterface.boolMeter2Active = True
                    clsMeterInterface.boolMeter1Active = False
                    Try
                        WriteLog(Date.Now & ":Meter1: sending the J command.")
                        CloseFile()
                        comPort.Output = Chr(31) & Chr(3)
                    Catch ex As Exception
                        MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        WriteLog(ex.Message)
                        CloseFile()
                    End Try
                    System.Threading.Thread.Sleep(100)
                    Try
                        WriteLog(Date.Now & ":Meter2: sending the J command.")
                        CloseFile()
                        comPort.Output = "J"
                    Catch ex As Exception
                        MessageBox.Show("Status: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        WriteLog(ex.Message)
                        CloseFile()
                    End Try
                    System.Threading.Thread.Sleep(100)
                    System.Windows.Forms.Application.DoEvents()
                    ' Meter type 2 is set right before the second poll so that it matches the
                    ' Chr(3) selection sent above.
                    intMeterTypeEcount = 2
                    PollCommDevice(MSComm1)
                    If clsMeterInterface.boolMeter2Active = True Then
                        clsMeterInterface.boolMeter2Active = False
                    End If
                End If
            End If
            ' The Catch resets the same two values, but it leaves the Active flags as they were
            ' when the exception was raised.
            clsMeterInterface.boolStatusRequest = False
            intMeterTypeEcount = 0
        Catch ex As Exception
            clsMeterInterface.boolStatusRequest = False
            intMeterTypeEcount = 0
            MessageBox.Show("Status: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog(Date.Now & ":" & ex.Message)
            CloseFile()
        End Try
    End Sub
End Class
