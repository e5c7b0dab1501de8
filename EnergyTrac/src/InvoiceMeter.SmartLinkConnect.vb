' Connects the form to a SmartLink unit over the MSComm serial port and handles the operator's
' choice when the unit does not answer. SmartLinkThere sends the X command about once per pause
' and waits for strSmartlinkInput to start with X or N. If a reply comes, AskLCPreset prompts for
' a preset; otherwise Shutdown and Return buttons appear. ActionFlag records which prompt is on
' screen (1 for the no-response choice, 2 for the preset prompt). The shared fields below carry
' command strings, replies and meter state across the rest of the class.
Imports RenroRia

Partial Public Class InvoiceMeter
    Inherits Energy_Trac._Base

#Region "SmartLink Whistle Biner variables"
    Public Shared strImDone As String = ""
    Public Shared strWork As String = "", strWork1 As String = ""
    Public Shared strWork2 As String = "", strWork3 As String = ""
    Public Shared strSmartlinkInput As String = ""
    Public Shared strRtrnA As String = "", strRtrnB As String = ""
    Public Shared strReg1Name As String = "", strReg2Name As String = ""
    ''' <summary>
    ''' VB array bounds are inclusive, so bytHostName(15) holds 16 bytes and bytPortName(5) holds 6.
    ''' </summary>
    Public Shared bytHostName(15) As Byte
    Public Shared bytPortName(5) As Byte
    Public Shared bytLCRName(15) As Byte
    Public Shared strOutString As String = ""
    Public Shared bytDeviceList(10) As Byte
    Public Shared strSelectedItem As String = "", strSelectedItemName As String = ""
    Public Shared strMeter1Item As String = "", strMeter2Item As String = ""
    Public Shared strMeter1ItemName As String = "", strMeter2ItemName As String = ""
    Public Shared strMeter1Value As String = "", strMeter2Value As String = ""
    Public Shared strMeter1Sent As String = "", strMeter2Sent As String = ""
    Public Shared strMeter1Confirm As String = "", strMeter2Confirm As String = ""
    ''' <summary>
    ''' strX1 is the string written to the port in SmartLinkThere, and strO1 the one written in
    ''' btnCommand1_Click; AskLCPreset checks whether strAF is empty.
    ''' </summary>
    Public Shared strAF As String = "", strX1 As String = "", strO1 As String = ""
    Public Shared strM1 As String = "", strA1 As String = "", strP1 As String = ""
    Public Shared strBF As String = "", strB1 As String = "", strF1 As String = ""
    Public Shared strSmartLinkReading1 As String = "0.0", strSmartLinkReading2 As String = "0.0"
    Public Shared strSmartLinkTotalizer1 As String = "0.0", strSmartLinkTotalizer2 As String = "0.0"
    Public Shared intSendingCommand As Integer = 0 'this variable will not alow the code to
    ' send two consecutive commands to the com port - needed to do this since the code was
    ' skipping commands leaving the smartlink out of synch
    Public Shared blnTimeOutEcount As Boolean = False
    Public Shared blnPrintKeyPressedEcount As Boolean = False
    Public Shared blnPresetEcount As Boolean = False
    Public Shared blnValvesOpenEcount As Boolean = False
    Public Shared blnProductFlowingEcount As Boolean = False
    Public Shared blnDeliveryActiveEcount As Boolean = False
    Public Shared blnTicketPendingEcount As Boolean = False
    Public Shared blnHostModeStatusEcount As Boolean = False
    Public Shared blnTimeOutEcount1 As Boolean = False
    Public Shared blnPrintKeyPressedEcount1 As Boolean = False
    Public Shared blnPresetEcount1 As Boolean = False
    Public Shared blnValvesOpenEcount1 As Boolean = False
    Public Shared blnProductFlowingEcount1 As Boolean = False
    Public Shared blnDeliveryActiveEcount1 As Boolean = False
    Public Shared blnTicketPendingEcount1 As Boolean = False
    Public Shared blnHostModeStatusEcount1 As Boolean = False
    Public Shared intMeterTypeEcount As Integer = 0
    Public Shared blnmeterCommunication1 As Boolean = False '= 0 then meter is not there
    Public Shared blnmeterCommunication2 As Boolean = False
    Public Shared dsInterface As New DataSet
    Public Shared verLCLP02NT As String = ""
    ''' <summary>
    ''' Each array has 256 entries (0 to 255), so any Byte field number can index it.
    ''' </summary>
    Public Shared FieldSecurity(255) As Byte
    Public Shared FieldType(255) As Byte
    Public Shared FieldWidth(255) As Byte
    Public Shared dblMeterReading1 As Double = 0
    Public Shared dblMeterReading2 As Double = 0
    Public Shared dblTotalizer1 As Double = 0
    Public Shared dblTotalizer2 As Double = 0
    Public Shared strMeterSaleNo1 As String = ""
    Public Shared strMeterSaleNo2 As String = ""
    Public Shared strDate As String = ""
    Public Shared strTime As String = ""
    Public Shared strLcrTruckNo As String = ""
    Private Sub SmartLinkThere()
        ' With RThreshold at 1, MSComm raises its receive event for every character that arrives
        ' rather than waiting for a batch.
        MSComm1.RThreshold = 1
        lblMessage.Text = "Please wait.....Connecting to Smartlink SLS"
        Refresh() : Application.DoEvents()
        Try
            ' The loop has no exit condition of its own; it ends only through the timeout or a
            ' valid reply below.
            While (1)
                ' The input is cleared before each send so that a reply left over from an earlier
                ' pass cannot count as an answer to this one.
                strSmartlinkInput = ""
                Try
                    WriteLog(DateTime.Now & ":Sending X command to meter. " +
                            "It will Check each register to see if pumping is going on and also check to see if the Remote Print button had been pressed.")
                    MSComm1.Output = strX1
                Catch ex As Exception
                    ' A failed send is reported, but the loop keeps going, so the timeout still
                    ' ends it.
                    MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    WriteLog(ex.Message)
                End Try
                clsMeterInterface.FakeSleep(1)
                sngSecounter += 1
                ' The timeout is tested before the reply. Starting from 0, the counter reaches 7
                ' on the seventh pass and the loop quits, even if a reply arrived during that
                ' pause.
                If sngSecounter > 6 Then
                    boolItsThere = False
                    Exit While
                End If
                Application.DoEvents()
                ' Mid returns an empty string when the input is empty, so no reply simply means
                ' another pass.
                If Mid(strSmartlinkInput, 1, 1) = "X" Or Mid(strSmartlinkInput, 1, 1) = "N" Then
                    boolItsThere = True
                    boolMeterConnected = True
                    WriteLog(DateTime.Now & ":Meter is connected.")
                    Exit While
                End If
            End While

            If boolItsThere Then
                ' The preset prompt is shown only after a confirmed reply.
                AskLCPreset()
            Else
                WriteLog(DateTime.Now & ":Cannot get a response from the Smartlink...")
                strWork = "Cannot get a response from the Smartlink..." & vbCrLf
                strWork = strWork & "To shutdown the Smartlink, turn off the truck and then press the S key." & vbCrLf
                strWork = strWork & "To simply return to the PSR Invoice Screen, press the Enter key."
                lblGasoline.Text = strWork
                lblGasoline.Visible = True
                btnCommand1.Visible = True
                btnCommand2.Visible = True
                btnCommand1.Text = "&Shutdown"
                btnCommand2.Text = "Return"
                btnCommand2.Focus()
                Refresh()
                ' ActionFlag 1 marks that the Shutdown/Return choice is on screen.
                ActionFlag = 1
                Application.DoEvents()
            End If
            Refresh()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            WriteLog("Error Message:" + ex.Message + "Error Description :" _
                   + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        End Try
    End Sub
    Private Sub AskLCPreset()
        Try
            ' ActionFlag 2 marks that the preset prompt is on screen.
            ActionFlag = 2 'ask for preset
            strWork = "Register"
            ' When there are two devices the label reads "Registers ready to be reset"; with one
            ' it reads "Register ready to be reset".
            If bytNumDevices = 2 Then strWork = strWork & "s"
            strWork = strWork & " ready to be reset"
            ' The ready message is shown only when strAF is empty.
            If strAF = "" Then
                lblMessage.Text = strWork
                Application.DoEvents()
                Refresh()
            End If
            clsMeterInterface.FakeSleep(2)
            lblGasoline.Visible = True
            txtGasoline.Visible = True
            ' The entry box starts with whatever strRtrnA currently holds.
            txtGasoline.Text = strRtrnA
            strWork = "Enter a PRESET for the" & strReg1Name & "Register in" & vbCrLf & "gallons"
            strWork = strWork & " OR Enter 0 or leave blank for no preset OR" & vbCrLf
            ' The N option (skip this register) is offered only when there are two devices or two
            ' meters; otherwise a blank line keeps the prompt the same height.
            If bytNumDevices = 2 Or intNumMeters = 2 Then
                strWork = strWork & "Enter an N to NOT use this Register OR" & vbCrLf
            Else
                strWork = strWork & vbCrLf
            End If
            strWork = strWork & "Enter an X to cancel meter use: "
            lblGasoline.Text = strWork
            Application.DoEvents()
            txtGasoline.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            WriteLog("Error Message:" + ex.Message + "Error Description :" _
                   + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        End Try
    End Sub

    Private Sub btnCommand1_Click()
        ' shutdown Smartlink
        Try
            ' Both buttons are hidden first so they cannot be pressed again while shutdown is
            ' under way.
            btnCommand1.Visible = False
            btnCommand2.Visible = False
            lblGasoline.Text = "Shutting down the SmartLink..."
            Refresh()
            Application.DoEvents()
            Try
                WriteLog(DateTime.Now & ": Sending O Command." +
                    " It will Turn off the SMARTLINK after the truck's ignition is turned off.")
                ' A failed send is only logged, so the port is still closed and the form still
                ' exits.
                MSComm1.Output = strO1
            Catch ex As Exception
                WriteLog("Error Message:" + ex.Message + "Error Description :" _
                       + ex.StackTrace + " Line No: " + FindLineNumber(ex))
            End Try
            ' The pause before closing the port gives the O command time to be sent.
            clsMeterInterface.FakeSleep(3)
            MSComm1.PortOpen = False
            WriteLastUsed()
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            WriteLog("Error Message:" + ex.Message + "Error Description :" _
                   + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        End Try
    End Sub
    Public Shared strErrMsg As String = ""
    Private Sub GetFieldSize()
        Dim rc As Byte
        Dim nDec As Byte
        Dim FieldNum As Byte
        Dim Reg As Byte
        Dim FieldSize As Long
        Dim datax() As Byte
        Try
            ' This always reads field 6 of register 1 and shows the result in message boxes.
            Reg = 1
            FieldNum = 6
            FieldSize = clsMeterInterface.LCP02FieldSize(FieldNum)
            ' A size of 0 from LCP02FieldSize means the field number is not valid, so nothing is
            ' read.
            If FieldSize = 0 Then
                MessageBox.Show("Illegal field number:" + Str(FieldNum), _
                     "Error", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                Exit Sub
            Else
                MessageBox.Show("field number:" + Str(FieldNum) + Str(FieldSize), _
                     "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' ReDim to FieldSize gives FieldSize + 1 elements, because the upper bound is
            ' inclusive.
            ReDim datax(FieldSize)
            ' datax(0) is passed as the start of the buffer that receives the field data.
            rc = clsMeterInterface.LCP02GetField(Reg, FieldNum, datax(0), nDec, clsMeterInterface.LCRM_WAIT)
            ' Any nonzero return code converts to True and is treated as an error.
            If rc Then
                MessageBox.Show("LCP02GetField error, rc =" + Str(rc), _
                     "Information!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show(Str(datax(0)) + Str(datax(1)) + Str(datax(2)) + _
                      Str(datax(3)), "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            WriteLog("Error Message:" + ex.Message + "Error Description :" _
                   + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        End Try
    End Sub
    Private Sub btnCommand2_Click()
        Try
            btnCommand1.Visible = False
            btnCommand2.Visible = False
            ' Unlike Shutdown, this path sends no command and leaves the port state unchanged
            ' before closing the form.
            lblGasoline.Text = "No action taken with the SmartLink..."
            Refresh() : Application.DoEvents()
            clsMeterInterface.FakeSleep(3)
            WriteLastUsed()
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            WriteLog("Error Message:" + ex.Message + "Error Description :" _
                   + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        End Try
    End Sub

#End Region

End Class
