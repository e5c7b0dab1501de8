' Runs one metered delivery on a single register of a meter reached through a late-bound serial
' port object. It then turns the replies into a printable meter block, an amounts list and, for
' four configured modes, a stored meter record. The command order is fixed: select the register,
' send a preset or P000000, select again and send GOGO. It then polls until a D reply sets
' boolCancelRead and both finished flags, after which the Q and T replies are parsed. ProcessMeter
' holds the whole sequence inline, while setIntialValues, SetPresetValues and GetDeliveryData
' spread it over smaller subs. All state sits in shared fields, and each step is logged to a daily
' file.
Imports System.Management
Imports System.IO
Imports System.IO.Ports
Imports RenroRia
Imports Energy_Trac.InvoiceMeter

''' <summary>
''' Every member is Shared, so a process holds one delivery state at a time. The fields below
''' persist between calls, which is why each entry point clears them before starting.
''' </summary>
Public Class cls8000

    ''' <summary>
    ''' Per-register delivery values, with suffix 1 for register 1 and 2 for register 2. Only the
    ''' sale number, start time, net volume and totalizer are filled from meter replies. The truck
    ''' and driver numbers stay as cleared and reach the record as empty strings.
    ''' </summary>
    Private Shared strStartTime1 As String = ""
    Private Shared strEndTime1 As String = ""
    Private Shared strProductCode1 As String = ""
    Private Shared strTruckNumber1 As String = ""
    Private Shared strDriverNumber1 As String = ""
    Private Shared strSaleNumber1 As String = ""
    Private Shared strNetVolume1 As String = ""
    Private Shared strGrossVolume1 As String = ""
    ''' <summary>
    ''' Totalizer text as parsed from the T reply, with a decimal point put before its last digit.
    ''' ProcessMeterBlock later drops one leading and one trailing zero from it before converting it
    ''' to Decimal.
    ''' </summary>
    Private Shared strNetTotalizer1 As String = ""
    Private Shared strNetTotalizer2 As String = ""
    Private Shared strStartTime2 As String = ""
    Private Shared strEndTime2 As String = ""
    Private Shared strProductCode2 As String = ""
    Private Shared strTruckNumber2 As String = ""
    Private Shared strDriverNumber2 As String = ""
    Private Shared strSaleNumber2 As String = ""
    Private Shared strNetVolume2 As String = ""
    Private Shared strGrossVolume2 As String = ""

    'added for Meter Reading
    Private Shared intECountMeter1Row As Integer
    ''' <summary>
    ''' Row counters paired with the reading arrays; both entry points set them back to 0.
    ''' </summary>
    Private Shared intECountMeter2Row As Integer

    Private Shared strMeterReading1 As String = ""
    Private Shared strMeterReading2 As String = ""

    ''' <summary>
    ''' Backing stores for the MeterValues and MeterBlock properties. The abort paths set both to
    ''' Nothing, while the finished block and amounts are handed to clsMeterInterface instead.
    ''' </summary>
    Private Shared arrMeterValues As System.Array
    Private Shared arrMeterBlock As System.Array
    ''' <summary>
    ''' Bounds (100, 2) give 101 rows of three columns each. ProcessMeter and setIntialValues
    ''' overwrite every cell with an empty string at the start of a delivery.
    ''' </summary>
    Private Shared arrECountMeterReading1(100, 2) As Object
    Private Shared arrECountMeterReading2(100, 2) As Object
    Private Shared boolResetFlag1 As Boolean
    Private Shared boolResetFlag2 As Boolean
    ''' <summary>
    ''' Set True by an R reply and False by a D reply in PollCommDevice, for whichever register is
    ''' in use.
    ''' </summary>
    Private Shared boolECountMeter1DelStarted As Boolean
    Private Shared boolECountMeter2DelStarted As Boolean
    Private Shared strCurrentReading1 As String = ""
    Private Shared strCurrentReading2 As String = ""
    ''' <summary>
    ''' Set True by a D reply. The delivery loops treat it as a request to read the final data, but
    ''' only go on when both finished flags are also True; otherwise the loop clears it again.
    ''' </summary>
    Private Shared boolCancelRead As Boolean = False
    ''' <summary>
    ''' Reply buffer, public to the rest of the program. Inside this class it is only cleared or cut
    ''' down from its own text, so PollCommDevice depends on it being filled from outside while
    ''' DoEvents lets other events run. Code clears it before each command so that the next wait
    ''' sees only the new reply.
    ''' </summary>
    Public Shared strReturnValue As String = ""
    ''' <summary>
    ''' Set True on each status pass of a delivery loop and back to False once the loop ends
    ''' normally.
    ''' </summary>
    Private Shared boolStatusRequest As Boolean = False
    ''' <summary>
    ''' Set when a non-zero preset is sent; the matching PresetReached flag is reset to False at the
    ''' same time.
    ''' </summary>
    Private Shared boolMeter1Preset As Boolean
    Private Shared boolMeter2Preset As Boolean
    Private Shared boolMeter1PresetReached As Boolean
    Private Shared boolMeter2PresetReached As Boolean
    ''' <summary>
    ''' At start the register in use is marked unfinished and the other one finished. A D reply then
    ''' sets both True, which is the condition the delivery loops and PollCommDevice test together.
    ''' </summary>
    Private Shared boolMeter1Finished As Boolean
    Private Shared boolMeter2Finished As Boolean
    ''' <summary>
    ''' Raised for the duration of one status poll of the register in use and dropped again right
    ''' after it.
    ''' </summary>
    Private Shared boolMeter1Active As Boolean = False
    Private Shared boolMeter2Active As Boolean = False

    ''' <summary>
    ''' Single shared instance that ProcessMeterBlock uses to insert the meter record.
    ''' </summary>
    Private Shared objclsInvoice As New clsInvoice
    ''' <summary>
    ''' Given to InsertInvoiceMeterRecord and used as the message of the exception thrown when that
    ''' call returns False.
    ''' </summary>
    Private Shared strErrMsg As String = ""

    ''' <summary>
    ''' Log file handles, opened and closed again around each WriteLog call rather than held open.
    ''' </summary>
    Public Shared fileStream As FileStream
    Public Shared streamWriter As StreamWriter

    ''' <summary>
    ''' Exposes this class's own values array. The only writes in this class set it to Nothing when
    ''' a delivery is aborted.
    ''' </summary>
    Public Shared Property MeterValues() As System.Array
        Get
            Return arrMeterValues
        End Get
        Set(ByVal Value As System.Array)
            arrMeterValues = Value
        End Set
    End Property

    ''' <summary>
    ''' Counterpart of MeterValues for the meter block, likewise cleared only on abort.
    ''' </summary>
    Public Shared Property MeterBlock() As System.Array
        Get
            Return arrMeterBlock
        End Get
        Set(ByVal Value As System.Array)
            arrMeterBlock = Value
        End Set
    End Property

    ''' <summary>
    ''' Runs a whole delivery in one call: it resets state, prepares the form, starts the selected
    ''' register, loops until the delivery completes or is aborted, then parses the Q and T replies
    ''' and records the result. Commands are sent only when exactly one of boolUseMeter1 and
    ''' boolUseMeter2 is True. With both or neither set, the loop only reacts to abort, Esc or a
    ''' boolCancelRead that is already True.
    ''' </summary>
    Public Shared Sub ProcessMeter(ByVal comPort As Object, ByRef InvoiceMeter As InvoiceMeter)
        Dim strPreset1 As String
        Dim strPreset2 As String

        ' Shared fields keep the last delivery's values, so they are cleared first. Otherwise a
        ' register that returns nothing would write the previous volume and totalizer into the new
        ' record.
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

        ' comPort is typed Object, so these members are bound at run time. Settings, RThreshold,
        ' PortOpen and Output are those of the MSComm control, and an RThreshold of 1 raises a
        ' receive event for each character that arrives.
        comPort.Settings = "19200,N,8,1"
        comPort.RThreshold = 1
        ' Opens the port only when it is closed, so a port left open by an earlier call is reused
        ' as it is.
        If comPort.PortOpen = False Then comPort.PortOpen = True

        ' Resets the per-register progress flags; PollCommDevice sets DelStarted again once the
        ' meter answers R.
        boolResetFlag1 = True
        boolResetFlag2 = True
        boolECountMeter1DelStarted = False
        boolECountMeter2DelStarted = False
        boolMeter1Preset = False
        boolMeter2Preset = False

        ' UBound on dimension 1 is 100, so the loop clears rows 0 through 100.
        For i = 0 To UBound(arrECountMeterReading1, 1)
            arrECountMeterReading1(i, 0) = ""
            arrECountMeterReading1(i, 1) = ""
            arrECountMeterReading1(i, 2) = ""
        Next

        For i = 0 To UBound(arrECountMeterReading2, 1)
            arrECountMeterReading2(i, 0) = ""
            arrECountMeterReading2(i, 1) = ""
            arrECountMeterReading2(i, 2) = ""
        Next

        intECountMeter1Row = 0
        intECountMeter2Row = 0

        ' With register 1 alone, the gasoline summary box is shown. The nested If then hides all
        ' four controls again when ShowLCProgress is N or MeterType is 4, so that test overrides
        ' the visibility set just above.
        If boolUseMeter1 = True And boolUseMeter2 = False Then
            InvoiceMeter.Label6.Visible = False 'added
            InvoiceMeter.Label7.Visible = False 'added
            InvoiceMeter.txtGasolineSummary.Visible = True 'added
            InvoiceMeter.txtDistillateSummary.Visible = False 'added

            InvoiceMeter.Label6.Enabled = False 'added
            InvoiceMeter.Label7.Enabled = False 'added
            InvoiceMeter.txtGasolineSummary.Enabled = True 'added
            InvoiceMeter.txtDistillateSummary.Enabled = False 'added

            If (Trim(Startup.objConfiguration.ShowLCProgress) = "N") Or _
               (Startup.objConfiguration.MeterType = 4) Then
                'MIDCOM 8000
                InvoiceMeter.Label6.Visible = False
                InvoiceMeter.Label7.Visible = False
                InvoiceMeter.txtGasolineSummary.Visible = False
                InvoiceMeter.txtDistillateSummary.Visible = False

                InvoiceMeter.Label6.Enabled = False
                InvoiceMeter.Label7.Enabled = False
                InvoiceMeter.txtGasolineSummary.Enabled = False
                InvoiceMeter.txtDistillateSummary.Enabled = False
            End If

            ' Marking register 2 finished from the outset leaves only register 1 to complete.
            boolMeter1Finished = False
            boolMeter2Finished = True
        Else
            ' With both flags True or both False, neither branch runs, and the finished flags keep
            ' whatever values they held before.
            If boolUseMeter1 = False And boolUseMeter2 = True Then
                InvoiceMeter.Label6.Visible = False 'added
                InvoiceMeter.Label7.Visible = False 'added
                InvoiceMeter.txtGasolineSummary.Visible = False 'added
                InvoiceMeter.txtDistillateSummary.Visible = True 'added

                InvoiceMeter.Label6.Enabled = False 'added
                InvoiceMeter.Label7.Enabled = False 'added
                InvoiceMeter.txtGasolineSummary.Enabled = False 'added
                InvoiceMeter.txtDistillateSummary.Enabled = True 'added

                If (Trim(Startup.objConfiguration.ShowLCProgress) = "N") Or _
                   (Startup.objConfiguration.MeterType = 4) Then
                    'MIDCOM 8000
                    InvoiceMeter.Label6.Visible = False
                    InvoiceMeter.Label7.Visible = False
                    InvoiceMeter.txtGasolineSummary.Visible = False
                    InvoiceMeter.txtDistillateSummary.Visible = False

                    InvoiceMeter.Label6.Enabled = False
                    InvoiceMeter.Label7.Enabled = False
                    InvoiceMeter.txtGasolineSummary.Enabled = False
                    InvoiceMeter.txtDistillateSummary.Enabled = False
                End If

                boolMeter1Finished = True
                boolMeter2Finished = False
            End If
        End If

        ' Both pictures load the same bitmap from the program folder. ProcessMeter has no handler
        ' here, so a missing file throws out of the method before any command is sent.
        If boolUseMeter1 = True Then
            InvoiceMeter.lblGasolinePicture.Visible = True 'added
            InvoiceMeter.lblGasolinePicture.Refresh() 'added
            InvoiceMeter.picGasoline.Visible = True 'added
            InvoiceMeter.picGasoline.Image = New Bitmap(System.IO.Path.Combine(Application.StartupPath, "midcom8000.bmp")) 'added
            InvoiceMeter.picGasoline.Refresh() 'added
        End If

        If boolUseMeter2 = True Then
            InvoiceMeter.lblDistillatePicture.Visible = True 'added
            InvoiceMeter.lblDistillatePicture.Refresh() 'added
            InvoiceMeter.picDistillate.Visible = True 'added
            InvoiceMeter.picDistillate.Image = New Bitmap(System.IO.Path.Combine(Application.StartupPath, "midcom8000.bmp")) 'added
            InvoiceMeter.picDistillate.Refresh() 'added
        End If

        ' Register 1 start-up: choose the preset command, then select the register again and send
        ' GOGO, pausing after each register selection.
        If boolUseMeter1 = True And boolUseMeter2 = False Then
            WriteLog(CStr(Now) & ":Meter1 is ready to Communicate." & vbNewLine & CStr(Now) & ":If preset is true, send the host command with the preset amount.")

            ' A Nothing, blank or zero preset leads to the P000000 command; only a non-zero value
            ' is sent as a preset.
            If Not (strECountMeter1Preset Is Nothing) Then
                ' AndAlso keeps CType away from a blank string. Text that does not convert to
                ' Integer still throws, and no handler here catches it.
                If strECountMeter1Preset.Trim() <> "" AndAlso CType(strECountMeter1Preset.Trim(), Integer) <> 0 Then
                    ' Dots are stripped and the result is written back into the shared preset. A
                    ' preset of 150.0 passes the zero test as 150, becomes 1500 and is sent as
                    ' P00001500, and a later call would see 1500.
                    strECountMeter1Preset = strECountMeter1Preset.Replace(".", "")
                    strECountMeter1Preset.PadLeft(5, "0")
                    boolMeter1PresetReached = False
                    boolMeter1Preset = True

                    ' The command is P followed by the preset zero-padded to eight characters,
                    ' nine characters in all.
                    strPreset1 = "P" & strECountMeter1Preset.Trim().PadLeft(8, "0")

                    Try
                        WriteLog(CStr(Now) & ": Select Register 1.")
                        ' Each command is plain text ending in CR LF. The digit selects the
                        ' register that the following commands address.
                        comPort.Output = "1" & vbCrLf
                    Catch ex As Exception
                        WriteLog(ex.Message)
                        CloseFile()
                        WriteLog(ex.Message)
                        CloseFile()
                        MsgBox("Connection: " & ex.Message)
                    End Try

                    ' Whatever arrives during the one-second pause is dropped by clearing
                    ' strReturnValue, so it cannot be taken as the reply to the next command.
                    System.Threading.Thread.Sleep(1000)
                    strReturnValue = ""

                    Try
                        WriteLog(CStr(Now) & ": Setting preset, volume, product. Forcing host mode. " & strPreset1)
                        comPort.Output = strPreset1 & vbCrLf
                    Catch ex As Exception
                        WriteLog(ex.Message)
                        CloseFile()
                        MsgBox("Preset: " & ex.Message)
                    End Try

                    System.Threading.Thread.Sleep(1000)
                    strReturnValue = ""
                Else
                    Try
                        WriteLog(CStr(Now) & ": Select Register 1.")
                        comPort.Output = "1" & vbCrLf
                    Catch ex As Exception
                        WriteLog(ex.Message)
                        CloseFile()
                        MsgBox("Connection: " & ex.Message)
                    End Try

                    System.Threading.Thread.Sleep(1000)
                    strReturnValue = ""

                    Try
                        WriteLog(CStr(Now) & ": Setting preset, volume, product. Forcing host mode. P000000")
                        comPort.Output = "P000000" & vbCrLf
                    Catch ex As Exception
                        WriteLog(ex.Message)
                        CloseFile()
                        MsgBox("Zero Preset: " & ex.Message)
                    End Try

                    strReturnValue = ""
                End If
            Else
                Try
                    WriteLog(CStr(Now) & ": Select Register 1.")
                    comPort.Output = "1" & vbCrLf
                Catch ex As Exception
                    WriteLog(ex.Message)
                    CloseFile()
                    MsgBox("Connection: " & ex.Message)
                End Try

                System.Threading.Thread.Sleep(1000)
                strReturnValue = ""

                Try
                    WriteLog(CStr(Now) & ": Setting preset, volume, product. Forcing host mode. P000000")
                    comPort.Output = "P000000" & vbCrLf
                Catch ex As Exception
                    WriteLog(ex.Message)
                    CloseFile()
                    MsgBox("Zero Preset: " & ex.Message)
                End Try

                strReturnValue = ""
            End If

            ' GOGO always follows a fresh register selection, whichever preset branch ran.
            Try
                WriteLog(CStr(Now) & ": Select Register 1.")
                comPort.Output = "1" & vbCrLf
            Catch ex As Exception
                WriteLog(ex.Message)
                CloseFile()
                MsgBox("Connection: " & ex.Message)
            End Try

            System.Threading.Thread.Sleep(1000)
            strReturnValue = ""

            Try
                WriteLog(CStr(Now) & ": Sending GOGO Command. It will Start delivery and open valves.")
                comPort.Output = "GOGO" & vbCrLf
            Catch ex As Exception
                WriteLog(ex.Message)
                CloseFile()
                MsgBox("Go Command: " & ex.Message)
            End Try

            Try
                ' Waits for the first reply to GOGO. An R marks register 1's delivery as started,
                ' and a D ends it at once.
                PollCommDevice(InvoiceMeter, InvoiceMeter.MSComm1)
            Catch ex As Exception
                WriteLog(ex.Message)
                CloseFile()
            End Try

            strReturnValue = ""
        End If

        ' Register 2 start-up, in the same command order as register 1.
        If boolUseMeter1 = False And boolUseMeter2 = True Then
            WriteLog(CStr(Now) & ":Meter2 is ready to Communicate." & vbNewLine & CStr(Now) & ":If preset is true, send the host command with the preset amount.")

            If Not (strECountMeter2Preset Is Nothing) Then
                If strECountMeter2Preset.Trim() <> "" And CType(strECountMeter2Preset.Trim(), Integer) <> 0 Then
                    strECountMeter2Preset.Replace(".", "")
                    strECountMeter2Preset.PadLeft(5, "0")
                    boolMeter2PresetReached = False
                    boolMeter2Preset = True
                    ' For example, a preset of 75 becomes P00000075.
                    strPreset2 = "P" & strECountMeter2Preset.Trim().PadLeft(8, "0")

                    Try
                        WriteLog(CStr(Now) & ": Select Register 2.")
                        ' Selecting register 2 before both the preset and GOGO mirrors the
                        ' register 1 sequence.
                        comPort.Output = "2" & vbCrLf
                    Catch ex As Exception
                        WriteLog(ex.Message)
                        CloseFile()
                        MsgBox("Connection: " & ex.Message)
                    End Try

                    System.Threading.Thread.Sleep(1000)
                    strReturnValue = ""

                    Try
                        WriteLog(CStr(Now) & ": Setting preset, volume, product. Forcing host mode. " & strPreset2)
                        comPort.Output = strPreset2 & vbCrLf
                    Catch ex As Exception
                        WriteLog(ex.Message)
                        CloseFile()
                        MsgBox("Preset: " & ex.Message)
                    End Try

                    System.Threading.Thread.Sleep(1000)
                    strReturnValue = ""
                Else
                    Try
                        WriteLog(CStr(Now) & ": Select Register 2.")
                        comPort.Output = "2" & vbCrLf
                    Catch ex As Exception
                        WriteLog(ex.Message)
                        CloseFile()
                        MsgBox("Connection: " & ex.Message)
                    End Try

                    System.Threading.Thread.Sleep(1000)
                    strReturnValue = ""

                    Try
                        WriteLog(CStr(Now) & ": Setting preset, volume, product. Forcing host mode. P000000")
                        comPort.Output = "P000000" & vbCrLf
                    Catch ex As Exception
                        WriteLog(ex.Message)
                        CloseFile()
                        MsgBox("Zero Preset: " & ex.Message)
                    End Try

                    strReturnValue = ""
                End If
            Else
                Try
                    WriteLog(CStr(Now) & ": Select Register 2.")
                    comPort.Output = "2" & vbCrLf
                Catch ex As Exception
                    WriteLog(ex.Message)
                    CloseFile()
                    MsgBox("Connection: " & ex.Message)
                End Try

                System.Threading.Thread.Sleep(1000)
                strReturnValue = ""

                Try
                    WriteLog(CStr(Now) & ": Setting preset, volume, product. Forcing host mode. P000000")
                    comPort.Output = "P000000" & vbCrLf
                Catch ex As Exception
                    WriteLog(ex.Message)
                    CloseFile()
                    MsgBox("Zero Preset: " & ex.Message)
                End Try

                strReturnValue = ""
            End If

            Try
                WriteLog(CStr(Now) & ": Select Register 2.")
                comPort.Output = "2" & vbCrLf
            Catch ex As Exception
                WriteLog(ex.Message)
                CloseFile()
                MsgBox("Connection: " & ex.Message)
            End Try

            System.Threading.Thread.Sleep(1000)
            strReturnValue = ""

            Try
                WriteLog(CStr(Now) & ": Sending GOGO Command. It will Start delivery and open valves.")
                comPort.Output = "GOGO" & vbCrLf
            Catch ex As Exception
                WriteLog(ex.Message)
                CloseFile()
                MsgBox("Go Command: " & ex.Message)
            End Try

            Try
                PollCommDevice(InvoiceMeter, InvoiceMeter.MSComm1)
            Catch ex As Exception
                WriteLog(ex.Message)
                CloseFile()
            End Try

            strReturnValue = ""
        End If

        ' Each pass checks, in order, an abort request, a finished delivery and the Esc key, then
        ' polls the meter once. Only the finished-delivery path and a Q-less reply leave through
        ' Exit While; the two abort paths return directly.
        While True
            ' Abort sends Z to the register in use, closes the port and the form and returns. This
            ' skips the reset after the loop, so boolCancelRead and boolStatusRequest keep their
            ' current values.
            If boolAbortPressed = True Then
                If boolUseMeter1 = True And boolUseMeter2 = False Then
                    Try
                        WriteLog(CStr(Now) & ": Select Register 1.")
                        comPort.Output = "1" & vbCrLf
                    Catch ex As Exception
                        MsgBox("Connection: " & ex.Message)
                    End Try

                    System.Threading.Thread.Sleep(1000)
                    strReturnValue = ""

                    Try
                        WriteLog(CStr(Now) & ": Sending Z Command. It will End delivery and print.")
                        comPort.Output = "Z" & vbCrLf
                    Catch ex As Exception
                        WriteLog(ex.Message)
                        CloseFile()
                        MsgBox("End Delivery: " & ex.Message)
                    End Try

                    strReturnValue = ""
                End If

                If boolUseMeter1 = False And boolUseMeter2 = True Then
                    Try
                        WriteLog(CStr(Now) & ": Select Register 2.")
                        comPort.Output = "2" & vbCrLf
                    Catch ex As Exception
                        WriteLog(ex.Message)
                        CloseFile()
                        MsgBox("Connection: " & ex.Message)
                    End Try

                    System.Threading.Thread.Sleep(1000)
                    strReturnValue = ""

                    Try
                        WriteLog(CStr(Now) & ": Sending Z Command. It will End delivery and print.")
                        comPort.Output = "Z" & vbCrLf
                    Catch ex As Exception
                        WriteLog(ex.Message)
                        CloseFile()
                        MsgBox("End Delivery: " & ex.Message)
                    End Try

                    strReturnValue = ""
                End If

                ' The port is closed before WriteLastUsed and the form's Close. The MeterValues
                ' and MeterBlock set here are this class's own properties, not the ones on
                ' clsMeterInterface.
                comPort.PortOpen = False

                MeterValues = Nothing
                MeterBlock = Nothing
                InvoiceMeter.WriteLastUsed()

                InvoiceMeter.Close()
                Exit Sub
            End If

            ' The final read happens only once D has set boolCancelRead and both finished flags.
            ' The Q reply supplies the sale number, start time and volume, and the T reply
            ' supplies the totalizer.
            If boolCancelRead = True Then
                If boolMeter1Finished = True And boolMeter2Finished = True Then

                    If boolUseMeter1 = True And boolUseMeter2 = False Then
                        Try
                            WriteLog(CStr(Now) & ": Select Register 1.")
                            comPort.Output = "1" & vbCrLf
                        Catch ex As Exception
                            WriteLog(ex.Message)
                            CloseFile()
                            MsgBox("Connection: " & ex.Message)
                        End Try

                        ' The pause plus DoEvents give the form time to handle anything that
                        ' arrived after the selection, which the following clear then discards.
                        System.Threading.Thread.Sleep(1000)

                        System.Windows.Forms.Application.DoEvents()
                        strReturnValue = ""

                        Try
                            WriteLog(CStr(Now) & ": Sending Q Command. It will Determine delivery data.")
                            comPort.Output = "Q" & vbCrLf
                        Catch ex As Exception
                            WriteLog(ex.Message)
                            CloseFile()
                            MsgBox("Query: " & ex.Message)
                        End Try

                        System.Threading.Thread.Sleep(1000)
                        System.Windows.Forms.Application.DoEvents()

                        Try
                            PollCommDevice(InvoiceMeter, InvoiceMeter.MSComm1)
                        Catch ex As Exception
                            WriteLog(ex.Message)
                            CloseFile()
                        End Try

                        ' Drops everything before the first Q, matched in either case under
                        ' CompareMethod.Text. The positions used below count from that Q as 1. A
                        ' reply with no Q ends the loop without writing a record.
                        If InStr(strReturnValue, "Q", CompareMethod.Text) = 0 Then Exit While
                        strReturnValue = Mid(strReturnValue, InStr(strReturnValue, "Q", CompareMethod.Text))
                        WriteLog(CStr(Now) & ": Meter1 QueryData - " & strReturnValue)

                        ' Splitting on CR gives the reply's lines, and result(5), the sixth part,
                        ' is taken as the sale number. A reply with fewer than six parts throws
                        ' IndexOutOfRangeException, which nothing in ProcessMeter catches.
                        Dim result() As String = strReturnValue.Split(Chr(13))

                        strSaleNumber1 = result(5)
                        ' Spaces and dashes become zeros, so a field such as " 12-4" turns into
                        ' 01204.
                        strSaleNumber1 = strSaleNumber1.Replace(" ", "0")
                        strSaleNumber1 = strSaleNumber1.Replace("-", "0")

                        strReturnValue.Replace(Chr(13), "")
                        strReturnValue.Replace(Chr(10), "")

                        ' Positions count from the Q. Characters 4-5, 6-7 and 8-9 are joined with
                        ' slashes, and 12-13 and 14-15 with a colon. Each part is trimmed and
                        ' padded to two digits, so a part read as " 7" prints as 07.
                        strStartTime1 = Mid(strReturnValue, 4, 2).Trim().PadLeft(2, "0") & "/" & Mid(strReturnValue, 6, 2).Trim().PadLeft(2, "0") & "/" & Mid(strReturnValue, 8, 2).Trim().PadLeft(2, "0") & " " & Mid(strReturnValue, 12, 2).Trim().PadLeft(2, "0") & ":" & Mid(strReturnValue, 14, 2).Trim().PadLeft(2, "0")
                        ' Net volume is the ten characters from position 21, with dashes dropped
                        ' and spaces trimmed, so "  ---125.0" yields 125.0.
                        strNetVolume1 = Mid(strReturnValue, 21, 10)
                        strNetVolume1 = strNetVolume1.Replace("-", "").Trim()

                        System.Threading.Thread.Sleep(1000)
                        ' to clear contents of the array.
                        System.Array.Clear(result, 0, result.Length)

                        ' Cleared so that the wait after T sees only the totalizer reply.
                        strReturnValue = ""

                        Try
                            WriteLog(CStr(Now) & ": Sending T Command. It will Determine Totalizer Readings.")
                            ' T is sent without a new register selection, relying on the one made
                            ' before Q.
                            comPort.Output = "T" & vbCrLf
                        Catch ex As Exception
                            WriteLog(ex.Message)
                            CloseFile()
                            MsgBox("Line Feed: " & ex.Message)
                        End Try

                        System.Threading.Thread.Sleep(1000)
                        System.Windows.Forms.Application.DoEvents()

                        Try
                            PollCommDevice(InvoiceMeter, InvoiceMeter.MSComm1)
                        Catch ex As Exception
                            WriteLog(ex.Message)
                            CloseFile()
                        End Try

                        ' A blank T reply leaves strNetTotalizer1 empty as cleared at the start.
                        ' ProcessMeterBlock then leaves the totalizer entry of the block empty.
                        If strReturnValue.Trim() <> "" Then
                            strReturnValue.Replace(Chr(13), "")
                            strReturnValue.Replace(Chr(10), "")

                            ' Register 1's totalizer is characters 4 through 13, trimmed, with a
                            ' point put before the last digit, so 0012345 becomes 001234.5.
                            strNetTotalizer1 = Mid(strReturnValue, 4, 10).Trim()
                            strNetTotalizer1 = Mid(strNetTotalizer1, 1, strNetTotalizer1.Length - 1) & "." & Mid(strNetTotalizer1, strNetTotalizer1.Length, 1)
                            WriteLog(CStr(Now) & ":Totalizer1 = " & strNetTotalizer1)
                        End If
                    End If

                    If boolUseMeter1 = False And boolUseMeter2 = True Then
                        Try
                            WriteLog(CStr(Now) & ": Select Register 2.")
                            comPort.Output = "2" & vbCrLf
                        Catch ex As Exception
                            WriteLog(ex.Message)
                            CloseFile()
                            MsgBox("Connection: " & ex.Message)
                        End Try

                        System.Threading.Thread.Sleep(1000)
                        System.Windows.Forms.Application.DoEvents()
                        strReturnValue = ""

                        Try
                            WriteLog(CStr(Now) & ": Sending Q Command. It will Determine delivery data.")
                            comPort.Output = "Q" & vbCrLf
                        Catch ex As Exception
                            WriteLog(ex.Message)
                            CloseFile()
                            MsgBox("Query: " & ex.Message)
                        End Try

                        System.Threading.Thread.Sleep(1000)
                        System.Windows.Forms.Application.DoEvents()

                        Try
                            PollCommDevice(InvoiceMeter, InvoiceMeter.MSComm1)
                        Catch ex As Exception
                            WriteLog(ex.Message)
                            CloseFile()
                        End Try

                        ' Exit While here skips ProcessMeterBlock and ProcessAmounts. The code
                        ' after the loop then closes the port and the form.
                        If InStr(strReturnValue, "Q", CompareMethod.Text) = 0 Then Exit While
                        strReturnValue = Mid(strReturnValue, InStr(strReturnValue, "Q", CompareMethod.Text))
                        WriteLog(CStr(Now) & ": Meter2 QueryData - " & strReturnValue)

                        Dim result2() As String = strReturnValue.Split(Chr(13))

                        ' Register 2 takes its sale number from the last CR-separated part,
                        ' trimmed, rather than the sixth part used for register 1, so a short
                        ' reply does not throw here.
                        strSaleNumber2 = result2(UBound(result2)).Trim()

                        strSaleNumber2 = strSaleNumber2.Replace(" ", "0")
                        strSaleNumber2 = strSaleNumber2.Replace("-", "0")


                        strReturnValue.Replace(Chr(13), "")
                        strReturnValue.Replace(Chr(10), "")

                        strStartTime2 = Mid(strReturnValue, 4, 2).Trim().PadLeft(2, "0") & "/" & Mid(strReturnValue, 6, 2).Trim().PadLeft(2, "0") & "/" & Mid(strReturnValue, 8, 2).Trim().PadLeft(2, "0") & " " & Mid(strReturnValue, 12, 2).Trim().PadLeft(2, "0") & ":" & Mid(strReturnValue, 14, 2).Trim().PadLeft(2, "0")
                        strNetVolume2 = Mid(strReturnValue, 21, 10)
                        strNetVolume2 = strNetVolume2.Replace("-", "").Trim()

                        strReturnValue = ""
                        System.Array.Clear(result2, 0, result2.Length)

                        Try
                            WriteLog(CStr(Now) & ": Sending T Command. It will Determine Totalizer Readings.")
                            comPort.Output = "T" & vbCrLf
                        Catch ex As Exception
                            WriteLog(ex.Message)
                            CloseFile()
                            MsgBox("Line Feed: " & ex.Message)
                        End Try

                        System.Threading.Thread.Sleep(1000)
                        System.Windows.Forms.Application.DoEvents()

                        Try
                            PollCommDevice(InvoiceMeter, InvoiceMeter.MSComm1)
                        Catch ex As Exception
                            WriteLog(ex.Message)
                            CloseFile()
                        End Try

                        If strReturnValue.Trim() <> "" Then
                            strReturnValue.Replace(Chr(13), "")
                            strReturnValue.Replace(Chr(10), "")

                            ' Register 2 reads its totalizer from characters 16 through 25 of the
                            ' T reply, a different offset from register 1, then inserts the point
                            ' the same way.
                            strNetTotalizer2 = Mid(strReturnValue, 16, 10).Trim()
                            strNetTotalizer2 = Mid(strNetTotalizer2, 1, strNetTotalizer2.Length - 1) & "." & Mid(strNetTotalizer2, strNetTotalizer2.Length, 1)
                            WriteLog(CStr(Now) & ":Totalizer2 = " & strNetTotalizer2)
                        End If

                        System.Threading.Thread.Sleep(1000)
                    End If

                    ' ProcessMeterBlock runs first because it replaces blank volumes with 0.0,
                    ' which ProcessAmounts then copies into its strings. If the record insert
                    ' fails, its exception leaves ProcessMeter before the port-closing code after
                    ' the loop.
                    ProcessMeterBlock()
                    ProcessAmounts()


                    ' Cleared so the next delivery starts with an empty buffer.
                    strCurrentReading1 = ""
                    strReturnValue = ""
                    Exit While
                Else
                    ' A boolCancelRead seen before both registers are finished is dropped, so only
                    ' a later D reply can trigger the final read.
                    boolCancelRead = False
                End If
            End If

            ' DoEvents lets the form process pending input before boolInterrupt and boolEscPressed
            ' are read.
            System.Windows.Forms.Application.DoEvents()
            If boolInterrupt = True Then
                If boolEscPressed = True Then
                    ' Yes runs the same Z, close and return sequence as the abort flag. No clears
                    ' boolEscPressed so the question is not asked again on the next pass, while
                    ' boolInterrupt is left as it is.
                    If MsgBox("You have pressed the Close key which will allow you to abort the delivery." & vbCr & _
                                "Do you want to abort?", MsgBoxStyle.YesNo, "Warning!") = MsgBoxResult.Yes Then
                        'Abort Delivery
                        If boolUseMeter1 = True And boolUseMeter2 = False Then
                            Try
                                WriteLog(CStr(Now) & ": Select Register 1.")
                                comPort.Output = "1" & vbCrLf
                            Catch ex As Exception
                                WriteLog(ex.Message)
                                CloseFile()
                                MsgBox("Connection: " & ex.Message)
                            End Try

                            System.Threading.Thread.Sleep(1000)

                            strReturnValue = ""
                            Try
                                WriteLog(CStr(Now) & ": Sending Z Command. It will End delivery and print.")
                                comPort.Output = "Z" & vbCrLf
                            Catch ex As Exception
                                WriteLog(ex.Message)
                                CloseFile()
                                MsgBox("End Delivery: " & ex.Message)
                            End Try

                            strReturnValue = ""
                        End If

                        If boolUseMeter1 = False And boolUseMeter2 = True Then

                            Try
                                WriteLog(CStr(Now) & ": Select Register 2.")
                                comPort.Output = "2" & vbCrLf
                            Catch ex As Exception
                                WriteLog(ex.Message)
                                CloseFile()
                                MsgBox("Connection: " & ex.Message)
                            End Try

                            System.Threading.Thread.Sleep(1000)

                            strReturnValue = ""

                            Try
                                WriteLog(CStr(Now) & ": Sending Z Command. It will End delivery and print.")
                                comPort.Output = "Z" & vbCrLf
                            Catch ex As Exception
                                WriteLog(ex.Message)
                                CloseFile()
                                MsgBox("End Delivery: " & ex.Message)
                            End Try

                            strReturnValue = ""
                        End If

                        comPort.PortOpen = False

                        MeterValues = Nothing
                        MeterBlock = Nothing
                        InvoiceMeter.WriteLastUsed()

                        InvoiceMeter.Close()
                        Exit Sub
                    Else
                        boolEscPressed = False
                    End If
                End If
            End If

            ' The 100 ms pause paces the status passes. Together with the poll's own bounded wait,
            ' it sets how often the loop checks abort and Esc.
            boolStatusRequest = True
            System.Threading.Thread.Sleep(100)

            'boolMeter1Active And boolMeter2Active = false to start
            'boolMeter1Finished And boolMeter2Finished = false to start
            If boolUseMeter1 = True And boolUseMeter2 = False Then
                If boolMeter1Finished = False Then
                    boolMeter1Active = True
                    boolMeter2Active = False
                    System.Windows.Forms.Application.DoEvents()

                    Try
                        PollCommDevice(InvoiceMeter, InvoiceMeter.MSComm1)
                    Catch ex As Exception
                        WriteLog(ex.Message)
                        CloseFile()
                    End Try

                    strReturnValue = ""

                    If boolMeter1Active = True Then
                        boolMeter1Active = False
                    End If
                End If
            End If

            If boolUseMeter1 = False And boolUseMeter2 = True Then
                If boolMeter2Finished = False Then
                    boolMeter2Active = True
                    boolMeter1Active = False

                    Try
                        WriteLog(CStr(Now) & ": Select Register 2.")
                        comPort.Output = "2" & vbCrLf
                    Catch ex As Exception
                        WriteLog(ex.Message)
                        CloseFile()
                        MsgBox("Connection: " & ex.Message)
                    End Try

                    System.Threading.Thread.Sleep(100)
                    strReturnValue = ""

                    System.Windows.Forms.Application.DoEvents()

                    Try
                        PollCommDevice(InvoiceMeter, InvoiceMeter.MSComm1)
                    Catch ex As Exception
                        WriteLog(ex.Message)
                        CloseFile()
                    End Try

                    strReturnValue = ""

                    If boolMeter2Active = True Then
                        boolMeter2Active = False
                    End If
                End If
            End If
        End While

        ' Reached only through Exit While, after a completed read or a Q-less reply. The flags and
        ' buffer are reset for the next delivery.
        boolStatusRequest = False
        boolCancelRead = False
        strReturnValue = ""

        ' The port is closed only if it is still open, and then the form is closed.
        If comPort.PortOpen = True Then comPort.PortOpen = False
        InvoiceMeter.Close()
    End Sub

    ''' <summary>
    ''' Waits a bounded time, in 100 ms steps, for strReturnValue to become non-blank. A reply of
    ''' exactly R or D updates the delivery flags and returns at once. Any other non-blank text ends
    ''' the loop through its condition and stays in strReturnValue, which is how the Q and T replies
    ''' reach their parsers.
    ''' </summary>
    Private Shared Sub PollCommDevice(ByRef InvoiceMeter As InvoiceMeter, ByVal comPort As Object)
        Dim intCounter As Integer = 0

        While strReturnValue.Trim() = ""
            ' During the final Q and T reads, boolCancelRead and both finished flags are still
            ' True, so this returns at once when the buffer is blank. The one-second pause before
            ' each of those calls is what gives the reply time to arrive.
            If boolCancelRead = True Then
                If boolMeter1Finished = True And boolMeter2Finished = True Then
                    Exit Sub
                End If
            End If

            ' The counter grows by two each pass, once here and once at the bottom. The check
            ' therefore ends the wait at the start of the 52nd pass, after 51 sleeps of 100 ms:
            ' about 5.1 seconds plus DoEvents time.
            If intCounter > 100 Then Exit Sub
            intCounter += 1

            System.Windows.Forms.Application.DoEvents()
            System.Threading.Thread.Sleep(100)

            ' Only a reply that is exactly R after trimming counts. boolUseMeter1 is tested first,
            ' so it decides which DelStarted flag is set.
            If strReturnValue.Trim() = "R" Then
                WriteLog(CStr(Now) & ": R - Meter Reset Complete.")
                If boolUseMeter1 = True Then
                    boolECountMeter1DelStarted = True
                Else
                    If boolUseMeter2 = True Then
                        boolECountMeter2DelStarted = True
                    End If
                End If

                Exit Sub
            End If

            ' D sets boolCancelRead and marks both registers finished, whichever one was in use,
            ' which releases the final-read branch of the delivery loop.
            If strReturnValue.Trim() = "D" Then
                WriteLog(CStr(Now) & ": D - Delivery Complete.")
                boolCancelRead = True

                If boolUseMeter1 = True Then
                    boolECountMeter1DelStarted = False
                    boolMeter1Finished = True
                    boolMeter2Finished = True
                Else
                    If boolUseMeter2 = True Then
                        boolECountMeter2DelStarted = False
                        boolMeter1Finished = True
                        boolMeter2Finished = True
                    End If
                End If

                Exit Sub
            End If

            intCounter += 1
        End While
    End Sub

    ''' <summary>
    ''' Builds the fifteen-entry printable meter block from the parsed fields, writes one meter
    ''' record through objclsInvoice according to MeterTypeInvoiceOrTransfer, then publishes the
    ''' block to clsMeterInterface. Entries 7 and 12 through 14 are never set and stay Nothing. A
    ''' register's entries appear only when its net volume is above zero.
    ''' </summary>
    Private Shared Sub ProcessMeterBlock()
        Dim strMeterBlock(14) As String
        Dim decEstimatedMeter1 As Decimal = 0
        Dim decEstimatedMeter2 As Decimal = 0

        ' Header and time entries. The minute is not padded here, so 9:05 prints as 9:5, unlike
        ' the padded time passed to the record.
        strMeterBlock(0) = "MID:COM 8000"
        strMeterBlock(1) = "DATE " & Now.ToShortDateString().Trim() & " TIME " & Hour(Now).ToString().Trim() & ":" & Minute(Now).ToString().Trim()
        strMeterBlock(2) = ""

        ' The volume text must convert to Integer, so a non-numeric volume throws here. Zero or a
        ' negative value leaves the register 1 entries as Nothing.
        If Not strNetVolume1 Is Nothing And strNetVolume1.Trim() <> "" Then
            If CType(strNetVolume1, Integer) > 0 Then
                ' The start reading is always the fixed text 0.0; the finish reading is the net
                ' volume itself.
                strMeterBlock(3) = "GALLONS START 1       0.0"
                strMeterBlock(4) = "GALLONS FINISH. " & strNetVolume1.Trim()

                ' An item code of GENGAS, in any case, gets the fixed description GASOLINE/LP. Any
                ' other code, cut to 10 characters, is followed by the first 14 characters of its
                ' item name.
                If intNumMeters = 2 Then
                    If UCase(Trim(strMeter1Item)) = "GENGAS" Then
                        strMeterBlock(5) = "PRODUCT " & Mid(Trim(strMeter1Item), 1, 10) & " GASOLINE/LP   "
                    Else
                        strMeterBlock(5) = "PRODUCT " & Mid(Trim(strMeter1Item), 1, 10) & " " & Mid(Trim(strMeter1ItemName), 1, 14)
                    End If
                Else
                    If UCase(Trim(strMeter1Item)) = "GENGAS" Then
                        strMeterBlock(5) = "PRODUCT " & Mid(Trim(strMeter1Item), 1, 10) & " GASOLINE/LP   "
                    Else
                        strMeterBlock(5) = "PRODUCT " & Mid(Trim(strMeter1Item), 1, 10) & " " & Mid(Trim(strMeter1ItemName), 1, 14)
                    End If
                End If

                If Not strNetTotalizer1 Is Nothing Then
                    If strNetTotalizer1.Trim() <> "" Then
                        ' One leading zero and one trailing zero are dropped before conversion, so
                        ' 001234.5 becomes 01234.5 and converts to 1234.5. Convert.ToDecimal
                        ' throws on text it cannot parse, and nothing here catches it.
                        If Mid(strNetTotalizer1, 1, 1) = "0" Then strNetTotalizer1 = Mid(strNetTotalizer1, 2)
                        If Mid(strNetTotalizer1, Len(strNetTotalizer1), 1) = "0" Then strNetTotalizer1 = Mid(strNetTotalizer1, 1, Len(strNetTotalizer1) - 1)

                        decEstimatedMeter1 = Convert.ToDecimal(strNetTotalizer1)

                        ' Decimal.ToString shows no point for a whole value, so .0 is appended to
                        ' keep one decimal place in the printed line.
                        If InStr(decEstimatedMeter1.ToString().Trim(), ".", CompareMethod.Text) = 0 Then
                            strMeterBlock(6) = "Totalizer Register 1: " & decEstimatedMeter1.ToString().Trim() & ".0"
                        Else
                            strMeterBlock(6) = "Totalizer Register 1: " & decEstimatedMeter1.ToString().Trim()
                        End If
                    Else
                        strMeterBlock(6) = ""
                    End If
                Else
                    strMeterBlock(6) = ""
                End If
            End If
        End If

        ' Register 2 fills entries 8 to 11 by the same rules, with GENDIS mapped to the fixed
        ' description DISTILLATE.
        If Not strNetVolume2 Is Nothing And strNetVolume2.Trim() <> "" Then
            If CType(strNetVolume2, Integer) > 0 Then
                strMeterBlock(8) = "GALLONS START 2       0.0"
                strMeterBlock(9) = "GALLONS FINISH. " & strNetVolume2.Trim()

                If UCase(Trim(strMeter2Item)) = "GENDIS" Then
                    strMeterBlock(10) = "PRODUCT " & Mid(Trim(strMeter2Item), 1, 10) & " DISTILLATE    "
                Else
                    strMeterBlock(10) = "PRODUCT " & Mid(Trim(strMeter2Item), 1, 10) & " " & Mid(Trim(strMeter2ItemName), 1, 14)
                End If

                If Not strNetTotalizer2 Is Nothing Then
                    If strNetTotalizer2.Trim() <> "" Then
                        If Mid(strNetTotalizer2, 1, 1) = "0" Then strNetTotalizer2 = Mid(strNetTotalizer2, 2)
                        If Mid(strNetTotalizer2, Len(strNetTotalizer2), 1) = "0" Then strNetTotalizer2 = Mid(strNetTotalizer2, 1, Len(strNetTotalizer2) - 1)

                        decEstimatedMeter2 = Convert.ToDecimal(strNetTotalizer2)

                        If InStr(decEstimatedMeter2.ToString().Trim(), ".", CompareMethod.Text) = 0 Then
                            strMeterBlock(11) = "Totalizer Register 2: " & decEstimatedMeter2.ToString().Trim() & ".0"
                        Else
                            strMeterBlock(11) = "Totalizer Register 2: " & decEstimatedMeter2.ToString().Trim()
                        End If
                    End If
                End If
            End If
        End If

        ' Blank volumes become 0.0 here, after the block is built, so the record and
        ' ProcessAmounts never receive an empty volume.
        If strNetVolume1.Trim() = "" Then strNetVolume1 = "0.0"
        If strNetVolume2.Trim() = "" Then strNetVolume2 = "0.0"

#Region " Write Invoice or Transfer Transaction "
        ' The configured mode picks the record type and its number. Transfer writes TRN and LFT
        ' writes LFT, both numbered by CheckLastTransferNumber; INV uses CheckLastInvoiceNumber
        ' and DEL uses CheckLastDeliveryDocNumber. Any other value writes no record and raises no
        ' exception.
        If Startup.objConfiguration.MeterTypeInvoiceOrTransfer = "Transfer" Then
            ' The time passed is the hour and a two-digit minute, so 9:05 stays 9:05. A Nothing
            ' returned by a number function after its own error dialog is passed on as the
            ' document number.
            If Not objclsInvoice.InsertInvoiceMeterRecord(Startup.objConfiguration.BillingDate, 0, strNetVolume1.Trim(), _
                                                      System.Convert.ToDouble(decEstimatedMeter1), _
                                                      strSaleNumber1, strTruckNumber1.Trim(), _
                                                      strDriverNumber1.Trim(), Startup.objConfiguration.MeterType, "", _
                                                      Mid(Trim(strMeter1Item), 1, 10), "TRN", CheckLastTransferNumber(), _
                                                      0, strNetVolume2.Trim(), System.Convert.ToDouble(decEstimatedMeter2), _
                                                      Mid(Trim(strMeter2Item), 1, 10), _
                                                      Hour(Now).ToString().Trim() & ":" & Minute(Now).ToString().Trim().PadLeft(2, "0"), strSaleNumber2, strErrMsg) Then
                ' A failed insert throws with strErrMsg, so clsMeterInterface.MeterBlock is not
                ' assigned for this delivery.
                Throw New Exception(strErrMsg)
            End If
        ElseIf Startup.objConfiguration.MeterTypeInvoiceOrTransfer = "LFT" Then
            If Not objclsInvoice.InsertInvoiceMeterRecord(Startup.objConfiguration.BillingDate, 0, strNetVolume1.Trim(), _
                                                     System.Convert.ToDouble(decEstimatedMeter1), _
                                                     strSaleNumber1, strTruckNumber1.Trim(), _
                                                     strDriverNumber1.Trim(), Startup.objConfiguration.MeterType, "", _
                                                     Mid(Trim(strMeter1Item), 1, 10), "LFT", CheckLastTransferNumber(), _
                                                     0, strNetVolume2.Trim(), System.Convert.ToDouble(decEstimatedMeter2), _
                                                     Mid(Trim(strMeter2Item), 1, 10), _
                                                     Hour(Now).ToString().Trim() & ":" & Minute(Now).ToString().Trim().PadLeft(2, "0"), strSaleNumber2, strErrMsg) Then
                Throw New Exception(strErrMsg)
            End If

        ElseIf Startup.objConfiguration.MeterTypeInvoiceOrTransfer = "INV" Then
            If Not objclsInvoice.InsertInvoiceMeterRecord(Startup.objConfiguration.BillingDate, 0, strNetVolume1.Trim(), _
                                                     System.Convert.ToDouble(decEstimatedMeter1), _
                                                     strSaleNumber1, strTruckNumber1.Trim(), _
                                                     strDriverNumber1.Trim(), Startup.objConfiguration.MeterType, "", _
                                                     Mid(Trim(strMeter1Item), 1, 10), "INV", CheckLastInvoiceNumber(), _
                                                     0, strNetVolume2, System.Convert.ToDouble(decEstimatedMeter2), _
                                                     Mid(Trim(strMeter2Item), 1, 10), _
                                                     Hour(Now).ToString().Trim() & ":" & Minute(Now).ToString().Trim().PadLeft(2, "0"), strSaleNumber2, strErrMsg) Then
                Throw New Exception(strErrMsg)
            End If

        ElseIf Startup.objConfiguration.MeterTypeInvoiceOrTransfer = "DEL" Then
            If Not objclsInvoice.InsertInvoiceMeterRecord(Startup.objConfiguration.BillingDate, 0, strNetVolume1.Trim(), _
                                                     System.Convert.ToDouble(decEstimatedMeter1), _
                                                     strSaleNumber1, strTruckNumber1.Trim(), _
                                                     strDriverNumber1.Trim(), Startup.objConfiguration.MeterType, "", _
                                                     Mid(Trim(strMeter1Item), 1, 10), "DEL", CheckLastDeliveryDocNumber(), _
                                                     0, strNetVolume2, System.Convert.ToDouble(decEstimatedMeter2), _
                                                     Mid(Trim(strMeter2Item), 1, 10), _
                                                     Hour(Now).ToString().Trim() & ":" & Minute(Now).ToString().Trim().PadLeft(2, "0"), strSaleNumber2, strErrMsg) Then
                Throw New Exception(strErrMsg)
            End If
        End If
#End Region

        ' Publishing last means the block is handed over only once the record write, if any, has
        ' succeeded.
        clsMeterInterface.MeterBlock = strMeterBlock
    End Sub

    ''' <summary>
    ''' Returns the ID that follows DeliveryDocID. The first four characters are kept, and
    ''' characters 5 to 9 are read as a counter, incremented and zero-padded back to five digits, so
    ''' XXXX00041 gives XXXX00042.
    ''' </summary>
    Private Shared Function CheckLastDeliveryDocNumber() As String
        Try
            ' A counter of 99999 wraps to 00000 rather than growing to six digits.
            If Mid(Startup.objConfiguration.DeliveryDocID, 5, 5) = "99999" Then
                Return Mid(Startup.objConfiguration.DeliveryDocID, 1, 4) & "00000"
            Else
                ' The Select picks the padding from the new counter's digit count minus one. For
                ' example, 42 has two digits, so case 1 adds three zeros to make 00042. Because
                ' 99999 is handled first, the new value has at most five digits.
                Select Case Len(Trim(CStr(Convert.ToInt64(Mid(Startup.objConfiguration.DeliveryDocID, 5, 5)) + 1))) - 1
                    Case 0
                        Return Mid(Startup.objConfiguration.DeliveryDocID, 1, 4) & "0000" & Trim(CStr(Convert.ToInt64(Mid(Startup.objConfiguration.DeliveryDocID, 5, 5)) + 1))
                    Case 1
                        Return Mid(Startup.objConfiguration.DeliveryDocID, 1, 4) & "000" & Trim(CStr(Convert.ToInt64(Mid(Startup.objConfiguration.DeliveryDocID, 5, 5)) + 1))
                    Case 2
                        Return Mid(Startup.objConfiguration.DeliveryDocID, 1, 4) & "00" & Trim(CStr(Convert.ToInt64(Mid(Startup.objConfiguration.DeliveryDocID, 5, 5)) + 1))
                    Case 3
                        Return Mid(Startup.objConfiguration.DeliveryDocID, 1, 4) & "0" & Trim(CStr(Convert.ToInt64(Mid(Startup.objConfiguration.DeliveryDocID, 5, 5)) + 1))
                    Case 4
                        Return Mid(Startup.objConfiguration.DeliveryDocID, 1, 4) & Trim(CStr(Convert.ToInt64(Mid(Startup.objConfiguration.DeliveryDocID, 5, 5)) + 1))
                End Select
            End If
        Catch ex As Exception
            ' A counter that does not convert shows the error and returns Nothing, which
            ' ProcessMeterBlock passes on unchanged.
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Builds the amounts list as tilde-joined item code, item name and net volume for each
    ''' register, and publishes it to clsMeterInterface.MeterValues. It relies on ProcessMeterBlock
    ''' having run first, so blank volumes already read 0.0.
    ''' </summary>
    Private Shared Sub ProcessAmounts()
        ' Bounds (2) give three entries. Only the first two are filled, one per register, and the
        ' third stays Nothing.
        Dim strMeterAmount(2) As String

        If Len(Trim(strMeter1Item)) > 0 Then
            strMeterAmount(0) = Trim(strMeter1Item) & "~" & Trim(strMeter1ItemName)
        Else
            ' A register with no item code is reported as N/A for both code and name, so an unused
            ' register 2 without an item yields N/A~N/A~0.0.
            strMeterAmount(0) = "N/A~N/A"
        End If

        ' The volume is appended after a further tilde, for example ITEM~NAME~125.0.
        strMeterAmount(0) = strMeterAmount(0) & "~" & Trim(strNetVolume1)

        If Len(Trim(strMeter2Item)) > 0 Then
            strMeterAmount(1) = Trim(strMeter2Item) & "~" & Trim(strMeter2ItemName)
        Else
            strMeterAmount(1) = "N/A~N/A"
        End If

        strMeterAmount(1) = strMeterAmount(1) & "~" & Trim(strNetVolume2)

        clsMeterInterface.MeterValues = strMeterAmount
    End Sub

    ''' <summary>
    ''' Applies the CheckLastDeliveryDocNumber rule to InvoiceID: the five-digit counter after the
    ''' four-character prefix is incremented and zero-padded, and wraps from 99999 to 00000.
    ''' </summary>
    Private Shared Function CheckLastInvoiceNumber() As String
        Try
            If Mid(Startup.objConfiguration.InvoiceID, 5, 5) = "99999" Then
                Return Mid(Startup.objConfiguration.InvoiceID, 1, 4) & "00000"
            Else
                Select Case Len(Trim(CStr(Convert.ToInt64(Mid(Startup.objConfiguration.InvoiceID, 5, 5)) + 1))) - 1
                    Case 0
                        Return Mid(Startup.objConfiguration.InvoiceID, 1, 4) & "0000" & Trim(CStr(Convert.ToInt64(Mid(Startup.objConfiguration.InvoiceID, 5, 5)) + 1))
                    Case 1
                        Return Mid(Startup.objConfiguration.InvoiceID, 1, 4) & "000" & Trim(CStr(Convert.ToInt64(Mid(Startup.objConfiguration.InvoiceID, 5, 5)) + 1))
                    Case 2
                        Return Mid(Startup.objConfiguration.InvoiceID, 1, 4) & "00" & Trim(CStr(Convert.ToInt64(Mid(Startup.objConfiguration.InvoiceID, 5, 5)) + 1))
                    Case 3
                        Return Mid(Startup.objConfiguration.InvoiceID, 1, 4) & "0" & Trim(CStr(Convert.ToInt64(Mid(Startup.objConfiguration.InvoiceID, 5, 5)) + 1))
                    Case 4
                        Return Mid(Startup.objConfiguration.InvoiceID, 1, 4) & Trim(CStr(Convert.ToInt64(Mid(Startup.objConfiguration.InvoiceID, 5, 5)) + 1))
                End Select
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Applies the same rule to TransferID, converting the counter with CType to Integer; its
    ''' result numbers both the Transfer and LFT records.
    ''' </summary>
    Private Shared Function CheckLastTransferNumber() As String
        Try
            If Mid(Startup.objConfiguration.TransferID, 5, 5) = "99999" Then
                Return Mid(Startup.objConfiguration.TransferID, 1, 4) & "00000"
            Else
                Select Case Len(Trim(CStr(CType(Mid(Startup.objConfiguration.TransferID, 5, 5), Integer) + 1))) - 1
                    Case 0
                        Return Mid(Startup.objConfiguration.TransferID, 1, 4) & "0000" & Trim(CStr(CType(Mid(Startup.objConfiguration.TransferID, 5, 5), Integer) + 1))
                    Case 1
                        Return Mid(Startup.objConfiguration.TransferID, 1, 4) & "000" & Trim(CStr(CType(Mid(Startup.objConfiguration.TransferID, 5, 5), Integer) + 1))
                    Case 2
                        Return Mid(Startup.objConfiguration.TransferID, 1, 4) & "00" & Trim(CStr(CType(Mid(Startup.objConfiguration.TransferID, 5, 5), Integer) + 1))
                    Case 3
                        Return Mid(Startup.objConfiguration.TransferID, 1, 4) & "0" & Trim(CStr(CType(Mid(Startup.objConfiguration.TransferID, 5, 5), Integer) + 1))
                    Case 4
                        Return Mid(Startup.objConfiguration.TransferID, 1, 4) & Trim(CStr(CType(Mid(Startup.objConfiguration.TransferID, 5, 5), Integer) + 1))
                End Select
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Opens the day's log for writing in a Meterlogs folder under the program directory, creating
    ''' the folder first if needed. The file name carries the short date with slashes turned into
    ''' underscores, because a slash cannot appear in a file name, so each day gets its own file.
    ''' </summary>
    Public Shared Sub OpenFile()
        Dim strFileName As String

        If Directory.Exists(Application.StartupPath & "\Meterlogs") = False Then
            Directory.CreateDirectory(Application.StartupPath & "\Meterlogs")
        End If

        strFileName = Application.StartupPath & "\Meterlogs\" & "MeterError-" & Replace(Now.ToShortDateString().Trim(), "/", "_") & ".log"
        ' An existing file is appended to and a missing one is created, so entries from separate
        ' calls accumulate in one file.
        If File.Exists(strFileName) Then
            fileStream = New FileStream(strFileName, FileMode.Append, FileAccess.Write)
        Else
            fileStream = New FileStream(strFileName, FileMode.Create, FileAccess.Write)
        End If

        streamWriter = New StreamWriter(fileStream)
    End Sub

    ''' <summary>
    ''' Opens, writes and closes the log on every call, so each entry is on disk as soon as WriteLog
    ''' returns and no handle stays open between entries. A dashed line separates entries.
    ''' </summary>
    Public Shared Sub WriteLog(ByVal strComments As String)
        OpenFile()
        streamWriter.WriteLine(strComments)
        streamWriter.WriteLine("-------------------------------------------------------------------------------------------------------------------------")
        CloseFile()
    End Sub

    ''' <summary>
    ''' Closes the writer and then its stream. It uses the shared handles from the last OpenFile, so
    ''' OpenFile must have run at least once.
    ''' </summary>
    Public Shared Sub CloseFile()
        streamWriter.Close()
        fileStream.Close()
    End Sub

    ''' <summary>
    ''' Performs the same reset, port opening and form set-up as the start of ProcessMeter,
    ''' including the finished flags that GetDeliveryData's loop tests. The empty Catch swallows any
    ''' failure, such as a missing bitmap, and the steps after the failing one are silently skipped.
    ''' </summary>
    Public Shared Sub setIntialValues(ByVal comPort As Object, ByRef InvoiceMeter As InvoiceMeter)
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

            comPort.Settings = "19200,N,8,1"
            comPort.RThreshold = 1

            If comPort.PortOpen = False Then comPort.PortOpen = True

            boolResetFlag1 = True
            boolResetFlag2 = True
            boolECountMeter1DelStarted = False
            boolECountMeter2DelStarted = False
            boolMeter1Preset = False
            boolMeter2Preset = False

            For i As Integer = 0 To UBound(arrECountMeterReading1, 1)
                arrECountMeterReading1(i, 0) = ""
                arrECountMeterReading1(i, 1) = ""
                arrECountMeterReading1(i, 2) = ""
            Next

            For i As Integer = 0 To UBound(arrECountMeterReading2, 1)
                arrECountMeterReading2(i, 0) = ""
                arrECountMeterReading2(i, 1) = ""
                arrECountMeterReading2(i, 2) = ""
            Next

            intECountMeter1Row = 0
            intECountMeter2Row = 0

            ' Same visibility rule as in ProcessMeter: the register in use gets its summary box
            ' unless ShowLCProgress is N or MeterType is 4, and the other register is marked
            ' finished.
            If boolUseMeter1 = True And boolUseMeter2 = False Then
                InvoiceMeter.Label6.Visible = False 'added
                InvoiceMeter.Label7.Visible = False 'added
                InvoiceMeter.txtGasolineSummary.Visible = True 'added
                InvoiceMeter.txtDistillateSummary.Visible = False 'added

                InvoiceMeter.Label6.Enabled = False 'added
                InvoiceMeter.Label7.Enabled = False 'added
                InvoiceMeter.txtGasolineSummary.Enabled = True 'added
                InvoiceMeter.txtDistillateSummary.Enabled = False 'added

                If (Trim(Startup.objConfiguration.ShowLCProgress) = "N") Or (Startup.objConfiguration.MeterType = 4) Then
                    'MIDCOM 8000
                    InvoiceMeter.Label6.Visible = False
                    InvoiceMeter.Label7.Visible = False
                    InvoiceMeter.txtGasolineSummary.Visible = False
                    InvoiceMeter.txtDistillateSummary.Visible = False

                    InvoiceMeter.Label6.Enabled = False
                    InvoiceMeter.Label7.Enabled = False
                    InvoiceMeter.txtGasolineSummary.Enabled = False
                    InvoiceMeter.txtDistillateSummary.Enabled = False
                End If

                boolMeter1Finished = False
                boolMeter2Finished = True
            Else
                If boolUseMeter1 = False And boolUseMeter2 = True Then
                    InvoiceMeter.Label6.Visible = False 'added
                    InvoiceMeter.Label7.Visible = False 'added
                    InvoiceMeter.txtGasolineSummary.Visible = False 'added
                    InvoiceMeter.txtDistillateSummary.Visible = True 'added

                    InvoiceMeter.Label6.Enabled = False 'added
                    InvoiceMeter.Label7.Enabled = False 'added
                    InvoiceMeter.txtGasolineSummary.Enabled = False 'added
                    InvoiceMeter.txtDistillateSummary.Enabled = True 'added

                    If (Trim(Startup.objConfiguration.ShowLCProgress) = "N") Or (Startup.objConfiguration.MeterType = 4) Then
                        'MIDCOM 8000
                        InvoiceMeter.Label6.Visible = False
                        InvoiceMeter.Label7.Visible = False
                        InvoiceMeter.txtGasolineSummary.Visible = False
                        InvoiceMeter.txtDistillateSummary.Visible = False

                        InvoiceMeter.Label6.Enabled = False
                        InvoiceMeter.Label7.Enabled = False
                        InvoiceMeter.txtGasolineSummary.Enabled = False
                        InvoiceMeter.txtDistillateSummary.Enabled = False
                    End If

                    boolMeter1Finished = True
                    boolMeter2Finished = False
                End If
            End If

            If boolUseMeter1 = True Then
                InvoiceMeter.lblGasolinePicture.Visible = True 'added
                InvoiceMeter.lblGasolinePicture.Refresh() 'added
                InvoiceMeter.picGasoline.Visible = True 'added
                InvoiceMeter.picGasoline.Image = New Bitmap(System.IO.Path.Combine(Application.StartupPath, "midcom8000.bmp")) 'added
                InvoiceMeter.picGasoline.Refresh() 'added
            End If

            If boolUseMeter2 = True Then
                InvoiceMeter.lblDistillatePicture.Visible = True 'added
                InvoiceMeter.lblDistillatePicture.Refresh() 'added
                InvoiceMeter.picDistillate.Visible = True 'added
                InvoiceMeter.picDistillate.Image = New Bitmap(System.IO.Path.Combine(Application.StartupPath, "midcom8000.bmp")) 'added
                InvoiceMeter.picDistillate.Refresh() 'added
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sends the start-up commands for the register chosen by intMeter: 1 means register 1 and any
    ''' other value means register 2. The command order matches ProcessMeter's, ending with GOGO and
    ''' a poll for the first reply.
    ''' </summary>
    Public Shared Sub SetPresetValues(ByVal comPort As Object, ByRef InvoiceMeter As InvoiceMeter, ByVal intMeter As Integer)
        Dim strPreset As String = ""
        Dim strPreset1 As String
        Dim strPreset2 As String

        Try
            WriteLog(CStr(Now) & ":Meter1 is ready to Communicate." & vbNewLine & CStr(Now) & ":If preset is true, send the host command with the preset amount.")

            ' The preset comes from strECountMeter1Preset for register 1 and from
            ' strECountMeter2Preset otherwise.
            If intMeter = 1 Then
                strPreset = strECountMeter1Preset
            Else
                strPreset = strECountMeter2Preset
            End If

            If Not (strPreset Is Nothing) Then
                ' A non-numeric preset makes CType throw. The outer empty Catch then ends the
                ' method without sending GOGO or polling.
                If strPreset.Trim() <> "" AndAlso CType(strPreset.Trim(), Integer) <> 0 Then
                    strPreset.Replace(".", "")
                    strPreset.PadLeft(5, "0")
                    boolMeter1PresetReached = False
                    boolMeter1Preset = True

                    If intMeter = 1 Then
                        ' Only the command for the chosen register is built, and the same intMeter
                        ' test below sends only that one.
                        strPreset1 = "P" & strPreset.Trim().PadLeft(8, "0")
                    Else
                        strPreset2 = "P" & strPreset.Trim().PadLeft(8, "0")
                    End If

                    Try
                        If intMeter = 1 Then
                            WriteLog(CStr(Now) & ": Select Register 1.")
                            comPort.Output = "1" & vbCrLf
                        Else
                            WriteLog(CStr(Now) & ": Select Register 2.")
                            comPort.Output = "2" & vbCrLf
                        End If
                    Catch ex As Exception
                        WriteLog(ex.Message)
                        CloseFile()
                        WriteLog(ex.Message)
                        CloseFile()
                        MsgBox("Connection: " & ex.Message)
                    End Try

                    System.Threading.Thread.Sleep(1000)
                    ' The pause and clear drop anything received after the selection before the
                    ' preset goes out.
                    strReturnValue = ""

                    Try
                        If intMeter = 1 Then
                            WriteLog(CStr(Now) & ": Setting preset, volume, product. Forcing host mode. " & strPreset1)
                            comPort.Output = strPreset1 & vbCrLf
                        Else
                            WriteLog(CStr(Now) & ": Setting preset, volume, product. Forcing host mode. " & strPreset2)
                            comPort.Output = strPreset2 & vbCrLf
                        End If
                    Catch ex As Exception
                        WriteLog(ex.Message)
                        CloseFile()
                        MsgBox("Preset: " & ex.Message)
                    End Try

                    System.Threading.Thread.Sleep(1000)
                    strReturnValue = ""
                Else
                    Try
                        If intMeter = 1 Then
                            WriteLog(CStr(Now) & ": Select Register 1.")
                            comPort.Output = "1" & vbCrLf
                        Else
                            WriteLog(CStr(Now) & ": Select Register 2.")
                            comPort.Output = "2" & vbCrLf
                        End If
                    Catch ex As Exception
                        WriteLog(ex.Message)
                        CloseFile()
                        MsgBox("Connection: " & ex.Message)
                    End Try

                    System.Threading.Thread.Sleep(1000)
                    strReturnValue = ""

                    Try
                        WriteLog(CStr(Now) & ": Setting preset, volume, product. Forcing host mode. P000000")
                        comPort.Output = "P000000" & vbCrLf
                    Catch ex As Exception
                        WriteLog(ex.Message)
                        CloseFile()
                        MsgBox("Zero Preset: " & ex.Message)
                    End Try

                    strReturnValue = ""
                End If
            Else
                Try
                    If intMeter = 1 Then
                        WriteLog(CStr(Now) & ": Select Register 1.")
                        comPort.Output = "1" & vbCrLf
                    Else
                        WriteLog(CStr(Now) & ": Select Register 2.")
                        comPort.Output = "2" & vbCrLf
                    End If
                Catch ex As Exception
                    WriteLog(ex.Message)
                    CloseFile()
                    MsgBox("Connection: " & ex.Message)
                End Try

                System.Threading.Thread.Sleep(1000)
                strReturnValue = ""

                Try
                    WriteLog(CStr(Now) & ": Setting preset, volume, product. Forcing host mode. P000000")
                    comPort.Output = "P000000" & vbCrLf
                Catch ex As Exception
                    WriteLog(ex.Message)
                    CloseFile()
                    MsgBox("Zero Preset: " & ex.Message)
                End Try

                strReturnValue = ""
            End If

            ' Whichever branch ran, the register is selected again before GOGO.
            Try
                If intMeter = 1 Then
                    WriteLog(CStr(Now) & ": Select Register 1.")
                    comPort.Output = "1" & vbCrLf
                Else
                    WriteLog(CStr(Now) & ": Select Register 2.")
                    comPort.Output = "2" & vbCrLf
                End If
            Catch ex As Exception
                WriteLog(ex.Message)
                CloseFile()
                MsgBox("Connection: " & ex.Message)
            End Try

            System.Threading.Thread.Sleep(1000)
            strReturnValue = ""

            Try
                WriteLog(CStr(Now) & ": Sending GOGO Command. It will Start delivery and open valves.")
                comPort.Output = "GOGO" & vbCrLf
            Catch ex As Exception
                WriteLog(ex.Message)
                CloseFile()
                MsgBox("Go Command: " & ex.Message)
            End Try

            Try
                ' An R reply marks the register's delivery as started; a D reply finishes both
                ' registers at once.
                PollCommDevice(InvoiceMeter, InvoiceMeter.MSComm1)
            Catch ex As Exception
                WriteLog(ex.Message)
                CloseFile()
            End Try

            strReturnValue = ""
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The same delivery loop as ProcessMeter, built from the helper subs. Any exception, including
    ''' a failed record insert, is logged and shown, and ends it with the port and the form closed.
    ''' </summary>
    Public Shared Sub GetDeliveryData(ByVal comPort As Object, ByRef InvoiceMeter As InvoiceMeter)
        Try
            ' Start-up commands are sent only for a single-register configuration. With both or
            ' neither flag set, the loop below polls nothing and waits for abort, Esc or an
            ' already pending finish.
            If boolUseMeter1 = True And boolUseMeter2 = False Then
                SetPresetValues(comPort, InvoiceMeter, 1)
            End If

            If boolUseMeter1 = False And boolUseMeter2 = True Then
                SetPresetValues(comPort, InvoiceMeter, 2)
            End If

            While True
                ' Abort returns straight from inside the Try, so the reset after the loop does not
                ' run on this path.
                If boolAbortPressed = True Then
                    If boolUseMeter1 = True And boolUseMeter2 = False Then
                        SendZCommand(comPort, InvoiceMeter, 1)
                    End If

                    If boolUseMeter1 = False And boolUseMeter2 = True Then
                        SendZCommand(comPort, InvoiceMeter, 2)
                    End If

                    ' The port is closed before WriteLastUsed and the form's Close, the same order
                    ' as in ProcessMeter.
                    comPort.PortOpen = False

                    MeterValues = Nothing
                    MeterBlock = Nothing
                    InvoiceMeter.WriteLastUsed()

                    InvoiceMeter.Close()
                    Exit Sub
                End If

                If boolCancelRead = True Then
                    If boolMeter1Finished = True And boolMeter2Finished = True Then
                        If boolUseMeter1 = True And boolUseMeter2 = False Then
                            ' sendQCommand leaves the raw Q reply in strReturnValue without
                            ' parsing it.
                            sendQCommand(comPort, InvoiceMeter, 1)
                            ' The reply is cut to the first Q, and a reply with no Q throws.
                            strReturnValue = Mid(strReturnValue, InStr(strReturnValue, "Q", CompareMethod.Text))
                            WriteLog(CStr(Now) & ": Meter1 QueryData - " & strReturnValue)
                            ' setMeterValue parses the Q reply and leaves strReturnValue empty.
                            ' sendTCommand needs this, since it sends T without clearing the
                            ' buffer itself.
                            setMeterValue(1)
                            sendTCommand(comPort, InvoiceMeter)

                            If strReturnValue.Trim() <> "" Then
                                strReturnValue.Replace(Chr(13), "")
                                strReturnValue.Replace(Chr(10), "")

                                ' An empty trimmed field gives Length - 1 of -1, and Mid throws.
                                ' The outer Catch then takes over, and no record is written.
                                strNetTotalizer1 = Mid(strReturnValue, 4, 10).Trim()
                                strNetTotalizer1 = Mid(strNetTotalizer1, 1, strNetTotalizer1.Length - 1) & "." & Mid(strNetTotalizer1, strNetTotalizer1.Length, 1)
                                WriteLog(CStr(Now) & ":Totalizer1 = " & strNetTotalizer1)
                            End If
                        End If

                        If boolUseMeter1 = False And boolUseMeter2 = True Then
                            sendQCommand(comPort, InvoiceMeter, 2)
                            strReturnValue = Mid(strReturnValue, InStr(strReturnValue, "Q", CompareMethod.Text))
                            WriteLog(CStr(Now) & ": Meter2 QueryData - " & strReturnValue)
                            setMeterValue(2)
                            sendTCommand(comPort, InvoiceMeter)

                            If strReturnValue.Trim() <> "" Then
                                strReturnValue.Replace(Chr(13), "")
                                strReturnValue.Replace(Chr(10), "")

                                ' Register 2's totalizer comes from characters 16 to 25 of the T
                                ' reply, so 0012345 there is stored as 001234.5.
                                strNetTotalizer2 = Mid(strReturnValue, 16, 10).Trim()
                                strNetTotalizer2 = Mid(strNetTotalizer2, 1, strNetTotalizer2.Length - 1) & "." & Mid(strNetTotalizer2, strNetTotalizer2.Length, 1)
                                WriteLog(CStr(Now) & ":Totalizer2 = " & strNetTotalizer2)
                            End If

                            System.Threading.Thread.Sleep(1000)
                        End If

                        ' Reached only after a full Q and T read. A failed record insert throws
                        ' into the outer Catch, and ProcessAmounts then does not run.
                        ProcessMeterBlock()
                        ProcessAmounts()


                        strCurrentReading1 = ""
                        strReturnValue = ""
                        Exit While
                    Else
                        ' Clears a premature boolCancelRead so the next pass does not re-enter
                        ' this branch until D arrives.
                        boolCancelRead = False
                    End If
                End If

                System.Windows.Forms.Application.DoEvents()
                ' Yes sends Z through SendZCommand and closes everything, as the abort flag does;
                ' No clears only boolEscPressed.
                If boolInterrupt = True Then
                    If boolEscPressed = True Then
                        If MsgBox("You have pressed the Close key which will allow you to abort the delivery." & vbCr & _
                                    "Do you want to abort?", MsgBoxStyle.YesNo, "Warning!") = MsgBoxResult.Yes Then
                            'Abort Delivery
                            If boolUseMeter1 = True And boolUseMeter2 = False Then
                                SendZCommand(comPort, InvoiceMeter, 1)
                                strReturnValue = ""
                            End If

                            If boolUseMeter1 = False And boolUseMeter2 = True Then
                                SendZCommand(comPort, InvoiceMeter, 2)
                                strReturnValue = ""
                            End If

                            comPort.PortOpen = False

                            MeterValues = Nothing
                            MeterBlock = Nothing
                            InvoiceMeter.WriteLastUsed()

                            InvoiceMeter.Close()
                            Exit Sub
                        Else
                            boolEscPressed = False
                        End If
                    End If
                End If

                ' One status pass per loop iteration, paced by the 100 ms sleep and the poll's own
                ' bounded wait.
                boolStatusRequest = True
                System.Threading.Thread.Sleep(100)
                GetMidComm8000Status(comPort, InvoiceMeter)
            End While

            ' Resets shared state after a completed read so the next delivery starts clean; the
            ' port is closed only if it is still open.
            boolStatusRequest = False
            boolCancelRead = False
            strReturnValue = ""

            If comPort.PortOpen = True Then comPort.PortOpen = False
            InvoiceMeter.Close()

        Catch ex As Exception
            WriteLog(ex.Message)
            MsgBox("Delivery Data: " & ex.Message)
            If comPort.PortOpen = True Then comPort.PortOpen = False
            InvoiceMeter.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Selects the given register, pauses one second and sends Z, which the log text describes as
    ''' ending delivery and printing. intMeter 1 means register 1 and any other value means register
    ''' 2. The outer empty Catch swallows anything the inner handlers do not.
    ''' </summary>
    Public Shared Sub SendZCommand(ByVal comPort As Object, ByRef InvoiceMeter As InvoiceMeter, ByVal intMeter As Integer)
        Try
            Try
                If intMeter = 1 Then
                    WriteLog(CStr(Now) & ": Select Register 1.")
                    comPort.Output = "1" & vbCrLf
                Else
                    WriteLog(CStr(Now) & ": Select Register 1.")
                    comPort.Output = "2" & vbCrLf
                End If
            Catch ex As Exception
                MsgBox("Connection: " & ex.Message)
            End Try
            ' Whatever arrived after the selection is dropped before Z is sent.
            System.Threading.Thread.Sleep(1000)
            strReturnValue = ""

            Try
                WriteLog(CStr(Now) & ": Sending Z Command. It will End delivery and print.")
                comPort.Output = "Z" & vbCrLf
            Catch ex As Exception
                WriteLog(ex.Message)
                CloseFile()
                MsgBox("End Delivery: " & ex.Message)
            End Try
            strReturnValue = ""
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Selects the register, pauses one second with DoEvents, clears the buffer and sends Q, then
    ''' pauses again and polls. The Q reply is left in strReturnValue for the caller to parse.
    ''' </summary>
    Public Shared Sub sendQCommand(ByVal comPort As Object, ByRef InvoiceMeter As InvoiceMeter, ByVal intMeter As Integer)
        Try
            Try
                If intMeter = 1 Then
                    WriteLog(CStr(Now) & ": Select Register 1.")
                    comPort.Output = "1" & vbCrLf
                Else
                    WriteLog(CStr(Now) & ": Select Register 2.")
                    comPort.Output = "2" & vbCrLf
                End If
            Catch ex As Exception
                WriteLog(ex.Message)
                CloseFile()
                MsgBox("Connection: " & ex.Message)
            End Try
            System.Threading.Thread.Sleep(1000)

            System.Windows.Forms.Application.DoEvents()
            strReturnValue = ""

            Try
                WriteLog(CStr(Now) & ": Sending Q Command. It will Determine delivery data.")
                comPort.Output = "Q" & vbCrLf
            Catch ex As Exception
                WriteLog(ex.Message)
                CloseFile()
                MsgBox("Query: " & ex.Message)
            End Try
            ' This second pause is what lets the Q reply arrive, because PollCommDevice returns at
            ' once on an empty buffer once both registers are finished and boolCancelRead is set.
            System.Threading.Thread.Sleep(1000)
            System.Windows.Forms.Application.DoEvents()

            Try
                PollCommDevice(InvoiceMeter, InvoiceMeter.MSComm1)
            Catch ex As Exception
                WriteLog(ex.Message)
                CloseFile()
            End Try

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sends T, pauses one second with DoEvents and polls, leaving the totalizer reply in
    ''' strReturnValue. It selects no register and does not clear the buffer, so it relies on the
    ''' selection made for Q and on setMeterValue having emptied strReturnValue.
    ''' </summary>
    Public Shared Sub sendTCommand(ByVal comPort As Object, ByRef InvoiceMeter As InvoiceMeter)
        Try
            Try
                WriteLog(CStr(Now) & ": Sending T Command. It will Determine Totalizer Readings.")
                comPort.Output = "T" & vbCrLf
            Catch ex As Exception
                WriteLog(ex.Message)
                CloseFile()
                MsgBox("Line Feed: " & ex.Message)
            End Try
            System.Threading.Thread.Sleep(1000)
            System.Windows.Forms.Application.DoEvents()

            Try
                PollCommDevice(InvoiceMeter, InvoiceMeter.MSComm1)
            Catch ex As Exception
                WriteLog(ex.Message)
                CloseFile()
            End Try
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Parses a Q reply already cut to start at Q into the sale number, start time and net volume.
    ''' These go to register 1 when intMeter is 1 and to register 2 otherwise, and strReturnValue is
    ''' then emptied. Field positions match ProcessMeter's.
    ''' </summary>
    Public Shared Sub setMeterValue(ByVal intMeter As Integer)
        If intMeter = 1 Then
            Dim result() As String = strReturnValue.Split(Chr(13))

            ' result(5) needs at least six CR-separated parts. A shorter reply throws
            ' IndexOutOfRangeException to the caller, which GetDeliveryData's outer Catch
            ' receives.
            strSaleNumber1 = result(5)
            strSaleNumber1 = strSaleNumber1.Replace(" ", "0")
            strSaleNumber1 = strSaleNumber1.Replace("-", "0")

            strReturnValue.Replace(Chr(13), "")
            strReturnValue.Replace(Chr(10), "")

            ' Same layout as ProcessMeter's read: two-character date parts at 4, 6 and 8 and time
            ' parts at 12 and 14, each trimmed and zero-padded.
            strStartTime1 = Mid(strReturnValue, 4, 2).Trim().PadLeft(2, "0") & "/" & Mid(strReturnValue, 6, 2).Trim().PadLeft(2, "0") & "/" & Mid(strReturnValue, 8, 2).Trim().PadLeft(2, "0") & " " & Mid(strReturnValue, 12, 2).Trim().PadLeft(2, "0") & ":" & Mid(strReturnValue, 14, 2).Trim().PadLeft(2, "0")
            strNetVolume1 = Mid(strReturnValue, 21, 10)
            strNetVolume1 = strNetVolume1.Replace("-", "").Trim()

            System.Threading.Thread.Sleep(1000)
            ' to clear contents of the array.
            System.Array.Clear(result, 0, result.Length)

            ' Emptying the buffer lets sendTCommand's poll wait for the T reply instead of seeing
            ' the Q text.
            strReturnValue = ""
        Else
            Dim result2() As String = strReturnValue.Split(Chr(13))

            ' Register 2's sale number is the last CR-separated part, trimmed, so this branch does
            ' not need six parts.
            strSaleNumber2 = result2(UBound(result2)).Trim()
            strSaleNumber2 = strSaleNumber2.Replace(" ", "0")
            strSaleNumber2 = strSaleNumber2.Replace("-", "0")

            strReturnValue.Replace(Chr(13), "")
            strReturnValue.Replace(Chr(10), "")

            strStartTime2 = Mid(strReturnValue, 4, 2).Trim().PadLeft(2, "0") & "/" & Mid(strReturnValue, 6, 2).Trim().PadLeft(2, "0") & "/" & Mid(strReturnValue, 8, 2).Trim().PadLeft(2, "0") & " " & Mid(strReturnValue, 12, 2).Trim().PadLeft(2, "0") & ":" & Mid(strReturnValue, 14, 2).Trim().PadLeft(2, "0")
            strNetVolume2 = Mid(strReturnValue, 21, 10)
            strNetVolume2 = strNetVolume2.Replace("-", "").Trim()

            strReturnValue = ""
            System.Array.Clear(result2, 0, result2.Length)
        End If
    End Sub

    ''' <summary>
    ''' Makes one status pass for the register in use: it polls for a bounded time so an R or D
    ''' reply can update the delivery flags, then discards whatever else arrived. Register 2 is
    ''' selected before each poll; register 1 is not. Nothing happens when both or neither register
    ''' flag is set, or when the register in use is already finished.
    ''' </summary>
    Public Shared Sub GetMidComm8000Status(ByVal comPort As Object, ByRef InvoiceMeter As InvoiceMeter)
        '********************************************************************
        'COMMAND[0]: GE = Get Electronic Totalizer Values
        'METER SETTINGS:
        'COMMAND[1]: / = Forces the act of reading totalizer values
        'COMMAND[1]: Q = Interrogative Data Query
        'All operations are handled by the totalizer device.

        'NOTES: Default port settings are: 19200 baud, no parity, 8 data bit, 1 stop bit

        'MECHANICAL COUNTER totalizers on each meter.
        'STEPS:
        'Select register 1. Then send Q to meter 1.
        'Select register 2. Then send Q to meter 2.

        'This will determine the meter readings. 
        'Manual mentions add inline when using meter.
        'When setting a preset always send the 'R' command.

        '/:time of tank gauge command
        'B:call up or establish
        '*******************************************************************

        Try
            ' Meter1
            If boolUseMeter1 = True And boolUseMeter2 = False Then
                If boolMeter1Finished = False Then
                    boolMeter1Active = True
                    boolMeter2Active = False
                    System.Windows.Forms.Application.DoEvents()

                    Try
                        PollCommDevice(InvoiceMeter, InvoiceMeter.MSComm1)
                    Catch ex As Exception
                        WriteLog(ex.Message)
                        CloseFile()
                    End Try

                    ' Cleared so that a reply other than R or D seen during the poll is not
                    ' carried into the next pass.
                    strReturnValue = ""

                    If boolMeter1Active = True Then
                        boolMeter1Active = False
                    End If
                End If
            End If

            If boolUseMeter1 = False And boolUseMeter2 = True Then
                If boolMeter2Finished = False Then
                    boolMeter2Active = True
                    boolMeter1Active = False

                    ' For Meter2

                    Try
                        WriteLog(CStr(Now) & ": Select Register 2.")
                        ' Register 2 is re-selected before every status poll. The 100 ms pause and
                        ' cleared buffer that follow drop anything received after the selection.
                        comPort.Output = "2" & vbCrLf
                    Catch ex As Exception
                        WriteLog(ex.Message)
                        CloseFile()
                        MsgBox("Connection: " & ex.Message)
                    End Try

                    System.Threading.Thread.Sleep(100)

                    strReturnValue = ""
                    System.Windows.Forms.Application.DoEvents()


                    Try
                        PollCommDevice(InvoiceMeter, InvoiceMeter.MSComm1)
                    Catch ex As Exception
                        WriteLog(ex.Message)
                        CloseFile()
                    End Try

                    strReturnValue = ""

                    If boolMeter2Active = True Then
                        boolMeter2Active = False
                    End If
                End If
            End If


        Catch ex As Exception
        End Try
    End Sub

End Class
