' Turns meter readings into ticket line items. Each array entry is a tilde-separated string: an
' item code, a description, then one or more quantities. Before any entry is handled, LoadItems
' rebuilds the item list in dsitems that the lookup dialog shows, with favourites first and
' excluded sale items removed. The generic codes GENGAS and GENDIS make the user pick a real item.
' A nonzero blend quantity makes the user choose between BlendItemSelection and folding the amount
' into the line passed to CreateNetLineItem. The flow relies on shared state: the lookup result is
' read back from Startup.objConfiguration, and the class fields intBlendedItemCheck,
' boolBlendedItem and boolMeteredDelivery are read or reset here.
Imports RenroRia
Partial Public Class TransferTicketWrite
    Inherits _Base

#Region "Metered Delivery Function"

    ''' <summary>
    ''' Entries are handled in array order and prompt the user as needed. An exception from any
    ''' entry, such as too few fields or a non-numeric quantity, jumps to the Catch. Later entries
    ''' are then not processed and the flags at the end are not reset.
    ''' </summary>
    Private Sub ProcessMeteredResults(ByVal arrMeteredResults As Array)
        Dim aryTemp As Array
        Dim strItem As String = ""
        Dim dblQty As Double
        Dim dblBlendQty As Double
        Dim intCounter As Integer
        Dim dblTotalQty As Double
        Dim strItemDescription As String = ""

        Try

            ' The item table must be rebuilt before any lookup dialog is shown, because
            ' dsitems.Tables("tblGetItems") is the dialog's data source.
            Call LoadItems()

            ' Meter types 1 and 3 use only index 3 as the blend amount and ignore any later field.
            ' Every other type may carry any number of extra quantity fields after index 2, which
            ' the Else branch walks.
            If Startup.objConfiguration.MeterType = 1 Or Startup.objConfiguration.MeterType = 3 Then
                For intCounter = 0 To UBound(arrMeteredResults)
                    ' A limit of -1 keeps every field, so for "ABC~Item~100~5" aryTemp holds the
                    ' code, the description, a quantity of 100 and a blend of 5.
                    aryTemp = Split(arrMeteredResults(intCounter), "~", -1, CompareMethod.Text)

                    ' Entries with a blank or N/A code are skipped and produce no line item.
                    If Trim(aryTemp(0)) <> "N/A" And Trim(aryTemp(0)) <> "" Then

                        txtDescription.Text = ""
                        ' The generic codes are compared untrimmed, unlike the N/A check above.
                        ' They are kept as the ticket item only if the user gives up choosing.
                        If aryTemp(0) = "GENGAS" Or aryTemp(0) = "GENDIS" Then
                            If aryTemp(0) = "GENGAS" Then
                                MessageBox.Show("You have chosen a generic item for gasoline or LP. Select a gasoline or LP item from the list.", "Warning!", _
                                                MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            ElseIf aryTemp(0) = "GENDIS" Then
                                MessageBox.Show("You have chosen a generic item for distillate. Select a distillate item from the list.", "Warning!", _
                                                MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            End If
                            Dim lUp As New Lookup
                            ' The same dialog instance is reshown until a row is picked or the
                            ' user answers No to continuing. Its properties are reassigned on each
                            ' pass.
                            Do While True
                                ' Assign the properties for the lookup control
                                lUp.FormText = "Item Selection"
                                lUp.ColumnCaption = "Item"
                                lUp.DisplayMember = "Display-Item Description"
                                lUp.ValueMember = "initm"
                                lUp.MultiSelectionMode = False
                                lUp.LookupDataTable = dsitems.Tables("tblGetItems")
                                lUp.ShowDialog()
                                ' The choice is read from the shared configuration object rather
                                ' than from the dialog, so it reflects whatever ShowDialog last
                                ' left there.
                                If Startup.objConfiguration.ListItemSelected = True Then
                                    strItem = Trim(Startup.objConfiguration.ListReturnValue)
                                    strItemDescription = Trim(Startup.objConfiguration.ListReturnText)
                                    Exit Do
                                Else
                                    If MessageBox.Show("You have not selected an item." & vbNewLine & "Do you want to continue to select an item?", "Warning!", _
                                        MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.No Then

                                        ' Answering No keeps the generic code and description from
                                        ' the meter entry as the item.
                                        strItem = aryTemp(0)
                                        strItemDescription = aryTemp(1)
                                        Exit Do
                                    End If

                                End If
                            Loop
                            If Not lUp Is Nothing Then
                                lUp.Dispose()
                            End If
                        Else
                            strItem = aryTemp(0)
                            strItemDescription = aryTemp(1)
                        End If
                        ' These implicit conversions from string throw on a blank or non-numeric
                        ' field, which ends the whole run in the Catch.
                        dblQty = aryTemp(2)
                        dblBlendQty = aryTemp(3)

                        ' With a quantity of 100 and a blend of 5, Yes hands both amounts to
                        ' BlendItemSelection, while No passes both to CreateNetLineItem for the
                        ' one item. A zero blend skips the question.
                        If Not dblBlendQty = 0 Then
                            If MessageBox.Show("The values returned from the meters includes a blend amount. You can include the blend amount with item " & Trim(strItem) & " " & Trim(strItemDescription) & _
                                               " or select another item to use for that amount." & vbNewLine & _
                                               "Do you want to select another item for the blend amount?", "Warning!", _
                                        MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                                ' intBlendedItemCheck counts the blend selections made. In this
                                ' branch it is reset only after all entries are done, so it grows
                                ' across entries.
                                intBlendedItemCheck = intBlendedItemCheck + 1
                                Call BlendItemSelection(strItem, strItemDescription, dblQty, dblBlendQty)
                            Else
                                Call CreateNetLineItem(strItem, strItemDescription, dblQty, dblBlendQty)
                            End If
                        Else
                            Call CreateNetLineItem(strItem, strItemDescription, dblQty, dblBlendQty)
                        End If
                    End If
                Next
                intBlendedItemCheck = 0
            Else
                For intCounter = 0 To UBound(arrMeteredResults)
                    aryTemp = Split(arrMeteredResults(intCounter), "~", -1, CompareMethod.Text)
                    If Trim(aryTemp(0)) <> "N/A" And Trim(aryTemp(0)) <> "" Then
                        txtDescription.Text = ""
                        ' The warning's message box result is not used, and the item lookup below
                        ' follows in either case.
                        If aryTemp(0) = "GENGAS" Or aryTemp(0) = "GENDIS" Then
                            If aryTemp(0) = "GENGAS" Then
                                If Windows.Forms.DialogResult.Yes Then
                                    MessageBox.Show("You have chosen a generic item for gasoline or LP. Select a gasoline or LP item from the list.", "Warning", _
                                                    MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
                                End If
                            ElseIf aryTemp(0) = "GENDIS" Then
                                If Windows.Forms.DialogResult.Yes Then
                                    MessageBox.Show("You have chosen a generic item for distillate. Select a distillate item from the list.", "Warning", _
                                                    MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
                                End If
                            End If
                            Dim lUp As New Lookup
                            Do While True
                                ' Assign the properties for the lookup control


                                lUp.FormText = "Item Selection"
                                lUp.ColumnCaption = "Item"
                                lUp.DisplayMember = "Display-Item Description"
                                lUp.ValueMember = "initm"
                                lUp.MultiSelectionMode = False
                                lUp.LookupDataTable = dsitems.Tables("tblGetItems")

                                lUp.ShowDialog()
                                If Startup.objConfiguration.ListItemSelected = True Then
                                    strItem = Trim(Startup.objConfiguration.ListReturnValue)
                                    strItemDescription = Trim(Startup.objConfiguration.ListReturnText)
                                    Exit Do
                                Else
                                    If MessageBox.Show("You have not selected an item." & vbNewLine & "Do you want to continue to select an item?", "Warning", _
                                        MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.No Then
                                        strItem = aryTemp(0)
                                        strItemDescription = aryTemp(1)
                                        Exit Do
                                    End If

                                End If
                            Loop



                            If Not lUp Is Nothing Then
                                lUp.Dispose()
                            End If
                        Else
                            strItem = aryTemp(0)
                            strItemDescription = aryTemp(1)
                        End If

                        ' Index 2 starts the running total, and each later nonzero field is a
                        ' blend amount; zero fields are skipped without a prompt. For
                        ' "ABC~Item~100~0~25", answering No to the prompt for 25 gives a total of
                        ' 125.
                        For intCounter1 As Integer = 2 To UBound(aryTemp)

                            If intCounter1 = 2 Then
                                dblTotalQty = aryTemp(intCounter1)
                            Else
                                If Not CDbl(aryTemp(intCounter1)) = 0 Then

                                    If MessageBox.Show("The values returned from the meters includes a blend amount. You can include the blend amount with item " & Trim(strItem) & " " & Trim(strItemDescription) & _
                                                       " or select another item to use for that amount." & vbNewLine & _
                                                       "Do you want to select another item for the blend amount?", "Warning!", _
                                                MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                                        intBlendedItemCheck = intBlendedItemCheck + 1
                                        ' The metered quantity at index 2 is passed, not the
                                        ' running total, so amounts folded in by earlier No
                                        ' answers are not included.
                                        Call BlendItemSelection(strItem, strItemDescription, aryTemp(2), aryTemp(intCounter1))
                                    Else
                                        ' Answering No folds the blend amount into the single line
                                        ' created after this loop.
                                        dblTotalQty = dblTotalQty + CDbl(aryTemp(intCounter1))
                                    End If

                                End If
                            End If
                        Next
                        ' Here the counter restarts for every entry, unlike the meter type 1 and 3
                        ' branch.
                        intBlendedItemCheck = 0

                        ' No net line is created while boolBlendedItem is True. This routine never
                        ' sets it to True and clears it only after the whole run, so once True it
                        ' also suppresses the net line for every later entry.
                        If boolBlendedItem = False Then
                            Call CreateNetLineItem(strItem, strItemDescription, dblTotalQty, 0)
                        End If
                    End If
                Next
            End If

            ' Assigning Nothing to a Boolean sets it to False, so the next call starts with both
            ' flags cleared.
            boolMeteredDelivery = Nothing
            boolBlendedItem = Nothing

        Catch ex As Exception
            ' A failure in any entry lands here. The user sees a generic message and the details
            ' go to the log.
            MessageBox.Show("There was an error processing metered results. ", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Line Flush/Transfer Ticket : Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try

    End Sub
    ''' <summary>
    ''' Refills dsitems.Tables("tblGetItems") in three steps, each wrapped in its own handler so a
    ''' failed service call is reported and the rest still runs. It loads the driver's items, puts
    ''' the driver's favourites at the top, then deletes items listed as sale exclusions.
    ''' </summary>
    Private Sub LoadItems()
        Dim strDriver As String
        Dim strLowestFuel As String
        Dim strHighestFuel As String
        Dim strMessage As String = ""
        Dim intCounter As Integer
        Dim intCounter2 As Integer
        Dim drItemRow As DataRow

        Try
            strDriver = Startup.objConfiguration.DriverID
            strLowestFuel = Startup.objConfiguration.LowestFuelID
            ' The highest-fuel bound is passed as the literal None, while the lowest comes from
            ' configuration.
            strHighestFuel = "None"
            Try
                ' A False return is turned into an exception so that the inner Catch reports it.
                ' dsitems may then lack the table, and later steps that index it fall through to
                ' the outer Catch.
                If Not objclsInvoice.GetItems(strDriver, strLowestFuel, strHighestFuel, dsitems, strMessage) Then
                    Throw New Exception("An error has occurred selecting the items data.")
                End If
            Catch ex As Exception
                MessageBox.Show("There was an error loading items. ", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                WriteLog("Line Flush/Transfer Ticket : Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            End Try
            strDriver = Startup.objConfiguration.DriverID

            Try
                If Not objclsMeterinterface.GetFavoriteItemsList(strDriver, dsIntDeptTransfer, strMessage) Then
                    Throw New Exception("An error has occurred selecting the items data.")
                End If
            Catch ex As Exception
                MessageBox.Show("There was an error finding favorite item list. ", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                WriteLog("Line Flush/Transfer Ticket : Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            End Try

            ' If the favourites call failed and left dsIntDeptTransfer without the table, the
            ' copy is skipped.
            If dsIntDeptTransfer.Tables.Contains("tblFavoriteItems") AndAlso dsIntDeptTransfer.Tables("tblFavoriteItems").Rows.Count > 0 Then
                ' intCounter2 stays 0 throughout, so each favourite is inserted at the top.
                ' Favourites A, B, C end up as rows C, B, A, ahead of the listed items.
                intCounter2 = 0
                For intCounter = 0 To dsIntDeptTransfer.Tables("tblFavoriteItems").Rows.Count - 1
                    drItemRow = dsitems.Tables("tblGetItems").NewRow()
                    dsitems.Tables("tblGetItems").Rows.InsertAt(drItemRow, intCounter2)
                    dsitems.Tables("tblGetItems").Rows(intCounter2)(0) = dsIntDeptTransfer.Tables("tblFavoriteItems").Rows(intCounter)(0)
                    dsitems.Tables("tblGetItems").Rows(intCounter2)(1) = dsIntDeptTransfer.Tables("tblFavoriteItems").Rows(intCounter)(1)
                    dsitems.Tables("tblGetItems").Rows(intCounter2)(2) = dsIntDeptTransfer.Tables("tblFavoriteItems").Rows(intCounter)(2)
                    ' Column 3 takes favourite column 0 again, so that value appears twice in the
                    ' row.
                    dsitems.Tables("tblGetItems").Rows(intCounter2)(3) = dsIntDeptTransfer.Tables("tblFavoriteItems").Rows(intCounter)(0)
                    ' Column 4 is favourite column 1 with as many leading characters cut off as
                    ' column 0 has, then trimmed. For example, 1234 and "1234 Diesel" give
                    ' "Diesel". Text shorter than column 0 throws and skips the remaining steps.
                    dsitems.Tables("tblGetItems").Rows(intCounter2)(4) = dsIntDeptTransfer.Tables("tblFavoriteItems").Rows(intCounter)(1).ToString.Substring(dsIntDeptTransfer.Tables("tblFavoriteItems").Rows(intCounter)(0).ToString.Length).Trim()
                Next
            End If
            Try
                ' A failure here shows the message returned by the call, unlike the fixed messages
                ' of the two earlier calls.
                If Not objclsInvoice.GetSaleItemExclusion(dsIntDeptTransfer, strMessage) Then
                    Throw New Exception(strMessage)
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                WriteLog("Line Flush/Transfer Ticket : Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            End Try
            ' DataSet returns dept items. Need to remove sale items from dsitems
            If dsIntDeptTransfer.Tables.Contains("tblExcludedSaleItems") Then
                If dsIntDeptTransfer.Tables("tblExcludedSaleItems").Rows.Count > 0 Then
                    For intCounter = 0 To dsIntDeptTransfer.Tables("tblExcludedSaleItems").Rows.Count - 1
                        ' Each excluded item scans the whole table, so the work grows with the
                        ' product of the two row counts.
                        For intCounter2 = dsitems.Tables("tblGetItems").Rows.Count - 1 To 0 Step -1
                            ' Every row matching each excluded item is removed, including a
                            ' favourite that duplicates a listed item.
                            If dsitems.Tables("tblGetItems").Rows(intCounter2)("initm") = dsIntDeptTransfer.Tables("tblExcludedSaleItems").Rows(intCounter)("chrSaleItem") Then
                                dsitems.Tables("tblGetItems").Rows(intCounter2).Delete()
                                ' AcceptChanges removes the deleted row from Rows at once. Without
                                ' it the row would stay in the collection, and reading its initm
                                ' value in a later pass would throw. It also marks the inserted
                                ' favourite rows as unchanged.
                                dsitems.Tables("tblGetItems").AcceptChanges()
                                ' The rows are walked from the end, so a delete does not shift
                                ' the rows still to be read.
                            End If
                        Next
                    Next
                End If
            End If
        Catch ex As Exception
            ' This outer handler catches failures outside the three service calls, such as a
            ' missing tblGetItems table, and skips all later steps.
            MessageBox.Show("There was an error loading items. ", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Line Flush/Transfer Ticket : Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
#End Region
End Class
