' Handles the entry typed into the meter #2 box on the meter screen. The entry can close the
' screen, mark the meter as not used, or be a reading, and a reading may need an item chosen for
' meter #2. That choice is either a fixed generic item or one picked in the shared lookup dialog,
' depending on the configured generic option. For transfers, a picked item is checked against
' items already on the transfer, and a match aborts the entry. Every path that does not close or
' abort ends in txtDistillate_Process, which receives the item left in strMeter2Item and
' strMeter2ItemName.
Imports RenroRia
Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout


Partial Public Class InvoiceMeter
    Inherits _Base

    ''' <summary>
    ''' Runs in three branches chosen by the uppercased text: "X" closes the screen, "N" skips item
    ''' selection, and anything else is treated as a reading. Integer locals are declared separately
    ''' because the lookup loops below reuse some of them across branches.
    ''' </summary>
    Private Sub txtDistillate_Click()
        Dim intIndex3 As Integer
        Dim intIndex4 As Integer

        Dim intIndex As Integer
        Dim intIndex2 As Integer
        Try
            ' The case-insensitive test accepts "x" and "n" as well as "X" and "N".
            If UCase(txtDistillate.Text) <> "X" And UCase(txtDistillate.Text) <> "N" Then
                ' A blank entry skips the numeric check and still goes on to item selection, so
                ' only non-blank, non-numeric text is rejected and refocused.
                If txtDistillate.Text.Trim <> "" Then
                    If Not IsNumeric(txtDistillate.Text) Then
                        MessageBox.Show("The value must be number.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        txtDistillate.Focus()
                        Return
                    End If
                End If
                ' Register type 4 takes whole readings only: any period in the text fails, so "12"
                ' passes and "12.5" or "12." is rejected.
                If intRegisterType = 4 Then
                    If InStr(txtDistillate.Text.Trim, ".", CompareMethod.Text) > 0 Then
                        MsgBox("The value cannot be a decimal.", MsgBoxStyle.Exclamation, "Error!")
                        txtDistillate.Focus()
                        Return
                    End If
                End If
                ' Marks meter #2 as the current selection before any item is chosen, so the value
                ' is already set if the method later aborts or calls txtDistillate_Process.
                intMeterSelect = 2
                ' GenericOptions picks the path: "Y" asks the user, "N" always opens the lookup,
                ' and "A" always uses the generic item. Any other value leaves the meter #2 item
                ' fields unchanged before processing.
                If objConfiguration.GenericOptions.Trim = "Y" Then
                    If MessageBox.Show("You may use a generic item and select the delivered item," & _
                    "when you return to the invoice form, or select the delivered item now." & _
                    "Do you want to use the generic item?", "Warning!", MessageBoxButtons.YesNo, _
                    MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                        ' The generic code and name are hard-coded here and again under option
                        ' "A", so both places must change together.
                        strMeter2Item = "GENDIS"
                        strMeter2ItemName = "DISTILLATE"

                    Else
                        ' Repeats until an item is chosen, a duplicate aborts the method, or the
                        ' user agrees to mark the meter as not used.
                        Do
                            objLookUp.DisplayMember = "Display-Inventory Description"
                            objLookUp.ValueMember = "initm"
                            objLookUp.FormText = "Item Selection"
                            objLookUp.MultiSelectionMode = False
                            ' The lookup is configured again on every pass because objLookUp is a
                            ' shared object whose settings may have been changed elsewhere.
                            objLookUp.LookupDataTable = dsInterface.Tables("tblGetItems")
                            objLookUp.GridSelectedIndex = 0
                            ' Preselects the row whose trimmed "initm" matches the last item used
                            ' on meter #2. If there is no match, row 0 stays highlighted.
                            For intIndex = 0 To dsInterface.Tables("tblGetItems").Rows.Count - 1
                                If Trim(dsInterface.Tables("tblGetItems").Rows(intIndex).Item("initm").ToString) = objConfiguration.Meter2LastUsed Then
                                    objLookUp.GridSelectedIndex = intIndex
                                    Exit For
                                End If
                            Next
                            ' Modal call. The outcome is read back through
                            ' objConfiguration.ListItemSelected, ListReturnValue and
                            ' ListReturnText rather than through a return value.
                            objLookUp.ShowDialog()

                            ' Only in transfer modes may the same item not appear twice. The
                            ' comparison trims both sides, so " ABC" matches "ABC".
                            If objConfiguration.MeterTypeInvoiceOrTransfer = "Transfer" Then
                                If objConfiguration.ListItemSelected Then
                                    For intIndex2 = 0 To objConfiguration.TransferDatatable.Rows.Count - 1
                                        If objConfiguration.ListReturnValue.ToString.Trim = _
                                        objConfiguration.TransferDatatable.Rows(intIndex2).Item("ItemID").ToString.Trim Then
                                            MessageBox.Show("Duplicate item, Product " & objConfiguration.TransferDatatable.Rows(intIndex2).Item("ItemID").ToString.Trim & _
                                            Space(1) & objConfiguration.TransferDatatable.Rows(intIndex2).Item("ItemDesc").ToString.Trim & " already exists " & _
                                            "on this transfer.Pleae try again. ", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                            ' On a duplicate, the meter entry is reset,
                                            ' boolInterrupt is raised for other handlers, and
                                            ' control is handed to AskLCPreset. DoEvents lets the
                                            ' message box close and the cleared controls repaint
                                            ' first.
                                            Application.DoEvents()
                                            boolInterrupt = True
                                            lblDistillate.Text = ""
                                            txtGasoline.Text = ""
                                            txtDistillate.Visible = False
                                            Application.DoEvents()
                                            ' Returning here skips txtDistillate_Process, so
                                            ' nothing is recorded for meter #2 on a duplicate.
                                            AskLCPreset()

                                            Return
                                        End If
                                    Next
                                End If
                            End If
                            ' The "LFT" check repeats the "Transfer" check against the same
                            ' TransferDatatable, so a rule change must be made in both blocks.
                            If objConfiguration.MeterTypeInvoiceOrTransfer = "LFT" Then
                                If objConfiguration.ListItemSelected Then
                                    For intIndex3 = 0 To objConfiguration.TransferDatatable.Rows.Count - 1
                                        If objConfiguration.ListReturnValue.ToString.Trim = _
                                        objConfiguration.TransferDatatable.Rows(intIndex3).Item("ItemID").ToString.Trim Then
                                            MessageBox.Show("Duplicate item, Product " & objConfiguration.TransferDatatable.Rows(intIndex3).Item("ItemID").ToString.Trim & _
                                            Space(1) & objConfiguration.TransferDatatable.Rows(intIndex3).Item("ItemDesc").ToString.Trim & " already exists " & _
                                            "on this transfer.Pleae try again. ", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                            Application.DoEvents()
                                            boolInterrupt = True
                                            lblDistillate.Text = ""
                                            txtGasoline.Text = ""
                                            txtDistillate.Visible = False
                                            Application.DoEvents()
                                            AskLCPreset()
                                            Return
                                        End If
                                    Next
                                End If
                            End If
                            ' A confirmed pick becomes the meter #2 item and is remembered as the
                            ' default row for the next lookup.
                            If objConfiguration.ListItemSelected Then
                                strMeter2Item = objConfiguration.ListReturnValue
                                strMeter2ItemName = objConfiguration.ListReturnText.Trim
                                objConfiguration.Meter2LastUsed = Trim(objConfiguration.ListReturnValue)
                                Exit Do

                            Else

                                ' Answering Yes loops back to reopen the lookup. Answering No
                                ' changes the entry to "N", but the method still goes on to
                                ' txtDistillate_Process below.
                                If MessageBox.Show("You have not selected an item for meter #2. If you choose not to select an item, " & _
                                "the meter selection will be set to 'N - Not Used'" & vbCrLf & _
                                "Do you want to select an item?", "Error!", _
                                    MessageBoxButtons.YesNo, MessageBoxIcon.Error) = System.Windows.Forms.DialogResult.No Then
                                    'selection will be set to 'N - Not Used'
                                    txtDistillate.Text = "N"
                                    Exit Do
                                End If

                            End If

                        Loop
                    End If

                ElseIf objConfiguration.GenericOptions.Trim = "N" Then

                    ' Same loop as the "Y" path without the generic prompt, so edits to one loop
                    ' usually belong in the other as well.
                    Do
                        objLookUp.DisplayMember = "Display-Inventory Description"
                        objLookUp.ValueMember = "initm"
                        objLookUp.FormText = "Item Selection"
                        objLookUp.MultiSelectionMode = False
                        objLookUp.LookupDataTable = dsInterface.Tables("tblGetItems")
                        objLookUp.GridSelectedIndex = 0
                        For intIndex4 = 0 To dsInterface.Tables("tblGetItems").Rows.Count - 1
                            If Trim(dsInterface.Tables("tblGetItems").Rows(intIndex4).Item("initm").ToString) = objConfiguration.Meter2LastUsed Then
                                objLookUp.GridSelectedIndex = intIndex4
                                Exit For
                            End If
                        Next
                        objLookUp.ShowDialog()
                        ' Duplicate check for transfers, the same as in the "Y" path except that
                        ' there is no second DoEvents before AskLCPreset.
                        If objConfiguration.MeterTypeInvoiceOrTransfer = "Transfer" Then
                            If objConfiguration.ListItemSelected Then
                                For intIndex = 0 To objConfiguration.TransferDatatable.Rows.Count - 1
                                    If objConfiguration.ListReturnValue.ToString.Trim = _
                                    objConfiguration.TransferDatatable.Rows(intIndex).Item("ItemID").ToString.Trim Then
                                        MessageBox.Show("Duplicate item, Product " & objConfiguration.TransferDatatable.Rows(intIndex).Item("ItemID").ToString.Trim & _
                                        Space(1) & objConfiguration.TransferDatatable.Rows(intIndex).Item("ItemDesc").ToString.Trim & " already exists " & _
                                        "on this transfer.Pleae try again. ", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                        Application.DoEvents()
                                        boolInterrupt = True
                                        lblDistillate.Text = ""
                                        txtGasoline.Text = ""
                                        txtDistillate.Visible = False
                                        AskLCPreset()
                                        Return
                                    End If
                                Next
                            End If
                        End If
                        If objConfiguration.MeterTypeInvoiceOrTransfer = "LFT" Then
                            If objConfiguration.ListItemSelected Then
                                For intIndex = 0 To objConfiguration.TransferDatatable.Rows.Count - 1
                                    If objConfiguration.ListReturnValue.ToString.Trim = _
                                    objConfiguration.TransferDatatable.Rows(intIndex).Item("ItemID").ToString.Trim Then
                                        MessageBox.Show("Duplicate item, Product " & objConfiguration.TransferDatatable.Rows(intIndex).Item("ItemID").ToString.Trim & _
                                        Space(1) & objConfiguration.TransferDatatable.Rows(intIndex).Item("ItemDesc").ToString.Trim & " already exists " & _
                                        "on this transfer.Pleae try again. ", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                        Application.DoEvents()
                                        boolInterrupt = True
                                        lblDistillate.Text = ""
                                        txtGasoline.Text = ""
                                        txtDistillate.Visible = False
                                        AskLCPreset()
                                        Return
                                    End If
                                Next
                            End If
                        End If
                        ' The exit rules match the "Y" path: a chosen item ends the loop, and
                        ' cancelling asks whether to retry or mark the meter as not used.
                        If objConfiguration.ListItemSelected Then
                            strMeter2Item = objConfiguration.ListReturnValue
                            strMeter2ItemName = objConfiguration.ListReturnText.Trim
                            objConfiguration.Meter2LastUsed = Trim(objConfiguration.ListReturnValue)
                            Exit Do
                        Else
                            ' Warn user that we need an item to be selected

                            If MessageBox.Show("You have not selected an item for meter #2. If you choose not to select an item, " & _
                            "the meter selection will be set to 'N - Not Used'" & vbCrLf & _
                            "Do you want to select an item?", "Error!", _
                                MessageBoxButtons.YesNo, MessageBoxIcon.Error) = System.Windows.Forms.DialogResult.No Then
                                txtDistillate.Text = "N"
                                Exit Do
                            End If

                        End If

                    Loop
                ElseIf objConfiguration.GenericOptions.Trim = "A" Then
                    ' Option "A" assigns the generic item with no prompt and no lookup.
                    strMeter2Item = "GENDIS"
                    strMeter2ItemName = "DISTILLATE"

                End If

                ' Reached after validation and item selection, including when the user declined
                ' and the text was changed to "N".
                txtDistillate_Process()
            ElseIf UCase(txtDistillate.Text) = "N" Then
                ' An "N" entry goes straight to processing and leaves the meter #2 item fields as
                ' they were.
                txtDistillate_Process()
            ElseIf UCase(txtDistillate.Text) = "X" Then
                ' Register types 1 and 3 read through the MSComm1 serial port, so only that port
                ' is closed. Every other type goes through clsMeterInterface instead.
                If intRegisterType = 1 Then
                    MSComm1.PortOpen = False 'close the port
                ElseIf intRegisterType = 3 Then
                    MSComm1.PortOpen = False 'close the port

                Else
                    'Call the function to close the meter interface
                    bytReturnStatus = clsMeterInterface.LCP02Close()
                    ' Any non-zero return code from LCP02Close is shown to the user, but the
                    ' screen still closes afterwards.
                    If bytReturnStatus <> 0 Then ' an error occured
                        MessageBox.Show("LCP02Close error, rc =" & Str(bytReturnStatus), "Error!", _
                        MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                End If

                ' Drops the cached meter readings so that none carry over after the screen closes.
                clsMeterInterface.MeterValues = Nothing
                ' Saves the last-used settings before the form closes, including Meter2LastUsed as
                ' updated by any pick.
                WriteLastUsed()
                Me.Close() ' Close the meter screen
            End If
        Catch ex As Exception
            ' Any exception in the handler is shown and then logged with its message, stack trace
            ' and line number, and the user stays on the screen.
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            WriteLog("Error Message:" + ex.Message + _
                    "Error Description :" + ex.StackTrace + _
                    " Line No: " + FindLineNumber(ex))
        End Try
    End Sub
End Class
