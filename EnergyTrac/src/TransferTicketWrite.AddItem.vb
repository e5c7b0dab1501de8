' Drives item entry on a transfer or line flush/pump-around ticket form. On first display it
' clears any existing meter record for the ticket number and asks for the source location, plus
' the destination for transfers. It then builds the transfer and meter tables and optionally runs
' a metered-delivery dialog whose results become item rows. The add button repeats that
' metered-or-manual choice for each further item, grid selection loads the focused row into the
' edit boxes, and undo removes a row by item ID. All of these share dsIntDeptTransfer,
' strTransferOrLFPA, boolMeteredDelivery, arrMeteredResults and arrMeterBlock.
Option Explicit On

Partial Public Class TransferTicketWrite
    Inherits Energy_Trac._Base

    ''' <summary>
    ''' Adds another item. When meters are configured the user chooses between a metered reading,
    ''' whose rows come from ProcessMeteredResults, and manual entry through GetItem. With no meters
    ''' configured, manual entry is the only path.
    ''' </summary>
    Private Sub btnAdd_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAdd.ItemClick
        Dim formInvMeter As New InvoiceMeter
        Dim objclsMI As RenroRia.clsMeterInterface
        Dim i As Integer
        Try
            boolFKeyPressed = True
            ResetData()
            ' Both NumberOfMeters and MeterType must be non-zero before the metered question is
            ' asked; either one being zero skips straight to manual entry.
            If Not Startup.objConfiguration.NumberOfMeters = 0 And Not Startup.objConfiguration.MeterType = 0 Then
                Dim result As Windows.Forms.DialogResult = MessageBox.Show("Is this a metered delivery?", "Warning!", MessageBoxButtons.YesNo, _
                MessageBoxIcon.Exclamation)
                If result = DialogResult.Yes Then
                    boolMeteredDelivery = True
                    arrMeteredResults = Nothing

                    ' Any mode other than "Transfer", such as "LFPA", is given the "LFT" meter
                    ' type, the same code the Shown handler uses when it deletes the old meter
                    ' record.
                    If strTransferOrLFPA = "Transfer" Then
                        Startup.objConfiguration.MeterTypeInvoiceOrTransfer = "Transfer"
                    Else
                        Startup.objConfiguration.MeterTypeInvoiceOrTransfer = "LFT" 'Line flush will use LFT for now
                    End If

                    objclsMI = New RenroRia.clsMeterInterface
                    ' The meter item fields are reached through the InvoiceMeter class name, so
                    ' they persist between dialogs; blanking them stops a previous reading's item
                    ' choices from carrying into this one.
                    InvoiceMeter.strMeter1Item = ""
                    InvoiceMeter.strMeter1ItemName = ""
                    InvoiceMeter.strMeter2Item = ""
                    InvoiceMeter.strMeter2ItemName = ""
                    ' The live transfer table is placed on the shared configuration object before
                    ' the modal dialog opens.
                    Startup.objConfiguration.TransferDatatable = dsIntDeptTransfer.Tables("tblTransfers")
                    formInvMeter.ShowDialog()
                    ' Results are read from shared members of clsMeterInterface after ShowDialog
                    ' returns, not from the objclsMI instance. A Nothing result means the user
                    ' produced no metered values.
                    arrMeteredResults = RenroRia.clsMeterInterface.MeterValues
                    If Not arrMeterBlock Is Nothing Then
                        For i = 0 To arrMeterBlock.Length - 1
                            arrMeterBlock(i) = ""
                        Next
                    End If
                    arrMeterBlock = RenroRia.clsMeterInterface.MeterBlock
                    If Not arrMeterBlock Is Nothing Then
                        If arrMeterBlock.Length > 0 Then
                            ' Meter lines go straight to the raw printer only when DevExpress
                            ' reports are not enabled ("Y"); with reports enabled nothing is
                            ' printed here.
                            If Not Startup.objConfiguration.DevExpressReports = "Y" Then
                                'begin meter section print
                                Dim StrSkipLines As String
                                ' These two control characters are sent unchanged ahead of the
                                ' meter lines, followed by one line break.
                                StrSkipLines = Chr(29) + Chr(15)
                                RenroRia.clsRawPrint.SendStringToPrinter(Startup.objConfiguration.PrinterName, StrSkipLines)
                                StrSkipLines = vbCrLf
                                RenroRia.clsRawPrint.SendStringToPrinter(Startup.objConfiguration.PrinterName, StrSkipLines)

                                For i = 0 To arrMeterBlock.Length - 1

                                    ' Nothing and whitespace-only entries are skipped. The
                                    ' non-short-circuit And is harmless here because the VB Trim
                                    ' function returns an empty string for Nothing.
                                    If Not arrMeterBlock(i) Is Nothing And Trim(arrMeterBlock(i)) <> "" Then
                                        ' Right-aligns each line within 130 columns; for example,
                                        ' a 30-character line gets 100 leading spaces before it is
                                        ' sent, then a line break follows it.
                                        arrMeterBlock(i) = Space(130 - Len(arrMeterBlock(i))) & arrMeterBlock(i)
                                        RenroRia.clsRawPrint.SendStringToPrinter(Startup.objConfiguration.PrinterName, arrMeterBlock(i))
                                        StrSkipLines = vbCrLf
                                        RenroRia.clsRawPrint.SendStringToPrinter(Startup.objConfiguration.PrinterName, StrSkipLines)
                                    End If
                                Next
                            End If
                        End If
                    End If
                    objclsMI = Nothing
                    frmMeterInterface = Nothing
                    ' With results, rows are built, the list is reloaded and quantity stays
                    ' locked, because the meter supplies it. Exit Sub then skips the focus and
                    ' last-row steps, though Finally still disposes the dialog. Without results,
                    ' quantity is unlocked and the delivery counts as unmetered, but GetItem is
                    ' not called.
                    If Not arrMeteredResults Is Nothing Then
                        ProcessMeteredResults(arrMeteredResults)
                        LoadList()
                        Me.txtQuantity.Enabled = False
                        Exit Sub
                    Else
                        Me.txtQuantity.Enabled = True
                        boolMeteredDelivery = False
                    End If
                Else
                    boolMeteredDelivery = False
                    Me.txtQuantity.Enabled = True
                    GetItem()
                End If
            Else
                Me.txtQuantity.Enabled = True
                GetItem()
            End If
            ' Quantity is locked for metered items, so the cursor goes to the comment; otherwise
            ' the user types a quantity first.
            If Me.txtQuantity.Enabled = False Then
                Me.txtComment.Focus()
            Else
                Me.txtQuantity.Focus()
            End If


            ' Moves grid focus to the last row.
            grvItemList.FocusedRowHandle = grvItemList.RowCount - 1
        Catch ex As Exception
            MessageBox.Show("There was an error adding item. ", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Line Flush/Transfer Ticket : Error Message:" + ex.Message + "Error Description :" + ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            ' Runs on every exit path, including Exit Sub and errors. The dialog is created even
            ' when the metered question is never asked, so it is disposed here too.
            If Not formInvMeter Is Nothing Then
                formInvMeter.Dispose()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Serves both Click and SelectionChanged. Copies the focused grid row into the edit boxes and
    ''' locks quantity for metered rows. An empty grid or a negative row handle, which is not a data
    ''' row, leaves the boxes unchanged.
    ''' </summary>
    Private Sub grvItemList_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles grvItemList.Click, grvItemList.SelectionChanged
        If grvItemList.RowCount <= 0 Then 'this is a protection
        Else
            If grvItemList.FocusedRowHandle < 0 Then
                Exit Sub
            End If
            Try

                ' ItemID, Comment and Quantity are assigned directly, so a DBNull in any of them
                ' raises a cast error that the Catch reports. ItemDesc and Key go through
                ' ToString, where DBNull becomes an empty string.
                Me.txtItem.Text = grvItemList.GetRowCellValue(grvItemList.FocusedRowHandle, "ItemID")
                Me.txtDescription.Text = grvItemList.GetRowCellValue(grvItemList.FocusedRowHandle, "ItemDesc").ToString.Trim
                Me.txtComment.Text = grvItemList.GetRowCellValue(grvItemList.FocusedRowHandle, "Comment")
                Me.txtLine.Text = grvItemList.GetRowCellValue(grvItemList.FocusedRowHandle, "Key").ToString.Trim

                Me.txtQuantity.Text = grvItemList.GetRowCellValue(grvItemList.FocusedRowHandle, "Quantity")
                ' The row's Metered flag decides editability: metered quantities came from the
                ' meter and are read-only here.
                boolMetered = grvItemList.GetRowCellValue(grvItemList.FocusedRowHandle, "Metered")
                If Not boolMetered Then
                    Me.txtQuantity.Enabled = True
                Else
                    Me.txtQuantity.Enabled = False
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                WriteLog("Line Flush/Transfer Ticket : Error Message:" + ex.Message + "Error Description :" + ex.StackTrace & " Line No: " & FindLineNumber(ex))
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Reads the item ID from grid row introwcount and deletes the first tblTransfers row whose
    ''' trimmed ItemID matches. With duplicate item IDs only the first is removed, and with no match
    ''' nothing is deleted.
    ''' </summary>
    Private Sub btnUndo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUndo.ItemClick
        Dim s As String = ""
        Dim strITem As String
        Dim introw As Integer

        Try

            strITem = grvItemList.GetRowCellValue(introwcount, "ItemID")
            For introw = 0 To dsIntDeptTransfer.Tables("tblTransfers").Rows.Count - 1
                If Trim(dsIntDeptTransfer.Tables("tblTransfers").Rows(introw).Item("ItemID")) = Trim(strITem) Then
                    dsIntDeptTransfer.Tables("tblTransfers").Rows(introw).Delete()
                    Exit For
                End If
            Next
            ' Delete only marks the row; AcceptChanges removes it from Rows, so the Count check
            ' and Rows(0) below see the remaining items only.
            dsIntDeptTransfer.Tables("tblTransfers").AcceptChanges()
            If dsIntDeptTransfer.Tables("tblTransfers").Rows.Count > 0 Then
                ' When items remain, the first one is loaded into the boxes before ResetData and
                ' LoadList refresh the form, and grid focus returns to row 0.
                Me.txtItem.Text = dsIntDeptTransfer.Tables("tblTransfers").Rows(0).Item("ItemID")
                Me.txtDescription.Text = dsIntDeptTransfer.Tables("tblTransfers").Rows(0).Item("ItemDesc").trim
                Me.txtQuantity.Text = dsIntDeptTransfer.Tables("tblTransfers").Rows(0).Item("Quantity")
                Me.txtLine.Text = dsIntDeptTransfer.Tables("tblTransfers").Rows(0).Item("Key").ToString.Trim
                Me.txtComment.Text = dsIntDeptTransfer.Tables("tblTransfers").Rows(0).Item("Comment")


                ResetData()
                LoadList()
                If grvItemList.RowCount > 0 Then
                    grvItemList.FocusedRowHandle = 0
                End If

            Else
                ' With no rows left, the boxes are cleared and quantity shows "0"; the comment box
                ' keeps its text.
                Me.txtQuantity.Text = "0"
                Me.txtDescription.Text = ""
                Me.txtItem.Text = ""
                Me.txtLine.Text = ""

                LoadList()
            End If

        Catch ex As Exception
            MessageBox.Show("There was an error undoing changes. ", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Line Flush/Transfer Ticket : Error Message:" + ex.Message + "Error Description :" + ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Sets up the form once it is visible. The steps run in this order: title, ticket number, old
    ''' meter record removal, locations, tables, the optional metered reading, first-row display,
    ''' shortcut captions and focus. Any exception stops the remaining steps and is shown and
    ''' logged, and the form stays open.
    ''' </summary>
    Private Sub TransferTicketWrite_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        btnUndo.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Dim formInvMeter As New InvoiceMeter
        Dim objclsMI As RenroRia.clsMeterInterface
        Dim i As Integer
        Try
            If strTransferOrLFPA = "LFPA" Then
                Me.Text = "Line Flush/Pump Around"
            End If
            ' The record type code follows the mode, "TRN" for transfers and "LFT" otherwise. A
            ' failed delete is turned into an exception carrying strErrmsg, so the rest of setup
            ' is skipped.
            strTransferNumber = CheckLastTransferNumber()
            If strTransferOrLFPA = "Transfer" Then
                If Not objclsInvoice.DeleteMeterRecord(strTransferNumber, Startup.objConfiguration.BillingDate, "TRN", strErrmsg) Then
                    Throw New Exception(strErrmsg)
                End If
            Else
                If Not objclsInvoice.DeleteMeterRecord(strTransferNumber, Startup.objConfiguration.BillingDate, "LFT", strErrmsg) Then
                    Throw New Exception(strErrmsg)
                End If
            End If
            ' Master locations are loaded before the prompts. Cancelling either prompt sets the
            ' form's boolCancelled flag and closes the form; Return skips the rest, while Finally
            ' still disposes the meter dialog.
            LoadMasterLocations()
            If GetSourceLocation() = False Then
                boolCancelled = True
                Me.Close()
                Return
            End If
            ' Only transfers move product between two locations, so only they ask for a
            ' destination.
            If strTransferOrLFPA = "Transfer" Then
                If GetDestinationLocation() = False Then
                    boolCancelled = True
                    Me.Close()
                    Return
                End If
            End If
            ' Both tables must exist before the metered block, which hands tblTransfers to the
            ' configuration, and before the first-row check below.
            CreateTransfersTable()

            CreateMeterTable()
            ' Same metered-delivery flow as the add button, except that a successful reading does
            ' not exit early: setup continues and shows the first metered row.
            If Not Startup.objConfiguration.NumberOfMeters = 0 And Not Startup.objConfiguration.MeterType = 0 Then
                Dim result As Windows.Forms.DialogResult = MessageBox.Show("Is this a metered delivery?", "Warning!", MessageBoxButtons.YesNo, _
                    MessageBoxIcon.Exclamation)
                If result = DialogResult.Yes Then
                    boolMeteredDelivery = True
                    If strTransferOrLFPA = "Transfer" Then
                        Startup.objConfiguration.MeterTypeInvoiceOrTransfer = "Transfer"
                    Else
                        Startup.objConfiguration.MeterTypeInvoiceOrTransfer = "LFT" 'Line flush will use LFT for now
                    End If
                    arrMeteredResults = Nothing
                    objclsMI = New RenroRia.clsMeterInterface
                    InvoiceMeter.strMeter1Item = ""
                    InvoiceMeter.strMeter1ItemName = ""
                    InvoiceMeter.strMeter2Item = ""
                    InvoiceMeter.strMeter2ItemName = ""
                    Startup.objConfiguration.TransferDatatable = dsIntDeptTransfer.Tables("tblTransfers")
                    formInvMeter.ShowDialog()
                    arrMeteredResults = RenroRia.clsMeterInterface.MeterValues
                    If Not arrMeterBlock Is Nothing Then
                        For i = 0 To arrMeterBlock.Length - 1
                            arrMeterBlock(i) = ""
                        Next
                    End If
                    arrMeterBlock = RenroRia.clsMeterInterface.MeterBlock
                    If Not arrMeterBlock Is Nothing Then
                        If arrMeterBlock.Length > 0 Then
                            If Not Startup.objConfiguration.DevExpressReports = "Y" Then
                                'begin meter section print
                                Dim StrSkipLines As String
                                StrSkipLines = Chr(29) + Chr(15)
                                RenroRia.clsRawPrint.SendStringToPrinter(Startup.objConfiguration.PrinterName, StrSkipLines)
                                StrSkipLines = vbCrLf
                                RenroRia.clsRawPrint.SendStringToPrinter(Startup.objConfiguration.PrinterName, StrSkipLines)

                                For i = 0 To arrMeterBlock.Length - 1

                                    If Not arrMeterBlock(i) Is Nothing And Trim(arrMeterBlock(i)) <> "" Then
                                        arrMeterBlock(i) = Space(130 - Len(arrMeterBlock(i))) & arrMeterBlock(i)
                                        RenroRia.clsRawPrint.SendStringToPrinter(Startup.objConfiguration.PrinterName, arrMeterBlock(i))
                                        StrSkipLines = vbCrLf
                                        RenroRia.clsRawPrint.SendStringToPrinter(Startup.objConfiguration.PrinterName, StrSkipLines)
                                    End If
                                Next
                            End If
                        End If
                    End If
                    objclsMI = Nothing
                    frmMeterInterface = Nothing
                    If Not arrMeteredResults Is Nothing Then
                        ProcessMeteredResults(arrMeteredResults)
                        LoadList()
                        Me.txtQuantity.Enabled = False
                    Else
                        Me.txtQuantity.Enabled = True
                        boolMeteredDelivery = False
                    End If
                End If
            End If

            ' Shows the first row when the metered step produced any. FormatNumber gives two
            ' decimals, so 12.5 becomes "12.50", with digit grouping from regional settings. An
            ' empty table means manual entry, so quantity is unlocked and GetItem runs.
            If dsIntDeptTransfer.Tables("tblTransfers").Rows.Count > 0 Then
                Me.txtItem.Text = dsIntDeptTransfer.Tables("tblTransfers").Rows(0).Item("ItemID")
                Me.txtDescription.Text = dsIntDeptTransfer.Tables("tblTransfers").Rows(0).Item("ItemDesc")
                Me.txtQuantity.Text = FormatNumber(dsIntDeptTransfer.Tables("tblTransfers").Rows(0).Item("quantity"), 2).Trim

            Else
                Me.txtQuantity.Enabled = True
                GetItem()
            End If
            ' Key hints are prefixed onto the button captions once, at show time; the key handling
            ' itself is not in this handler.
            If Startup.objConfiguration.ShowShortCutKey = True Then
                Me.btnSave.Caption = "F2 - " + Me.btnSave.Caption
                Me.btnClose.Caption = "Esc - " + Me.btnClose.Caption
                Me.btnAdd.Caption = "F6 - " + Me.btnAdd.Caption
                Me.btnUndo.Caption = "Ctrl + Z - " + Me.btnUndo.Caption
            End If

            If Me.txtQuantity.Enabled = False Then
                Me.txtComment.Focus()
            Else
                Me.txtQuantity.Focus()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Line Flush/Transfer Ticket : Error Message:" + ex.Message + "Error Description :" + ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If Not formInvMeter Is Nothing Then
                formInvMeter.Dispose()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' boolCancelled here is a local set to False, so it hides the form-level flag and ResetData
    ''' runs every time focus leaves the comment box.
    ''' </summary>
    Private Sub txtComment_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtComment.Leave
        Dim boolCancelled As Boolean = False
        Try

            If boolCancelled = False Then
                ResetData()
            Else
                boolCancelled = False

            End If
        Catch ex As Exception
            WriteLog("Line Flush/Transfer Ticket : Error Message:" + ex.Message + "Error Description :" + ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
    ''' <summary>
    ''' Opens the compiled help file from the HelpFiles folder under the startup path. The topic is
    ''' chosen by the configuration's TransferOrLFPA value rather than the form's strTransferOrLFPA,
    ''' and failures are only logged.
    ''' </summary>
    Private Sub btnHelp_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHelp.ItemClick

        Try

            If Startup.objConfiguration.TransferOrLFPA = "LFPA" Then
                Help.ShowHelp(Me, Application.StartupPath & "\HelpFiles\ETHelp.chm", "etlnflush.htm")
            Else
                Help.ShowHelp(Me, Application.StartupPath & "\HelpFiles\ETHelp.chm", "etxfrtckt.htm")
            End If
        Catch ex As Exception
            WriteLog("Line Flush/Transfer Ticket : Error Message:" + ex.Message + "Error Description :" + ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Shared by the comment and quantity boxes. The listed navigation, modifier and editing keys
    ''' leave at once, and Return is turned into Tab so Enter moves to the next control. All other
    ''' keys also pass through untouched, so Return is the only key with an effect.
    ''' </summary>
    Private Sub TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtComment.KeyDown, txtQuantity.KeyDown
        Try
            If e.KeyCode = Keys.Escape Or e.KeyCode = Keys.Add Or e.KeyCode = Keys.Alt Or _
            e.KeyCode = Keys.Attn Or e.KeyCode = Keys.Back Or _
            e.KeyCode = Keys.Capital Or e.KeyCode = Keys.ControlKey Or e.KeyCode = Keys.Delete Or _
            e.KeyCode = Keys.Divide Or e.KeyCode = Keys.End Or e.KeyCode = Keys.Home Or _
            e.KeyCode = Keys.Left Or e.KeyCode = Keys.LShiftKey Or e.KeyCode = Keys.NumLock Or _
            e.KeyCode = Keys.Next Or e.KeyCode = Keys.Prior Or e.KeyCode = Keys.Snapshot Or _
            e.KeyCode = Keys.RControlKey Or e.KeyCode = Keys.RShiftKey Or e.KeyCode = Keys.ShiftKey Or _
            e.KeyCode = Keys.Subtract Or e.KeyCode = Keys.LMenu Or e.KeyCode = Keys.RMenu Then
                Exit Sub
            End If
            If e.KeyCode = Keys.Return Then
                SendKeys.Send("{TAB}")
                Exit Sub
            End If

        Catch ex As Exception
            WriteLog("Line Flush/Transfer Ticket : Error Message:" + ex.Message + "Error Description :" + ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Adds an empty tblMeter table to dsIntDeptTransfer with ticket, item, key, type, meter number
    ''' and decimal quantity columns. ItemID is capped at 15 characters, so a longer value raises an
    ''' error when it is stored. A second call finds the name taken; the resulting error is shown
    ''' and logged.
    ''' </summary>
    Private Sub CreateMeterTable()
        Try
            Dim tblMeter As New DataTable

            tblMeter.Columns.Add("TicketID", Type.GetType("System.String"))
            tblMeter.Columns.Add("ItemID", Type.GetType("System.String"))
            tblMeter.Columns.Add("Key", Type.GetType("System.String"))
            tblMeter.Columns.Add("Type", Type.GetType("System.String"))
            tblMeter.Columns.Add("MeterNo", Type.GetType("System.String"))
            tblMeter.Columns.Add("Quantity", Type.GetType("System.Decimal"))
            tblMeter.Columns("ItemID").MaxLength = 15
            tblMeter.TableName = "tblMeter"
            dsIntDeptTransfer.Tables.Add(tblMeter)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Line Flush/Transfer Ticket : Error Message:" + ex.Message + "Error Description :" + ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

End Class
