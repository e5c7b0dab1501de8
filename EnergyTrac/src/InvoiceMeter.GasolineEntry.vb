' Handles three steps of a meter delivery on the invoice meter form: opening the meter network,
' stopping a delivery that is running, and taking the operator's gasoline entry for meter 1.
' LCRThere sets the connection fields, opens devices 1 to 2 through the clsMeterInterface library
' and then calls AskLCPreset. btnCommand3Click and the "X" branch of txtGasoline_Click choose
' their path from intRegisterType: the library for some register types and the MSComm1 serial port
' for others. txtGasoline_Click checks the typed value, picks an item through objLookUp, reads the
' result back from Startup.objConfiguration, rejects items already on a transfer and then hands
' off to txtGasoline_Process. Each of the three methods catches its own exceptions, shows the
' message and logs it together with the stack trace.
Imports RenroRia
Imports RenroRia.clsMeterInterface
Partial Public Class InvoiceMeter
    Inherits _Base

    ''' <summary>
    ''' Stops the delivery for the current register type. The stop itself runs for type 2 through
    ''' the library, and for any type other than 2 or 3 through the M command on the serial port.
    ''' When no exception escapes, the last-used items are saved and boolAbortPressed is set. A
    ''' thrown error skips both steps.
    ''' </summary>
    Private Sub btnCommand3Click()
        Try
            ' Register type 2 is stopped by sending LCP02IssueCommand to each meter in use. Meter
            ' 1 is target address 1 and meter 2 is address 2. Each send has its own Try, so a
            ' failure on meter 1 is logged and kept, and meter 2 is still stopped.
            If intRegisterType = 2 Then
                ' Holds the device address passed to LCP02IssueCommand. Each meter branch sets it
                ' to 1 or 2, which matches the device range opened in LCRThere.
                Dim tgtAddr As Byte
                ' Stays empty unless a stop fails. If both meters fail, meter 2's message replaces
                ' meter 1's, so only the last failure reaches the thrown exception.
                Dim strStopError As String = ""
                If boolUseMeter1 = True Then
                    tgtAddr = 1
                    Try
                        WriteLog(Date.Now & ":Sending LCP02IssueCommand to meter. " & 1 & "," & 1)
                        ' Any nonzero return byte counts as a failure. Str puts a leading space
                        ' before a positive number, so a return of 7 is stored as "LCR Issue
                        ' Command error, rc= 7".
                        bytReturnStatus = clsMeterInterface.LCP02IssueCommand(tgtAddr, clsMeterInterface.LCRC_STOP, clsMeterInterface.LCRM_WAIT)
                        If bytReturnStatus <> 0 Then strStopError = "LCR Issue Command error, rc=" & Str(bytReturnStatus)
                    Catch ex As Exception
                        WriteLog(ex.Message)
                        strStopError = ex.Message
                    End Try
                End If
                If boolUseMeter2 = True Then
                    tgtAddr = 2
                    Try
                        WriteLog(Date.Now & ":Sending LCP02IssueCommand to meter. " & 1 & "," & 1)
                        ' Runs even when meter 1 failed, because meter 1's error was only recorded
                        ' and its own Catch absorbed any exception.
                        bytReturnStatus = clsMeterInterface.LCP02IssueCommand(tgtAddr, clsMeterInterface.LCRC_STOP, clsMeterInterface.LCRM_WAIT)
                        If bytReturnStatus <> 0 Then strStopError = "LCR Issue Command error, rc=" & Str(bytReturnStatus)
                    Catch ex As Exception
                        WriteLog(ex.Message)
                        strStopError = ex.Message
                    End Try
                End If
                ' A failed stop goes to the Catch below, which shows it instead of this warning and
                ' leaves the abort flag unset, so the delivery screen stays up.
                If strStopError <> "" Then Throw New Exception(strStopError & " The stop command has failed.")
                ' Shown only when strStopError is still empty, which means every meter in use
                ' returned 0.
                MessageBox.Show("The delivery has been STOPPED! You MUST go to the LC Register(s) and turn the Red Switch(s) to Print", "MeterInterface", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ElseIf intRegisterType = 3 Then
                If boolUseMeter1 = True Then

                End If
                If boolUseMeter2 = True Then

                End If
            Else
                ' One M command serves both meters, so it is sent once when either meter flag is
                ' set and not at all when neither is.
                If boolUseMeter1 = True Or boolUseMeter2 = True Then
                    Try
                        WriteLog(Date.Now & ": Sending M command. It will get the delivery information from both registers. The information includes time, date, product code, net volume andgross volume.")
                        ' A failed write to the port is only logged. The wait and the read below
                        ' still run and pick up whatever strSmartlinkInput already holds.
                        MSComm1.Output = strM1
                    Catch commerror As Exception
                        WriteLog(commerror.Message)
                    End Try
                    ' The three-unit wait gives the Smartlink time to answer before the input
                    ' buffer is copied. DoEvents then lets queued window messages run so the form
                    ' stays responsive.
                    FakeSleep(3)
                    Application.DoEvents()
                    strWork = strSmartlinkInput
                    WriteLog(Date.Now & ": Meter output of M command is : " & strSmartlinkInput)
                End If
                ' This warning is shown for every register type that reaches this branch, even
                ' when neither meter is in use and no command was sent.
                MessageBox.Show("The delivery has been STOPPED! You MUST remove power to the Smartlink before using the register(s) again", "MeterInterface", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
            ' Runs after any branch that finishes without an exception, including type 3, so the
            ' abort flag is set whenever the stop did not throw.
            WriteLastUsed()
            boolAbortPressed = True
        Catch exError As Exception
            MessageBox.Show(exError.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' FindLineNumber is added to the log line so the failing statement can be found from
            ' the message, the stack trace and that number.
            WriteLog("Error Message:" & exError.Message & "Error Description :" & exError.StackTrace() & " Line No: " & FindLineNumber(exError))
        End Try
    End Sub


    ''' <summary>
    ''' Fills the connection fields and opens the meter network on COM1 for devices 1 to 2. If the
    ''' open is refused, it closes the library, saves last-used items and closes the form. If the
    ''' open succeeds, it marks the meter as connected. In both cases it then goes on to the LC
    ''' Preset prompt.
    ''' </summary>
    Private Sub LCRThere()
        Try
            ' StringToASCIIZ writes the text into the byte buffer as a null-terminated string, the
            ' form the byte-array fields hold here.
            StringToASCIIZ("SE001v1.00", bytHostName)
            bytHostNode = 255
            StringToASCIIZ("COM1:", bytPortName)
            bytBaudRateIX = 2
            bytTxEnable = 5
            intTimeOut = 200
            bytRetries = 2
            ' The device range 1 to 2 matches the target addresses 1 and 2 that btnCommand3Click
            ' sends the stop command to.
            bytMinDevice = 1
            bytMaxDevice = 2
            'Open port with Smartlink
            lblMessage.Text = "Please wait.....Connecting to meter network"
            ' Refresh and DoEvents paint the wait message before LCP02Open runs. Without them the
            ' label could stay unchanged while the call blocks.
            Refresh()
            Application.DoEvents()
            ' The device count comes back in bytNumDevices, and the device list is passed starting
            ' at element 1 of bytDeviceList.
            bytReturnStatus = clsMeterInterface.LCP02Open(bytMinDevice, bytMaxDevice, bytNumDevices, bytDeviceList(1))
            ' Return codes 0 and 95 are both accepted as a working connection. Any other code
            ' leads to the error path.
            If bytReturnStatus <> 0 And
                    bytReturnStatus <> 95 Then

                MessageBox.Show("An error has occurred opening the communication to the meter. You will be required to create a manual entry invoice/delivery document. " & _
                                "NOTE: Even if you create a manual entry document, it is unlikely to print. Therefore, you should shut down the meters and the laptop then re-start them both and try again.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' The library is closed and last-used items are saved before the form closes.
                ' Execution continues after Me.Close, so AskLCPreset below still runs on this
                ' path.
                bytReturnStatus = clsMeterInterface.LCP02Close()
                WriteLastUsed()
                Me.Close()
            Else
                lblMessage.Text = "Network connection established"
                Application.DoEvents()
                ' boolMeterConnected is set only on the success path. A refused open leaves it at
                ' whatever value it already had.
                boolMeterConnected = True
            End If
            'Call the procedure which maks sure the LC Preset is flipped
            AskLCPreset()
        Catch exError As Exception
            MessageBox.Show(exError.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            WriteLog("Error Message:" & exError.Message & "Error Description :" & exError.StackTrace() & " Line No: " & FindLineNumber(exError))
        End Try
    End Sub


    ''' <summary>
    ''' Acts on the meter 1 gasoline entry. "X" (in any case) shuts down communication and closes
    ''' the form, and "N" goes straight to txtGasoline_Process. Any other value must be numeric or
    ''' blank. It then gets an item either by generic default or by lookup, and passes on to
    ''' txtGasoline_Process.
    ''' </summary>
    Private Sub txtGasoline_Click()
        ' Each item-lookup loop and duplicate-check loop has its own counter. Only intCount1 is
        ' shared, because the three preselect loops never run together.
        Dim intCount1, intCount2, intCount3, intCount4, intCount5, intCount6, intCount7 As Integer
        Try
            If UCase(txtGasoline.Text) <> "X" And UCase(txtGasoline.Text) <> "N" Then
                ' A blank entry skips the numeric check and still goes on to item selection.
                If txtGasoline.Text.Trim <> "" Then
                    If IsNumeric(txtGasoline.Text) = False Then
                        MessageBox.Show("The value must be number.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        txtGasoline.Focus()
                        Exit Sub
                    End If
                End If
                ' For register type 4, whole numbers only: "12" passes, while "12.5" has InStr
                ' return 3 and is rejected with focus back on the box.
                If intRegisterType = 4 Then
                    If InStr(txtGasoline.Text.Trim, ".", CompareMethod.Text) > 0 Then
                        MsgBox("The value cannot be a decimal.", MsgBoxStyle.Exclamation, "Error!")
                        txtGasoline.Focus()
                        Exit Sub
                    End If
                End If
                ' Meter 1 is marked as the active meter before item selection and before
                ' txtGasoline_Process runs.
                intMeterSelect = 1
                ' With more than one meter, GenericOptions decides the path. "Y" asks whether to
                ' use the generic item, "N" always opens the lookup, and "A" always uses the
                ' generic item. Any other value sets no item and falls through to
                ' txtGasoline_Process. A single meter always goes to the lookup at LookForItem1.
                If intNumMeters <> 1 Then
                    If Startup.objConfiguration.GenericOptions.Trim = "Y" Then
                        If MessageBox.Show("You may use a generic item and select the delivered item,when you return to the invoice form or select delivered item now." & vbNewLine & "Do you want to use the generic item?", "Warning!",
                            MessageBoxButtons.YesNo,
                            MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                            ' GENGAS is the generic item code used on every generic path in this
                            ' method. The display name depends only on intNumMeters.
                            strMeter1Item = "GENGAS"
                            If intNumMeters = 1 Then
                                strMeter1ItemName = "SINGLE METER FUEL OR LP GAS"
                            Else
                                strMeter1ItemName = "GASOLINE"
                            End If
                        Else
' GoTo target used when the operator declines to leave meter 1 without an item, so the lookup
' opens again with the same settings.
LookForItem:
                            ' The lookup shows tblGetItems, displays the description column and
                            ' returns the initm column as the item value.
                            objLookUp.LookupDataTable = dsInterface.Tables("tblGetItems")

                            objLookUp.DisplayMember = ("Display-Inventory Description")
                            objLookUp.ValueMember = ("initm")
                            objLookUp.FormText = "Item Selection"
                            objLookUp.MultiSelectionMode = False
                            ' Preselects the first row whose trimmed initm equals Meter1LastUsed.
                            ' If no row matches, GridSelectedIndex is left unchanged.
                            For intCount1 = 0 To dsInterface.Tables("tblGetItems").Rows.Count - 1
                                If Trim(dsInterface.Tables("tblGetItems").Rows(intCount1)("initm").ToString) = Startup.objConfiguration.Meter1LastUsed Then
                                    objLookUp.GridSelectedIndex = intCount1
                                    Exit For
                                End If
                            Next
                            ' The dialog's outcome is read afterwards from
                            ' Startup.objConfiguration through ListItemSelected, ListReturnValue
                            ' and ListReturnText, not from the ShowDialog return value.
                            objLookUp.ShowDialog()
                            ' On a Transfer document, an item already in TransferDatatable is
                            ' rejected. The comparison trims both sides, so "G100" matches a
                            ' stored "G100 ".
                            If Startup.objConfiguration.MeterTypeInvoiceOrTransfer = "Transfer" Then
                                If Startup.objConfiguration.ListItemSelected = True Then
                                    For intCount2 = 0 To Startup.objConfiguration.TransferDatatable.Rows.Count - 1
                                        If Startup.objConfiguration.ListReturnValue.ToString.Trim = Startup.objConfiguration.TransferDatatable.Rows(intCount2)("ItemID").ToString.Trim Then
                                            MessageBox.Show("Duplicate item, Product " & Startup.objConfiguration.TransferDatatable.Rows(intCount2)("ItemID").ToString.Trim & Space(1) & _
                                                            Startup.objConfiguration.TransferDatatable.Rows(intCount2)("ItemDesc").ToString.Trim & " already exists on this transfer.Pleae try again. ", "Information",
                                                          MessageBoxButtons.OK,
                                                          MessageBoxIcon.Information)
                                            ' On a duplicate, the entry and lblDistillate are
                                            ' cleared and the preset prompt is shown again. The
                                            ' Exit Sub that follows means txtGasoline_Process is
                                            ' not called.
                                            Application.DoEvents()
                                            lblDistillate.Text = ""
                                            txtGasoline.Text = ""
                                            Application.DoEvents()
                                            Call AskLCPreset()
                                            Exit Sub
                                        End If
                                    Next
                                End If
                            End If
                            ' The same duplicate rule applies when the document type is "LFT". A
                            ' document can match at most one of the two checks, because each
                            ' compares the same value to a different string.
                            If Startup.objConfiguration.MeterTypeInvoiceOrTransfer = "LFT" Then
                                If Startup.objConfiguration.ListItemSelected = True Then
                                    For intCount3 = 0 To Startup.objConfiguration.TransferDatatable.Rows.Count - 1
                                        If Startup.objConfiguration.ListReturnValue.ToString.Trim = Startup.objConfiguration.TransferDatatable.Rows(intCount3)("ItemID").ToString.Trim Then
                                            MessageBox.Show("Duplicate item, Product " & Startup.objConfiguration.TransferDatatable.Rows(intCount3)("ItemID").ToString.Trim & Space(1) & _
                                                            Startup.objConfiguration.TransferDatatable.Rows(intCount3)("ItemDesc").ToString.Trim & " already exists on this transfer.Pleae try again. ", "Information",
                                                          MessageBoxButtons.OK,
                                                          MessageBoxIcon.Information)
                                            Application.DoEvents()
                                            lblDistillate.Text = ""
                                            txtGasoline.Text = ""
                                            Application.DoEvents()
                                            Call AskLCPreset()
                                            Exit Sub
                                        End If
                                    Next
                                End If
                            End If
                            ' Meter1LastUsed is stored trimmed so the next preselect loop can
                            ' match it against the trimmed initm values.
                            If Startup.objConfiguration.ListItemSelected = True Then
                                strMeter1Item = Startup.objConfiguration.ListReturnValue
                                strMeter1ItemName = Startup.objConfiguration.ListReturnText.Trim
                                Startup.objConfiguration.Meter1LastUsed = Trim(Startup.objConfiguration.ListReturnValue)
                            Else
                                ' Answering No turns the entry into "N". The flow then still
                                ' reaches txtGasoline_Process below, with strMeter1Item left as it
                                ' was.
                                If MessageBox.Show("You have not selected an item for meter #1. If you choose not to select an item, the meter selection will be set to 'N - Not Used'" & vbNewLine & "Do you want to select an item?", "Error!",
                                                                      MessageBoxButtons.YesNo,
                                                                      MessageBoxIcon.Stop) = Windows.Forms.DialogResult.No Then
                                    Me.txtGasoline.Text = "N"
                                Else
                                    ' Yes loops back to the lookup. This repeats until an item is
                                    ' chosen or the operator answers No.
                                    GoTo LookForItem
                                End If
                            End If
                        End If
                    ElseIf Startup.objConfiguration.GenericOptions.Trim = "N" Then
' Same lookup, duplicate check and No/retry handling as above, but reached with no generic-item
' prompt because GenericOptions is "N".
LookForItem2:
                        objLookUp.LookupDataTable = dsInterface.Tables("tblGetItems")
                        objLookUp.DisplayMember = ("Display-Inventory Description")
                        objLookUp.ValueMember = ("initm")
                        objLookUp.FormText = "Item Selection"
                        objLookUp.MultiSelectionMode = False
                        For intCount1 = 0 To dsInterface.Tables("tblGetItems").Rows.Count - 1
                            If Trim(dsInterface.Tables("tblGetItems").Rows(intCount1)("initm").ToString) = Startup.objConfiguration.Meter1LastUsed Then
                                objLookUp.GridSelectedIndex = intCount1
                                Exit For
                            End If
                        Next
                        objLookUp.ShowDialog()
                        ' Transfer duplicates are rejected here with the same trimmed ItemID
                        ' comparison and the same clearing and exit.
                        If Startup.objConfiguration.MeterTypeInvoiceOrTransfer = "Transfer" Then
                            If Startup.objConfiguration.ListItemSelected = True Then
                                For intCount4 = 0 To Startup.objConfiguration.TransferDatatable.Rows.Count - 1
                                    If Startup.objConfiguration.ListReturnValue.ToString.Trim = Startup.objConfiguration.TransferDatatable.Rows(intCount4)("ItemID").ToString.Trim Then
                                        MessageBox.Show("Duplicate item, Product " & Startup.objConfiguration.TransferDatatable.Rows(intCount4)("ItemID").ToString.Trim & Space(1) & _
                                                        Startup.objConfiguration.TransferDatatable.Rows(intCount4)("ItemDesc").ToString.Trim & " already exists on this transfer.Pleae try again. ", "Information",
                                                      MessageBoxButtons.OK,
                                                      MessageBoxIcon.Information)
                                        Application.DoEvents()
                                        lblDistillate.Text = ""
                                        txtGasoline.Text = ""
                                        Application.DoEvents()
                                        Call AskLCPreset()
                                        Exit Sub
                                    End If
                                Next
                            End If
                        End If
                        If Startup.objConfiguration.MeterTypeInvoiceOrTransfer = "LFT" Then
                            If Startup.objConfiguration.ListItemSelected = True Then
                                For intCount5 = 0 To Startup.objConfiguration.TransferDatatable.Rows.Count - 1
                                    If Startup.objConfiguration.ListReturnValue.ToString.Trim = Startup.objConfiguration.TransferDatatable.Rows(intCount5)("ItemID").ToString.Trim Then
                                        MessageBox.Show("Duplicate item, Product " & Startup.objConfiguration.TransferDatatable.Rows(intCount5)("ItemID").ToString.Trim & Space(1) & _
                                                        Startup.objConfiguration.TransferDatatable.Rows(intCount5)("ItemDesc").ToString.Trim & " already exists on this transfer.Pleae try again. ", "Information",
                                                      MessageBoxButtons.OK,
                                                      MessageBoxIcon.Information)
                                        Application.DoEvents()
                                        lblDistillate.Text = ""
                                        txtGasoline.Text = ""
                                        Application.DoEvents()
                                        Call AskLCPreset()
                                        Exit Sub
                                    End If
                                Next
                            End If
                        End If
                        ' Saves the chosen item, its name and the trimmed last-used value, in the
                        ' same way as the "Y" path.
                        If Startup.objConfiguration.ListItemSelected = True Then
                            strMeter1Item = Startup.objConfiguration.ListReturnValue
                            strMeter1ItemName = Startup.objConfiguration.ListReturnText.Trim
                            Startup.objConfiguration.Meter1LastUsed = Trim(Startup.objConfiguration.ListReturnValue)
                        Else

                            If MessageBox.Show("You have not selected an item for meter #1. If you choose not to select an item, the meter selection will be set to 'N - Not Used'" & vbNewLine & "Do you want to select an item?", "Error!",
                                                                  MessageBoxButtons.YesNo,
                                                                  MessageBoxIcon.Stop) = Windows.Forms.DialogResult.No Then
                                Me.txtGasoline.Text = "N"
                            Else
                                ' Loops back to LookForItem2 until the operator picks an item or
                                ' answers No.
                                GoTo LookForItem2
                            End If
                        End If
                    ElseIf Startup.objConfiguration.GenericOptions.Trim = "A" Then
                        ' With option "A", the generic item is used without asking and no lookup
                        ' opens.
                        strMeter1Item = "GENGAS"
                        If intNumMeters = 1 Then
                            strMeter1ItemName = "SINGLE METER FUEL OR LP GAS"
                        Else
                            strMeter1ItemName = "GASOLINE"
                        End If
                    End If
                Else
' Single-meter path: the lookup opens directly, because GenericOptions is only consulted when
' intNumMeters is not 1.
LookForItem1:
                    objLookUp.DisplayMember = ("Display-Inventory Description")
                    objLookUp.ValueMember = ("initm")
                    objLookUp.FormText = "Item Selection"
                    objLookUp.MultiSelectionMode = False
                    objLookUp.LookupDataTable = dsInterface.Tables("tblGetItems")
                    For intCount1 = 0 To dsInterface.Tables("tblGetItems").Rows.Count - 1
                        If Trim(dsInterface.Tables("tblGetItems").Rows(intCount1)("initm").ToString) = Startup.objConfiguration.Meter1LastUsed Then
                            objLookUp.GridSelectedIndex = intCount1
                            Exit For
                        End If
                    Next
                    objLookUp.ShowDialog()
                    ' The Transfer duplicate check works as in the multi-meter paths and also
                    ' exits before txtGasoline_Process.
                    If Startup.objConfiguration.MeterTypeInvoiceOrTransfer = "Transfer" Then
                        If Startup.objConfiguration.ListItemSelected = True Then
                            For intCount6 = 0 To Startup.objConfiguration.TransferDatatable.Rows.Count - 1
                                If Startup.objConfiguration.ListReturnValue.ToString.Trim = Startup.objConfiguration.TransferDatatable.Rows(intCount6)("ItemID").ToString.Trim Then
                                    MessageBox.Show("Duplicate item, Product " & Startup.objConfiguration.TransferDatatable.Rows(intCount6)("ItemID").ToString.Trim & Space(1) & _
                                                    Startup.objConfiguration.TransferDatatable.Rows(intCount6)("ItemDesc").ToString.Trim & " already exists on this transfer.Pleae try again. ", "Information",
                                                  MessageBoxButtons.OK,
                                                  MessageBoxIcon.Information)
                                    Application.DoEvents()
                                    lblDistillate.Text = ""
                                    txtGasoline.Text = ""
                                    Application.DoEvents()
                                    Call AskLCPreset()
                                    Application.DoEvents()
                                    Exit Sub
                                End If
                            Next
                        End If
                    End If
                    ' The LFT duplicate check uses the same clearing, preset prompt and exit.
                    If Startup.objConfiguration.MeterTypeInvoiceOrTransfer = "LFT" Then
                        If Startup.objConfiguration.ListItemSelected = True Then
                            For intCount7 = 0 To Startup.objConfiguration.TransferDatatable.Rows.Count - 1
                                If Startup.objConfiguration.ListReturnValue.ToString.Trim = Startup.objConfiguration.TransferDatatable.Rows(intCount7)("ItemID").ToString.Trim Then
                                    MessageBox.Show("Duplicate item, Product " & Startup.objConfiguration.TransferDatatable.Rows(intCount7)("ItemID").ToString.Trim & Space(1) & _
                                                    Startup.objConfiguration.TransferDatatable.Rows(intCount7)("ItemDesc").ToString.Trim & " already exists on this transfer.Pleae try again. ", "Information",
                                                  MessageBoxButtons.OK,
                                                  MessageBoxIcon.Information)
                                    Application.DoEvents()
                                    lblDistillate.Text = ""
                                    txtGasoline.Text = ""
                                    Call AskLCPreset()
                                    Application.DoEvents()
                                    Exit Sub
                                End If
                            Next
                        End If
                    End If
                    ' Saves the selection as on the other lookup paths. If nothing was chosen, the
                    ' operator is asked whether to retry or mark meter 1 unused.
                    If Startup.objConfiguration.ListItemSelected = True Then
                        strMeter1Item = Startup.objConfiguration.ListReturnValue
                        strMeter1ItemName = Startup.objConfiguration.ListReturnText.Trim
                        Startup.objConfiguration.Meter1LastUsed = Trim(Startup.objConfiguration.ListReturnValue)
                    Else

                        If MessageBox.Show("You have not selected an item for meter #1. If you choose not to select an item, the meter selection will be set to 'N - Not Used'" & vbNewLine & "Do you want to select an item?", "Warning",
                            MessageBoxButtons.YesNo,
                            MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.No Then
                            Me.txtGasoline.Text = "N"
                        Else
                            GoTo LookForItem1
                        End If
                    End If
                End If
                ' Reached after every item path above that does not exit early, including when the
                ' entry was changed to "N" by declining the item.
                txtGasoline_Process()
            ElseIf UCase(txtGasoline.Text) = "N" Then
                ' An "N" entry needs no item, so it goes straight to processing.
                txtGasoline_Process()
            ElseIf UCase(txtGasoline.Text) = "X" Then
                ' Register types 1 and 3 talk over MSComm1, so only the serial port is closed for
                ' them. Every other type releases the library connection instead.
                If intRegisterType = 1 Then
                    If MSComm1.PortOpen = True Then
                        MSComm1.PortOpen = False
                    End If
                ElseIf intRegisterType = 3 Then
                    If MSComm1.PortOpen = True Then
                        MSComm1.PortOpen = False
                    End If
                Else
                    bytReturnStatus = clsMeterInterface.LCP02Close()
                    ' A nonzero close code is shown to the operator but does not stop the
                    ' shutdown. MeterValues is still cleared and the form still closes.
                    If bytReturnStatus <> 0 Then
                        MessageBox.Show("LCP02Close error, rc =" & Str(bytReturnStatus), "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                End If
                ' Clears the shared meter values before the form closes, after last-used items are
                ' saved.
                clsMeterInterface.MeterValues = Nothing
                WriteLastUsed()
                Me.Close()
            End If
            Exit Sub
        Catch exError As Exception
            MessageBox.Show(exError.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            WriteLog("Error Message:" & exError.Message & "Error Description :" & exError.StackTrace() & " Line No: " & FindLineNumber(exError))
        End Try
    End Sub

End Class
