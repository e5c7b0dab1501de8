' Adds item lines to a transfer or line flush ticket held in the tblTransfers table of
' dsIntDeptTransfer, and handles closing the form and leaving the quantity box. Items are picked
' through a Lookup dialog, and its result is read back from Startup.objConfiguration
' (ListItemSelected, ListReturnValue and ListReturnText), so each lookup must be shown before
' those values are read. Each new line gets a Key one above the highest Key already in
' tblTransfers. GetItem reuses that Key for its tblMeter row so the meter and transfer lines stay
' paired. Whether the ticket is a transfer or a line flush is read from strTransferOrLFPA, which
' sets the destination location and sub-location of every line, and LoadList is called after rows
' change to refresh the displayed list.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports System.Data.SqlTypes
Imports System.IO.Ports

Partial Public Class TransferTicketWrite
    Inherits _Base
#Region " Editing Existing Data "
#End Region


#Region "Methods"

    ''' <summary>
    ''' Asks for a second item to pair with strItemID in a blend and writes the resulting metered
    ''' lines. The user stays in the lookup until the chosen item is not strItemID, is not already
    ''' on tblTransfers, and is either in stock or confirmed anyway. dblBlendAmount goes on the
    ''' chosen item's line. dblNetAmount goes on strItemID's own line, which is written only when
    ''' intBlendedItemCheck is 1.
    ''' </summary>
    Private Sub BlendItemSelection(ByVal strItemID As String, ByVal strItemDesc As String, ByVal dblNetAmount As Double, ByVal dblBlendAmount As Double)
        Dim bItemAccepted As Boolean
        Dim dvTransfer As New DataView
        ' A live view over tblTransfers, so rows added later in this method are seen when the next
        ' Key is computed.
        Dim dvGetMaxTransfer As New DataView(dsIntDeptTransfer.Tables("tblTransfers"))
        Dim NextHighestDisplayLine As Integer
        Dim looper As Integer
        Dim objLookup As New Lookup
        Dim dr As DataRow
        Try
            ' Runs until Exit Do. Cancelling the lookup only shows an error and opens it again, so
            ' a blend item must be chosen to leave the loop.
            Do Until 1 = 0
                ':::Retrieve Items From The Items Table.
                With objLookup
                    .FormText = "Item Selection"
                    .DisplayMember = "Display-Item Description"
                    .ValueMember = "initm"
                    .ColumnCaption = "Item"
                    .MultiSelectionMode = False
                    .LookupDataTable = dsitems.Tables("tblGetItems")
                    .ShowDialog()
                End With
                If Startup.objConfiguration.ListItemSelected = True Then
                    ' The base item cannot also be its own blend partner.
                    If Trim(Startup.objConfiguration.ListReturnValue) = strItemID.ToString.Trim Then
                        MessageBox.Show("Duplicate item, Product " & Trim(Startup.objConfiguration.ListReturnValue) & Space(1) & Trim(Startup.objConfiguration.ListReturnText) & " already exists on this transfer.Pleae try again. ", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Else
                        ' Rejects any item already on the ticket, comparing both sides after
                        ' trimming.
                        For looper = 0 To dsIntDeptTransfer.Tables("tblTransfers").Rows.Count - 1
                            If Trim(Startup.objConfiguration.ListReturnValue) = dsIntDeptTransfer.Tables("tblTransfers").Rows(looper).Item("ItemID").ToString.Trim Then
                                MessageBox.Show("Duplicate item, Product " & Trim(Startup.objConfiguration.ListReturnValue) & Space(1) & Trim(Startup.objConfiguration.ListReturnText) & " already exists on this transfer.Pleae try again. ", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                ' Continue Do also leaves the For loop and reopens the lookup.
                                Continue Do
                            End If
                        Next
                        ' The chosen item is kept in these form fields even when the meter type
                        ' below adds no rows.
                        strSelectedItem = Trim(Startup.objConfiguration.ListReturnValue)
                        strSelectedDesc = Trim(Startup.objConfiguration.ListReturnText)
                        dvTransfer.Table = dsIntDeptTransfer.Tables("tblInventory")
                        ' Looks up stock for the chosen item in tblInventory. Only the first
                        ' matching row's decQuantity is checked.
                        dvTransfer.RowFilter = "chrItemID = '" & Startup.objConfiguration.ListReturnValue & "'"
                        If dvTransfer.Count > 0 Then
                            ' Zero stock and a missing inventory row both still let the user keep
                            ' the item by answering Yes. Answering No leaves bItemAccepted False,
                            ' so the loop reopens the lookup.
                            If dvTransfer(0)("decQuantity") = 0 Then
                                If MessageBox.Show("The amount in inventory is zero for item " & Trim(Startup.objConfiguration.ListReturnValue) & "." & vbNewLine & "Do you want to continue to use this item?", "Error!", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = Windows.Forms.DialogResult.Yes Then
                                    bItemAccepted = True
                                Else
                                    bItemAccepted = False
                                End If
                            Else
                                bItemAccepted = True
                            End If
                        Else
                            If MessageBox.Show("The item " & Trim(Startup.objConfiguration.ListReturnValue) & " was not found in inventory." & vbNewLine & "Do you want to continue to sell this item?", "Error!", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = Windows.Forms.DialogResult.Yes Then
                                bItemAccepted = True
                            Else
                                bItemAccepted = False
                            End If
                        End If
                        If bItemAccepted Then
                            Exit Do
                        End If
                    End If
                Else
                    MessageBox.Show("You must choose an item for this blend.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Loop
            ' Rows are written only for meter types 1, 2 and 3. With any other type the choice
            ' stays in strSelectedItem and strSelectedDesc, but nothing is added and the list is
            ' not reloaded.
            If Startup.objConfiguration.MeterType = 1 Or Startup.objConfiguration.MeterType = 3 Or Startup.objConfiguration.MeterType = 2 Then
                txtItem.Text = strItemID
                txtDescription.Text = strItemDesc.Trim
                ' Shows the net amount to one decimal, for example 100 as 100.0.
                txtQuantity.Text = FormatNumber(dblNetAmount, 1)
                dr = dsIntDeptTransfer.Tables("tblTransfers").NewRow()
                ' The Key is the highest existing Key after sorting plus one, or 1 on an empty
                ' table. With Keys 1, 2 and 3 present, the blend line gets 4.
                If dvGetMaxTransfer.Count > 0 Then
                    dvGetMaxTransfer.Sort = "Key"
                    NextHighestDisplayLine = dvGetMaxTransfer(dvGetMaxTransfer.Count - 1)("Key") + 1
                Else
                    NextHighestDisplayLine = 1
                End If
                dr("Key") = NextHighestDisplayLine.ToString
                dr("Metered") = True
                dr("TicketID") = Trim(strTransferNumber)
                dr("BillingDate") = Startup.objConfiguration.BillingDate
                dr("ItemID") = Trim(Startup.objConfiguration.ListReturnValue)
                dr("ItemDesc") = Trim(Startup.objConfiguration.ListReturnText)
                dr("Quantity") = dblBlendAmount
                dr("FromLoc") = Trim(strFromLocation)
                ' A transfer goes to strToLocation with no sub-location. Otherwise the line stays
                ' at strFromLocation and is marked with sub-location LFH.
                If strTransferOrLFPA = "Transfer" Then
                    dr("ToLoc") = Trim(strToLocation)
                Else
                    dr("ToLoc") = Trim(strFromLocation)
                End If
                dr("Comment") = ""
                If strTransferOrLFPA = "Transfer" Then
                    dr("ToSubLoc") = ""
                Else
                    dr("ToSubLoc") = "LFH"
                End If

                ' Adding this row before the next Key lookup is what gives the net line a
                ' different Key from the blend line.
                dsIntDeptTransfer.Tables("tblTransfers").Rows.Add(dr)
                ' The base item's own line carries the net amount. In the example above it would
                ' get Key 5.
                If intBlendedItemCheck = 1 Then
                    dr = dsIntDeptTransfer.Tables("tblTransfers").NewRow()
                    If dvGetMaxTransfer.Count > 0 Then
                        dvGetMaxTransfer.Sort = "Key"
                        NextHighestDisplayLine = dvGetMaxTransfer(dvGetMaxTransfer.Count - 1)("Key") + 1
                    Else
                        NextHighestDisplayLine = 1
                    End If
                    dr("TicketID") = Trim(strTransferNumber)
                    dr("BillingDate") = Startup.objConfiguration.BillingDate
                    dr("ItemID") = Trim(strItemID)
                    dr("ItemDesc") = Trim(strItemDesc)
                    dr("Key") = NextHighestDisplayLine.ToString
                    dr("Metered") = True
                    dr("Quantity") = dblNetAmount
                    dr("FromLoc") = Trim(strFromLocation)
                    If strTransferOrLFPA = "Transfer" Then
                        dr("ToLoc") = Trim(strToLocation)
                    Else
                        dr("ToLoc") = Trim(strFromLocation)
                    End If
                    dr("Comment") = ""
                    If strTransferOrLFPA = "Transfer" Then
                        dr("ToSubLoc") = ""
                    Else
                        dr("ToSubLoc") = "LFH"
                    End If
                    dsIntDeptTransfer.Tables("tblTransfers").Rows.Add(dr)
                End If
                dr = Nothing
                ' Flags that a blend has been entered before the list is redrawn.
                boolBlendedItem = True
                LoadList()
            End If

        Catch ex As Exception
            ' Any failure gets a generic message and is logged with its message, stack trace and
            ' line number. Rows already added by this point stay in the table.
            MessageBox.Show("There was an error selecting blend item. ", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Line Flush/Transfer Ticket" & " : " & "Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally

            ' The lookup form is disposed whether or not the selection succeeded.
            If Not objLookup Is Nothing Then
                objLookup.Dispose()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Adds one metered line for strItemID whose quantity is the net plus blend amounts, unless
    ''' that item is already on the ticket. For example, a net of 100 and a blend of 25.5 give a
    ''' Quantity of 125.5 and show 125.5 in txtQuantity. The duplicate test compares each row's
    ''' ItemId with strItemID as passed in, while the new row stores the trimmed ID.
    ''' </summary>
    Private Sub CreateNetLineItem(ByVal strItemID As String, ByVal strItemDesc As String, ByVal dblNetAmount As Double, ByVal dblBlendAmount As Double)
        Dim bExistingItem As Boolean = False
        Dim dvGetmax As New DataView(dsIntDeptTransfer.Tables("tblTransfers"))
        Dim NextHighestDisplayLine As Integer
        Dim looper As Integer
        Dim dr As DataRow

        Try
            For looper = 0 To dsIntDeptTransfer.Tables("tblTransfers").Rows.Count - 1
                If dsIntDeptTransfer.Tables("tblTransfers").Rows(looper).Item("ItemId") = strItemID Then
                    bExistingItem = True
                    Exit For
                End If
            Next

            If bExistingItem = False Then
                ' Uses the same next-Key rule as the blend lines: highest Key plus one, or 1 when
                ' the table is empty.
                If dvGetmax.Count > 0 Then
                    dvGetmax.Sort = "Key"
                    NextHighestDisplayLine = dvGetmax(dvGetmax.Count - 1)("Key") + 1
                Else
                    NextHighestDisplayLine = 1
                End If
                txtItem.Text = strItemID
                txtDescription.Text = strItemDesc.Trim
                txtQuantity.Text = FormatNumber((dblNetAmount + dblBlendAmount), 1)
                dr = dsIntDeptTransfer.Tables("tblTransfers").NewRow()
                dr("TicketID") = Trim(strTransferNumber)
                dr("BillingDate") = Startup.objConfiguration.BillingDate
                dr("ItemID") = Trim(strItemID)
                dr("ItemDesc") = Trim(strItemDesc)
                dr("Quantity") = (dblNetAmount + dblBlendAmount)
                dr("FromLoc") = Trim(strFromLocation)
                If strTransferOrLFPA = "Transfer" Then
                    dr("ToLoc") = Trim(strToLocation)
                Else
                    dr("ToLoc") = Trim(strFromLocation)
                End If
                dr("Comment") = ""
                If strTransferOrLFPA = "Transfer" Then
                    dr("ToSubLoc") = ""
                Else
                    dr("ToSubLoc") = "LFH"
                End If
                dr("Key") = NextHighestDisplayLine.ToString
                dr("Metered") = True
                dsIntDeptTransfer.Tables("tblTransfers").Rows.Add(dr)

                ' txtLine shows the Key given to the new line.
                txtLine.Text = NextHighestDisplayLine.ToString.Trim
                dr = Nothing
                dvGetmax = Nothing
            Else
                ' The duplicate path adds nothing and only informs the user.
                MessageBox.Show("Duplicate item, Product " & strItemID & Space(1) & strItemDesc & " already exists on this transfer.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            ' The list is reloaded on both the added path and the duplicate path.
            LoadList()

        Catch ex As Exception
            MessageBox.Show("There was an error creating net line item. ", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Line Flush/Transfer Ticket" & " : " & "Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Lets the user pick a single item and, when it is new to the ticket, adds it as an unmetered
    ''' line with quantity zero. For fuel items under meter reconciliation it also adds a matching
    ''' tblMeter row. LoadItems refreshes the item list before the lookup opens. Any selection ends
    ''' with the list reloaded, focus in txtQuantity and the meter fields cleared.
    ''' </summary>
    Private Sub GetItem()
        Dim objLookup As New Lookup
        Dim drMeter As DataRow
        Dim drTransfer As DataRow
        Dim LFPAComment As String
        Dim dvTransfer As DataView
        Dim NextHighestDisplayLine As Integer
        Dim looper As Integer
        Try
            LFPAComment = ""
            ' Refreshes tblGetItems so the lookup lists current items.
            LoadItems()
            With objLookup
                .LookupDataTable = dsitems.Tables("tblGetItems")
                .DisplayMember = "Display-Item Description"
                .ValueMember = "initm"
                .ColumnCaption = "Item"
                .FormText = "Item Selection"
                .ShowDialog()
            End With
            If Startup.objConfiguration.ListItemSelected = True Then
                txtItem.Text = Trim(Startup.objConfiguration.ListReturnValue)
                txtDescription.Text = Trim(Startup.objConfiguration.ListReturnText)
                ' Sets boolRecordFound for the chosen item. Each non-matching row clears the
                ' quantity and comment boxes, and the loop stops at the first match.
                For looper = 0 To dsIntDeptTransfer.Tables("tblTransfers").Rows.Count - 1
                    If dsIntDeptTransfer.Tables("tblTransfers").Rows(looper).Item("ItemId") = Trim(Startup.objConfiguration.ListReturnValue) Then
                        boolRecordFound = True
                        Exit For
                    Else
                        boolRecordFound = False
                        txtQuantity.Text = ""
                        txtComment.Text = ""
                    End If
                Next
                ' The Key is computed before the new row is added, so it equals the Key the new
                ' transfer line receives and is reused for the meter row.
                dvTransfer = New DataView(dsIntDeptTransfer.Tables("tblTransfers"))
                If dvTransfer.Count > 0 Then
                    dvTransfer.Sort = "Key"
                    NextHighestDisplayLine = dvTransfer(dvTransfer.Count - 1)("Key") + 1
                Else
                    NextHighestDisplayLine = 1
                End If
                If boolRecordFound = False Then
                    ' A new item starts unmetered with zero quantity. The amount is entered
                    ' afterwards in txtQuantity, which gets focus below.
                    drTransfer = dsIntDeptTransfer.Tables("tblTransfers").NewRow()
                    drTransfer("TicketID") = Trim(strTransferNumber)
                    drTransfer("BillingDate") = Startup.objConfiguration.BillingDate
                    drTransfer("ItemID") = Trim(Startup.objConfiguration.ListReturnValue)
                    drTransfer("ItemDesc") = Trim(Startup.objConfiguration.ListReturnText)
                    drTransfer("Quantity") = 0
                    drTransfer("FromLoc") = Trim(strFromLocation)
                    If strTransferOrLFPA = "Transfer" Then
                        drTransfer("ToLoc") = Trim(strToLocation)
                    Else
                        drTransfer("ToLoc") = Trim(strFromLocation)
                    End If
                    drTransfer("Comment") = ""
                    If strTransferOrLFPA = "Transfer" Then
                        drTransfer("ToSubLoc") = ""
                    Else
                        drTransfer("ToSubLoc") = "LFH"
                    End If
                    drTransfer("Metered") = False
                    drTransfer("Key") = NextHighestDisplayLine.ToString
                    dsIntDeptTransfer.Tables("tblTransfers").Rows.Add(drTransfer)
                    txtLine.Text = NextHighestDisplayLine.ToString
                    drTransfer = Nothing
                    dvTransfer = Nothing
                Else
                    ' A duplicate adds no transfer line and no meter row, but the list is still
                    ' reloaded below.
                    MessageBox.Show("Duplicate item, Product " & Trim(Startup.objConfiguration.ListReturnValue) & Space(1) & Trim(Startup.objConfiguration.ListReturnText) & " already exists on this transfer.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
                ' Held in a form field for the fuel range checks below, and cleared again at the
                ' end.
                strItemMeterReconcilation = Trim(Startup.objConfiguration.ListReturnValue)
                If boolRecordFound = False Then
                    If Startup.objConfiguration.MeterReconcilation.Trim = "Y" Then
                        ' A meter number is requested only for new items under reconciliation.
                        ' strMeterNo is written into the meter row below and cleared at the end.
                        GetMeterNo()
                    End If
                End If

                ' Meter rows are considered only when at least one meter is configured.
                If Startup.objConfiguration.NumberOfMeters <> 0 Then
                    ' When the item and both bounds are numeric, they are compared as 64-bit
                    ' integers, so item 1050 with bounds 1000 and 1999 is in range. Otherwise the
                    ' Else branch compares them as strings.
                    If IsNumeric(strItemMeterReconcilation) And IsNumeric(Startup.objConfiguration.HighestFuelItem) And IsNumeric(Startup.objConfiguration.LowestFuelID) Then
                        If Convert.ToInt64(strItemMeterReconcilation) <= Convert.ToInt64(Startup.objConfiguration.HighestFuelItem) And Convert.ToInt64(strItemMeterReconcilation) >= Convert.ToInt64(Startup.objConfiguration.LowestFuelID) Then
                            If Startup.objConfiguration.MeterReconcilation.Trim = "Y" Then
                                If boolRecordFound = False Then
                                    ' The meter row starts at quantity zero and shares the
                                    ' transfer line's Key. Type is TRN for a transfer and LFT
                                    ' otherwise.
                                    drMeter = dsIntDeptTransfer.Tables("tblMeter").NewRow
                                    drMeter("TicketID") = Trim(strTransferNumber)
                                    drMeter("ItemID") = Trim(strItemMeterReconcilation)
                                    drMeter("Quantity") = 0
                                    drMeter("MeterNo") = strMeterNo
                                    If strTransferOrLFPA = "Transfer" Then
                                        drMeter("Type") = "TRN"
                                    Else
                                        drMeter("Type") = "LFT"
                                    End If

                                    drMeter("Key") = NextHighestDisplayLine.ToString
                                    dsIntDeptTransfer.Tables("tblMeter").Rows.Add(drMeter)
                                    drMeter = Nothing
                                    dvTransfer = Nothing
                                End If
                            End If
                        End If
                    Else
                        ' String comparison goes character by character, so its order can differ
                        ' from numeric order. For example, 9 sorts after 10.
                        If strItemMeterReconcilation <= Startup.objConfiguration.HighestFuelItem And strItemMeterReconcilation >= Startup.objConfiguration.LowestFuelID Then
                            If Startup.objConfiguration.MeterReconcilation.Trim = "Y" Then
                                If boolRecordFound = False Then
                                    drMeter = dsIntDeptTransfer.Tables("tblMeter").NewRow
                                    drMeter("TicketID") = Trim(strTransferNumber)
                                    drMeter("ItemID") = Trim(strItemMeterReconcilation)
                                    drMeter("Quantity") = 0
                                    drMeter("MeterNo") = strMeterNo
                                    If strTransferOrLFPA = "Transfer" Then
                                        drMeter("Type") = "TRN"
                                    Else
                                        drMeter("Type") = "LFT"
                                    End If
                                    drMeter("Key") = NextHighestDisplayLine.ToString
                                    dsIntDeptTransfer.Tables("tblMeter").Rows.Add(drMeter)
                                    drMeter = Nothing
                                    dvTransfer = Nothing
                                End If
                            End If
                        End If
                    End If
                End If
                LoadList()
                txtQuantity.Focus()
                ' Clearing these keeps a previous meter number or item from carrying into the next
                ' selection.
                strMeterNo = ""
                strItemMeterReconcilation = ""
            End If


        Catch ex As Exception
            MessageBox.Show("There was an error loading item. ", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Line Flush/Transfer Ticket" & " : " & "Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally

            If Not objLookup Is Nothing Then
                objLookup.Dispose()
            End If
        End Try
    End Sub


#End Region

#Region " Events "

    ''' <summary>
    ''' Closes the form, warning when unsaved data would be lost. boolFKeyPressed is set before
    ''' anything else. A cancelled form closes after a warning. An unsaved form closes only after
    ''' the user answers Yes, with wording that depends on TransferOrLFPA. A saved form closes at
    ''' once.
    ''' </summary>
    Private Sub btnClose_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        boolFKeyPressed = True
        Try
            If boolCancelled = True Then
                ' Both branches show the same warning text.
                If Startup.objConfiguration.TransferOrLFPA = "LFPA" Then
                    MessageBox.Show("Either the process has been cancelled or there is no data to process. The form will now be closed.", "Warning!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Else
                    MessageBox.Show("Either the process has been cancelled or there is no data to process. The form will now be closed.", "Warning!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
                Me.Close()
            Else
                ' Only this unsaved path lets the user keep the form open by answering No.
                If boolsave <> True Then
                    If Startup.objConfiguration.TransferOrLFPA = "LFPA" Then
                        If MessageBox.Show("The line flush data has not been saved. Please be aware that cancelling the transfers will result in loss of all the data and it will have to be re-entered!" & vbNewLine & "Do you want to cancel?", "Warning!", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                            Me.Close()
                        End If
                    Else
                        If MessageBox.Show("The transfer data has not been saved. Please be aware that cancelling the transfers will result in loss of all the data and it will have to be re-entered!" & vbNewLine & "Do you want to cancel?", "Warning!", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                            Me.Close()
                        End If
                    End If
                Else
                    Me.Close()
                End If
            End If

        Catch ex As Exception
            ' Errors are logged without any message to the user.
            WriteLog("Line Flush/Transfer Ticket" & " : " & "Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try


    End Sub

    ''' <summary>
    ''' boolReset is local and starts False, so ResetData runs every time the quantity box loses
    ''' focus.
    ''' </summary>
    Private Sub txtquantity_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQuantity.Leave
        Dim boolReset As Boolean = False

        Try
            If boolReset <> True Then
                ResetData()
            Else
                boolReset = False
            End If
            ':::Move focus to comment field.
            txtComment.Focus()
        Catch ex As Exception
            WriteLog("Line Flush/Transfer Ticket" & " : " & "Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

#End Region

End Class
