' Saves a transfer or line-flush ticket and carries the user's edits through to the database. On
' save, ResetData copies the quantity and comment fields into the matching rows of the
' dsIntDeptTransfer tables. UpdateData then inserts every tblTransfers row under
' strTransferNumber, adjusts tank inventory and records the ticket number. When meter
' reconciliation is on, meter records are inserted next, and only then is the report printed and
' the form closed. State is shared through class fields and Startup.objConfiguration, whose
' TransferID also feeds CheckLastTransferNumber; GetSourceLocation runs a lookup dialog over the
' master locations that LoadMasterLocations fills.
Partial Public Class TransferTicketWrite
    Inherits Global.Energy_Trac._Base

    '---------------------------------
    'FIELDS FOR METER TRANSACTIONS
    '---------------------------------

    Private Function CheckLastTransferNumber() As String
        ' Builds the next transfer number from Startup.objConfiguration.TransferID: the first four
        ' characters are kept as a prefix and characters five to nine are read as a counter,
        ' incremented and zero-padded back to five digits.
        Try

            ' A counter of exactly "99999" wraps to "00000" instead of growing to six digits.
            If Mid$(Startup.objConfiguration.TransferID, 5, 5) = "99999" Then
                Return Mid$(Startup.objConfiguration.TransferID, 1, 4) & "00000"
            End If

            ' Selects on the digit count of counter+1, minus one, so each case adds the zeros
            ' needed to fill five places; for "ABCD00041", 41+1 = 42 has two digits, Case 1 runs
            ' and the result is "ABCD00042".
            Select Case Len(Trim(CInt(Mid$(Startup.objConfiguration.TransferID, 5, 5)) + 1)) - 1
                Case 0
                    Return Mid$(Startup.objConfiguration.TransferID, 1, 4) & "0000" & Trim(CInt(Mid$(Startup.objConfiguration.TransferID, 5, 5)) + 1)
                Case 1
                    Return Mid$(Startup.objConfiguration.TransferID, 1, 4) & "000" & Trim(CInt(Mid$(Startup.objConfiguration.TransferID, 5, 5)) + 1)
                Case 2
                    Return Mid$(Startup.objConfiguration.TransferID, 1, 4) & "00" & Trim(CInt(Mid$(Startup.objConfiguration.TransferID, 5, 5)) + 1)
                Case 3
                    Return Mid$(Startup.objConfiguration.TransferID, 1, 4) & "0" & Trim(CInt(Mid$(Startup.objConfiguration.TransferID, 5, 5)) + 1)
                Case 4
                    ' A five-digit result such as 12346 needs no padding; a result outside cases 0
                    ' to 4 matches no branch, and the function then returns Nothing.
                    Return Mid$(Startup.objConfiguration.TransferID, 1, 4) & Trim(CInt(Mid$(Startup.objConfiguration.TransferID, 5, 5)) + 1)
            End Select

        Catch Exception As Exception
            MessageBox.Show("There was an error checking last transfer number. ", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Line Flush/Transfer Ticket : Error Message:" & Exception.Message & "Error Description :" & Exception.StackTrace & " Line No: " & FindLineNumber(Exception))
            ' A counter that CInt cannot convert lands here, and the caller gets an empty string
            ' after the message and log entry.
            Return vbNullString
        End Try
    End Function

    ''' <summary>
    ''' Fills dsIntDeptTransfer with the master location table; a false return from
    ''' GetMasterLocation is turned into an exception only so it is shown and logged, and callers
    ''' are not told that it failed.
    ''' </summary>
    Private Sub LoadMasterLocations()
        Try
            If Not objclsInvoice.GetMasterLocation(dsIntDeptTransfer, strErrmsg) Then
                Throw New Exception("An error has occurred selecting the master location data.")
            End If
        Catch Exception As Exception
            MessageBox.Show("There was an error loading locations. ", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Line Flush/Transfer Ticket : Error Message:" & Exception.Message & "Error Description :" & Exception.StackTrace & " Line No: " & FindLineNumber(Exception))
        End Try
    End Sub

    ''' <summary>
    ''' Shows the location lookup until the user picks a row or agrees to cancel, storing the pick
    ''' in strFromLocation and strFromLocationName; returns False when the table is absent or empty,
    ''' on cancel, or on error.
    ''' </summary>
    Private Function GetSourceLocation() As Boolean
        Try
            If dsIntDeptTransfer.Tables.Contains("tblMasterLocation") Then
                ' Loops only when nothing was selected and the user answers No to cancelling, so
                ' the dialog is shown again.
                While True
                    objLookUp.DisplayMember = "Display-Location Name"
                    objLookUp.ValueMember = "bp_no"

                    ' The caption set here is replaced just below by the Transfer or driver
                    ' wording chosen from strTransferOrLFPA.
                    objLookUp.FormText = "Source Location Selection"
                    objLookUp.MultiSelectionMode = False
                    objLookUp.LookupDataTable = dsIntDeptTransfer.Tables("tblMasterLocation")
                    If strTransferOrLFPA = "Transfer" Then
                        objLookUp.FormText = "Source Location Selection"
                        objLookUp.ColumnCaption = "Source Location"
                    Else
                        objLookUp.FormText = "Driver Selection"
                        objLookUp.ColumnCaption = "Driver Selection"
                    End If

                    dt = dsIntDeptTransfer.Tables("tblMasterLocation")

                    If dt.Rows.Count > 0 Then
                        ' Making bp_no the primary key is what lets Rows.Find look up the driver's
                        ' row; duplicate bp_no values would make this assignment throw, which ends
                        ' in the Catch and returns False.
                        Dim pk(0) As DataColumn
                        pk(0) = dt.Columns("bp_no")
                        dt.PrimaryKey = pk

                        ' When the configured driver ID has no row, IndexOf gives -1 and the first
                        ' row is preselected instead.
                        intIndex = dt.Rows.IndexOf(dt.Rows.Find(Startup.objConfiguration.DriverID))
                        If (intIndex <> -1) Then
                            objLookUp.GridSelectedIndex = intIndex
                        Else
                            objLookUp.GridSelectedIndex = 0
                        End If
                    Else
                        ' An empty location table leaves the loop without showing the dialog and
                        ' falls through to the final Return False.
                        Exit While
                    End If
                    objLookUp.ShowDialog()

                    ' The lookup form reports its outcome through ListItemSelected,
                    ' ListReturnValue and ListReturnText on the shared configuration, not through
                    ' a return value.
                    If Startup.objConfiguration.ListItemSelected = False Then
                        If MessageBox.Show("You have not selected a source location. If you don't select a location, you may not continue to enter data. You may continue and select a location or cancel and exit." & vbCrLf & "Do you want to cancel?", "Warning!", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                            strFromLocation = ""
                            strFromLocationName = ""
                            Return False
                        End If
                    Else
                        strFromLocation = Startup.objConfiguration.ListReturnValue
                        strFromLocationName = Startup.objConfiguration.ListReturnText
                        Return True
                    End If
                End While
            End If
        Catch Exception As Exception
            MessageBox.Show("There was an error loading source location. ", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Line Flush/Transfer Ticket : Error Message:" & Exception.Message & "Error Description :" & Exception.StackTrace & " Line No: " & FindLineNumber(Exception))
            Return False
        End Try
        ' Reached when tblMasterLocation is missing or has no rows.
        Return False
    End Function

    ''' <summary>
    ''' Runs the whole save in order: validate, confirm, copy edits into the tables, persist, insert
    ''' meter records, print, close.
    ''' </summary>
    Private Sub btnSave_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSave.ItemClick
        Try
            Dim blnSave As Boolean = False

            blnSave = True

            ' Only numeric input gets past here; ResetData would still turn a blank or non-numeric
            ' value into zero.
            If Not IsNumeric(txtQuantity.Text) Then
                MessageBox.Show("The quantity is not a number. If there is no amount required, enter a zero. Please try again.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtQuantity.Focus()
                Exit Sub
            End If
            ' Answering No skips all saving, but boolsave is still set to True below because that
            ' line sits outside this If.
            If MessageBox.Show("Is this information correct?", "Warning!", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then

                'update data....for other transfer types besides FTL and LFPA, the transfer data set only has one record
                'so this only flows through once. However, the ftl and lfpa data set could have more than one record in the 
                'table
                ResetData()
                ' ResetData must run first so the edited quantity and comment are in the rows
                ' UpdateData inserts. UpdateData rethrows on failure, which skips the meter
                ' records, printing and closing and leaves the form open.
                UpdateData()

                ' Meter records are written only when MeterReconcilation is "Y" and the dataset
                ' holds a tblMeter table.
                If Startup.objConfiguration.MeterReconcilation.Trim() = "Y" Then
                    If dsIntDeptTransfer.Tables.Contains("tblMeter") Then

                        For _Index = 0 To dsIntDeptTransfer.Tables("TBLMETER").Rows.Count - 1
                            ' Rows with MeterNo "1" pass the quantity and ItemID in the third and
                            ' tenth arguments; any other meter passes them in the fourteenth and
                            ' sixteenth, with zero and empty strings in the unused slots.
                            If dsIntDeptTransfer.Tables("TBLMETER").Rows(_Index)("MeterNo") = "1" Then
                                ' The last time argument is the current hour and minute, each
                                ' padded to two digits, so 9:05 becomes "09:05".
                                If Not objclsInvoice.InsertInvoiceMeterRecord(CStr(Startup.objConfiguration.BillingDate), 0.0, CDbl(dsIntDeptTransfer.Tables("TBLMETER").Rows(_Index)("Quantity")), 0.0, "", "", CStr(RenroRia.clsMeterInterface.strDriverNumber1.Trim), 0, "", CStr(dsIntDeptTransfer.Tables("TBLMETER").Rows(_Index)("ItemID")), CStr(dsIntDeptTransfer.Tables("TBLMETER").Rows(_Index)("Type")), CStr(dsIntDeptTransfer.Tables("TBLMETER").Rows(_Index)("TicketID")), 0.0, 0.0, 0.0, "", CStr(Now.Hour.ToString().Trim.PadLeft(2, "0") & ":" & Now.Minute.ToString().Trim.PadLeft(2, "0")), "", strErrmsg) Then
                                    Throw New Exception(strErrmsg)
                                End If
                            Else
                                If Not objclsInvoice.InsertInvoiceMeterRecord(CStr(Startup.objConfiguration.BillingDate), 0.0, 0, 0.0, "", "", CStr(RenroRia.clsMeterInterface.strDriverNumber1.Trim), 0, "", "", CStr(dsIntDeptTransfer.Tables("TBLMETER").Rows(_Index)("Type")), CStr(dsIntDeptTransfer.Tables("TBLMETER").Rows(_Index)("TicketID")), 0.0, CDbl(dsIntDeptTransfer.Tables("TBLMETER").Rows(_Index)("Quantity")), 0.0, CStr(dsIntDeptTransfer.Tables("TBLMETER").Rows(_Index)("ItemID")), CStr(Now.Hour.ToString().Trim.PadLeft(2, "0") & ":" & Now.Minute.ToString().Trim.PadLeft(2, "0")), "", strErrmsg) Then
                                    Throw New Exception(strErrmsg)
                                End If
                            End If
                        Next
                    End If
                End If


                ' Printing and closing happen only after every insert has succeeded, because any
                ' failure above throws to the Catch first.
                PrintReport()

                Me.Close()
            End If
            boolsave = True
        Catch Exception As Exception
            MessageBox.Show("There was an error saving data. ", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Line Flush/Transfer Ticket : Error Message:" & Exception.Message & "Error Description :" & Exception.StackTrace & " Line No: " & FindLineNumber(Exception))
        End Try
    End Sub

    ''' <summary>
    ''' Copies txtQuantity and txtComment into the first tblTransfers row whose trimmed ItemID
    ''' equals txtItem, and the quantity into every matching tblMeter row, then refreshes the grid.
    ''' </summary>
    Private Sub ResetData()
        Try
            Dim strtrnstxt As String = txtItem.Text
            Dim strItemtxt As String = txtLine.Text.Trim()
            Dim intMeterCNT As Integer

            For intRecCNT = 0 To dsIntDeptTransfer.Tables("tblTransfers").Rows.Count - 1
                If Trim(dsIntDeptTransfer.Tables("tblTransfers").Rows(intRecCNT)("ItemID")) = Trim(strtrnstxt) Then
                    ' A blank or non-numeric quantity is stored as 0.0, so the row always holds a
                    ' number.
                    If txtQuantity.Text Is Nothing Or Trim(txtQuantity.Text) = "" Then
                        dsIntDeptTransfer.Tables("tblTransfers").Rows(intRecCNT)("quantity") = 0.0
                    Else
                        If IsNumeric(txtQuantity.Text) Then
                            dsIntDeptTransfer.Tables("tblTransfers").Rows(intRecCNT)("quantity") = CDec(txtQuantity.Text)
                        Else
                            dsIntDeptTransfer.Tables("tblTransfers").Rows(intRecCNT)("quantity") = 0.0
                        End If
                    End If
                    If txtComment.Text Is Nothing Or Trim(txtComment.Text) = "" Then
                        dsIntDeptTransfer.Tables("tblTransfers").Rows(intRecCNT)("Comment") = ""
                    Else
                        dsIntDeptTransfer.Tables("tblTransfers").Rows(intRecCNT)("Comment") = Trim(txtComment.Text)
                    End If
                    ' Only the first matching transfer row is updated; the meter loop below has no
                    ' Exit For and updates every row with that ItemID.
                    Exit For
                End If

            Next

            If Startup.objConfiguration.MeterReconcilation.Trim() = "Y" Then
                For intMeterCNT = 0 To dsIntDeptTransfer.Tables("tblMeter").Rows.Count - 1
                    If Trim(dsIntDeptTransfer.Tables("tblMeter").Rows(intMeterCNT)("ItemID")) = Trim(strtrnstxt) Then
                        If txtQuantity.Text Is Nothing Or Trim(txtQuantity.Text) = "" Then
                            dsIntDeptTransfer.Tables("tblMeter").Rows(intMeterCNT)("quantity") = 0.0
                        Else
                            If IsNumeric(txtQuantity.Text) Then
                                dsIntDeptTransfer.Tables("tblMeter").Rows(intMeterCNT)("quantity") = CDec(txtQuantity.Text)
                            Else
                                dsIntDeptTransfer.Tables("tblMeter").Rows(intMeterCNT)("quantity") = 0.0
                            End If
                        End If
                    End If
                Next
            End If


            ' Errors here are shown and logged but not rethrown, so btnSave_ItemClick still goes
            ' on to UpdateData.
            LoadList()
        Catch Exception As Exception
            MessageBox.Show(Exception.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Line Flush/Transfer Ticket : Error Message:" & Exception.Message & "Error Description :" & Exception.StackTrace & " Line No: " & FindLineNumber(Exception))
        End Try
    End Sub

    ''' <summary>
    ''' Binds tblTransfers to the grid as read-only when it has rows and stores the last visible row
    ''' index in introwcount, which is -1 for an empty grid.
    ''' </summary>
    Private Sub LoadList()
        Try
            If dsIntDeptTransfer.Tables("tblTransfers").Rows.Count > 0 Then
                grdItemList.DataSource = dsIntDeptTransfer.Tables("tblTransfers")
                grvItemList.OptionsBehavior.Editable = False
            End If

            grvItemList.OptionsSelection.EnableAppearanceFocusedCell = False
            introwcount = grvItemList.RowCount - 1
        Catch Exception As Exception
            MessageBox.Show("There was an error loading list. ", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Line Flush/Transfer Ticket : Error Message:" & Exception.Message & "Error Description :" & Exception.StackTrace & " Line No: " & FindLineNumber(Exception))
        End Try

    End Sub

    ''' <summary>
    ''' Inserts every tblTransfers row under the single ticket number strTransferNumber, adjusts
    ''' tank inventory in Transfer mode, then records the ticket number. The rethrow at the end lets
    ''' btnSave_ItemClick stop.
    ''' </summary>
    Private Sub UpdateData()
        Try

            For intRowIndex As Integer = 0 To dsIntDeptTransfer.Tables("tblTransfers").Rows.Count - 1

                strTicketId = strTransferNumber
                strItemId = CStr(dsIntDeptTransfer.Tables("tblTransfers").Rows(intRowIndex)("ItemID"))
                ' Rows whose ToLoc is the configured driver are stored with the sign flipped, so a
                ' quantity of 50 moved to the driver is inserted as -50.
                If dsIntDeptTransfer.Tables("tblTransfers").Rows(intRowIndex)("ToLoc") = Startup.objConfiguration.DriverID Then
                    dblQuantity = CDbl(dsIntDeptTransfer.Tables("tblTransfers").Rows(intRowIndex)("quantity") * -1)
                Else
                    dblQuantity = CDbl(dsIntDeptTransfer.Tables("tblTransfers").Rows(intRowIndex)("quantity"))
                End If

                strFromLoc = CStr(dsIntDeptTransfer.Tables("tblTransfers").Rows(intRowIndex)("FromLoc"))
                strToLoc = CStr(dsIntDeptTransfer.Tables("tblTransfers").Rows(intRowIndex)("ToLoc"))
                strToSubLoc = CStr(dsIntDeptTransfer.Tables("tblTransfers").Rows(intRowIndex)("ToSubLoc"))
                StrComment = CStr(dsIntDeptTransfer.Tables("tblTransfers").Rows(intRowIndex)("Comment"))
                dtbillingdate = CDate(dsIntDeptTransfer.Tables("tblTransfers").Rows(intRowIndex)("BillingDate"))
                blnvoid = False
                blnTransmitd = False
                Try
                    ' The per-row values go through class fields; an insert failure clears
                    ' boolDataSaved and is rethrown, so later rows are not inserted and the outer
                    ' Catch shows a second message.
                    If Not objclsInvoice.InsertTransfers(strTicketId, strItemId, dblQuantity, strFromLoc, strToLoc, strToSubLoc, StrComment, dtbillingdate, blnvoid, blnTransmitd, strErrmsg) Then
                        Throw New Exception("An error has occurred updating the transfers table.")
                    End If
                    boolDataSaved = True
                Catch Exception As Exception
                    MessageBox.Show(Exception.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    WriteLog("Line Flush/Transfer Ticket : Error Message:" & Exception.Message & "Error Description :" & Exception.StackTrace & " Line No: " & FindLineNumber(Exception))
                    boolDataSaved = False
                    Throw
                End Try

                If strTransferOrLFPA = "Transfer" Then
                    ' Transfers between two other locations leave the driver's tank untouched, and
                    ' the empty branch skips the inventory update.
                    If Trim(strToLoc) <> Trim(Startup.objConfiguration.DriverID) And Trim(strFromLoc) <> Trim(Startup.objConfiguration.DriverID) Then
                    ElseIf Trim(strToLoc) = Trim(Startup.objConfiguration.DriverID) Then
                        ' Moved to the driver: the negated quantity is passed with type "SELF".
                        UpdateTankInventory(Trim(Startup.objConfiguration.DriverID), Trim(CStr(dsIntDeptTransfer.Tables("tblTransfers").Rows(intRowIndex)("ItemID"))), CDbl(dsIntDeptTransfer.Tables("tblTransfers").Rows(intRowIndex)("quantity") * -1), "SELF")
                    Else
                        ' Moved from the driver: the quantity is passed unchanged with an empty
                        ' type.
                        UpdateTankInventory(Trim(Startup.objConfiguration.DriverID), Trim(CStr(dsIntDeptTransfer.Tables("tblTransfers").Rows(intRowIndex)("ItemID"))), CDbl(dsIntDeptTransfer.Tables("tblTransfers").Rows(intRowIndex)("quantity")), "")
                    End If
                End If
            Next


            'update ticket number
            UpdateTicketNumber()

        Catch Exception As Exception
            MessageBox.Show("There was an error updating data. ", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Line Flush/Transfer Ticket : Error Message:" & Exception.Message & "Error Description :" & Exception.StackTrace & " Line No: " & FindLineNumber(Exception))
            ' Rethrowing hands the failure to btnSave_ItemClick, whose own Catch shows and logs it
            ' again.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Sends one inventory adjustment for the driver. A failed update is shown and logged but not
    ''' rethrown, so the save goes on without it.
    ''' </summary>
    Private Sub UpdateTankInventory(strDriverNumber As String, strItemID As String, dblQuantity As Double, strType As String)
        strdriverId = Trim(strDriverNumber)

        Try
            If Not objclsInvoice.UpdateTransferInventory(strdriverId, strItemID, dblQuantity, strType, strErrmsg) Then
                Throw New Exception("An error has occurred updating the tank wagon inventory value.")
            End If
        Catch Exception As Exception
            MessageBox.Show("There was an error updating tank inventory. ", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Line Flush/Transfer Ticket : Error Message:" & Exception.Message & "Error Description :" & Exception.StackTrace & " Line No: " & FindLineNumber(Exception))
        End Try
    End Sub

    ''' <summary>
    ''' Stores strTransferNumber as the current "Transfer" ticket number; a failure is shown and
    ''' logged but does not stop the save.
    ''' </summary>
    Private Sub UpdateTicketNumber()
        strTicketId = strTransferNumber

        Dim strName As String = "Transfer"

        Try
            If Not objclsInvoice.UpdateTicketNumber(strTicketId, strName, strErrmsg) Then
                Throw New Exception("An error has occurred updating the ticket number value.")
            End If
        Catch Exception As Exception
            MessageBox.Show("There was an error updating ticket number. ", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Line Flush/Transfer Ticket : Error Message:" & Exception.Message & "Error Description :" & Exception.StackTrace & " Line No: " & FindLineNumber(Exception))
        End Try
        ' Runs whether or not the database update succeeded, so the in-memory TransferID that
        ' CheckLastTransferNumber counts from always moves to this ticket's number.
        Startup.objConfiguration.TransferID = strTransferNumber
    End Sub


End Class
